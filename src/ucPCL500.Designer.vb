<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucPCL500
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
        Me.grpDates = New System.Windows.Forms.GroupBox()
        Me.qdatEx06 = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.qdatEx03 = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.qdatEx01 = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.qdatEx02 = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.qdatEx05 = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.qdatEx04 = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.qcboPrintLPB = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qtxtReportName = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.lblReptName = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblSelAccts = New System.Windows.Forms.Label()
        Me.qcboSelAccts = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.pageSort = New System.Windows.Forms.TabPage()
        Me.UcSorts1 = New TalnoLio.ucSorts()
        Me.pageAccount = New System.Windows.Forms.TabPage()
        Me.UcAccountSelection1 = New TalnoLio.ucAccountSelection()
        Me.tabSelections.SuspendLayout()
        Me.pageMain.SuspendLayout()
        Me.grpGroupBox.SuspendLayout()
        Me.grpDates.SuspendLayout()
        Me.pageSort.SuspendLayout()
        Me.pageAccount.SuspendLayout()
        Me.SuspendLayout()
        '
        'tabSelections
        '
        Me.tabSelections.Controls.Add(Me.pageMain)
        Me.tabSelections.Controls.Add(Me.pageSort)
        Me.tabSelections.Controls.Add(Me.pageAccount)
        Me.tabSelections.Location = New System.Drawing.Point(14, 14)
        Me.tabSelections.Name = "tabSelections"
        Me.tabSelections.SelectedIndex = 0
        Me.tabSelections.Size = New System.Drawing.Size(754, 446)
        Me.tabSelections.TabIndex = 4
        '
        'pageMain
        '
        Me.pageMain.BackColor = System.Drawing.Color.Transparent
        Me.pageMain.Controls.Add(Me.grpGroupBox)
        Me.pageMain.Location = New System.Drawing.Point(4, 22)
        Me.pageMain.Name = "pageMain"
        Me.pageMain.Padding = New System.Windows.Forms.Padding(3)
        Me.pageMain.Size = New System.Drawing.Size(746, 420)
        Me.pageMain.TabIndex = 0
        Me.pageMain.Text = "Main Selection"
        Me.pageMain.UseVisualStyleBackColor = True
        '
        'grpGroupBox
        '
        Me.grpGroupBox.Controls.Add(Me.grpDates)
        Me.grpGroupBox.Controls.Add(Me.qcboPrintLPB)
        Me.grpGroupBox.Controls.Add(Me.qtxtReportName)
        Me.grpGroupBox.Controls.Add(Me.lblReptName)
        Me.grpGroupBox.Controls.Add(Me.Label3)
        Me.grpGroupBox.Controls.Add(Me.lblSelAccts)
        Me.grpGroupBox.Controls.Add(Me.qcboSelAccts)
        Me.grpGroupBox.Location = New System.Drawing.Point(6, 6)
        Me.grpGroupBox.Name = "grpGroupBox"
        Me.grpGroupBox.Size = New System.Drawing.Size(638, 229)
        Me.grpGroupBox.TabIndex = 4
        Me.grpGroupBox.TabStop = False
        '
        'grpDates
        '
        Me.grpDates.Controls.Add(Me.qdatEx06)
        Me.grpDates.Controls.Add(Me.qdatEx03)
        Me.grpDates.Controls.Add(Me.qdatEx01)
        Me.grpDates.Controls.Add(Me.qdatEx02)
        Me.grpDates.Controls.Add(Me.qdatEx05)
        Me.grpDates.Controls.Add(Me.qdatEx04)
        Me.grpDates.Location = New System.Drawing.Point(78, 115)
        Me.grpDates.Name = "grpDates"
        Me.grpDates.Size = New System.Drawing.Size(470, 78)
        Me.grpDates.TabIndex = 193
        Me.grpDates.TabStop = False
        Me.grpDates.Text = "Payroll Dates to Extract"
        '
        'qdatEx06
        '
        Me.qdatEx06.AssociateLabel = Nothing
        Me.qdatEx06.AssociateLabelAutoSize = False
        Me.qdatEx06.AssociateLabelHighlightOnFocus = False
        Me.qdatEx06.AssociateLabelPadding = 0
        Me.qdatEx06.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qCapLabel_Left
        Me.qdatEx06.AssociateLabelText = Nothing
        Me.qdatEx06.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdatEx06.CustomFormat = "MM/dd/yyyy"
        Me.qdatEx06.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.TELTANORDateOnError_ClearDate
        Me.qdatEx06.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.DBDateDataType
        Me.qdatEx06.Editable = True
        Me.qdatEx06.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdatEx06.HasAssociateLabel = False
        Me.qdatEx06.Location = New System.Drawing.Point(310, 43)
        Me.qdatEx06.Name = "qdatEx06"
        Me.qdatEx06.ShowCheckBox = True
        Me.qdatEx06.Size = New System.Drawing.Size(107, 20)
        Me.qdatEx06.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.qDatePicker_NormalSize
        Me.qdatEx06.TabIndex = 9
        Me.qdatEx06.TabStop = False
        Me.qdatEx06.Value = New Date(2009, 5, 4, 0, 0, 0, 0)
        '
        'qdatEx03
        '
        Me.qdatEx03.AssociateLabel = Nothing
        Me.qdatEx03.AssociateLabelAutoSize = False
        Me.qdatEx03.AssociateLabelHighlightOnFocus = False
        Me.qdatEx03.AssociateLabelPadding = 0
        Me.qdatEx03.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qCapLabel_Left
        Me.qdatEx03.AssociateLabelText = Nothing
        Me.qdatEx03.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdatEx03.CustomFormat = "MM/dd/yyyy"
        Me.qdatEx03.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.TELTANORDateOnError_ClearDate
        Me.qdatEx03.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.DBDateDataType
        Me.qdatEx03.Editable = True
        Me.qdatEx03.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdatEx03.HasAssociateLabel = False
        Me.qdatEx03.Location = New System.Drawing.Point(310, 19)
        Me.qdatEx03.Name = "qdatEx03"
        Me.qdatEx03.ShowCheckBox = True
        Me.qdatEx03.Size = New System.Drawing.Size(107, 20)
        Me.qdatEx03.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.qDatePicker_NormalSize
        Me.qdatEx03.TabIndex = 6
        Me.qdatEx03.TabStop = False
        Me.qdatEx03.Value = New Date(2009, 5, 4, 0, 0, 0, 0)
        '
        'qdatEx01
        '
        Me.qdatEx01.AssociateLabel = Nothing
        Me.qdatEx01.AssociateLabelAutoSize = False
        Me.qdatEx01.AssociateLabelHighlightOnFocus = False
        Me.qdatEx01.AssociateLabelPadding = 0
        Me.qdatEx01.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qCapLabel_Left
        Me.qdatEx01.AssociateLabelText = Nothing
        Me.qdatEx01.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdatEx01.CustomFormat = "MM/dd/yyyy"
        Me.qdatEx01.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.TELTANORDateOnError_ClearDate
        Me.qdatEx01.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.DBDateDataType
        Me.qdatEx01.Editable = True
        Me.qdatEx01.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdatEx01.HasAssociateLabel = False
        Me.qdatEx01.Location = New System.Drawing.Point(80, 19)
        Me.qdatEx01.Name = "qdatEx01"
        Me.qdatEx01.ShowCheckBox = True
        Me.qdatEx01.Size = New System.Drawing.Size(107, 20)
        Me.qdatEx01.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.qDatePicker_NormalSize
        Me.qdatEx01.TabIndex = 4
        Me.qdatEx01.TabStop = False
        Me.qdatEx01.Value = New Date(2009, 5, 4, 0, 0, 0, 0)
        '
        'qdatEx02
        '
        Me.qdatEx02.AssociateLabel = Nothing
        Me.qdatEx02.AssociateLabelAutoSize = False
        Me.qdatEx02.AssociateLabelHighlightOnFocus = False
        Me.qdatEx02.AssociateLabelPadding = 0
        Me.qdatEx02.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qCapLabel_Left
        Me.qdatEx02.AssociateLabelText = Nothing
        Me.qdatEx02.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdatEx02.CustomFormat = "MM/dd/yyyy"
        Me.qdatEx02.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.TELTANORDateOnError_ClearDate
        Me.qdatEx02.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.DBDateDataType
        Me.qdatEx02.Editable = True
        Me.qdatEx02.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdatEx02.HasAssociateLabel = False
        Me.qdatEx02.Location = New System.Drawing.Point(195, 19)
        Me.qdatEx02.Name = "qdatEx02"
        Me.qdatEx02.ShowCheckBox = True
        Me.qdatEx02.Size = New System.Drawing.Size(107, 20)
        Me.qdatEx02.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.qDatePicker_NormalSize
        Me.qdatEx02.TabIndex = 5
        Me.qdatEx02.TabStop = False
        Me.qdatEx02.Value = New Date(2009, 5, 4, 0, 0, 0, 0)
        '
        'qdatEx05
        '
        Me.qdatEx05.AssociateLabel = Nothing
        Me.qdatEx05.AssociateLabelAutoSize = False
        Me.qdatEx05.AssociateLabelHighlightOnFocus = False
        Me.qdatEx05.AssociateLabelPadding = 0
        Me.qdatEx05.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qCapLabel_Left
        Me.qdatEx05.AssociateLabelText = Nothing
        Me.qdatEx05.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdatEx05.CustomFormat = "MM/dd/yyyy"
        Me.qdatEx05.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.TELTANORDateOnError_ClearDate
        Me.qdatEx05.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.DBDateDataType
        Me.qdatEx05.Editable = True
        Me.qdatEx05.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdatEx05.HasAssociateLabel = False
        Me.qdatEx05.Location = New System.Drawing.Point(195, 43)
        Me.qdatEx05.Name = "qdatEx05"
        Me.qdatEx05.ShowCheckBox = True
        Me.qdatEx05.Size = New System.Drawing.Size(107, 20)
        Me.qdatEx05.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.qDatePicker_NormalSize
        Me.qdatEx05.TabIndex = 8
        Me.qdatEx05.TabStop = False
        Me.qdatEx05.Value = New Date(2009, 5, 4, 0, 0, 0, 0)
        '
        'qdatEx04
        '
        Me.qdatEx04.AssociateLabel = Nothing
        Me.qdatEx04.AssociateLabelAutoSize = False
        Me.qdatEx04.AssociateLabelHighlightOnFocus = False
        Me.qdatEx04.AssociateLabelPadding = 0
        Me.qdatEx04.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qCapLabel_Left
        Me.qdatEx04.AssociateLabelText = Nothing
        Me.qdatEx04.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdatEx04.CustomFormat = "MM/dd/yyyy"
        Me.qdatEx04.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.TELTANORDateOnError_ClearDate
        Me.qdatEx04.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.DBDateDataType
        Me.qdatEx04.Editable = True
        Me.qdatEx04.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdatEx04.HasAssociateLabel = False
        Me.qdatEx04.Location = New System.Drawing.Point(80, 43)
        Me.qdatEx04.Name = "qdatEx04"
        Me.qdatEx04.ShowCheckBox = True
        Me.qdatEx04.Size = New System.Drawing.Size(107, 20)
        Me.qdatEx04.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.qDatePicker_NormalSize
        Me.qdatEx04.TabIndex = 7
        Me.qdatEx04.TabStop = False
        Me.qdatEx04.Value = New Date(2009, 5, 4, 0, 0, 0, 0)
        '
        'qcboPrintLPB
        '
        Me.qcboPrintLPB.AssociateLabel = Nothing
        Me.qcboPrintLPB.AssociateLabelAutoSize = False
        Me.qcboPrintLPB.AssociateLabelHighlightOnFocus = False
        Me.qcboPrintLPB.AssociateLabelPadding = 0
        Me.qcboPrintLPB.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qCapLabel_Left
        Me.qcboPrintLPB.AssociateLabelText = Nothing
        Me.qcboPrintLPB.BackColor = System.Drawing.Color.White
        Me.qcboPrintLPB.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcboPrintLPB.Editable = True
        Me.qcboPrintLPB.FormattingEnabled = True
        Me.qcboPrintLPB.GrowOnGotFocus = False
        Me.qcboPrintLPB.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.TELTANORGrowToFit_None
        Me.qcboPrintLPB.HasAssociateLabel = False
        Me.qcboPrintLPB.IsMasterFile = False
        Me.qcboPrintLPB.Items.AddRange(New Object() {"Y", "N"})
        Me.qcboPrintLPB.Location = New System.Drawing.Point(253, 79)
        Me.qcboPrintLPB.Name = "qcboPrintLPB"
        Me.qcboPrintLPB.Size = New System.Drawing.Size(44, 21)
        Me.qcboPrintLPB.TabIndex = 3
        '
        'qtxtReportName
        '
        Me.qtxtReportName.AllowNegativeNumbers = False
        Me.qtxtReportName.AssociateLabel = Nothing
        Me.qtxtReportName.AssociateLabelAutoSize = False
        Me.qtxtReportName.AssociateLabelHighlightOnFocus = False
        Me.qtxtReportName.AssociateLabelPadding = 0
        Me.qtxtReportName.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qCapLabel_Left
        Me.qtxtReportName.AssociateLabelText = Nothing
        Me.qtxtReportName.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtReportName.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtReportName.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtReportName.ChangeBackColorOnFocus = True
        Me.qtxtReportName.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.qText_AllDisplayable
        Me.qtxtReportName.Editable = True
        Me.qtxtReportName.EnforceLowerCase = False
        Me.qtxtReportName.EnforceNormalCase = False
        Me.qtxtReportName.EnforceUpperCase = False
        Me.qtxtReportName.HasAssociateLabel = False
        Me.qtxtReportName.Location = New System.Drawing.Point(253, 24)
        Me.qtxtReportName.MaxLength = 30
        Me.qtxtReportName.MoneyPrecision = 2
        Me.qtxtReportName.Name = "qtxtReportName"
        Me.qtxtReportName.Size = New System.Drawing.Size(288, 20)
        Me.qtxtReportName.TabIndex = 1
        '
        'lblReptName
        '
        Me.lblReptName.AutoSize = True
        Me.lblReptName.Location = New System.Drawing.Point(177, 28)
        Me.lblReptName.Name = "lblReptName"
        Me.lblReptName.Size = New System.Drawing.Size(68, 13)
        Me.lblReptName.TabIndex = 62
        Me.lblReptName.Text = "Report Title :"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(75, 83)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(170, 13)
        Me.Label3.TabIndex = 192
        Me.Label3.Text = "Print Liability Payroll and Benefits? "
        '
        'lblSelAccts
        '
        Me.lblSelAccts.AutoSize = True
        Me.lblSelAccts.Location = New System.Drawing.Point(154, 55)
        Me.lblSelAccts.Name = "lblSelAccts"
        Me.lblSelAccts.Size = New System.Drawing.Size(91, 13)
        Me.lblSelAccts.TabIndex = 63
        Me.lblSelAccts.Text = "Select Accounts :"
        '
        'qcboSelAccts
        '
        Me.qcboSelAccts.AssociateLabel = Nothing
        Me.qcboSelAccts.AssociateLabelAutoSize = False
        Me.qcboSelAccts.AssociateLabelHighlightOnFocus = False
        Me.qcboSelAccts.AssociateLabelPadding = 0
        Me.qcboSelAccts.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qCapLabel_Left
        Me.qcboSelAccts.AssociateLabelText = Nothing
        Me.qcboSelAccts.BackColor = System.Drawing.Color.White
        Me.qcboSelAccts.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcboSelAccts.Editable = True
        Me.qcboSelAccts.FormattingEnabled = True
        Me.qcboSelAccts.GrowOnGotFocus = False
        Me.qcboSelAccts.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.TELTANORGrowToFit_None
        Me.qcboSelAccts.HasAssociateLabel = False
        Me.qcboSelAccts.IsMasterFile = False
        Me.qcboSelAccts.Items.AddRange(New Object() {"Y", "N"})
        Me.qcboSelAccts.Location = New System.Drawing.Point(253, 52)
        Me.qcboSelAccts.Name = "qcboSelAccts"
        Me.qcboSelAccts.Size = New System.Drawing.Size(44, 21)
        Me.qcboSelAccts.TabIndex = 2
        '
        'pageSort
        '
        Me.pageSort.BackColor = System.Drawing.Color.Transparent
        Me.pageSort.Controls.Add(Me.UcSorts1)
        Me.pageSort.Location = New System.Drawing.Point(4, 22)
        Me.pageSort.Name = "pageSort"
        Me.pageSort.Size = New System.Drawing.Size(746, 420)
        Me.pageSort.TabIndex = 2
        Me.pageSort.Text = "Sorts"
        Me.pageSort.UseVisualStyleBackColor = True
        '
        'UcSorts1
        '
        Me.UcSorts1.BalSheetOnly = False
        Me.UcSorts1.Location = New System.Drawing.Point(14, 14)
        Me.UcSorts1.Name = "UcSorts1"
        Me.UcSorts1.ReportTitle = ""
        Me.UcSorts1.ShowBreak = False
        Me.UcSorts1.ShowRollups = False
        Me.UcSorts1.Size = New System.Drawing.Size(719, 365)
        Me.UcSorts1.TabIndex = 1
        '
        'pageAccount
        '
        Me.pageAccount.BackColor = System.Drawing.Color.Transparent
        Me.pageAccount.Controls.Add(Me.UcAccountSelection1)
        Me.pageAccount.Location = New System.Drawing.Point(4, 22)
        Me.pageAccount.Name = "pageAccount"
        Me.pageAccount.Padding = New System.Windows.Forms.Padding(3)
        Me.pageAccount.Size = New System.Drawing.Size(746, 420)
        Me.pageAccount.TabIndex = 1
        Me.pageAccount.Text = "Accounts"
        Me.pageAccount.UseVisualStyleBackColor = True
        '
        'UcAccountSelection1
        '
        Me.UcAccountSelection1.DoSort = False
        Me.UcAccountSelection1.Enabled = False
        Me.UcAccountSelection1.Location = New System.Drawing.Point(0, 0)
        Me.UcAccountSelection1.Name = "UcAccountSelection1"
        Me.UcAccountSelection1.Size = New System.Drawing.Size(745, 415)
        Me.UcAccountSelection1.TabIndex = 0
        '
        'ucPCL500
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.tabSelections)
        Me.Name = "ucPCL500"
        Me.Size = New System.Drawing.Size(789, 484)
        Me.tabSelections.ResumeLayout(False)
        Me.pageMain.ResumeLayout(False)
        Me.grpGroupBox.ResumeLayout(False)
        Me.grpGroupBox.PerformLayout()
        Me.grpDates.ResumeLayout(False)
        Me.grpDates.PerformLayout()
        Me.pageSort.ResumeLayout(False)
        Me.pageAccount.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents tabSelections As System.Windows.Forms.TabControl
    Friend WithEvents pageMain As System.Windows.Forms.TabPage
    Friend WithEvents grpGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents grpDates As System.Windows.Forms.GroupBox
    Friend WithEvents qdatEx06 As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents qdatEx03 As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents qdatEx01 As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents qdatEx02 As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents qdatEx05 As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents qdatEx04 As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents qcboPrintLPB As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qtxtReportName As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents lblReptName As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblSelAccts As System.Windows.Forms.Label
    Friend WithEvents qcboSelAccts As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents pageAccount As System.Windows.Forms.TabPage
    Friend WithEvents pageSort As System.Windows.Forms.TabPage
    Friend WithEvents UcAccountSelection1 As TalnoLio.ucAccountSelection
    Friend WithEvents UcSorts1 As TalnoLio.ucSorts
End Class
