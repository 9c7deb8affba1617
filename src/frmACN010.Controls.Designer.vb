Partial Class frmACN010
    Inherits System.Windows.Forms.Form

    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CancelCloseF12ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuClearSettings As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OptionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmSave As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmAddRow As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmDeleteRow As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmGetRules As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmPrintScreen As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmPrintGrid As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tlStrpAc As System.Windows.Forms.ToolStrip
    Friend WithEvents tlStrpBttnSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents tlStrpBttnAdd As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbDeleteRow As System.Windows.Forms.ToolStripButton
    Friend WithEvents tlStrpBttnGetRules As System.Windows.Forms.ToolStripButton
    Friend WithEvents tlsbReport As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbGridoutput As System.Windows.Forms.ToolStripButton
    Friend WithEvents tlStrpBttnPrtScreen As System.Windows.Forms.ToolStripButton
    Friend WithEvents tlStrpBttnClose As System.Windows.Forms.ToolStripButton
    Friend WithEvents qtbACN010 As System.Windows.Forms.TabControl
    Friend WithEvents tbHeaders As System.Windows.Forms.TabPage
    Friend WithEvents qgrdID As TELTANORSystem.GUI.Controls.TELTANORGridNET
    Friend WithEvents tbDetails As System.Windows.Forms.TabPage
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents qcmbHeader As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents grdAccountTo As TELTANORSystem.GUI.Controls.TELTANORGridNET
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents grdAccountFrom As TELTANORSystem.GUI.Controls.TELTANORGridNET
    Friend WithEvents qtbTabControl As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents qlblYr As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtBxYr As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents grdHeader As TELTANORSystem.GUI.Controls.TELTANORGridNET
    Friend WithEvents BackgroundWorker2 As System.ComponentModel.BackgroundWorker
    Friend WithEvents tsbConversion As System.Windows.Forms.ToolStripButton
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents qcmbRule As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents lblSortBy As System.Windows.Forms.Label
    Friend WithEvents qcmbAction As TELTANORSystem.GUI.Controls.TELTANORComboBox

End Class
