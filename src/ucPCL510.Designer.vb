<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucPCL510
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
        Me.qtxtReportName = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPayFrom = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPayTo = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qdatFrom = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.qdatTo = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.lblReptName = New System.Windows.Forms.Label()
        Me.lblEmployer = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblDateRange = New System.Windows.Forms.Label()
        Me.lblDash = New System.Windows.Forms.Label()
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
        Me.grpGroupBox.Controls.Add(Me.qtxtReportName)
        Me.grpGroupBox.Controls.Add(Me.qtxtPayFrom)
        Me.grpGroupBox.Controls.Add(Me.qtxtPayTo)
        Me.grpGroupBox.Controls.Add(Me.qdatFrom)
        Me.grpGroupBox.Controls.Add(Me.qdatTo)
        Me.grpGroupBox.Controls.Add(Me.lblReptName)
        Me.grpGroupBox.Controls.Add(Me.lblEmployer)
        Me.grpGroupBox.Controls.Add(Me.Label1)
        Me.grpGroupBox.Controls.Add(Me.lblDateRange)
        Me.grpGroupBox.Controls.Add(Me.lblDash)
        Me.grpGroupBox.Location = New System.Drawing.Point(15, 14)
        Me.grpGroupBox.Name = "grpGroupBox"
        Me.grpGroupBox.Size = New System.Drawing.Size(574, 120)
        Me.grpGroupBox.TabIndex = 0
        Me.grpGroupBox.TabStop = False
        '
        'qtxtReportName
        '
        Me.qtxtReportName.Editable = True
        Me.qtxtReportName.Location = New System.Drawing.Point(203, 21)
        Me.qtxtReportName.MaxLength = 30
        Me.qtxtReportName.Name = "qtxtReportName"
        Me.qtxtReportName.Size = New System.Drawing.Size(288, 20)
        Me.qtxtReportName.TabIndex = 1
        '
        'qtxtPayFrom
        '
        Me.qtxtPayFrom.Editable = True
        Me.qtxtPayFrom.Location = New System.Drawing.Point(203, 47)
        Me.qtxtPayFrom.MaxLength = 6
        Me.qtxtPayFrom.Name = "qtxtPayFrom"
        Me.qtxtPayFrom.Size = New System.Drawing.Size(86, 20)
        Me.qtxtPayFrom.TabIndex = 2
        '
        'qtxtPayTo
        '
        Me.qtxtPayTo.Editable = True
        Me.qtxtPayTo.Location = New System.Drawing.Point(310, 47)
        Me.qtxtPayTo.MaxLength = 6
        Me.qtxtPayTo.Name = "qtxtPayTo"
        Me.qtxtPayTo.Size = New System.Drawing.Size(86, 20)
        Me.qtxtPayTo.TabIndex = 3
        '
        'qdatFrom
        '
        Me.qdatFrom.CustomFormat = "MM/dd/yyyy"
        Me.qdatFrom.Editable = True
        Me.qdatFrom.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdatFrom.Location = New System.Drawing.Point(203, 73)
        Me.qdatFrom.Name = "qdatFrom"
        Me.qdatFrom.ShowCheckBox = True
        Me.qdatFrom.Size = New System.Drawing.Size(99, 20)
        Me.qdatFrom.TabIndex = 4
        '
        'qdatTo
        '
        Me.qdatTo.CustomFormat = "MM/dd/yyyy"
        Me.qdatTo.Editable = True
        Me.qdatTo.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdatTo.Location = New System.Drawing.Point(326, 73)
        Me.qdatTo.Name = "qdatTo"
        Me.qdatTo.ShowCheckBox = True
        Me.qdatTo.Size = New System.Drawing.Size(99, 20)
        Me.qdatTo.TabIndex = 5
        '
        'lblReptName
        '
        Me.lblReptName.AutoSize = True
        Me.lblReptName.Location = New System.Drawing.Point(129, 25)
        Me.lblReptName.Name = "lblReptName"
        Me.lblReptName.Size = New System.Drawing.Size(68, 13)
        Me.lblReptName.TabIndex = 62
        Me.lblReptName.Text = "Report Title :"
        '
        'lblEmployer
        '
        Me.lblEmployer.AutoSize = True
        Me.lblEmployer.Location = New System.Drawing.Point(71, 51)
        Me.lblEmployer.Name = "lblEmployer"
        Me.lblEmployer.Size = New System.Drawing.Size(126, 13)
        Me.lblEmployer.TabIndex = 175
        Me.lblEmployer.Text = "Payable Number Range :"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(294, 51)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(10, 13)
        Me.Label1.TabIndex = 181
        Me.Label1.Text = "-"
        '
        'lblDateRange
        '
        Me.lblDateRange.AutoSize = True
        Me.lblDateRange.Location = New System.Drawing.Point(124, 77)
        Me.lblDateRange.Name = "lblDateRange"
        Me.lblDateRange.Size = New System.Drawing.Size(73, 13)
        Me.lblDateRange.TabIndex = 186
        Me.lblDateRange.Text = "Date Range :"
        '
        'lblDash
        '
        Me.lblDash.AutoSize = True
        Me.lblDash.Location = New System.Drawing.Point(306, 77)
        Me.lblDash.Name = "lblDash"
        Me.lblDash.Size = New System.Drawing.Size(16, 13)
        Me.lblDash.TabIndex = 187
        Me.lblDash.Text = " - "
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
        'ucPCL510
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.tabSelections)
        Me.Name = "ucPCL510"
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
    Friend WithEvents qtxtReportName As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPayFrom As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPayTo As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qdatFrom As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents qdatTo As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents lblReptName As System.Windows.Forms.Label
    Friend WithEvents lblEmployer As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblDateRange As System.Windows.Forms.Label
    Friend WithEvents lblDash As System.Windows.Forms.Label
    Friend WithEvents pageAccount As System.Windows.Forms.TabPage
    Friend WithEvents UcAccountSelection1 As TalnoLio.ucAccountSelection

End Class
