Imports TELTANORSystem.GUI.Controls


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucE542RP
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
        Me.qcbSelectReportedStatus = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcbSelectBy542Flag = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.lblSelectReportedStatus = New System.Windows.Forms.Label()
        Me.qcbRunMode = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.lblSelectBy542Flag = New System.Windows.Forms.Label()
        Me.lblReptName = New System.Windows.Forms.Label()
        Me.lblRunMode = New System.Windows.Forms.Label()
        Me.qtxtReportName = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qlTitle = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.grpGroupBox.SuspendLayout()
        Me.SuspendLayout()
        '
        'grpGroupBox
        '
        Me.grpGroupBox.Controls.Add(Me.qcbSelectReportedStatus)
        Me.grpGroupBox.Controls.Add(Me.qcbSelectBy542Flag)
        Me.grpGroupBox.Controls.Add(Me.lblSelectReportedStatus)
        Me.grpGroupBox.Controls.Add(Me.qcbRunMode)
        Me.grpGroupBox.Controls.Add(Me.lblSelectBy542Flag)
        Me.grpGroupBox.Controls.Add(Me.lblReptName)
        Me.grpGroupBox.Controls.Add(Me.lblRunMode)
        Me.grpGroupBox.Controls.Add(Me.qtxtReportName)
        Me.grpGroupBox.Controls.Add(Me.qlTitle)
        Me.grpGroupBox.Location = New System.Drawing.Point(14, 14)
        Me.grpGroupBox.Name = "grpGroupBox"
        Me.grpGroupBox.Size = New System.Drawing.Size(574, 227)
        Me.grpGroupBox.TabIndex = 0
        Me.grpGroupBox.TabStop = False
        '
        'qcbSelectReportedStatus
        '
        Me.qcbSelectReportedStatus.AssociateLabel = Nothing
        Me.qcbSelectReportedStatus.AssociateLabelAutoSize = False
        Me.qcbSelectReportedStatus.AssociateLabelHighlightOnFocus = False
        Me.qcbSelectReportedStatus.AssociateLabelPadding = 0
        Me.qcbSelectReportedStatus.AssociateLabelPosition = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition)
        Me.qcbSelectReportedStatus.AssociateLabelText = Nothing
        Me.qcbSelectReportedStatus.BackColor = System.Drawing.Color.White
        Me.qcbSelectReportedStatus.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcbSelectReportedStatus.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcbSelectReportedStatus.Editable = True
        Me.qcbSelectReportedStatus.FormattingEnabled = True
        Me.qcbSelectReportedStatus.GrowOnGotFocus = False
        Me.qcbSelectReportedStatus.GrowToFit = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs)
        Me.qcbSelectReportedStatus.HasAssociateLabel = False
        Me.qcbSelectReportedStatus.IsMasterFile = False
        Me.qcbSelectReportedStatus.Items.AddRange(New Object() {"0 - Both waiting & reported Vendors ", "1 - Vendors waiting to be reported", "2 - Vendors that have been reported"})
        Me.qcbSelectReportedStatus.Location = New System.Drawing.Point(185, 80)
        Me.qcbSelectReportedStatus.Name = "qcbSelectReportedStatus"
        Me.qcbSelectReportedStatus.Size = New System.Drawing.Size(121, 21)
        Me.qcbSelectReportedStatus.TabIndex = 8
        '
        'qcbSelectBy542Flag
        '
        Me.qcbSelectBy542Flag.AssociateLabel = Nothing
        Me.qcbSelectBy542Flag.AssociateLabelAutoSize = False
        Me.qcbSelectBy542Flag.AssociateLabelHighlightOnFocus = False
        Me.qcbSelectBy542Flag.AssociateLabelPadding = 0
        Me.qcbSelectBy542Flag.AssociateLabelPosition = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition)
        Me.qcbSelectBy542Flag.AssociateLabelText = Nothing
        Me.qcbSelectBy542Flag.BackColor = System.Drawing.Color.White
        Me.qcbSelectBy542Flag.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcbSelectBy542Flag.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcbSelectBy542Flag.Editable = True
        Me.qcbSelectBy542Flag.FormattingEnabled = True
        Me.qcbSelectBy542Flag.GrowOnGotFocus = False
        Me.qcbSelectBy542Flag.GrowToFit = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs)
        Me.qcbSelectBy542Flag.HasAssociateLabel = False
        Me.qcbSelectBy542Flag.IsMasterFile = False
        Me.qcbSelectBy542Flag.Items.AddRange(New Object() {"0 - no selection by 542 flag", "1 - 542 flag value of Y", "2 - 542 flag value of N"})
        Me.qcbSelectBy542Flag.Location = New System.Drawing.Point(185, 109)
        Me.qcbSelectBy542Flag.Name = "qcbSelectBy542Flag"
        Me.qcbSelectBy542Flag.Size = New System.Drawing.Size(121, 21)
        Me.qcbSelectBy542Flag.TabIndex = 10
        '
        'lblSelectReportedStatus
        '
        Me.lblSelectReportedStatus.Location = New System.Drawing.Point(10, 83)
        Me.lblSelectReportedStatus.Name = "lblSelectReportedStatus"
        Me.lblSelectReportedStatus.Size = New System.Drawing.Size(173, 13)
        Me.lblSelectReportedStatus.TabIndex = 7
        Me.lblSelectReportedStatus.Text = "Select reported status:"
        Me.lblSelectReportedStatus.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'qcbRunMode
        '
        Me.qcbRunMode.AssociateLabel = Nothing
        Me.qcbRunMode.AssociateLabelAutoSize = False
        Me.qcbRunMode.AssociateLabelHighlightOnFocus = False
        Me.qcbRunMode.AssociateLabelPadding = 0
        Me.qcbRunMode.AssociateLabelPosition = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition)
        Me.qcbRunMode.AssociateLabelText = Nothing
        Me.qcbRunMode.BackColor = System.Drawing.Color.White
        Me.qcbRunMode.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcbRunMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcbRunMode.Editable = True
        Me.qcbRunMode.FormattingEnabled = True
        Me.qcbRunMode.GrowOnGotFocus = False
        Me.qcbRunMode.GrowToFit = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs)
        Me.qcbRunMode.HasAssociateLabel = False
        Me.qcbRunMode.IsMasterFile = False
        Me.qcbRunMode.Items.AddRange(New Object() {"R - Report Only", "U - Report and Update"})
        Me.qcbRunMode.Location = New System.Drawing.Point(185, 136)
        Me.qcbRunMode.Name = "qcbRunMode"
        Me.qcbRunMode.Size = New System.Drawing.Size(121, 21)
        Me.qcbRunMode.TabIndex = 12
        '
        'lblSelectBy542Flag
        '
        Me.lblSelectBy542Flag.Location = New System.Drawing.Point(10, 112)
        Me.lblSelectBy542Flag.Name = "lblSelectBy542Flag"
        Me.lblSelectBy542Flag.Size = New System.Drawing.Size(173, 13)
        Me.lblSelectBy542Flag.TabIndex = 9
        Me.lblSelectBy542Flag.Text = "Select by 542 flag:"
        Me.lblSelectBy542Flag.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblReptName
        '
        Me.lblReptName.Location = New System.Drawing.Point(10, 50)
        Me.lblReptName.Name = "lblReptName"
        Me.lblReptName.Size = New System.Drawing.Size(173, 13)
        Me.lblReptName.TabIndex = 1
        Me.lblReptName.Text = "Report Title:"
        Me.lblReptName.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblRunMode
        '
        Me.lblRunMode.Location = New System.Drawing.Point(10, 139)
        Me.lblRunMode.Name = "lblRunMode"
        Me.lblRunMode.Size = New System.Drawing.Size(173, 13)
        Me.lblRunMode.TabIndex = 11
        Me.lblRunMode.Text = "Run mode:"
        Me.lblRunMode.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'qtxtReportName
        '
        Me.qtxtReportName.AllowNegativeNumbers = False
        Me.qtxtReportName.AssociateLabel = Nothing
        Me.qtxtReportName.AssociateLabelAutoSize = False
        Me.qtxtReportName.AssociateLabelHighlightOnFocus = False
        Me.qtxtReportName.AssociateLabelPadding = 0
        Me.qtxtReportName.AssociateLabelPosition = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition)
        Me.qtxtReportName.AssociateLabelText = Nothing
        Me.qtxtReportName.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtReportName.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtReportName.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtReportName.ChangeBackColorOnFocus = True
        Me.qtxtReportName.ContentSpec = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec)
        Me.qtxtReportName.Editable = True
        Me.qtxtReportName.EnforceLowerCase = False
        Me.qtxtReportName.EnforceNormalCase = False
        Me.qtxtReportName.EnforceUpperCase = False
        Me.qtxtReportName.HasAssociateLabel = False
        Me.qtxtReportName.Location = New System.Drawing.Point(185, 47)
        Me.qtxtReportName.MaxLength = 30
        Me.qtxtReportName.MoneyPrecision = 2
        Me.qtxtReportName.Name = "qtxtReportName"
        Me.qtxtReportName.Size = New System.Drawing.Size(288, 20)
        Me.qtxtReportName.TabIndex = 2
        '
        'qlTitle
        '
        Me.qlTitle.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.qlTitle.BorderColor = System.Drawing.Color.Blue
        Me.qlTitle.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlTitle.BorderWidth = 1.3!
        Me.qlTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qlTitle.Location = New System.Drawing.Point(3, 16)
        Me.qlTitle.Name = "qlTitle"
        Me.qlTitle.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlTitle.Size = New System.Drawing.Size(568, 23)
        Me.qlTitle.TabIndex = 0
        Me.qlTitle.Text = "Request DE 542 Report"
        Me.qlTitle.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.qlTitle.WillDrawBorder = True
        '
        'ucE542RP
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.grpGroupBox)
        Me.Name = "ucE542RP"
        Me.Size = New System.Drawing.Size(613, 273)
        Me.grpGroupBox.ResumeLayout(False)
        Me.grpGroupBox.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grpGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents qlTitle As TELTANORLabel
    Friend WithEvents lblReptName As System.Windows.Forms.Label
    Friend WithEvents qtxtReportName As TELTANORTextBox
    Friend WithEvents lblSelectReportedStatus As System.Windows.Forms.Label
    Friend WithEvents lblSelectBy542Flag As System.Windows.Forms.Label
    Friend WithEvents lblRunMode As System.Windows.Forms.Label
    Friend WithEvents qcbSelectReportedStatus As TELTANORComboBox
    Friend WithEvents qcbSelectBy542Flag As TELTANORComboBox
    Friend WithEvents qcbRunMode As TELTANORComboBox

End Class
