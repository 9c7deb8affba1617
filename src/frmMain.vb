' Part of the main Windows Forms window class, which also implements the ITerminator interface; it
' declares a context menu with its copy and help items plus a few string, integer and flag fields.
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports TELTANORSystem.DBase
Imports TELTANORSystem.NetBase
Imports TELTANORSystem.GUI.CUtilFuncs
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.TELTANORNetBase.TELTANORSecurity
Imports TELTANORSystem.GUI.Controls
Imports TELTANORSystem.IniFile
Imports TELTANORSystem.Common
Imports TELTANORSystem.Logs
Imports TELTANORSystem.GUI
Imports TELTANORSystem.TELTANORReportsFin
Imports TELTANORSystem.FileUtils
Imports TELTANORSystem.FileUtils.CFileUtil
Imports TELTANORSystem.TELTANORWebServices
Imports TELTANORSystem.TELTANORNetRestClients

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form
    Implements TELTANORSystem.TELTANORNetBase.ITerminator

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods of this class handle this strip's events through Handles clauses,
    ''' and Friend lets other code in the same assembly reach it too.
    ''' </summary>
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents cmsCopyText As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuHelp As System.Windows.Forms.ToolStripMenuItem

    Private selectTree As String
    Private strObjFormat As String 'TELTANOR00011 Add the Private strObjFormat variable

    ''' <summary>
    ''' Friend rather than Private, so code elsewhere in the same assembly can read and set this
    ''' value and the flag below.
    ''' </summary>
    Friend rowC As Integer
    Friend loadClick As Boolean
End Class
