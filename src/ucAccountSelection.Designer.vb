<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucAccountSelection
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
        Me.grpAcctSelect = New System.Windows.Forms.GroupBox()
        Me.qacct01 = New TELTANORSystem.GUI.Controls.TELTANORAccountClass()
        Me.qacct02 = New TELTANORSystem.GUI.Controls.TELTANORAccountClass()
        Me.qacct03 = New TELTANORSystem.GUI.Controls.TELTANORAccountClass()
        Me.qacct04 = New TELTANORSystem.GUI.Controls.TELTANORAccountClass()
        Me.qacct05 = New TELTANORSystem.GUI.Controls.TELTANORAccountClass()
        Me.qacct06 = New TELTANORSystem.GUI.Controls.TELTANORAccountClass()
        Me.qacct07 = New TELTANORSystem.GUI.Controls.TELTANORAccountClass()
        Me.qacct08 = New TELTANORSystem.GUI.Controls.TELTANORAccountClass()
        Me.qacct09 = New TELTANORSystem.GUI.Controls.TELTANORAccountClass()
        Me.qacct10 = New TELTANORSystem.GUI.Controls.TELTANORAccountClass()
        Me.grpRangeSelect = New System.Windows.Forms.GroupBox()
        Me.lblField1 = New System.Windows.Forms.Label()
        Me.lblFrom1 = New System.Windows.Forms.Label()
        Me.lblTo1 = New System.Windows.Forms.Label()
        Me.lblField2 = New System.Windows.Forms.Label()
        Me.lblFrom2 = New System.Windows.Forms.Label()
        Me.lblTo2 = New System.Windows.Forms.Label()
        Me.cboFieldName1 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.txtRangeFrom01 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.txtRangeTo01 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.cboFieldName2 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.txtRangeFrom02 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.txtRangeTo02 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.cboFieldName3 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.txtRangeFrom03 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.txtRangeTo03 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.cboFieldName4 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.txtRangeFrom04 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.txtRangeTo04 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.cboFieldName5 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.txtRangeFrom05 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.txtRangeTo05 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.cboFieldName6 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.txtRangeFrom06 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.txtRangeTo06 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.cboFieldName7 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.txtRangeFrom07 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.txtRangeTo07 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.cboFieldName8 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.txtRangeFrom08 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.txtRangeTo08 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.cboFieldName9 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.txtRangeFrom09 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.txtRangeTo09 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.cboFieldName10 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.txtRangeFrom10 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.txtRangeTo10 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.cboFieldName11 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.txtRangeFrom11 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.txtRangeTo11 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.cboFieldName12 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.txtRangeFrom12 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.txtRangeTo12 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.grpAcctSelect.SuspendLayout()
        Me.grpRangeSelect.SuspendLayout()
        Me.SuspendLayout()
        '
        'grpAcctSelect
        '
        Me.grpAcctSelect.Controls.Add(Me.qacct10)
        Me.grpAcctSelect.Controls.Add(Me.qacct09)
        Me.grpAcctSelect.Controls.Add(Me.qacct08)
        Me.grpAcctSelect.Controls.Add(Me.qacct07)
        Me.grpAcctSelect.Controls.Add(Me.qacct06)
        Me.grpAcctSelect.Controls.Add(Me.qacct05)
        Me.grpAcctSelect.Controls.Add(Me.qacct04)
        Me.grpAcctSelect.Controls.Add(Me.qacct03)
        Me.grpAcctSelect.Controls.Add(Me.qacct02)
        Me.grpAcctSelect.Controls.Add(Me.qacct01)
        Me.grpAcctSelect.Location = New System.Drawing.Point(8, 4)
        Me.grpAcctSelect.Name = "grpAcctSelect"
        Me.grpAcctSelect.Size = New System.Drawing.Size(630, 145)
        Me.grpAcctSelect.TabIndex = 0
        Me.grpAcctSelect.TabStop = False
        Me.grpAcctSelect.Text = "Account Selection"
        '
        'qacct01
        '
        Me.qacct01.Location = New System.Drawing.Point(12, 20)
        Me.qacct01.Name = "qacct01"
        Me.qacct01.Size = New System.Drawing.Size(290, 21)
        Me.qacct01.TabIndex = 0
        '
        'qacct02
        '
        Me.qacct02.Location = New System.Drawing.Point(12, 44)
        Me.qacct02.Name = "qacct02"
        Me.qacct02.Size = New System.Drawing.Size(290, 21)
        Me.qacct02.TabIndex = 1
        '
        'qacct03
        '
        Me.qacct03.Location = New System.Drawing.Point(12, 68)
        Me.qacct03.Name = "qacct03"
        Me.qacct03.Size = New System.Drawing.Size(290, 21)
        Me.qacct03.TabIndex = 2
        '
        'qacct04
        '
        Me.qacct04.Location = New System.Drawing.Point(12, 92)
        Me.qacct04.Name = "qacct04"
        Me.qacct04.Size = New System.Drawing.Size(290, 21)
        Me.qacct04.TabIndex = 3
        '
        'qacct05
        '
        Me.qacct05.Location = New System.Drawing.Point(12, 116)
        Me.qacct05.Name = "qacct05"
        Me.qacct05.Size = New System.Drawing.Size(290, 21)
        Me.qacct05.TabIndex = 4
        '
        'qacct06
        '
        Me.qacct06.Location = New System.Drawing.Point(318, 20)
        Me.qacct06.Name = "qacct06"
        Me.qacct06.Size = New System.Drawing.Size(290, 21)
        Me.qacct06.TabIndex = 5
        '
        'qacct07
        '
        Me.qacct07.Location = New System.Drawing.Point(318, 44)
        Me.qacct07.Name = "qacct07"
        Me.qacct07.Size = New System.Drawing.Size(290, 21)
        Me.qacct07.TabIndex = 6
        '
        'qacct08
        '
        Me.qacct08.Location = New System.Drawing.Point(318, 68)
        Me.qacct08.Name = "qacct08"
        Me.qacct08.Size = New System.Drawing.Size(290, 21)
        Me.qacct08.TabIndex = 7
        '
        'qacct09
        '
        Me.qacct09.Location = New System.Drawing.Point(318, 92)
        Me.qacct09.Name = "qacct09"
        Me.qacct09.Size = New System.Drawing.Size(290, 21)
        Me.qacct09.TabIndex = 8
        '
        'qacct10
        '
        Me.qacct10.Location = New System.Drawing.Point(318, 116)
        Me.qacct10.Name = "qacct10"
        Me.qacct10.Size = New System.Drawing.Size(290, 21)
        Me.qacct10.TabIndex = 9
        '
        'grpRangeSelect
        '
        Me.grpRangeSelect.Controls.Add(Me.txtRangeTo12)
        Me.grpRangeSelect.Controls.Add(Me.txtRangeFrom12)
        Me.grpRangeSelect.Controls.Add(Me.cboFieldName12)
        Me.grpRangeSelect.Controls.Add(Me.txtRangeTo11)
        Me.grpRangeSelect.Controls.Add(Me.txtRangeFrom11)
        Me.grpRangeSelect.Controls.Add(Me.cboFieldName11)
        Me.grpRangeSelect.Controls.Add(Me.txtRangeTo10)
        Me.grpRangeSelect.Controls.Add(Me.txtRangeFrom10)
        Me.grpRangeSelect.Controls.Add(Me.cboFieldName10)
        Me.grpRangeSelect.Controls.Add(Me.txtRangeTo09)
        Me.grpRangeSelect.Controls.Add(Me.txtRangeFrom09)
        Me.grpRangeSelect.Controls.Add(Me.cboFieldName9)
        Me.grpRangeSelect.Controls.Add(Me.txtRangeTo08)
        Me.grpRangeSelect.Controls.Add(Me.txtRangeFrom08)
        Me.grpRangeSelect.Controls.Add(Me.cboFieldName8)
        Me.grpRangeSelect.Controls.Add(Me.txtRangeTo07)
        Me.grpRangeSelect.Controls.Add(Me.txtRangeFrom07)
        Me.grpRangeSelect.Controls.Add(Me.cboFieldName7)
        Me.grpRangeSelect.Controls.Add(Me.txtRangeTo06)
        Me.grpRangeSelect.Controls.Add(Me.txtRangeFrom06)
        Me.grpRangeSelect.Controls.Add(Me.cboFieldName6)
        Me.grpRangeSelect.Controls.Add(Me.txtRangeTo05)
        Me.grpRangeSelect.Controls.Add(Me.txtRangeFrom05)
        Me.grpRangeSelect.Controls.Add(Me.cboFieldName5)
        Me.grpRangeSelect.Controls.Add(Me.txtRangeTo04)
        Me.grpRangeSelect.Controls.Add(Me.txtRangeFrom04)
        Me.grpRangeSelect.Controls.Add(Me.cboFieldName4)
        Me.grpRangeSelect.Controls.Add(Me.txtRangeTo03)
        Me.grpRangeSelect.Controls.Add(Me.txtRangeFrom03)
        Me.grpRangeSelect.Controls.Add(Me.cboFieldName3)
        Me.grpRangeSelect.Controls.Add(Me.txtRangeTo02)
        Me.grpRangeSelect.Controls.Add(Me.txtRangeFrom02)
        Me.grpRangeSelect.Controls.Add(Me.cboFieldName2)
        Me.grpRangeSelect.Controls.Add(Me.txtRangeTo01)
        Me.grpRangeSelect.Controls.Add(Me.txtRangeFrom01)
        Me.grpRangeSelect.Controls.Add(Me.cboFieldName1)
        Me.grpRangeSelect.Controls.Add(Me.lblTo2)
        Me.grpRangeSelect.Controls.Add(Me.lblFrom2)
        Me.grpRangeSelect.Controls.Add(Me.lblField2)
        Me.grpRangeSelect.Controls.Add(Me.lblTo1)
        Me.grpRangeSelect.Controls.Add(Me.lblFrom1)
        Me.grpRangeSelect.Controls.Add(Me.lblField1)
        Me.grpRangeSelect.Location = New System.Drawing.Point(8, 153)
        Me.grpRangeSelect.Name = "grpRangeSelect"
        Me.grpRangeSelect.Size = New System.Drawing.Size(630, 182)
        Me.grpRangeSelect.TabIndex = 1
        Me.grpRangeSelect.TabStop = False
        Me.grpRangeSelect.Text = "Field Range Selection"
        '
        'lblField1
        '
        Me.lblField1.Location = New System.Drawing.Point(12, 14)
        Me.lblField1.Name = "lblField1"
        Me.lblField1.Size = New System.Drawing.Size(150, 20)
        Me.lblField1.TabIndex = 100
        Me.lblField1.Text = "Field"
        Me.lblField1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblFrom1
        '
        Me.lblFrom1.Location = New System.Drawing.Point(168, 14)
        Me.lblFrom1.Name = "lblFrom1"
        Me.lblFrom1.Size = New System.Drawing.Size(60, 20)
        Me.lblFrom1.TabIndex = 102
        Me.lblFrom1.Text = "From"
        Me.lblFrom1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTo1
        '
        Me.lblTo1.Location = New System.Drawing.Point(234, 14)
        Me.lblTo1.Name = "lblTo1"
        Me.lblTo1.Size = New System.Drawing.Size(60, 20)
        Me.lblTo1.TabIndex = 104
        Me.lblTo1.Text = "To"
        Me.lblTo1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblField2
        '
        Me.lblField2.Location = New System.Drawing.Point(318, 14)
        Me.lblField2.Name = "lblField2"
        Me.lblField2.Size = New System.Drawing.Size(150, 20)
        Me.lblField2.TabIndex = 101
        Me.lblField2.Text = "Field"
        Me.lblField2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblFrom2
        '
        Me.lblFrom2.Location = New System.Drawing.Point(474, 14)
        Me.lblFrom2.Name = "lblFrom2"
        Me.lblFrom2.Size = New System.Drawing.Size(60, 20)
        Me.lblFrom2.TabIndex = 103
        Me.lblFrom2.Text = "From"
        Me.lblFrom2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTo2
        '
        Me.lblTo2.Location = New System.Drawing.Point(540, 14)
        Me.lblTo2.Name = "lblTo2"
        Me.lblTo2.Size = New System.Drawing.Size(60, 20)
        Me.lblTo2.TabIndex = 105
        Me.lblTo2.Text = "To"
        Me.lblTo2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboFieldName1
        '
        Me.cboFieldName1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboFieldName1.Location = New System.Drawing.Point(12, 34)
        Me.cboFieldName1.Name = "cboFieldName1"
        Me.cboFieldName1.Size = New System.Drawing.Size(150, 21)
        Me.cboFieldName1.TabIndex = 0
        '
        'txtRangeFrom01
        '
        Me.txtRangeFrom01.Location = New System.Drawing.Point(168, 34)
        Me.txtRangeFrom01.MaxLength = 8
        Me.txtRangeFrom01.Name = "txtRangeFrom01"
        Me.txtRangeFrom01.Size = New System.Drawing.Size(60, 20)
        Me.txtRangeFrom01.TabIndex = 1
        '
        'txtRangeTo01
        '
        Me.txtRangeTo01.Location = New System.Drawing.Point(234, 34)
        Me.txtRangeTo01.MaxLength = 8
        Me.txtRangeTo01.Name = "txtRangeTo01"
        Me.txtRangeTo01.Size = New System.Drawing.Size(60, 20)
        Me.txtRangeTo01.TabIndex = 2
        '
        'cboFieldName2
        '
        Me.cboFieldName2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboFieldName2.Location = New System.Drawing.Point(12, 58)
        Me.cboFieldName2.Name = "cboFieldName2"
        Me.cboFieldName2.Size = New System.Drawing.Size(150, 21)
        Me.cboFieldName2.TabIndex = 3
        '
        'txtRangeFrom02
        '
        Me.txtRangeFrom02.Location = New System.Drawing.Point(168, 58)
        Me.txtRangeFrom02.MaxLength = 8
        Me.txtRangeFrom02.Name = "txtRangeFrom02"
        Me.txtRangeFrom02.Size = New System.Drawing.Size(60, 20)
        Me.txtRangeFrom02.TabIndex = 4
        '
        'txtRangeTo02
        '
        Me.txtRangeTo02.Location = New System.Drawing.Point(234, 58)
        Me.txtRangeTo02.MaxLength = 8
        Me.txtRangeTo02.Name = "txtRangeTo02"
        Me.txtRangeTo02.Size = New System.Drawing.Size(60, 20)
        Me.txtRangeTo02.TabIndex = 5
        '
        'cboFieldName3
        '
        Me.cboFieldName3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboFieldName3.Location = New System.Drawing.Point(12, 82)
        Me.cboFieldName3.Name = "cboFieldName3"
        Me.cboFieldName3.Size = New System.Drawing.Size(150, 21)
        Me.cboFieldName3.TabIndex = 6
        '
        'txtRangeFrom03
        '
        Me.txtRangeFrom03.Location = New System.Drawing.Point(168, 82)
        Me.txtRangeFrom03.MaxLength = 8
        Me.txtRangeFrom03.Name = "txtRangeFrom03"
        Me.txtRangeFrom03.Size = New System.Drawing.Size(60, 20)
        Me.txtRangeFrom03.TabIndex = 7
        '
        'txtRangeTo03
        '
        Me.txtRangeTo03.Location = New System.Drawing.Point(234, 82)
        Me.txtRangeTo03.MaxLength = 8
        Me.txtRangeTo03.Name = "txtRangeTo03"
        Me.txtRangeTo03.Size = New System.Drawing.Size(60, 20)
        Me.txtRangeTo03.TabIndex = 8
        '
        'cboFieldName4
        '
        Me.cboFieldName4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboFieldName4.Location = New System.Drawing.Point(12, 106)
        Me.cboFieldName4.Name = "cboFieldName4"
        Me.cboFieldName4.Size = New System.Drawing.Size(150, 21)
        Me.cboFieldName4.TabIndex = 9
        '
        'txtRangeFrom04
        '
        Me.txtRangeFrom04.Location = New System.Drawing.Point(168, 106)
        Me.txtRangeFrom04.MaxLength = 8
        Me.txtRangeFrom04.Name = "txtRangeFrom04"
        Me.txtRangeFrom04.Size = New System.Drawing.Size(60, 20)
        Me.txtRangeFrom04.TabIndex = 10
        '
        'txtRangeTo04
        '
        Me.txtRangeTo04.Location = New System.Drawing.Point(234, 106)
        Me.txtRangeTo04.MaxLength = 8
        Me.txtRangeTo04.Name = "txtRangeTo04"
        Me.txtRangeTo04.Size = New System.Drawing.Size(60, 20)
        Me.txtRangeTo04.TabIndex = 11
        '
        'cboFieldName5
        '
        Me.cboFieldName5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboFieldName5.Location = New System.Drawing.Point(12, 130)
        Me.cboFieldName5.Name = "cboFieldName5"
        Me.cboFieldName5.Size = New System.Drawing.Size(150, 21)
        Me.cboFieldName5.TabIndex = 12
        '
        'txtRangeFrom05
        '
        Me.txtRangeFrom05.Location = New System.Drawing.Point(168, 130)
        Me.txtRangeFrom05.MaxLength = 8
        Me.txtRangeFrom05.Name = "txtRangeFrom05"
        Me.txtRangeFrom05.Size = New System.Drawing.Size(60, 20)
        Me.txtRangeFrom05.TabIndex = 13
        '
        'txtRangeTo05
        '
        Me.txtRangeTo05.Location = New System.Drawing.Point(234, 130)
        Me.txtRangeTo05.MaxLength = 8
        Me.txtRangeTo05.Name = "txtRangeTo05"
        Me.txtRangeTo05.Size = New System.Drawing.Size(60, 20)
        Me.txtRangeTo05.TabIndex = 14
        '
        'cboFieldName6
        '
        Me.cboFieldName6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboFieldName6.Location = New System.Drawing.Point(12, 154)
        Me.cboFieldName6.Name = "cboFieldName6"
        Me.cboFieldName6.Size = New System.Drawing.Size(150, 21)
        Me.cboFieldName6.TabIndex = 15
        '
        'txtRangeFrom06
        '
        Me.txtRangeFrom06.Location = New System.Drawing.Point(168, 154)
        Me.txtRangeFrom06.MaxLength = 8
        Me.txtRangeFrom06.Name = "txtRangeFrom06"
        Me.txtRangeFrom06.Size = New System.Drawing.Size(60, 20)
        Me.txtRangeFrom06.TabIndex = 16
        '
        'txtRangeTo06
        '
        Me.txtRangeTo06.Location = New System.Drawing.Point(234, 154)
        Me.txtRangeTo06.MaxLength = 8
        Me.txtRangeTo06.Name = "txtRangeTo06"
        Me.txtRangeTo06.Size = New System.Drawing.Size(60, 20)
        Me.txtRangeTo06.TabIndex = 17
        '
        'cboFieldName7
        '
        Me.cboFieldName7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboFieldName7.Location = New System.Drawing.Point(318, 34)
        Me.cboFieldName7.Name = "cboFieldName7"
        Me.cboFieldName7.Size = New System.Drawing.Size(150, 21)
        Me.cboFieldName7.TabIndex = 18
        '
        'txtRangeFrom07
        '
        Me.txtRangeFrom07.Location = New System.Drawing.Point(474, 34)
        Me.txtRangeFrom07.MaxLength = 8
        Me.txtRangeFrom07.Name = "txtRangeFrom07"
        Me.txtRangeFrom07.Size = New System.Drawing.Size(60, 20)
        Me.txtRangeFrom07.TabIndex = 19
        '
        'txtRangeTo07
        '
        Me.txtRangeTo07.Location = New System.Drawing.Point(540, 34)
        Me.txtRangeTo07.MaxLength = 8
        Me.txtRangeTo07.Name = "txtRangeTo07"
        Me.txtRangeTo07.Size = New System.Drawing.Size(60, 20)
        Me.txtRangeTo07.TabIndex = 20
        '
        'cboFieldName8
        '
        Me.cboFieldName8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboFieldName8.Location = New System.Drawing.Point(318, 58)
        Me.cboFieldName8.Name = "cboFieldName8"
        Me.cboFieldName8.Size = New System.Drawing.Size(150, 21)
        Me.cboFieldName8.TabIndex = 21
        '
        'txtRangeFrom08
        '
        Me.txtRangeFrom08.Location = New System.Drawing.Point(474, 58)
        Me.txtRangeFrom08.MaxLength = 8
        Me.txtRangeFrom08.Name = "txtRangeFrom08"
        Me.txtRangeFrom08.Size = New System.Drawing.Size(60, 20)
        Me.txtRangeFrom08.TabIndex = 22
        '
        'txtRangeTo08
        '
        Me.txtRangeTo08.Location = New System.Drawing.Point(540, 58)
        Me.txtRangeTo08.MaxLength = 8
        Me.txtRangeTo08.Name = "txtRangeTo08"
        Me.txtRangeTo08.Size = New System.Drawing.Size(60, 20)
        Me.txtRangeTo08.TabIndex = 23
        '
        'cboFieldName9
        '
        Me.cboFieldName9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboFieldName9.Location = New System.Drawing.Point(318, 82)
        Me.cboFieldName9.Name = "cboFieldName9"
        Me.cboFieldName9.Size = New System.Drawing.Size(150, 21)
        Me.cboFieldName9.TabIndex = 24
        '
        'txtRangeFrom09
        '
        Me.txtRangeFrom09.Location = New System.Drawing.Point(474, 82)
        Me.txtRangeFrom09.MaxLength = 8
        Me.txtRangeFrom09.Name = "txtRangeFrom09"
        Me.txtRangeFrom09.Size = New System.Drawing.Size(60, 20)
        Me.txtRangeFrom09.TabIndex = 25
        '
        'txtRangeTo09
        '
        Me.txtRangeTo09.Location = New System.Drawing.Point(540, 82)
        Me.txtRangeTo09.MaxLength = 8
        Me.txtRangeTo09.Name = "txtRangeTo09"
        Me.txtRangeTo09.Size = New System.Drawing.Size(60, 20)
        Me.txtRangeTo09.TabIndex = 26
        '
        'cboFieldName10
        '
        Me.cboFieldName10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboFieldName10.Location = New System.Drawing.Point(318, 106)
        Me.cboFieldName10.Name = "cboFieldName10"
        Me.cboFieldName10.Size = New System.Drawing.Size(150, 21)
        Me.cboFieldName10.TabIndex = 27
        '
        'txtRangeFrom10
        '
        Me.txtRangeFrom10.Location = New System.Drawing.Point(474, 106)
        Me.txtRangeFrom10.MaxLength = 8
        Me.txtRangeFrom10.Name = "txtRangeFrom10"
        Me.txtRangeFrom10.Size = New System.Drawing.Size(60, 20)
        Me.txtRangeFrom10.TabIndex = 28
        '
        'txtRangeTo10
        '
        Me.txtRangeTo10.Location = New System.Drawing.Point(540, 106)
        Me.txtRangeTo10.MaxLength = 8
        Me.txtRangeTo10.Name = "txtRangeTo10"
        Me.txtRangeTo10.Size = New System.Drawing.Size(60, 20)
        Me.txtRangeTo10.TabIndex = 29
        '
        'cboFieldName11
        '
        Me.cboFieldName11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboFieldName11.Location = New System.Drawing.Point(318, 130)
        Me.cboFieldName11.Name = "cboFieldName11"
        Me.cboFieldName11.Size = New System.Drawing.Size(150, 21)
        Me.cboFieldName11.TabIndex = 30
        '
        'txtRangeFrom11
        '
        Me.txtRangeFrom11.Location = New System.Drawing.Point(474, 130)
        Me.txtRangeFrom11.MaxLength = 8
        Me.txtRangeFrom11.Name = "txtRangeFrom11"
        Me.txtRangeFrom11.Size = New System.Drawing.Size(60, 20)
        Me.txtRangeFrom11.TabIndex = 31
        '
        'txtRangeTo11
        '
        Me.txtRangeTo11.Location = New System.Drawing.Point(540, 130)
        Me.txtRangeTo11.MaxLength = 8
        Me.txtRangeTo11.Name = "txtRangeTo11"
        Me.txtRangeTo11.Size = New System.Drawing.Size(60, 20)
        Me.txtRangeTo11.TabIndex = 32
        '
        'cboFieldName12
        '
        Me.cboFieldName12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboFieldName12.Location = New System.Drawing.Point(318, 154)
        Me.cboFieldName12.Name = "cboFieldName12"
        Me.cboFieldName12.Size = New System.Drawing.Size(150, 21)
        Me.cboFieldName12.TabIndex = 33
        '
        'txtRangeFrom12
        '
        Me.txtRangeFrom12.Location = New System.Drawing.Point(474, 154)
        Me.txtRangeFrom12.MaxLength = 8
        Me.txtRangeFrom12.Name = "txtRangeFrom12"
        Me.txtRangeFrom12.Size = New System.Drawing.Size(60, 20)
        Me.txtRangeFrom12.TabIndex = 34
        '
        'txtRangeTo12
        '
        Me.txtRangeTo12.Location = New System.Drawing.Point(540, 154)
        Me.txtRangeTo12.MaxLength = 8
        Me.txtRangeTo12.Name = "txtRangeTo12"
        Me.txtRangeTo12.Size = New System.Drawing.Size(60, 20)
        Me.txtRangeTo12.TabIndex = 35
        '
        'ucAccountSelection
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.grpRangeSelect)
        Me.Controls.Add(Me.grpAcctSelect)
        Me.Name = "ucAccountSelection"
        Me.Size = New System.Drawing.Size(745, 415)
        Me.grpAcctSelect.ResumeLayout(False)
        Me.grpAcctSelect.PerformLayout()
        Me.grpRangeSelect.ResumeLayout(False)
        Me.grpRangeSelect.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grpAcctSelect As System.Windows.Forms.GroupBox
    Friend WithEvents qacct01 As TELTANORSystem.GUI.Controls.TELTANORAccountClass
    Friend WithEvents qacct02 As TELTANORSystem.GUI.Controls.TELTANORAccountClass
    Friend WithEvents qacct03 As TELTANORSystem.GUI.Controls.TELTANORAccountClass
    Friend WithEvents qacct04 As TELTANORSystem.GUI.Controls.TELTANORAccountClass
    Friend WithEvents qacct05 As TELTANORSystem.GUI.Controls.TELTANORAccountClass
    Friend WithEvents qacct06 As TELTANORSystem.GUI.Controls.TELTANORAccountClass
    Friend WithEvents qacct07 As TELTANORSystem.GUI.Controls.TELTANORAccountClass
    Friend WithEvents qacct08 As TELTANORSystem.GUI.Controls.TELTANORAccountClass
    Friend WithEvents qacct09 As TELTANORSystem.GUI.Controls.TELTANORAccountClass
    Friend WithEvents qacct10 As TELTANORSystem.GUI.Controls.TELTANORAccountClass
    Friend WithEvents grpRangeSelect As System.Windows.Forms.GroupBox
    Friend WithEvents lblField1 As System.Windows.Forms.Label
    Friend WithEvents lblFrom1 As System.Windows.Forms.Label
    Friend WithEvents lblTo1 As System.Windows.Forms.Label
    Friend WithEvents lblField2 As System.Windows.Forms.Label
    Friend WithEvents lblFrom2 As System.Windows.Forms.Label
    Friend WithEvents lblTo2 As System.Windows.Forms.Label
    Friend WithEvents cboFieldName1 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents txtRangeFrom01 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents txtRangeTo01 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents cboFieldName2 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents txtRangeFrom02 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents txtRangeTo02 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents cboFieldName3 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents txtRangeFrom03 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents txtRangeTo03 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents cboFieldName4 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents txtRangeFrom04 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents txtRangeTo04 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents cboFieldName5 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents txtRangeFrom05 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents txtRangeTo05 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents cboFieldName6 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents txtRangeFrom06 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents txtRangeTo06 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents cboFieldName7 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents txtRangeFrom07 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents txtRangeTo07 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents cboFieldName8 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents txtRangeFrom08 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents txtRangeTo08 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents cboFieldName9 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents txtRangeFrom09 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents txtRangeTo09 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents cboFieldName10 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents txtRangeFrom10 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents txtRangeTo10 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents cboFieldName11 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents txtRangeFrom11 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents txtRangeTo11 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents cboFieldName12 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents txtRangeFrom12 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents txtRangeTo12 As TELTANORSystem.GUI.Controls.TELTANORTextBox

End Class
