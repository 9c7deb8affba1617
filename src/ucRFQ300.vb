' Declares the designer half of a Windows Forms user control: its child controls, its disposal and
' two state fields. The partial class pairs numbered vendor text boxes with matching address text
' boxes and labels, and adds a combo box and three buttons. Nothing here sets these fields, so
' they stay Nothing until the designer setup code creates them. The only logic is the Dispose
' override, which frees the designer's component container and then defers to the base control.
Imports QSSNETShared
Imports TELTANORNetDatabases
Imports TELTANORNetRestClients
Imports TELTANORSystem.GUI
Imports TELTANORSystem.GUI.Controls

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ucRFQ300
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes the base Dispose run even if disposing the component container throws.
        Try
            ' When disposing is False the call comes from the finalizer, so managed objects must
            ' not be touched. components stays Nothing when no designer component needed a
            ' container.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The base UserControl Dispose releases the window handle and disposes the child
            ' controls, so it must run on every path.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handlers that use Handles clauses attach automatically when the field is
    ''' assigned. Assigning a different control to the field moves those handlers to it.
    ''' </summary>
    Friend WithEvents qtxtVendor8 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents Label23 As Label
    Friend WithEvents qtxtVendAdd3 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtVendor3 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents Label16 As Label
    Friend WithEvents qtxtVendAdd17 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtVendor17 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents Label17 As Label
    Friend WithEvents qtxtVendAdd12 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtVendor12 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents Label18 As Label
    Friend WithEvents qtxtVendAdd7 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtVendor7 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents Label19 As Label
    Friend WithEvents qtxtVendAdd2 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtVendor2 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents Label12 As Label
    Friend WithEvents qtxtVendAdd16 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtVendor16 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents Label13 As Label
    Friend WithEvents qtxtVendAdd11 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtVendor11 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents Label14 As Label
    Friend WithEvents qtxtVendAdd6 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtVendor6 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents Label15 As Label
    Friend WithEvents qtxtVendAdd1 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtVendor1 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents Label11 As Label
    Friend WithEvents qtxtVendAdd15 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtVendor15 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents Label10 As Label
    Friend WithEvents qtxtVendAdd10 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtVendor10 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents Label9 As Label
    Friend WithEvents qtxtVendAdd5 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtVendor5 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents Label8 As Label
    Friend WithEvents qtxtVendAdd0 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtVendor0 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents btnVLRetrieve As Button
    Friend WithEvents qbtnFindReq As TELTANORSystem.GUI.Controls.TELTANORCommandButton
    Friend WithEvents qcboVendorList As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents btnReqLookup As TELTANORSystem.GUI.Controls.TELTANORCommandButton

    ''' <summary>
    ''' Shared, so one value is common to all instances of the control. Because it is Public, a
    ''' change made anywhere is seen by every instance. It starts as an empty string when the type
    ''' is initialized.
    ''' </summary>
    Public Shared _ReqNumber As String = ""

    ''' <summary>
    ''' Unlike _ReqNumber this has no initializer, so it is Nothing until assigned, and readers must
    ''' allow for that.
    ''' </summary>
    Private _UserSec As String

End Class
