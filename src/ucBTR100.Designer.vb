<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucBTR100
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
        Me.qtxtReportTitle = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.lblReportTitle = New System.Windows.Forms.Label()
        Me.qcboRunMode = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.lblRunMode = New System.Windows.Forms.Label()
        Me.qdatOrigPosting = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.lblOrigPosting = New System.Windows.Forms.Label()
        Me.qtxtOrigDesc = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.lblOrigDesc = New System.Windows.Forms.Label()
        Me.qcboTransStatus = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.lblTransStatus = New System.Windows.Forms.Label()
        Me.qdatAuditDate = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.lblAuditDate = New System.Windows.Forms.Label()
        Me.qdatReversal = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.lblReversal = New System.Windows.Forms.Label()
        Me.qtxtPostDesc = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.lblPostDesc = New System.Windows.Forms.Label()
        Me.qcboCreateBTAs = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.lblCreateBTAs = New System.Windows.Forms.Label()
        Me.grpGroupBox.SuspendLayout()
        Me.SuspendLayout()
        '
        'grpGroupBox
        '
        Me.grpGroupBox.Controls.Add(Me.qtxtReportTitle)
        Me.grpGroupBox.Controls.Add(Me.lblReportTitle)
        Me.grpGroupBox.Controls.Add(Me.qcboRunMode)
        Me.grpGroupBox.Controls.Add(Me.lblRunMode)
        Me.grpGroupBox.Controls.Add(Me.qdatOrigPosting)
        Me.grpGroupBox.Controls.Add(Me.lblOrigPosting)
        Me.grpGroupBox.Controls.Add(Me.qtxtOrigDesc)
        Me.grpGroupBox.Controls.Add(Me.lblOrigDesc)
        Me.grpGroupBox.Controls.Add(Me.qcboTransStatus)
        Me.grpGroupBox.Controls.Add(Me.lblTransStatus)
        Me.grpGroupBox.Controls.Add(Me.qdatAuditDate)
        Me.grpGroupBox.Controls.Add(Me.lblAuditDate)
        Me.grpGroupBox.Controls.Add(Me.qdatReversal)
        Me.grpGroupBox.Controls.Add(Me.lblReversal)
        Me.grpGroupBox.Controls.Add(Me.qtxtPostDesc)
        Me.grpGroupBox.Controls.Add(Me.lblPostDesc)
        Me.grpGroupBox.Controls.Add(Me.qcboCreateBTAs)
        Me.grpGroupBox.Controls.Add(Me.lblCreateBTAs)
        Me.grpGroupBox.Location = New System.Drawing.Point(15, 14)
        Me.grpGroupBox.Name = "grpGroupBox"
        Me.grpGroupBox.Size = New System.Drawing.Size(574, 270)
        Me.grpGroupBox.TabIndex = 0
        Me.grpGroupBox.TabStop = False
        '
        'qtxtReportTitle
        '
        Me.qtxtReportTitle.Editable = True
        Me.qtxtReportTitle.Location = New System.Drawing.Point(203, 21)
        Me.qtxtReportTitle.MaxLength = 30
        Me.qtxtReportTitle.Name = "qtxtReportTitle"
        Me.qtxtReportTitle.Size = New System.Drawing.Size(288, 20)
        Me.qtxtReportTitle.TabIndex = 1
        '
        'lblReportTitle
        '
        Me.lblReportTitle.Location = New System.Drawing.Point(20, 23)
        Me.lblReportTitle.Name = "lblReportTitle"
        Me.lblReportTitle.Size = New System.Drawing.Size(177, 17)
        Me.lblReportTitle.TabIndex = 60
        Me.lblReportTitle.Text = "Report Title :"
        Me.lblReportTitle.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'qcboRunMode
        '
        Me.qcboRunMode.BackColor = System.Drawing.Color.White
        Me.qcboRunMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcboRunMode.Editable = True
        Me.qcboRunMode.FormattingEnabled = True
        Me.qcboRunMode.IsMasterFile = False
        Me.qcboRunMode.Items.AddRange(New Object() {"R - Report Only", "U - Report and Update"})
        Me.qcboRunMode.Location = New System.Drawing.Point(203, 47)
        Me.qcboRunMode.Name = "qcboRunMode"
        Me.qcboRunMode.Size = New System.Drawing.Size(229, 21)
        Me.qcboRunMode.TabIndex = 2
        '
        'lblRunMode
        '
        Me.lblRunMode.Location = New System.Drawing.Point(20, 49)
        Me.lblRunMode.Name = "lblRunMode"
        Me.lblRunMode.Size = New System.Drawing.Size(177, 17)
        Me.lblRunMode.TabIndex = 61
        Me.lblRunMode.Text = "Run Mode :"
        Me.lblRunMode.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'qdatOrigPosting
        '
        Me.qdatOrigPosting.CustomFormat = "MM/dd/yyyy"
        Me.qdatOrigPosting.Editable = True
        Me.qdatOrigPosting.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdatOrigPosting.Location = New System.Drawing.Point(203, 74)
        Me.qdatOrigPosting.Name = "qdatOrigPosting"
        Me.qdatOrigPosting.Size = New System.Drawing.Size(99, 20)
        Me.qdatOrigPosting.TabIndex = 3
        '
        'lblOrigPosting
        '
        Me.lblOrigPosting.Location = New System.Drawing.Point(20, 76)
        Me.lblOrigPosting.Name = "lblOrigPosting"
        Me.lblOrigPosting.Size = New System.Drawing.Size(177, 17)
        Me.lblOrigPosting.TabIndex = 62
        Me.lblOrigPosting.Text = "Original Posting Date :"
        Me.lblOrigPosting.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'qtxtOrigDesc
        '
        Me.qtxtOrigDesc.Editable = True
        Me.qtxtOrigDesc.Location = New System.Drawing.Point(203, 100)
        Me.qtxtOrigDesc.MaxLength = 30
        Me.qtxtOrigDesc.Name = "qtxtOrigDesc"
        Me.qtxtOrigDesc.Size = New System.Drawing.Size(288, 20)
        Me.qtxtOrigDesc.TabIndex = 4
        '
        'lblOrigDesc
        '
        Me.lblOrigDesc.Location = New System.Drawing.Point(20, 102)
        Me.lblOrigDesc.Name = "lblOrigDesc"
        Me.lblOrigDesc.Size = New System.Drawing.Size(177, 17)
        Me.lblOrigDesc.TabIndex = 63
        Me.lblOrigDesc.Text = "Original Description :"
        Me.lblOrigDesc.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'qcboTransStatus
        '
        Me.qcboTransStatus.BackColor = System.Drawing.Color.White
        Me.qcboTransStatus.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcboTransStatus.Editable = True
        Me.qcboTransStatus.FormattingEnabled = True
        Me.qcboTransStatus.IsMasterFile = False
        Me.qcboTransStatus.Items.AddRange(New Object() {"A - Approved Only", "U - Unapproved Only", "B - Both Approved and Unapproved"})
        Me.qcboTransStatus.Location = New System.Drawing.Point(203, 126)
        Me.qcboTransStatus.Name = "qcboTransStatus"
        Me.qcboTransStatus.Size = New System.Drawing.Size(229, 21)
        Me.qcboTransStatus.TabIndex = 5
        '
        'lblTransStatus
        '
        Me.lblTransStatus.Location = New System.Drawing.Point(20, 128)
        Me.lblTransStatus.Name = "lblTransStatus"
        Me.lblTransStatus.Size = New System.Drawing.Size(177, 17)
        Me.lblTransStatus.TabIndex = 64
        Me.lblTransStatus.Text = "Transaction Status :"
        Me.lblTransStatus.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'qdatAuditDate
        '
        Me.qdatAuditDate.CustomFormat = "MM/dd/yyyy"
        Me.qdatAuditDate.Editable = True
        Me.qdatAuditDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdatAuditDate.Location = New System.Drawing.Point(203, 153)
        Me.qdatAuditDate.Name = "qdatAuditDate"
        Me.qdatAuditDate.Size = New System.Drawing.Size(99, 20)
        Me.qdatAuditDate.TabIndex = 6
        '
        'lblAuditDate
        '
        Me.lblAuditDate.Location = New System.Drawing.Point(20, 155)
        Me.lblAuditDate.Name = "lblAuditDate"
        Me.lblAuditDate.Size = New System.Drawing.Size(177, 17)
        Me.lblAuditDate.TabIndex = 65
        Me.lblAuditDate.Text = "Audit Date :"
        Me.lblAuditDate.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'qdatReversal
        '
        Me.qdatReversal.CustomFormat = "MM/dd/yyyy"
        Me.qdatReversal.Editable = True
        Me.qdatReversal.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdatReversal.Location = New System.Drawing.Point(203, 179)
        Me.qdatReversal.Name = "qdatReversal"
        Me.qdatReversal.Size = New System.Drawing.Size(99, 20)
        Me.qdatReversal.TabIndex = 7
        '
        'lblReversal
        '
        Me.lblReversal.Location = New System.Drawing.Point(20, 181)
        Me.lblReversal.Name = "lblReversal"
        Me.lblReversal.Size = New System.Drawing.Size(177, 17)
        Me.lblReversal.TabIndex = 66
        Me.lblReversal.Text = "Reversal Posting Date :"
        Me.lblReversal.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'qtxtPostDesc
        '
        Me.qtxtPostDesc.Editable = True
        Me.qtxtPostDesc.Location = New System.Drawing.Point(203, 205)
        Me.qtxtPostDesc.MaxLength = 30
        Me.qtxtPostDesc.Name = "qtxtPostDesc"
        Me.qtxtPostDesc.Size = New System.Drawing.Size(288, 20)
        Me.qtxtPostDesc.TabIndex = 8
        '
        'lblPostDesc
        '
        Me.lblPostDesc.Location = New System.Drawing.Point(20, 207)
        Me.lblPostDesc.Name = "lblPostDesc"
        Me.lblPostDesc.Size = New System.Drawing.Size(177, 17)
        Me.lblPostDesc.TabIndex = 67
        Me.lblPostDesc.Text = "Reversal Description :"
        Me.lblPostDesc.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'qcboCreateBTAs
        '
        Me.qcboCreateBTAs.BackColor = System.Drawing.Color.White
        Me.qcboCreateBTAs.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcboCreateBTAs.Editable = True
        Me.qcboCreateBTAs.FormattingEnabled = True
        Me.qcboCreateBTAs.IsMasterFile = False
        Me.qcboCreateBTAs.Items.AddRange(New Object() {"U - Unapproved", "A - Approved"})
        Me.qcboCreateBTAs.Location = New System.Drawing.Point(203, 231)
        Me.qcboCreateBTAs.Name = "qcboCreateBTAs"
        Me.qcboCreateBTAs.Size = New System.Drawing.Size(229, 21)
        Me.qcboCreateBTAs.TabIndex = 9
        '
        'lblCreateBTAs
        '
        Me.lblCreateBTAs.Location = New System.Drawing.Point(20, 233)
        Me.lblCreateBTAs.Name = "lblCreateBTAs"
        Me.lblCreateBTAs.Size = New System.Drawing.Size(177, 17)
        Me.lblCreateBTAs.TabIndex = 68
        Me.lblCreateBTAs.Text = "Create BT As :"
        Me.lblCreateBTAs.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ucBTR100
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.grpGroupBox)
        Me.Name = "ucBTR100"
        Me.Size = New System.Drawing.Size(615, 300)
        Me.grpGroupBox.ResumeLayout(False)
        Me.grpGroupBox.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grpGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents qtxtReportTitle As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents lblReportTitle As System.Windows.Forms.Label
    Friend WithEvents qcboRunMode As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents lblRunMode As System.Windows.Forms.Label
    Friend WithEvents qdatOrigPosting As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents lblOrigPosting As System.Windows.Forms.Label
    Friend WithEvents qtxtOrigDesc As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents lblOrigDesc As System.Windows.Forms.Label
    Friend WithEvents qcboTransStatus As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents lblTransStatus As System.Windows.Forms.Label
    Friend WithEvents qdatAuditDate As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents lblAuditDate As System.Windows.Forms.Label
    Friend WithEvents qdatReversal As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents lblReversal As System.Windows.Forms.Label
    Friend WithEvents qtxtPostDesc As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents lblPostDesc As System.Windows.Forms.Label
    Friend WithEvents qcboCreateBTAs As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents lblCreateBTAs As System.Windows.Forms.Label

End Class
