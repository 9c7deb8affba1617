<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucPOX700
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
        Me.pageMain = New System.Windows.Forms.TabPage()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.qtxtBuyr05 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtBuyr04 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtBuyr03 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtBuyr02 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtBuyr01 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtLineUp = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qbtnSiteSelect = New TELTANORSystem.GUI.Controls.TELTANORCommandButton()
        Me.qtxtFormat = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSite10 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSite09 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSite08 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSite07 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSite06 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSite05 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSite04 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSite03 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSite02 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSite01 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPO05 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtType10 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtType09 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtType08 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtType07 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtType06 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtType05 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtType04 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtType03 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtType02 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtType01 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPO04 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPO03 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPO02 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPO01 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtReq05 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtReq04 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtReq03 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtReq02 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtReq01 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.qdatPOPrint = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.tabSelections = New System.Windows.Forms.TabControl()
        Me.pageMain.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.tabSelections.SuspendLayout()
        Me.SuspendLayout()
        '
        'pageMain
        '
        Me.pageMain.BackColor = System.Drawing.Color.Transparent
        Me.pageMain.Controls.Add(Me.GroupBox1)
        Me.pageMain.Location = New System.Drawing.Point(4, 22)
        Me.pageMain.Name = "pageMain"
        Me.pageMain.Padding = New System.Windows.Forms.Padding(3)
        Me.pageMain.Size = New System.Drawing.Size(801, 427)
        Me.pageMain.TabIndex = 0
        Me.pageMain.Text = "Main Selection"
        Me.pageMain.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.qtxtBuyr05)
        Me.GroupBox1.Controls.Add(Me.qtxtBuyr04)
        Me.GroupBox1.Controls.Add(Me.qtxtBuyr03)
        Me.GroupBox1.Controls.Add(Me.qtxtBuyr02)
        Me.GroupBox1.Controls.Add(Me.qtxtBuyr01)
        Me.GroupBox1.Controls.Add(Me.qtxtLineUp)
        Me.GroupBox1.Controls.Add(Me.qbtnSiteSelect)
        Me.GroupBox1.Controls.Add(Me.qtxtFormat)
        Me.GroupBox1.Controls.Add(Me.qtxtSite10)
        Me.GroupBox1.Controls.Add(Me.qtxtSite09)
        Me.GroupBox1.Controls.Add(Me.qtxtSite08)
        Me.GroupBox1.Controls.Add(Me.qtxtSite07)
        Me.GroupBox1.Controls.Add(Me.qtxtSite06)
        Me.GroupBox1.Controls.Add(Me.qtxtSite05)
        Me.GroupBox1.Controls.Add(Me.qtxtSite04)
        Me.GroupBox1.Controls.Add(Me.qtxtSite03)
        Me.GroupBox1.Controls.Add(Me.qtxtSite02)
        Me.GroupBox1.Controls.Add(Me.qtxtSite01)
        Me.GroupBox1.Controls.Add(Me.qtxtPO05)
        Me.GroupBox1.Controls.Add(Me.qtxtType10)
        Me.GroupBox1.Controls.Add(Me.qtxtType09)
        Me.GroupBox1.Controls.Add(Me.qtxtType08)
        Me.GroupBox1.Controls.Add(Me.qtxtType07)
        Me.GroupBox1.Controls.Add(Me.qtxtType06)
        Me.GroupBox1.Controls.Add(Me.qtxtType05)
        Me.GroupBox1.Controls.Add(Me.qtxtType04)
        Me.GroupBox1.Controls.Add(Me.qtxtType03)
        Me.GroupBox1.Controls.Add(Me.qtxtType02)
        Me.GroupBox1.Controls.Add(Me.qtxtType01)
        Me.GroupBox1.Controls.Add(Me.qtxtPO04)
        Me.GroupBox1.Controls.Add(Me.qtxtPO03)
        Me.GroupBox1.Controls.Add(Me.qtxtPO02)
        Me.GroupBox1.Controls.Add(Me.qtxtPO01)
        Me.GroupBox1.Controls.Add(Me.qtxtReq05)
        Me.GroupBox1.Controls.Add(Me.qtxtReq04)
        Me.GroupBox1.Controls.Add(Me.qtxtReq03)
        Me.GroupBox1.Controls.Add(Me.qtxtReq02)
        Me.GroupBox1.Controls.Add(Me.qtxtReq01)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.qdatPOPrint)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 15)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(789, 329)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'qtxtBuyr05
        '
        Me.qtxtBuyr05.AllowNegativeNumbers = False
        Me.qtxtBuyr05.AssociateLabel = Nothing
        Me.qtxtBuyr05.AssociateLabelAutoSize = False
        Me.qtxtBuyr05.AssociateLabelHighlightOnFocus = False
        Me.qtxtBuyr05.AssociateLabelPadding = 0
        Me.qtxtBuyr05.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qcpPositionNotSet
        Me.qtxtBuyr05.AssociateLabelText = Nothing
        Me.qtxtBuyr05.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBuyr05.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBuyr05.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBuyr05.ChangeBackColorOnFocus = True
        Me.qtxtBuyr05.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.qcsGeneric
        Me.qtxtBuyr05.Editable = True
        Me.qtxtBuyr05.EnforceLowerCase = False
        Me.qtxtBuyr05.EnforceNormalCase = False
        Me.qtxtBuyr05.EnforceUpperCase = False
        Me.qtxtBuyr05.HasAssociateLabel = False
        Me.qtxtBuyr05.Location = New System.Drawing.Point(425, 120)
        Me.qtxtBuyr05.MaxLength = 4
        Me.qtxtBuyr05.MoneyPrecision = 2
        Me.qtxtBuyr05.Name = "qtxtBuyr05"
        Me.qtxtBuyr05.Size = New System.Drawing.Size(32, 20)
        Me.qtxtBuyr05.TabIndex = 8
        '
        'qtxtBuyr04
        '
        Me.qtxtBuyr04.AllowNegativeNumbers = False
        Me.qtxtBuyr04.AssociateLabel = Nothing
        Me.qtxtBuyr04.AssociateLabelAutoSize = False
        Me.qtxtBuyr04.AssociateLabelHighlightOnFocus = False
        Me.qtxtBuyr04.AssociateLabelPadding = 0
        Me.qtxtBuyr04.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qcpPositionNotSet
        Me.qtxtBuyr04.AssociateLabelText = Nothing
        Me.qtxtBuyr04.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBuyr04.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBuyr04.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBuyr04.ChangeBackColorOnFocus = True
        Me.qtxtBuyr04.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.qcsGeneric
        Me.qtxtBuyr04.Editable = True
        Me.qtxtBuyr04.EnforceLowerCase = False
        Me.qtxtBuyr04.EnforceNormalCase = False
        Me.qtxtBuyr04.EnforceUpperCase = False
        Me.qtxtBuyr04.HasAssociateLabel = False
        Me.qtxtBuyr04.Location = New System.Drawing.Point(380, 120)
        Me.qtxtBuyr04.MaxLength = 4
        Me.qtxtBuyr04.MoneyPrecision = 2
        Me.qtxtBuyr04.Name = "qtxtBuyr04"
        Me.qtxtBuyr04.Size = New System.Drawing.Size(32, 20)
        Me.qtxtBuyr04.TabIndex = 7
        '
        'qtxtBuyr03
        '
        Me.qtxtBuyr03.AllowNegativeNumbers = False
        Me.qtxtBuyr03.AssociateLabel = Nothing
        Me.qtxtBuyr03.AssociateLabelAutoSize = False
        Me.qtxtBuyr03.AssociateLabelHighlightOnFocus = False
        Me.qtxtBuyr03.AssociateLabelPadding = 0
        Me.qtxtBuyr03.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qcpPositionNotSet
        Me.qtxtBuyr03.AssociateLabelText = Nothing
        Me.qtxtBuyr03.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBuyr03.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBuyr03.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBuyr03.ChangeBackColorOnFocus = True
        Me.qtxtBuyr03.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.qcsGeneric
        Me.qtxtBuyr03.Editable = True
        Me.qtxtBuyr03.EnforceLowerCase = False
        Me.qtxtBuyr03.EnforceNormalCase = False
        Me.qtxtBuyr03.EnforceUpperCase = False
        Me.qtxtBuyr03.HasAssociateLabel = False
        Me.qtxtBuyr03.Location = New System.Drawing.Point(335, 120)
        Me.qtxtBuyr03.MaxLength = 4
        Me.qtxtBuyr03.MoneyPrecision = 2
        Me.qtxtBuyr03.Name = "qtxtBuyr03"
        Me.qtxtBuyr03.Size = New System.Drawing.Size(32, 20)
        Me.qtxtBuyr03.TabIndex = 6
        '
        'qtxtBuyr02
        '
        Me.qtxtBuyr02.AllowNegativeNumbers = False
        Me.qtxtBuyr02.AssociateLabel = Nothing
        Me.qtxtBuyr02.AssociateLabelAutoSize = False
        Me.qtxtBuyr02.AssociateLabelHighlightOnFocus = False
        Me.qtxtBuyr02.AssociateLabelPadding = 0
        Me.qtxtBuyr02.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qcpPositionNotSet
        Me.qtxtBuyr02.AssociateLabelText = Nothing
        Me.qtxtBuyr02.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBuyr02.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBuyr02.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBuyr02.ChangeBackColorOnFocus = True
        Me.qtxtBuyr02.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.qcsGeneric
        Me.qtxtBuyr02.Editable = True
        Me.qtxtBuyr02.EnforceLowerCase = False
        Me.qtxtBuyr02.EnforceNormalCase = False
        Me.qtxtBuyr02.EnforceUpperCase = False
        Me.qtxtBuyr02.HasAssociateLabel = False
        Me.qtxtBuyr02.Location = New System.Drawing.Point(290, 120)
        Me.qtxtBuyr02.MaxLength = 4
        Me.qtxtBuyr02.MoneyPrecision = 2
        Me.qtxtBuyr02.Name = "qtxtBuyr02"
        Me.qtxtBuyr02.Size = New System.Drawing.Size(32, 20)
        Me.qtxtBuyr02.TabIndex = 5
        '
        'qtxtBuyr01
        '
        Me.qtxtBuyr01.AllowNegativeNumbers = False
        Me.qtxtBuyr01.AssociateLabel = Nothing
        Me.qtxtBuyr01.AssociateLabelAutoSize = False
        Me.qtxtBuyr01.AssociateLabelHighlightOnFocus = False
        Me.qtxtBuyr01.AssociateLabelPadding = 0
        Me.qtxtBuyr01.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qcpPositionNotSet
        Me.qtxtBuyr01.AssociateLabelText = Nothing
        Me.qtxtBuyr01.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBuyr01.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBuyr01.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBuyr01.ChangeBackColorOnFocus = True
        Me.qtxtBuyr01.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.qcsGeneric
        Me.qtxtBuyr01.Editable = True
        Me.qtxtBuyr01.EnforceLowerCase = False
        Me.qtxtBuyr01.EnforceNormalCase = False
        Me.qtxtBuyr01.EnforceUpperCase = False
        Me.qtxtBuyr01.HasAssociateLabel = False
        Me.qtxtBuyr01.Location = New System.Drawing.Point(245, 120)
        Me.qtxtBuyr01.MaxLength = 4
        Me.qtxtBuyr01.MoneyPrecision = 2
        Me.qtxtBuyr01.Name = "qtxtBuyr01"
        Me.qtxtBuyr01.Size = New System.Drawing.Size(32, 20)
        Me.qtxtBuyr01.TabIndex = 4
        '
        'qtxtLineUp
        '
        Me.qtxtLineUp.AllowNegativeNumbers = False
        Me.qtxtLineUp.AssociateLabel = Nothing
        Me.qtxtLineUp.AssociateLabelAutoSize = False
        Me.qtxtLineUp.AssociateLabelHighlightOnFocus = False
        Me.qtxtLineUp.AssociateLabelPadding = 0
        Me.qtxtLineUp.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qcpPositionNotSet
        Me.qtxtLineUp.AssociateLabelText = Nothing
        Me.qtxtLineUp.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLineUp.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLineUp.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtLineUp.ChangeBackColorOnFocus = True
        Me.qtxtLineUp.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.qcsGeneric
        Me.qtxtLineUp.Editable = True
        Me.qtxtLineUp.EnforceLowerCase = False
        Me.qtxtLineUp.EnforceNormalCase = False
        Me.qtxtLineUp.EnforceUpperCase = False
        Me.qtxtLineUp.HasAssociateLabel = False
        Me.qtxtLineUp.Location = New System.Drawing.Point(245, 86)
        Me.qtxtLineUp.MaxLength = 1
        Me.qtxtLineUp.MoneyPrecision = 2
        Me.qtxtLineUp.Name = "qtxtLineUp"
        Me.qtxtLineUp.Size = New System.Drawing.Size(26, 20)
        Me.qtxtLineUp.TabIndex = 2
        '
        'qbtnSiteSelect
        '
        Me.qbtnSiteSelect.DisabledImage = Nothing
        Me.qbtnSiteSelect.DisabledImageFileName = Nothing
        Me.qbtnSiteSelect.EnabledImage = Nothing
        Me.qbtnSiteSelect.EnabledImageFileName = Nothing
        Me.qbtnSiteSelect.HighlightColor = System.Drawing.Color.Blue
        Me.qbtnSiteSelect.HighlightOnMouseHover = True
        Me.qbtnSiteSelect.HighlightPattern = System.Drawing.Drawing2D.DashStyle.DashDotDot
        Me.qbtnSiteSelect.HighlightRectOffset = 5
        Me.qbtnSiteSelect.HighlightWidth = 1.0!
        Me.qbtnSiteSelect.Location = New System.Drawing.Point(140, 251)
        Me.qbtnSiteSelect.Name = "qbtnSiteSelect"
        Me.qbtnSiteSelect.Size = New System.Drawing.Size(54, 21)
        Me.qbtnSiteSelect.TabIndex = 29
        Me.qbtnSiteSelect.Text = "Select"
        Me.qbtnSiteSelect.UseVisualStyleBackColor = True
        '
        'qtxtFormat
        '
        Me.qtxtFormat.AllowNegativeNumbers = False
        Me.qtxtFormat.AssociateLabel = Nothing
        Me.qtxtFormat.AssociateLabelAutoSize = False
        Me.qtxtFormat.AssociateLabelHighlightOnFocus = False
        Me.qtxtFormat.AssociateLabelPadding = 0
        Me.qtxtFormat.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qcpPositionNotSet
        Me.qtxtFormat.AssociateLabelText = Nothing
        Me.qtxtFormat.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFormat.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFormat.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtFormat.ChangeBackColorOnFocus = True
        Me.qtxtFormat.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.qcsGeneric
        Me.qtxtFormat.Editable = True
        Me.qtxtFormat.EnforceLowerCase = False
        Me.qtxtFormat.EnforceNormalCase = False
        Me.qtxtFormat.EnforceUpperCase = False
        Me.qtxtFormat.HasAssociateLabel = False
        Me.qtxtFormat.Location = New System.Drawing.Point(397, 86)
        Me.qtxtFormat.MaxLength = 2
        Me.qtxtFormat.MoneyPrecision = 2
        Me.qtxtFormat.Name = "qtxtFormat"
        Me.qtxtFormat.Size = New System.Drawing.Size(33, 20)
        Me.qtxtFormat.TabIndex = 3
        '
        'qtxtSite10
        '
        Me.qtxtSite10.AllowNegativeNumbers = False
        Me.qtxtSite10.AssociateLabel = Nothing
        Me.qtxtSite10.AssociateLabelAutoSize = False
        Me.qtxtSite10.AssociateLabelHighlightOnFocus = False
        Me.qtxtSite10.AssociateLabelPadding = 0
        Me.qtxtSite10.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qcpPositionNotSet
        Me.qtxtSite10.AssociateLabelText = Nothing
        Me.qtxtSite10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSite10.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSite10.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSite10.ChangeBackColorOnFocus = True
        Me.qtxtSite10.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.qcsGeneric
        Me.qtxtSite10.Editable = False
        Me.qtxtSite10.EnforceLowerCase = False
        Me.qtxtSite10.EnforceNormalCase = False
        Me.qtxtSite10.EnforceUpperCase = False
        Me.qtxtSite10.HasAssociateLabel = False
        Me.qtxtSite10.Location = New System.Drawing.Point(643, 251)
        Me.qtxtSite10.MaxLength = 4
        Me.qtxtSite10.MoneyPrecision = 2
        Me.qtxtSite10.Name = "qtxtSite10"
        Me.qtxtSite10.ReadOnly = True
        Me.qtxtSite10.Size = New System.Drawing.Size(36, 20)
        Me.qtxtSite10.TabIndex = 38
        Me.qtxtSite10.TabStop = False
        '
        'qtxtSite09
        '
        Me.qtxtSite09.AllowNegativeNumbers = False
        Me.qtxtSite09.AssociateLabel = Nothing
        Me.qtxtSite09.AssociateLabelAutoSize = False
        Me.qtxtSite09.AssociateLabelHighlightOnFocus = False
        Me.qtxtSite09.AssociateLabelPadding = 0
        Me.qtxtSite09.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qcpPositionNotSet
        Me.qtxtSite09.AssociateLabelText = Nothing
        Me.qtxtSite09.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSite09.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSite09.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSite09.ChangeBackColorOnFocus = True
        Me.qtxtSite09.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.qcsGeneric
        Me.qtxtSite09.Editable = False
        Me.qtxtSite09.EnforceLowerCase = False
        Me.qtxtSite09.EnforceNormalCase = False
        Me.qtxtSite09.EnforceUpperCase = False
        Me.qtxtSite09.HasAssociateLabel = False
        Me.qtxtSite09.Location = New System.Drawing.Point(599, 251)
        Me.qtxtSite09.MaxLength = 4
        Me.qtxtSite09.MoneyPrecision = 2
        Me.qtxtSite09.Name = "qtxtSite09"
        Me.qtxtSite09.ReadOnly = True
        Me.qtxtSite09.Size = New System.Drawing.Size(36, 20)
        Me.qtxtSite09.TabIndex = 37
        Me.qtxtSite09.TabStop = False
        '
        'qtxtSite08
        '
        Me.qtxtSite08.AllowNegativeNumbers = False
        Me.qtxtSite08.AssociateLabel = Nothing
        Me.qtxtSite08.AssociateLabelAutoSize = False
        Me.qtxtSite08.AssociateLabelHighlightOnFocus = False
        Me.qtxtSite08.AssociateLabelPadding = 0
        Me.qtxtSite08.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qcpPositionNotSet
        Me.qtxtSite08.AssociateLabelText = Nothing
        Me.qtxtSite08.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSite08.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSite08.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSite08.ChangeBackColorOnFocus = True
        Me.qtxtSite08.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.qcsGeneric
        Me.qtxtSite08.Editable = False
        Me.qtxtSite08.EnforceLowerCase = False
        Me.qtxtSite08.EnforceNormalCase = False
        Me.qtxtSite08.EnforceUpperCase = False
        Me.qtxtSite08.HasAssociateLabel = False
        Me.qtxtSite08.Location = New System.Drawing.Point(555, 251)
        Me.qtxtSite08.MaxLength = 4
        Me.qtxtSite08.MoneyPrecision = 2
        Me.qtxtSite08.Name = "qtxtSite08"
        Me.qtxtSite08.ReadOnly = True
        Me.qtxtSite08.Size = New System.Drawing.Size(36, 20)
        Me.qtxtSite08.TabIndex = 36
        Me.qtxtSite08.TabStop = False
        '
        'qtxtSite07
        '
        Me.qtxtSite07.AllowNegativeNumbers = False
        Me.qtxtSite07.AssociateLabel = Nothing
        Me.qtxtSite07.AssociateLabelAutoSize = False
        Me.qtxtSite07.AssociateLabelHighlightOnFocus = False
        Me.qtxtSite07.AssociateLabelPadding = 0
        Me.qtxtSite07.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qcpPositionNotSet
        Me.qtxtSite07.AssociateLabelText = Nothing
        Me.qtxtSite07.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSite07.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSite07.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSite07.ChangeBackColorOnFocus = True
        Me.qtxtSite07.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.qcsGeneric
        Me.qtxtSite07.Editable = False
        Me.qtxtSite07.EnforceLowerCase = False
        Me.qtxtSite07.EnforceNormalCase = False
        Me.qtxtSite07.EnforceUpperCase = False
        Me.qtxtSite07.HasAssociateLabel = False
        Me.qtxtSite07.Location = New System.Drawing.Point(511, 251)
        Me.qtxtSite07.MaxLength = 4
        Me.qtxtSite07.MoneyPrecision = 2
        Me.qtxtSite07.Name = "qtxtSite07"
        Me.qtxtSite07.ReadOnly = True
        Me.qtxtSite07.Size = New System.Drawing.Size(36, 20)
        Me.qtxtSite07.TabIndex = 35
        Me.qtxtSite07.TabStop = False
        '
        'qtxtSite06
        '
        Me.qtxtSite06.AllowNegativeNumbers = False
        Me.qtxtSite06.AssociateLabel = Nothing
        Me.qtxtSite06.AssociateLabelAutoSize = False
        Me.qtxtSite06.AssociateLabelHighlightOnFocus = False
        Me.qtxtSite06.AssociateLabelPadding = 0
        Me.qtxtSite06.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qcpPositionNotSet
        Me.qtxtSite06.AssociateLabelText = Nothing
        Me.qtxtSite06.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSite06.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSite06.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSite06.ChangeBackColorOnFocus = True
        Me.qtxtSite06.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.qcsGeneric
        Me.qtxtSite06.Editable = False
        Me.qtxtSite06.EnforceLowerCase = False
        Me.qtxtSite06.EnforceNormalCase = False
        Me.qtxtSite06.EnforceUpperCase = False
        Me.qtxtSite06.HasAssociateLabel = False
        Me.qtxtSite06.Location = New System.Drawing.Point(467, 251)
        Me.qtxtSite06.MaxLength = 4
        Me.qtxtSite06.MoneyPrecision = 2
        Me.qtxtSite06.Name = "qtxtSite06"
        Me.qtxtSite06.ReadOnly = True
        Me.qtxtSite06.Size = New System.Drawing.Size(36, 20)
        Me.qtxtSite06.TabIndex = 34
        Me.qtxtSite06.TabStop = False
        '
        'qtxtSite05
        '
        Me.qtxtSite05.AllowNegativeNumbers = False
        Me.qtxtSite05.AssociateLabel = Nothing
        Me.qtxtSite05.AssociateLabelAutoSize = False
        Me.qtxtSite05.AssociateLabelHighlightOnFocus = False
        Me.qtxtSite05.AssociateLabelPadding = 0
        Me.qtxtSite05.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qcpPositionNotSet
        Me.qtxtSite05.AssociateLabelText = Nothing
        Me.qtxtSite05.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSite05.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSite05.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSite05.ChangeBackColorOnFocus = True
        Me.qtxtSite05.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.qcsGeneric
        Me.qtxtSite05.Editable = False
        Me.qtxtSite05.EnforceLowerCase = False
        Me.qtxtSite05.EnforceNormalCase = False
        Me.qtxtSite05.EnforceUpperCase = False
        Me.qtxtSite05.HasAssociateLabel = False
        Me.qtxtSite05.Location = New System.Drawing.Point(423, 251)
        Me.qtxtSite05.MaxLength = 4
        Me.qtxtSite05.MoneyPrecision = 2
        Me.qtxtSite05.Name = "qtxtSite05"
        Me.qtxtSite05.ReadOnly = True
        Me.qtxtSite05.Size = New System.Drawing.Size(36, 20)
        Me.qtxtSite05.TabIndex = 33
        Me.qtxtSite05.TabStop = False
        '
        'qtxtSite04
        '
        Me.qtxtSite04.AllowNegativeNumbers = False
        Me.qtxtSite04.AssociateLabel = Nothing
        Me.qtxtSite04.AssociateLabelAutoSize = False
        Me.qtxtSite04.AssociateLabelHighlightOnFocus = False
        Me.qtxtSite04.AssociateLabelPadding = 0
        Me.qtxtSite04.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qcpPositionNotSet
        Me.qtxtSite04.AssociateLabelText = Nothing
        Me.qtxtSite04.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSite04.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSite04.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSite04.ChangeBackColorOnFocus = True
        Me.qtxtSite04.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.qcsGeneric
        Me.qtxtSite04.Editable = False
        Me.qtxtSite04.EnforceLowerCase = False
        Me.qtxtSite04.EnforceNormalCase = False
        Me.qtxtSite04.EnforceUpperCase = False
        Me.qtxtSite04.HasAssociateLabel = False
        Me.qtxtSite04.Location = New System.Drawing.Point(379, 251)
        Me.qtxtSite04.MaxLength = 4
        Me.qtxtSite04.MoneyPrecision = 2
        Me.qtxtSite04.Name = "qtxtSite04"
        Me.qtxtSite04.ReadOnly = True
        Me.qtxtSite04.Size = New System.Drawing.Size(36, 20)
        Me.qtxtSite04.TabIndex = 32
        Me.qtxtSite04.TabStop = False
        '
        'qtxtSite03
        '
        Me.qtxtSite03.AllowNegativeNumbers = False
        Me.qtxtSite03.AssociateLabel = Nothing
        Me.qtxtSite03.AssociateLabelAutoSize = False
        Me.qtxtSite03.AssociateLabelHighlightOnFocus = False
        Me.qtxtSite03.AssociateLabelPadding = 0
        Me.qtxtSite03.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qcpPositionNotSet
        Me.qtxtSite03.AssociateLabelText = Nothing
        Me.qtxtSite03.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSite03.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSite03.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSite03.ChangeBackColorOnFocus = True
        Me.qtxtSite03.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.qcsGeneric
        Me.qtxtSite03.Editable = False
        Me.qtxtSite03.EnforceLowerCase = False
        Me.qtxtSite03.EnforceNormalCase = False
        Me.qtxtSite03.EnforceUpperCase = False
        Me.qtxtSite03.HasAssociateLabel = False
        Me.qtxtSite03.Location = New System.Drawing.Point(335, 251)
        Me.qtxtSite03.MaxLength = 4
        Me.qtxtSite03.MoneyPrecision = 2
        Me.qtxtSite03.Name = "qtxtSite03"
        Me.qtxtSite03.ReadOnly = True
        Me.qtxtSite03.Size = New System.Drawing.Size(36, 20)
        Me.qtxtSite03.TabIndex = 31
        Me.qtxtSite03.TabStop = False
        '
        'qtxtSite02
        '
        Me.qtxtSite02.AllowNegativeNumbers = False
        Me.qtxtSite02.AssociateLabel = Nothing
        Me.qtxtSite02.AssociateLabelAutoSize = False
        Me.qtxtSite02.AssociateLabelHighlightOnFocus = False
        Me.qtxtSite02.AssociateLabelPadding = 0
        Me.qtxtSite02.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qcpPositionNotSet
        Me.qtxtSite02.AssociateLabelText = Nothing
        Me.qtxtSite02.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSite02.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSite02.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSite02.ChangeBackColorOnFocus = True
        Me.qtxtSite02.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.qcsGeneric
        Me.qtxtSite02.Editable = False
        Me.qtxtSite02.EnforceLowerCase = False
        Me.qtxtSite02.EnforceNormalCase = False
        Me.qtxtSite02.EnforceUpperCase = False
        Me.qtxtSite02.HasAssociateLabel = False
        Me.qtxtSite02.Location = New System.Drawing.Point(291, 251)
        Me.qtxtSite02.MaxLength = 4
        Me.qtxtSite02.MoneyPrecision = 2
        Me.qtxtSite02.Name = "qtxtSite02"
        Me.qtxtSite02.ReadOnly = True
        Me.qtxtSite02.Size = New System.Drawing.Size(36, 20)
        Me.qtxtSite02.TabIndex = 30
        Me.qtxtSite02.TabStop = False
        '
        'qtxtSite01
        '
        Me.qtxtSite01.AllowNegativeNumbers = False
        Me.qtxtSite01.AssociateLabel = Nothing
        Me.qtxtSite01.AssociateLabelAutoSize = False
        Me.qtxtSite01.AssociateLabelHighlightOnFocus = False
        Me.qtxtSite01.AssociateLabelPadding = 0
        Me.qtxtSite01.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qcpPositionNotSet
        Me.qtxtSite01.AssociateLabelText = Nothing
        Me.qtxtSite01.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSite01.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSite01.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSite01.ChangeBackColorOnFocus = True
        Me.qtxtSite01.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.qcsGeneric
        Me.qtxtSite01.Editable = False
        Me.qtxtSite01.EnforceLowerCase = False
        Me.qtxtSite01.EnforceNormalCase = False
        Me.qtxtSite01.EnforceUpperCase = False
        Me.qtxtSite01.HasAssociateLabel = False
        Me.qtxtSite01.Location = New System.Drawing.Point(245, 251)
        Me.qtxtSite01.MaxLength = 4
        Me.qtxtSite01.MoneyPrecision = 2
        Me.qtxtSite01.Name = "qtxtSite01"
        Me.qtxtSite01.ReadOnly = True
        Me.qtxtSite01.Size = New System.Drawing.Size(36, 20)
        Me.qtxtSite01.TabIndex = 29
        Me.qtxtSite01.TabStop = False
        '
        'qtxtPO05
        '
        Me.qtxtPO05.AllowNegativeNumbers = False
        Me.qtxtPO05.AssociateLabel = Nothing
        Me.qtxtPO05.AssociateLabelAutoSize = False
        Me.qtxtPO05.AssociateLabelHighlightOnFocus = False
        Me.qtxtPO05.AssociateLabelPadding = 0
        Me.qtxtPO05.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qcpPositionNotSet
        Me.qtxtPO05.AssociateLabelText = Nothing
        Me.qtxtPO05.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPO05.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPO05.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPO05.ChangeBackColorOnFocus = True
        Me.qtxtPO05.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.qcsGeneric
        Me.qtxtPO05.Editable = True
        Me.qtxtPO05.EnforceLowerCase = False
        Me.qtxtPO05.EnforceNormalCase = False
        Me.qtxtPO05.EnforceUpperCase = False
        Me.qtxtPO05.HasAssociateLabel = False
        Me.qtxtPO05.Location = New System.Drawing.Point(521, 185)
        Me.qtxtPO05.MaxLength = 6
        Me.qtxtPO05.MoneyPrecision = 2
        Me.qtxtPO05.Name = "qtxtPO05"
        Me.qtxtPO05.Size = New System.Drawing.Size(63, 20)
        Me.qtxtPO05.TabIndex = 18
        '
        'qtxtType10
        '
        Me.qtxtType10.AllowNegativeNumbers = False
        Me.qtxtType10.AssociateLabel = Nothing
        Me.qtxtType10.AssociateLabelAutoSize = False
        Me.qtxtType10.AssociateLabelHighlightOnFocus = False
        Me.qtxtType10.AssociateLabelPadding = 0
        Me.qtxtType10.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qcpPositionNotSet
        Me.qtxtType10.AssociateLabelText = Nothing
        Me.qtxtType10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtType10.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtType10.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType10.ChangeBackColorOnFocus = True
        Me.qtxtType10.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.qcsGeneric
        Me.qtxtType10.Editable = True
        Me.qtxtType10.EnforceLowerCase = False
        Me.qtxtType10.EnforceNormalCase = False
        Me.qtxtType10.EnforceUpperCase = False
        Me.qtxtType10.HasAssociateLabel = False
        Me.qtxtType10.Location = New System.Drawing.Point(573, 219)
        Me.qtxtType10.MaxLength = 2
        Me.qtxtType10.MoneyPrecision = 2
        Me.qtxtType10.Name = "qtxtType10"
        Me.qtxtType10.Size = New System.Drawing.Size(28, 20)
        Me.qtxtType10.TabIndex = 28
        '
        'qtxtType09
        '
        Me.qtxtType09.AllowNegativeNumbers = False
        Me.qtxtType09.AssociateLabel = Nothing
        Me.qtxtType09.AssociateLabelAutoSize = False
        Me.qtxtType09.AssociateLabelHighlightOnFocus = False
        Me.qtxtType09.AssociateLabelPadding = 0
        Me.qtxtType09.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qcpPositionNotSet
        Me.qtxtType09.AssociateLabelText = Nothing
        Me.qtxtType09.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtType09.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtType09.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType09.ChangeBackColorOnFocus = True
        Me.qtxtType09.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.qcsGeneric
        Me.qtxtType09.Editable = True
        Me.qtxtType09.EnforceLowerCase = False
        Me.qtxtType09.EnforceNormalCase = False
        Me.qtxtType09.EnforceUpperCase = False
        Me.qtxtType09.HasAssociateLabel = False
        Me.qtxtType09.Location = New System.Drawing.Point(537, 219)
        Me.qtxtType09.MaxLength = 2
        Me.qtxtType09.MoneyPrecision = 2
        Me.qtxtType09.Name = "qtxtType09"
        Me.qtxtType09.Size = New System.Drawing.Size(28, 20)
        Me.qtxtType09.TabIndex = 27
        '
        'qtxtType08
        '
        Me.qtxtType08.AllowNegativeNumbers = False
        Me.qtxtType08.AssociateLabel = Nothing
        Me.qtxtType08.AssociateLabelAutoSize = False
        Me.qtxtType08.AssociateLabelHighlightOnFocus = False
        Me.qtxtType08.AssociateLabelPadding = 0
        Me.qtxtType08.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qcpPositionNotSet
        Me.qtxtType08.AssociateLabelText = Nothing
        Me.qtxtType08.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtType08.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtType08.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType08.ChangeBackColorOnFocus = True
        Me.qtxtType08.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.qcsGeneric
        Me.qtxtType08.Editable = True
        Me.qtxtType08.EnforceLowerCase = False
        Me.qtxtType08.EnforceNormalCase = False
        Me.qtxtType08.EnforceUpperCase = False
        Me.qtxtType08.HasAssociateLabel = False
        Me.qtxtType08.Location = New System.Drawing.Point(501, 219)
        Me.qtxtType08.MaxLength = 2
        Me.qtxtType08.MoneyPrecision = 2
        Me.qtxtType08.Name = "qtxtType08"
        Me.qtxtType08.Size = New System.Drawing.Size(28, 20)
        Me.qtxtType08.TabIndex = 26
        '
        'qtxtType07
        '
        Me.qtxtType07.AllowNegativeNumbers = False
        Me.qtxtType07.AssociateLabel = Nothing
        Me.qtxtType07.AssociateLabelAutoSize = False
        Me.qtxtType07.AssociateLabelHighlightOnFocus = False
        Me.qtxtType07.AssociateLabelPadding = 0
        Me.qtxtType07.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qcpPositionNotSet
        Me.qtxtType07.AssociateLabelText = Nothing
        Me.qtxtType07.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtType07.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtType07.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType07.ChangeBackColorOnFocus = True
        Me.qtxtType07.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.qcsGeneric
        Me.qtxtType07.Editable = True
        Me.qtxtType07.EnforceLowerCase = False
        Me.qtxtType07.EnforceNormalCase = False
        Me.qtxtType07.EnforceUpperCase = False
        Me.qtxtType07.HasAssociateLabel = False
        Me.qtxtType07.Location = New System.Drawing.Point(465, 219)
        Me.qtxtType07.MaxLength = 2
        Me.qtxtType07.MoneyPrecision = 2
        Me.qtxtType07.Name = "qtxtType07"
        Me.qtxtType07.Size = New System.Drawing.Size(28, 20)
        Me.qtxtType07.TabIndex = 25
        '
        'qtxtType06
        '
        Me.qtxtType06.AllowNegativeNumbers = False
        Me.qtxtType06.AssociateLabel = Nothing
        Me.qtxtType06.AssociateLabelAutoSize = False
        Me.qtxtType06.AssociateLabelHighlightOnFocus = False
        Me.qtxtType06.AssociateLabelPadding = 0
        Me.qtxtType06.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qcpPositionNotSet
        Me.qtxtType06.AssociateLabelText = Nothing
        Me.qtxtType06.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtType06.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtType06.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType06.ChangeBackColorOnFocus = True
        Me.qtxtType06.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.qcsGeneric
        Me.qtxtType06.Editable = True
        Me.qtxtType06.EnforceLowerCase = False
        Me.qtxtType06.EnforceNormalCase = False
        Me.qtxtType06.EnforceUpperCase = False
        Me.qtxtType06.HasAssociateLabel = False
        Me.qtxtType06.Location = New System.Drawing.Point(427, 219)
        Me.qtxtType06.MaxLength = 2
        Me.qtxtType06.MoneyPrecision = 2
        Me.qtxtType06.Name = "qtxtType06"
        Me.qtxtType06.Size = New System.Drawing.Size(28, 20)
        Me.qtxtType06.TabIndex = 24
        '
        'qtxtType05
        '
        Me.qtxtType05.AllowNegativeNumbers = False
        Me.qtxtType05.AssociateLabel = Nothing
        Me.qtxtType05.AssociateLabelAutoSize = False
        Me.qtxtType05.AssociateLabelHighlightOnFocus = False
        Me.qtxtType05.AssociateLabelPadding = 0
        Me.qtxtType05.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qcpPositionNotSet
        Me.qtxtType05.AssociateLabelText = Nothing
        Me.qtxtType05.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtType05.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtType05.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType05.ChangeBackColorOnFocus = True
        Me.qtxtType05.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.qcsGeneric
        Me.qtxtType05.Editable = True
        Me.qtxtType05.EnforceLowerCase = False
        Me.qtxtType05.EnforceNormalCase = False
        Me.qtxtType05.EnforceUpperCase = False
        Me.qtxtType05.HasAssociateLabel = False
        Me.qtxtType05.Location = New System.Drawing.Point(391, 219)
        Me.qtxtType05.MaxLength = 2
        Me.qtxtType05.MoneyPrecision = 2
        Me.qtxtType05.Name = "qtxtType05"
        Me.qtxtType05.Size = New System.Drawing.Size(28, 20)
        Me.qtxtType05.TabIndex = 23
        '
        'qtxtType04
        '
        Me.qtxtType04.AllowNegativeNumbers = False
        Me.qtxtType04.AssociateLabel = Nothing
        Me.qtxtType04.AssociateLabelAutoSize = False
        Me.qtxtType04.AssociateLabelHighlightOnFocus = False
        Me.qtxtType04.AssociateLabelPadding = 0
        Me.qtxtType04.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qcpPositionNotSet
        Me.qtxtType04.AssociateLabelText = Nothing
        Me.qtxtType04.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtType04.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtType04.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType04.ChangeBackColorOnFocus = True
        Me.qtxtType04.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.qcsGeneric
        Me.qtxtType04.Editable = True
        Me.qtxtType04.EnforceLowerCase = False
        Me.qtxtType04.EnforceNormalCase = False
        Me.qtxtType04.EnforceUpperCase = False
        Me.qtxtType04.HasAssociateLabel = False
        Me.qtxtType04.Location = New System.Drawing.Point(355, 219)
        Me.qtxtType04.MaxLength = 2
        Me.qtxtType04.MoneyPrecision = 2
        Me.qtxtType04.Name = "qtxtType04"
        Me.qtxtType04.Size = New System.Drawing.Size(28, 20)
        Me.qtxtType04.TabIndex = 22
        '
        'qtxtType03
        '
        Me.qtxtType03.AllowNegativeNumbers = False
        Me.qtxtType03.AssociateLabel = Nothing
        Me.qtxtType03.AssociateLabelAutoSize = False
        Me.qtxtType03.AssociateLabelHighlightOnFocus = False
        Me.qtxtType03.AssociateLabelPadding = 0
        Me.qtxtType03.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qcpPositionNotSet
        Me.qtxtType03.AssociateLabelText = Nothing
        Me.qtxtType03.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtType03.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtType03.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType03.ChangeBackColorOnFocus = True
        Me.qtxtType03.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.qcsGeneric
        Me.qtxtType03.Editable = True
        Me.qtxtType03.EnforceLowerCase = False
        Me.qtxtType03.EnforceNormalCase = False
        Me.qtxtType03.EnforceUpperCase = False
        Me.qtxtType03.HasAssociateLabel = False
        Me.qtxtType03.Location = New System.Drawing.Point(319, 219)
        Me.qtxtType03.MaxLength = 2
        Me.qtxtType03.MoneyPrecision = 2
        Me.qtxtType03.Name = "qtxtType03"
        Me.qtxtType03.Size = New System.Drawing.Size(28, 20)
        Me.qtxtType03.TabIndex = 21
        '
        'qtxtType02
        '
        Me.qtxtType02.AllowNegativeNumbers = False
        Me.qtxtType02.AssociateLabel = Nothing
        Me.qtxtType02.AssociateLabelAutoSize = False
        Me.qtxtType02.AssociateLabelHighlightOnFocus = False
        Me.qtxtType02.AssociateLabelPadding = 0
        Me.qtxtType02.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qcpPositionNotSet
        Me.qtxtType02.AssociateLabelText = Nothing
        Me.qtxtType02.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtType02.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtType02.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType02.ChangeBackColorOnFocus = True
        Me.qtxtType02.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.qcsGeneric
        Me.qtxtType02.Editable = True
        Me.qtxtType02.EnforceLowerCase = False
        Me.qtxtType02.EnforceNormalCase = False
        Me.qtxtType02.EnforceUpperCase = False
        Me.qtxtType02.HasAssociateLabel = False
        Me.qtxtType02.Location = New System.Drawing.Point(283, 219)
        Me.qtxtType02.MaxLength = 2
        Me.qtxtType02.MoneyPrecision = 2
        Me.qtxtType02.Name = "qtxtType02"
        Me.qtxtType02.Size = New System.Drawing.Size(28, 20)
        Me.qtxtType02.TabIndex = 20
        '
        'qtxtType01
        '
        Me.qtxtType01.AllowNegativeNumbers = False
        Me.qtxtType01.AssociateLabel = Nothing
        Me.qtxtType01.AssociateLabelAutoSize = False
        Me.qtxtType01.AssociateLabelHighlightOnFocus = False
        Me.qtxtType01.AssociateLabelPadding = 0
        Me.qtxtType01.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qcpPositionNotSet
        Me.qtxtType01.AssociateLabelText = Nothing
        Me.qtxtType01.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtType01.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtType01.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtType01.ChangeBackColorOnFocus = True
        Me.qtxtType01.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.qcsGeneric
        Me.qtxtType01.Editable = True
        Me.qtxtType01.EnforceLowerCase = False
        Me.qtxtType01.EnforceNormalCase = False
        Me.qtxtType01.EnforceUpperCase = False
        Me.qtxtType01.HasAssociateLabel = False
        Me.qtxtType01.Location = New System.Drawing.Point(245, 219)
        Me.qtxtType01.MaxLength = 2
        Me.qtxtType01.MoneyPrecision = 2
        Me.qtxtType01.Name = "qtxtType01"
        Me.qtxtType01.Size = New System.Drawing.Size(28, 20)
        Me.qtxtType01.TabIndex = 19
        '
        'qtxtPO04
        '
        Me.qtxtPO04.AllowNegativeNumbers = False
        Me.qtxtPO04.AssociateLabel = Nothing
        Me.qtxtPO04.AssociateLabelAutoSize = False
        Me.qtxtPO04.AssociateLabelHighlightOnFocus = False
        Me.qtxtPO04.AssociateLabelPadding = 0
        Me.qtxtPO04.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qcpPositionNotSet
        Me.qtxtPO04.AssociateLabelText = Nothing
        Me.qtxtPO04.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPO04.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPO04.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPO04.ChangeBackColorOnFocus = True
        Me.qtxtPO04.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.qcsGeneric
        Me.qtxtPO04.Editable = True
        Me.qtxtPO04.EnforceLowerCase = False
        Me.qtxtPO04.EnforceNormalCase = False
        Me.qtxtPO04.EnforceUpperCase = False
        Me.qtxtPO04.HasAssociateLabel = False
        Me.qtxtPO04.Location = New System.Drawing.Point(452, 185)
        Me.qtxtPO04.MaxLength = 6
        Me.qtxtPO04.MoneyPrecision = 2
        Me.qtxtPO04.Name = "qtxtPO04"
        Me.qtxtPO04.Size = New System.Drawing.Size(63, 20)
        Me.qtxtPO04.TabIndex = 17
        '
        'qtxtPO03
        '
        Me.qtxtPO03.AllowNegativeNumbers = False
        Me.qtxtPO03.AssociateLabel = Nothing
        Me.qtxtPO03.AssociateLabelAutoSize = False
        Me.qtxtPO03.AssociateLabelHighlightOnFocus = False
        Me.qtxtPO03.AssociateLabelPadding = 0
        Me.qtxtPO03.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qcpPositionNotSet
        Me.qtxtPO03.AssociateLabelText = Nothing
        Me.qtxtPO03.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPO03.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPO03.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPO03.ChangeBackColorOnFocus = True
        Me.qtxtPO03.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.qcsGeneric
        Me.qtxtPO03.Editable = True
        Me.qtxtPO03.EnforceLowerCase = False
        Me.qtxtPO03.EnforceNormalCase = False
        Me.qtxtPO03.EnforceUpperCase = False
        Me.qtxtPO03.HasAssociateLabel = False
        Me.qtxtPO03.Location = New System.Drawing.Point(383, 185)
        Me.qtxtPO03.MaxLength = 6
        Me.qtxtPO03.MoneyPrecision = 2
        Me.qtxtPO03.Name = "qtxtPO03"
        Me.qtxtPO03.Size = New System.Drawing.Size(63, 20)
        Me.qtxtPO03.TabIndex = 16
        '
        'qtxtPO02
        '
        Me.qtxtPO02.AllowNegativeNumbers = False
        Me.qtxtPO02.AssociateLabel = Nothing
        Me.qtxtPO02.AssociateLabelAutoSize = False
        Me.qtxtPO02.AssociateLabelHighlightOnFocus = False
        Me.qtxtPO02.AssociateLabelPadding = 0
        Me.qtxtPO02.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qcpPositionNotSet
        Me.qtxtPO02.AssociateLabelText = Nothing
        Me.qtxtPO02.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPO02.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPO02.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPO02.ChangeBackColorOnFocus = True
        Me.qtxtPO02.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.qcsGeneric
        Me.qtxtPO02.Editable = True
        Me.qtxtPO02.EnforceLowerCase = False
        Me.qtxtPO02.EnforceNormalCase = False
        Me.qtxtPO02.EnforceUpperCase = False
        Me.qtxtPO02.HasAssociateLabel = False
        Me.qtxtPO02.Location = New System.Drawing.Point(314, 185)
        Me.qtxtPO02.MaxLength = 6
        Me.qtxtPO02.MoneyPrecision = 2
        Me.qtxtPO02.Name = "qtxtPO02"
        Me.qtxtPO02.Size = New System.Drawing.Size(63, 20)
        Me.qtxtPO02.TabIndex = 15
        '
        'qtxtPO01
        '
        Me.qtxtPO01.AllowNegativeNumbers = False
        Me.qtxtPO01.AssociateLabel = Nothing
        Me.qtxtPO01.AssociateLabelAutoSize = False
        Me.qtxtPO01.AssociateLabelHighlightOnFocus = False
        Me.qtxtPO01.AssociateLabelPadding = 0
        Me.qtxtPO01.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qcpPositionNotSet
        Me.qtxtPO01.AssociateLabelText = Nothing
        Me.qtxtPO01.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPO01.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPO01.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPO01.ChangeBackColorOnFocus = True
        Me.qtxtPO01.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.qcsGeneric
        Me.qtxtPO01.Editable = True
        Me.qtxtPO01.EnforceLowerCase = False
        Me.qtxtPO01.EnforceNormalCase = False
        Me.qtxtPO01.EnforceUpperCase = False
        Me.qtxtPO01.HasAssociateLabel = False
        Me.qtxtPO01.Location = New System.Drawing.Point(245, 185)
        Me.qtxtPO01.MaxLength = 6
        Me.qtxtPO01.MoneyPrecision = 2
        Me.qtxtPO01.Name = "qtxtPO01"
        Me.qtxtPO01.Size = New System.Drawing.Size(63, 20)
        Me.qtxtPO01.TabIndex = 14
        '
        'qtxtReq05
        '
        Me.qtxtReq05.AllowNegativeNumbers = False
        Me.qtxtReq05.AssociateLabel = Nothing
        Me.qtxtReq05.AssociateLabelAutoSize = False
        Me.qtxtReq05.AssociateLabelHighlightOnFocus = False
        Me.qtxtReq05.AssociateLabelPadding = 0
        Me.qtxtReq05.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qcpPositionNotSet
        Me.qtxtReq05.AssociateLabelText = Nothing
        Me.qtxtReq05.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtReq05.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtReq05.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtReq05.ChangeBackColorOnFocus = True
        Me.qtxtReq05.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.qcsGeneric
        Me.qtxtReq05.Editable = True
        Me.qtxtReq05.EnforceLowerCase = False
        Me.qtxtReq05.EnforceNormalCase = False
        Me.qtxtReq05.EnforceUpperCase = False
        Me.qtxtReq05.HasAssociateLabel = False
        Me.qtxtReq05.Location = New System.Drawing.Point(521, 152)
        Me.qtxtReq05.MaxLength = 6
        Me.qtxtReq05.MoneyPrecision = 2
        Me.qtxtReq05.Name = "qtxtReq05"
        Me.qtxtReq05.Size = New System.Drawing.Size(63, 20)
        Me.qtxtReq05.TabIndex = 13
        '
        'qtxtReq04
        '
        Me.qtxtReq04.AllowNegativeNumbers = False
        Me.qtxtReq04.AssociateLabel = Nothing
        Me.qtxtReq04.AssociateLabelAutoSize = False
        Me.qtxtReq04.AssociateLabelHighlightOnFocus = False
        Me.qtxtReq04.AssociateLabelPadding = 0
        Me.qtxtReq04.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qcpPositionNotSet
        Me.qtxtReq04.AssociateLabelText = Nothing
        Me.qtxtReq04.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtReq04.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtReq04.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtReq04.ChangeBackColorOnFocus = True
        Me.qtxtReq04.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.qcsGeneric
        Me.qtxtReq04.Editable = True
        Me.qtxtReq04.EnforceLowerCase = False
        Me.qtxtReq04.EnforceNormalCase = False
        Me.qtxtReq04.EnforceUpperCase = False
        Me.qtxtReq04.HasAssociateLabel = False
        Me.qtxtReq04.Location = New System.Drawing.Point(452, 152)
        Me.qtxtReq04.MaxLength = 6
        Me.qtxtReq04.MoneyPrecision = 2
        Me.qtxtReq04.Name = "qtxtReq04"
        Me.qtxtReq04.Size = New System.Drawing.Size(63, 20)
        Me.qtxtReq04.TabIndex = 12
        '
        'qtxtReq03
        '
        Me.qtxtReq03.AllowNegativeNumbers = False
        Me.qtxtReq03.AssociateLabel = Nothing
        Me.qtxtReq03.AssociateLabelAutoSize = False
        Me.qtxtReq03.AssociateLabelHighlightOnFocus = False
        Me.qtxtReq03.AssociateLabelPadding = 0
        Me.qtxtReq03.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qcpPositionNotSet
        Me.qtxtReq03.AssociateLabelText = Nothing
        Me.qtxtReq03.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtReq03.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtReq03.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtReq03.ChangeBackColorOnFocus = True
        Me.qtxtReq03.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.qcsGeneric
        Me.qtxtReq03.Editable = True
        Me.qtxtReq03.EnforceLowerCase = False
        Me.qtxtReq03.EnforceNormalCase = False
        Me.qtxtReq03.EnforceUpperCase = False
        Me.qtxtReq03.HasAssociateLabel = False
        Me.qtxtReq03.Location = New System.Drawing.Point(383, 152)
        Me.qtxtReq03.MaxLength = 6
        Me.qtxtReq03.MoneyPrecision = 2
        Me.qtxtReq03.Name = "qtxtReq03"
        Me.qtxtReq03.Size = New System.Drawing.Size(63, 20)
        Me.qtxtReq03.TabIndex = 11
        '
        'qtxtReq02
        '
        Me.qtxtReq02.AllowNegativeNumbers = False
        Me.qtxtReq02.AssociateLabel = Nothing
        Me.qtxtReq02.AssociateLabelAutoSize = False
        Me.qtxtReq02.AssociateLabelHighlightOnFocus = False
        Me.qtxtReq02.AssociateLabelPadding = 0
        Me.qtxtReq02.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qcpPositionNotSet
        Me.qtxtReq02.AssociateLabelText = Nothing
        Me.qtxtReq02.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtReq02.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtReq02.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtReq02.ChangeBackColorOnFocus = True
        Me.qtxtReq02.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.qcsGeneric
        Me.qtxtReq02.Editable = True
        Me.qtxtReq02.EnforceLowerCase = False
        Me.qtxtReq02.EnforceNormalCase = False
        Me.qtxtReq02.EnforceUpperCase = False
        Me.qtxtReq02.HasAssociateLabel = False
        Me.qtxtReq02.Location = New System.Drawing.Point(314, 152)
        Me.qtxtReq02.MaxLength = 6
        Me.qtxtReq02.MoneyPrecision = 2
        Me.qtxtReq02.Name = "qtxtReq02"
        Me.qtxtReq02.Size = New System.Drawing.Size(63, 20)
        Me.qtxtReq02.TabIndex = 10
        '
        'qtxtReq01
        '
        Me.qtxtReq01.AllowNegativeNumbers = False
        Me.qtxtReq01.AssociateLabel = Nothing
        Me.qtxtReq01.AssociateLabelAutoSize = False
        Me.qtxtReq01.AssociateLabelHighlightOnFocus = False
        Me.qtxtReq01.AssociateLabelPadding = 0
        Me.qtxtReq01.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qcpPositionNotSet
        Me.qtxtReq01.AssociateLabelText = Nothing
        Me.qtxtReq01.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtReq01.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtReq01.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtReq01.ChangeBackColorOnFocus = True
        Me.qtxtReq01.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.qcsGeneric
        Me.qtxtReq01.Editable = True
        Me.qtxtReq01.EnforceLowerCase = False
        Me.qtxtReq01.EnforceNormalCase = False
        Me.qtxtReq01.EnforceUpperCase = False
        Me.qtxtReq01.HasAssociateLabel = False
        Me.qtxtReq01.Location = New System.Drawing.Point(245, 152)
        Me.qtxtReq01.MaxLength = 6
        Me.qtxtReq01.MoneyPrecision = 2
        Me.qtxtReq01.Name = "qtxtReq01"
        Me.qtxtReq01.Size = New System.Drawing.Size(63, 20)
        Me.qtxtReq01.TabIndex = 9
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(277, 90)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(31, 13)
        Me.Label8.TabIndex = 72
        Me.Label8.Text = "times"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(314, 90)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(86, 13)
        Me.Label9.TabIndex = 75
        Me.Label9.Text = "Special Format : "
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(164, 90)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(75, 13)
        Me.Label7.TabIndex = 70
        Me.Label7.Text = "Print Line-up : "
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(200, 255)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(39, 13)
        Me.Label6.TabIndex = 68
        Me.Label6.Text = "Sites : "
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(170, 222)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(69, 13)
        Me.Label2.TabIndex = 66
        Me.Label2.Text = "P.O. Types : "
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(198, 189)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(41, 13)
        Me.Label5.TabIndex = 65
        Me.Label5.Text = "P.O. #:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(196, 156)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(43, 13)
        Me.Label4.TabIndex = 62
        Me.Label4.Text = "Req. #:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'qdatPOPrint
        '
        Me.qdatPOPrint.AssociateLabel = Nothing
        Me.qdatPOPrint.AssociateLabelAutoSize = False
        Me.qdatPOPrint.AssociateLabelHighlightOnFocus = False
        Me.qdatPOPrint.AssociateLabelPadding = 0
        Me.qdatPOPrint.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qcpPositionNotSet
        Me.qdatPOPrint.AssociateLabelText = Nothing
        Me.qdatPOPrint.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdatPOPrint.CustomFormat = "MM/dd/yyyy"
        Me.qdatPOPrint.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.qcsNoError
        Me.qdatPOPrint.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.qcsDateOnly
        Me.qdatPOPrint.Editable = True
        Me.qdatPOPrint.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdatPOPrint.HasAssociateLabel = False
        Me.qdatPOPrint.Location = New System.Drawing.Point(245, 53)
        Me.qdatPOPrint.Name = "qdatPOPrint"
        Me.qdatPOPrint.Size = New System.Drawing.Size(89, 20)
        Me.qdatPOPrint.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.qcsMMddyyyy
        Me.qdatPOPrint.TabIndex = 1
        Me.qdatPOPrint.TabStop = False
        Me.qdatPOPrint.Value = New Date(2011, 1, 31, 0, 0, 0, 0)
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(174, 123)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(65, 13)
        Me.Label3.TabIndex = 61
        Me.Label3.Text = "Buyer Code:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(80, 54)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(159, 18)
        Me.Label1.TabIndex = 51
        Me.Label1.Text = "P.O. Print Date : "
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'tabSelections
        '
        Me.tabSelections.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tabSelections.Controls.Add(Me.pageMain)
        Me.tabSelections.Location = New System.Drawing.Point(15, 13)
        Me.tabSelections.Name = "tabSelections"
        Me.tabSelections.SelectedIndex = 0
        Me.tabSelections.Size = New System.Drawing.Size(809, 453)
        Me.tabSelections.TabIndex = 0
        '
        'ucPOX700
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.tabSelections)
        Me.Name = "ucPOX700"
        Me.Size = New System.Drawing.Size(835, 488)
        Me.pageMain.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.tabSelections.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pageMain As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents tabSelections As System.Windows.Forms.TabControl
    Friend WithEvents qtxtBuyr05 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtBuyr04 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtBuyr03 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtBuyr02 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtBuyr01 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtLineUp As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtFormat As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSite10 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSite09 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSite08 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSite07 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSite06 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSite05 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSite04 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSite03 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSite02 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSite01 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtType10 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtType09 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtType08 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtType07 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtType06 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtType05 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtType04 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtType03 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtType02 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtType01 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPO05 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPO04 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPO03 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPO02 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPO01 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtReq05 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtReq04 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtReq03 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtReq02 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtReq01 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents qdatPOPrint As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents qbtnSiteSelect As TELTANORSystem.GUI.Controls.TELTANORCommandButton

End Class
