' Handles the events of a request-for-quote control, keeping its main header fields and their
' mirror fields in sync and filling the requisition number from a server lookup. A click on
' qbtnFindReq disables the button and calls GetMyRequisitionNum, which zero-pads the PO number,
' queries GlobalServerCalls.GetRequisition and writes any result into qtxtReqMain. Writing
' qtxtReqMain or qtxtPOMain raises TextChanged handlers that run CheckPOREQVals and copy values
' onward. Key presses on the number and year boxes are limited to digits and backspace.
Partial Public Class ucRFQ300
    Inherits System.Windows.Forms.UserControl

    Private _HasOnlyMainPO As Boolean = False
    Private _HasOnlyMainREQ As Boolean = False
    Private _HasBothPOREQ As Boolean = False

#Region "Common Methods"

    Private Sub ClearVendorFields()
        qtxtVendor0.Clear()
        qtxtVendAdd0.Clear()
        qtxtVendor1.Clear()
        qtxtVendAdd1.Clear()
        qtxtVendor2.Clear()
        qtxtVendAdd2.Clear()
        qtxtVendor3.Clear()
        qtxtVendAdd3.Clear()
        qtxtVendor4.Clear()
        qtxtVendAdd4.Clear()
        qtxtVendor5.Clear()
        qtxtVendAdd5.Clear()
        qtxtVendor6.Clear()
        qtxtVendAdd6.Clear()
        qtxtVendor7.Clear()
        qtxtVendAdd7.Clear()
        qtxtVendor8.Clear()
        qtxtVendAdd8.Clear()
        qtxtVendor9.Clear()
        qtxtVendAdd9.Clear()
        qtxtVendor10.Clear()
        qtxtVendAdd10.Clear()
        qtxtVendor11.Clear()
        qtxtVendAdd11.Clear()
        qtxtVendor12.Clear()
        qtxtVendAdd12.Clear()
        qtxtVendor13.Clear()
        qtxtVendAdd13.Clear()
        qtxtVendor14.Clear()
        qtxtVendAdd14.Clear()
        qtxtVendor15.Clear()
        qtxtVendAdd15.Clear()
        qtxtVendor16.Clear()
        qtxtVendAdd16.Clear()
        qtxtVendor17.Clear()
        qtxtVendAdd17.Clear()
        qtxtVendor18.Clear()
        qtxtVendAdd18.Clear()
        qtxtVendor19.Clear()
        qtxtVendAdd19.Clear()
    End Sub

#End Region

    Public Sub New()
        InitializeComponent()
    End Sub

#Region "Methods Pop Data and Clear Fields for PO , REQ and PO/REQ changes"
    Private Sub HandleUserSec()

    End Sub
    Private Sub GetMyRequisitionNum()
        Dim myReq As GlobalServerCalls.Requisition
        ' Pads to six characters with zeros, so "123" becomes "000123", while longer input is left
        ' as is. When the text actually changes, qtxtPOMain_TextChanged runs again before the
        ' lookup.
        qtxtPOMain.Text = qtxtPOMain.Text.PadLeft(6, "0")
        Try
            ' The lookup is keyed by the user's DiNo, the user's year and the padded PO.
            ' qtxtReqMain is only overwritten when a requisition comes back, and on an exception
            ' it keeps its old value.
            myReq = GlobalServerCalls.GetRequisition(TELTANORSystem.TELTANORNetBase.TELTANORClass.UserDiNo, TELTANORSystem.TELTANORNetBase.TELTANORClass.UserYear, qtxtPOMain.Text)
            If Not myReq Is Nothing Then
                qtxtReqMain.Text = myReq.RequisitionNumber.ToString()
            End If
        Catch ex As Exception

        End Try
        ' Runs after both success and exception, so the button disabled by the click handler is
        ' always turned back on.
        qbtnFindReq.Enabled = True
    End Sub

#End Region

#Region "Click"
    Private Sub qbtnFindReq_Click(sender As Object, e As EventArgs) Handles qbtnFindReq.Click
        ' Disabled before the lookup so that further clicks are ignored until GetMyRequisitionNum
        ' finishes.
        qbtnFindReq.Enabled = False
        GetMyRequisitionNum()
    End Sub
#End Region

#Region "TextChanged"

    Private Sub qtxtReqMain_TextChanged(sender As Object, e As EventArgs) Handles qtxtReqMain.TextChanged
        CheckPOREQVals()   ' just do basic checks on the keys without checking database
        ' Copies the new value, including an empty one, into the second requisition box.
        qtxtRequisition.Text = qtxtReqMain.Text
    End Sub
    Private Sub qtxtPOMain_TextChanged(sender As Object, e As EventArgs) Handles qtxtPOMain.TextChanged
        ' A lookup needs a PO number, so the button is only enabled while the PO box has text.
        If qtxtPOMain.Text <> "" Then
            qbtnFindReq.Enabled = True
        Else
            qbtnFindReq.Enabled = False
        End If
        ' don't need to reload the REQ - if it's the PO, then it's going to be a new REQ
        CheckPOREQVals()   ' just do basic checks on the keys without checking database
    End Sub

#End Region

    Private Sub NumericKeyPressCheck(sender As Object, e As KeyPressEventArgs) Handles qtxtReqMain.KeyPress, qtxtPOMain.KeyPress, qtxtYrMain.KeyPress, qtxtYear.KeyPress
        ' Any character outside '0' to '9' is marked handled, which keeps it out of the box.
        If Asc(e.KeyChar) < Asc("0") Or Asc(e.KeyChar) > Asc("9") Then
            e.Handled = True
        End If

        ' Backspace (code 8) falls below '0' and is blocked above, so it is released again here to
        ' allow deleting.
        If (Asc(e.KeyChar) = 8) Then
            e.Handled = False
        End If
    End Sub

    Private Sub btnVLRetrieve_Click(sender As Object, e As EventArgs) Handles btnVLRetrieve.Click

        PopVendorList(qcboVendorList.Text.Trim)

    End Sub

    Private Sub qcboVendorList_SelectedIndexChanged(sender As Object, e As EventArgs) Handles qcboVendorList.SelectedIndexChanged
        ' Uses the same test as the TextChanged handler, so picking an item and typing both enable
        ' retrieval only when trimmed text exists.
        If qcboVendorList.Text.Trim <> "" Then
            btnVLRetrieve.Enabled = True
        Else
            btnVLRetrieve.Enabled = False
        End If
    End Sub

    Private Sub qcboVendorList_TextChanged(sender As Object, e As EventArgs) Handles qcboVendorList.TextChanged
        If qcboVendorList.Text.Trim <> "" Then
            btnVLRetrieve.Enabled = True
        Else
            btnVLRetrieve.Enabled = False
        End If
    End Sub

    Private Sub qtxtYrMain_TextChanged(sender As Object, e As EventArgs) Handles qtxtYrMain.TextChanged
        qtxtYear.Text = qtxtYrMain.Text
    End Sub

    Private Sub qtxtRFQFmtMain_TextChanged(sender As Object, e As EventArgs) Handles qtxtRFQFmtMain.TextChanged
        qtxtRFQFormat.Text = qtxtRFQFmtMain.Text
    End Sub

    Private Sub btnReqLookup_Click(sender As Object, e As EventArgs) Handles btnReqLookup.Click
        Try

            ' Cleared first, so if the dialog leaves it unset, qtxtReqMain becomes empty and
            ' qtxtRequisition is cleared through qtxtReqMain_TextChanged.
            _ReqNumber = ""
            Using myForm As New TalnoLio.frmReqLookkup
                myForm.ShowDialog()
            End Using
            qtxtReqMain.Text = _ReqNumber

        Catch ex As Exception

        End Try

    End Sub

End Class
