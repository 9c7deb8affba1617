<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucGeneric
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
        Me.lblData10 = New System.Windows.Forms.Label()
        Me.qtbData10 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.lblData09 = New System.Windows.Forms.Label()
        Me.qtbData09 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.lblData08 = New System.Windows.Forms.Label()
        Me.qtbData08 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.lblData07 = New System.Windows.Forms.Label()
        Me.qtbData07 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.lblData06 = New System.Windows.Forms.Label()
        Me.qtbData06 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.lblData05 = New System.Windows.Forms.Label()
        Me.qtbData05 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.lblData04 = New System.Windows.Forms.Label()
        Me.qtbData04 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.lblData03 = New System.Windows.Forms.Label()
        Me.qtbData03 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.lblData02 = New System.Windows.Forms.Label()
        Me.qtbData02 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.lblDataHeader1 = New System.Windows.Forms.Label()
        Me.lblDataHeader2 = New System.Windows.Forms.Label()
        Me.lblData01 = New System.Windows.Forms.Label()
        Me.qtbData01 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.lblReptName = New System.Windows.Forms.Label()
        Me.qtxtReportName = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.grpGroupBox.SuspendLayout
        Me.SuspendLayout
        '
        'grpGroupBox
        '
        Me.grpGroupBox.Controls.Add(Me.lblData10)
        Me.grpGroupBox.Controls.Add(Me.qtbData10)
        Me.grpGroupBox.Controls.Add(Me.lblData09)
        Me.grpGroupBox.Controls.Add(Me.qtbData09)
        Me.grpGroupBox.Controls.Add(Me.lblData08)
        Me.grpGroupBox.Controls.Add(Me.qtbData08)
        Me.grpGroupBox.Controls.Add(Me.lblData07)
        Me.grpGroupBox.Controls.Add(Me.qtbData07)
        Me.grpGroupBox.Controls.Add(Me.lblData06)
        Me.grpGroupBox.Controls.Add(Me.qtbData06)
        Me.grpGroupBox.Controls.Add(Me.lblData05)
        Me.grpGroupBox.Controls.Add(Me.qtbData05)
        Me.grpGroupBox.Controls.Add(Me.lblData04)
        Me.grpGroupBox.Controls.Add(Me.qtbData04)
        Me.grpGroupBox.Controls.Add(Me.lblData03)
        Me.grpGroupBox.Controls.Add(Me.qtbData03)
        Me.grpGroupBox.Controls.Add(Me.lblData02)
        Me.grpGroupBox.Controls.Add(Me.qtbData02)
        Me.grpGroupBox.Controls.Add(Me.lblDataHeader1)
        Me.grpGroupBox.Controls.Add(Me.lblDataHeader2)
        Me.grpGroupBox.Controls.Add(Me.lblData01)
        Me.grpGroupBox.Controls.Add(Me.qtbData01)
        Me.grpGroupBox.Controls.Add(Me.lblReptName)
        Me.grpGroupBox.Controls.Add(Me.qtxtReportName)
        Me.grpGroupBox.Location = New System.Drawing.Point(14, 14)
        Me.grpGroupBox.Name = "grpGroupBox"
        Me.grpGroupBox.Size = New System.Drawing.Size(528, 371)
        Me.grpGroupBox.TabIndex = 2
        Me.grpGroupBox.TabStop = false
        '
        'lblData10
        '
        Me.lblData10.AutoSize = true
        Me.lblData10.Font = New System.Drawing.Font("Courier New", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblData10.Location = New System.Drawing.Point(16, 328)
        Me.lblData10.Name = "lblData10"
        Me.lblData10.Size = New System.Drawing.Size(112, 15)
        Me.lblData10.TabIndex = 84
        Me.lblData10.Text = "Data 451 - 500:"
        Me.lblData10.Visible = false
        '
        'qtbData10
        '
        Me.qtbData10.AllowNegativeNumbers = false
        Me.qtbData10.AssociateLabel = Nothing
        Me.qtbData10.AssociateLabelAutoSize = false
        Me.qtbData10.AssociateLabelHighlightOnFocus = false
        Me.qtbData10.AssociateLabelPadding = 0
        Me.qtbData10.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.qtbData10.AssociateLabelText = Nothing
        Me.qtbData10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.qtbData10.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240,Byte),Integer), CType(CType(248,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.qtbData10.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(250,Byte),Integer), CType(CType(205,Byte),Integer))
        Me.qtbData10.ChangeBackColorOnFocus = true
        Me.qtbData10.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Normal
        Me.qtbData10.Editable = true
        Me.qtbData10.EnforceLowerCase = false
        Me.qtbData10.EnforceNormalCase = false
        Me.qtbData10.EnforceUpperCase = false
        Me.qtbData10.Font = New System.Drawing.Font("Courier New", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.qtbData10.HasAssociateLabel = false
        Me.qtbData10.Location = New System.Drawing.Point(133, 325)
        Me.qtbData10.MaxLength = 50
        Me.qtbData10.MoneyPrecision = 2
        Me.qtbData10.Name = "qtbData10"
        Me.qtbData10.Size = New System.Drawing.Size(367, 21)
        Me.qtbData10.TabIndex = 83
        Me.qtbData10.Visible = false
        '
        'lblData09
        '
        Me.lblData09.AutoSize = true
        Me.lblData09.Font = New System.Drawing.Font("Courier New", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblData09.Location = New System.Drawing.Point(16, 301)
        Me.lblData09.Name = "lblData09"
        Me.lblData09.Size = New System.Drawing.Size(112, 15)
        Me.lblData09.TabIndex = 82
        Me.lblData09.Text = "Data 401 - 450:"
        Me.lblData09.Visible = false
        '
        'qtbData09
        '
        Me.qtbData09.AllowNegativeNumbers = false
        Me.qtbData09.AssociateLabel = Nothing
        Me.qtbData09.AssociateLabelAutoSize = false
        Me.qtbData09.AssociateLabelHighlightOnFocus = false
        Me.qtbData09.AssociateLabelPadding = 0
        Me.qtbData09.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.qtbData09.AssociateLabelText = Nothing
        Me.qtbData09.BackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.qtbData09.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240,Byte),Integer), CType(CType(248,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.qtbData09.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(250,Byte),Integer), CType(CType(205,Byte),Integer))
        Me.qtbData09.ChangeBackColorOnFocus = true
        Me.qtbData09.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Normal
        Me.qtbData09.Editable = true
        Me.qtbData09.EnforceLowerCase = false
        Me.qtbData09.EnforceNormalCase = false
        Me.qtbData09.EnforceUpperCase = false
        Me.qtbData09.Font = New System.Drawing.Font("Courier New", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.qtbData09.HasAssociateLabel = false
        Me.qtbData09.Location = New System.Drawing.Point(133, 298)
        Me.qtbData09.MaxLength = 50
        Me.qtbData09.MoneyPrecision = 2
        Me.qtbData09.Name = "qtbData09"
        Me.qtbData09.Size = New System.Drawing.Size(367, 21)
        Me.qtbData09.TabIndex = 81
        Me.qtbData09.Visible = false
        '
        'lblData08
        '
        Me.lblData08.AutoSize = true
        Me.lblData08.Font = New System.Drawing.Font("Courier New", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblData08.Location = New System.Drawing.Point(16, 274)
        Me.lblData08.Name = "lblData08"
        Me.lblData08.Size = New System.Drawing.Size(112, 15)
        Me.lblData08.TabIndex = 80
        Me.lblData08.Text = "Data 351 - 400:"
        Me.lblData08.Visible = false
        '
        'qtbData08
        '
        Me.qtbData08.AllowNegativeNumbers = false
        Me.qtbData08.AssociateLabel = Nothing
        Me.qtbData08.AssociateLabelAutoSize = false
        Me.qtbData08.AssociateLabelHighlightOnFocus = false
        Me.qtbData08.AssociateLabelPadding = 0
        Me.qtbData08.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.qtbData08.AssociateLabelText = Nothing
        Me.qtbData08.BackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.qtbData08.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240,Byte),Integer), CType(CType(248,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.qtbData08.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(250,Byte),Integer), CType(CType(205,Byte),Integer))
        Me.qtbData08.ChangeBackColorOnFocus = true
        Me.qtbData08.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Normal
        Me.qtbData08.Editable = true
        Me.qtbData08.EnforceLowerCase = false
        Me.qtbData08.EnforceNormalCase = false
        Me.qtbData08.EnforceUpperCase = false
        Me.qtbData08.Font = New System.Drawing.Font("Courier New", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.qtbData08.HasAssociateLabel = false
        Me.qtbData08.Location = New System.Drawing.Point(133, 271)
        Me.qtbData08.MaxLength = 50
        Me.qtbData08.MoneyPrecision = 2
        Me.qtbData08.Name = "qtbData08"
        Me.qtbData08.Size = New System.Drawing.Size(367, 21)
        Me.qtbData08.TabIndex = 79
        Me.qtbData08.Visible = false
        '
        'lblData07
        '
        Me.lblData07.AutoSize = true
        Me.lblData07.Font = New System.Drawing.Font("Courier New", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblData07.Location = New System.Drawing.Point(16, 247)
        Me.lblData07.Name = "lblData07"
        Me.lblData07.Size = New System.Drawing.Size(112, 15)
        Me.lblData07.TabIndex = 78
        Me.lblData07.Text = "Data 301 - 350:"
        Me.lblData07.Visible = false
        '
        'qtbData07
        '
        Me.qtbData07.AllowNegativeNumbers = false
        Me.qtbData07.AssociateLabel = Nothing
        Me.qtbData07.AssociateLabelAutoSize = false
        Me.qtbData07.AssociateLabelHighlightOnFocus = false
        Me.qtbData07.AssociateLabelPadding = 0
        Me.qtbData07.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.qtbData07.AssociateLabelText = Nothing
        Me.qtbData07.BackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.qtbData07.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240,Byte),Integer), CType(CType(248,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.qtbData07.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(250,Byte),Integer), CType(CType(205,Byte),Integer))
        Me.qtbData07.ChangeBackColorOnFocus = true
        Me.qtbData07.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Normal
        Me.qtbData07.Editable = true
        Me.qtbData07.EnforceLowerCase = false
        Me.qtbData07.EnforceNormalCase = false
        Me.qtbData07.EnforceUpperCase = false
        Me.qtbData07.Font = New System.Drawing.Font("Courier New", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.qtbData07.HasAssociateLabel = false
        Me.qtbData07.Location = New System.Drawing.Point(133, 244)
        Me.qtbData07.MaxLength = 50
        Me.qtbData07.MoneyPrecision = 2
        Me.qtbData07.Name = "qtbData07"
        Me.qtbData07.Size = New System.Drawing.Size(367, 21)
        Me.qtbData07.TabIndex = 77
        Me.qtbData07.Visible = false
        '
        'lblData06
        '
        Me.lblData06.AutoSize = true
        Me.lblData06.Font = New System.Drawing.Font("Courier New", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblData06.Location = New System.Drawing.Point(16, 220)
        Me.lblData06.Name = "lblData06"
        Me.lblData06.Size = New System.Drawing.Size(112, 15)
        Me.lblData06.TabIndex = 76
        Me.lblData06.Text = "Data 251 - 300:"
        Me.lblData06.Visible = false
        '
        'qtbData06
        '
        Me.qtbData06.AllowNegativeNumbers = false
        Me.qtbData06.AssociateLabel = Nothing
        Me.qtbData06.AssociateLabelAutoSize = false
        Me.qtbData06.AssociateLabelHighlightOnFocus = false
        Me.qtbData06.AssociateLabelPadding = 0
        Me.qtbData06.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.qtbData06.AssociateLabelText = Nothing
        Me.qtbData06.BackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.qtbData06.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240,Byte),Integer), CType(CType(248,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.qtbData06.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(250,Byte),Integer), CType(CType(205,Byte),Integer))
        Me.qtbData06.ChangeBackColorOnFocus = true
        Me.qtbData06.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Normal
        Me.qtbData06.Editable = true
        Me.qtbData06.EnforceLowerCase = false
        Me.qtbData06.EnforceNormalCase = false
        Me.qtbData06.EnforceUpperCase = false
        Me.qtbData06.Font = New System.Drawing.Font("Courier New", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.qtbData06.HasAssociateLabel = false
        Me.qtbData06.Location = New System.Drawing.Point(133, 217)
        Me.qtbData06.MaxLength = 50
        Me.qtbData06.MoneyPrecision = 2
        Me.qtbData06.Name = "qtbData06"
        Me.qtbData06.Size = New System.Drawing.Size(367, 21)
        Me.qtbData06.TabIndex = 75
        Me.qtbData06.Visible = false
        '
        'lblData05
        '
        Me.lblData05.AutoSize = true
        Me.lblData05.Font = New System.Drawing.Font("Courier New", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblData05.Location = New System.Drawing.Point(16, 193)
        Me.lblData05.Name = "lblData05"
        Me.lblData05.Size = New System.Drawing.Size(112, 15)
        Me.lblData05.TabIndex = 74
        Me.lblData05.Text = "Data 201 - 250:"
        Me.lblData05.Visible = false
        '
        'qtbData05
        '
        Me.qtbData05.AllowNegativeNumbers = false
        Me.qtbData05.AssociateLabel = Nothing
        Me.qtbData05.AssociateLabelAutoSize = false
        Me.qtbData05.AssociateLabelHighlightOnFocus = false
        Me.qtbData05.AssociateLabelPadding = 0
        Me.qtbData05.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.qtbData05.AssociateLabelText = Nothing
        Me.qtbData05.BackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.qtbData05.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240,Byte),Integer), CType(CType(248,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.qtbData05.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(250,Byte),Integer), CType(CType(205,Byte),Integer))
        Me.qtbData05.ChangeBackColorOnFocus = true
        Me.qtbData05.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Normal
        Me.qtbData05.Editable = true
        Me.qtbData05.EnforceLowerCase = false
        Me.qtbData05.EnforceNormalCase = false
        Me.qtbData05.EnforceUpperCase = false
        Me.qtbData05.Font = New System.Drawing.Font("Courier New", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.qtbData05.HasAssociateLabel = false
        Me.qtbData05.Location = New System.Drawing.Point(133, 190)
        Me.qtbData05.MaxLength = 50
        Me.qtbData05.MoneyPrecision = 2
        Me.qtbData05.Name = "qtbData05"
        Me.qtbData05.Size = New System.Drawing.Size(367, 21)
        Me.qtbData05.TabIndex = 73
        Me.qtbData05.Visible = false
        '
        'lblData04
        '
        Me.lblData04.AutoSize = true
        Me.lblData04.Font = New System.Drawing.Font("Courier New", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblData04.Location = New System.Drawing.Point(16, 166)
        Me.lblData04.Name = "lblData04"
        Me.lblData04.Size = New System.Drawing.Size(112, 15)
        Me.lblData04.TabIndex = 72
        Me.lblData04.Text = "Data 151 - 200:"
        Me.lblData04.Visible = false
        '
        'qtbData04
        '
        Me.qtbData04.AllowNegativeNumbers = false
        Me.qtbData04.AssociateLabel = Nothing
        Me.qtbData04.AssociateLabelAutoSize = false
        Me.qtbData04.AssociateLabelHighlightOnFocus = false
        Me.qtbData04.AssociateLabelPadding = 0
        Me.qtbData04.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.qtbData04.AssociateLabelText = Nothing
        Me.qtbData04.BackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.qtbData04.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240,Byte),Integer), CType(CType(248,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.qtbData04.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(250,Byte),Integer), CType(CType(205,Byte),Integer))
        Me.qtbData04.ChangeBackColorOnFocus = true
        Me.qtbData04.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Normal
        Me.qtbData04.Editable = true
        Me.qtbData04.EnforceLowerCase = false
        Me.qtbData04.EnforceNormalCase = false
        Me.qtbData04.EnforceUpperCase = false
        Me.qtbData04.Font = New System.Drawing.Font("Courier New", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.qtbData04.HasAssociateLabel = false
        Me.qtbData04.Location = New System.Drawing.Point(133, 163)
        Me.qtbData04.MaxLength = 50
        Me.qtbData04.MoneyPrecision = 2
        Me.qtbData04.Name = "qtbData04"
        Me.qtbData04.Size = New System.Drawing.Size(367, 21)
        Me.qtbData04.TabIndex = 71
        Me.qtbData04.Visible = false
        '
        'lblData03
        '
        Me.lblData03.AutoSize = true
        Me.lblData03.Font = New System.Drawing.Font("Courier New", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblData03.Location = New System.Drawing.Point(16, 139)
        Me.lblData03.Name = "lblData03"
        Me.lblData03.Size = New System.Drawing.Size(112, 15)
        Me.lblData03.TabIndex = 70
        Me.lblData03.Text = "Data 101 - 150:"
        Me.lblData03.Visible = false
        '
        'qtbData03
        '
        Me.qtbData03.AllowNegativeNumbers = false
        Me.qtbData03.AssociateLabel = Nothing
        Me.qtbData03.AssociateLabelAutoSize = false
        Me.qtbData03.AssociateLabelHighlightOnFocus = false
        Me.qtbData03.AssociateLabelPadding = 0
        Me.qtbData03.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.qtbData03.AssociateLabelText = Nothing
        Me.qtbData03.BackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.qtbData03.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240,Byte),Integer), CType(CType(248,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.qtbData03.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(250,Byte),Integer), CType(CType(205,Byte),Integer))
        Me.qtbData03.ChangeBackColorOnFocus = true
        Me.qtbData03.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Normal
        Me.qtbData03.Editable = true
        Me.qtbData03.EnforceLowerCase = false
        Me.qtbData03.EnforceNormalCase = false
        Me.qtbData03.EnforceUpperCase = false
        Me.qtbData03.Font = New System.Drawing.Font("Courier New", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.qtbData03.HasAssociateLabel = false
        Me.qtbData03.Location = New System.Drawing.Point(133, 136)
        Me.qtbData03.MaxLength = 50
        Me.qtbData03.MoneyPrecision = 2
        Me.qtbData03.Name = "qtbData03"
        Me.qtbData03.Size = New System.Drawing.Size(367, 21)
        Me.qtbData03.TabIndex = 69
        Me.qtbData03.Visible = false
        '
        'lblData02
        '
        Me.lblData02.AutoSize = true
        Me.lblData02.Font = New System.Drawing.Font("Courier New", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblData02.Location = New System.Drawing.Point(16, 112)
        Me.lblData02.Name = "lblData02"
        Me.lblData02.Size = New System.Drawing.Size(112, 15)
        Me.lblData02.TabIndex = 68
        Me.lblData02.Text = "Data 051 - 100:"
        Me.lblData02.Visible = false
        '
        'qtbData02
        '
        Me.qtbData02.AllowNegativeNumbers = false
        Me.qtbData02.AssociateLabel = Nothing
        Me.qtbData02.AssociateLabelAutoSize = false
        Me.qtbData02.AssociateLabelHighlightOnFocus = false
        Me.qtbData02.AssociateLabelPadding = 0
        Me.qtbData02.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.qtbData02.AssociateLabelText = Nothing
        Me.qtbData02.BackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.qtbData02.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240,Byte),Integer), CType(CType(248,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.qtbData02.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(250,Byte),Integer), CType(CType(205,Byte),Integer))
        Me.qtbData02.ChangeBackColorOnFocus = true
        Me.qtbData02.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Normal
        Me.qtbData02.Editable = true
        Me.qtbData02.EnforceLowerCase = false
        Me.qtbData02.EnforceNormalCase = false
        Me.qtbData02.EnforceUpperCase = false
        Me.qtbData02.Font = New System.Drawing.Font("Courier New", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.qtbData02.HasAssociateLabel = false
        Me.qtbData02.Location = New System.Drawing.Point(133, 109)
        Me.qtbData02.MaxLength = 50
        Me.qtbData02.MoneyPrecision = 2
        Me.qtbData02.Name = "qtbData02"
        Me.qtbData02.Size = New System.Drawing.Size(367, 21)
        Me.qtbData02.TabIndex = 67
        Me.qtbData02.Visible = false
        '
        'lblDataHeader1
        '
        Me.lblDataHeader1.AutoSize = true
        Me.lblDataHeader1.Font = New System.Drawing.Font("Courier New", 8.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblDataHeader1.Location = New System.Drawing.Point(133, 49)
        Me.lblDataHeader1.Name = "lblDataHeader1"
        Me.lblDataHeader1.Size = New System.Drawing.Size(357, 15)
        Me.lblDataHeader1.TabIndex = 66
        Me.lblDataHeader1.Text = "         1         2         3         4         5"
        Me.lblDataHeader1.Visible = false
        '
        'lblDataHeader2
        '
        Me.lblDataHeader2.AutoSize = true
        Me.lblDataHeader2.Font = New System.Drawing.Font("Courier New", 8.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblDataHeader2.Location = New System.Drawing.Point(133, 64)
        Me.lblDataHeader2.Name = "lblDataHeader2"
        Me.lblDataHeader2.Size = New System.Drawing.Size(357, 15)
        Me.lblDataHeader2.TabIndex = 65
        Me.lblDataHeader2.Text = "12345678901234567890123456789012345678901234567890"
        Me.lblDataHeader2.Visible = false
        '
        'lblData01
        '
        Me.lblData01.AutoSize = true
        Me.lblData01.Font = New System.Drawing.Font("Courier New", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblData01.Location = New System.Drawing.Point(16, 85)
        Me.lblData01.Name = "lblData01"
        Me.lblData01.Size = New System.Drawing.Size(112, 15)
        Me.lblData01.TabIndex = 64
        Me.lblData01.Text = "Data 001 - 050:"
        Me.lblData01.Visible = false
        '
        'qtbData01
        '
        Me.qtbData01.AllowNegativeNumbers = false
        Me.qtbData01.AssociateLabel = Nothing
        Me.qtbData01.AssociateLabelAutoSize = false
        Me.qtbData01.AssociateLabelHighlightOnFocus = false
        Me.qtbData01.AssociateLabelPadding = 0
        Me.qtbData01.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.qtbData01.AssociateLabelText = Nothing
        Me.qtbData01.BackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.qtbData01.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240,Byte),Integer), CType(CType(248,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.qtbData01.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(250,Byte),Integer), CType(CType(205,Byte),Integer))
        Me.qtbData01.ChangeBackColorOnFocus = true
        Me.qtbData01.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Normal
        Me.qtbData01.Editable = true
        Me.qtbData01.EnforceLowerCase = false
        Me.qtbData01.EnforceNormalCase = false
        Me.qtbData01.EnforceUpperCase = false
        Me.qtbData01.Font = New System.Drawing.Font("Courier New", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.qtbData01.HasAssociateLabel = false
        Me.qtbData01.Location = New System.Drawing.Point(133, 82)
        Me.qtbData01.MaxLength = 50
        Me.qtbData01.MoneyPrecision = 2
        Me.qtbData01.Name = "qtbData01"
        Me.qtbData01.Size = New System.Drawing.Size(367, 21)
        Me.qtbData01.TabIndex = 63
        Me.qtbData01.Visible = false
        '
        'lblReptName
        '
        Me.lblReptName.AutoSize = true
        Me.lblReptName.Location = New System.Drawing.Point(59, 22)
        Me.lblReptName.Name = "lblReptName"
        Me.lblReptName.Size = New System.Drawing.Size(68, 13)
        Me.lblReptName.TabIndex = 62
        Me.lblReptName.Text = "Report Title :"
        '
        'qtxtReportName
        '
        Me.qtxtReportName.AllowNegativeNumbers = false
        Me.qtxtReportName.AssociateLabel = Nothing
        Me.qtxtReportName.AssociateLabelAutoSize = false
        Me.qtxtReportName.AssociateLabelHighlightOnFocus = false
        Me.qtxtReportName.AssociateLabelPadding = 0
        Me.qtxtReportName.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.qtxtReportName.AssociateLabelText = Nothing
        Me.qtxtReportName.BackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.qtxtReportName.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240,Byte),Integer), CType(CType(248,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.qtxtReportName.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(250,Byte),Integer), CType(CType(205,Byte),Integer))
        Me.qtxtReportName.ChangeBackColorOnFocus = true
        Me.qtxtReportName.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Normal
        Me.qtxtReportName.Editable = true
        Me.qtxtReportName.EnforceLowerCase = false
        Me.qtxtReportName.EnforceNormalCase = false
        Me.qtxtReportName.EnforceUpperCase = false
        Me.qtxtReportName.HasAssociateLabel = false
        Me.qtxtReportName.Location = New System.Drawing.Point(133, 19)
        Me.qtxtReportName.MaxLength = 30
        Me.qtxtReportName.MoneyPrecision = 2
        Me.qtxtReportName.Name = "qtxtReportName"
        Me.qtxtReportName.Size = New System.Drawing.Size(288, 20)
        Me.qtxtReportName.TabIndex = 1
        '
        'ucGeneric
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6!, 13!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.grpGroupBox)
        Me.Name = "ucGeneric"
        Me.Size = New System.Drawing.Size(560, 402)
        Me.grpGroupBox.ResumeLayout(false)
        Me.grpGroupBox.PerformLayout
        Me.ResumeLayout(false)

End Sub
    Friend WithEvents grpGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents lblReptName As System.Windows.Forms.Label
    Friend WithEvents qtxtReportName As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents lblData01 As System.Windows.Forms.Label
    Friend WithEvents qtbData01 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents lblDataHeader2 As System.Windows.Forms.Label
    Friend WithEvents lblDataHeader1 As System.Windows.Forms.Label
    Friend WithEvents lblData10 As System.Windows.Forms.Label
    Friend WithEvents qtbData10 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents lblData09 As System.Windows.Forms.Label
    Friend WithEvents qtbData09 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents lblData08 As System.Windows.Forms.Label
    Friend WithEvents qtbData08 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents lblData07 As System.Windows.Forms.Label
    Friend WithEvents qtbData07 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents lblData06 As System.Windows.Forms.Label
    Friend WithEvents qtbData06 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents lblData05 As System.Windows.Forms.Label
    Friend WithEvents qtbData05 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents lblData04 As System.Windows.Forms.Label
    Friend WithEvents qtbData04 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents lblData03 As System.Windows.Forms.Label
    Friend WithEvents qtbData03 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents lblData02 As System.Windows.Forms.Label
    Friend WithEvents qtbData02 As QSSSystem.GUI.Controls.QSSTextBox

End Class
