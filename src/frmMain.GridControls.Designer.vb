#Region " Namespaces "

Imports System.Windows.Forms

#End Region

Partial Class frmMain
    Inherits System.Windows.Forms.Form

#Region " Fields "

    Friend WithEvents TeltanorGridNET2 As TELTANORSystem.GUI.Controls.TELTANORGridNET
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn22 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn23 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn24 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn25 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn26 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn27 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn28 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn29 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents TeltanorTextBox13 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorTextBox14 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents TeltanorDateTimePicker5 As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents TeltanorDateTimePicker6 As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents TeltanorCheckBox3 As TELTANORSystem.GUI.Controls.TELTANORCheckBox
    Friend WithEvents TeltanorCheckBox4 As TELTANORSystem.GUI.Controls.TELTANORCheckBox
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents TeltanorTextBox15 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents TeltanorTextBox16 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton6 As System.Windows.Forms.RadioButton
    Friend WithEvents TeltanorTextBox17 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents TeltanorTextBox18 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents TeltanorDateTimePicker7 As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents TeltanorDateTimePicker8 As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents TeltanorTextBox19 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorTextBox20 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents TeltanorTextBox21 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorTextBox22 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorComboBox1 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorTextBox23 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorTextBox24 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents tvFinance As System.Windows.Forms.TreeView
    Friend WithEvents imgTree As System.Windows.Forms.ImageList
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tlStrpBttnClose As System.Windows.Forms.ToolStripButton
    Friend WithEvents AboutTELTANORToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tlStrpBttnSelect As System.Windows.Forms.ToolStripButton
    Friend WithEvents SelectFormToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmSettings As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmMainTreeColor As System.Windows.Forms.ToolStripMenuItem
#End Region

End Class
