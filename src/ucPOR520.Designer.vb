<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucPOR520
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
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.grpNotice = New System.Windows.Forms.GroupBox()
        Me.lblNotice = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.lblNote = New System.Windows.Forms.Label()
        Me.qcboFYUpdate = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.qtxtUser = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.lblUser = New System.Windows.Forms.Label()
        Me.qtxtReportTitle = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qcboUpdate = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.lblUpdate = New System.Windows.Forms.Label()
        Me.lblReportTitle = New System.Windows.Forms.Label()
        Me.pageAccount = New System.Windows.Forms.TabPage()
        Me.UcAccountSelection1 = New TalnoLio.ucAccountSelection()
        Me.tabSelections.SuspendLayout()
        Me.pageMain.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.grpNotice.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.pageAccount.SuspendLayout()
        Me.SuspendLayout()
        '
        'tabSelections
        '
        Me.tabSelections.Controls.Add(Me.pageMain)
        Me.tabSelections.Controls.Add(Me.pageAccount)
        Me.tabSelections.Location = New System.Drawing.Point(15, 13)
        Me.tabSelections.Name = "tabSelections"
        Me.tabSelections.SelectedIndex = 0
        Me.tabSelections.Size = New System.Drawing.Size(759, 453)
        Me.tabSelections.TabIndex = 1
        '
        'pageMain
        '
        Me.pageMain.BackColor = System.Drawing.Color.Transparent
        Me.pageMain.Controls.Add(Me.GroupBox1)
        Me.pageMain.Location = New System.Drawing.Point(4, 22)
        Me.pageMain.Name = "pageMain"
        Me.pageMain.Padding = New System.Windows.Forms.Padding(3)
        Me.pageMain.Size = New System.Drawing.Size(751, 427)
        Me.pageMain.TabIndex = 0
        Me.pageMain.Text = "Main Selection"
        Me.pageMain.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.grpNotice)
        Me.GroupBox1.Controls.Add(Me.GroupBox2)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.qtxtUser)
        Me.GroupBox1.Controls.Add(Me.lblUser)
        Me.GroupBox1.Controls.Add(Me.qtxtReportTitle)
        Me.GroupBox1.Controls.Add(Me.qcboUpdate)
        Me.GroupBox1.Controls.Add(Me.lblUpdate)
        Me.GroupBox1.Controls.Add(Me.lblReportTitle)
        Me.GroupBox1.Location = New System.Drawing.Point(16, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(709, 287)
        Me.GroupBox1.TabIndex = 4
        Me.GroupBox1.TabStop = False
        '
        'grpNotice
        '
        Me.grpNotice.Controls.Add(Me.lblNotice)
        Me.grpNotice.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpNotice.Location = New System.Drawing.Point(60, 210)
        Me.grpNotice.Name = "grpNotice"
        Me.grpNotice.Size = New System.Drawing.Size(566, 58)
        Me.grpNotice.TabIndex = 75
        Me.grpNotice.TabStop = False
        Me.grpNotice.Text = "Important Notice"
        '
        'lblNotice
        '
        Me.lblNotice.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNotice.Location = New System.Drawing.Point(15, 19)
        Me.lblNotice.Name = "lblNotice"
        Me.lblNotice.Size = New System.Drawing.Size(536, 39)
        Me.lblNotice.TabIndex = 0
        Me.lblNotice.Text = "When this job is launched in ‘Update’ mode, each ‘L’ transaction will be ""rolled"" " & _
    "into a payable in the new year and can potentially update volumes of data."
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.lblNote)
        Me.GroupBox2.Controls.Add(Me.qcboFYUpdate)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Location = New System.Drawing.Point(91, 111)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(494, 93)
        Me.GroupBox2.TabIndex = 73
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Fiscal Year Update"
        '
        'lblNote
        '
        Me.lblNote.AutoSize = True
        Me.lblNote.Location = New System.Drawing.Point(42, 58)
        Me.lblNote.Name = "lblNote"
        Me.lblNote.Size = New System.Drawing.Size(415, 13)
        Me.lblNote.TabIndex = 73
        Me.lblNote.Text = "NOTE:  This question is only relevant to sites that have a FY field in the accoun" & _
    "t string."
        '
        'qcboFYUpdate
        '
        Me.qcboFYUpdate.AssociateLabel = Nothing
        Me.qcboFYUpdate.AssociateLabelAutoSize = False
        Me.qcboFYUpdate.AssociateLabelHighlightOnFocus = False
        Me.qcboFYUpdate.AssociateLabelPadding = 0
        Me.qcboFYUpdate.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qcboFYUpdate.AssociateLabelText = Nothing
        Me.qcboFYUpdate.BackColor = System.Drawing.Color.White
        Me.qcboFYUpdate.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcboFYUpdate.Editable = True
        Me.qcboFYUpdate.FormattingEnabled = True
        Me.qcboFYUpdate.GrowOnGotFocus = False
        Me.qcboFYUpdate.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcboFYUpdate.HasAssociateLabel = False
        Me.qcboFYUpdate.IsMasterFile = False
        Me.qcboFYUpdate.Items.AddRange(New Object() {"N - Roll accounts as they are", "Y - Change FY field values"})
        Me.qcboFYUpdate.Location = New System.Drawing.Point(194, 22)
        Me.qcboFYUpdate.Name = "qcboFYUpdate"
        Me.qcboFYUpdate.Size = New System.Drawing.Size(182, 21)
        Me.qcboFYUpdate.TabIndex = 4
        Me.qcboFYUpdate.Text = "N - Roll accounts as they are"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(15, 25)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(173, 13)
        Me.Label1.TabIndex = 72
        Me.Label1.Text = "Increment FY Field During Update :"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(285, 51)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(128, 13)
        Me.Label2.TabIndex = 72
        Me.Label2.Text = "(Leave blank for all users)"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'qtxtUser
        '
        Me.qtxtUser.AllowNegativeNumbers = False
        Me.qtxtUser.AssociateLabel = Nothing
        Me.qtxtUser.AssociateLabelAutoSize = False
        Me.qtxtUser.AssociateLabelHighlightOnFocus = False
        Me.qtxtUser.AssociateLabelPadding = 0
        Me.qtxtUser.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtUser.AssociateLabelText = Nothing
        Me.qtxtUser.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtUser.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtUser.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtUser.ChangeBackColorOnFocus = True
        Me.qtxtUser.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtUser.Editable = True
        Me.qtxtUser.EnforceLowerCase = False
        Me.qtxtUser.EnforceNormalCase = False
        Me.qtxtUser.EnforceUpperCase = False
        Me.qtxtUser.HasAssociateLabel = False
        Me.qtxtUser.Location = New System.Drawing.Point(210, 48)
        Me.qtxtUser.MaxLength = 4
        Me.qtxtUser.MoneyPrecision = 2
        Me.qtxtUser.Name = "qtxtUser"
        Me.qtxtUser.Size = New System.Drawing.Size(69, 20)
        Me.qtxtUser.TabIndex = 2
        '
        'lblUser
        '
        Me.lblUser.AutoSize = True
        Me.lblUser.Location = New System.Drawing.Point(22, 51)
        Me.lblUser.Name = "lblUser"
        Me.lblUser.Size = New System.Drawing.Size(172, 13)
        Me.lblUser.TabIndex = 66
        Me.lblUser.Text = "Select Payments Entered By User :"
        Me.lblUser.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'qtxtReportTitle
        '
        Me.qtxtReportTitle.AllowNegativeNumbers = False
        Me.qtxtReportTitle.AssociateLabel = Nothing
        Me.qtxtReportTitle.AssociateLabelAutoSize = False
        Me.qtxtReportTitle.AssociateLabelHighlightOnFocus = False
        Me.qtxtReportTitle.AssociateLabelPadding = 0
        Me.qtxtReportTitle.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtReportTitle.AssociateLabelText = Nothing
        Me.qtxtReportTitle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtReportTitle.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtReportTitle.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtReportTitle.ChangeBackColorOnFocus = True
        Me.qtxtReportTitle.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtReportTitle.Editable = True
        Me.qtxtReportTitle.EnforceLowerCase = False
        Me.qtxtReportTitle.EnforceNormalCase = False
        Me.qtxtReportTitle.EnforceUpperCase = False
        Me.qtxtReportTitle.HasAssociateLabel = False
        Me.qtxtReportTitle.Location = New System.Drawing.Point(210, 22)
        Me.qtxtReportTitle.MaxLength = 30
        Me.qtxtReportTitle.MoneyPrecision = 2
        Me.qtxtReportTitle.Name = "qtxtReportTitle"
        Me.qtxtReportTitle.Size = New System.Drawing.Size(271, 20)
        Me.qtxtReportTitle.TabIndex = 1
        '
        'qcboUpdate
        '
        Me.qcboUpdate.AssociateLabel = Nothing
        Me.qcboUpdate.AssociateLabelAutoSize = False
        Me.qcboUpdate.AssociateLabelHighlightOnFocus = False
        Me.qcboUpdate.AssociateLabelPadding = 0
        Me.qcboUpdate.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qcboUpdate.AssociateLabelText = Nothing
        Me.qcboUpdate.BackColor = System.Drawing.Color.White
        Me.qcboUpdate.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcboUpdate.Editable = True
        Me.qcboUpdate.FormattingEnabled = True
        Me.qcboUpdate.GrowOnGotFocus = False
        Me.qcboUpdate.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcboUpdate.HasAssociateLabel = False
        Me.qcboUpdate.IsMasterFile = False
        Me.qcboUpdate.Items.AddRange(New Object() {"N - Produce report (only)", "Y - Update 'L' payments with date paid, create Liabilities, and produce rep" & _
                "ort."})
        Me.qcboUpdate.Location = New System.Drawing.Point(210, 74)
        Me.qcboUpdate.Name = "qcboUpdate"
        Me.qcboUpdate.Size = New System.Drawing.Size(433, 21)
        Me.qcboUpdate.TabIndex = 3
        Me.qcboUpdate.Text = "N - Produce report (only)"
        '
        'lblUpdate
        '
        Me.lblUpdate.AutoSize = True
        Me.lblUpdate.Location = New System.Drawing.Point(146, 77)
        Me.lblUpdate.Name = "lblUpdate"
        Me.lblUpdate.Size = New System.Drawing.Size(48, 13)
        Me.lblUpdate.TabIndex = 68
        Me.lblUpdate.Text = "Update?"
        Me.lblUpdate.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblReportTitle
        '
        Me.lblReportTitle.AutoSize = True
        Me.lblReportTitle.Location = New System.Drawing.Point(126, 25)
        Me.lblReportTitle.Name = "lblReportTitle"
        Me.lblReportTitle.Size = New System.Drawing.Size(68, 13)
        Me.lblReportTitle.TabIndex = 65
        Me.lblReportTitle.Text = "Report Title :"
        Me.lblReportTitle.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'pageAccount
        '
        Me.pageAccount.BackColor = System.Drawing.Color.Transparent
        Me.pageAccount.Controls.Add(Me.UcAccountSelection1)
        Me.pageAccount.Location = New System.Drawing.Point(4, 22)
        Me.pageAccount.Name = "pageAccount"
        Me.pageAccount.Padding = New System.Windows.Forms.Padding(3)
        Me.pageAccount.Size = New System.Drawing.Size(751, 427)
        Me.pageAccount.TabIndex = 1
        Me.pageAccount.Text = "Accounts"
        Me.pageAccount.UseVisualStyleBackColor = True
        '
        'UcAccountSelection1
        '
        Me.UcAccountSelection1.Location = New System.Drawing.Point(0, 0)
        Me.UcAccountSelection1.Name = "UcAccountSelection1"
        Me.UcAccountSelection1.Size = New System.Drawing.Size(745, 415)
        Me.UcAccountSelection1.TabIndex = 0
        '
        'ucPOR520
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.tabSelections)
        Me.Name = "ucPOR520"
        Me.Size = New System.Drawing.Size(785, 488)
        Me.tabSelections.ResumeLayout(False)
        Me.pageMain.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.grpNotice.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.pageAccount.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tabSelections As System.Windows.Forms.TabControl
    Friend WithEvents pageMain As System.Windows.Forms.TabPage
    Friend WithEvents pageAccount As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents lblNote As System.Windows.Forms.Label
    Friend WithEvents qcboFYUpdate As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents qtxtUser As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents lblUser As System.Windows.Forms.Label
    Friend WithEvents qtxtReportTitle As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qcboUpdate As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents lblUpdate As System.Windows.Forms.Label
    Friend WithEvents lblReportTitle As System.Windows.Forms.Label
    Friend WithEvents grpNotice As System.Windows.Forms.GroupBox
    Friend WithEvents lblNotice As System.Windows.Forms.Label
    Friend WithEvents UcAccountSelection1 As TalnoLio.ucAccountSelection

End Class
