' Builds a report request from the options on the screen held at frmReport.VE0900 and wraps it in
' a send header. Loading resets those controls. GetData reads the same instance, not Me, so Send
' uses whatever that instance shows. Send joins the program name, eight spaces, the user's DI,
' site and year, the sign-on setting, a four-character length and the data, and returns the result
' through its ByRef argument.
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.TELTANORNetBase.CoreRoutines

Public Class ucVE0900
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Private Sub ucVE0900_Load(sender As Object, e As EventArgs) Handles Me.Load
        Call ClearField()
        EntryPoint._frmMain.DisplayStatus("")
        Call TELTANORSystem.TELTANORNetBase.TELTANORGlobal.CloseProgress()

    End Sub
    Private Function GetData() As String
        Dim sData As New Text.StringBuilder(2000)

        ' Fields are appended in a fixed order with no separators, so each is known only by its
        ' position; a width change shifts every later field.
        With sData
            '---data field 1
            .Append(GetFixedLengthString(frmReport.VE0900.qtxtReportTitle.Text, 30, " "c, True))

            '---dat field 2
            .Append(GetFixedLengthString(frmReport.VE0900.qtxtVendorType.Text, 2, " "c, True))

            '--data field 3
            .Append(Strings.Left(frmReport.VE0900.qcboMode.Text, 1))

            '--data field 4
            .Append(Strings.Left(frmReport.VE0900.qcboData.Text, 1))

            '--data field 5
            .Append(Strings.Left(frmReport.VE0900.qcboElement.Text, 1))

            '--data field 6
            If frmReport.VE0900.chkInactive.Checked Then
                .Append("Y")
            Else
                .Append("N")
            End If

            '--data field 7
            If frmReport.VE0900.chkTerminated.Checked Then
                .Append("Y")
            Else
                .Append("N")
            End If

            '--data field 8
            If frmReport.VE0900.chkConvert.Checked Then
                .Append("Y")
            Else
                .Append("N")
            End If

            '--data field 9
            If frmReport.VE0900.radAll.Checked Then
                ' Field 9 is 1 for All and 2 otherwise, so radEmpOnly is never read.
                .Append("1")
            Else
                .Append("2")
            End If
        End With

        Return sData.ToString

    End Function

    ''' <summary>
    ''' PadLeft only widens, so a DI, site or year longer than its width passes through unchanged
    ''' and pushes the later values along.
    ''' </summary>
    Public Shared Sub Send(ByRef msgSend As String)
        Dim _progName As String '* 25   '--8
        Dim _DI As String '* 2
        Dim _site As String '* 4
        Dim _year As String '* 2
        Dim _credentials As String
        Dim _data As String
        Dim _dataLength As String

        '--FORMAT PROGRAM VALUE
        _progName = "VE0900ST.!PJSCH.!PACT         "

        '--FORMAT DI VALUE
        _DI = TELTANORClass.UserDiNo.PadLeft(2, "0"c)

        '--FORMAT SITE VALUE
        _site = TELTANORClass.UserSite.PadLeft(4, "0"c)

        '--FORMAT YEAR VALUE
        _year = TELTANORClass.UserYear.PadLeft(2, "0"c)

        '--FORMAT CREDENTIALS VALUE
        _credentials = QSSXDSProxy.SettingValue("COMMS", "SIGNON", "")

        '---FORMAT DATA
        _data = frmReport.VE0900.GetData
        ' The count is of the data as built, so an empty combo above lowers it.
        _dataLength = GetFixedLengthString(_data.Length, 4, "0"c, False)

        '--COMPILE SEND STRING
        msgSend = _progName & Space(8) & _DI & _site & _year & _
                                _credentials & _dataLength & _data

    End Sub

    Public Sub ClearField()
        With frmReport.VE0900
            .qtxtReportTitle.Clear()
            .qtxtVendorType.Text = "EM"
            .qcboMode.SelectedIndex = 0
            .qcboData.SelectedIndex = 0
            .qcboElement.SelectedIndex = 0
            .chkInactive.Checked = False
            .chkTerminated.Checked = False
            .chkConvert.Checked = False
            .radAll.Checked = True
            .radEmpOnly.Checked = False

        End With
    End Sub

    Private Sub qtxtVendorType_LostFocus(sender As Object, e As EventArgs) Handles qtxtVendorType.LostFocus

        ' Blank text is left alone; otherwise it is upper-cased before GetData pads it to two
        ' characters.
        If Trim(qtxtVendorType.Text) <> "" Then
            qtxtVendorType.Text = UCase(qtxtVendorType.Text)
        End If
    End Sub
End Class
