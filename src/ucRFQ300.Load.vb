' Classifies which of the main PO and requisition boxes hold text, and fills the control's initial
' values when it loads. At most one of the three flags is ever true, and the requisition group is
' enabled exactly when the requisition box is non-empty.
Imports TELTANORSystem
Imports TELTANORSystem.TELTANORNetBase

Partial Public Class ucRFQ300
    Inherits System.Windows.Forms.UserControl

    Private Sub CheckPOREQVals()
        If qtxtPOMain.Text <> "" And qtxtReqMain.Text <> "" Then
            _HasOnlyMainPO = False
            _HasOnlyMainREQ = False
            _HasBothPOREQ = True
            grpRequisition.Enabled = True
        ElseIf qtxtPOMain.Text <> "" And qtxtReqMain.Text = "" Then
            _HasOnlyMainPO = True
            _HasOnlyMainREQ = False
            _HasBothPOREQ = False
            grpRequisition.Enabled = False
        ElseIf qtxtPOMain.Text = "" And qtxtReqMain.Text <> "" Then
            _HasOnlyMainPO = False
            _HasOnlyMainREQ = True
            _HasBothPOREQ = False
            grpRequisition.Enabled = True
        Else
            _HasOnlyMainPO = False
            _HasOnlyMainREQ = False
            _HasBothPOREQ = False
            grpRequisition.Enabled = False
        End If
    End Sub

    Private Sub ucRFQ300_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        With qcboVendorList
            ' The blank entry sits at index 0, ahead of every MsgId.
            .Items.Add("")
            For Each dr As DataRow In Declarations.dtDMsgLibrary.Rows
                .Items.Add(dr.Item("MsgId").ToString)
            Next dr
        End With
        ' The main year box is preset from UserYear after the list is filled.
        qtxtYrMain.Text = QSSNETBase.TELTANORClass.UserYear
    End Sub
End Class
