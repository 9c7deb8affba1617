
''' <summary>
''' Picks up to ten sites from the payroll locations of the user's district. The caller passes the
''' sites it holds through Data, and on Return reads GetReturnArray after DataReturned is raised.
''' </summary>
Public Class frmSiteSel

    Private Const MAX_SITES As Integer = 10

    Private _Data As String() = New String() {}
    Private _ReturnArray As String() = New String(MAX_SITES - 1) {}

    Public Event DataReturned()

    ''' <summary>
    ''' The sites shown as selected when the form opens, in box order.
    ''' </summary>
    Public Property Data() As String()
        Get
            Return _Data
        End Get
        Set(ByVal value As String())
            If value Is Nothing Then
                _Data = New String() {}
            Else
                _Data = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Always ten entries: the chosen site numbers in list order, then empty strings.
    ''' </summary>
    Public ReadOnly Property GetReturnArray() As String()
        Get
            Return _ReturnArray
        End Get
    End Property

    Private Sub frmSiteSel_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim lstrWanted As New List(Of String)
        For Each lstrSite As String In _Data
            If lstrSite IsNot Nothing AndAlso lstrSite.Trim <> "" Then
                lstrWanted.Add(SiteKey(lstrSite))
            End If
        Next

        clbSites.Items.Clear()
        If dctPerPayLoc IsNot Nothing Then
            For Each kvp As KeyValuePair(Of String, IMasterfileRetriever) In dctPerPayLoc
                Dim loc As TELTANORSystem.Databases.PERPAY.LOCATION = CType(kvp.Value, TELTANORSystem.Databases.PERPAY.LOCATION)
                Dim lstrNo As String = Trim(loc.No)
                Dim lintIndex As Integer = clbSites.Items.Add(lstrNo & " - " & Trim(loc.Name))
                If lstrWanted.Contains(SiteKey(lstrNo)) Then
                    clbSites.SetItemChecked(lintIndex, True)
                    lstrWanted.Remove(SiteKey(lstrNo))
                End If
            Next
        End If

        ' Sites the caller holds that are not among the locations stay listed and selected, so a
        ' return does not drop them.
        For Each lstrSite As String In _Data
            If lstrSite IsNot Nothing AndAlso lstrWanted.Contains(SiteKey(lstrSite)) Then
                clbSites.SetItemChecked(clbSites.Items.Add(Trim(lstrSite)), True)
                lstrWanted.Remove(SiteKey(lstrSite))
            End If
        Next
    End Sub

    ''' <summary>
    ''' Site numbers are compared zero-filled to four digits, so "12" and "0012" are the same site.
    ''' </summary>
    Private Function SiteKey(ByVal pstrSite As String) As String
        Return Trim(pstrSite).PadLeft(4, "0"c)
    End Function

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        If clbSites.CheckedItems.Count > MAX_SITES Then
            MsgBox("No more than " & MAX_SITES.ToString & " sites may be selected.", MsgBoxStyle.Exclamation, Me.Text)
            Exit Sub
        End If

        Dim lstrSites(MAX_SITES - 1) As String
        For i As Integer = 0 To MAX_SITES - 1
            lstrSites(i) = ""
        Next
        Dim c As Integer = 0
        For Each item As Object In clbSites.CheckedItems
            ' List entries are "No - Name"; the site number is the part before " - ".
            lstrSites(c) = item.ToString.Split(New String() {" - "}, StringSplitOptions.None)(0).Trim
            c += 1
        Next
        _ReturnArray = lstrSites

        RaiseEvent DataReturned()
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

End Class
