<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucSorts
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
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.lblFields = New System.Windows.Forms.Label()
        Me.lstFields = New System.Windows.Forms.ListBox()
        Me.qbtnAdd = New TELTANORSystem.GUI.Controls.TELTANORCommandButton()
        Me.qbtnRemove = New TELTANORSystem.GUI.Controls.TELTANORCommandButton()
        Me.grpSorts = New System.Windows.Forms.GroupBox()
        Me.lblRollup = New System.Windows.Forms.Label()
        Me.qtxtSort01 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtRollup01 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSort02 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtRollup02 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSort03 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtRollup03 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSort04 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtRollup04 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSort05 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtRollup05 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSort06 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtRollup06 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSort07 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtRollup07 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSort08 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtRollup08 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.lblBreak = New System.Windows.Forms.Label()
        Me.qcbBreak = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.grpSorts.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblTitle
        '
        Me.lblTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(12, 8)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(600, 20)
        Me.lblTitle.TabIndex = 10
        Me.lblTitle.Text = "Sorts Selection"
        '
        'lblFields
        '
        Me.lblFields.Location = New System.Drawing.Point(12, 32)
        Me.lblFields.Name = "lblFields"
        Me.lblFields.Size = New System.Drawing.Size(240, 20)
        Me.lblFields.TabIndex = 11
        Me.lblFields.Text = "Available Fields"
        Me.lblFields.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lstFields
        '
        Me.lstFields.FormattingEnabled = True
        Me.lstFields.Location = New System.Drawing.Point(12, 54)
        Me.lstFields.Name = "lstFields"
        Me.lstFields.Size = New System.Drawing.Size(240, 238)
        Me.lstFields.TabIndex = 0
        '
        'qbtnAdd
        '
        Me.qbtnAdd.Location = New System.Drawing.Point(262, 100)
        Me.qbtnAdd.Name = "qbtnAdd"
        Me.qbtnAdd.Size = New System.Drawing.Size(80, 24)
        Me.qbtnAdd.TabIndex = 1
        Me.qbtnAdd.Text = "Add >"
        '
        'qbtnRemove
        '
        Me.qbtnRemove.Location = New System.Drawing.Point(262, 130)
        Me.qbtnRemove.Name = "qbtnRemove"
        Me.qbtnRemove.Size = New System.Drawing.Size(80, 24)
        Me.qbtnRemove.TabIndex = 2
        Me.qbtnRemove.Text = "< Remove"
        '
        'grpSorts
        '
        Me.grpSorts.Controls.Add(Me.qtxtRollup08)
        Me.grpSorts.Controls.Add(Me.qtxtSort08)
        Me.grpSorts.Controls.Add(Me.qtxtRollup07)
        Me.grpSorts.Controls.Add(Me.qtxtSort07)
        Me.grpSorts.Controls.Add(Me.qtxtRollup06)
        Me.grpSorts.Controls.Add(Me.qtxtSort06)
        Me.grpSorts.Controls.Add(Me.qtxtRollup05)
        Me.grpSorts.Controls.Add(Me.qtxtSort05)
        Me.grpSorts.Controls.Add(Me.qtxtRollup04)
        Me.grpSorts.Controls.Add(Me.qtxtSort04)
        Me.grpSorts.Controls.Add(Me.qtxtRollup03)
        Me.grpSorts.Controls.Add(Me.qtxtSort03)
        Me.grpSorts.Controls.Add(Me.qtxtRollup02)
        Me.grpSorts.Controls.Add(Me.qtxtSort02)
        Me.grpSorts.Controls.Add(Me.qtxtRollup01)
        Me.grpSorts.Controls.Add(Me.qtxtSort01)
        Me.grpSorts.Controls.Add(Me.lblRollup)
        Me.grpSorts.Location = New System.Drawing.Point(352, 32)
        Me.grpSorts.Name = "grpSorts"
        Me.grpSorts.Size = New System.Drawing.Size(250, 262)
        Me.grpSorts.TabIndex = 3
        Me.grpSorts.TabStop = False
        Me.grpSorts.Text = "Sort Order"
        '
        'lblRollup
        '
        Me.lblRollup.Location = New System.Drawing.Point(170, 14)
        Me.lblRollup.Name = "lblRollup"
        Me.lblRollup.Size = New System.Drawing.Size(60, 20)
        Me.lblRollup.TabIndex = 20
        Me.lblRollup.Text = "Rollup"
        Me.lblRollup.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'qtxtSort01
        '
        Me.qtxtSort01.Location = New System.Drawing.Point(12, 36)
        Me.qtxtSort01.Name = "qtxtSort01"
        Me.qtxtSort01.ReadOnly = True
        Me.qtxtSort01.Size = New System.Drawing.Size(150, 20)
        Me.qtxtSort01.TabIndex = 0
        '
        'qtxtRollup01
        '
        Me.qtxtRollup01.Location = New System.Drawing.Point(170, 36)
        Me.qtxtRollup01.MaxLength = 2
        Me.qtxtRollup01.Name = "qtxtRollup01"
        Me.qtxtRollup01.Size = New System.Drawing.Size(40, 20)
        Me.qtxtRollup01.TabIndex = 1
        '
        'qtxtSort02
        '
        Me.qtxtSort02.Location = New System.Drawing.Point(12, 63)
        Me.qtxtSort02.Name = "qtxtSort02"
        Me.qtxtSort02.ReadOnly = True
        Me.qtxtSort02.Size = New System.Drawing.Size(150, 20)
        Me.qtxtSort02.TabIndex = 2
        '
        'qtxtRollup02
        '
        Me.qtxtRollup02.Location = New System.Drawing.Point(170, 63)
        Me.qtxtRollup02.MaxLength = 2
        Me.qtxtRollup02.Name = "qtxtRollup02"
        Me.qtxtRollup02.Size = New System.Drawing.Size(40, 20)
        Me.qtxtRollup02.TabIndex = 3
        '
        'qtxtSort03
        '
        Me.qtxtSort03.Location = New System.Drawing.Point(12, 90)
        Me.qtxtSort03.Name = "qtxtSort03"
        Me.qtxtSort03.ReadOnly = True
        Me.qtxtSort03.Size = New System.Drawing.Size(150, 20)
        Me.qtxtSort03.TabIndex = 4
        '
        'qtxtRollup03
        '
        Me.qtxtRollup03.Location = New System.Drawing.Point(170, 90)
        Me.qtxtRollup03.MaxLength = 2
        Me.qtxtRollup03.Name = "qtxtRollup03"
        Me.qtxtRollup03.Size = New System.Drawing.Size(40, 20)
        Me.qtxtRollup03.TabIndex = 5
        '
        'qtxtSort04
        '
        Me.qtxtSort04.Location = New System.Drawing.Point(12, 117)
        Me.qtxtSort04.Name = "qtxtSort04"
        Me.qtxtSort04.ReadOnly = True
        Me.qtxtSort04.Size = New System.Drawing.Size(150, 20)
        Me.qtxtSort04.TabIndex = 6
        '
        'qtxtRollup04
        '
        Me.qtxtRollup04.Location = New System.Drawing.Point(170, 117)
        Me.qtxtRollup04.MaxLength = 2
        Me.qtxtRollup04.Name = "qtxtRollup04"
        Me.qtxtRollup04.Size = New System.Drawing.Size(40, 20)
        Me.qtxtRollup04.TabIndex = 7
        '
        'qtxtSort05
        '
        Me.qtxtSort05.Location = New System.Drawing.Point(12, 144)
        Me.qtxtSort05.Name = "qtxtSort05"
        Me.qtxtSort05.ReadOnly = True
        Me.qtxtSort05.Size = New System.Drawing.Size(150, 20)
        Me.qtxtSort05.TabIndex = 8
        '
        'qtxtRollup05
        '
        Me.qtxtRollup05.Location = New System.Drawing.Point(170, 144)
        Me.qtxtRollup05.MaxLength = 2
        Me.qtxtRollup05.Name = "qtxtRollup05"
        Me.qtxtRollup05.Size = New System.Drawing.Size(40, 20)
        Me.qtxtRollup05.TabIndex = 9
        '
        'qtxtSort06
        '
        Me.qtxtSort06.Location = New System.Drawing.Point(12, 171)
        Me.qtxtSort06.Name = "qtxtSort06"
        Me.qtxtSort06.ReadOnly = True
        Me.qtxtSort06.Size = New System.Drawing.Size(150, 20)
        Me.qtxtSort06.TabIndex = 10
        '
        'qtxtRollup06
        '
        Me.qtxtRollup06.Location = New System.Drawing.Point(170, 171)
        Me.qtxtRollup06.MaxLength = 2
        Me.qtxtRollup06.Name = "qtxtRollup06"
        Me.qtxtRollup06.Size = New System.Drawing.Size(40, 20)
        Me.qtxtRollup06.TabIndex = 11
        '
        'qtxtSort07
        '
        Me.qtxtSort07.Location = New System.Drawing.Point(12, 198)
        Me.qtxtSort07.Name = "qtxtSort07"
        Me.qtxtSort07.ReadOnly = True
        Me.qtxtSort07.Size = New System.Drawing.Size(150, 20)
        Me.qtxtSort07.TabIndex = 12
        '
        'qtxtRollup07
        '
        Me.qtxtRollup07.Location = New System.Drawing.Point(170, 198)
        Me.qtxtRollup07.MaxLength = 2
        Me.qtxtRollup07.Name = "qtxtRollup07"
        Me.qtxtRollup07.Size = New System.Drawing.Size(40, 20)
        Me.qtxtRollup07.TabIndex = 13
        '
        'qtxtSort08
        '
        Me.qtxtSort08.Location = New System.Drawing.Point(12, 225)
        Me.qtxtSort08.Name = "qtxtSort08"
        Me.qtxtSort08.ReadOnly = True
        Me.qtxtSort08.Size = New System.Drawing.Size(150, 20)
        Me.qtxtSort08.TabIndex = 14
        '
        'qtxtRollup08
        '
        Me.qtxtRollup08.Location = New System.Drawing.Point(170, 225)
        Me.qtxtRollup08.MaxLength = 2
        Me.qtxtRollup08.Name = "qtxtRollup08"
        Me.qtxtRollup08.Size = New System.Drawing.Size(40, 20)
        Me.qtxtRollup08.TabIndex = 15
        '
        'lblBreak
        '
        Me.lblBreak.Location = New System.Drawing.Point(12, 306)
        Me.lblBreak.Name = "lblBreak"
        Me.lblBreak.Size = New System.Drawing.Size(100, 20)
        Me.lblBreak.TabIndex = 12
        Me.lblBreak.Text = "Break On :"
        Me.lblBreak.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'qcbBreak
        '
        Me.qcbBreak.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcbBreak.Location = New System.Drawing.Point(118, 306)
        Me.qcbBreak.Name = "qcbBreak"
        Me.qcbBreak.Size = New System.Drawing.Size(234, 21)
        Me.qcbBreak.TabIndex = 4
        '
        'ucSorts
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.qcbBreak)
        Me.Controls.Add(Me.lblBreak)
        Me.Controls.Add(Me.grpSorts)
        Me.Controls.Add(Me.qbtnRemove)
        Me.Controls.Add(Me.qbtnAdd)
        Me.Controls.Add(Me.lstFields)
        Me.Controls.Add(Me.lblFields)
        Me.Controls.Add(Me.lblTitle)
        Me.Name = "ucSorts"
        Me.Size = New System.Drawing.Size(719, 365)
        Me.grpSorts.ResumeLayout(False)
        Me.grpSorts.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents lblFields As System.Windows.Forms.Label
    Friend WithEvents lstFields As System.Windows.Forms.ListBox
    Friend WithEvents qbtnAdd As TELTANORSystem.GUI.Controls.TELTANORCommandButton
    Friend WithEvents qbtnRemove As TELTANORSystem.GUI.Controls.TELTANORCommandButton
    Friend WithEvents grpSorts As System.Windows.Forms.GroupBox
    Friend WithEvents lblRollup As System.Windows.Forms.Label
    Friend WithEvents qtxtSort01 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtRollup01 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSort02 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtRollup02 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSort03 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtRollup03 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSort04 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtRollup04 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSort05 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtRollup05 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSort06 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtRollup06 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSort07 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtRollup07 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSort08 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtRollup08 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents lblBreak As System.Windows.Forms.Label
    Friend WithEvents qcbBreak As TELTANORSystem.GUI.Controls.TELTANORComboBox

End Class
