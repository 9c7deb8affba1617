Imports System.Text
Imports TELTANORSystem.Databases.GLDSYS
Imports TELTANORSystem.TELTANORNetBase
Imports System.ComponentModel

Public Class ucDistricts

    <Browsable(True)>
    <DefaultValue(False)>
    <Category("Custom")>
    Public Property LoginOnlyVisible As Boolean
        Get
            ' This backs the designer setting, where the button starts hidden.
            Return btnLoginDistrict.Visible
        End Get
        Set(value As Boolean)
            btnLoginDistrict.Visible = value
        End Set
    End Property

    Friend ReadOnly Property DistString() As String
        Get
            Dim strTemp As String = ""
            Dim intCounter As Integer

            For intCounter = 0 To 98
                ' Character N of the result flags district N, which is matched by its two-digit
                ' prefix, so district 7 is sought as "07 - ". This reads the available list, not
                ' the selected one.
                If qlstBxFrom.FindString(ZeroPad((intCounter + 1), 2) & " - ") <> ListBox.NoMatches Then
                    strTemp = strTemp & "Y"
                Else
                    strTemp = strTemp & "N"
                End If
            Next
            DistString = strTemp
        End Get
    End Property

    Friend ReadOnly Property DistStringTo() As String
        Get
            Dim strTemp As String = ""
            Dim intCounter As Integer

            For intCounter = 0 To 98
                If qlstBxTo.FindString(ZeroPad((intCounter + 1), 2) & " - ") <> ListBox.NoMatches Then
                    strTemp = strTemp & "Y"
                Else
                    strTemp = strTemp & "N"
                End If
            Next
            DistStringTo = strTemp
        End Get
    End Property

    Friend ReadOnly Property SelectedDistrictsString() As String
        Get
            Dim strBldr As New StringBuilder(99)
            Dim intCounter As Integer

            For intCounter = 0 To 98
                If qlstBxTo.FindString(ZeroPad((intCounter + 1), 2) & " - ") <> ListBox.NoMatches Then
                    strBldr.Append("Y")
                Else
                    strBldr.Append("N")
                End If
            Next
            SelectedDistrictsString = strBldr.ToString
        End Get
    End Property

    Friend Function SetDists(ByVal DistStr As String) As Boolean
        'This routine takes a coded string of Y/N indicators and populates
        'the qlstBxTo lstbx box with the selected records...
        Dim colDistricts As New Collection
        Dim X As Integer
        Dim intIndex As Integer


        Try
            'Step down through the string and collect all the 
            'districts that are supposed to be selected...
            For X = 1 To 99
                ' Mid returns an empty string past the end of the input, so a short string just
                ' selects fewer districts.
                If Mid(DistStr, X, 1) = "Y" Then
                    colDistricts.Add(CStr(X))
                End If
            Next

            'Now, use the collection to load the selected lstbx...
            For Each itmX In colDistricts
                intIndex = Me.qlstBxFrom.FindString(ZeroPad(CInt(itmX), 2) & " - ")
                If intIndex <> ListBox.NoMatches Then
                    Me.qlstBxTo.Items.Add(Me.qlstBxFrom.Items.Item(intIndex))
                End If
            Next

        Catch ex As Exception

        End Try
    End Function

    Public Function ClearForm() As String

        qlstBxTo.Items.Clear()
        ' In MultiExtended mode, setting SelectedIndex adds to the selection rather than replacing
        ' it. The old selection is cleared first so that only the login district gets added.
        qlstBxFrom.ClearSelected()



        ' If the login district is not in the list, FindString gives NoMatches (-1) and nothing is
        ' selected, so Add leaves the selected list empty.
        qlstBxFrom.SelectedIndex = qlstBxFrom.FindString(TELTANORClass.UserDiNo & " - ")

        Try
            btnAdd.PerformClick()

        Catch ex As Exception

        End Try
        Return ""

    End Function

    Public ReadOnly Property DefaultsChanged() As Boolean
        Get
            'In this routine, the intent is just to verify that
            'the form contains data, and therefore has been changed...
            DefaultsChanged = CheckForChangedDefaults()
        End Get
    End Property
    Private Function CheckForChangedDefaults() As Boolean
        CheckForChangedDefaults = False

        Try
            If Me.qlstBxTo.Items.Count > 0 Then
                ' Load adds the login district, so this is true from the start unless that
                ' district was missing from the list.
                CheckForChangedDefaults = True
            End If
        Catch ex As Exception
        End Try
    End Function


    Private Sub ucDistricts_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        'Retrieve the District table from the dictionary,
        'populating the source list box with all available districts,
        'but only for this year.

        For Each kvpTemp As KeyValuePair(Of String, IMasterfileRetriever) In dctDistrict
            Dim strNo As String = DirectCast(kvpTemp.Value, DISTRICT).No
            Dim strName As String = DirectCast(kvpTemp.Value, DISTRICT).Name
            Dim strYrNo As String = DirectCast(kvpTemp.Value, DISTRICT).YrNo

            Try
                If strYrNo = TELTANORClass.UserYear Then
                    ' Every lookup in this control relies on this "No - Name" text and matches it
                    ' by prefix.
                    Me.qlstBxFrom.Items.Add(strNo & " - " & strName)
                End If
            Catch ex As Exception

            End Try
        Next
        Me.qlstBxFrom.Sorted = True
        btnLoginDistrict.Text = "District " & TELTANORClass.UserDiNo.ToString & " Only"

        Me.qlstBxFrom.SelectedIndex = Me.qlstBxFrom.FindString(TELTANORClass.UserDiNo & " - ")

        Try
            btnAdd.PerformClick()

        Catch ex As Exception

        End Try
    End Sub

    Private Sub qbttnAdd_Click(sender As Object, e As EventArgs) Handles btnAdd.Click
        Dim itm As Object

        'Add the selected items to the upper ListBox...
        If Me.qlstBxFrom.SelectedItems.Count = 0 Then Exit Sub

        For Each itm In Me.qlstBxFrom.SelectedItems

            'Disallow duplicates...

            If Me.qlstBxTo.FindString(itm.ToString) = ListBox.NoMatches Then
                Me.qlstBxTo.Items.Add(itm)
            End If

        Next

    End Sub
    Private Sub btnRemoveAll_Click(sender As Object, e As EventArgs) Handles btnRemoveAll.Click
        Me.qlstBxTo.Items.Clear()
    End Sub
    Private Sub btnAddAll_Click(sender As Object, e As EventArgs) Handles btnAddAll.Click
        ' The list is cleared first so that adding the whole available list cannot leave
        ' duplicates.
        Me.qlstBxTo.Items.Clear()
        Me.qlstBxTo.Items.AddRange(Me.qlstBxFrom.Items)
    End Sub
    Private Sub btnRemove_Click(sender As Object, e As EventArgs) Handles btnRemove.Click
        Dim M_colSourceAccts As New Collection
        Dim itm As Object

        If Me.qlstBxTo.SelectedItems.Count = 0 Then Exit Sub

        'First, toss those selected into a collection...
        For Each itm In Me.qlstBxTo.SelectedItems
            ' Selected items are copied out first, because removing from Items while looping over
            ' SelectedItems would change the collection being enumerated.
            M_colSourceAccts.Add(itm)
        Next

        'Then, traverse the collection and pluck those that
        'are no longer supposed to be present in the objects...
        For Each itmC In M_colSourceAccts
            If Me.qlstBxTo.FindString(itmC.ToString) <> ListBox.NoMatches Then
                Me.qlstBxTo.Items.Remove(itmC)
            End If
        Next

    End Sub

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub
    Private Sub btnLoginDistrict_Click(sender As Object, e As EventArgs) Handles btnLoginDistrict.Click
        ClearForm()
    End Sub

End Class
