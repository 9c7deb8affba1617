<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucACN200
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
        Me.qlblYr = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtBxYr = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtReportTitle = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.lblReportTitle = New System.Windows.Forms.Label()
        Me.lblSortBy = New System.Windows.Forms.Label()
        Me.qcboSort = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.qcmbRunMode = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.UcMFConversionID1 = New TalnoLio.ucMFConversionID()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.qchkAccount = New TELTANORSystem.GUI.Controls.TELTANORCheckBox()
        Me.qchkReq = New TELTANORSystem.GUI.Controls.TELTANORCheckBox()
        Me.qchkPayroll = New TELTANORSystem.GUI.Controls.TELTANORCheckBox()
        Me.qchkPosCtrl = New TELTANORSystem.GUI.Controls.TELTANORCheckBox()
        Me.qchkFTE = New TELTANORSystem.GUI.Controls.TELTANORCheckBox()
        Me.qchkBudget = New TELTANORSystem.GUI.Controls.TELTANORCheckBox()
        Me.qtxtActivityFile = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.qtxtTransactionFile = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.qtxtACA = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtb1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qlDot1 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtb2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.SuspendLayout()
        '
        'qlblYr
        '
        Me.qlblYr.AutoSize = True
        Me.qlblYr.BorderColor = System.Drawing.Color.Blue
        Me.qlblYr.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblYr.BorderWidth = 1.3!
        Me.qlblYr.Location = New System.Drawing.Point(100, 46)
        Me.qlblYr.Name = "qlblYr"
        Me.qlblYr.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblYr.Size = New System.Drawing.Size(32, 13)
        Me.qlblYr.TabIndex = 447
        Me.qlblYr.Text = "Year:"
        Me.qlblYr.WillDrawBorder = True
        '
        'qtxtBxYr
        '
        Me.qtxtBxYr.AllowNegativeNumbers = False
        Me.qtxtBxYr.AssociateLabel = Nothing
        Me.qtxtBxYr.AssociateLabelAutoSize = False
        Me.qtxtBxYr.AssociateLabelHighlightOnFocus = False
        Me.qtxtBxYr.AssociateLabelPadding = 0
        Me.qtxtBxYr.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.OnLeftOnly
        Me.qtxtBxYr.AssociateLabelText = Nothing
        Me.qtxtBxYr.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxYr.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxYr.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBxYr.ChangeBackColorOnFocus = True
        Me.qtxtBxYr.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.[Nothing]
        Me.qtxtBxYr.Editable = True
        Me.qtxtBxYr.EnforceLowerCase = False
        Me.qtxtBxYr.EnforceNormalCase = False
        Me.qtxtBxYr.EnforceUpperCase = False
        Me.qtxtBxYr.HasAssociateLabel = False
        Me.qtxtBxYr.Location = New System.Drawing.Point(135, 43)
        Me.qtxtBxYr.MaxLength = 2
        Me.qtxtBxYr.MoneyPrecision = 2
        Me.qtxtBxYr.Name = "qtxtBxYr"
        Me.qtxtBxYr.Size = New System.Drawing.Size(34, 20)
        Me.qtxtBxYr.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtBxYr.StripTabsFromClipboardText = True
        Me.qtxtBxYr.TabIndex = 1
        '
        'qtxtReportTitle
        '
        Me.qtxtReportTitle.AllowNegativeNumbers = False
        Me.qtxtReportTitle.AssociateLabel = Nothing
        Me.qtxtReportTitle.AssociateLabelAutoSize = False
        Me.qtxtReportTitle.AssociateLabelHighlightOnFocus = False
        Me.qtxtReportTitle.AssociateLabelPadding = 0
        Me.qtxtReportTitle.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.OnLeftOnly
        Me.qtxtReportTitle.AssociateLabelText = Nothing
        Me.qtxtReportTitle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtReportTitle.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtReportTitle.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtReportTitle.ChangeBackColorOnFocus = True
        Me.qtxtReportTitle.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.[Nothing]
        Me.qtxtReportTitle.Editable = True
        Me.qtxtReportTitle.EnforceLowerCase = False
        Me.qtxtReportTitle.EnforceNormalCase = False
        Me.qtxtReportTitle.EnforceUpperCase = False
        Me.qtxtReportTitle.HasAssociateLabel = False
        Me.qtxtReportTitle.Location = New System.Drawing.Point(135, 17)
        Me.qtxtReportTitle.MaxLength = 30
        Me.qtxtReportTitle.MoneyPrecision = 2
        Me.qtxtReportTitle.Name = "qtxtReportTitle"
        Me.qtxtReportTitle.Size = New System.Drawing.Size(377, 20)
        Me.qtxtReportTitle.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtReportTitle.StripTabsFromClipboardText = True
        Me.qtxtReportTitle.TabIndex = 0
        '
        'lblReportTitle
        '
        Me.lblReportTitle.Location = New System.Drawing.Point(42, 20)
        Me.lblReportTitle.Name = "lblReportTitle"
        Me.lblReportTitle.Size = New System.Drawing.Size(90, 13)
        Me.lblReportTitle.TabIndex = 446
        Me.lblReportTitle.Text = "Report Title:"
        Me.lblReportTitle.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSortBy
        '
        Me.lblSortBy.AutoSize = True
        Me.lblSortBy.Location = New System.Drawing.Point(103, 72)
        Me.lblSortBy.Name = "lblSortBy"
        Me.lblSortBy.Size = New System.Drawing.Size(29, 13)
        Me.lblSortBy.TabIndex = 449
        Me.lblSortBy.Text = "Sort:"
        Me.lblSortBy.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'qcboSort
        '
        Me.qcboSort.AssociateLabel = Nothing
        Me.qcboSort.AssociateLabelAutoSize = False
        Me.qcboSort.AssociateLabelHighlightOnFocus = False
        Me.qcboSort.AssociateLabelPadding = 0
        Me.qcboSort.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.OnLeftOnly
        Me.qcboSort.AssociateLabelText = Nothing
        Me.qcboSort.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.qcboSort.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.qcboSort.BackColor = System.Drawing.Color.White
        Me.qcboSort.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcboSort.Editable = True
        Me.qcboSort.FormattingEnabled = True
        Me.qcboSort.GrowOnGotFocus = False
        Me.qcboSort.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcboSort.HasAssociateLabel = False
        Me.qcboSort.IsMasterFile = False
        Me.qcboSort.ItemHeight = 13
        Me.qcboSort.Location = New System.Drawing.Point(135, 69)
        Me.qcboSort.MaxLength = 2
        Me.qcboSort.Name = "qcboSort"
        Me.qcboSort.Size = New System.Drawing.Size(122, 21)
        Me.qcboSort.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(72, 99)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(60, 13)
        Me.Label1.TabIndex = 451
        Me.Label1.Text = "Run Mode:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'qcmbRunMode
        '
        Me.qcmbRunMode.AssociateLabel = Nothing
        Me.qcmbRunMode.AssociateLabelAutoSize = False
        Me.qcmbRunMode.AssociateLabelHighlightOnFocus = False
        Me.qcmbRunMode.AssociateLabelPadding = 0
        Me.qcmbRunMode.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.OnLeftOnly
        Me.qcmbRunMode.AssociateLabelText = Nothing
        Me.qcmbRunMode.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.qcmbRunMode.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.qcmbRunMode.BackColor = System.Drawing.Color.White
        Me.qcmbRunMode.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbRunMode.Editable = True
        Me.qcmbRunMode.FormattingEnabled = True
        Me.qcmbRunMode.GrowOnGotFocus = False
        Me.qcmbRunMode.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcmbRunMode.HasAssociateLabel = False
        Me.qcmbRunMode.IsMasterFile = False
        Me.qcmbRunMode.ItemHeight = 13
        Me.qcmbRunMode.Location = New System.Drawing.Point(135, 96)
        Me.qcmbRunMode.MaxLength = 2
        Me.qcmbRunMode.Name = "qcmbRunMode"
        Me.qcmbRunMode.Size = New System.Drawing.Size(122, 21)
        Me.qcmbRunMode.TabIndex = 3
        '
        'UcMFConversionID1
        '
        Me.UcMFConversionID1.Count = 5
        Me.UcMFConversionID1.CurrDataTable = Nothing
        Me.UcMFConversionID1.CurrDist = Nothing
        Me.UcMFConversionID1.CurrFY = Nothing
        Me.UcMFConversionID1.Location = New System.Drawing.Point(20, 123)
        Me.UcMFConversionID1.Name = "UcMFConversionID1"
        Me.UcMFConversionID1.Size = New System.Drawing.Size(515, 26)
        Me.UcMFConversionID1.TabIndex = 4
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(23, 164)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(109, 13)
        Me.Label2.TabIndex = 453
        Me.Label2.Text = "Convert the following:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'qchkAccount
        '
        Me.qchkAccount.AutoSize = True
        Me.qchkAccount.Editable = True
        Me.qchkAccount.Location = New System.Drawing.Point(138, 163)
        Me.qchkAccount.Name = "qchkAccount"
        Me.qchkAccount.Size = New System.Drawing.Size(99, 17)
        Me.qchkAccount.TabIndex = 5
        Me.qchkAccount.Text = "Account Codes"
        Me.qchkAccount.UseVisualStyleBackColor = True
        '
        'qchkReq
        '
        Me.qchkReq.AutoSize = True
        Me.qchkReq.Editable = True
        Me.qchkReq.Location = New System.Drawing.Point(138, 278)
        Me.qchkReq.Name = "qchkReq"
        Me.qchkReq.Size = New System.Drawing.Size(83, 17)
        Me.qchkReq.TabIndex = 10
        Me.qchkReq.Text = "Requisitions"
        Me.qchkReq.UseVisualStyleBackColor = True
        '
        'qchkPayroll
        '
        Me.qchkPayroll.AutoSize = True
        Me.qchkPayroll.Editable = True
        Me.qchkPayroll.Location = New System.Drawing.Point(138, 255)
        Me.qchkPayroll.Name = "qchkPayroll"
        Me.qchkPayroll.Size = New System.Drawing.Size(57, 17)
        Me.qchkPayroll.TabIndex = 9
        Me.qchkPayroll.Text = "Payroll"
        Me.qchkPayroll.UseVisualStyleBackColor = True
        '
        'qchkPosCtrl
        '
        Me.qchkPosCtrl.AutoSize = True
        Me.qchkPosCtrl.Editable = True
        Me.qchkPosCtrl.Location = New System.Drawing.Point(138, 232)
        Me.qchkPosCtrl.Name = "qchkPosCtrl"
        Me.qchkPosCtrl.Size = New System.Drawing.Size(99, 17)
        Me.qchkPosCtrl.TabIndex = 8
        Me.qchkPosCtrl.Text = "Position Control"
        Me.qchkPosCtrl.UseVisualStyleBackColor = True
        '
        'qchkFTE
        '
        Me.qchkFTE.AutoSize = True
        Me.qchkFTE.Editable = True
        Me.qchkFTE.Location = New System.Drawing.Point(138, 209)
        Me.qchkFTE.Name = "qchkFTE"
        Me.qchkFTE.Size = New System.Drawing.Size(95, 17)
        Me.qchkFTE.TabIndex = 7
        Me.qchkFTE.Text = "Budgeted FTE"
        Me.qchkFTE.UseVisualStyleBackColor = True
        '
        'qchkBudget
        '
        Me.qchkBudget.AutoSize = True
        Me.qchkBudget.Editable = True
        Me.qchkBudget.Location = New System.Drawing.Point(138, 186)
        Me.qchkBudget.Name = "qchkBudget"
        Me.qchkBudget.Size = New System.Drawing.Size(126, 17)
        Me.qchkBudget.TabIndex = 6
        Me.qchkBudget.Text = "Budget Development"
        Me.qchkBudget.UseVisualStyleBackColor = True
        '
        'qtxtActivityFile
        '
        Me.qtxtActivityFile.AllowNegativeNumbers = False
        Me.qtxtActivityFile.AssociateLabel = Nothing
        Me.qtxtActivityFile.AssociateLabelAutoSize = False
        Me.qtxtActivityFile.AssociateLabelHighlightOnFocus = False
        Me.qtxtActivityFile.AssociateLabelPadding = 0
        Me.qtxtActivityFile.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.OnLeftOnly
        Me.qtxtActivityFile.AssociateLabelText = Nothing
        Me.qtxtActivityFile.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtActivityFile.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtActivityFile.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtActivityFile.ChangeBackColorOnFocus = True
        Me.qtxtActivityFile.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.[Nothing]
        Me.qtxtActivityFile.Editable = True
        Me.qtxtActivityFile.EnforceLowerCase = False
        Me.qtxtActivityFile.EnforceNormalCase = False
        Me.qtxtActivityFile.EnforceUpperCase = False
        Me.qtxtActivityFile.HasAssociateLabel = False
        Me.qtxtActivityFile.Location = New System.Drawing.Point(159, 301)
        Me.qtxtActivityFile.MaxLength = 14
        Me.qtxtActivityFile.MoneyPrecision = 2
        Me.qtxtActivityFile.Name = "qtxtActivityFile"
        Me.qtxtActivityFile.Size = New System.Drawing.Size(189, 20)
        Me.qtxtActivityFile.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtActivityFile.StripTabsFromClipboardText = True
        Me.qtxtActivityFile.TabIndex = 14
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(23, 308)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(109, 13)
        Me.Label3.TabIndex = 461
        Me.Label3.Text = "Activity History File:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'qtxtTransactionFile
        '
        Me.qtxtTransactionFile.AllowNegativeNumbers = False
        Me.qtxtTransactionFile.AssociateLabel = Nothing
        Me.qtxtTransactionFile.AssociateLabelAutoSize = False
        Me.qtxtTransactionFile.AssociateLabelHighlightOnFocus = False
        Me.qtxtTransactionFile.AssociateLabelPadding = 0
        Me.qtxtTransactionFile.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.OnLeftOnly
        Me.qtxtTransactionFile.AssociateLabelText = Nothing
        Me.qtxtTransactionFile.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtTransactionFile.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtTransactionFile.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtTransactionFile.ChangeBackColorOnFocus = True
        Me.qtxtTransactionFile.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.[Nothing]
        Me.qtxtTransactionFile.Editable = True
        Me.qtxtTransactionFile.Enabled = False
        Me.qtxtTransactionFile.EnforceLowerCase = False
        Me.qtxtTransactionFile.EnforceNormalCase = False
        Me.qtxtTransactionFile.EnforceUpperCase = False
        Me.qtxtTransactionFile.HasAssociateLabel = False
        Me.qtxtTransactionFile.Location = New System.Drawing.Point(135, 327)
        Me.qtxtTransactionFile.MaxLength = 30
        Me.qtxtTransactionFile.MoneyPrecision = 2
        Me.qtxtTransactionFile.Name = "qtxtTransactionFile"
        Me.qtxtTransactionFile.Size = New System.Drawing.Size(27, 20)
        Me.qtxtTransactionFile.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtTransactionFile.StripTabsFromClipboardText = True
        Me.qtxtTransactionFile.TabIndex = 14
        Me.qtxtTransactionFile.Text = "ACT"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(3, 330)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(129, 13)
        Me.Label4.TabIndex = 463
        Me.Label4.Text = "Transaction History File:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'qtxtACA
        '
        Me.qtxtACA.AllowNegativeNumbers = False
        Me.qtxtACA.AssociateLabel = Nothing
        Me.qtxtACA.AssociateLabelAutoSize = False
        Me.qtxtACA.AssociateLabelHighlightOnFocus = False
        Me.qtxtACA.AssociateLabelPadding = 0
        Me.qtxtACA.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.OnLeftOnly
        Me.qtxtACA.AssociateLabelText = Nothing
        Me.qtxtACA.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtACA.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtACA.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtACA.ChangeBackColorOnFocus = True
        Me.qtxtACA.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.[Nothing]
        Me.qtxtACA.Editable = True
        Me.qtxtACA.EnforceLowerCase = False
        Me.qtxtACA.EnforceNormalCase = False
        Me.qtxtACA.EnforceUpperCase = False
        Me.qtxtACA.HasAssociateLabel = False
        Me.qtxtACA.Location = New System.Drawing.Point(135, 301)
        Me.qtxtACA.MaxLength = 30
        Me.qtxtACA.MoneyPrecision = 2
        Me.qtxtACA.Name = "qtxtACA"
        Me.qtxtACA.Size = New System.Drawing.Size(27, 20)
        Me.qtxtACA.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtACA.StripTabsFromClipboardText = True
        Me.qtxtACA.TabIndex = 13
        Me.qtxtACA.Text = "ACA"
        '
        'qtb1
        '
        Me.qtb1.AllowNegativeNumbers = False
        Me.qtb1.AssociateLabel = Nothing
        Me.qtb1.AssociateLabelAutoSize = False
        Me.qtb1.AssociateLabelHighlightOnFocus = False
        Me.qtb1.AssociateLabelPadding = 0
        Me.qtb1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.OnLeftOnly
        Me.qtb1.AssociateLabelText = Nothing
        Me.qtb1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtb1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtb1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtb1.ChangeBackColorOnFocus = True
        Me.qtb1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.[Nothing]
        Me.qtb1.Editable = True
        Me.qtb1.EnforceLowerCase = False
        Me.qtb1.EnforceNormalCase = False
        Me.qtb1.EnforceUpperCase = False
        Me.qtb1.HasAssociateLabel = False
        Me.qtb1.Location = New System.Drawing.Point(159, 301)
        Me.qtb1.MaxLength = 5
        Me.qtb1.MoneyPrecision = 2
        Me.qtb1.Name = "qtb1"
        Me.qtb1.Size = New System.Drawing.Size(98, 20)
        Me.qtb1.StripTabsAndNewlinesFromClipboardText = False
        Me.qtb1.StripTabsFromClipboardText = True
        Me.qtb1.TabIndex = 11
        '
        'qlDot1
        '
        Me.qlDot1.BorderColor = System.Drawing.Color.Blue
        Me.qlDot1.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlDot1.BorderWidth = 1.3!
        Me.qlDot1.Location = New System.Drawing.Point(258, 304)
        Me.qlDot1.Name = "qlDot1"
        Me.qlDot1.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlDot1.Size = New System.Drawing.Size(10, 23)
        Me.qlDot1.TabIndex = 466
        Me.qlDot1.Text = "."
        Me.qlDot1.WillDrawBorder = True
        '
        'qtb2
        '
        Me.qtb2.AllowNegativeNumbers = False
        Me.qtb2.AssociateLabel = Nothing
        Me.qtb2.AssociateLabelAutoSize = False
        Me.qtb2.AssociateLabelHighlightOnFocus = False
        Me.qtb2.AssociateLabelPadding = 0
        Me.qtb2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.OnLeftOnly
        Me.qtb2.AssociateLabelText = Nothing
        Me.qtb2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtb2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtb2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtb2.ChangeBackColorOnFocus = True
        Me.qtb2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.[Nothing]
        Me.qtb2.Editable = True
        Me.qtb2.EnforceLowerCase = False
        Me.qtb2.EnforceNormalCase = False
        Me.qtb2.EnforceUpperCase = False
        Me.qtb2.HasAssociateLabel = False
        Me.qtb2.Location = New System.Drawing.Point(269, 301)
        Me.qtb2.MaxLength = 8
        Me.qtb2.MoneyPrecision = 2
        Me.qtb2.Name = "qtb2"
        Me.qtb2.Size = New System.Drawing.Size(98, 20)
        Me.qtb2.StripTabsAndNewlinesFromClipboardText = False
        Me.qtb2.StripTabsFromClipboardText = True
        Me.qtb2.TabIndex = 12
        '
        'ucACN200
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.qtb2)
        Me.Controls.Add(Me.qlDot1)
        Me.Controls.Add(Me.qtb1)
        Me.Controls.Add(Me.qtxtACA)
        Me.Controls.Add(Me.qtxtTransactionFile)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.qtxtActivityFile)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.qchkBudget)
        Me.Controls.Add(Me.qchkFTE)
        Me.Controls.Add(Me.qchkPosCtrl)
        Me.Controls.Add(Me.qchkPayroll)
        Me.Controls.Add(Me.qchkReq)
        Me.Controls.Add(Me.qchkAccount)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.UcMFConversionID1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.qcmbRunMode)
        Me.Controls.Add(Me.lblSortBy)
        Me.Controls.Add(Me.qcboSort)
        Me.Controls.Add(Me.qlblYr)
        Me.Controls.Add(Me.qtxtBxYr)
        Me.Controls.Add(Me.qtxtReportTitle)
        Me.Controls.Add(Me.lblReportTitle)
        Me.Name = "ucACN200"
        Me.Size = New System.Drawing.Size(737, 444)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents qlblYr As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtBxYr As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtReportTitle As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents lblReportTitle As System.Windows.Forms.Label
    Friend WithEvents lblSortBy As System.Windows.Forms.Label
    Friend WithEvents qcboSort As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents qcmbRunMode As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents UcMFConversionID1 As ucMFConversionID
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents qchkAccount As TELTANORSystem.GUI.Controls.TELTANORCheckBox
    Friend WithEvents qchkReq As TELTANORSystem.GUI.Controls.TELTANORCheckBox
    Friend WithEvents qchkPayroll As TELTANORSystem.GUI.Controls.TELTANORCheckBox
    Friend WithEvents qchkPosCtrl As TELTANORSystem.GUI.Controls.TELTANORCheckBox
    Friend WithEvents qchkFTE As TELTANORSystem.GUI.Controls.TELTANORCheckBox
    Friend WithEvents qchkBudget As TELTANORSystem.GUI.Controls.TELTANORCheckBox
    Friend WithEvents qtxtActivityFile As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents qtxtTransactionFile As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents qtxtACA As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtb1 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qlDot1 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtb2 As TELTANORSystem.GUI.Controls.TELTANORTextBox

End Class
