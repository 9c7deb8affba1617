' Prepares a request for an AP file process whose name comes from the selected tree node.
' ClearField proposes a file name built from a node-specific prefix and today's date. GetData
' returns the file name unchanged as the data record, and Send wraps it in the same header layout
' as ucAPYPRE, building the process name from the node key.
Imports TELTANORSystem.GUI.Controls
Imports TELTANORSystem.DAL
Imports System.Data.SqlClient
Imports System.Text
Imports TELTANORSystem.TELTANORNetBase

''' ***************************************************************************************
'''   Class Name: ucAPYUDI
'''
'''   Purpose:    AP Dynamic Report
'''
'''   Notes:      This class file contains the code to handle data  screens.
'''
'''
''' Modification History
''' **********************
'''  Date       Reason
''' ----------------------------------------------------------------------------------
''' 07/09/2004  CDP400
''' ***************************************************************************************
Public Class ucAPYUDI
    Private Sub ucAPYUDI_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '*************************************************************************************************************
        ' Created: 7/09/2004
        '*************************************************************************************************************
        ClearField()
    End Sub

    ''' <summary>
    ''' The suggested name is LA for node APYUDI or LV for node VLDUDI, followed by the text from
    ''' getMMDDYYStringFromDate for today. Any other node leaves the box empty. The node match
    ''' ignores case because of ToUpper.
    ''' </summary>
    Public Sub ClearField()
        '*************************************************************************************************************
        ' Created: 7/09/2004
        '*************************************************************************************************************
        qtxtFileName.Text = ""

        Select Case frmReport.selTree.ToUpper
            Case "APYUDI"
                qtxtFileName.Text = "LA" & getMMDDYYStringFromDate(Date.Today)
            Case "VLDUDI"
                qtxtFileName.Text = "LV" & getMMDDYYStringFromDate(Date.Today)
        End Select

        qtxtFileName.Focus()

        Try
            ' Starting the selection beyond the last character puts the caret at the end, so
            ' typing extends the suggested name. The Try discards any exception raised by the
            ' out-of-range start.
            Me.qtxtFileName.Select(Me.qtxtFileName.Text.Length + 1, 1)
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' The data record is the file name text alone, with no padding or fixed width applied.
    ''' </summary>
    Private Function GetData() As String
        '*************************************************************************************************************
        ' Created: 7/09/2004
        '*************************************************************************************************************
        Dim sbData As StringBuilder = New StringBuilder(2000)

        With frmReport.APYUDI
            sbData.Append(.qtxtFileName.Text)
        End With

        Return sbData.ToString

    End Function

    ''' <summary>
    ''' The process name is the uppercased node key followed by NL, so node APYUDI gives APYUDINL,
    ''' and then the shared suffix. The rest of the message is built exactly as in ucAPYPRE.Send.
    ''' </summary>
    Public Shared Sub Send(ByRef msgSend As String)
        '************************************************************************************************
        ' Sender Sub
        '************************************************************************************************

        Dim strProcess As String = frmReport.selTree.ToUpper & "NL.!PJSCH.!PACT         "
        Dim sDiNo As String = UserDiNo.PadLeft(2, "0"c)
        Dim sInsti As String = UserSite.PadLeft(4, "0"c)
        Dim sYear As String = UserYear.PadLeft(2, "0"c)
        Dim sAppPass As String = QSSXDSProxy.SettingValue("COMMS", "SIGNON", "")
        Dim sData As String = frmReport.APYUDI.GetData
        ' For a name of LA plus six date digits, this length field is 0008.
        Dim sRecLen As String = GetFixedLengthString(sData.Length, 4, "0", False)

        msgSend = strProcess & Space(8) & sDiNo & sInsti & sYear & sAppPass & sRecLen & sData

    End Sub

End Class
