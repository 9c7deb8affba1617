<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucVLD100
    Inherits System.Windows.Forms.UserControl

    Public Sub New()
        InitializeComponent()
    End Sub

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

    Friend WithEvents lblFromDate As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents qdatPayDate As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents Label4 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents qtbMonth1 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbYr1 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbStart1 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbEnd1 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents Label6 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents qtbEnd2 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbStart2 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbYr2 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbMonth2 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbEnd3 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbStart3 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbYr3 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbMonth3 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbEnd4 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbStart4 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbYr4 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbMonth4 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbEnd5 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbStart5 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbYr5 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbMonth5 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbEnd10 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbStart10 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbYr10 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbMonth10 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbEnd9 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbStart9 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbYr9 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbMonth9 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbEnd8 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbStart8 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbYr8 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbMonth8 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbEnd7 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbStart7 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbYr7 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbMonth7 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents Label10 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents qtbEnd6 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbStart6 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbYr6 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbMonth6 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbEnd15 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbStart15 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbYr15 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbMonth15 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbEnd14 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbStart14 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbYr14 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbMonth14 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbEnd13 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbStart13 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbYr13 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbMonth13 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbEnd12 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbStart12 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbYr12 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbMonth12 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents Label14 As Label
    Friend WithEvents Label15 As Label
    Friend WithEvents Label16 As Label
    Friend WithEvents Label17 As Label
    Friend WithEvents qtbEnd11 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbStart11 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbYr11 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbMonth11 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbEnd20 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbStart20 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbYr20 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbMonth20 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbEnd19 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbStart19 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbYr19 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbMonth19 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbEnd18 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbStart18 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbYr18 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbMonth18 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbEnd17 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbStart17 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbYr17 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbMonth17 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents Label18 As Label
    Friend WithEvents Label19 As Label
    Friend WithEvents Label20 As Label
    Friend WithEvents Label21 As Label
    Friend WithEvents qtbEnd16 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbStart16 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbYr16 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbMonth16 As TELTANORSystem.GUI.Controls.TELTANORTextBox
End Class
