''' <summary>
''' Collects a date range and a sort choice for the PQU010 request and turns them into the outgoing
''' message string. On load the fields are reset, and the sort list is then bound to a two-row
''' table. Send is shared: it reads the form's PQU010 instance through GetData and puts a header in
''' front of the result. The header holds the transaction code, blank filler, the padded
''' user-context fields, the sign-on value and the data length.
''' </summary>
Public Class ucPQU010

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Private Sub ucBTR100_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call ClearField()
        Call LoadHardCodedDropDowns()
    End Sub

    Private _dtSort As New DataTable("_dtSort")
    ''' <summary>
    ''' Fills _dtSort so that Value holds the code GetData sends and Desc holds the text shown,
    ''' binds the list to it, then selects code "1"; the returned string is always empty.
    ''' </summary>
    Private Function LoadHardCodedDropDowns() As String
        With _dtSort
            .Columns.Add("Value")
            .Columns.Add("Desc")
            Dim r As DataRow
            r = .NewRow
            r("Value") = "1"
            r("Desc") = "File Number"
            .Rows.Add(r)
            r = .NewRow
            r("Value") = "2"
            r("Desc") = "Acct/User Name/File Number"
            .Rows.Add(r)

            With qcmbSort
                .DataSource = _dtSort
                .ValueMember = "Value"
                .DisplayMember = "Desc"
                .SelectedValue = "1"
            End With

        End With
        Return ""
    End Function

    Public Shared Sub Send(ByRef msgSend As String)
        ' The transaction code switches from the PJMEN form to the PJUTL form when the proxy's
        ' server data type is "QDBI"; both variants keep the same trailing spaces, so the header
        ' width does not change.
        Dim sXact As String = "PQU010.!PJMEN.!PACT           "
        If _MySocketProxy.ServerDataType = "QDBI" Then
            sXact = "PQU010.!PJUTL.!PACT           "
        End If
        ' PadLeft only widens short values, so a site of "12" becomes "0012", while a value
        ' already longer than its width passes through unchanged.
        Dim sDI As String = TELTANORSystem.QSSNETBase.TELTANORClass.UserDiNo.PadLeft(2, "0")
        Dim sSite As String = TELTANORSystem.QSSNETBase.TELTANORClass.UserSite.PadLeft(4, "0")
        Dim sYear As String = TELTANORSystem.QSSNETBase.TELTANORClass.UserYear.PadLeft(2, "0")
        Dim sUser As String = QSSXDSProxy.SettingValue("COMMS", "SIGNON", "")
        ' Two 10-character MM/dd/yyyy dates plus the one-character sort code give 21 characters,
        ' and that length is what goes into the size field.
        Dim sData As String = frmReport.PQU010.GetData()
        Dim sDataLen As Integer = sData.Length()
        Dim sSize As String = TELTANORSystem.QSSNETBase.CoreRoutines.GetFixedLengthString(sDataLen, 4, "0", False)
        msgSend = sXact & Space(8) & sDI & sSite & sYear & sUser & sSize & sData
    End Sub

    Private Function GetData() As String
        Dim sb As New Text.StringBuilder(2000)
        With frmReport.PQU010
            sb.Append(.qdateDateFrom.DateOnScreen.ToString("MM/dd/yyyy"))
            sb.Append(.qdateDateTo.DateOnScreen.ToString("MM/dd/yyyy"))
            sb.Append(.qcmbSort.SelectedValue.ToString)
        End With
        Return sb.ToString
    End Function

    Public Sub ClearField()
        qdateDateFrom.ClearDate()
        qdateDateTo.ClearDate()
        ' Restores sort code "1", the same default that is chosen when the list is built.
        qcmbSort.SelectedValue = "1"
    End Sub

End Class
