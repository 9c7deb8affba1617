''' <summary>
''' Collects one date and a not-ready flag for the PQU020 request and builds the outgoing message
''' from them. Send is shared and uses the form's PQU020 instance. It wraps the GetData output in a
''' header of transaction code, filler, padded user-context fields, sign-on and data length.
''' </summary>
Public Class ucPQU020

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Private Sub ucBTR100_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call ClearField()
    End Sub

    Public Shared Sub Send(ByRef msgSend As String)
        Dim sXact As String = "PQU020.!PJMEN.!PACT           "
        ' A "QDBI" server data type selects the PJUTL variant of the transaction code.
        If _MySocketProxy.ServerDataType = "QDBI" Then
            sXact = "PQU020.!PJUTL.!PACT           "
        End If
        Dim sDI As String = TELTANORSystem.QSSNETBase.TELTANORClass.UserDiNo.PadLeft(2, "0")
        Dim sSite As String = TELTANORSystem.QSSNETBase.TELTANORClass.UserSite.PadLeft(4, "0")
        Dim sYear As String = TELTANORSystem.QSSNETBase.TELTANORClass.UserYear.PadLeft(2, "0")
        Dim sUser As String = QSSXDSProxy.SettingValue("COMMS", "SIGNON", "")
        ' The payload is a 10-character MM/dd/yyyy date followed by "Y" or "N", so the size field
        ' is computed from 11 characters.
        Dim sData As String = frmReport.PQU020.GetData()
        Dim sDataLen As Integer = sData.Length()
        Dim sSize As String = TELTANORSystem.QSSNETBase.CoreRoutines.GetFixedLengthString(sDataLen, 4, "0", False)
        msgSend = sXact & Space(8) & sDI & sSite & sYear & sUser & sSize & sData
    End Sub

    Private Function GetData() As String
        Dim sb As New Text.StringBuilder(2000)
        With frmReport.PQU020
            sb.Append(.qdateDate.DateOnScreen.ToString("MM/dd/yyyy"))
            ' The flag is "Y" when the box is checked and "N" otherwise.
            sb.Append(IIf(qchkNotReady.Checked, "Y", "N"))
        End With
        Return sb.ToString
    End Function

    Public Sub ClearField()
        qdateDate.ClearDate()
        qchkNotReady.Checked = False
    End Sub
End Class
