<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucFD0110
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
        Me.lblTitle = New System.Windows.Forms.Label
        Me.grpMain = New System.Windows.Forms.GroupBox
        Me.grpFields = New System.Windows.Forms.GroupBox
        Me.qbtnUncheckAll = New System.Windows.Forms.Button
        Me.qbtnCheckAll = New System.Windows.Forms.Button
        Me.lblSourceYear = New System.Windows.Forms.Label
        Me.lblFYControlled = New System.Windows.Forms.Label
        Me.lblFieldName = New System.Windows.Forms.Label
        Me.qtxtYear03 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtYear04 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtYear05 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtYear06 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtYear07 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtYear08 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtYear09 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtYear10 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtYear11 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtYear12 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtYear13 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtYear14 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtYear15 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtYear16 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtYear02 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtYear01 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtCont03 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtCont04 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtCont05 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtCont06 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtCont07 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtCont08 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtCont09 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtCont10 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtCont11 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtCont12 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtCont13 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtCont14 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtCont15 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtCont16 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtCont02 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtCont01 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtField03 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtField04 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtField05 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtField06 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtField07 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtField08 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtField09 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtField10 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtField11 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtField12 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtField13 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtField14 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtField15 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtField16 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtField02 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtField01 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.lblInclude = New System.Windows.Forms.Label
        Me.chkIncl16 = New System.Windows.Forms.CheckBox
        Me.chkIncl15 = New System.Windows.Forms.CheckBox
        Me.chkIncl14 = New System.Windows.Forms.CheckBox
        Me.chkIncl13 = New System.Windows.Forms.CheckBox
        Me.chkIncl12 = New System.Windows.Forms.CheckBox
        Me.chkIncl11 = New System.Windows.Forms.CheckBox
        Me.chkIncl10 = New System.Windows.Forms.CheckBox
        Me.chkIncl09 = New System.Windows.Forms.CheckBox
        Me.chkIncl08 = New System.Windows.Forms.CheckBox
        Me.chkIncl07 = New System.Windows.Forms.CheckBox
        Me.chkIncl06 = New System.Windows.Forms.CheckBox
        Me.chkIncl05 = New System.Windows.Forms.CheckBox
        Me.chkIncl04 = New System.Windows.Forms.CheckBox
        Me.chkIncl03 = New System.Windows.Forms.CheckBox
        Me.chkIncl02 = New System.Windows.Forms.CheckBox
        Me.chkIncl01 = New System.Windows.Forms.CheckBox
        Me.qtxtReportTitle = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.lblReportTitle = New System.Windows.Forms.Label
        Me.grpMain.SuspendLayout()
        Me.grpFields.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblTitle
        '
        Me.lblTitle.AutoSize = True
        Me.lblTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(302, 10)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(207, 13)
        Me.lblTitle.TabIndex = 1
        Me.lblTitle.Text = "Chart of Accounts Report (FD0110)"
        '
        'grpMain
        '
        Me.grpMain.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpMain.Controls.Add(Me.grpFields)
        Me.grpMain.Controls.Add(Me.qtxtReportTitle)
        Me.grpMain.Controls.Add(Me.lblReportTitle)
        Me.grpMain.Location = New System.Drawing.Point(23, 26)
        Me.grpMain.Name = "grpMain"
        Me.grpMain.Size = New System.Drawing.Size(789, 447)
        Me.grpMain.TabIndex = 2
        Me.grpMain.TabStop = False
        '
        'grpFields
        '
        Me.grpFields.Controls.Add(Me.qbtnUncheckAll)
        Me.grpFields.Controls.Add(Me.qbtnCheckAll)
        Me.grpFields.Controls.Add(Me.lblSourceYear)
        Me.grpFields.Controls.Add(Me.lblFYControlled)
        Me.grpFields.Controls.Add(Me.lblFieldName)
        Me.grpFields.Controls.Add(Me.qtxtYear03)
        Me.grpFields.Controls.Add(Me.qtxtYear04)
        Me.grpFields.Controls.Add(Me.qtxtYear05)
        Me.grpFields.Controls.Add(Me.qtxtYear06)
        Me.grpFields.Controls.Add(Me.qtxtYear07)
        Me.grpFields.Controls.Add(Me.qtxtYear08)
        Me.grpFields.Controls.Add(Me.qtxtYear09)
        Me.grpFields.Controls.Add(Me.qtxtYear10)
        Me.grpFields.Controls.Add(Me.qtxtYear11)
        Me.grpFields.Controls.Add(Me.qtxtYear12)
        Me.grpFields.Controls.Add(Me.qtxtYear13)
        Me.grpFields.Controls.Add(Me.qtxtYear14)
        Me.grpFields.Controls.Add(Me.qtxtYear15)
        Me.grpFields.Controls.Add(Me.qtxtYear16)
        Me.grpFields.Controls.Add(Me.qtxtYear02)
        Me.grpFields.Controls.Add(Me.qtxtYear01)
        Me.grpFields.Controls.Add(Me.qtxtCont03)
        Me.grpFields.Controls.Add(Me.qtxtCont04)
        Me.grpFields.Controls.Add(Me.qtxtCont05)
        Me.grpFields.Controls.Add(Me.qtxtCont06)
        Me.grpFields.Controls.Add(Me.qtxtCont07)
        Me.grpFields.Controls.Add(Me.qtxtCont08)
        Me.grpFields.Controls.Add(Me.qtxtCont09)
        Me.grpFields.Controls.Add(Me.qtxtCont10)
        Me.grpFields.Controls.Add(Me.qtxtCont11)
        Me.grpFields.Controls.Add(Me.qtxtCont12)
        Me.grpFields.Controls.Add(Me.qtxtCont13)
        Me.grpFields.Controls.Add(Me.qtxtCont14)
        Me.grpFields.Controls.Add(Me.qtxtCont15)
        Me.grpFields.Controls.Add(Me.qtxtCont16)
        Me.grpFields.Controls.Add(Me.qtxtCont02)
        Me.grpFields.Controls.Add(Me.qtxtCont01)
        Me.grpFields.Controls.Add(Me.qtxtField03)
        Me.grpFields.Controls.Add(Me.qtxtField04)
        Me.grpFields.Controls.Add(Me.qtxtField05)
        Me.grpFields.Controls.Add(Me.qtxtField06)
        Me.grpFields.Controls.Add(Me.qtxtField07)
        Me.grpFields.Controls.Add(Me.qtxtField08)
        Me.grpFields.Controls.Add(Me.qtxtField09)
        Me.grpFields.Controls.Add(Me.qtxtField10)
        Me.grpFields.Controls.Add(Me.qtxtField11)
        Me.grpFields.Controls.Add(Me.qtxtField12)
        Me.grpFields.Controls.Add(Me.qtxtField13)
        Me.grpFields.Controls.Add(Me.qtxtField14)
        Me.grpFields.Controls.Add(Me.qtxtField15)
        Me.grpFields.Controls.Add(Me.qtxtField16)
        Me.grpFields.Controls.Add(Me.qtxtField02)
        Me.grpFields.Controls.Add(Me.qtxtField01)
        Me.grpFields.Controls.Add(Me.lblInclude)
        Me.grpFields.Controls.Add(Me.chkIncl16)
        Me.grpFields.Controls.Add(Me.chkIncl15)
        Me.grpFields.Controls.Add(Me.chkIncl14)
        Me.grpFields.Controls.Add(Me.chkIncl13)
        Me.grpFields.Controls.Add(Me.chkIncl12)
        Me.grpFields.Controls.Add(Me.chkIncl11)
        Me.grpFields.Controls.Add(Me.chkIncl10)
        Me.grpFields.Controls.Add(Me.chkIncl09)
        Me.grpFields.Controls.Add(Me.chkIncl08)
        Me.grpFields.Controls.Add(Me.chkIncl07)
        Me.grpFields.Controls.Add(Me.chkIncl06)
        Me.grpFields.Controls.Add(Me.chkIncl05)
        Me.grpFields.Controls.Add(Me.chkIncl04)
        Me.grpFields.Controls.Add(Me.chkIncl03)
        Me.grpFields.Controls.Add(Me.chkIncl02)
        Me.grpFields.Controls.Add(Me.chkIncl01)
        Me.grpFields.Location = New System.Drawing.Point(183, 41)
        Me.grpFields.Name = "grpFields"
        Me.grpFields.Size = New System.Drawing.Size(423, 400)
        Me.grpFields.TabIndex = 71
        Me.grpFields.TabStop = False
        Me.grpFields.Text = "Field Selections"
        '
        'qbtnUncheckAll
        '
        Me.qbtnUncheckAll.Location = New System.Drawing.Point(217, 363)
        Me.qbtnUncheckAll.Name = "qbtnUncheckAll"
        Me.qbtnUncheckAll.Size = New System.Drawing.Size(118, 25)
        Me.qbtnUncheckAll.TabIndex = 35
        Me.qbtnUncheckAll.Text = "&Uncheck All"
        Me.qbtnUncheckAll.UseVisualStyleBackColor = True
        '
        'qbtnCheckAll
        '
        Me.qbtnCheckAll.Location = New System.Drawing.Point(88, 363)
        Me.qbtnCheckAll.Name = "qbtnCheckAll"
        Me.qbtnCheckAll.Size = New System.Drawing.Size(118, 25)
        Me.qbtnCheckAll.TabIndex = 34
        Me.qbtnCheckAll.Text = "&Check All"
        Me.qbtnCheckAll.UseVisualStyleBackColor = True
        '
        'lblSourceYear
        '
        Me.lblSourceYear.AutoSize = True
        Me.lblSourceYear.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSourceYear.Location = New System.Drawing.Point(331, 16)
        Me.lblSourceYear.Name = "lblSourceYear"
        Me.lblSourceYear.Size = New System.Drawing.Size(66, 13)
        Me.lblSourceYear.TabIndex = 73
        Me.lblSourceYear.Text = "Source Year"
        '
        'lblFYControlled
        '
        Me.lblFYControlled.AutoSize = True
        Me.lblFYControlled.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFYControlled.Location = New System.Drawing.Point(259, 16)
        Me.lblFYControlled.Name = "lblFYControlled"
        Me.lblFYControlled.Size = New System.Drawing.Size(70, 13)
        Me.lblFYControlled.TabIndex = 72
        Me.lblFYControlled.Text = "FY Controlled"
        '
        'lblFieldName
        '
        Me.lblFieldName.AutoSize = True
        Me.lblFieldName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFieldName.Location = New System.Drawing.Point(119, 16)
        Me.lblFieldName.Name = "lblFieldName"
        Me.lblFieldName.Size = New System.Drawing.Size(60, 13)
        Me.lblFieldName.TabIndex = 71
        Me.lblFieldName.Text = "Field Name"
        '
        'qtxtYear03
        '
        Me.qtxtYear03.AllowNegativeNumbers = False
        Me.qtxtYear03.AssociateLabel = Nothing
        Me.qtxtYear03.AssociateLabelAutoSize = False
        Me.qtxtYear03.AssociateLabelHighlightOnFocus = False
        Me.qtxtYear03.AssociateLabelPadding = 0
        Me.qtxtYear03.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftOfTextBox
        Me.qtxtYear03.AssociateLabelText = Nothing
        Me.qtxtYear03.BackColor = System.Drawing.Color.White
        Me.qtxtYear03.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtYear03.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtYear03.ChangeBackColorOnFocus = True
        Me.qtxtYear03.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtYear03.Editable = True
        Me.qtxtYear03.EnforceLowerCase = False
        Me.qtxtYear03.EnforceNormalCase = False
        Me.qtxtYear03.EnforceUpperCase = False
        Me.qtxtYear03.HasAssociateLabel = False
        Me.qtxtYear03.Location = New System.Drawing.Point(350, 77)
        Me.qtxtYear03.MaxLength = 2
        Me.qtxtYear03.MoneyPrecision = 2
        Me.qtxtYear03.Name = "qtxtYear03"
        Me.qtxtYear03.Size = New System.Drawing.Size(31, 20)
        Me.qtxtYear03.TabIndex = 7
        Me.qtxtYear03.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'qtxtYear04
        '
        Me.qtxtYear04.AllowNegativeNumbers = False
        Me.qtxtYear04.AssociateLabel = Nothing
        Me.qtxtYear04.AssociateLabelAutoSize = False
        Me.qtxtYear04.AssociateLabelHighlightOnFocus = False
        Me.qtxtYear04.AssociateLabelPadding = 0
        Me.qtxtYear04.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftOfTextBox
        Me.qtxtYear04.AssociateLabelText = Nothing
        Me.qtxtYear04.BackColor = System.Drawing.Color.White
        Me.qtxtYear04.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtYear04.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtYear04.ChangeBackColorOnFocus = True
        Me.qtxtYear04.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtYear04.Editable = True
        Me.qtxtYear04.EnforceLowerCase = False
        Me.qtxtYear04.EnforceNormalCase = False
        Me.qtxtYear04.EnforceUpperCase = False
        Me.qtxtYear04.HasAssociateLabel = False
        Me.qtxtYear04.Location = New System.Drawing.Point(350, 97)
        Me.qtxtYear04.MaxLength = 2
        Me.qtxtYear04.MoneyPrecision = 2
        Me.qtxtYear04.Name = "qtxtYear04"
        Me.qtxtYear04.Size = New System.Drawing.Size(31, 20)
        Me.qtxtYear04.TabIndex = 9
        Me.qtxtYear04.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'qtxtYear05
        '
        Me.qtxtYear05.AllowNegativeNumbers = False
        Me.qtxtYear05.AssociateLabel = Nothing
        Me.qtxtYear05.AssociateLabelAutoSize = False
        Me.qtxtYear05.AssociateLabelHighlightOnFocus = False
        Me.qtxtYear05.AssociateLabelPadding = 0
        Me.qtxtYear05.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftOfTextBox
        Me.qtxtYear05.AssociateLabelText = Nothing
        Me.qtxtYear05.BackColor = System.Drawing.Color.White
        Me.qtxtYear05.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtYear05.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtYear05.ChangeBackColorOnFocus = True
        Me.qtxtYear05.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtYear05.Editable = True
        Me.qtxtYear05.EnforceLowerCase = False
        Me.qtxtYear05.EnforceNormalCase = False
        Me.qtxtYear05.EnforceUpperCase = False
        Me.qtxtYear05.HasAssociateLabel = False
        Me.qtxtYear05.Location = New System.Drawing.Point(350, 117)
        Me.qtxtYear05.MaxLength = 2
        Me.qtxtYear05.MoneyPrecision = 2
        Me.qtxtYear05.Name = "qtxtYear05"
        Me.qtxtYear05.Size = New System.Drawing.Size(31, 20)
        Me.qtxtYear05.TabIndex = 11
        Me.qtxtYear05.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'qtxtYear06
        '
        Me.qtxtYear06.AllowNegativeNumbers = False
        Me.qtxtYear06.AssociateLabel = Nothing
        Me.qtxtYear06.AssociateLabelAutoSize = False
        Me.qtxtYear06.AssociateLabelHighlightOnFocus = False
        Me.qtxtYear06.AssociateLabelPadding = 0
        Me.qtxtYear06.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftOfTextBox
        Me.qtxtYear06.AssociateLabelText = Nothing
        Me.qtxtYear06.BackColor = System.Drawing.Color.White
        Me.qtxtYear06.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtYear06.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtYear06.ChangeBackColorOnFocus = True
        Me.qtxtYear06.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtYear06.Editable = True
        Me.qtxtYear06.EnforceLowerCase = False
        Me.qtxtYear06.EnforceNormalCase = False
        Me.qtxtYear06.EnforceUpperCase = False
        Me.qtxtYear06.HasAssociateLabel = False
        Me.qtxtYear06.Location = New System.Drawing.Point(350, 137)
        Me.qtxtYear06.MaxLength = 2
        Me.qtxtYear06.MoneyPrecision = 2
        Me.qtxtYear06.Name = "qtxtYear06"
        Me.qtxtYear06.Size = New System.Drawing.Size(31, 20)
        Me.qtxtYear06.TabIndex = 13
        Me.qtxtYear06.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'qtxtYear07
        '
        Me.qtxtYear07.AllowNegativeNumbers = False
        Me.qtxtYear07.AssociateLabel = Nothing
        Me.qtxtYear07.AssociateLabelAutoSize = False
        Me.qtxtYear07.AssociateLabelHighlightOnFocus = False
        Me.qtxtYear07.AssociateLabelPadding = 0
        Me.qtxtYear07.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftOfTextBox
        Me.qtxtYear07.AssociateLabelText = Nothing
        Me.qtxtYear07.BackColor = System.Drawing.Color.White
        Me.qtxtYear07.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtYear07.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtYear07.ChangeBackColorOnFocus = True
        Me.qtxtYear07.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtYear07.Editable = True
        Me.qtxtYear07.EnforceLowerCase = False
        Me.qtxtYear07.EnforceNormalCase = False
        Me.qtxtYear07.EnforceUpperCase = False
        Me.qtxtYear07.HasAssociateLabel = False
        Me.qtxtYear07.Location = New System.Drawing.Point(350, 157)
        Me.qtxtYear07.MaxLength = 2
        Me.qtxtYear07.MoneyPrecision = 2
        Me.qtxtYear07.Name = "qtxtYear07"
        Me.qtxtYear07.Size = New System.Drawing.Size(31, 20)
        Me.qtxtYear07.TabIndex = 15
        Me.qtxtYear07.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'qtxtYear08
        '
        Me.qtxtYear08.AllowNegativeNumbers = False
        Me.qtxtYear08.AssociateLabel = Nothing
        Me.qtxtYear08.AssociateLabelAutoSize = False
        Me.qtxtYear08.AssociateLabelHighlightOnFocus = False
        Me.qtxtYear08.AssociateLabelPadding = 0
        Me.qtxtYear08.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftOfTextBox
        Me.qtxtYear08.AssociateLabelText = Nothing
        Me.qtxtYear08.BackColor = System.Drawing.Color.White
        Me.qtxtYear08.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtYear08.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtYear08.ChangeBackColorOnFocus = True
        Me.qtxtYear08.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtYear08.Editable = True
        Me.qtxtYear08.EnforceLowerCase = False
        Me.qtxtYear08.EnforceNormalCase = False
        Me.qtxtYear08.EnforceUpperCase = False
        Me.qtxtYear08.HasAssociateLabel = False
        Me.qtxtYear08.Location = New System.Drawing.Point(350, 177)
        Me.qtxtYear08.MaxLength = 2
        Me.qtxtYear08.MoneyPrecision = 2
        Me.qtxtYear08.Name = "qtxtYear08"
        Me.qtxtYear08.Size = New System.Drawing.Size(31, 20)
        Me.qtxtYear08.TabIndex = 17
        Me.qtxtYear08.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'qtxtYear09
        '
        Me.qtxtYear09.AllowNegativeNumbers = False
        Me.qtxtYear09.AssociateLabel = Nothing
        Me.qtxtYear09.AssociateLabelAutoSize = False
        Me.qtxtYear09.AssociateLabelHighlightOnFocus = False
        Me.qtxtYear09.AssociateLabelPadding = 0
        Me.qtxtYear09.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftOfTextBox
        Me.qtxtYear09.AssociateLabelText = Nothing
        Me.qtxtYear09.BackColor = System.Drawing.Color.White
        Me.qtxtYear09.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtYear09.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtYear09.ChangeBackColorOnFocus = True
        Me.qtxtYear09.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtYear09.Editable = True
        Me.qtxtYear09.EnforceLowerCase = False
        Me.qtxtYear09.EnforceNormalCase = False
        Me.qtxtYear09.EnforceUpperCase = False
        Me.qtxtYear09.HasAssociateLabel = False
        Me.qtxtYear09.Location = New System.Drawing.Point(350, 197)
        Me.qtxtYear09.MaxLength = 2
        Me.qtxtYear09.MoneyPrecision = 2
        Me.qtxtYear09.Name = "qtxtYear09"
        Me.qtxtYear09.Size = New System.Drawing.Size(31, 20)
        Me.qtxtYear09.TabIndex = 19
        Me.qtxtYear09.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'qtxtYear10
        '
        Me.qtxtYear10.AllowNegativeNumbers = False
        Me.qtxtYear10.AssociateLabel = Nothing
        Me.qtxtYear10.AssociateLabelAutoSize = False
        Me.qtxtYear10.AssociateLabelHighlightOnFocus = False
        Me.qtxtYear10.AssociateLabelPadding = 0
        Me.qtxtYear10.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftOfTextBox
        Me.qtxtYear10.AssociateLabelText = Nothing
        Me.qtxtYear10.BackColor = System.Drawing.Color.White
        Me.qtxtYear10.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtYear10.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtYear10.ChangeBackColorOnFocus = True
        Me.qtxtYear10.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtYear10.Editable = True
        Me.qtxtYear10.EnforceLowerCase = False
        Me.qtxtYear10.EnforceNormalCase = False
        Me.qtxtYear10.EnforceUpperCase = False
        Me.qtxtYear10.HasAssociateLabel = False
        Me.qtxtYear10.Location = New System.Drawing.Point(350, 217)
        Me.qtxtYear10.MaxLength = 2
        Me.qtxtYear10.MoneyPrecision = 2
        Me.qtxtYear10.Name = "qtxtYear10"
        Me.qtxtYear10.Size = New System.Drawing.Size(31, 20)
        Me.qtxtYear10.TabIndex = 21
        Me.qtxtYear10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'qtxtYear11
        '
        Me.qtxtYear11.AllowNegativeNumbers = False
        Me.qtxtYear11.AssociateLabel = Nothing
        Me.qtxtYear11.AssociateLabelAutoSize = False
        Me.qtxtYear11.AssociateLabelHighlightOnFocus = False
        Me.qtxtYear11.AssociateLabelPadding = 0
        Me.qtxtYear11.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftOfTextBox
        Me.qtxtYear11.AssociateLabelText = Nothing
        Me.qtxtYear11.BackColor = System.Drawing.Color.White
        Me.qtxtYear11.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtYear11.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtYear11.ChangeBackColorOnFocus = True
        Me.qtxtYear11.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtYear11.Editable = True
        Me.qtxtYear11.EnforceLowerCase = False
        Me.qtxtYear11.EnforceNormalCase = False
        Me.qtxtYear11.EnforceUpperCase = False
        Me.qtxtYear11.HasAssociateLabel = False
        Me.qtxtYear11.Location = New System.Drawing.Point(350, 237)
        Me.qtxtYear11.MaxLength = 2
        Me.qtxtYear11.MoneyPrecision = 2
        Me.qtxtYear11.Name = "qtxtYear11"
        Me.qtxtYear11.Size = New System.Drawing.Size(31, 20)
        Me.qtxtYear11.TabIndex = 23
        Me.qtxtYear11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'qtxtYear12
        '
        Me.qtxtYear12.AllowNegativeNumbers = False
        Me.qtxtYear12.AssociateLabel = Nothing
        Me.qtxtYear12.AssociateLabelAutoSize = False
        Me.qtxtYear12.AssociateLabelHighlightOnFocus = False
        Me.qtxtYear12.AssociateLabelPadding = 0
        Me.qtxtYear12.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftOfTextBox
        Me.qtxtYear12.AssociateLabelText = Nothing
        Me.qtxtYear12.BackColor = System.Drawing.Color.White
        Me.qtxtYear12.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtYear12.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtYear12.ChangeBackColorOnFocus = True
        Me.qtxtYear12.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtYear12.Editable = True
        Me.qtxtYear12.EnforceLowerCase = False
        Me.qtxtYear12.EnforceNormalCase = False
        Me.qtxtYear12.EnforceUpperCase = False
        Me.qtxtYear12.HasAssociateLabel = False
        Me.qtxtYear12.Location = New System.Drawing.Point(350, 257)
        Me.qtxtYear12.MaxLength = 2
        Me.qtxtYear12.MoneyPrecision = 2
        Me.qtxtYear12.Name = "qtxtYear12"
        Me.qtxtYear12.Size = New System.Drawing.Size(31, 20)
        Me.qtxtYear12.TabIndex = 25
        Me.qtxtYear12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'qtxtYear13
        '
        Me.qtxtYear13.AllowNegativeNumbers = False
        Me.qtxtYear13.AssociateLabel = Nothing
        Me.qtxtYear13.AssociateLabelAutoSize = False
        Me.qtxtYear13.AssociateLabelHighlightOnFocus = False
        Me.qtxtYear13.AssociateLabelPadding = 0
        Me.qtxtYear13.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftOfTextBox
        Me.qtxtYear13.AssociateLabelText = Nothing
        Me.qtxtYear13.BackColor = System.Drawing.Color.White
        Me.qtxtYear13.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtYear13.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtYear13.ChangeBackColorOnFocus = True
        Me.qtxtYear13.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtYear13.Editable = True
        Me.qtxtYear13.EnforceLowerCase = False
        Me.qtxtYear13.EnforceNormalCase = False
        Me.qtxtYear13.EnforceUpperCase = False
        Me.qtxtYear13.HasAssociateLabel = False
        Me.qtxtYear13.Location = New System.Drawing.Point(350, 277)
        Me.qtxtYear13.MaxLength = 2
        Me.qtxtYear13.MoneyPrecision = 2
        Me.qtxtYear13.Name = "qtxtYear13"
        Me.qtxtYear13.Size = New System.Drawing.Size(31, 20)
        Me.qtxtYear13.TabIndex = 27
        Me.qtxtYear13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'qtxtYear14
        '
        Me.qtxtYear14.AllowNegativeNumbers = False
        Me.qtxtYear14.AssociateLabel = Nothing
        Me.qtxtYear14.AssociateLabelAutoSize = False
        Me.qtxtYear14.AssociateLabelHighlightOnFocus = False
        Me.qtxtYear14.AssociateLabelPadding = 0
        Me.qtxtYear14.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftOfTextBox
        Me.qtxtYear14.AssociateLabelText = Nothing
        Me.qtxtYear14.BackColor = System.Drawing.Color.White
        Me.qtxtYear14.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtYear14.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtYear14.ChangeBackColorOnFocus = True
        Me.qtxtYear14.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtYear14.Editable = True
        Me.qtxtYear14.EnforceLowerCase = False
        Me.qtxtYear14.EnforceNormalCase = False
        Me.qtxtYear14.EnforceUpperCase = False
        Me.qtxtYear14.HasAssociateLabel = False
        Me.qtxtYear14.Location = New System.Drawing.Point(350, 297)
        Me.qtxtYear14.MaxLength = 2
        Me.qtxtYear14.MoneyPrecision = 2
        Me.qtxtYear14.Name = "qtxtYear14"
        Me.qtxtYear14.Size = New System.Drawing.Size(31, 20)
        Me.qtxtYear14.TabIndex = 29
        Me.qtxtYear14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'qtxtYear15
        '
        Me.qtxtYear15.AllowNegativeNumbers = False
        Me.qtxtYear15.AssociateLabel = Nothing
        Me.qtxtYear15.AssociateLabelAutoSize = False
        Me.qtxtYear15.AssociateLabelHighlightOnFocus = False
        Me.qtxtYear15.AssociateLabelPadding = 0
        Me.qtxtYear15.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftOfTextBox
        Me.qtxtYear15.AssociateLabelText = Nothing
        Me.qtxtYear15.BackColor = System.Drawing.Color.White
        Me.qtxtYear15.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtYear15.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtYear15.ChangeBackColorOnFocus = True
        Me.qtxtYear15.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtYear15.Editable = True
        Me.qtxtYear15.EnforceLowerCase = False
        Me.qtxtYear15.EnforceNormalCase = False
        Me.qtxtYear15.EnforceUpperCase = False
        Me.qtxtYear15.HasAssociateLabel = False
        Me.qtxtYear15.Location = New System.Drawing.Point(350, 317)
        Me.qtxtYear15.MaxLength = 2
        Me.qtxtYear15.MoneyPrecision = 2
        Me.qtxtYear15.Name = "qtxtYear15"
        Me.qtxtYear15.Size = New System.Drawing.Size(31, 20)
        Me.qtxtYear15.TabIndex = 31
        Me.qtxtYear15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'qtxtYear16
        '
        Me.qtxtYear16.AllowNegativeNumbers = False
        Me.qtxtYear16.AssociateLabel = Nothing
        Me.qtxtYear16.AssociateLabelAutoSize = False
        Me.qtxtYear16.AssociateLabelHighlightOnFocus = False
        Me.qtxtYear16.AssociateLabelPadding = 0
        Me.qtxtYear16.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftOfTextBox
        Me.qtxtYear16.AssociateLabelText = Nothing
        Me.qtxtYear16.BackColor = System.Drawing.Color.White
        Me.qtxtYear16.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtYear16.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtYear16.ChangeBackColorOnFocus = True
        Me.qtxtYear16.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtYear16.Editable = True
        Me.qtxtYear16.EnforceLowerCase = False
        Me.qtxtYear16.EnforceNormalCase = False
        Me.qtxtYear16.EnforceUpperCase = False
        Me.qtxtYear16.HasAssociateLabel = False
        Me.qtxtYear16.Location = New System.Drawing.Point(350, 337)
        Me.qtxtYear16.MaxLength = 2
        Me.qtxtYear16.MoneyPrecision = 2
        Me.qtxtYear16.Name = "qtxtYear16"
        Me.qtxtYear16.Size = New System.Drawing.Size(31, 20)
        Me.qtxtYear16.TabIndex = 33
        Me.qtxtYear16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'qtxtYear02
        '
        Me.qtxtYear02.AllowNegativeNumbers = False
        Me.qtxtYear02.AssociateLabel = Nothing
        Me.qtxtYear02.AssociateLabelAutoSize = False
        Me.qtxtYear02.AssociateLabelHighlightOnFocus = False
        Me.qtxtYear02.AssociateLabelPadding = 0
        Me.qtxtYear02.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftOfTextBox
        Me.qtxtYear02.AssociateLabelText = Nothing
        Me.qtxtYear02.BackColor = System.Drawing.Color.White
        Me.qtxtYear02.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtYear02.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtYear02.ChangeBackColorOnFocus = True
        Me.qtxtYear02.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtYear02.Editable = True
        Me.qtxtYear02.EnforceLowerCase = False
        Me.qtxtYear02.EnforceNormalCase = False
        Me.qtxtYear02.EnforceUpperCase = False
        Me.qtxtYear02.HasAssociateLabel = False
        Me.qtxtYear02.Location = New System.Drawing.Point(350, 57)
        Me.qtxtYear02.MaxLength = 2
        Me.qtxtYear02.MoneyPrecision = 2
        Me.qtxtYear02.Name = "qtxtYear02"
        Me.qtxtYear02.Size = New System.Drawing.Size(31, 20)
        Me.qtxtYear02.TabIndex = 5
        Me.qtxtYear02.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'qtxtYear01
        '
        Me.qtxtYear01.AllowNegativeNumbers = False
        Me.qtxtYear01.AssociateLabel = Nothing
        Me.qtxtYear01.AssociateLabelAutoSize = False
        Me.qtxtYear01.AssociateLabelHighlightOnFocus = False
        Me.qtxtYear01.AssociateLabelPadding = 0
        Me.qtxtYear01.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftOfTextBox
        Me.qtxtYear01.AssociateLabelText = Nothing
        Me.qtxtYear01.BackColor = System.Drawing.Color.White
        Me.qtxtYear01.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtYear01.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtYear01.ChangeBackColorOnFocus = True
        Me.qtxtYear01.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtYear01.Editable = True
        Me.qtxtYear01.EnforceLowerCase = False
        Me.qtxtYear01.EnforceNormalCase = False
        Me.qtxtYear01.EnforceUpperCase = False
        Me.qtxtYear01.HasAssociateLabel = False
        Me.qtxtYear01.Location = New System.Drawing.Point(350, 37)
        Me.qtxtYear01.MaxLength = 2
        Me.qtxtYear01.MoneyPrecision = 2
        Me.qtxtYear01.Name = "qtxtYear01"
        Me.qtxtYear01.Size = New System.Drawing.Size(31, 20)
        Me.qtxtYear01.TabIndex = 3
        Me.qtxtYear01.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'qtxtCont03
        '
        Me.qtxtCont03.AllowNegativeNumbers = False
        Me.qtxtCont03.AssociateLabel = Nothing
        Me.qtxtCont03.AssociateLabelAutoSize = False
        Me.qtxtCont03.AssociateLabelHighlightOnFocus = False
        Me.qtxtCont03.AssociateLabelPadding = 0
        Me.qtxtCont03.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftOfTextBox
        Me.qtxtCont03.AssociateLabelText = Nothing
        Me.qtxtCont03.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtCont03.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtCont03.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtCont03.ChangeBackColorOnFocus = True
        Me.qtxtCont03.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtCont03.Editable = False
        Me.qtxtCont03.EnforceLowerCase = False
        Me.qtxtCont03.EnforceNormalCase = False
        Me.qtxtCont03.EnforceUpperCase = False
        Me.qtxtCont03.HasAssociateLabel = False
        Me.qtxtCont03.Location = New System.Drawing.Point(273, 77)
        Me.qtxtCont03.MaxLength = 128
        Me.qtxtCont03.MoneyPrecision = 2
        Me.qtxtCont03.Name = "qtxtCont03"
        Me.qtxtCont03.ReadOnly = True
        Me.qtxtCont03.Size = New System.Drawing.Size(43, 20)
        Me.qtxtCont03.TabIndex = 41
        Me.qtxtCont03.TabStop = False
        Me.qtxtCont03.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'qtxtCont04
        '
        Me.qtxtCont04.AllowNegativeNumbers = False
        Me.qtxtCont04.AssociateLabel = Nothing
        Me.qtxtCont04.AssociateLabelAutoSize = False
        Me.qtxtCont04.AssociateLabelHighlightOnFocus = False
        Me.qtxtCont04.AssociateLabelPadding = 0
        Me.qtxtCont04.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftOfTextBox
        Me.qtxtCont04.AssociateLabelText = Nothing
        Me.qtxtCont04.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtCont04.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtCont04.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtCont04.ChangeBackColorOnFocus = True
        Me.qtxtCont04.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtCont04.Editable = False
        Me.qtxtCont04.EnforceLowerCase = False
        Me.qtxtCont04.EnforceNormalCase = False
        Me.qtxtCont04.EnforceUpperCase = False
        Me.qtxtCont04.HasAssociateLabel = False
        Me.qtxtCont04.Location = New System.Drawing.Point(273, 97)
        Me.qtxtCont04.MaxLength = 128
        Me.qtxtCont04.MoneyPrecision = 2
        Me.qtxtCont04.Name = "qtxtCont04"
        Me.qtxtCont04.ReadOnly = True
        Me.qtxtCont04.Size = New System.Drawing.Size(43, 20)
        Me.qtxtCont04.TabIndex = 42
        Me.qtxtCont04.TabStop = False
        Me.qtxtCont04.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'qtxtCont05
        '
        Me.qtxtCont05.AllowNegativeNumbers = False
        Me.qtxtCont05.AssociateLabel = Nothing
        Me.qtxtCont05.AssociateLabelAutoSize = False
        Me.qtxtCont05.AssociateLabelHighlightOnFocus = False
        Me.qtxtCont05.AssociateLabelPadding = 0
        Me.qtxtCont05.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftOfTextBox
        Me.qtxtCont05.AssociateLabelText = Nothing
        Me.qtxtCont05.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtCont05.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtCont05.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtCont05.ChangeBackColorOnFocus = True
        Me.qtxtCont05.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtCont05.Editable = False
        Me.qtxtCont05.EnforceLowerCase = False
        Me.qtxtCont05.EnforceNormalCase = False
        Me.qtxtCont05.EnforceUpperCase = False
        Me.qtxtCont05.HasAssociateLabel = False
        Me.qtxtCont05.Location = New System.Drawing.Point(273, 117)
        Me.qtxtCont05.MaxLength = 128
        Me.qtxtCont05.MoneyPrecision = 2
        Me.qtxtCont05.Name = "qtxtCont05"
        Me.qtxtCont05.ReadOnly = True
        Me.qtxtCont05.Size = New System.Drawing.Size(43, 20)
        Me.qtxtCont05.TabIndex = 43
        Me.qtxtCont05.TabStop = False
        Me.qtxtCont05.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'qtxtCont06
        '
        Me.qtxtCont06.AllowNegativeNumbers = False
        Me.qtxtCont06.AssociateLabel = Nothing
        Me.qtxtCont06.AssociateLabelAutoSize = False
        Me.qtxtCont06.AssociateLabelHighlightOnFocus = False
        Me.qtxtCont06.AssociateLabelPadding = 0
        Me.qtxtCont06.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftOfTextBox
        Me.qtxtCont06.AssociateLabelText = Nothing
        Me.qtxtCont06.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtCont06.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtCont06.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtCont06.ChangeBackColorOnFocus = True
        Me.qtxtCont06.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtCont06.Editable = False
        Me.qtxtCont06.EnforceLowerCase = False
        Me.qtxtCont06.EnforceNormalCase = False
        Me.qtxtCont06.EnforceUpperCase = False
        Me.qtxtCont06.HasAssociateLabel = False
        Me.qtxtCont06.Location = New System.Drawing.Point(273, 137)
        Me.qtxtCont06.MaxLength = 128
        Me.qtxtCont06.MoneyPrecision = 2
        Me.qtxtCont06.Name = "qtxtCont06"
        Me.qtxtCont06.ReadOnly = True
        Me.qtxtCont06.Size = New System.Drawing.Size(43, 20)
        Me.qtxtCont06.TabIndex = 44
        Me.qtxtCont06.TabStop = False
        Me.qtxtCont06.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'qtxtCont07
        '
        Me.qtxtCont07.AllowNegativeNumbers = False
        Me.qtxtCont07.AssociateLabel = Nothing
        Me.qtxtCont07.AssociateLabelAutoSize = False
        Me.qtxtCont07.AssociateLabelHighlightOnFocus = False
        Me.qtxtCont07.AssociateLabelPadding = 0
        Me.qtxtCont07.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftOfTextBox
        Me.qtxtCont07.AssociateLabelText = Nothing
        Me.qtxtCont07.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtCont07.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtCont07.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtCont07.ChangeBackColorOnFocus = True
        Me.qtxtCont07.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtCont07.Editable = False
        Me.qtxtCont07.EnforceLowerCase = False
        Me.qtxtCont07.EnforceNormalCase = False
        Me.qtxtCont07.EnforceUpperCase = False
        Me.qtxtCont07.HasAssociateLabel = False
        Me.qtxtCont07.Location = New System.Drawing.Point(273, 157)
        Me.qtxtCont07.MaxLength = 128
        Me.qtxtCont07.MoneyPrecision = 2
        Me.qtxtCont07.Name = "qtxtCont07"
        Me.qtxtCont07.ReadOnly = True
        Me.qtxtCont07.Size = New System.Drawing.Size(43, 20)
        Me.qtxtCont07.TabIndex = 45
        Me.qtxtCont07.TabStop = False
        Me.qtxtCont07.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'qtxtCont08
        '
        Me.qtxtCont08.AllowNegativeNumbers = False
        Me.qtxtCont08.AssociateLabel = Nothing
        Me.qtxtCont08.AssociateLabelAutoSize = False
        Me.qtxtCont08.AssociateLabelHighlightOnFocus = False
        Me.qtxtCont08.AssociateLabelPadding = 0
        Me.qtxtCont08.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftOfTextBox
        Me.qtxtCont08.AssociateLabelText = Nothing
        Me.qtxtCont08.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtCont08.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtCont08.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtCont08.ChangeBackColorOnFocus = True
        Me.qtxtCont08.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtCont08.Editable = False
        Me.qtxtCont08.EnforceLowerCase = False
        Me.qtxtCont08.EnforceNormalCase = False
        Me.qtxtCont08.EnforceUpperCase = False
        Me.qtxtCont08.HasAssociateLabel = False
        Me.qtxtCont08.Location = New System.Drawing.Point(273, 177)
        Me.qtxtCont08.MaxLength = 128
        Me.qtxtCont08.MoneyPrecision = 2
        Me.qtxtCont08.Name = "qtxtCont08"
        Me.qtxtCont08.ReadOnly = True
        Me.qtxtCont08.Size = New System.Drawing.Size(43, 20)
        Me.qtxtCont08.TabIndex = 46
        Me.qtxtCont08.TabStop = False
        Me.qtxtCont08.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'qtxtCont09
        '
        Me.qtxtCont09.AllowNegativeNumbers = False
        Me.qtxtCont09.AssociateLabel = Nothing
        Me.qtxtCont09.AssociateLabelAutoSize = False
        Me.qtxtCont09.AssociateLabelHighlightOnFocus = False
        Me.qtxtCont09.AssociateLabelPadding = 0
        Me.qtxtCont09.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftOfTextBox
        Me.qtxtCont09.AssociateLabelText = Nothing
        Me.qtxtCont09.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtCont09.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtCont09.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtCont09.ChangeBackColorOnFocus = True
        Me.qtxtCont09.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtCont09.Editable = False
        Me.qtxtCont09.EnforceLowerCase = False
        Me.qtxtCont09.EnforceNormalCase = False
        Me.qtxtCont09.EnforceUpperCase = False
        Me.qtxtCont09.HasAssociateLabel = False
        Me.qtxtCont09.Location = New System.Drawing.Point(273, 197)
        Me.qtxtCont09.MaxLength = 128
        Me.qtxtCont09.MoneyPrecision = 2
        Me.qtxtCont09.Name = "qtxtCont09"
        Me.qtxtCont09.ReadOnly = True
        Me.qtxtCont09.Size = New System.Drawing.Size(43, 20)
        Me.qtxtCont09.TabIndex = 47
        Me.qtxtCont09.TabStop = False
        Me.qtxtCont09.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'qtxtCont10
        '
        Me.qtxtCont10.AllowNegativeNumbers = False
        Me.qtxtCont10.AssociateLabel = Nothing
        Me.qtxtCont10.AssociateLabelAutoSize = False
        Me.qtxtCont10.AssociateLabelHighlightOnFocus = False
        Me.qtxtCont10.AssociateLabelPadding = 0
        Me.qtxtCont10.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftOfTextBox
        Me.qtxtCont10.AssociateLabelText = Nothing
        Me.qtxtCont10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtCont10.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtCont10.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtCont10.ChangeBackColorOnFocus = True
        Me.qtxtCont10.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtCont10.Editable = False
        Me.qtxtCont10.EnforceLowerCase = False
        Me.qtxtCont10.EnforceNormalCase = False
        Me.qtxtCont10.EnforceUpperCase = False
        Me.qtxtCont10.HasAssociateLabel = False
        Me.qtxtCont10.Location = New System.Drawing.Point(273, 217)
        Me.qtxtCont10.MaxLength = 128
        Me.qtxtCont10.MoneyPrecision = 2
        Me.qtxtCont10.Name = "qtxtCont10"
        Me.qtxtCont10.ReadOnly = True
        Me.qtxtCont10.Size = New System.Drawing.Size(43, 20)
        Me.qtxtCont10.TabIndex = 48
        Me.qtxtCont10.TabStop = False
        Me.qtxtCont10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'qtxtCont11
        '
        Me.qtxtCont11.AllowNegativeNumbers = False
        Me.qtxtCont11.AssociateLabel = Nothing
        Me.qtxtCont11.AssociateLabelAutoSize = False
        Me.qtxtCont11.AssociateLabelHighlightOnFocus = False
        Me.qtxtCont11.AssociateLabelPadding = 0
        Me.qtxtCont11.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftOfTextBox
        Me.qtxtCont11.AssociateLabelText = Nothing
        Me.qtxtCont11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtCont11.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtCont11.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtCont11.ChangeBackColorOnFocus = True
        Me.qtxtCont11.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtCont11.Editable = False
        Me.qtxtCont11.EnforceLowerCase = False
        Me.qtxtCont11.EnforceNormalCase = False
        Me.qtxtCont11.EnforceUpperCase = False
        Me.qtxtCont11.HasAssociateLabel = False
        Me.qtxtCont11.Location = New System.Drawing.Point(273, 237)
        Me.qtxtCont11.MaxLength = 128
        Me.qtxtCont11.MoneyPrecision = 2
        Me.qtxtCont11.Name = "qtxtCont11"
        Me.qtxtCont11.ReadOnly = True
        Me.qtxtCont11.Size = New System.Drawing.Size(43, 20)
        Me.qtxtCont11.TabIndex = 49
        Me.qtxtCont11.TabStop = False
        Me.qtxtCont11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'qtxtCont12
        '
        Me.qtxtCont12.AllowNegativeNumbers = False
        Me.qtxtCont12.AssociateLabel = Nothing
        Me.qtxtCont12.AssociateLabelAutoSize = False
        Me.qtxtCont12.AssociateLabelHighlightOnFocus = False
        Me.qtxtCont12.AssociateLabelPadding = 0
        Me.qtxtCont12.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftOfTextBox
        Me.qtxtCont12.AssociateLabelText = Nothing
        Me.qtxtCont12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtCont12.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtCont12.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtCont12.ChangeBackColorOnFocus = True
        Me.qtxtCont12.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtCont12.Editable = False
        Me.qtxtCont12.EnforceLowerCase = False
        Me.qtxtCont12.EnforceNormalCase = False
        Me.qtxtCont12.EnforceUpperCase = False
        Me.qtxtCont12.HasAssociateLabel = False
        Me.qtxtCont12.Location = New System.Drawing.Point(273, 257)
        Me.qtxtCont12.MaxLength = 128
        Me.qtxtCont12.MoneyPrecision = 2
        Me.qtxtCont12.Name = "qtxtCont12"
        Me.qtxtCont12.ReadOnly = True
        Me.qtxtCont12.Size = New System.Drawing.Size(43, 20)
        Me.qtxtCont12.TabIndex = 50
        Me.qtxtCont12.TabStop = False
        Me.qtxtCont12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'qtxtCont13
        '
        Me.qtxtCont13.AllowNegativeNumbers = False
        Me.qtxtCont13.AssociateLabel = Nothing
        Me.qtxtCont13.AssociateLabelAutoSize = False
        Me.qtxtCont13.AssociateLabelHighlightOnFocus = False
        Me.qtxtCont13.AssociateLabelPadding = 0
        Me.qtxtCont13.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftOfTextBox
        Me.qtxtCont13.AssociateLabelText = Nothing
        Me.qtxtCont13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtCont13.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtCont13.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtCont13.ChangeBackColorOnFocus = True
        Me.qtxtCont13.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtCont13.Editable = False
        Me.qtxtCont13.EnforceLowerCase = False
        Me.qtxtCont13.EnforceNormalCase = False
        Me.qtxtCont13.EnforceUpperCase = False
        Me.qtxtCont13.HasAssociateLabel = False
        Me.qtxtCont13.Location = New System.Drawing.Point(273, 277)
        Me.qtxtCont13.MaxLength = 128
        Me.qtxtCont13.MoneyPrecision = 2
        Me.qtxtCont13.Name = "qtxtCont13"
        Me.qtxtCont13.ReadOnly = True
        Me.qtxtCont13.Size = New System.Drawing.Size(43, 20)
        Me.qtxtCont13.TabIndex = 51
        Me.qtxtCont13.TabStop = False
        Me.qtxtCont13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'qtxtCont14
        '
        Me.qtxtCont14.AllowNegativeNumbers = False
        Me.qtxtCont14.AssociateLabel = Nothing
        Me.qtxtCont14.AssociateLabelAutoSize = False
        Me.qtxtCont14.AssociateLabelHighlightOnFocus = False
        Me.qtxtCont14.AssociateLabelPadding = 0
        Me.qtxtCont14.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftOfTextBox
        Me.qtxtCont14.AssociateLabelText = Nothing
        Me.qtxtCont14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtCont14.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtCont14.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtCont14.ChangeBackColorOnFocus = True
        Me.qtxtCont14.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtCont14.Editable = False
        Me.qtxtCont14.EnforceLowerCase = False
        Me.qtxtCont14.EnforceNormalCase = False
        Me.qtxtCont14.EnforceUpperCase = False
        Me.qtxtCont14.HasAssociateLabel = False
        Me.qtxtCont14.Location = New System.Drawing.Point(273, 297)
        Me.qtxtCont14.MaxLength = 128
        Me.qtxtCont14.MoneyPrecision = 2
        Me.qtxtCont14.Name = "qtxtCont14"
        Me.qtxtCont14.ReadOnly = True
        Me.qtxtCont14.Size = New System.Drawing.Size(43, 20)
        Me.qtxtCont14.TabIndex = 52
        Me.qtxtCont14.TabStop = False
        Me.qtxtCont14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'qtxtCont15
        '
        Me.qtxtCont15.AllowNegativeNumbers = False
        Me.qtxtCont15.AssociateLabel = Nothing
        Me.qtxtCont15.AssociateLabelAutoSize = False
        Me.qtxtCont15.AssociateLabelHighlightOnFocus = False
        Me.qtxtCont15.AssociateLabelPadding = 0
        Me.qtxtCont15.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftOfTextBox
        Me.qtxtCont15.AssociateLabelText = Nothing
        Me.qtxtCont15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtCont15.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtCont15.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtCont15.ChangeBackColorOnFocus = True
        Me.qtxtCont15.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtCont15.Editable = False
        Me.qtxtCont15.EnforceLowerCase = False
        Me.qtxtCont15.EnforceNormalCase = False
        Me.qtxtCont15.EnforceUpperCase = False
        Me.qtxtCont15.HasAssociateLabel = False
        Me.qtxtCont15.Location = New System.Drawing.Point(273, 317)
        Me.qtxtCont15.MaxLength = 128
        Me.qtxtCont15.MoneyPrecision = 2
        Me.qtxtCont15.Name = "qtxtCont15"
        Me.qtxtCont15.ReadOnly = True
        Me.qtxtCont15.Size = New System.Drawing.Size(43, 20)
        Me.qtxtCont15.TabIndex = 53
        Me.qtxtCont15.TabStop = False
        Me.qtxtCont15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'qtxtCont16
        '
        Me.qtxtCont16.AllowNegativeNumbers = False
        Me.qtxtCont16.AssociateLabel = Nothing
        Me.qtxtCont16.AssociateLabelAutoSize = False
        Me.qtxtCont16.AssociateLabelHighlightOnFocus = False
        Me.qtxtCont16.AssociateLabelPadding = 0
        Me.qtxtCont16.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftOfTextBox
        Me.qtxtCont16.AssociateLabelText = Nothing
        Me.qtxtCont16.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtCont16.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtCont16.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtCont16.ChangeBackColorOnFocus = True
        Me.qtxtCont16.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtCont16.Editable = False
        Me.qtxtCont16.EnforceLowerCase = False
        Me.qtxtCont16.EnforceNormalCase = False
        Me.qtxtCont16.EnforceUpperCase = False
        Me.qtxtCont16.HasAssociateLabel = False
        Me.qtxtCont16.Location = New System.Drawing.Point(273, 337)
        Me.qtxtCont16.MaxLength = 128
        Me.qtxtCont16.MoneyPrecision = 2
        Me.qtxtCont16.Name = "qtxtCont16"
        Me.qtxtCont16.ReadOnly = True
        Me.qtxtCont16.Size = New System.Drawing.Size(43, 20)
        Me.qtxtCont16.TabIndex = 54
        Me.qtxtCont16.TabStop = False
        Me.qtxtCont16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'qtxtCont02
        '
        Me.qtxtCont02.AllowNegativeNumbers = False
        Me.qtxtCont02.AssociateLabel = Nothing
        Me.qtxtCont02.AssociateLabelAutoSize = False
        Me.qtxtCont02.AssociateLabelHighlightOnFocus = False
        Me.qtxtCont02.AssociateLabelPadding = 0
        Me.qtxtCont02.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftOfTextBox
        Me.qtxtCont02.AssociateLabelText = Nothing
        Me.qtxtCont02.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtCont02.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtCont02.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtCont02.ChangeBackColorOnFocus = True
        Me.qtxtCont02.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtCont02.Editable = False
        Me.qtxtCont02.EnforceLowerCase = False
        Me.qtxtCont02.EnforceNormalCase = False
        Me.qtxtCont02.EnforceUpperCase = False
        Me.qtxtCont02.HasAssociateLabel = False
        Me.qtxtCont02.Location = New System.Drawing.Point(273, 57)
        Me.qtxtCont02.MaxLength = 128
        Me.qtxtCont02.MoneyPrecision = 2
        Me.qtxtCont02.Name = "qtxtCont02"
        Me.qtxtCont02.ReadOnly = True
        Me.qtxtCont02.Size = New System.Drawing.Size(43, 20)
        Me.qtxtCont02.TabIndex = 40
        Me.qtxtCont02.TabStop = False
        Me.qtxtCont02.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'qtxtCont01
        '
        Me.qtxtCont01.AllowNegativeNumbers = False
        Me.qtxtCont01.AssociateLabel = Nothing
        Me.qtxtCont01.AssociateLabelAutoSize = False
        Me.qtxtCont01.AssociateLabelHighlightOnFocus = False
        Me.qtxtCont01.AssociateLabelPadding = 0
        Me.qtxtCont01.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftOfTextBox
        Me.qtxtCont01.AssociateLabelText = Nothing
        Me.qtxtCont01.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtCont01.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtCont01.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtCont01.ChangeBackColorOnFocus = True
        Me.qtxtCont01.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtCont01.Editable = False
        Me.qtxtCont01.EnforceLowerCase = False
        Me.qtxtCont01.EnforceNormalCase = False
        Me.qtxtCont01.EnforceUpperCase = False
        Me.qtxtCont01.HasAssociateLabel = False
        Me.qtxtCont01.Location = New System.Drawing.Point(273, 37)
        Me.qtxtCont01.MaxLength = 128
        Me.qtxtCont01.MoneyPrecision = 2
        Me.qtxtCont01.Name = "qtxtCont01"
        Me.qtxtCont01.ReadOnly = True
        Me.qtxtCont01.Size = New System.Drawing.Size(43, 20)
        Me.qtxtCont01.TabIndex = 39
        Me.qtxtCont01.TabStop = False
        Me.qtxtCont01.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'qtxtField03
        '
        Me.qtxtField03.AllowNegativeNumbers = False
        Me.qtxtField03.AssociateLabel = Nothing
        Me.qtxtField03.AssociateLabelAutoSize = False
        Me.qtxtField03.AssociateLabelHighlightOnFocus = False
        Me.qtxtField03.AssociateLabelPadding = 0
        Me.qtxtField03.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftOfTextBox
        Me.qtxtField03.AssociateLabelText = Nothing
        Me.qtxtField03.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtField03.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtField03.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtField03.ChangeBackColorOnFocus = True
        Me.qtxtField03.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtField03.Editable = False
        Me.qtxtField03.EnforceLowerCase = False
        Me.qtxtField03.EnforceNormalCase = False
        Me.qtxtField03.EnforceUpperCase = False
        Me.qtxtField03.HasAssociateLabel = False
        Me.qtxtField03.Location = New System.Drawing.Point(69, 77)
        Me.qtxtField03.MaxLength = 128
        Me.qtxtField03.MoneyPrecision = 2
        Me.qtxtField03.Name = "qtxtField03"
        Me.qtxtField03.ReadOnly = True
        Me.qtxtField03.Size = New System.Drawing.Size(181, 20)
        Me.qtxtField03.TabIndex = 25
        Me.qtxtField03.TabStop = False
        '
        'qtxtField04
        '
        Me.qtxtField04.AllowNegativeNumbers = False
        Me.qtxtField04.AssociateLabel = Nothing
        Me.qtxtField04.AssociateLabelAutoSize = False
        Me.qtxtField04.AssociateLabelHighlightOnFocus = False
        Me.qtxtField04.AssociateLabelPadding = 0
        Me.qtxtField04.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftOfTextBox
        Me.qtxtField04.AssociateLabelText = Nothing
        Me.qtxtField04.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtField04.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtField04.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtField04.ChangeBackColorOnFocus = True
        Me.qtxtField04.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtField04.Editable = False
        Me.qtxtField04.EnforceLowerCase = False
        Me.qtxtField04.EnforceNormalCase = False
        Me.qtxtField04.EnforceUpperCase = False
        Me.qtxtField04.HasAssociateLabel = False
        Me.qtxtField04.Location = New System.Drawing.Point(69, 97)
        Me.qtxtField04.MaxLength = 128
        Me.qtxtField04.MoneyPrecision = 2
        Me.qtxtField04.Name = "qtxtField04"
        Me.qtxtField04.ReadOnly = True
        Me.qtxtField04.Size = New System.Drawing.Size(181, 20)
        Me.qtxtField04.TabIndex = 26
        Me.qtxtField04.TabStop = False
        '
        'qtxtField05
        '
        Me.qtxtField05.AllowNegativeNumbers = False
        Me.qtxtField05.AssociateLabel = Nothing
        Me.qtxtField05.AssociateLabelAutoSize = False
        Me.qtxtField05.AssociateLabelHighlightOnFocus = False
        Me.qtxtField05.AssociateLabelPadding = 0
        Me.qtxtField05.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftOfTextBox
        Me.qtxtField05.AssociateLabelText = Nothing
        Me.qtxtField05.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtField05.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtField05.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtField05.ChangeBackColorOnFocus = True
        Me.qtxtField05.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtField05.Editable = False
        Me.qtxtField05.EnforceLowerCase = False
        Me.qtxtField05.EnforceNormalCase = False
        Me.qtxtField05.EnforceUpperCase = False
        Me.qtxtField05.HasAssociateLabel = False
        Me.qtxtField05.Location = New System.Drawing.Point(69, 117)
        Me.qtxtField05.MaxLength = 128
        Me.qtxtField05.MoneyPrecision = 2
        Me.qtxtField05.Name = "qtxtField05"
        Me.qtxtField05.ReadOnly = True
        Me.qtxtField05.Size = New System.Drawing.Size(181, 20)
        Me.qtxtField05.TabIndex = 27
        Me.qtxtField05.TabStop = False
        '
        'qtxtField06
        '
        Me.qtxtField06.AllowNegativeNumbers = False
        Me.qtxtField06.AssociateLabel = Nothing
        Me.qtxtField06.AssociateLabelAutoSize = False
        Me.qtxtField06.AssociateLabelHighlightOnFocus = False
        Me.qtxtField06.AssociateLabelPadding = 0
        Me.qtxtField06.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftOfTextBox
        Me.qtxtField06.AssociateLabelText = Nothing
        Me.qtxtField06.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtField06.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtField06.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtField06.ChangeBackColorOnFocus = True
        Me.qtxtField06.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtField06.Editable = False
        Me.qtxtField06.EnforceLowerCase = False
        Me.qtxtField06.EnforceNormalCase = False
        Me.qtxtField06.EnforceUpperCase = False
        Me.qtxtField06.HasAssociateLabel = False
        Me.qtxtField06.Location = New System.Drawing.Point(69, 137)
        Me.qtxtField06.MaxLength = 128
        Me.qtxtField06.MoneyPrecision = 2
        Me.qtxtField06.Name = "qtxtField06"
        Me.qtxtField06.ReadOnly = True
        Me.qtxtField06.Size = New System.Drawing.Size(181, 20)
        Me.qtxtField06.TabIndex = 28
        Me.qtxtField06.TabStop = False
        '
        'qtxtField07
        '
        Me.qtxtField07.AllowNegativeNumbers = False
        Me.qtxtField07.AssociateLabel = Nothing
        Me.qtxtField07.AssociateLabelAutoSize = False
        Me.qtxtField07.AssociateLabelHighlightOnFocus = False
        Me.qtxtField07.AssociateLabelPadding = 0
        Me.qtxtField07.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftOfTextBox
        Me.qtxtField07.AssociateLabelText = Nothing
        Me.qtxtField07.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtField07.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtField07.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtField07.ChangeBackColorOnFocus = True
        Me.qtxtField07.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtField07.Editable = False
        Me.qtxtField07.EnforceLowerCase = False
        Me.qtxtField07.EnforceNormalCase = False
        Me.qtxtField07.EnforceUpperCase = False
        Me.qtxtField07.HasAssociateLabel = False
        Me.qtxtField07.Location = New System.Drawing.Point(69, 157)
        Me.qtxtField07.MaxLength = 128
        Me.qtxtField07.MoneyPrecision = 2
        Me.qtxtField07.Name = "qtxtField07"
        Me.qtxtField07.ReadOnly = True
        Me.qtxtField07.Size = New System.Drawing.Size(181, 20)
        Me.qtxtField07.TabIndex = 29
        Me.qtxtField07.TabStop = False
        '
        'qtxtField08
        '
        Me.qtxtField08.AllowNegativeNumbers = False
        Me.qtxtField08.AssociateLabel = Nothing
        Me.qtxtField08.AssociateLabelAutoSize = False
        Me.qtxtField08.AssociateLabelHighlightOnFocus = False
        Me.qtxtField08.AssociateLabelPadding = 0
        Me.qtxtField08.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftOfTextBox
        Me.qtxtField08.AssociateLabelText = Nothing
        Me.qtxtField08.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtField08.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtField08.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtField08.ChangeBackColorOnFocus = True
        Me.qtxtField08.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtField08.Editable = False
        Me.qtxtField08.EnforceLowerCase = False
        Me.qtxtField08.EnforceNormalCase = False
        Me.qtxtField08.EnforceUpperCase = False
        Me.qtxtField08.HasAssociateLabel = False
        Me.qtxtField08.Location = New System.Drawing.Point(69, 177)
        Me.qtxtField08.MaxLength = 128
        Me.qtxtField08.MoneyPrecision = 2
        Me.qtxtField08.Name = "qtxtField08"
        Me.qtxtField08.ReadOnly = True
        Me.qtxtField08.Size = New System.Drawing.Size(181, 20)
        Me.qtxtField08.TabIndex = 30
        Me.qtxtField08.TabStop = False
        '
        'qtxtField09
        '
        Me.qtxtField09.AllowNegativeNumbers = False
        Me.qtxtField09.AssociateLabel = Nothing
        Me.qtxtField09.AssociateLabelAutoSize = False
        Me.qtxtField09.AssociateLabelHighlightOnFocus = False
        Me.qtxtField09.AssociateLabelPadding = 0
        Me.qtxtField09.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftOfTextBox
        Me.qtxtField09.AssociateLabelText = Nothing
        Me.qtxtField09.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtField09.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtField09.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtField09.ChangeBackColorOnFocus = True
        Me.qtxtField09.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtField09.Editable = False
        Me.qtxtField09.EnforceLowerCase = False
        Me.qtxtField09.EnforceNormalCase = False
        Me.qtxtField09.EnforceUpperCase = False
        Me.qtxtField09.HasAssociateLabel = False
        Me.qtxtField09.Location = New System.Drawing.Point(69, 197)
        Me.qtxtField09.MaxLength = 128
        Me.qtxtField09.MoneyPrecision = 2
        Me.qtxtField09.Name = "qtxtField09"
        Me.qtxtField09.ReadOnly = True
        Me.qtxtField09.Size = New System.Drawing.Size(181, 20)
        Me.qtxtField09.TabIndex = 31
        Me.qtxtField09.TabStop = False
        '
        'qtxtField10
        '
        Me.qtxtField10.AllowNegativeNumbers = False
        Me.qtxtField10.AssociateLabel = Nothing
        Me.qtxtField10.AssociateLabelAutoSize = False
        Me.qtxtField10.AssociateLabelHighlightOnFocus = False
        Me.qtxtField10.AssociateLabelPadding = 0
        Me.qtxtField10.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftOfTextBox
        Me.qtxtField10.AssociateLabelText = Nothing
        Me.qtxtField10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtField10.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtField10.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtField10.ChangeBackColorOnFocus = True
        Me.qtxtField10.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtField10.Editable = False
        Me.qtxtField10.EnforceLowerCase = False
        Me.qtxtField10.EnforceNormalCase = False
        Me.qtxtField10.EnforceUpperCase = False
        Me.qtxtField10.HasAssociateLabel = False
        Me.qtxtField10.Location = New System.Drawing.Point(69, 217)
        Me.qtxtField10.MaxLength = 128
        Me.qtxtField10.MoneyPrecision = 2
        Me.qtxtField10.Name = "qtxtField10"
        Me.qtxtField10.ReadOnly = True
        Me.qtxtField10.Size = New System.Drawing.Size(181, 20)
        Me.qtxtField10.TabIndex = 32
        Me.qtxtField10.TabStop = False
        '
        'qtxtField11
        '
        Me.qtxtField11.AllowNegativeNumbers = False
        Me.qtxtField11.AssociateLabel = Nothing
        Me.qtxtField11.AssociateLabelAutoSize = False
        Me.qtxtField11.AssociateLabelHighlightOnFocus = False
        Me.qtxtField11.AssociateLabelPadding = 0
        Me.qtxtField11.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftOfTextBox
        Me.qtxtField11.AssociateLabelText = Nothing
        Me.qtxtField11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtField11.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtField11.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtField11.ChangeBackColorOnFocus = True
        Me.qtxtField11.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtField11.Editable = False
        Me.qtxtField11.EnforceLowerCase = False
        Me.qtxtField11.EnforceNormalCase = False
        Me.qtxtField11.EnforceUpperCase = False
        Me.qtxtField11.HasAssociateLabel = False
        Me.qtxtField11.Location = New System.Drawing.Point(69, 237)
        Me.qtxtField11.MaxLength = 128
        Me.qtxtField11.MoneyPrecision = 2
        Me.qtxtField11.Name = "qtxtField11"
        Me.qtxtField11.ReadOnly = True
        Me.qtxtField11.Size = New System.Drawing.Size(181, 20)
        Me.qtxtField11.TabIndex = 33
        Me.qtxtField11.TabStop = False
        '
        'qtxtField12
        '
        Me.qtxtField12.AllowNegativeNumbers = False
        Me.qtxtField12.AssociateLabel = Nothing
        Me.qtxtField12.AssociateLabelAutoSize = False
        Me.qtxtField12.AssociateLabelHighlightOnFocus = False
        Me.qtxtField12.AssociateLabelPadding = 0
        Me.qtxtField12.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftOfTextBox
        Me.qtxtField12.AssociateLabelText = Nothing
        Me.qtxtField12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtField12.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtField12.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtField12.ChangeBackColorOnFocus = True
        Me.qtxtField12.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtField12.Editable = False
        Me.qtxtField12.EnforceLowerCase = False
        Me.qtxtField12.EnforceNormalCase = False
        Me.qtxtField12.EnforceUpperCase = False
        Me.qtxtField12.HasAssociateLabel = False
        Me.qtxtField12.Location = New System.Drawing.Point(69, 257)
        Me.qtxtField12.MaxLength = 128
        Me.qtxtField12.MoneyPrecision = 2
        Me.qtxtField12.Name = "qtxtField12"
        Me.qtxtField12.ReadOnly = True
        Me.qtxtField12.Size = New System.Drawing.Size(181, 20)
        Me.qtxtField12.TabIndex = 34
        Me.qtxtField12.TabStop = False
        '
        'qtxtField13
        '
        Me.qtxtField13.AllowNegativeNumbers = False
        Me.qtxtField13.AssociateLabel = Nothing
        Me.qtxtField13.AssociateLabelAutoSize = False
        Me.qtxtField13.AssociateLabelHighlightOnFocus = False
        Me.qtxtField13.AssociateLabelPadding = 0
        Me.qtxtField13.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftOfTextBox
        Me.qtxtField13.AssociateLabelText = Nothing
        Me.qtxtField13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtField13.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtField13.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtField13.ChangeBackColorOnFocus = True
        Me.qtxtField13.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtField13.Editable = False
        Me.qtxtField13.EnforceLowerCase = False
        Me.qtxtField13.EnforceNormalCase = False
        Me.qtxtField13.EnforceUpperCase = False
        Me.qtxtField13.HasAssociateLabel = False
        Me.qtxtField13.Location = New System.Drawing.Point(69, 277)
        Me.qtxtField13.MaxLength = 128
        Me.qtxtField13.MoneyPrecision = 2
        Me.qtxtField13.Name = "qtxtField13"
        Me.qtxtField13.ReadOnly = True
        Me.qtxtField13.Size = New System.Drawing.Size(181, 20)
        Me.qtxtField13.TabIndex = 35
        Me.qtxtField13.TabStop = False
        '
        'qtxtField14
        '
        Me.qtxtField14.AllowNegativeNumbers = False
        Me.qtxtField14.AssociateLabel = Nothing
        Me.qtxtField14.AssociateLabelAutoSize = False
        Me.qtxtField14.AssociateLabelHighlightOnFocus = False
        Me.qtxtField14.AssociateLabelPadding = 0
        Me.qtxtField14.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftOfTextBox
        Me.qtxtField14.AssociateLabelText = Nothing
        Me.qtxtField14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtField14.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtField14.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtField14.ChangeBackColorOnFocus = True
        Me.qtxtField14.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtField14.Editable = False
        Me.qtxtField14.EnforceLowerCase = False
        Me.qtxtField14.EnforceNormalCase = False
        Me.qtxtField14.EnforceUpperCase = False
        Me.qtxtField14.HasAssociateLabel = False
        Me.qtxtField14.Location = New System.Drawing.Point(69, 297)
        Me.qtxtField14.MaxLength = 128
        Me.qtxtField14.MoneyPrecision = 2
        Me.qtxtField14.Name = "qtxtField14"
        Me.qtxtField14.ReadOnly = True
        Me.qtxtField14.Size = New System.Drawing.Size(181, 20)
        Me.qtxtField14.TabIndex = 36
        Me.qtxtField14.TabStop = False
        '
        'qtxtField15
        '
        Me.qtxtField15.AllowNegativeNumbers = False
        Me.qtxtField15.AssociateLabel = Nothing
        Me.qtxtField15.AssociateLabelAutoSize = False
        Me.qtxtField15.AssociateLabelHighlightOnFocus = False
        Me.qtxtField15.AssociateLabelPadding = 0
        Me.qtxtField15.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftOfTextBox
        Me.qtxtField15.AssociateLabelText = Nothing
        Me.qtxtField15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtField15.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtField15.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtField15.ChangeBackColorOnFocus = True
        Me.qtxtField15.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtField15.Editable = False
        Me.qtxtField15.EnforceLowerCase = False
        Me.qtxtField15.EnforceNormalCase = False
        Me.qtxtField15.EnforceUpperCase = False
        Me.qtxtField15.HasAssociateLabel = False
        Me.qtxtField15.Location = New System.Drawing.Point(69, 317)
        Me.qtxtField15.MaxLength = 128
        Me.qtxtField15.MoneyPrecision = 2
        Me.qtxtField15.Name = "qtxtField15"
        Me.qtxtField15.ReadOnly = True
        Me.qtxtField15.Size = New System.Drawing.Size(181, 20)
        Me.qtxtField15.TabIndex = 37
        Me.qtxtField15.TabStop = False
        '
        'qtxtField16
        '
        Me.qtxtField16.AllowNegativeNumbers = False
        Me.qtxtField16.AssociateLabel = Nothing
        Me.qtxtField16.AssociateLabelAutoSize = False
        Me.qtxtField16.AssociateLabelHighlightOnFocus = False
        Me.qtxtField16.AssociateLabelPadding = 0
        Me.qtxtField16.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftOfTextBox
        Me.qtxtField16.AssociateLabelText = Nothing
        Me.qtxtField16.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtField16.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtField16.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtField16.ChangeBackColorOnFocus = True
        Me.qtxtField16.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtField16.Editable = False
        Me.qtxtField16.EnforceLowerCase = False
        Me.qtxtField16.EnforceNormalCase = False
        Me.qtxtField16.EnforceUpperCase = False
        Me.qtxtField16.HasAssociateLabel = False
        Me.qtxtField16.Location = New System.Drawing.Point(69, 337)
        Me.qtxtField16.MaxLength = 128
        Me.qtxtField16.MoneyPrecision = 2
        Me.qtxtField16.Name = "qtxtField16"
        Me.qtxtField16.ReadOnly = True
        Me.qtxtField16.Size = New System.Drawing.Size(181, 20)
        Me.qtxtField16.TabIndex = 38
        Me.qtxtField16.TabStop = False
        '
        'qtxtField02
        '
        Me.qtxtField02.AllowNegativeNumbers = False
        Me.qtxtField02.AssociateLabel = Nothing
        Me.qtxtField02.AssociateLabelAutoSize = False
        Me.qtxtField02.AssociateLabelHighlightOnFocus = False
        Me.qtxtField02.AssociateLabelPadding = 0
        Me.qtxtField02.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftOfTextBox
        Me.qtxtField02.AssociateLabelText = Nothing
        Me.qtxtField02.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtField02.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtField02.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtField02.ChangeBackColorOnFocus = True
        Me.qtxtField02.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtField02.Editable = False
        Me.qtxtField02.EnforceLowerCase = False
        Me.qtxtField02.EnforceNormalCase = False
        Me.qtxtField02.EnforceUpperCase = False
        Me.qtxtField02.HasAssociateLabel = False
        Me.qtxtField02.Location = New System.Drawing.Point(69, 57)
        Me.qtxtField02.MaxLength = 128
        Me.qtxtField02.MoneyPrecision = 2
        Me.qtxtField02.Name = "qtxtField02"
        Me.qtxtField02.ReadOnly = True
        Me.qtxtField02.Size = New System.Drawing.Size(181, 20)
        Me.qtxtField02.TabIndex = 24
        Me.qtxtField02.TabStop = False
        '
        'qtxtField01
        '
        Me.qtxtField01.AllowNegativeNumbers = False
        Me.qtxtField01.AssociateLabel = Nothing
        Me.qtxtField01.AssociateLabelAutoSize = False
        Me.qtxtField01.AssociateLabelHighlightOnFocus = False
        Me.qtxtField01.AssociateLabelPadding = 0
        Me.qtxtField01.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftOfTextBox
        Me.qtxtField01.AssociateLabelText = Nothing
        Me.qtxtField01.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtField01.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtField01.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtField01.ChangeBackColorOnFocus = True
        Me.qtxtField01.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtField01.Editable = False
        Me.qtxtField01.EnforceLowerCase = False
        Me.qtxtField01.EnforceNormalCase = False
        Me.qtxtField01.EnforceUpperCase = False
        Me.qtxtField01.HasAssociateLabel = False
        Me.qtxtField01.Location = New System.Drawing.Point(69, 37)
        Me.qtxtField01.MaxLength = 128
        Me.qtxtField01.MoneyPrecision = 2
        Me.qtxtField01.Name = "qtxtField01"
        Me.qtxtField01.ReadOnly = True
        Me.qtxtField01.Size = New System.Drawing.Size(181, 20)
        Me.qtxtField01.TabIndex = 23
        Me.qtxtField01.TabStop = False
        '
        'lblInclude
        '
        Me.lblInclude.AutoSize = True
        Me.lblInclude.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInclude.Location = New System.Drawing.Point(26, 16)
        Me.lblInclude.Name = "lblInclude"
        Me.lblInclude.Size = New System.Drawing.Size(42, 13)
        Me.lblInclude.TabIndex = 16
        Me.lblInclude.Text = "Include"
        '
        'chkIncl16
        '
        Me.chkIncl16.AutoSize = True
        Me.chkIncl16.Checked = True
        Me.chkIncl16.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkIncl16.Location = New System.Drawing.Point(39, 340)
        Me.chkIncl16.Name = "chkIncl16"
        Me.chkIncl16.Size = New System.Drawing.Size(15, 14)
        Me.chkIncl16.TabIndex = 32
        Me.chkIncl16.UseVisualStyleBackColor = True
        '
        'chkIncl15
        '
        Me.chkIncl15.AutoSize = True
        Me.chkIncl15.Checked = True
        Me.chkIncl15.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkIncl15.Location = New System.Drawing.Point(39, 320)
        Me.chkIncl15.Name = "chkIncl15"
        Me.chkIncl15.Size = New System.Drawing.Size(15, 14)
        Me.chkIncl15.TabIndex = 30
        Me.chkIncl15.UseVisualStyleBackColor = True
        '
        'chkIncl14
        '
        Me.chkIncl14.AutoSize = True
        Me.chkIncl14.Checked = True
        Me.chkIncl14.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkIncl14.Location = New System.Drawing.Point(39, 300)
        Me.chkIncl14.Name = "chkIncl14"
        Me.chkIncl14.Size = New System.Drawing.Size(15, 14)
        Me.chkIncl14.TabIndex = 28
        Me.chkIncl14.UseVisualStyleBackColor = True
        '
        'chkIncl13
        '
        Me.chkIncl13.AutoSize = True
        Me.chkIncl13.Checked = True
        Me.chkIncl13.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkIncl13.Location = New System.Drawing.Point(39, 280)
        Me.chkIncl13.Name = "chkIncl13"
        Me.chkIncl13.Size = New System.Drawing.Size(15, 14)
        Me.chkIncl13.TabIndex = 26
        Me.chkIncl13.UseVisualStyleBackColor = True
        '
        'chkIncl12
        '
        Me.chkIncl12.AutoSize = True
        Me.chkIncl12.Checked = True
        Me.chkIncl12.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkIncl12.Location = New System.Drawing.Point(39, 260)
        Me.chkIncl12.Name = "chkIncl12"
        Me.chkIncl12.Size = New System.Drawing.Size(15, 14)
        Me.chkIncl12.TabIndex = 24
        Me.chkIncl12.UseVisualStyleBackColor = True
        '
        'chkIncl11
        '
        Me.chkIncl11.AutoSize = True
        Me.chkIncl11.Checked = True
        Me.chkIncl11.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkIncl11.Location = New System.Drawing.Point(39, 240)
        Me.chkIncl11.Name = "chkIncl11"
        Me.chkIncl11.Size = New System.Drawing.Size(15, 14)
        Me.chkIncl11.TabIndex = 22
        Me.chkIncl11.UseVisualStyleBackColor = True
        '
        'chkIncl10
        '
        Me.chkIncl10.AutoSize = True
        Me.chkIncl10.Checked = True
        Me.chkIncl10.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkIncl10.Location = New System.Drawing.Point(39, 220)
        Me.chkIncl10.Name = "chkIncl10"
        Me.chkIncl10.Size = New System.Drawing.Size(15, 14)
        Me.chkIncl10.TabIndex = 20
        Me.chkIncl10.UseVisualStyleBackColor = True
        '
        'chkIncl09
        '
        Me.chkIncl09.AutoSize = True
        Me.chkIncl09.Checked = True
        Me.chkIncl09.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkIncl09.Location = New System.Drawing.Point(39, 200)
        Me.chkIncl09.Name = "chkIncl09"
        Me.chkIncl09.Size = New System.Drawing.Size(15, 14)
        Me.chkIncl09.TabIndex = 18
        Me.chkIncl09.UseVisualStyleBackColor = True
        '
        'chkIncl08
        '
        Me.chkIncl08.AutoSize = True
        Me.chkIncl08.Checked = True
        Me.chkIncl08.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkIncl08.Location = New System.Drawing.Point(39, 180)
        Me.chkIncl08.Name = "chkIncl08"
        Me.chkIncl08.Size = New System.Drawing.Size(15, 14)
        Me.chkIncl08.TabIndex = 16
        Me.chkIncl08.UseVisualStyleBackColor = True
        '
        'chkIncl07
        '
        Me.chkIncl07.AutoSize = True
        Me.chkIncl07.Checked = True
        Me.chkIncl07.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkIncl07.Location = New System.Drawing.Point(39, 160)
        Me.chkIncl07.Name = "chkIncl07"
        Me.chkIncl07.Size = New System.Drawing.Size(15, 14)
        Me.chkIncl07.TabIndex = 14
        Me.chkIncl07.UseVisualStyleBackColor = True
        '
        'chkIncl06
        '
        Me.chkIncl06.AutoSize = True
        Me.chkIncl06.Checked = True
        Me.chkIncl06.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkIncl06.Location = New System.Drawing.Point(39, 140)
        Me.chkIncl06.Name = "chkIncl06"
        Me.chkIncl06.Size = New System.Drawing.Size(15, 14)
        Me.chkIncl06.TabIndex = 12
        Me.chkIncl06.UseVisualStyleBackColor = True
        '
        'chkIncl05
        '
        Me.chkIncl05.AutoSize = True
        Me.chkIncl05.Checked = True
        Me.chkIncl05.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkIncl05.Location = New System.Drawing.Point(39, 120)
        Me.chkIncl05.Name = "chkIncl05"
        Me.chkIncl05.Size = New System.Drawing.Size(15, 14)
        Me.chkIncl05.TabIndex = 10
        Me.chkIncl05.UseVisualStyleBackColor = True
        '
        'chkIncl04
        '
        Me.chkIncl04.AutoSize = True
        Me.chkIncl04.Checked = True
        Me.chkIncl04.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkIncl04.Location = New System.Drawing.Point(39, 100)
        Me.chkIncl04.Name = "chkIncl04"
        Me.chkIncl04.Size = New System.Drawing.Size(15, 14)
        Me.chkIncl04.TabIndex = 8
        Me.chkIncl04.UseVisualStyleBackColor = True
        '
        'chkIncl03
        '
        Me.chkIncl03.AutoSize = True
        Me.chkIncl03.Checked = True
        Me.chkIncl03.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkIncl03.Location = New System.Drawing.Point(39, 80)
        Me.chkIncl03.Name = "chkIncl03"
        Me.chkIncl03.Size = New System.Drawing.Size(15, 14)
        Me.chkIncl03.TabIndex = 6
        Me.chkIncl03.UseVisualStyleBackColor = True
        '
        'chkIncl02
        '
        Me.chkIncl02.AutoSize = True
        Me.chkIncl02.Checked = True
        Me.chkIncl02.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkIncl02.Location = New System.Drawing.Point(39, 60)
        Me.chkIncl02.Name = "chkIncl02"
        Me.chkIncl02.Size = New System.Drawing.Size(15, 14)
        Me.chkIncl02.TabIndex = 4
        Me.chkIncl02.UseVisualStyleBackColor = True
        '
        'chkIncl01
        '
        Me.chkIncl01.AutoSize = True
        Me.chkIncl01.Checked = True
        Me.chkIncl01.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkIncl01.Location = New System.Drawing.Point(39, 40)
        Me.chkIncl01.Name = "chkIncl01"
        Me.chkIncl01.Size = New System.Drawing.Size(15, 14)
        Me.chkIncl01.TabIndex = 2
        Me.chkIncl01.UseVisualStyleBackColor = True
        '
        'qtxtReportTitle
        '
        Me.qtxtReportTitle.AllowNegativeNumbers = False
        Me.qtxtReportTitle.AssociateLabel = Nothing
        Me.qtxtReportTitle.AssociateLabelAutoSize = False
        Me.qtxtReportTitle.AssociateLabelHighlightOnFocus = False
        Me.qtxtReportTitle.AssociateLabelPadding = 0
        Me.qtxtReportTitle.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftOfTextBox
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
        Me.qtxtReportTitle.Location = New System.Drawing.Point(332, 15)
        Me.qtxtReportTitle.MaxLength = 30
        Me.qtxtReportTitle.MoneyPrecision = 2
        Me.qtxtReportTitle.Name = "qtxtReportTitle"
        Me.qtxtReportTitle.Size = New System.Drawing.Size(207, 20)
        Me.qtxtReportTitle.TabIndex = 1
        '
        'lblReportTitle
        '
        Me.lblReportTitle.Location = New System.Drawing.Point(249, 15)
        Me.lblReportTitle.Name = "lblReportTitle"
        Me.lblReportTitle.Size = New System.Drawing.Size(77, 17)
        Me.lblReportTitle.TabIndex = 70
        Me.lblReportTitle.Text = "Report Title: "
        Me.lblReportTitle.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ucFD0110
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.grpMain)
        Me.Controls.Add(Me.lblTitle)
        Me.Name = "ucFD0110"
        Me.Size = New System.Drawing.Size(835, 488)
        Me.grpMain.ResumeLayout(False)
        Me.grpMain.PerformLayout()
        Me.grpFields.ResumeLayout(False)
        Me.grpFields.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents grpMain As System.Windows.Forms.GroupBox
    Friend WithEvents grpFields As System.Windows.Forms.GroupBox
    Friend WithEvents chkIncl16 As System.Windows.Forms.CheckBox
    Friend WithEvents chkIncl15 As System.Windows.Forms.CheckBox
    Friend WithEvents chkIncl14 As System.Windows.Forms.CheckBox
    Friend WithEvents chkIncl13 As System.Windows.Forms.CheckBox
    Friend WithEvents chkIncl12 As System.Windows.Forms.CheckBox
    Friend WithEvents chkIncl11 As System.Windows.Forms.CheckBox
    Friend WithEvents chkIncl10 As System.Windows.Forms.CheckBox
    Friend WithEvents chkIncl09 As System.Windows.Forms.CheckBox
    Friend WithEvents chkIncl08 As System.Windows.Forms.CheckBox
    Friend WithEvents chkIncl07 As System.Windows.Forms.CheckBox
    Friend WithEvents chkIncl06 As System.Windows.Forms.CheckBox
    Friend WithEvents chkIncl05 As System.Windows.Forms.CheckBox
    Friend WithEvents chkIncl04 As System.Windows.Forms.CheckBox
    Friend WithEvents chkIncl03 As System.Windows.Forms.CheckBox
    Friend WithEvents chkIncl02 As System.Windows.Forms.CheckBox
    Friend WithEvents chkIncl01 As System.Windows.Forms.CheckBox
    Friend WithEvents qtxtReportTitle As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents lblReportTitle As System.Windows.Forms.Label
    Friend WithEvents lblInclude As System.Windows.Forms.Label
    Friend WithEvents qtxtField03 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtField04 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtField05 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtField06 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtField07 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtField08 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtField09 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtField10 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtField11 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtField12 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtField13 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtField14 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtField15 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtField16 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtField02 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtField01 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents lblSourceYear As System.Windows.Forms.Label
    Friend WithEvents lblFYControlled As System.Windows.Forms.Label
    Friend WithEvents lblFieldName As System.Windows.Forms.Label
    Friend WithEvents qtxtYear03 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtYear04 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtYear05 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtYear06 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtYear07 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtYear08 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtYear09 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtYear10 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtYear11 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtYear12 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtYear13 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtYear14 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtYear15 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtYear16 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtYear02 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtYear01 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtCont03 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtCont04 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtCont05 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtCont06 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtCont07 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtCont08 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtCont09 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtCont10 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtCont11 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtCont12 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtCont13 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtCont14 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtCont15 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtCont16 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtCont02 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtCont01 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qbtnCheckAll As System.Windows.Forms.Button
    Friend WithEvents qbtnUncheckAll As System.Windows.Forms.Button
End Class
