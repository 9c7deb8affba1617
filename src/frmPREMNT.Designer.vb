<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPREMNT
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPREMNT))
        Me.qgrdPreset = New TELTANORSystem.GUI.Controls.TELTANORGridNET()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CancelCloseF12ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuClearSettings = New System.Windows.Forms.ToolStripMenuItem()
        Me.OptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmSave = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmAddRow = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmDeleteRow = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmPrintScreen = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmPrintGrid = New System.Windows.Forms.ToolStripMenuItem()
        Me.tlStrpAc = New System.Windows.Forms.ToolStrip()
        Me.tlStrpBttnSave = New System.Windows.Forms.ToolStripButton()
        Me.tlStrpBttnAdd = New System.Windows.Forms.ToolStripButton()
        Me.tsbDeleteRow = New System.Windows.Forms.ToolStripButton()
        Me.tlsbReport = New System.Windows.Forms.ToolStripButton()
        Me.tsbGridoutput = New System.Windows.Forms.ToolStripButton()
        Me.tlStrpBttnPrtScreen = New System.Windows.Forms.ToolStripButton()
        Me.tlStrpBttnClose = New System.Windows.Forms.ToolStripButton()
        CType(Me.qgrdPreset, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.tlStrpAc.SuspendLayout()
        Me.SuspendLayout()
        '
        'qgrdPreset
        '
        Me.qgrdPreset.AllowAddNew = False
        Me.qgrdPreset.AllowUserToAddRows = False
        Me.qgrdPreset.AllowUserToDeleteRows = False
        Me.qgrdPreset.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qgrdPreset.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.qgrdPreset.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.qgrdPreset.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.qgrdPreset.AutoTabInReadOnlyCell = False
        Me.qgrdPreset.BackgroundColor = System.Drawing.SystemColors.Control
        Me.qgrdPreset.ChangeCellOnRightClick = False
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.qgrdPreset.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.qgrdPreset.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.qgrdPreset.ColumnType = TELTANORSystem.GUI.Controls.TELTANORGridNET.GridColumnType.SmartOrCapAlphaNumeric20
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.qgrdPreset.DefaultCellStyle = DataGridViewCellStyle3
        Me.qgrdPreset.Editable = True
        Me.qgrdPreset.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.qgrdPreset.FileSaveLocation = ""
        Me.qgrdPreset.GlobalGLDSYSDistrict = Nothing
        Me.qgrdPreset.GridBold = False
        Me.qgrdPreset.GridColor = System.Drawing.SystemColors.Control
        Me.qgrdPreset.GridFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qgrdPreset.GrowingCombo = False
        Me.qgrdPreset.HeaderBold = False
        Me.qgrdPreset.HeaderFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qgrdPreset.ImportAllowFixedLengthFile = False
        Me.qgrdPreset.ImportAppendData = True
        Me.qgrdPreset.ImportBypassRowsWithDuplicateData = False
        Me.qgrdPreset.ImportColumns = 0
        Me.qgrdPreset.ImportFileLocation = Nothing
        Me.qgrdPreset.ImportFixedLengthFileFilter = ""
        Me.qgrdPreset.ImportFixedLengthFileFilterCol = -1
        Me.qgrdPreset.ImportMaximumRows = 10000
        Me.qgrdPreset.ImportProcessEveryAcctLine = False
        Me.qgrdPreset.ImportRemoveHeader = True
        Me.qgrdPreset.ImportReturnFixedLengthFileRow = False
        Me.qgrdPreset.InterceptTabs = True
        Me.qgrdPreset.JustCalculateNoOfPages = False
        Me.qgrdPreset.Location = New System.Drawing.Point(12, 79)
        Me.qgrdPreset.Name = "qgrdPreset"
        Me.qgrdPreset.Persistence = False
        Me.qgrdPreset.PresetNewAccountClassColumnWithWildCards = False
        Me.qgrdPreset.ProcessBackTabKeyPressed = False
        Me.qgrdPreset.RowHeadersVisible = False
        Me.qgrdPreset.RowHeadersWidth = 25
        Me.qgrdPreset.RowHeight = 22
        Me.qgrdPreset.Size = New System.Drawing.Size(471, 316)
        Me.qgrdPreset.SmartCombo = False
        Me.qgrdPreset.TabIndex = 10
        Me.qgrdPreset.WordWrap = True
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.OptionsToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(495, 24)
        Me.MenuStrip1.TabIndex = 13
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CancelCloseF12ToolStripMenuItem, Me.mnuClearSettings})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'CancelCloseF12ToolStripMenuItem
        '
        Me.CancelCloseF12ToolStripMenuItem.Name = "CancelCloseF12ToolStripMenuItem"
        Me.CancelCloseF12ToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F12
        Me.CancelCloseF12ToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.CancelCloseF12ToolStripMenuItem.Text = "Cancel/Close"
        '
        'mnuClearSettings
        '
        Me.mnuClearSettings.Name = "mnuClearSettings"
        Me.mnuClearSettings.Size = New System.Drawing.Size(184, 22)
        Me.mnuClearSettings.Text = "Clear Settings on Exit"
        '
        'OptionsToolStripMenuItem
        '
        Me.OptionsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmSave, Me.tsmAddRow, Me.tsmDeleteRow, Me.tsmPrintScreen, Me.tsmPrintGrid})
        Me.OptionsToolStripMenuItem.Name = "OptionsToolStripMenuItem"
        Me.OptionsToolStripMenuItem.Size = New System.Drawing.Size(61, 20)
        Me.OptionsToolStripMenuItem.Text = "Options"
        '
        'tsmSave
        '
        Me.tsmSave.Name = "tsmSave"
        Me.tsmSave.ShortcutKeys = System.Windows.Forms.Keys.F9
        Me.tsmSave.Size = New System.Drawing.Size(194, 22)
        Me.tsmSave.Text = "Save"
        '
        'tsmAddRow
        '
        Me.tsmAddRow.Name = "tsmAddRow"
        Me.tsmAddRow.ShortcutKeys = System.Windows.Forms.Keys.F6
        Me.tsmAddRow.Size = New System.Drawing.Size(194, 22)
        Me.tsmAddRow.Text = "Add Row"
        '
        'tsmDeleteRow
        '
        Me.tsmDeleteRow.Name = "tsmDeleteRow"
        Me.tsmDeleteRow.ShortcutKeys = System.Windows.Forms.Keys.F7
        Me.tsmDeleteRow.Size = New System.Drawing.Size(194, 22)
        Me.tsmDeleteRow.Text = "Delete Row"
        '
        'tsmPrintScreen
        '
        Me.tsmPrintScreen.Name = "tsmPrintScreen"
        Me.tsmPrintScreen.ShortcutKeys = System.Windows.Forms.Keys.F11
        Me.tsmPrintScreen.Size = New System.Drawing.Size(194, 22)
        Me.tsmPrintScreen.Text = "Print Screen"
        '
        'tsmPrintGrid
        '
        Me.tsmPrintGrid.Name = "tsmPrintGrid"
        Me.tsmPrintGrid.ShortcutKeys = CType((System.Windows.Forms.Keys.Shift Or System.Windows.Forms.Keys.F11), System.Windows.Forms.Keys)
        Me.tsmPrintGrid.Size = New System.Drawing.Size(194, 22)
        Me.tsmPrintGrid.Text = "Grid Output"
        '
        'tlStrpAc
        '
        Me.tlStrpAc.AutoSize = False
        Me.tlStrpAc.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.tlStrpAc.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tlStrpBttnSave, Me.tlStrpBttnAdd, Me.tsbDeleteRow, Me.tlsbReport, Me.tsbGridoutput, Me.tlStrpBttnPrtScreen, Me.tlStrpBttnClose})
        Me.tlStrpAc.Location = New System.Drawing.Point(0, 24)
        Me.tlStrpAc.Name = "tlStrpAc"
        Me.tlStrpAc.Size = New System.Drawing.Size(495, 31)
        Me.tlStrpAc.Stretch = True
        Me.tlStrpAc.TabIndex = 14
        '
        'tlStrpBttnSave
        '
        Me.tlStrpBttnSave.AutoSize = False
        Me.tlStrpBttnSave.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tlStrpBttnSave.Image = CType(resources.GetObject("tlStrpBttnSave.Image"), System.Drawing.Image)
        Me.tlStrpBttnSave.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tlStrpBttnSave.Name = "tlStrpBttnSave"
        Me.tlStrpBttnSave.Size = New System.Drawing.Size(31, 31)
        Me.tlStrpBttnSave.Text = "Save"
        '
        'tlStrpBttnAdd
        '
        Me.tlStrpBttnAdd.AutoSize = False
        Me.tlStrpBttnAdd.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tlStrpBttnAdd.Image = CType(resources.GetObject("tlStrpBttnAdd.Image"), System.Drawing.Image)
        Me.tlStrpBttnAdd.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tlStrpBttnAdd.Name = "tlStrpBttnAdd"
        Me.tlStrpBttnAdd.Size = New System.Drawing.Size(31, 31)
        Me.tlStrpBttnAdd.Text = "Save"
        '
        'tsbDeleteRow
        '
        Me.tsbDeleteRow.AutoSize = False
        Me.tsbDeleteRow.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbDeleteRow.Image = CType(resources.GetObject("tsbDeleteRow.Image"), System.Drawing.Image)
        Me.tsbDeleteRow.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbDeleteRow.Name = "tsbDeleteRow"
        Me.tsbDeleteRow.Size = New System.Drawing.Size(31, 31)
        Me.tsbDeleteRow.Text = "Delete Row"
        '
        'tlsbReport
        '
        Me.tlsbReport.AutoSize = False
        Me.tlsbReport.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tlsbReport.Image = CType(resources.GetObject("tlsbReport.Image"), System.Drawing.Image)
        Me.tlsbReport.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tlsbReport.Name = "tlsbReport"
        Me.tlsbReport.Size = New System.Drawing.Size(31, 31)
        Me.tlsbReport.Text = "Delete Row"
        '
        'tsbGridoutput
        '
        Me.tsbGridoutput.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbGridoutput.Image = CType(resources.GetObject("tsbGridoutput.Image"), System.Drawing.Image)
        Me.tsbGridoutput.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbGridoutput.Name = "tsbGridoutput"
        Me.tsbGridoutput.Size = New System.Drawing.Size(28, 28)
        Me.tsbGridoutput.Text = "ToolStripButton1"
        '
        'tlStrpBttnPrtScreen
        '
        Me.tlStrpBttnPrtScreen.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tlStrpBttnPrtScreen.Image = CType(resources.GetObject("tlStrpBttnPrtScreen.Image"), System.Drawing.Image)
        Me.tlStrpBttnPrtScreen.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tlStrpBttnPrtScreen.Name = "tlStrpBttnPrtScreen"
        Me.tlStrpBttnPrtScreen.Size = New System.Drawing.Size(28, 28)
        Me.tlStrpBttnPrtScreen.Text = "ToolStripButton1"
        '
        'tlStrpBttnClose
        '
        Me.tlStrpBttnClose.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tlStrpBttnClose.Image = CType(resources.GetObject("tlStrpBttnClose.Image"), System.Drawing.Image)
        Me.tlStrpBttnClose.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tlStrpBttnClose.Name = "tlStrpBttnClose"
        Me.tlStrpBttnClose.Size = New System.Drawing.Size(28, 28)
        Me.tlStrpBttnClose.Text = "ToolStripButton1"
        '
        'frmPREMNT
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(495, 435)
        Me.Controls.Add(Me.tlStrpAc)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.qgrdPreset)
        Me.Name = "frmPREMNT"
        Me.Text = "Preset Category Maintenance"
        CType(Me.qgrdPreset, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.tlStrpAc.ResumeLayout(False)
        Me.tlStrpAc.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents qgrdPreset As TELTANORSystem.GUI.Controls.TELTANORGridNET
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CancelCloseF12ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuClearSettings As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OptionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmSave As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmAddRow As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmDeleteRow As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmPrintScreen As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmPrintGrid As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tlStrpAc As System.Windows.Forms.ToolStrip
    Friend WithEvents tlStrpBttnSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents tlStrpBttnAdd As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbDeleteRow As System.Windows.Forms.ToolStripButton
    Friend WithEvents tlsbReport As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbGridoutput As System.Windows.Forms.ToolStripButton
    Friend WithEvents tlStrpBttnPrtScreen As System.Windows.Forms.ToolStripButton
    Friend WithEvents tlStrpBttnClose As System.Windows.Forms.ToolStripButton
End Class
