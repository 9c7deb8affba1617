<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucPCL100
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
        Me.grpGroupBox = New System.Windows.Forms.GroupBox()
        Me.qtxtReportName = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtRefFrom = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtRefTo = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPayFrom = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPayTo = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qcboSortBy = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.lblReptName = New System.Windows.Forms.Label()
        Me.lblRefRange = New System.Windows.Forms.Label()
        Me.lblRefDash = New System.Windows.Forms.Label()
        Me.lblEmployer = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblSortBy = New System.Windows.Forms.Label()
        Me.grpGroupBox.SuspendLayout()
        Me.SuspendLayout()
        '
        'grpGroupBox
        '
        Me.grpGroupBox.Controls.Add(Me.qtxtReportName)
        Me.grpGroupBox.Controls.Add(Me.qtxtRefFrom)
        Me.grpGroupBox.Controls.Add(Me.qtxtRefTo)
        Me.grpGroupBox.Controls.Add(Me.qtxtPayFrom)
        Me.grpGroupBox.Controls.Add(Me.qtxtPayTo)
        Me.grpGroupBox.Controls.Add(Me.qcboSortBy)
        Me.grpGroupBox.Controls.Add(Me.lblReptName)
        Me.grpGroupBox.Controls.Add(Me.lblRefRange)
        Me.grpGroupBox.Controls.Add(Me.lblRefDash)
        Me.grpGroupBox.Controls.Add(Me.lblEmployer)
        Me.grpGroupBox.Controls.Add(Me.Label2)
        Me.grpGroupBox.Controls.Add(Me.lblSortBy)
        Me.grpGroupBox.Location = New System.Drawing.Point(15, 14)
        Me.grpGroupBox.Name = "grpGroupBox"
        Me.grpGroupBox.Size = New System.Drawing.Size(574, 150)
        Me.grpGroupBox.TabIndex = 3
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
        'qtxtRefFrom
        '
        Me.qtxtRefFrom.Editable = True
        Me.qtxtRefFrom.Location = New System.Drawing.Point(203, 47)
        Me.qtxtRefFrom.MaxLength = 6
        Me.qtxtRefFrom.Name = "qtxtRefFrom"
        Me.qtxtRefFrom.Size = New System.Drawing.Size(86, 20)
        Me.qtxtRefFrom.TabIndex = 2
        '
        'qtxtRefTo
        '
        Me.qtxtRefTo.Editable = True
        Me.qtxtRefTo.Location = New System.Drawing.Point(310, 47)
        Me.qtxtRefTo.MaxLength = 6
        Me.qtxtRefTo.Name = "qtxtRefTo"
        Me.qtxtRefTo.Size = New System.Drawing.Size(86, 20)
        Me.qtxtRefTo.TabIndex = 3
        '
        'qtxtPayFrom
        '
        Me.qtxtPayFrom.Editable = True
        Me.qtxtPayFrom.Location = New System.Drawing.Point(203, 73)
        Me.qtxtPayFrom.MaxLength = 6
        Me.qtxtPayFrom.Name = "qtxtPayFrom"
        Me.qtxtPayFrom.Size = New System.Drawing.Size(86, 20)
        Me.qtxtPayFrom.TabIndex = 4
        '
        'qtxtPayTo
        '
        Me.qtxtPayTo.Editable = True
        Me.qtxtPayTo.Location = New System.Drawing.Point(310, 73)
        Me.qtxtPayTo.MaxLength = 6
        Me.qtxtPayTo.Name = "qtxtPayTo"
        Me.qtxtPayTo.Size = New System.Drawing.Size(86, 20)
        Me.qtxtPayTo.TabIndex = 5
        '
        'qcboSortBy
        '
        Me.qcboSortBy.BackColor = System.Drawing.Color.White
        Me.qcboSortBy.Editable = True
        Me.qcboSortBy.FormattingEnabled = True
        Me.qcboSortBy.IsMasterFile = False
        Me.qcboSortBy.Items.AddRange(New Object() {"1 - PO/Reference Number", "2 - Payable Number", "3 - Vendor Name"})
        Me.qcboSortBy.Location = New System.Drawing.Point(203, 99)
        Me.qcboSortBy.Name = "qcboSortBy"
        Me.qcboSortBy.Size = New System.Drawing.Size(229, 21)
        Me.qcboSortBy.TabIndex = 6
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
        'lblRefRange
        '
        Me.lblRefRange.AutoSize = True
        Me.lblRefRange.Location = New System.Drawing.Point(51, 51)
        Me.lblRefRange.Name = "lblRefRange"
        Me.lblRefRange.Size = New System.Drawing.Size(146, 13)
        Me.lblRefRange.TabIndex = 176
        Me.lblRefRange.Text = "PO/Reference Number Range :"
        '
        'lblRefDash
        '
        Me.lblRefDash.AutoSize = True
        Me.lblRefDash.Location = New System.Drawing.Point(294, 51)
        Me.lblRefDash.Name = "lblRefDash"
        Me.lblRefDash.Size = New System.Drawing.Size(10, 13)
        Me.lblRefDash.TabIndex = 177
        Me.lblRefDash.Text = "-"
        '
        'lblEmployer
        '
        Me.lblEmployer.AutoSize = True
        Me.lblEmployer.Location = New System.Drawing.Point(71, 77)
        Me.lblEmployer.Name = "lblEmployer"
        Me.lblEmployer.Size = New System.Drawing.Size(126, 13)
        Me.lblEmployer.TabIndex = 175
        Me.lblEmployer.Text = "Payable Number Range :"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(294, 77)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(10, 13)
        Me.Label2.TabIndex = 181
        Me.Label2.Text = "-"
        '
        'lblSortBy
        '
        Me.lblSortBy.AutoSize = True
        Me.lblSortBy.Location = New System.Drawing.Point(150, 103)
        Me.lblSortBy.Name = "lblSortBy"
        Me.lblSortBy.Size = New System.Drawing.Size(47, 13)
        Me.lblSortBy.TabIndex = 63
        Me.lblSortBy.Text = "Sort By :"
        '
        'ucPCL100
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.grpGroupBox)
        Me.Name = "ucPCL100"
        Me.Size = New System.Drawing.Size(615, 190)
        Me.grpGroupBox.ResumeLayout(False)
        Me.grpGroupBox.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grpGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents qtxtReportName As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtRefFrom As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtRefTo As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPayFrom As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPayTo As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qcboSortBy As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents lblReptName As System.Windows.Forms.Label
    Friend WithEvents lblRefRange As System.Windows.Forms.Label
    Friend WithEvents lblRefDash As System.Windows.Forms.Label
    Friend WithEvents lblEmployer As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblSortBy As System.Windows.Forms.Label

End Class
