<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucPCL920
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.tabSelections = New System.Windows.Forms.TabControl()
        Me.pageMain = New System.Windows.Forms.TabPage()
        Me.grpGroupBox = New System.Windows.Forms.GroupBox()
        Me.qtxtInvoiceDesc = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qdatPOFrom = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.qdatPOTo = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.lblInvoiceDesc = New System.Windows.Forms.Label()
        Me.lblPOFrom = New System.Windows.Forms.Label()
        Me.lblPOTo = New System.Windows.Forms.Label()
        Me.pageAccount = New System.Windows.Forms.TabPage()
        Me.UcAccountSelection1 = New TalnoLio.ucAccountSelection()
        Me.tabSelections.SuspendLayout()
        Me.pageMain.SuspendLayout()
        Me.grpGroupBox.SuspendLayout()
        Me.pageAccount.SuspendLayout()
        Me.SuspendLayout()
        '
        'tabSelections
        '
        Me.tabSelections.Controls.Add(Me.pageMain)
        Me.tabSelections.Controls.Add(Me.pageAccount)
        Me.tabSelections.Location = New System.Drawing.Point(3, 3)
        Me.tabSelections.Name = "tabSelections"
        Me.tabSelections.SelectedIndex = 0
        Me.tabSelections.Size = New System.Drawing.Size(848, 451)
        Me.tabSelections.TabIndex = 0
        '
        'pageMain
        '
        Me.pageMain.BackColor = System.Drawing.Color.Transparent
        Me.pageMain.Controls.Add(Me.grpGroupBox)
        Me.pageMain.Location = New System.Drawing.Point(4, 22)
        Me.pageMain.Name = "pageMain"
        Me.pageMain.Padding = New System.Windows.Forms.Padding(3)
        Me.pageMain.Size = New System.Drawing.Size(840, 425)
        Me.pageMain.TabIndex = 0
        Me.pageMain.Text = "Main Selection"
        Me.pageMain.UseVisualStyleBackColor = True
        '
        'grpGroupBox
        '
        Me.grpGroupBox.Controls.Add(Me.qtxtInvoiceDesc)
        Me.grpGroupBox.Controls.Add(Me.qdatPOFrom)
        Me.grpGroupBox.Controls.Add(Me.qdatPOTo)
        Me.grpGroupBox.Controls.Add(Me.lblInvoiceDesc)
        Me.grpGroupBox.Controls.Add(Me.lblPOFrom)
        Me.grpGroupBox.Controls.Add(Me.lblPOTo)
        Me.grpGroupBox.Location = New System.Drawing.Point(15, 14)
        Me.grpGroupBox.Name = "grpGroupBox"
        Me.grpGroupBox.Size = New System.Drawing.Size(574, 120)
        Me.grpGroupBox.TabIndex = 0
        Me.grpGroupBox.TabStop = False
        '
        'qtxtInvoiceDesc
        '
        Me.qtxtInvoiceDesc.Editable = True
        Me.qtxtInvoiceDesc.Location = New System.Drawing.Point(203, 21)
        Me.qtxtInvoiceDesc.MaxLength = 30
        Me.qtxtInvoiceDesc.Name = "qtxtInvoiceDesc"
        Me.qtxtInvoiceDesc.Size = New System.Drawing.Size(288, 20)
        Me.qtxtInvoiceDesc.TabIndex = 1
        '
        'qdatPOFrom
        '
        Me.qdatPOFrom.CustomFormat = "MM/dd/yyyy"
        Me.qdatPOFrom.Editable = True
        Me.qdatPOFrom.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdatPOFrom.Location = New System.Drawing.Point(203, 47)
        Me.qdatPOFrom.Name = "qdatPOFrom"
        Me.qdatPOFrom.ShowCheckBox = True
        Me.qdatPOFrom.Size = New System.Drawing.Size(99, 20)
        Me.qdatPOFrom.TabIndex = 2
        '
        'qdatPOTo
        '
        Me.qdatPOTo.CustomFormat = "MM/dd/yyyy"
        Me.qdatPOTo.Editable = True
        Me.qdatPOTo.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdatPOTo.Location = New System.Drawing.Point(203, 73)
        Me.qdatPOTo.Name = "qdatPOTo"
        Me.qdatPOTo.ShowCheckBox = True
        Me.qdatPOTo.Size = New System.Drawing.Size(99, 20)
        Me.qdatPOTo.TabIndex = 3
        '
        'lblInvoiceDesc
        '
        Me.lblInvoiceDesc.AutoSize = True
        Me.lblInvoiceDesc.Location = New System.Drawing.Point(124, 25)
        Me.lblInvoiceDesc.Name = "lblInvoiceDesc"
        Me.lblInvoiceDesc.Size = New System.Drawing.Size(73, 13)
        Me.lblInvoiceDesc.TabIndex = 62
        Me.lblInvoiceDesc.Text = "Invoice Desc :"
        '
        'lblPOFrom
        '
        Me.lblPOFrom.AutoSize = True
        Me.lblPOFrom.Location = New System.Drawing.Point(120, 51)
        Me.lblPOFrom.Name = "lblPOFrom"
        Me.lblPOFrom.Size = New System.Drawing.Size(77, 13)
        Me.lblPOFrom.TabIndex = 63
        Me.lblPOFrom.Text = "PO From Date :"
        '
        'lblPOTo
        '
        Me.lblPOTo.AutoSize = True
        Me.lblPOTo.Location = New System.Drawing.Point(130, 77)
        Me.lblPOTo.Name = "lblPOTo"
        Me.lblPOTo.Size = New System.Drawing.Size(67, 13)
        Me.lblPOTo.TabIndex = 64
        Me.lblPOTo.Text = "PO To Date :"
        '
        'pageAccount
        '
        Me.pageAccount.BackColor = System.Drawing.Color.Transparent
        Me.pageAccount.Controls.Add(Me.UcAccountSelection1)
        Me.pageAccount.Location = New System.Drawing.Point(4, 22)
        Me.pageAccount.Name = "pageAccount"
        Me.pageAccount.Padding = New System.Windows.Forms.Padding(3)
        Me.pageAccount.Size = New System.Drawing.Size(840, 425)
        Me.pageAccount.TabIndex = 1
        Me.pageAccount.Text = "Accounts"
        Me.pageAccount.UseVisualStyleBackColor = True
        '
        'UcAccountSelection1
        '
        Me.UcAccountSelection1.Location = New System.Drawing.Point(0, 0)
        Me.UcAccountSelection1.Name = "UcAccountSelection1"
        Me.UcAccountSelection1.Size = New System.Drawing.Size(837, 419)
        Me.UcAccountSelection1.TabIndex = 0
        '
        'ucPCL920
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.tabSelections)
        Me.Name = "ucPCL920"
        Me.Size = New System.Drawing.Size(856, 459)
        Me.tabSelections.ResumeLayout(False)
        Me.pageMain.ResumeLayout(False)
        Me.grpGroupBox.ResumeLayout(False)
        Me.grpGroupBox.PerformLayout()
        Me.pageAccount.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tabSelections As System.Windows.Forms.TabControl
    Friend WithEvents pageMain As System.Windows.Forms.TabPage
    Friend WithEvents grpGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents qtxtInvoiceDesc As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qdatPOFrom As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents qdatPOTo As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents lblInvoiceDesc As System.Windows.Forms.Label
    Friend WithEvents lblPOFrom As System.Windows.Forms.Label
    Friend WithEvents lblPOTo As System.Windows.Forms.Label
    Friend WithEvents pageAccount As System.Windows.Forms.TabPage
    Friend WithEvents UcAccountSelection1 As TalnoLio.ucAccountSelection

End Class
