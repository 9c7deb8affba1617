<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucWARBRDOU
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
        Me.lblRunMode = New System.Windows.Forms.Label
        Me.qcboSort = New TELTANORSystem.GUI.Controls.TELTANORComboBox
        Me.qtxtTo = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.qtxtFrom = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.qdatTo = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
        Me.Label2 = New System.Windows.Forms.Label
        Me.qdatFrom = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
        Me.lblOrigPosting = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.qchkIncVoided = New TELTANORSystem.GUI.Controls.TELTANORCheckBox
        Me.lblReptName = New System.Windows.Forms.Label
        Me.qtxtReptTitle = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtbHeaderTextFileName = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.qtbBoardMeetingDateText = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.qchkIncRefDetail = New TELTANORSystem.GUI.Controls.TELTANORCheckBox
        Me.SuspendLayout()
        '
        'lblRunMode
        '
        Me.lblRunMode.Location = New System.Drawing.Point(148, 177)
        Me.lblRunMode.Name = "lblRunMode"
        Me.lblRunMode.Size = New System.Drawing.Size(104, 13)
        Me.lblRunMode.TabIndex = 119
        Me.lblRunMode.Text = "Sort by :"
        Me.lblRunMode.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'qcboSort
        '
        Me.qcboSort.AssociateLabel = Nothing
        Me.qcboSort.AssociateLabelAutoSize = False
        Me.qcboSort.AssociateLabelHighlightOnFocus = False
        Me.qcboSort.AssociateLabelPadding = 0
        Me.qcboSort.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.csLabelLeft
        Me.qcboSort.AssociateLabelText = Nothing
        Me.qcboSort.BackColor = System.Drawing.Color.White
        Me.qcboSort.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcboSort.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcboSort.Editable = True
        Me.qcboSort.FormattingEnabled = True
        Me.qcboSort.GrowOnGotFocus = False
        Me.qcboSort.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.csNoGrow
        Me.qcboSort.HasAssociateLabel = False
        Me.qcboSort.IsMasterFile = False
        Me.qcboSort.Items.AddRange(New Object() {"1 - Report Only", "2 - Report & Update"})
        Me.qcboSort.Location = New System.Drawing.Point(258, 173)
        Me.qcboSort.Name = "qcboSort"
        Me.qcboSort.Size = New System.Drawing.Size(173, 21)
        Me.qcboSort.TabIndex = 7
        '
        'qtxtTo
        '
        Me.qtxtTo.AllowNegativeNumbers = False
        Me.qtxtTo.AssociateLabel = Nothing
        Me.qtxtTo.AssociateLabelAutoSize = False
        Me.qtxtTo.AssociateLabelHighlightOnFocus = False
        Me.qtxtTo.AssociateLabelPadding = 0
        Me.qtxtTo.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.csLabelLeft
        Me.qtxtTo.AssociateLabelText = Nothing
        Me.qtxtTo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtTo.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtTo.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtTo.ChangeBackColorOnFocus = True
        Me.qtxtTo.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.csGeneralText
        Me.qtxtTo.Editable = True
        Me.qtxtTo.EnforceLowerCase = False
        Me.qtxtTo.EnforceNormalCase = False
        Me.qtxtTo.EnforceUpperCase = False
        Me.qtxtTo.HasAssociateLabel = False
        Me.qtxtTo.Location = New System.Drawing.Point(353, 121)
        Me.qtxtTo.MaxLength = 8
        Me.qtxtTo.MoneyPrecision = 2
        Me.qtxtTo.Name = "qtxtTo"
        Me.qtxtTo.Size = New System.Drawing.Size(89, 20)
        Me.qtxtTo.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtTo.StripTabsFromClipboardText = True
        Me.qtxtTo.TabIndex = 4
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(335, 118)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(12, 18)
        Me.Label4.TabIndex = 116
        Me.Label4.Text = "-"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'qtxtFrom
        '
        Me.qtxtFrom.AllowNegativeNumbers = False
        Me.qtxtFrom.AssociateLabel = Nothing
        Me.qtxtFrom.AssociateLabelAutoSize = False
        Me.qtxtFrom.AssociateLabelHighlightOnFocus = False
        Me.qtxtFrom.AssociateLabelPadding = 0
        Me.qtxtFrom.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.csLabelLeft
        Me.qtxtFrom.AssociateLabelText = Nothing
        Me.qtxtFrom.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFrom.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFrom.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtFrom.ChangeBackColorOnFocus = True
        Me.qtxtFrom.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.csGeneralText
        Me.qtxtFrom.Editable = True
        Me.qtxtFrom.EnforceLowerCase = False
        Me.qtxtFrom.EnforceNormalCase = False
        Me.qtxtFrom.EnforceUpperCase = False
        Me.qtxtFrom.HasAssociateLabel = False
        Me.qtxtFrom.Location = New System.Drawing.Point(258, 121)
        Me.qtxtFrom.MaxLength = 8
        Me.qtxtFrom.MoneyPrecision = 2
        Me.qtxtFrom.Name = "qtxtFrom"
        Me.qtxtFrom.Size = New System.Drawing.Size(89, 20)
        Me.qtxtFrom.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtFrom.StripTabsFromClipboardText = True
        Me.qtxtFrom.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(93, 118)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(159, 18)
        Me.Label3.TabIndex = 114
        Me.Label3.Text = "Warrant Number Range :"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'qdatTo
        '
        Me.qdatTo.AssociateLabel = Nothing
        Me.qdatTo.AssociateLabelAutoSize = False
        Me.qdatTo.AssociateLabelHighlightOnFocus = False
        Me.qdatTo.AssociateLabelPadding = 0
        Me.qdatTo.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.csLabelLeft
        Me.qdatTo.AssociateLabelText = Nothing
        Me.qdatTo.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdatTo.ChangeBackColorOnFocus = True
        Me.qdatTo.CustomFormat = "MM/dd/yyyy"
        Me.qdatTo.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.cs_SystemDate
        Me.qdatTo.DateOnScreen = New Date(2009, 10, 2, 0, 0, 0, 0)
        Me.qdatTo.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.csRMISDate
        Me.qdatTo.Editable = True
        Me.qdatTo.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdatTo.HasAssociateLabel = False
        Me.qdatTo.Location = New System.Drawing.Point(371, 146)
        Me.qdatTo.Name = "qdatTo"
        Me.qdatTo.Size = New System.Drawing.Size(89, 20)
        Me.qdatTo.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.csCalendar
        Me.qdatTo.TabIndex = 6
        Me.qdatTo.TabStop = False
        Me.qdatTo.Value = New Date(2009, 10, 2, 0, 0, 0, 0)
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(353, 147)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(12, 18)
        Me.Label2.TabIndex = 112
        Me.Label2.Text = "-"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'qdatFrom
        '
        Me.qdatFrom.AssociateLabel = Nothing
        Me.qdatFrom.AssociateLabelAutoSize = False
        Me.qdatFrom.AssociateLabelHighlightOnFocus = False
        Me.qdatFrom.AssociateLabelPadding = 0
        Me.qdatFrom.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.csLabelLeft
        Me.qdatFrom.AssociateLabelText = Nothing
        Me.qdatFrom.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdatFrom.ChangeBackColorOnFocus = True
        Me.qdatFrom.CustomFormat = "MM/dd/yyyy"
        Me.qdatFrom.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.cs_SystemDate
        Me.qdatFrom.DateOnScreen = New Date(2009, 10, 2, 0, 0, 0, 0)
        Me.qdatFrom.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.csRMISDate
        Me.qdatFrom.Editable = True
        Me.qdatFrom.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdatFrom.HasAssociateLabel = False
        Me.qdatFrom.Location = New System.Drawing.Point(258, 147)
        Me.qdatFrom.Name = "qdatFrom"
        Me.qdatFrom.Size = New System.Drawing.Size(89, 20)
        Me.qdatFrom.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.csCalendar
        Me.qdatFrom.TabIndex = 5
        Me.qdatFrom.TabStop = False
        Me.qdatFrom.Value = New Date(2009, 10, 2, 0, 0, 0, 0)
        '
        'lblOrigPosting
        '
        Me.lblOrigPosting.Location = New System.Drawing.Point(93, 148)
        Me.lblOrigPosting.Name = "lblOrigPosting"
        Me.lblOrigPosting.Size = New System.Drawing.Size(159, 18)
        Me.lblOrigPosting.TabIndex = 111
        Me.lblOrigPosting.Text = "Date Issued Range :"
        Me.lblOrigPosting.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(39, 203)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(213, 20)
        Me.Label1.TabIndex = 109
        Me.Label1.Text = "Include Voided Warrants:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'qchkIncVoided
        '
        Me.qchkIncVoided.AutoSize = True
        Me.qchkIncVoided.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.qchkIncVoided.Editable = True
        Me.qchkIncVoided.Location = New System.Drawing.Point(258, 209)
        Me.qchkIncVoided.Name = "qchkIncVoided"
        Me.qchkIncVoided.Size = New System.Drawing.Size(15, 14)
        Me.qchkIncVoided.TabIndex = 8
        Me.qchkIncVoided.UseVisualStyleBackColor = True
        '
        'lblReptName
        '
        Me.lblReptName.AutoSize = True
        Me.lblReptName.Location = New System.Drawing.Point(184, 27)
        Me.lblReptName.Name = "lblReptName"
        Me.lblReptName.Size = New System.Drawing.Size(68, 13)
        Me.lblReptName.TabIndex = 107
        Me.lblReptName.Text = "Report Title :"
        '
        'qtxtReptTitle
        '
        Me.qtxtReptTitle.AllowNegativeNumbers = False
        Me.qtxtReptTitle.AssociateLabel = Nothing
        Me.qtxtReptTitle.AssociateLabelAutoSize = False
        Me.qtxtReptTitle.AssociateLabelHighlightOnFocus = False
        Me.qtxtReptTitle.AssociateLabelPadding = 0
        Me.qtxtReptTitle.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.csLabelLeft
        Me.qtxtReptTitle.AssociateLabelText = Nothing
        Me.qtxtReptTitle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtReptTitle.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtReptTitle.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtReptTitle.ChangeBackColorOnFocus = True
        Me.qtxtReptTitle.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.csGeneralText
        Me.qtxtReptTitle.Editable = True
        Me.qtxtReptTitle.EnforceLowerCase = False
        Me.qtxtReptTitle.EnforceNormalCase = False
        Me.qtxtReptTitle.EnforceUpperCase = False
        Me.qtxtReptTitle.HasAssociateLabel = False
        Me.qtxtReptTitle.Location = New System.Drawing.Point(258, 23)
        Me.qtxtReptTitle.MaxLength = 30
        Me.qtxtReptTitle.MoneyPrecision = 2
        Me.qtxtReptTitle.Name = "qtxtReptTitle"
        Me.qtxtReptTitle.Size = New System.Drawing.Size(288, 20)
        Me.qtxtReptTitle.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtReptTitle.StripTabsFromClipboardText = True
        Me.qtxtReptTitle.TabIndex = 0
        '
        'qtbHeaderTextFileName
        '
        Me.qtbHeaderTextFileName.AllowNegativeNumbers = False
        Me.qtbHeaderTextFileName.AssociateLabel = Nothing
        Me.qtbHeaderTextFileName.AssociateLabelAutoSize = False
        Me.qtbHeaderTextFileName.AssociateLabelHighlightOnFocus = False
        Me.qtbHeaderTextFileName.AssociateLabelPadding = 0
        Me.qtbHeaderTextFileName.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.csLabelLeft
        Me.qtbHeaderTextFileName.AssociateLabelText = Nothing
        Me.qtbHeaderTextFileName.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbHeaderTextFileName.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbHeaderTextFileName.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbHeaderTextFileName.ChangeBackColorOnFocus = True
        Me.qtbHeaderTextFileName.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.csGeneralText
        Me.qtbHeaderTextFileName.Editable = True
        Me.qtbHeaderTextFileName.EnforceLowerCase = False
        Me.qtbHeaderTextFileName.EnforceNormalCase = False
        Me.qtbHeaderTextFileName.EnforceUpperCase = False
        Me.qtbHeaderTextFileName.HasAssociateLabel = False
        Me.qtbHeaderTextFileName.Location = New System.Drawing.Point(258, 85)
        Me.qtbHeaderTextFileName.MaxLength = 20
        Me.qtbHeaderTextFileName.MoneyPrecision = 2
        Me.qtbHeaderTextFileName.Name = "qtbHeaderTextFileName"
        Me.qtbHeaderTextFileName.Size = New System.Drawing.Size(271, 20)
        Me.qtbHeaderTextFileName.StripTabsAndNewlinesFromClipboardText = False
        Me.qtbHeaderTextFileName.StripTabsFromClipboardText = True
        Me.qtbHeaderTextFileName.TabIndex = 2
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(115, 88)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(140, 13)
        Me.Label5.TabIndex = 123
        Me.Label5.Text = "Header Text File Name:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'qtbBoardMeetingDateText
        '
        Me.qtbBoardMeetingDateText.AllowNegativeNumbers = False
        Me.qtbBoardMeetingDateText.AssociateLabel = Nothing
        Me.qtbBoardMeetingDateText.AssociateLabelAutoSize = False
        Me.qtbBoardMeetingDateText.AssociateLabelHighlightOnFocus = False
        Me.qtbBoardMeetingDateText.AssociateLabelPadding = 0
        Me.qtbBoardMeetingDateText.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.csLabelLeft
        Me.qtbBoardMeetingDateText.AssociateLabelText = Nothing
        Me.qtbBoardMeetingDateText.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbBoardMeetingDateText.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbBoardMeetingDateText.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbBoardMeetingDateText.ChangeBackColorOnFocus = True
        Me.qtbBoardMeetingDateText.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.csGeneralText
        Me.qtbBoardMeetingDateText.Editable = True
        Me.qtbBoardMeetingDateText.EnforceLowerCase = False
        Me.qtbBoardMeetingDateText.EnforceNormalCase = False
        Me.qtbBoardMeetingDateText.EnforceUpperCase = False
        Me.qtbBoardMeetingDateText.HasAssociateLabel = False
        Me.qtbBoardMeetingDateText.Location = New System.Drawing.Point(258, 59)
        Me.qtbBoardMeetingDateText.MaxLength = 20
        Me.qtbBoardMeetingDateText.MoneyPrecision = 2
        Me.qtbBoardMeetingDateText.Name = "qtbBoardMeetingDateText"
        Me.qtbBoardMeetingDateText.Size = New System.Drawing.Size(271, 20)
        Me.qtbBoardMeetingDateText.StripTabsAndNewlinesFromClipboardText = False
        Me.qtbBoardMeetingDateText.StripTabsFromClipboardText = True
        Me.qtbBoardMeetingDateText.TabIndex = 1
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(115, 62)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(140, 13)
        Me.Label6.TabIndex = 122
        Me.Label6.Text = "Board Meeting Date Text:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(39, 223)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(213, 20)
        Me.Label7.TabIndex = 125
        Me.Label7.Text = "Include Reference Detail:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'qchkIncRefDetail
        '
        Me.qchkIncRefDetail.AutoSize = True
        Me.qchkIncRefDetail.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.qchkIncRefDetail.Editable = True
        Me.qchkIncRefDetail.Location = New System.Drawing.Point(258, 229)
        Me.qchkIncRefDetail.Name = "qchkIncRefDetail"
        Me.qchkIncRefDetail.Size = New System.Drawing.Size(15, 14)
        Me.qchkIncRefDetail.TabIndex = 9
        Me.qchkIncRefDetail.UseVisualStyleBackColor = True
        '
        'ucWARBRDOU
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.qchkIncRefDetail)
        Me.Controls.Add(Me.qtbHeaderTextFileName)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.qtbBoardMeetingDateText)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.lblRunMode)
        Me.Controls.Add(Me.qcboSort)
        Me.Controls.Add(Me.qtxtTo)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.qtxtFrom)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.qdatTo)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.qdatFrom)
        Me.Controls.Add(Me.lblOrigPosting)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.qchkIncVoided)
        Me.Controls.Add(Me.lblReptName)
        Me.Controls.Add(Me.qtxtReptTitle)
        Me.Name = "ucWARBRDOU"
        Me.Size = New System.Drawing.Size(704, 454)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblRunMode As System.Windows.Forms.Label
    Friend WithEvents qcboSort As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qtxtTo As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents qtxtFrom As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents qdatTo As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents qdatFrom As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents lblOrigPosting As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents qchkIncVoided As TELTANORSystem.GUI.Controls.TELTANORCheckBox
    Friend WithEvents lblReptName As System.Windows.Forms.Label
    Friend WithEvents qtxtReptTitle As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbHeaderTextFileName As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents qtbBoardMeetingDateText As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents qchkIncRefDetail As TELTANORSystem.GUI.Controls.TELTANORCheckBox

End Class
