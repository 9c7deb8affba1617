<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucUTRPY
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucUTRPY))
        Me.txtReportTitle = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.lblReportTitle = New System.Windows.Forms.Label
        Me.qlblYr = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.txtPreListFY = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.TeltanorLabel1 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.lblLastReportFY = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.lblLastFileFY = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.TeltanorLabel4 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.lblSortBy = New System.Windows.Forms.Label
        Me.cboRunMode = New TELTANORSystem.GUI.Controls.TELTANORComboBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'txtReportTitle
        '
        Me.txtReportTitle.AllowNegativeNumbers = False
        Me.txtReportTitle.AssociateLabel = Nothing
        Me.txtReportTitle.AssociateLabelAutoSize = False
        Me.txtReportTitle.AssociateLabelHighlightOnFocus = False
        Me.txtReportTitle.AssociateLabelPadding = 0
        Me.txtReportTitle.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.CaptionLeft
        Me.txtReportTitle.AssociateLabelText = Nothing
        Me.txtReportTitle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtReportTitle.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtReportTitle.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.txtReportTitle.ChangeBackColorOnFocus = True
        Me.txtReportTitle.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.All
        Me.txtReportTitle.Editable = True
        Me.txtReportTitle.EnforceLowerCase = False
        Me.txtReportTitle.EnforceNormalCase = False
        Me.txtReportTitle.EnforceUpperCase = False
        Me.txtReportTitle.HasAssociateLabel = False
        Me.txtReportTitle.Location = New System.Drawing.Point(173, 27)
        Me.txtReportTitle.MaxLength = 30
        Me.txtReportTitle.MoneyPrecision = 2
        Me.txtReportTitle.Name = "txtReportTitle"
        Me.txtReportTitle.Size = New System.Drawing.Size(377, 20)
        Me.txtReportTitle.StripTabsAndNewlinesFromClipboardText = False
        Me.txtReportTitle.StripTabsFromClipboardText = True
        Me.txtReportTitle.TabIndex = 452
        '
        'lblReportTitle
        '
        Me.lblReportTitle.Location = New System.Drawing.Point(77, 31)
        Me.lblReportTitle.Name = "lblReportTitle"
        Me.lblReportTitle.Size = New System.Drawing.Size(90, 13)
        Me.lblReportTitle.TabIndex = 453
        Me.lblReportTitle.Text = "Report Title:"
        Me.lblReportTitle.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'qlblYr
        '
        Me.qlblYr.AutoSize = True
        Me.qlblYr.BorderColor = System.Drawing.Color.Blue
        Me.qlblYr.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblYr.BorderWidth = 1.3!
        Me.qlblYr.Location = New System.Drawing.Point(106, 60)
        Me.qlblYr.Name = "qlblYr"
        Me.qlblYr.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblYr.Size = New System.Drawing.Size(61, 13)
        Me.qlblYr.TabIndex = 455
        Me.qlblYr.Text = "Pre-List FY:"
        Me.qlblYr.WillDrawBorder = True
        '
        'txtPreListFY
        '
        Me.txtPreListFY.AllowNegativeNumbers = False
        Me.txtPreListFY.AssociateLabel = Nothing
        Me.txtPreListFY.AssociateLabelAutoSize = False
        Me.txtPreListFY.AssociateLabelHighlightOnFocus = False
        Me.txtPreListFY.AssociateLabelPadding = 0
        Me.txtPreListFY.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.CaptionLeft
        Me.txtPreListFY.AssociateLabelText = Nothing
        Me.txtPreListFY.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtPreListFY.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtPreListFY.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.txtPreListFY.ChangeBackColorOnFocus = True
        Me.txtPreListFY.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.All
        Me.txtPreListFY.Editable = True
        Me.txtPreListFY.EnforceLowerCase = False
        Me.txtPreListFY.EnforceNormalCase = False
        Me.txtPreListFY.EnforceUpperCase = False
        Me.txtPreListFY.HasAssociateLabel = False
        Me.txtPreListFY.Location = New System.Drawing.Point(173, 56)
        Me.txtPreListFY.MaxLength = 4
        Me.txtPreListFY.MoneyPrecision = 2
        Me.txtPreListFY.Name = "txtPreListFY"
        Me.txtPreListFY.Size = New System.Drawing.Size(34, 20)
        Me.txtPreListFY.StripTabsAndNewlinesFromClipboardText = False
        Me.txtPreListFY.StripTabsFromClipboardText = True
        Me.txtPreListFY.TabIndex = 454
        '
        'TeltanorLabel1
        '
        Me.TeltanorLabel1.AutoSize = True
        Me.TeltanorLabel1.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel1.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel1.BorderWidth = 1.3!
        Me.TeltanorLabel1.Location = New System.Drawing.Point(86, 85)
        Me.TeltanorLabel1.Name = "TeltanorLabel1"
        Me.TeltanorLabel1.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel1.Size = New System.Drawing.Size(81, 13)
        Me.TeltanorLabel1.TabIndex = 456
        Me.TeltanorLabel1.Text = "Last Report FY:"
        Me.TeltanorLabel1.WillDrawBorder = True
        '
        'lblLastReportFY
        '
        Me.lblLastReportFY.AutoSize = True
        Me.lblLastReportFY.BorderColor = System.Drawing.Color.Blue
        Me.lblLastReportFY.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.lblLastReportFY.BorderWidth = 1.3!
        Me.lblLastReportFY.Location = New System.Drawing.Point(173, 85)
        Me.lblLastReportFY.Name = "lblLastReportFY"
        Me.lblLastReportFY.OnFocusForeColor = System.Drawing.Color.Blue
        Me.lblLastReportFY.Size = New System.Drawing.Size(61, 13)
        Me.lblLastReportFY.TabIndex = 457
        Me.lblLastReportFY.Text = "Pre-List FY:"
        Me.lblLastReportFY.WillDrawBorder = True
        '
        'lblLastFileFY
        '
        Me.lblLastFileFY.AutoSize = True
        Me.lblLastFileFY.BorderColor = System.Drawing.Color.Blue
        Me.lblLastFileFY.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.lblLastFileFY.BorderWidth = 1.3!
        Me.lblLastFileFY.Location = New System.Drawing.Point(173, 107)
        Me.lblLastFileFY.Name = "lblLastFileFY"
        Me.lblLastFileFY.OnFocusForeColor = System.Drawing.Color.Blue
        Me.lblLastFileFY.Size = New System.Drawing.Size(61, 13)
        Me.lblLastFileFY.TabIndex = 459
        Me.lblLastFileFY.Text = "Pre-List FY:"
        Me.lblLastFileFY.WillDrawBorder = True
        '
        'TeltanorLabel4
        '
        Me.TeltanorLabel4.AutoSize = True
        Me.TeltanorLabel4.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel4.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel4.BorderWidth = 1.3!
        Me.TeltanorLabel4.Location = New System.Drawing.Point(62, 107)
        Me.TeltanorLabel4.Name = "TeltanorLabel4"
        Me.TeltanorLabel4.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel4.Size = New System.Drawing.Size(105, 13)
        Me.TeltanorLabel4.TabIndex = 458
        Me.TeltanorLabel4.Text = "Last File Created FY:"
        Me.TeltanorLabel4.WillDrawBorder = True
        '
        'lblSortBy
        '
        Me.lblSortBy.AutoSize = True
        Me.lblSortBy.Location = New System.Drawing.Point(107, 133)
        Me.lblSortBy.Name = "lblSortBy"
        Me.lblSortBy.Size = New System.Drawing.Size(60, 13)
        Me.lblSortBy.TabIndex = 467
        Me.lblSortBy.Text = "Run Mode:"
        Me.lblSortBy.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cboRunMode
        '
        Me.cboRunMode.AssociateLabel = Nothing
        Me.cboRunMode.AssociateLabelAutoSize = False
        Me.cboRunMode.AssociateLabelHighlightOnFocus = False
        Me.cboRunMode.AssociateLabelPadding = 0
        Me.cboRunMode.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.CaptionLeft
        Me.cboRunMode.AssociateLabelText = Nothing
        Me.cboRunMode.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboRunMode.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboRunMode.BackColor = System.Drawing.Color.White
        Me.cboRunMode.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.cboRunMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboRunMode.Editable = True
        Me.cboRunMode.FormattingEnabled = True
        Me.cboRunMode.GrowOnGotFocus = False
        Me.cboRunMode.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.cboRunMode.HasAssociateLabel = False
        Me.cboRunMode.IsMasterFile = False
        Me.cboRunMode.ItemHeight = 13
        Me.cboRunMode.Location = New System.Drawing.Point(173, 129)
        Me.cboRunMode.MaxLength = 2
        Me.cboRunMode.Name = "cboRunMode"
        Me.cboRunMode.Size = New System.Drawing.Size(98, 21)
        Me.cboRunMode.TabIndex = 466
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(11, 167)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(660, 74)
        Me.Label7.TabIndex = 468
        Me.Label7.Text = resources.GetString("Label7.Text")
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ucUTRPY
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.lblSortBy)
        Me.Controls.Add(Me.cboRunMode)
        Me.Controls.Add(Me.lblLastFileFY)
        Me.Controls.Add(Me.TeltanorLabel4)
        Me.Controls.Add(Me.lblLastReportFY)
        Me.Controls.Add(Me.TeltanorLabel1)
        Me.Controls.Add(Me.qlblYr)
        Me.Controls.Add(Me.txtPreListFY)
        Me.Controls.Add(Me.txtReportTitle)
        Me.Controls.Add(Me.lblReportTitle)
        Me.Name = "ucUTRPY"
        Me.Size = New System.Drawing.Size(673, 269)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtReportTitle As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents lblReportTitle As System.Windows.Forms.Label
    Friend WithEvents qlblYr As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents txtPreListFY As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel1 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents lblLastReportFY As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents lblLastFileFY As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel4 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents lblSortBy As System.Windows.Forms.Label
    Friend WithEvents cboRunMode As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label

End Class
