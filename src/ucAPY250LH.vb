''' <summary>
''' APY detailed warrant registers (LH): the APY250OU panel, sending the fields of frmReport's own
''' APY250LH instance.
''' </summary>
Public Class ucAPY250LH
    Inherits ucAPY250OU

    Public Shared Shadows Sub Send(ByRef msgSend As String)
        msgSend = Request(frmReport.APY250LH)
    End Sub

End Class
