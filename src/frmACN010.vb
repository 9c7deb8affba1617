' Partial Windows Forms class that declares the form's state: grid column-index constants,
' per-instance edit flags, and Shared status and socket fields. It also overrides Dispose so that
' its designer component container is released before the base form's cleanup.
Imports TELTANORSystem.GUI
Imports TELTANORSystem.GUI.Controls
Imports TELTANORSystem.TELTANORNetBase
Imports System.Drawing.Printing
Imports System.Drawing
Imports System.Exception

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmACN010
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

#Region " Declarations"

    Private _strDefaultAcct As String
    Private _strDefaultAcctSpaces As String

    ''' <summary>
    ''' Fixed grid column positions from 0 to 16. The account detail columns sit at 4 through 9, and
    ''' the detail percent columns follow them.
    ''' </summary>
    Const CAccountLookup As Integer = 0
    Const CAccount As Integer = 1
    Const CAction As Integer = 2
    Const CRule As Integer = 3
    Const CAccountDetail1 As Integer = 4
    Const CAccountDetail2 As Integer = 5
    Const CAccountDetail3 As Integer = 6
    Const CAccountDetail4 As Integer = 7
    Const CAccountDetail5 As Integer = 8
    Const CAccountDetail6 As Integer = 9
    Const CDetailPercent1 As Integer = 10
    Const CDetailPercent2 As Integer = 11
    Const CDetailPercent3 As Integer = 12
    Const CDetailPercent5 As Integer = 14
    Const CDetailPercent6 As Integer = 15
    Const CAuditID As Integer = 16

    Const CPercent As Integer = 2

    Dim intTotalRowsSent As Integer

#Region "Socket Code"

    ''' <summary>
    ''' Because this field is Shared, every instance of the form uses a single socket proxy.
    ''' </summary>
    Private Shared _SearchSocket As TELTANORSocketProxy

#End Region

    ''' <summary>
    ''' These flags are Shared, so a value set while one instance of the form is open is seen by
    ''' every other instance.
    ''' </summary>
    Private Shared _IsProcessing As Boolean
    Private Shared _UpdateFailed As Boolean
    Private Shared _DeleteFailedReason As String

    Private _IsDirty As Boolean

#Region " Status Strip Manager "

    Private _SSManager As TELTANORStatusStripManager

#End Region

#End Region

#Region " Base Event Handlers "

    ''' <summary>
    ''' Subscribers receive the sender and a DataRowChangeEventArgs, which follows the standard
    ''' DataRowChangeEventHandler signature.
    ''' </summary>
    Public Event RowChanged As DataRowChangeEventHandler

#End Region

#Region " Status Handling "

    ''' <summary>
    ''' The warning and failure state here is Shared, so it stays set across form instances until
    ''' code resets it.
    ''' </summary>
    Private Shared _GroupEditFailed As Boolean
    Private Shared _GroupEditFailedWarning As Boolean
    Private Shared _GroupWarningGiven As Boolean
    Private Shared _UserEditFailed As Boolean
    Private Shared _UserEditFailedWarning As Boolean
    Private Shared _UserWarningGiven As Boolean
    Private Shared _GroupFailed As String
    Private Shared _GroupWarning As String
    Private Shared _EnvironmentWarning As Boolean

#End Region

#Region " Grid Columns "

#End Region

#Region "User Declarations"
    ' Declare module level user variables
    Private strCurrentTab As String
    Private strCurrentYear As String
    Private booUpdateFromAcct As Boolean
    Private booUpdateDetail As Boolean
    Private booSaveDetails As Boolean
    Private booToAccountsChanged As Boolean
    Private strCurrentHeader As String
    Private booBtnPressed As Boolean
#End Region

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base form's Dispose still runs if disposing the
        ' component container throws.
        Try
            ' The container is released only on an explicit Dispose call, not from the finalizer
            ' path. The null check covers a form whose container was never created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
