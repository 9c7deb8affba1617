<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucUTRSP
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucUTRSP))
        Me.txtReportTitle = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.lblReportTitle = New System.Windows.Forms.Label()
        Me.dtpPrelistFrom = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.dtpPrelistTo = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.dtpReportTo = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.dtpReportFrom = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.dtpCreatedTo = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.dtpCreatedFrom = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.lblSortBy = New System.Windows.Forms.Label()
        Me.cboRunMode = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.qlblYr = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.txtYear = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.SuspendLayout()
        '
        'txtReportTitle
        '
        Me.txtReportTitle.AllowNegativeNumbers = False
        Me.txtReportTitle.AssociateLabel = Nothing
        Me.txtReportTitle.AssociateLabelAutoSize = False
        Me.txtReportTitle.AssociateLabelHighlightOnFocus = False
        Me.txtReportTitle.AssociateLabelPadding = 0
        Me.txtReportTitle.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.North
        Me.txtReportTitle.AssociateLabelText = Nothing
        Me.txtReportTitle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtReportTitle.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtReportTitle.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.txtReportTitle.ChangeBackColorOnFocus = True
        Me.txtReportTitle.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Text
        Me.txtReportTitle.Editable = True
        Me.txtReportTitle.EnforceLowerCase = False
        Me.txtReportTitle.EnforceNormalCase = False
        Me.txtReportTitle.EnforceUpperCase = False
        Me.txtReportTitle.HasAssociateLabel = False
        Me.txtReportTitle.Location = New System.Drawing.Point(213, 43)
        Me.txtReportTitle.MaxLength = 30
        Me.txtReportTitle.MoneyPrecision = 2
        Me.txtReportTitle.Name = "txtReportTitle"
        Me.txtReportTitle.Size = New System.Drawing.Size(377, 20)
        Me.txtReportTitle.StripTabsAndNewlinesFromClipboardText = False
        Me.txtReportTitle.StripTabsFromClipboardText = True
        Me.txtReportTitle.TabIndex = 1
        '
        'lblReportTitle
        '
        Me.lblReportTitle.Location = New System.Drawing.Point(117, 46)
        Me.lblReportTitle.Name = "lblReportTitle"
        Me.lblReportTitle.Size = New System.Drawing.Size(90, 13)
        Me.lblReportTitle.TabIndex = 451
        Me.lblReportTitle.Text = "Report Title:"
        Me.lblReportTitle.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'dtpPrelistFrom
        '
        Me.dtpPrelistFrom.AssociateLabel = Nothing
        Me.dtpPrelistFrom.AssociateLabelAutoSize = False
        Me.dtpPrelistFrom.AssociateLabelHighlightOnFocus = False
        Me.dtpPrelistFrom.AssociateLabelPadding = 0
        Me.dtpPrelistFrom.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.North
        Me.dtpPrelistFrom.AssociateLabelText = Nothing
        Me.dtpPrelistFrom.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.dtpPrelistFrom.ChangeBackColorOnFocus = True
        Me.dtpPrelistFrom.CustomFormat = "MM/dd/yyyy"
        Me.dtpPrelistFrom.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.FailOnError
        Me.dtpPrelistFrom.DateOnScreen = New Date(2008, 11, 24, 0, 0, 0, 0)
        Me.dtpPrelistFrom.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.MonthDayYearSlashed
        Me.dtpPrelistFrom.Editable = True
        Me.dtpPrelistFrom.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpPrelistFrom.HasAssociateLabel = False
        Me.dtpPrelistFrom.Location = New System.Drawing.Point(213, 69)
        Me.dtpPrelistFrom.Name = "dtpPrelistFrom"
        Me.dtpPrelistFrom.Size = New System.Drawing.Size(98, 20)
        Me.dtpPrelistFrom.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.ButtonDropDown
        Me.dtpPrelistFrom.TabIndex = 2
        Me.dtpPrelistFrom.TabStop = False
        Me.dtpPrelistFrom.Value = New Date(2008, 11, 24, 0, 0, 0, 0)
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(117, 73)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(90, 13)
        Me.Label1.TabIndex = 453
        Me.Label1.Text = "Pre-List From:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(313, 72)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(34, 14)
        Me.Label2.TabIndex = 454
        Me.Label2.Text = "To:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'dtpPrelistTo
        '
        Me.dtpPrelistTo.AssociateLabel = Nothing
        Me.dtpPrelistTo.AssociateLabelAutoSize = False
        Me.dtpPrelistTo.AssociateLabelHighlightOnFocus = False
        Me.dtpPrelistTo.AssociateLabelPadding = 0
        Me.dtpPrelistTo.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.North
        Me.dtpPrelistTo.AssociateLabelText = Nothing
        Me.dtpPrelistTo.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.dtpPrelistTo.ChangeBackColorOnFocus = True
        Me.dtpPrelistTo.CustomFormat = "MM/dd/yyyy"
        Me.dtpPrelistTo.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.FailOnError
        Me.dtpPrelistTo.DateOnScreen = New Date(2008, 11, 24, 0, 0, 0, 0)
        Me.dtpPrelistTo.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.MonthDayYearSlashed
        Me.dtpPrelistTo.Editable = True
        Me.dtpPrelistTo.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpPrelistTo.HasAssociateLabel = False
        Me.dtpPrelistTo.Location = New System.Drawing.Point(357, 69)
        Me.dtpPrelistTo.Name = "dtpPrelistTo"
        Me.dtpPrelistTo.Size = New System.Drawing.Size(98, 20)
        Me.dtpPrelistTo.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.ButtonDropDown
        Me.dtpPrelistTo.TabIndex = 3
        Me.dtpPrelistTo.TabStop = False
        Me.dtpPrelistTo.Value = New Date(2008, 11, 24, 0, 0, 0, 0)
        '
        'dtpReportTo
        '
        Me.dtpReportTo.AssociateLabel = Nothing
        Me.dtpReportTo.AssociateLabelAutoSize = False
        Me.dtpReportTo.AssociateLabelHighlightOnFocus = False
        Me.dtpReportTo.AssociateLabelPadding = 0
        Me.dtpReportTo.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.North
        Me.dtpReportTo.AssociateLabelText = Nothing
        Me.dtpReportTo.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.dtpReportTo.ChangeBackColorOnFocus = True
        Me.dtpReportTo.CustomFormat = "MM/dd/yyyy"
        Me.dtpReportTo.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.FailOnError
        Me.dtpReportTo.DateOnScreen = New Date(2008, 11, 24, 0, 0, 0, 0)
        Me.dtpReportTo.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.MonthDayYearSlashed
        Me.dtpReportTo.Editable = True
        Me.dtpReportTo.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpReportTo.HasAssociateLabel = False
        Me.dtpReportTo.Location = New System.Drawing.Point(357, 95)
        Me.dtpReportTo.Name = "dtpReportTo"
        Me.dtpReportTo.Size = New System.Drawing.Size(98, 20)
        Me.dtpReportTo.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.ButtonDropDown
        Me.dtpReportTo.TabIndex = 5
        Me.dtpReportTo.TabStop = False
        Me.dtpReportTo.Value = New Date(2008, 11, 24, 0, 0, 0, 0)
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(313, 98)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(34, 14)
        Me.Label3.TabIndex = 458
        Me.Label3.Text = "To:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(96, 98)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(111, 14)
        Me.Label4.TabIndex = 457
        Me.Label4.Text = "Last Report From:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'dtpReportFrom
        '
        Me.dtpReportFrom.AssociateLabel = Nothing
        Me.dtpReportFrom.AssociateLabelAutoSize = False
        Me.dtpReportFrom.AssociateLabelHighlightOnFocus = False
        Me.dtpReportFrom.AssociateLabelPadding = 0
        Me.dtpReportFrom.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.North
        Me.dtpReportFrom.AssociateLabelText = Nothing
        Me.dtpReportFrom.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.dtpReportFrom.ChangeBackColorOnFocus = True
        Me.dtpReportFrom.CustomFormat = "MM/dd/yyyy"
        Me.dtpReportFrom.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.FailOnError
        Me.dtpReportFrom.DateOnScreen = New Date(2008, 11, 24, 0, 0, 0, 0)
        Me.dtpReportFrom.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.MonthDayYearSlashed
        Me.dtpReportFrom.Editable = True
        Me.dtpReportFrom.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpReportFrom.HasAssociateLabel = False
        Me.dtpReportFrom.Location = New System.Drawing.Point(213, 95)
        Me.dtpReportFrom.Name = "dtpReportFrom"
        Me.dtpReportFrom.Size = New System.Drawing.Size(98, 20)
        Me.dtpReportFrom.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.ButtonDropDown
        Me.dtpReportFrom.TabIndex = 4
        Me.dtpReportFrom.TabStop = False
        Me.dtpReportFrom.Value = New Date(2008, 11, 24, 0, 0, 0, 0)
        '
        'dtpCreatedTo
        '
        Me.dtpCreatedTo.AssociateLabel = Nothing
        Me.dtpCreatedTo.AssociateLabelAutoSize = False
        Me.dtpCreatedTo.AssociateLabelHighlightOnFocus = False
        Me.dtpCreatedTo.AssociateLabelPadding = 0
        Me.dtpCreatedTo.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.North
        Me.dtpCreatedTo.AssociateLabelText = Nothing
        Me.dtpCreatedTo.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.dtpCreatedTo.ChangeBackColorOnFocus = True
        Me.dtpCreatedTo.CustomFormat = "MM/dd/yyyy"
        Me.dtpCreatedTo.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.FailOnError
        Me.dtpCreatedTo.DateOnScreen = New Date(2008, 11, 24, 0, 0, 0, 0)
        Me.dtpCreatedTo.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.MonthDayYearSlashed
        Me.dtpCreatedTo.Editable = True
        Me.dtpCreatedTo.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpCreatedTo.HasAssociateLabel = False
        Me.dtpCreatedTo.Location = New System.Drawing.Point(357, 121)
        Me.dtpCreatedTo.Name = "dtpCreatedTo"
        Me.dtpCreatedTo.Size = New System.Drawing.Size(98, 20)
        Me.dtpCreatedTo.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.ButtonDropDown
        Me.dtpCreatedTo.TabIndex = 7
        Me.dtpCreatedTo.TabStop = False
        Me.dtpCreatedTo.Value = New Date(2008, 11, 24, 0, 0, 0, 0)
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(313, 124)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(34, 14)
        Me.Label5.TabIndex = 462
        Me.Label5.Text = "To:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(79, 121)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(128, 14)
        Me.Label6.TabIndex = 461
        Me.Label6.Text = "Last File Created From:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'dtpCreatedFrom
        '
        Me.dtpCreatedFrom.AssociateLabel = Nothing
        Me.dtpCreatedFrom.AssociateLabelAutoSize = False
        Me.dtpCreatedFrom.AssociateLabelHighlightOnFocus = False
        Me.dtpCreatedFrom.AssociateLabelPadding = 0
        Me.dtpCreatedFrom.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.North
        Me.dtpCreatedFrom.AssociateLabelText = Nothing
        Me.dtpCreatedFrom.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.dtpCreatedFrom.ChangeBackColorOnFocus = True
        Me.dtpCreatedFrom.CustomFormat = "MM/dd/yyyy"
        Me.dtpCreatedFrom.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.FailOnError
        Me.dtpCreatedFrom.DateOnScreen = New Date(2008, 11, 24, 0, 0, 0, 0)
        Me.dtpCreatedFrom.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.MonthDayYearSlashed
        Me.dtpCreatedFrom.Editable = True
        Me.dtpCreatedFrom.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpCreatedFrom.HasAssociateLabel = False
        Me.dtpCreatedFrom.Location = New System.Drawing.Point(213, 121)
        Me.dtpCreatedFrom.Name = "dtpCreatedFrom"
        Me.dtpCreatedFrom.Size = New System.Drawing.Size(98, 20)
        Me.dtpCreatedFrom.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.ButtonDropDown
        Me.dtpCreatedFrom.TabIndex = 6
        Me.dtpCreatedFrom.TabStop = False
        Me.dtpCreatedFrom.Value = New Date(2008, 11, 24, 0, 0, 0, 0)
        '
        'lblSortBy
        '
        Me.lblSortBy.AutoSize = True
        Me.lblSortBy.Location = New System.Drawing.Point(147, 150)
        Me.lblSortBy.Name = "lblSortBy"
        Me.lblSortBy.Size = New System.Drawing.Size(60, 13)
        Me.lblSortBy.TabIndex = 465
        Me.lblSortBy.Text = "Run Mode:"
        Me.lblSortBy.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cboRunMode
        '
        Me.cboRunMode.AssociateLabel = Nothing
        Me.cboRunMode.AssociateLabelAutoSize = False
        Me.cboRunMode.AssociateLabelHighlightOnFocus = False
        Me.cboRunMode.AssociateLabelPadding = 0
        Me.cboRunMode.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.North
        Me.cboRunMode.AssociateLabelText = Nothing
        Me.cboRunMode.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboRunMode.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboRunMode.BackColor = System.Drawing.Color.White
        Me.cboRunMode.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.cboRunMode.Editable = True
        Me.cboRunMode.FormattingEnabled = True
        Me.cboRunMode.GrowOnGotFocus = False
        Me.cboRunMode.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.Shrink
        Me.cboRunMode.HasAssociateLabel = False
        Me.cboRunMode.IsMasterFile = False
        Me.cboRunMode.ItemHeight = 13
        Me.cboRunMode.Location = New System.Drawing.Point(213, 147)
        Me.cboRunMode.MaxLength = 2
        Me.cboRunMode.Name = "cboRunMode"
        Me.cboRunMode.Size = New System.Drawing.Size(98, 21)
        Me.cboRunMode.TabIndex = 8
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(10, 179)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(660, 74)
        Me.Label7.TabIndex = 466
        Me.Label7.Text = resources.GetString("Label7.Text")
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'qlblYr
        '
        Me.qlblYr.AutoSize = True
        Me.qlblYr.BorderColor = System.Drawing.Color.Blue
        Me.qlblYr.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblYr.BorderWidth = 1.3!
        Me.qlblYr.Location = New System.Drawing.Point(175, 20)
        Me.qlblYr.Name = "qlblYr"
        Me.qlblYr.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblYr.Size = New System.Drawing.Size(32, 13)
        Me.qlblYr.TabIndex = 468
        Me.qlblYr.Text = "Year:"
        Me.qlblYr.WillDrawBorder = True
        '
        'txtYear
        '
        Me.txtYear.AllowNegativeNumbers = False
        Me.txtYear.AssociateLabel = Nothing
        Me.txtYear.AssociateLabelAutoSize = False
        Me.txtYear.AssociateLabelHighlightOnFocus = False
        Me.txtYear.AssociateLabelPadding = 0
        Me.txtYear.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.North
        Me.txtYear.AssociateLabelText = Nothing
        Me.txtYear.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtYear.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtYear.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.txtYear.ChangeBackColorOnFocus = True
        Me.txtYear.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Text
        Me.txtYear.Editable = True
        Me.txtYear.EnforceLowerCase = False
        Me.txtYear.EnforceNormalCase = False
        Me.txtYear.EnforceUpperCase = False
        Me.txtYear.HasAssociateLabel = False
        Me.txtYear.Location = New System.Drawing.Point(213, 17)
        Me.txtYear.MaxLength = 2
        Me.txtYear.MoneyPrecision = 2
        Me.txtYear.Name = "txtYear"
        Me.txtYear.Size = New System.Drawing.Size(34, 20)
        Me.txtYear.StripTabsAndNewlinesFromClipboardText = False
        Me.txtYear.StripTabsFromClipboardText = True
        Me.txtYear.TabIndex = 0
        '
        'ucUTRSP
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.qlblYr)
        Me.Controls.Add(Me.txtYear)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.lblSortBy)
        Me.Controls.Add(Me.cboRunMode)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.dtpCreatedTo)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.dtpCreatedFrom)
        Me.Controls.Add(Me.dtpReportTo)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.dtpReportFrom)
        Me.Controls.Add(Me.dtpPrelistTo)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.dtpPrelistFrom)
        Me.Controls.Add(Me.txtReportTitle)
        Me.Controls.Add(Me.lblReportTitle)
        Me.Name = "ucUTRSP"
        Me.Size = New System.Drawing.Size(673, 269)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents txtReportTitle As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents lblReportTitle As System.Windows.Forms.Label
    Friend WithEvents dtpPrelistFrom As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents dtpPrelistTo As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents dtpReportTo As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents dtpReportFrom As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents dtpCreatedTo As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents dtpCreatedFrom As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents lblSortBy As System.Windows.Forms.Label
    Friend WithEvents cboRunMode As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents qlblYr As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents txtYear As TELTANORSystem.GUI.Controls.TELTANORTextBox

End Class
