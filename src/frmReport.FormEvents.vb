' Report form that builds its status strips when constructed and refreshes its caption with the
' user's year and district on every resize. It copies the stored job script into the job script
' form for viewing. A menu item and the window's close button both set the shared closing flag
' before the form closes, and the close button also turns validation off so closing is not
' blocked. When the form is first shown, the uppercased tree selection decides whether any report
' fields are reset.
Imports TELTANORSystem.ConstantsAndStructures
Imports TELTANORSystem.ControlsAndWorking
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.TELTANORNetBase.CoreRoutines
Imports TELTANORSystem.TELTANORNetBase.TELTANORClass
Imports TELTANORSystem.TELTANORNetBase.TELTANORGlobal
Imports TELTANORSystem.TELTANORNetBase.TELTANORForms
Imports TELTANORSystem.TELTANORNetBase.QSSNETClientSvr
Imports TELTANORSystem.TELTANORNetBase.TELTANORNetDataModifiers
Imports TELTANORSystem.SharedRoutines

Partial Public Class frmReport
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sent to SetFormTitle on every resize.
    ''' </summary>
    Dim FormTitle As String = "Report"
    Friend retrieveClick As Boolean = False
    Dim flagC As Integer = 0
    Dim checkE As Integer = 0
    Dim bucketPreStart As Boolean = False
    Dim bucketStart As Boolean = False
    Dim flagB As Integer = 0
    Dim repFlag400 As Integer = 0
    Dim repFlag920 As Boolean = False
    Friend ReportName As String = ""
    Dim ControlTop As Integer = 40

    Private Sub ViewJobScriptToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ViewJobScriptToolStripMenuItem.Click
        ' Cleared first so that opening the view again does not add the script a second time.
        frmJobScript.RichTextBox1.Clear()
        Dim x As Integer
        ' Index x - 1 runs from 0 to UBound - 1, so with a UBound of 3 the elements 0, 1 and 2 are
        ' added.
        For x = 1 To (UBound(holdJobScript))
            If x = 95 Then
                x = 95
            End If

            Dim text2 As String = holdJobScript(x - 1)
            ' Lines are added with no separator, so any line breaks must already be in the stored
            ' strings.
            frmJobScript.RichTextBox1.Text += holdJobScript(x - 1)

        Next x
        frmJobScript.Show()
    End Sub

    Public Sub New()
        InitializeComponent()
        SetUpStatusStrips()
    End Sub

    ' Procedure   : SetUpStatusStrips
    ' DateTime    : 10/14/2010
    ' Purpose     : Sets up the status strips 
    Private Sub SetUpStatusStrips()
        ' The manager is given this form so that it builds the strips on it.
        _SSManager = New TELTANORStatusStripManager(Me)
        _SSManager.SetUpStatusStrips(True,
                      True,
                      True,
                      False,
                      False,
                      True,
                      True,
                      True,
                      True,
                      TELTANOREnumerations.TELTANORStatusStripMode.StatusOnly,
                      TELTANOREnumerations.DATA_FORM_MODE.FORM_STATUS_ONLY)
    End Sub

    ' Function    : BlankStringValue
    ' DateTime    : 3/13/2011
    ' Purpose     : Checks to see if a string value is empty
    Friend Function BlankStringValue(ByVal strValue As String) As Boolean
        Dim a_retval As Boolean = False

        ' RTrim removes only trailing spaces, so "   " counts as blank but "  a" does not.
        If Len(RTrim(strValue)) < 1 Then a_retval = True

        Return a_retval
    End Function

    ' Procedure   : Form Set Up
    ' DateTime    : 1/18/2007 13:17 PM
    ' Purpose     : Puts the selected dist in the caption bar of application
    Friend Sub SetFormTitle(ByVal strTitle As String)
        Try
            ' Errors are ignored so that a caption failure cannot break a resize.
            SetupFormCaption(Me, strTitle, "Year: " & UserYear & " Dist: " & UserDiNo & " - " & RTrim(UserDiName), "TELTANOR/OASIS")
        Catch ex As Exception
        End Try
    End Sub

    Private Sub mnuClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuClose.Click
        ' Set before Close so that the closing handlers can tell this close was asked for.
        _FormIsClosing = True
        Me.Close()

    End Sub

    Private Sub mnuShowStatus_Click(sender As Object, e As EventArgs) Handles mnuShowStatus.Click
        Try
            ShowStatus("Client-Server Status")
        Catch ex As Exception
            MessageBox.Show("The status form seems to be unavailable at this time",
                            "Status",
                            MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub frmReport_Resize(sender As System.Object, e As System.EventArgs) Handles MyBase.Resize
        Call SetFormTitle(FormTitle)
    End Sub

    Private Sub frmReport_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        Try
            ' Uppercasing makes the match ignore case; only APY250RA resets fields, and the other
            ' listed names do nothing.
            Select Case selTree.ToUpper
                Case "APY250RA"
                    APY250.ClearField()
                Case "APY485"
                Case "APY255"
                Case "APYOPC"
                Case "OPERPT"
                Case "OPEUPD"
                Case "VLD100"
                Case "VLDUPD"
            End Select
        Catch ex1 As Exception
        End Try
    End Sub

    Protected Overrides Sub WndProc(ByRef m As Message)
        ' WM_SYSCOMMAND with SC_CLOSE (title-bar X, Alt+F4); the mask drops the low four bits that
        ' the system uses itself.
        If m.Msg = &H112 AndAlso (m.WParam.ToInt32() And &HFFF0) = &HF060 Then
            AutoValidate = System.Windows.Forms.AutoValidate.Disable
            _SkipValidation = True
            _FormIsClosing = True
            'Simulate form closing here
        End If

        ' Always passed on, so the close still goes ahead after the flags are set.
        MyBase.WndProc(m)

    End Sub

End Class
