<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAcctClose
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
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmClose = New System.Windows.Forms.ToolStripMenuItem()
        Me.OptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmVerify = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmClear = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmPrint = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.tsbClose = New System.Windows.Forms.ToolStripButton()
        Me.tsbVerify = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsbClear = New System.Windows.Forms.ToolStripButton()
        Me.tsbPrintForm = New System.Windows.Forms.ToolStripButton()
        Me.lblYear = New System.Windows.Forms.Label()
        Me.qtxtYear = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.UcDistricts1 = New TalnoLio.ucDistricts()
        Me.lblAccounts = New System.Windows.Forms.Label()
        Me.grdAccounts = New TELTANORSystem.GUI.Controls.TELTANORGridNET()
        Me.MenuStrip1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.grdAccounts, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.OptionsToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(944, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmClose})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'tsmClose
        '
        Me.tsmClose.Name = "tsmClose"
        Me.tsmClose.ShortcutKeys = System.Windows.Forms.Keys.F12
        Me.tsmClose.Size = New System.Drawing.Size(196, 22)
        Me.tsmClose.Text = "Close"
        '
        'OptionsToolStripMenuItem
        '
        Me.OptionsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmVerify, Me.tsmClear, Me.tsmPrint})
        Me.OptionsToolStripMenuItem.Name = "OptionsToolStripMenuItem"
        Me.OptionsToolStripMenuItem.Size = New System.Drawing.Size(61, 20)
        Me.OptionsToolStripMenuItem.Text = "Options"
        '
        'tsmVerify
        '
        Me.tsmVerify.Name = "tsmVerify"
        Me.tsmVerify.ShortcutKeys = System.Windows.Forms.Keys.F9
        Me.tsmVerify.Size = New System.Drawing.Size(196, 22)
        Me.tsmVerify.Text = "Verify Accounts"
        '
        'tsmClear
        '
        Me.tsmClear.Name = "tsmClear"
        Me.tsmClear.ShortcutKeys = CType((System.Windows.Forms.Keys.Shift Or System.Windows.Forms.Keys.F1), System.Windows.Forms.Keys)
        Me.tsmClear.Size = New System.Drawing.Size(196, 22)
        Me.tsmClear.Text = "Clear Screen"
        '
        'tsmPrint
        '
        Me.tsmPrint.Name = "tsmPrint"
        Me.tsmPrint.ShortcutKeys = System.Windows.Forms.Keys.F11
        Me.tsmPrint.Size = New System.Drawing.Size(196, 22)
        Me.tsmPrint.Text = "Print Screen"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbClose, Me.tsbVerify, Me.ToolStripSeparator1, Me.tsbClear, Me.tsbPrintForm})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 24)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(944, 31)
        Me.ToolStrip1.TabIndex = 1
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'tsbClose
        '
        Me.tsbClose.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbClose.Name = "tsbClose"
        Me.tsbClose.Size = New System.Drawing.Size(64, 28)
        Me.tsbClose.Text = "Close"
        '
        'tsbVerify
        '
        Me.tsbVerify.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbVerify.Name = "tsbVerify"
        Me.tsbVerify.Size = New System.Drawing.Size(117, 28)
        Me.tsbVerify.Text = "Verify Accounts"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 31)
        '
        'tsbClear
        '
        Me.tsbClear.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbClear.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbClear.Name = "tsbClear"
        Me.tsbClear.Size = New System.Drawing.Size(28, 28)
        Me.tsbClear.Text = "Clear Screen"
        '
        'tsbPrintForm
        '
        Me.tsbPrintForm.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbPrintForm.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbPrintForm.Name = "tsbPrintForm"
        Me.tsbPrintForm.Size = New System.Drawing.Size(28, 28)
        Me.tsbPrintForm.Text = "Print this Form"
        '
        'lblYear
        '
        Me.lblYear.AutoSize = True
        Me.lblYear.Location = New System.Drawing.Point(22, 93)
        Me.lblYear.Name = "lblYear"
        Me.lblYear.Size = New System.Drawing.Size(62, 13)
        Me.lblYear.TabIndex = 2
        Me.lblYear.Text = "Fiscal Year"
        '
        'qtxtYear
        '
        Me.qtxtYear.Location = New System.Drawing.Point(92, 90)
        Me.qtxtYear.MaxLength = 2
        Me.qtxtYear.Name = "qtxtYear"
        Me.qtxtYear.Size = New System.Drawing.Size(30, 20)
        Me.qtxtYear.TabIndex = 3
        '
        'UcDistricts1
        '
        Me.UcDistricts1.Location = New System.Drawing.Point(0, 115)
        Me.UcDistricts1.Name = "UcDistricts1"
        Me.UcDistricts1.Size = New System.Drawing.Size(606, 440)
        Me.UcDistricts1.TabIndex = 4
        '
        'lblAccounts
        '
        Me.lblAccounts.AutoSize = True
        Me.lblAccounts.Location = New System.Drawing.Point(612, 115)
        Me.lblAccounts.Name = "lblAccounts"
        Me.lblAccounts.Size = New System.Drawing.Size(174, 13)
        Me.lblAccounts.TabIndex = 5
        Me.lblAccounts.Text = "Accounts (one account on each row)"
        '
        'grdAccounts
        '
        Me.grdAccounts.AllowAddNew = True
        Me.grdAccounts.AllowUserToDeleteRows = True
        Me.grdAccounts.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.grdAccounts.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdAccounts.Editable = True
        Me.grdAccounts.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnKeystrokeOrF2
        Me.grdAccounts.Location = New System.Drawing.Point(615, 134)
        Me.grdAccounts.Name = "grdAccounts"
        Me.grdAccounts.RowHeadersWidth = 25
        Me.grdAccounts.Size = New System.Drawing.Size(317, 418)
        Me.grdAccounts.TabIndex = 6
        '
        'frmAcctClose
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(944, 585)
        Me.Controls.Add(Me.grdAccounts)
        Me.Controls.Add(Me.lblAccounts)
        Me.Controls.Add(Me.UcDistricts1)
        Me.Controls.Add(Me.qtxtYear)
        Me.Controls.Add(Me.lblYear)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "frmAcctClose"
        Me.Text = "Mass Account Close/Open"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.grdAccounts, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents FileToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents tsmClose As ToolStripMenuItem
    Friend WithEvents OptionsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents tsmVerify As ToolStripMenuItem
    Friend WithEvents tsmClear As ToolStripMenuItem
    Friend WithEvents tsmPrint As ToolStripMenuItem
    Friend WithEvents ToolStrip1 As ToolStrip
    Friend WithEvents tsbClose As ToolStripButton
    Friend WithEvents tsbVerify As ToolStripButton
    Friend WithEvents ToolStripSeparator1 As ToolStripSeparator
    Friend WithEvents tsbClear As ToolStripButton
    Friend WithEvents tsbPrintForm As ToolStripButton
    Friend WithEvents lblYear As Label
    Friend WithEvents qtxtYear As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents UcDistricts1 As TalnoLio.ucDistricts
    Friend WithEvents lblAccounts As Label
    Friend WithEvents grdAccounts As TELTANORSystem.GUI.Controls.TELTANORGridNET
End Class
