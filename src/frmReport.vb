Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.TELTANORNetControls
Imports TELTANORSystem.Shared
Imports TELTANORSystem.QSSNETDatabases
Imports TELTANORSystem.TELTANORNetRestClients
Imports TELTANORSystem.QSSNETControls.gcbPO.QSSNETPOReqLookup
Imports TELTANORSystem.QSSNETControls.gcbAP.QSSNETVendLookup
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmReport
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally makes the base Dispose run even if disposing the component list throws.
        Try
            ' When disposing is False the call comes from the finalizer, so managed objects must
            ' not be touched. The Nothing check covers a form whose designer added no components.
            If disposing AndAlso components IsNot Nothing Then
                ' Disposing the container disposes each component that was added to it, such as
                ' timers or tooltips the designer placed there.
                components.Dispose()
            End If
        Finally
            ' The base Form dispose releases the window handle and disposes the child controls,
            ' including both strips, so they need no separate Dispose call here.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmReport))
        Me.tlStrpAc = New System.Windows.Forms.ToolStrip()
        Me.tlStrpBttnSave = New System.Windows.Forms.ToolStripButton()
        Me.tlStrpBttnRetrieve = New System.Windows.Forms.ToolStripButton()
        Me.tlStrpBttnClear = New System.Windows.Forms.ToolStripButton()
        Me.tlStrpBttnSubmit = New System.Windows.Forms.ToolStripButton()
        Me.tlStrpBttnPrtScreen = New System.Windows.Forms.ToolStripButton()
        Me.tlStrpBttnClose = New System.Windows.Forms.ToolStripButton()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuShowStatus = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViewJobScriptToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuClose = New System.Windows.Forms.ToolStripMenuItem()
        Me.OptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SavePresetsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RetrievePresetsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClearScreenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SubmitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintScreenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.aaDEV_tsmSearchingProcessing = New System.Windows.Forms.ToolStripMenuItem()
        Me.tlStrpAc.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'tlStrpAc
        '
        Me.tlStrpAc.AutoSize = False
        Me.tlStrpAc.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.tlStrpAc.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tlStrpBttnSave, Me.tlStrpBttnRetrieve, Me.tlStrpBttnClear, Me.tlStrpBttnSubmit, Me.tlStrpBttnPrtScreen, Me.tlStrpBttnClose})
        Me.tlStrpAc.Location = New System.Drawing.Point(0, 24)
        Me.tlStrpAc.Name = "tlStrpAc"
        Me.tlStrpAc.Size = New System.Drawing.Size(912, 31)
        Me.tlStrpAc.Stretch = True
        Me.tlStrpAc.TabIndex = 0
        '
        'tlStrpBttnSave
        '
        Me.tlStrpBttnSave.AutoSize = False
        Me.tlStrpBttnSave.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tlStrpBttnSave.Image = CType(resources.GetObject("tlStrpBttnSave.Image"), System.Drawing.Image)
        Me.tlStrpBttnSave.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tlStrpBttnSave.Name = "tlStrpBttnSave"
        Me.tlStrpBttnSave.Size = New System.Drawing.Size(31, 31)
        Me.tlStrpBttnSave.Text = "Save Preset"
        '
        'tlStrpBttnRetrieve
        '
        Me.tlStrpBttnRetrieve.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tlStrpBttnRetrieve.Image = CType(resources.GetObject("tlStrpBttnRetrieve.Image"), System.Drawing.Image)
        Me.tlStrpBttnRetrieve.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tlStrpBttnRetrieve.Name = "tlStrpBttnRetrieve"
        Me.tlStrpBttnRetrieve.Size = New System.Drawing.Size(28, 28)
        Me.tlStrpBttnRetrieve.Text = "Retrieve Preset"
        '
        'tlStrpBttnClear
        '
        Me.tlStrpBttnClear.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tlStrpBttnClear.Image = CType(resources.GetObject("tlStrpBttnClear.Image"), System.Drawing.Image)
        Me.tlStrpBttnClear.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tlStrpBttnClear.Name = "tlStrpBttnClear"
        Me.tlStrpBttnClear.Size = New System.Drawing.Size(28, 28)
        Me.tlStrpBttnClear.Text = "ToolStripButton1"
        '
        'tlStrpBttnSubmit
        '
        Me.tlStrpBttnSubmit.AutoSize = False
        Me.tlStrpBttnSubmit.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tlStrpBttnSubmit.Image = CType(resources.GetObject("tlStrpBttnSubmit.Image"), System.Drawing.Image)
        Me.tlStrpBttnSubmit.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tlStrpBttnSubmit.Name = "tlStrpBttnSubmit"
        Me.tlStrpBttnSubmit.Size = New System.Drawing.Size(28, 28)
        Me.tlStrpBttnSubmit.Text = "Submit"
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
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.OptionsToolStripMenuItem, Me.aaDEV_tsmSearchingProcessing})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(912, 24)
        Me.MenuStrip1.TabIndex = 7
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuShowStatus, Me.ViewJobScriptToolStripMenuItem, Me.ToolStripSeparator1, Me.mnuClose})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'mnuShowStatus
        '
        Me.mnuShowStatus.Name = "mnuShowStatus"
        Me.mnuShowStatus.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F12), System.Windows.Forms.Keys)
        Me.mnuShowStatus.Size = New System.Drawing.Size(194, 22)
        Me.mnuShowStatus.Text = "Show Status"
        '
        'ViewJobScriptToolStripMenuItem
        '
        Me.ViewJobScriptToolStripMenuItem.Name = "ViewJobScriptToolStripMenuItem"
        Me.ViewJobScriptToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.J), System.Windows.Forms.Keys)
        Me.ViewJobScriptToolStripMenuItem.Size = New System.Drawing.Size(194, 22)
        Me.ViewJobScriptToolStripMenuItem.Text = "View Job Script "
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(191, 6)
        '
        'mnuClose
        '
        Me.mnuClose.Name = "mnuClose"
        Me.mnuClose.ShortcutKeys = System.Windows.Forms.Keys.F12
        Me.mnuClose.Size = New System.Drawing.Size(194, 22)
        Me.mnuClose.Text = "Close"
        '
        'OptionsToolStripMenuItem
        '
        Me.OptionsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SavePresetsToolStripMenuItem, Me.RetrievePresetsToolStripMenuItem, Me.ClearScreenToolStripMenuItem, Me.SubmitToolStripMenuItem, Me.PrintScreenToolStripMenuItem})
        Me.OptionsToolStripMenuItem.Name = "OptionsToolStripMenuItem"
        Me.OptionsToolStripMenuItem.Size = New System.Drawing.Size(61, 20)
        Me.OptionsToolStripMenuItem.Text = "Options"
        '
        'SavePresetsToolStripMenuItem
        '
        Me.SavePresetsToolStripMenuItem.Name = "SavePresetsToolStripMenuItem"
        Me.SavePresetsToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)
        Me.SavePresetsToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.SavePresetsToolStripMenuItem.Text = "Save Preset"
        '
        'RetrievePresetsToolStripMenuItem
        '
        Me.RetrievePresetsToolStripMenuItem.Name = "RetrievePresetsToolStripMenuItem"
        Me.RetrievePresetsToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.T), System.Windows.Forms.Keys)
        Me.RetrievePresetsToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.RetrievePresetsToolStripMenuItem.Text = "Retrieve Preset"
        '
        'ClearScreenToolStripMenuItem
        '
        Me.ClearScreenToolStripMenuItem.Name = "ClearScreenToolStripMenuItem"
        Me.ClearScreenToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Shift Or System.Windows.Forms.Keys.F1), System.Windows.Forms.Keys)
        Me.ClearScreenToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.ClearScreenToolStripMenuItem.Text = "Clear Screen"
        '
        'SubmitToolStripMenuItem
        '
        Me.SubmitToolStripMenuItem.Name = "SubmitToolStripMenuItem"
        Me.SubmitToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.SubmitToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.SubmitToolStripMenuItem.Text = "Submit"
        '
        'PrintScreenToolStripMenuItem
        '
        Me.PrintScreenToolStripMenuItem.Name = "PrintScreenToolStripMenuItem"
        Me.PrintScreenToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F11
        Me.PrintScreenToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.PrintScreenToolStripMenuItem.Text = "Print Screen"
        '
        'aaDEV_tsmSearchingProcessing
        '
        Me.aaDEV_tsmSearchingProcessing.AutoSize = False
        Me.aaDEV_tsmSearchingProcessing.Name = "aaDEV_tsmSearchingProcessing"
        Me.aaDEV_tsmSearchingProcessing.Size = New System.Drawing.Size(200, 20)
        Me.aaDEV_tsmSearchingProcessing.Text = "searching/processing"
        Me.aaDEV_tsmSearchingProcessing.Visible = False
        '
        'frmReport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(912, 750)
        Me.Controls.Add(Me.tlStrpAc)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MinimumSize = New System.Drawing.Size(400, 300)
        Me.Name = "frmReport"
        Me.tlStrpAc.ResumeLayout(False)
        Me.tlStrpAc.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    ''' <summary>
    ''' Handlers bind to these fields through Handles clauses, so renaming a field here breaks those
    ''' handlers.
    ''' </summary>
    Friend WithEvents tlStrpAc As System.Windows.Forms.ToolStrip
    ''' <summary>
    ''' Save and Submit set AutoSize to False, so the Size given in InitializeComponent holds (31x31
    ''' and 28x28); the other buttons size themselves around their image.
    ''' </summary>
    Friend WithEvents tlStrpBttnSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents tlStrpBttnSubmit As System.Windows.Forms.ToolStripButton
    ''' <summary>
    ''' MenuStrip1 is the form's MainMenuStrip and is 24 pixels tall, which is why tlStrpAc is
    ''' placed at y 24, directly beneath it.
    ''' </summary>
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OptionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tlStrpBttnRetrieve As System.Windows.Forms.ToolStripButton
    Friend WithEvents tlStrpBttnClear As System.Windows.Forms.ToolStripButton
    Friend WithEvents tlStrpBttnPrtScreen As System.Windows.Forms.ToolStripButton
    ''' <summary>
    ''' Show Status uses Ctrl+F12 while Close uses plain F12, so the two shortcuts differ only by
    ''' the Control key.
    ''' </summary>
    Friend WithEvents mnuShowStatus As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SavePresetsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RetrievePresetsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Clear Screen uses Shift+F1, the only shortcut on these menus that uses Shift.
    ''' </summary>
    Friend WithEvents ClearScreenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SubmitToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents PrintScreenToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents tlStrpBttnClose As ToolStripButton
    Friend WithEvents ViewJobScriptToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As ToolStripSeparator
    Friend WithEvents mnuClose As ToolStripMenuItem
    ''' <summary>
    ''' Visible is False at design time, so the item stays off the menu bar until code sets Visible
    ''' to True; AutoSize is False, so its width stays fixed at 200 pixels.
    ''' </summary>
    Friend WithEvents aaDEV_tsmSearchingProcessing As ToolStripMenuItem

#Region "Class Level Declarations"

    Private _SkipValidation As Boolean

    'Windows message constants for closing.
    Private Const WM_CLOSE As Integer = 16
    ''' <summary>
    ''' The values are the decimal Win32 message numbers: 16 is 0x10, 17 is 0x11, 18 is 0x12 and 22
    ''' is 0x16.
    ''' </summary>
    Private Const WM_QUERYENDSESSION As Integer = 17
    Private Const WM_QUIT As Integer = 18
    ''' <summary>
    ''' In Win32, WM_QUERYENDSESSION asks whether the session may end and WM_ENDSESSION follows it,
    ''' so a message handler comparing against these constants can tell a logoff or shutdown from a
    ''' plain WM_CLOSE.
    ''' </summary>
    Private Const WM_ENDSESSION As Integer = 22

    ' Form dictionary entry values
    ''' <summary>
    ''' This is Shared, so one value is seen by every open frmReport, not just this one.
    ''' </summary>
    Public Shared _FormIsClosing As Boolean
    ''' <summary>
    ''' This is Shared, so a change made by one instance is visible to all others.
    ''' </summary>
    Public Shared selTree As String
    Private c As Integer
    ''' <summary>
    ''' An array declared without bounds stays Nothing until it is assigned or ReDim'd, so check it
    ''' before indexing.
    ''' </summary>
    Friend snapshotFile() As String
    Friend snapshotSize As Integer
    ''' <summary>
    ''' These flags are Shared, so a search or process running in one report window is seen by every
    ''' other.
    ''' </summary>
    Private Shared _IsSearching As Boolean = False
    Private Shared _IsProcessing As Boolean = False
    ''' <summary>
    ''' It is declared without New, so it is Nothing until assigned; any use before then throws a
    ''' NullReferenceException.
    ''' </summary>
    Private _SSManager As TELTANORStatusStripManager
    Friend errorMsg As String
    Private intJobScriptEntries As Integer
    ''' <summary>
    ''' A VB upper bound of 1 gives two elements, indexes 0 and 1. Being Shared, the array is common
    ''' to all instances.
    ''' </summary>
    Public Shared holdJobScript(1) As String
    ''' <summary>
    ''' True while Submit runs, so a Submit reached through its own DoEvents wait does nothing.
    ''' </summary>
    Private j As Boolean
    ''' <summary>
    ''' The preset store that the Save and Retrieve routines write and read under PresetSystem.
    ''' </summary>
    Friend Preset As New TELTANORPreset
    ''' <summary>
    ''' The field initializers run before the constructor body, so Preset and PresetSystem already
    ''' hold values when the form starts up, and code may change PresetSystem afterwards to save or
    ''' retrieve under a different key.
    ''' </summary>
    Friend PresetSystem As String = "QFINANCE"
    '----------------------------------------------
    '----------------------------------------------
#End Region

End Class
