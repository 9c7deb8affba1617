<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucPOX800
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
        Me.qtxtBuyr05.Editable = True
        Me.qtxtBuyr05.Location = New System.Drawing.Point(425, 120)
        Me.qtxtBuyr05.MaxLength = 4
        Me.qtxtBuyr05.Name = "qtxtBuyr05"
        Me.qtxtBuyr05.Size = New System.Drawing.Size(32, 20)
        Me.qtxtBuyr05.TabIndex = 8
        '
        'qtxtBuyr04
        '
        Me.qtxtBuyr04.Editable = True
        Me.qtxtBuyr04.Location = New System.Drawing.Point(380, 120)
        Me.qtxtBuyr04.MaxLength = 4
        Me.qtxtBuyr04.Name = "qtxtBuyr04"
        Me.qtxtBuyr04.Size = New System.Drawing.Size(32, 20)
        Me.qtxtBuyr04.TabIndex = 7
        '
        'qtxtBuyr03
        '
        Me.qtxtBuyr03.Editable = True
        Me.qtxtBuyr03.Location = New System.Drawing.Point(335, 120)
        Me.qtxtBuyr03.MaxLength = 4
        Me.qtxtBuyr03.Name = "qtxtBuyr03"
        Me.qtxtBuyr03.Size = New System.Drawing.Size(32, 20)
        Me.qtxtBuyr03.TabIndex = 6
        '
        'qtxtBuyr02
        '
        Me.qtxtBuyr02.Editable = True
        Me.qtxtBuyr02.Location = New System.Drawing.Point(290, 120)
        Me.qtxtBuyr02.MaxLength = 4
        Me.qtxtBuyr02.Name = "qtxtBuyr02"
        Me.qtxtBuyr02.Size = New System.Drawing.Size(32, 20)
        Me.qtxtBuyr02.TabIndex = 5
        '
        'qtxtBuyr01
        '
        Me.qtxtBuyr01.Editable = True
        Me.qtxtBuyr01.Location = New System.Drawing.Point(245, 120)
        Me.qtxtBuyr01.MaxLength = 4
        Me.qtxtBuyr01.Name = "qtxtBuyr01"
        Me.qtxtBuyr01.Size = New System.Drawing.Size(32, 20)
        Me.qtxtBuyr01.TabIndex = 4
        '
        'qtxtLineUp
        '
        Me.qtxtLineUp.Editable = True
        Me.qtxtLineUp.Location = New System.Drawing.Point(245, 86)
        Me.qtxtLineUp.MaxLength = 1
        Me.qtxtLineUp.Name = "qtxtLineUp"
        Me.qtxtLineUp.Size = New System.Drawing.Size(26, 20)
        Me.qtxtLineUp.TabIndex = 2
        '
        'qbtnSiteSelect
        '
        Me.qbtnSiteSelect.Location = New System.Drawing.Point(140, 251)
        Me.qbtnSiteSelect.Name = "qbtnSiteSelect"
        Me.qbtnSiteSelect.Size = New System.Drawing.Size(54, 21)
        Me.qbtnSiteSelect.TabIndex = 29
        Me.qbtnSiteSelect.Text = "Select"
        Me.qbtnSiteSelect.UseVisualStyleBackColor = True
        '
        'qtxtFormat
        '
        Me.qtxtFormat.Editable = True
        Me.qtxtFormat.Location = New System.Drawing.Point(397, 86)
        Me.qtxtFormat.MaxLength = 2
        Me.qtxtFormat.Name = "qtxtFormat"
        Me.qtxtFormat.Size = New System.Drawing.Size(33, 20)
        Me.qtxtFormat.TabIndex = 3
        '
        'qtxtSite10
        '
        Me.qtxtSite10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSite10.Editable = False
        Me.qtxtSite10.Location = New System.Drawing.Point(643, 251)
        Me.qtxtSite10.MaxLength = 4
        Me.qtxtSite10.Name = "qtxtSite10"
        Me.qtxtSite10.ReadOnly = True
        Me.qtxtSite10.Size = New System.Drawing.Size(36, 20)
        Me.qtxtSite10.TabIndex = 38
        Me.qtxtSite10.TabStop = False
        '
        'qtxtSite09
        '
        Me.qtxtSite09.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSite09.Editable = False
        Me.qtxtSite09.Location = New System.Drawing.Point(599, 251)
        Me.qtxtSite09.MaxLength = 4
        Me.qtxtSite09.Name = "qtxtSite09"
        Me.qtxtSite09.ReadOnly = True
        Me.qtxtSite09.Size = New System.Drawing.Size(36, 20)
        Me.qtxtSite09.TabIndex = 37
        Me.qtxtSite09.TabStop = False
        '
        'qtxtSite08
        '
        Me.qtxtSite08.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSite08.Editable = False
        Me.qtxtSite08.Location = New System.Drawing.Point(555, 251)
        Me.qtxtSite08.MaxLength = 4
        Me.qtxtSite08.Name = "qtxtSite08"
        Me.qtxtSite08.ReadOnly = True
        Me.qtxtSite08.Size = New System.Drawing.Size(36, 20)
        Me.qtxtSite08.TabIndex = 36
        Me.qtxtSite08.TabStop = False
        '
        'qtxtSite07
        '
        Me.qtxtSite07.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSite07.Editable = False
        Me.qtxtSite07.Location = New System.Drawing.Point(511, 251)
        Me.qtxtSite07.MaxLength = 4
        Me.qtxtSite07.Name = "qtxtSite07"
        Me.qtxtSite07.ReadOnly = True
        Me.qtxtSite07.Size = New System.Drawing.Size(36, 20)
        Me.qtxtSite07.TabIndex = 35
        Me.qtxtSite07.TabStop = False
        '
        'qtxtSite06
        '
        Me.qtxtSite06.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSite06.Editable = False
        Me.qtxtSite06.Location = New System.Drawing.Point(467, 251)
        Me.qtxtSite06.MaxLength = 4
        Me.qtxtSite06.Name = "qtxtSite06"
        Me.qtxtSite06.ReadOnly = True
        Me.qtxtSite06.Size = New System.Drawing.Size(36, 20)
        Me.qtxtSite06.TabIndex = 34
        Me.qtxtSite06.TabStop = False
        '
        'qtxtSite05
        '
        Me.qtxtSite05.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSite05.Editable = False
        Me.qtxtSite05.Location = New System.Drawing.Point(423, 251)
        Me.qtxtSite05.MaxLength = 4
        Me.qtxtSite05.Name = "qtxtSite05"
        Me.qtxtSite05.ReadOnly = True
        Me.qtxtSite05.Size = New System.Drawing.Size(36, 20)
        Me.qtxtSite05.TabIndex = 33
        Me.qtxtSite05.TabStop = False
        '
        'qtxtSite04
        '
        Me.qtxtSite04.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSite04.Editable = False
        Me.qtxtSite04.Location = New System.Drawing.Point(379, 251)
        Me.qtxtSite04.MaxLength = 4
        Me.qtxtSite04.Name = "qtxtSite04"
        Me.qtxtSite04.ReadOnly = True
        Me.qtxtSite04.Size = New System.Drawing.Size(36, 20)
        Me.qtxtSite04.TabIndex = 32
        Me.qtxtSite04.TabStop = False
        '
        'qtxtSite03
        '
        Me.qtxtSite03.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSite03.Editable = False
        Me.qtxtSite03.Location = New System.Drawing.Point(335, 251)
        Me.qtxtSite03.MaxLength = 4
        Me.qtxtSite03.Name = "qtxtSite03"
        Me.qtxtSite03.ReadOnly = True
        Me.qtxtSite03.Size = New System.Drawing.Size(36, 20)
        Me.qtxtSite03.TabIndex = 31
        Me.qtxtSite03.TabStop = False
        '
        'qtxtSite02
        '
        Me.qtxtSite02.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSite02.Editable = False
        Me.qtxtSite02.Location = New System.Drawing.Point(291, 251)
        Me.qtxtSite02.MaxLength = 4
        Me.qtxtSite02.Name = "qtxtSite02"
        Me.qtxtSite02.ReadOnly = True
        Me.qtxtSite02.Size = New System.Drawing.Size(36, 20)
        Me.qtxtSite02.TabIndex = 30
        Me.qtxtSite02.TabStop = False
        '
        'qtxtSite01
        '
        Me.qtxtSite01.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSite01.Editable = False
        Me.qtxtSite01.Location = New System.Drawing.Point(245, 251)
        Me.qtxtSite01.MaxLength = 4
        Me.qtxtSite01.Name = "qtxtSite01"
        Me.qtxtSite01.ReadOnly = True
        Me.qtxtSite01.Size = New System.Drawing.Size(36, 20)
        Me.qtxtSite01.TabIndex = 29
        Me.qtxtSite01.TabStop = False
        '
        'qtxtPO05
        '
        Me.qtxtPO05.Editable = True
        Me.qtxtPO05.Location = New System.Drawing.Point(521, 185)
        Me.qtxtPO05.MaxLength = 6
        Me.qtxtPO05.Name = "qtxtPO05"
        Me.qtxtPO05.Size = New System.Drawing.Size(63, 20)
        Me.qtxtPO05.TabIndex = 18
        '
        'qtxtType10
        '
        Me.qtxtType10.Editable = True
        Me.qtxtType10.Location = New System.Drawing.Point(573, 219)
        Me.qtxtType10.MaxLength = 2
        Me.qtxtType10.Name = "qtxtType10"
        Me.qtxtType10.Size = New System.Drawing.Size(28, 20)
        Me.qtxtType10.TabIndex = 28
        '
        'qtxtType09
        '
        Me.qtxtType09.Editable = True
        Me.qtxtType09.Location = New System.Drawing.Point(537, 219)
        Me.qtxtType09.MaxLength = 2
        Me.qtxtType09.Name = "qtxtType09"
        Me.qtxtType09.Size = New System.Drawing.Size(28, 20)
        Me.qtxtType09.TabIndex = 27
        '
        'qtxtType08
        '
        Me.qtxtType08.Editable = True
        Me.qtxtType08.Location = New System.Drawing.Point(501, 219)
        Me.qtxtType08.MaxLength = 2
        Me.qtxtType08.Name = "qtxtType08"
        Me.qtxtType08.Size = New System.Drawing.Size(28, 20)
        Me.qtxtType08.TabIndex = 26
        '
        'qtxtType07
        '
        Me.qtxtType07.Editable = True
        Me.qtxtType07.Location = New System.Drawing.Point(465, 219)
        Me.qtxtType07.MaxLength = 2
        Me.qtxtType07.Name = "qtxtType07"
        Me.qtxtType07.Size = New System.Drawing.Size(28, 20)
        Me.qtxtType07.TabIndex = 25
        '
        'qtxtType06
        '
        Me.qtxtType06.Editable = True
        Me.qtxtType06.Location = New System.Drawing.Point(427, 219)
        Me.qtxtType06.MaxLength = 2
        Me.qtxtType06.Name = "qtxtType06"
        Me.qtxtType06.Size = New System.Drawing.Size(28, 20)
        Me.qtxtType06.TabIndex = 24
        '
        'qtxtType05
        '
        Me.qtxtType05.Editable = True
        Me.qtxtType05.Location = New System.Drawing.Point(391, 219)
        Me.qtxtType05.MaxLength = 2
        Me.qtxtType05.Name = "qtxtType05"
        Me.qtxtType05.Size = New System.Drawing.Size(28, 20)
        Me.qtxtType05.TabIndex = 23
        '
        'qtxtType04
        '
        Me.qtxtType04.Editable = True
        Me.qtxtType04.Location = New System.Drawing.Point(355, 219)
        Me.qtxtType04.MaxLength = 2
        Me.qtxtType04.Name = "qtxtType04"
        Me.qtxtType04.Size = New System.Drawing.Size(28, 20)
        Me.qtxtType04.TabIndex = 22
        '
        'qtxtType03
        '
        Me.qtxtType03.Editable = True
        Me.qtxtType03.Location = New System.Drawing.Point(319, 219)
        Me.qtxtType03.MaxLength = 2
        Me.qtxtType03.Name = "qtxtType03"
        Me.qtxtType03.Size = New System.Drawing.Size(28, 20)
        Me.qtxtType03.TabIndex = 21
        '
        'qtxtType02
        '
        Me.qtxtType02.Editable = True
        Me.qtxtType02.Location = New System.Drawing.Point(283, 219)
        Me.qtxtType02.MaxLength = 2
        Me.qtxtType02.Name = "qtxtType02"
        Me.qtxtType02.Size = New System.Drawing.Size(28, 20)
        Me.qtxtType02.TabIndex = 20
        '
        'qtxtType01
        '
        Me.qtxtType01.Editable = True
        Me.qtxtType01.Location = New System.Drawing.Point(245, 219)
        Me.qtxtType01.MaxLength = 2
        Me.qtxtType01.Name = "qtxtType01"
        Me.qtxtType01.Size = New System.Drawing.Size(28, 20)
        Me.qtxtType01.TabIndex = 19
        '
        'qtxtPO04
        '
        Me.qtxtPO04.Editable = True
        Me.qtxtPO04.Location = New System.Drawing.Point(452, 185)
        Me.qtxtPO04.MaxLength = 6
        Me.qtxtPO04.Name = "qtxtPO04"
        Me.qtxtPO04.Size = New System.Drawing.Size(63, 20)
        Me.qtxtPO04.TabIndex = 17
        '
        'qtxtPO03
        '
        Me.qtxtPO03.Editable = True
        Me.qtxtPO03.Location = New System.Drawing.Point(383, 185)
        Me.qtxtPO03.MaxLength = 6
        Me.qtxtPO03.Name = "qtxtPO03"
        Me.qtxtPO03.Size = New System.Drawing.Size(63, 20)
        Me.qtxtPO03.TabIndex = 16
        '
        'qtxtPO02
        '
        Me.qtxtPO02.Editable = True
        Me.qtxtPO02.Location = New System.Drawing.Point(314, 185)
        Me.qtxtPO02.MaxLength = 6
        Me.qtxtPO02.Name = "qtxtPO02"
        Me.qtxtPO02.Size = New System.Drawing.Size(63, 20)
        Me.qtxtPO02.TabIndex = 15
        '
        'qtxtPO01
        '
        Me.qtxtPO01.Editable = True
        Me.qtxtPO01.Location = New System.Drawing.Point(245, 185)
        Me.qtxtPO01.MaxLength = 6
        Me.qtxtPO01.Name = "qtxtPO01"
        Me.qtxtPO01.Size = New System.Drawing.Size(63, 20)
        Me.qtxtPO01.TabIndex = 14
        '
        'qtxtReq05
        '
        Me.qtxtReq05.Editable = True
        Me.qtxtReq05.Location = New System.Drawing.Point(521, 152)
        Me.qtxtReq05.MaxLength = 6
        Me.qtxtReq05.Name = "qtxtReq05"
        Me.qtxtReq05.Size = New System.Drawing.Size(63, 20)
        Me.qtxtReq05.TabIndex = 13
        '
        'qtxtReq04
        '
        Me.qtxtReq04.Editable = True
        Me.qtxtReq04.Location = New System.Drawing.Point(452, 152)
        Me.qtxtReq04.MaxLength = 6
        Me.qtxtReq04.Name = "qtxtReq04"
        Me.qtxtReq04.Size = New System.Drawing.Size(63, 20)
        Me.qtxtReq04.TabIndex = 12
        '
        'qtxtReq03
        '
        Me.qtxtReq03.Editable = True
        Me.qtxtReq03.Location = New System.Drawing.Point(383, 152)
        Me.qtxtReq03.MaxLength = 6
        Me.qtxtReq03.Name = "qtxtReq03"
        Me.qtxtReq03.Size = New System.Drawing.Size(63, 20)
        Me.qtxtReq03.TabIndex = 11
        '
        'qtxtReq02
        '
        Me.qtxtReq02.Editable = True
        Me.qtxtReq02.Location = New System.Drawing.Point(314, 152)
        Me.qtxtReq02.MaxLength = 6
        Me.qtxtReq02.Name = "qtxtReq02"
        Me.qtxtReq02.Size = New System.Drawing.Size(63, 20)
        Me.qtxtReq02.TabIndex = 10
        '
        'qtxtReq01
        '
        Me.qtxtReq01.Editable = True
        Me.qtxtReq01.Location = New System.Drawing.Point(245, 152)
        Me.qtxtReq01.MaxLength = 6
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
        Me.qdatPOPrint.CustomFormat = "MM/dd/yyyy"
        Me.qdatPOPrint.Editable = True
        Me.qdatPOPrint.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdatPOPrint.Location = New System.Drawing.Point(245, 53)
        Me.qdatPOPrint.Name = "qdatPOPrint"
        Me.qdatPOPrint.Size = New System.Drawing.Size(89, 20)
        Me.qdatPOPrint.TabIndex = 1
        Me.qdatPOPrint.TabStop = False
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
        'ucPOX800
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.tabSelections)
        Me.Name = "ucPOX800"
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
