' Shows a source list of master-file codes beside twenty one-item list boxes, and lets the user
' move codes into the first empty box, remove and compact them, and sort the source list. On
' return it writes the chosen codes back to the caller. At load, preset values go into
' arrayEntryValue, either from a PO type user control's text boxes or from a SetupData event
' handler. They are matched against the source rows and placed into the boxes through AddTo. The
' Shared strMFType selects the load path in Load, the return path in Submit and the offset used by
' the nested comparer. The calling-form and type strings must be set by a constructor before Load
' runs, because Load dispatches on both.
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations
Imports TELTANORSystem.GUI.Controls

Public Class frmMFSelect

#Region "-----=====DATA=====-----"
    ''' <summary>
    ''' Number of slots the caller uses. Only a SetupData handler sets it, through its ByRef
    ''' argument. It decides which boxes HideListBoxes hides and the size of the array sent with
    ''' ReturnData.
    ''' </summary>
    Private _itemCount As Integer
    ''' <summary>
    ''' When True, preset values with no matching row in the data table are dropped instead of being
    ''' shown as raw text.
    ''' </summary>
    Private booUseOnlyExistingCodes As Boolean
    ''' <summary>
    ''' True once slot L has been matched to a source row or already placed in a box, so FillTo
    ''' skips it. Both slot arrays have 21 elements (indexes 0 to 20) because VB array bounds are
    ''' inclusive, and index L of each describes the same slot.
    ''' </summary>
    Private arrayEntryFound(20) As Boolean
    ''' <summary>
    ''' Load sets slots 0 to 19 to a single space, which Trim treats as blank, and leaves index 20
    ''' as Nothing unless SetValues fills it.
    ''' </summary>
    Private arrayEntryValue(20) As String
    ''' <summary>
    ''' Compared with "useevents" and "user control" to choose where presets come from. The
    ''' 8-argument constructor lowercases it; the 3-argument one stores it as given.
    ''' </summary>
    Private strCallingForm As String
    Private strDistrict As String
    ''' <summary>
    ''' Shared, so every open instance and MasterFileDescComparer see the value stored by the most
    ''' recently constructed form. The 8-argument constructor lowercases it, so on that path only
    ''' the lowercase cases in Load and Submit can match, while "PO Type" matches only a value
    ''' passed unchanged to the 3-argument constructor.
    ''' </summary>
    Private Shared strMFType As String
    Public _frmReport As frmReport
    ''' <summary>
    ''' Must be assigned by the caller before Load on the "user control" path and before Submit for
    ''' "PO Type". This form reads its text boxes but never creates it.
    ''' </summary>
    Public _UCPOType As ucMFPOType
    Public _UCBankCodes As ucMFBankCodes
    Private Shared _masterfilesReceived As Boolean
    Private WithEvents _XDSCB As New MyXDSCallBack
    ''' <summary>
    ''' Each sort press flips its own flag to switch between ascending and descending and clears the
    ''' other flag, so changing the sort key always starts ascending.
    ''' </summary>
    Private booSortByCode As Boolean = False
    Private booSortByDesc As Boolean = False
    Private booReqPayType As Boolean
    Private booReqPayCode As Boolean
    Private booReqPaySched As Boolean
    Private booReqDedProfile As Boolean
    Private booReqRetSystem As Boolean
    Private booReqClass As Boolean
    Private booReqVolDed As Boolean
    Private Shared _IsProcessing As Boolean
    Private Shared _SearchSocket As TELTANORSocketProxy
    Private _SSManager As TELTANORStatusStripManager
    Private _currDataTable As DataTable
    Private _CodeColumnName As String
    Private _DescColumnName As String
    Private _DescByCodeColumnName As String
    Private _DescByNameColumnName As String
#End Region

#Region "-----=====EVENTS=====-----"

    Public Event ReturnData As ReturnDataEventHandler
    Public Event SetupData As SetupDataEventHandler
    ''' <summary>
    ''' Raised by Submit for "conversion id", with one fixed-width value per used slot.
    ''' </summary>
    Public Delegate Sub ReturnDataEventHandler(ByVal s As String())
    ''' <summary>
    ''' ByRef on both parameters lets the handler replace the preset array and report how many slots
    ''' are in use. PopulateGenericDataTable passes a one-element array together with _itemCount.
    ''' </summary>
    Public Delegate Sub SetupDataEventHandler(ByRef s As String(), ByRef itemCount As Integer)

#End Region

#Region "-----=====PROPERTIES=====-----"

    ''' <summary>
    ''' The code column is the ValueMember and the code sort key, and DescColumnName builds the
    ''' preset display text. DescByCodeColumnName is the DisplayMember for code order, and
    ''' DescByNameColumnName is both DisplayMember and sort key for description order.
    ''' </summary>
    Public Property CodeColumnName() As String
        Get
            Return _CodeColumnName
        End Get
        Set(ByVal value As String)
            _CodeColumnName = value
        End Set
    End Property

    Public Property DescColumnName() As String
        Get
            Return _DescColumnName
        End Get
        Set(ByVal value As String)
            _DescColumnName = value
        End Set
    End Property

    Public Property DescByCodeColumnName() As String
        Get
            Return _DescByCodeColumnName
        End Get
        Set(ByVal value As String)
            _DescByCodeColumnName = value
        End Set
    End Property

    Public Property DescByNameColumnName() As String
        Get
            Return _DescByNameColumnName
        End Get
        Set(ByVal value As String)
            _DescByNameColumnName = value
        End Set
    End Property

    ''' <summary>
    ''' SortByAlpha, SortByDesc and PopulateGenericDataTable rewrite DefaultView.Sort on this table.
    ''' Because DataTable is a reference type, the caller's table view changes too.
    ''' </summary>
    Public Property CurrDataTable() As DataTable
        Get
            Return _currDataTable
        End Get
        Set(ByVal value As DataTable)
            _currDataTable = value
        End Set
    End Property

#End Region

#Region "-----=====CONSTRUCTORS=====-----"

    ''' <summary>
    ''' Delegates to the full constructor with fixed column names, so the table passed in must
    ''' contain those columns.
    ''' </summary>
    Public Sub New(ByVal CallingForm As String, ByVal MFType As String, ByVal dataTbl As DataTable, ByVal UseOnlyExistingCodes As Boolean)
        Me.New(CallingForm, MFType, dataTbl, UseOnlyExistingCodes, "Value", "D", "Description_c", "Description_n")
    End Sub

    ''' <summary>
    ''' Used for the data-table path. It lowercases both strings, stores the table and column names
    ''' and stacks the list boxes, but it does not create the status strips that the 3-argument
    ''' constructor sets up.
    ''' </summary>
    Public Sub New(ByVal CallingForm As String, ByVal MFType As String, ByVal dataTbl As DataTable, ByVal UseOnlyExistingCodes As Boolean, _
                   ByVal codeColName As String, ByVal descColName As String, ByVal descByCodeColName As String, ByVal descbyNameColName As String)

        ' This call is required by the designer.
        InitializeComponent()

        booUseOnlyExistingCodes = UseOnlyExistingCodes
        strCallingForm = LCase(CallingForm)
        strMFType = LCase(MFType)
        CurrDataTable = dataTbl
        CodeColumnName = codeColName
        DescColumnName = descColName
        DescByCodeColumnName = descByCodeColName
        DescByNameColumnName = descbyNameColName
        ResizeAndRepositionListBoxes()
    End Sub

    ''' <summary>
    ''' Used for the PO type path with a user control. The strings keep their case, so the "PO Type"
    ''' and "user control" cases compare against exactly what the caller passed.
    ''' </summary>
    Public Sub New(ByVal CallingForm As String, ByVal MFType As String, Optional ByVal dist As String = "")

        ' This call is required by the designer.
        InitializeComponent()

        strCallingForm = CallingForm
        strMFType = MFType
        strDistrict = dist
        SetUpStatusStrips()
    End Sub

    ''' <summary>
    ''' Stacks the twenty boxes downward from qlstbx0's current top. Each is sized by
    ''' CoreRoutines.GetRequiredMinSizeForControl for 45 characters, with 5 pixels between boxes.
    ''' Example: top 40 and height 20 put qlstbx1 at 65 and qlstbx2 at 90. Boxes are found by name
    ''' in the form's own Controls collection, so they must be direct children of the form.
    ''' </summary>
    Private Sub ResizeAndRepositionListBoxes()
        ' Any failure, such as a missing box name, ends the loop at that box and leaves the later
        ' boxes where the designer placed them.
        Try
            Dim top As Integer = qlstbx0.Location.Y
            Dim spacing As Integer = 5
            Dim charCount As Integer = 45
            Dim requiredSize As Size = CoreRoutines.GetRequiredMinSizeForControl(qlstbx0, charCount, 2)

            For i As Integer = 0 To 19
                Dim ctrlName As String = "qlstbx" & i.ToString()
                Dim ctrl As Control = Me.Controls(ctrlName)
                ctrl.Height = requiredSize.Height
                ' Box 0 keeps its original top; each later box moves one height plus the spacing
                ' below the previous one.
                If i > 0 Then
                    top = top + requiredSize.Height + spacing
                End If
                ctrl.Location = New Point(ctrl.Location.X, top)
            Next
        Catch ex As Exception
            'ignore layout errors
        End Try
    End Sub

    Private Sub SetUpStatusStrips()
        _SSManager = New TELTANORStatusStripManager(Me)
        ' Lookup mode status strips; only the 3-argument constructor calls this.
        _SSManager.SetUpStatusStrips(True, True, True, False, False, True, True, True, True, TELTANORStatusStripMode.Lookup, DATA_FORM_MODE.NONE)
    End Sub

#End Region

#Region "-----=====FORM ROUTINES=====-----"

    ''' <summary>
    ''' Sets the title and toolbar images, resets the preset slots, then loads the source list for
    ''' the type. The comparisons are case-sensitive string matches.
    ''' </summary>
    Private Sub frmMFSelect_Load(ByVal sender As Object, _
                             ByVal e As System.EventArgs) Handles MyBase.Load

        'Set Form Title
        '==============
        Select Case strMFType
            Case "PO Type"
                Me.Text = "PO Type Selection"
            Case "conversion id"
                Me.Text = "Conversion ID Selection"
            Case "bank code"
                Me.Text = "Bank Code Selection"
        End Select


        'Set Status Strip Icons
        '======================
        Me.Icon = TELTANORGlobal.GetTELTANORIcon("icoQSSPERRPTSELECTOR24")
        Me.tlStrpBttnReturn.Image = TELTANORGlobal.GetTELTANORIcon("icoGO2LEFTRETURN_24").ToBitmap
        Me.tlStrpBttnReturn.ToolTipText = "Return [Ctrl+R]"
        Me.tlStrpBttnCancel.Image = TELTANORGlobal.GetTELTANORIcon("icoCANCEL24").ToBitmap
        Me.tlStrpBttnCancel.ToolTipText = "Cancel [F12]"
        Me.tlStrpBttnClear.Image = TELTANORGlobal.GetTELTANORIcon("icoERASE24").ToBitmap
        Me.tlStrpBttnClear.ToolTipText = "Clear Screen [Shift+F1]"
        Me.tlStrpBttnSortByAlpha.Image = TELTANORGlobal.GetTELTANORIcon("icoFONTSMALLB24").ToBitmap
        Me.tlStrpBttnSortByAlpha.ToolTipText = "Sort By Code [Ctrl+B]"
        Me.tsbSortbyDesc.Image = TELTANORGlobal.GetTELTANORIcon("icoFONTSMALLB24").ToBitmap
        Me.tsbSortbyDesc.ToolTipText = "Sort By Description [Ctrl+Shift+B]"
        Me.tlStrpBttnPrtScreen.Image = TELTANORGlobal.GetTELTANORIcon("icoPRINTSCREEN24").ToBitmap
        Me.tlStrpBttnPrtScreen.ToolTipText = "Print Screen [F11]"


        'Clear Arrays
        '============
        For i As Integer = 0 To 19
            ' Resetting here means values passed to SetValues before Load are overwritten for
            ' slots 0 to 19.
            Me.arrayEntryFound(i) = False
            Me.arrayEntryValue(i) = " "
        Next


        'Process Select Category
        '=======================
        Select Case strMFType
            Case "PO Type"
                'PO Type
                Me.PopulatePOType()
                ' SortByAlpha flips booSortByCode from False to True, so the PO type list first
                ' appears in ascending order.
                Me.SortByAlpha()

            Case "conversion id", "bank code"
                ' Both data-table types share one loader; only the window title differs.
                PopulateGenericDataTable()

        End Select
    End Sub

    ''' <summary>
    ''' Loads presets, binds the source list to CurrDataTable and places presets into the boxes in
    ''' slot order. A preset whose trimmed text equals a row's code is shown as the code padded to
    ''' two characters, " - " and the description; preset "7" with description "Cash" becomes "7  -
    ''' Cash". Unmatched presets appear as raw text padded to two characters, or are dropped when
    ''' booUseOnlyExistingCodes is True. The return value is always an empty string.
    ''' </summary>
    Private Function PopulateGenericDataTable() As String
        Dim L As Integer
        Dim aKeyLong As String
        Dim str(-1) As String

        '-----Hide Plan Codes-----
        HidePlanCodes()

        '-----Get Values-----
        Select Case strCallingForm.ToLower
            ' Only the event path supplies presets here. Any other calling form keeps the blank
            ' slots from Load, so no preset is placed.
            Case "useevents"
                ReDim str(0)
                ' If the handler leaves the array untouched, its single element stays Nothing, and
                ' Trim treats that slot as blank later on.
                RaiseEvent SetupData(str, _itemCount)
                SetValues(str)
                'Remove list boxes not used
                Call HideListBoxes()

            Case Else
                'Hardcoded for user control - no need for events

        End Select

        '-----Fill From-----
        With Me.qlstBxFrom
            ' The sort is set on the default view before binding, so the list first shows codes
            ' ascending. booSortByCode is still False, so the first Sort By Code press also sorts
            ' ascending.
            CurrDataTable.DefaultView.Sort = CodeColumnName & " ASC"
            .DataSource = CurrDataTable
            .DisplayMember = DescByCodeColumnName
            .ValueMember = CodeColumnName
        End With

        '-----Check for the default value in the array-----
        ReDim str(arrayEntryValue.Length - 1)
        ' For each row, the first slot whose trimmed preset equals the row's trimmed code is
        ' marked found and given its display text. Exit For leaves only the slot loop, so when two
        ' slots hold the same code, only the first is ever matched.
        For Each dr As DataRow In CurrDataTable.Rows
            ' CStr throws if the code column holds DBNull.
            aKeyLong = CStr(dr.Item(CodeColumnName))
            For L = 0 To arrayEntryValue.Length - 1
                If Trim(arrayEntryValue(L)) <> "" Then
                    If arrayEntryValue(L).ToString.Trim = aKeyLong.ToString.Trim Then
                        arrayEntryFound(L) = True
                        str(L) = CType(dr(CodeColumnName), String).PadRight(2, " "c) & " - " & CStr(dr(DescColumnName))
                        Exit For
                    End If
                End If
            Next
        Next

        'Add zero padding to codes with fixed lengths

        For L = 0 To arrayEntryValue.Length - 1
            ' Walks every slot in order so boxes fill in slot order; Trim turns a Nothing slot,
            ' such as index 20, into an empty string, so it is skipped.
            If Trim(Format(arrayEntryValue(L), "")) <> "" Then
                ' With booUseOnlyExistingCodes False, every non-blank slot is placed; with it
                ' True, only matched slots are.
                If Not (booUseOnlyExistingCodes And arrayEntryFound(L) = False) Then
                    'Add to As Is Column
                    If Format(str(L), "").Length > 5 Then
                        ' Matched text is the padded code, " - " and the description, which is
                        ' longer than 5 characters unless the description is empty. Unmatched
                        ' slots have Nothing here, so they fall to the raw value, as does a match
                        ' with an empty description.
                        aKeyLong = str(L)
                    Else
                        aKeyLong = arrayEntryValue(L).ToString.PadRight(2, " "c)
                    End If
                    AddTo(aKeyLong)
                    ' Marking the slot found here stops FillTo from adding it a second time.
                    arrayEntryFound(L) = True
                End If
            End If
        Next

        '-----Not On File List-----
        If Not booUseOnlyExistingCodes Then FillTo()
        Return ""
    End Function

    ''' <summary>
    ''' Copies caller values into the preset slots only on the event path. A Nothing array does
    ''' nothing, and values beyond the 21 slots are ignored.
    ''' </summary>
    Public Sub SetValues(ByVal values As String())
        If values Is Nothing = False AndAlso strCallingForm = "useevents" Then
            For i As Integer = 0 To values.Length - 1
                If arrayEntryValue.Length > i Then
                    arrayEntryValue(i) = values(i)
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' Loads presets from the PO type user control, fills the source list with the PO types for the
    ''' user's district, and places matching presets as "type - description". Matching ignores case
    ''' and surrounding spaces. Presets that never match are placed afterwards by FillTo as raw
    ''' text.
    ''' </summary>
    Private Sub PopulatePOType()
        Dim L As Integer

        '-----Hide Plan Codes-----
        Call HidePlanCodes()

        '-----Get Values-----
        Select Case strCallingForm
            Case "user control"
                With Me._UCPOType
                    'load arrays
                    Dim count As Integer = .Count
                    ' qtbCode1 feeds slot 0, qtbCode2 slot 1 and so on. A name missing from the
                    ' control is skipped, leaving that slot blank.
                    For i As Integer = 1 To count
                        Dim contName As String = "qtbCode" & i.ToString()
                        If .Controls.ContainsKey(contName) Then
                            Dim txtBox As TELTANORTextBox = DirectCast(.Controls.Item(contName), TELTANORTextBox)
                            arrayEntryValue(i - 1) = txtBox.Text
                        End If
                    Next
                    'remove the extra list boxes not used if we got less code from the calling forms
                    For i As Integer = .Count To 19
                        Dim contName As String = "qlstbx" & i.ToString()
                        If Me.Controls.ContainsKey(contName) Then
                            Dim lstbox As ListBox = DirectCast(Me.Controls.Item(contName), ListBox)
                            lstbox.Visible = False
                        End If
                    Next

                End With

        End Select

        '-----Fill From-----
        With Me.qlstBxFrom
            For Each DataRow As DataRow In dtPOType.Rows
                ' Rows are listed and matched only when PotDist, as text, equals
                ' TELTANORClass.UserDiNo.
                If DataRow.Item("PotDist").ToString = TELTANORClass.UserDiNo Then
                    .Items.Add(DataRow.Item("PotType").ToString & " - " & DataRow.Item("PotDesc").ToString)
                    ' Only slots 0 to 10 are compared here, so slots 11 and up reach the boxes
                    ' through FillTo as raw text. With no Exit For, a type repeated in several of
                    ' those slots is added once per slot.
                    For L = 0 To 10
                        If arrayEntryValue(L).ToString.ToUpper.Trim = DataRow.Item("PotType").ToString.ToUpper.Trim Then
                            arrayEntryFound(L) = True
                            Call AddTo(DataRow.Item("PotType").ToString & " - " & DataRow.Item("PotDesc").ToString)
                        End If
                    Next
                End If
            Next
        End With

        '-----Not On File List-----
        Call FillTo()

    End Sub

    ''' <summary>
    ''' Hides the column heading and the twenty level labels; both loading paths call it first.
    ''' </summary>
    Private Sub HidePlanCodes()
        Me.qlblColHeading2.Visible = False
        Me.qlblLevel1.Visible = False
        Me.qlblLevel2.Visible = False
        Me.qlblLevel3.Visible = False
        Me.qlblLevel4.Visible = False
        Me.qlblLevel5.Visible = False
        Me.qlblLevel6.Visible = False
        Me.qlblLevel7.Visible = False
        Me.qlblLevel8.Visible = False
        Me.qlblLevel9.Visible = False
        Me.qlblLevel10.Visible = False
        Me.qlblLevel11.Visible = False
        Me.qlblLevel12.Visible = False
        Me.qlblLevel13.Visible = False
        Me.qlblLevel14.Visible = False
        Me.qlblLevel15.Visible = False
        Me.qlblLevel16.Visible = False
        Me.qlblLevel17.Visible = False
        Me.qlblLevel18.Visible = False
        Me.qlblLevel19.Visible = False
        Me.qlblLevel20.Visible = False
    End Sub

    ''' <summary>
    ''' Each box is hidden and disabled inside its own Try, so a missing name skips only that box.
    ''' An _itemCount of 0 hides all twenty boxes.
    ''' </summary>
    Private Sub HideListBoxes()
        For x As Integer = _itemCount To 19
            Try
                Dim s As String = "qlstbx" & x.ToString()
                Dim y As ListBox = DirectCast(Me.Controls(s), ListBox)
                y.Visible = False
                y.Enabled = False
            Catch ex As Exception
                'do nothing... just be eating the exceptions
            End Try
        Next
    End Sub

    ''' <summary>
    ''' Places each non-blank slot not yet marked found, as raw text, after the matched ones. AddTo
    ''' drops the value once all twenty boxes hold an item.
    ''' </summary>
    Private Sub FillTo()
        Dim L As Integer
        For L = 0 To 19
            If arrayEntryFound(L) = False AndAlso arrayEntryValue(L).ToString.Trim <> "" Then
                AddTo(arrayEntryValue(L))
            End If
        Next
    End Sub

    ''' <summary>
    ''' Bound items arrive as DataRowView, so the DescByCodeColumnName value is placed; unbound
    ''' items, as in the PO type list, are placed as they are. Nothing prevents the same item from
    ''' being added twice.
    ''' </summary>
    Private Sub qbttnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qbttnAdd.Click
        '-----Add One-----
        If Me.qlstBxFrom.SelectedItems.Count = 0 Then
            Me.qTlStrpSttsLblLv.Text = "Please select items"
            Exit Sub
        End If

        For Each item As Object In Me.qlstBxFrom.SelectedItems
            Dim dataRow = TryCast(item, DataRowView)
            If dataRow IsNot Nothing Then
                Dim desc As Object = dataRow.Item(DescByCodeColumnName)
                Me.AddTo(desc)
            Else
                Me.AddTo(item)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Each box holds at most one item, and the new item goes into the lowest-numbered empty box.
    ''' If boxes 0 and 1 are filled and box 2 was emptied, the item lands in box 2. When all twenty
    ''' are filled, the item is silently dropped. Visibility is not checked, so an item can land in
    ''' a box that HideListBoxes hid.
    ''' </summary>
    Private Sub AddTo(ByVal fromCode As Object)

        If Me.qlstbx0.Items.Count = 0 Then
            Me.qlstbx0.Items.Add(fromCode)
        Else
            If Me.qlstbx1.Items.Count = 0 Then
                Me.qlstbx1.Items.Add(fromCode)
            Else
                If Me.qlstbx2.Items.Count = 0 Then
                    Me.qlstbx2.Items.Add(fromCode)
                Else
                    If Me.qlstbx3.Items.Count = 0 Then
                        Me.qlstbx3.Items.Add(fromCode)
                    Else
                        If Me.qlstbx4.Items.Count = 0 Then
                            Me.qlstbx4.Items.Add(fromCode)
                        Else
                            If Me.qlstbx5.Items.Count = 0 Then
                                Me.qlstbx5.Items.Add(fromCode)
                            Else
                                If Me.qlstbx6.Items.Count = 0 Then
                                    Me.qlstbx6.Items.Add(fromCode)
                                Else
                                    If Me.qlstbx7.Items.Count = 0 Then
                                        Me.qlstbx7.Items.Add(fromCode)
                                    Else
                                        If Me.qlstbx8.Items.Count = 0 Then
                                            Me.qlstbx8.Items.Add(fromCode)
                                        Else
                                            If Me.qlstbx9.Items.Count = 0 Then
                                                Me.qlstbx9.Items.Add(fromCode)
                                            Else
                                                If Me.qlstbx10.Items.Count = 0 Then
                                                    Me.qlstbx10.Items.Add(fromCode)
                                                Else
                                                    If Me.qlstbx11.Items.Count = 0 Then
                                                        Me.qlstbx11.Items.Add(fromCode)
                                                    Else
                                                        If Me.qlstbx12.Items.Count = 0 Then
                                                            Me.qlstbx12.Items.Add(fromCode)
                                                        Else
                                                            If Me.qlstbx13.Items.Count = 0 Then
                                                                Me.qlstbx13.Items.Add(fromCode)
                                                            Else
                                                                If Me.qlstbx14.Items.Count = 0 Then
                                                                    Me.qlstbx14.Items.Add(fromCode)
                                                                Else
                                                                    If Me.qlstbx15.Items.Count = 0 Then
                                                                        Me.qlstbx15.Items.Add(fromCode)
                                                                    Else
                                                                        If Me.qlstbx16.Items.Count = 0 Then
                                                                            Me.qlstbx16.Items.Add(fromCode)
                                                                        Else
                                                                            If Me.qlstbx17.Items.Count = 0 Then
                                                                                Me.qlstbx17.Items.Add(fromCode)
                                                                            Else
                                                                                If Me.qlstbx18.Items.Count = 0 Then
                                                                                    Me.qlstbx18.Items.Add(fromCode)
                                                                                Else
                                                                                    If Me.qlstbx19.Items.Count = 0 Then
                                                                                        Me.qlstbx19.Items.Add(fromCode)
                                                                                    End If
                                                                                End If
                                                                            End If
                                                                        End If
                                                                    End If
                                                                End If
                                                            End If
                                                        End If
                                                    End If
                                                End If
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If
        End If

    End Sub

    Private Sub qbttnRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qbttnRemove.Click
        Call RemoveGeneral()
    End Sub

    ''' <summary>
    ''' Removes the selected item from every box in one pass, so several boxes can be cleared with
    ''' one press, then compacts the rest.
    ''' </summary>
    Private Sub RemoveGeneral()
        '-----Remove Item-----

        Me.qlstbx0.Items.Remove(Me.qlstbx0.SelectedItem)
        Me.qlstbx1.Items.Remove(Me.qlstbx1.SelectedItem)
        Me.qlstbx2.Items.Remove(Me.qlstbx2.SelectedItem)
        Me.qlstbx3.Items.Remove(Me.qlstbx3.SelectedItem)
        Me.qlstbx4.Items.Remove(Me.qlstbx4.SelectedItem)
        Me.qlstbx5.Items.Remove(Me.qlstbx5.SelectedItem)
        Me.qlstbx6.Items.Remove(Me.qlstbx6.SelectedItem)
        Me.qlstbx7.Items.Remove(Me.qlstbx7.SelectedItem)
        Me.qlstbx8.Items.Remove(Me.qlstbx8.SelectedItem)
        Me.qlstbx9.Items.Remove(Me.qlstbx9.SelectedItem)
        Me.qlstbx10.Items.Remove(Me.qlstbx10.SelectedItem)
        Me.qlstbx11.Items.Remove(Me.qlstbx11.SelectedItem)
        Me.qlstbx12.Items.Remove(Me.qlstbx12.SelectedItem)
        Me.qlstbx13.Items.Remove(Me.qlstbx13.SelectedItem)
        Me.qlstbx14.Items.Remove(Me.qlstbx14.SelectedItem)
        Me.qlstbx15.Items.Remove(Me.qlstbx15.SelectedItem)
        Me.qlstbx16.Items.Remove(Me.qlstbx16.SelectedItem)
        Me.qlstbx17.Items.Remove(Me.qlstbx17.SelectedItem)
        Me.qlstbx18.Items.Remove(Me.qlstbx18.SelectedItem)
        Me.qlstbx19.Items.Remove(Me.qlstbx19.SelectedItem)

        Call Reorder()

    End Sub

    ''' <summary>
    ''' Moves the remaining items up so the filled boxes are contiguous from qlstbx0, keeping their
    ''' order; items left in boxes 0, 2 and 5 end up in boxes 0, 1 and 2. Items come back as
    ''' strings, because FillArray stores ToString.
    ''' </summary>
    Private Sub Reorder()
        Dim arrayPlanCodes(19) As String
        Dim j As Integer = 0

        '-----Build New String Array-----

        If Me.qlstbx0.Items.Count > 0 Then
            Call FillArray(arrayPlanCodes(j), Me.qlstbx0)
            j = j + 1
        End If
        If Me.qlstbx1.Items.Count > 0 Then
            Call FillArray(arrayPlanCodes(j), Me.qlstbx1)
            j = j + 1
        End If
        If Me.qlstbx2.Items.Count > 0 Then
            Call FillArray(arrayPlanCodes(j), Me.qlstbx2)
            j = j + 1
        End If
        If Me.qlstbx3.Items.Count > 0 Then
            Call FillArray(arrayPlanCodes(j), Me.qlstbx3)
            j = j + 1
        End If
        If Me.qlstbx4.Items.Count > 0 Then
            Call FillArray(arrayPlanCodes(j), Me.qlstbx4)
            j = j + 1
        End If
        If Me.qlstbx5.Items.Count > 0 Then
            Call FillArray(arrayPlanCodes(j), Me.qlstbx5)
            j = j + 1
        End If
        If Me.qlstbx6.Items.Count > 0 Then
            Call FillArray(arrayPlanCodes(j), Me.qlstbx6)
            j = j + 1
        End If
        If Me.qlstbx7.Items.Count > 0 Then
            Call FillArray(arrayPlanCodes(j), Me.qlstbx7)
            j = j + 1
        End If
        If Me.qlstbx8.Items.Count > 0 Then
            Call FillArray(arrayPlanCodes(j), Me.qlstbx8)
            j = j + 1
        End If
        If Me.qlstbx9.Items.Count > 0 Then
            Call FillArray(arrayPlanCodes(j), Me.qlstbx9)
            j = j + 1
        End If
        If Me.qlstbx10.Items.Count > 0 Then
            Call FillArray(arrayPlanCodes(j), Me.qlstbx10)
            j = j + 1
        End If
        If Me.qlstbx11.Items.Count > 0 Then
            Call FillArray(arrayPlanCodes(j), Me.qlstbx11)
            j = j + 1
        End If
        If Me.qlstbx12.Items.Count > 0 Then
            Call FillArray(arrayPlanCodes(j), Me.qlstbx12)
            j = j + 1
        End If
        If Me.qlstbx13.Items.Count > 0 Then
            Call FillArray(arrayPlanCodes(j), Me.qlstbx13)
            j = j + 1
        End If
        If Me.qlstbx14.Items.Count > 0 Then
            Call FillArray(arrayPlanCodes(j), Me.qlstbx14)
            j = j + 1
        End If
        If Me.qlstbx15.Items.Count > 0 Then
            Call FillArray(arrayPlanCodes(j), Me.qlstbx15)
            j = j + 1
        End If
        If Me.qlstbx16.Items.Count > 0 Then
            Call FillArray(arrayPlanCodes(j), Me.qlstbx16)
            j = j + 1
        End If
        If Me.qlstbx17.Items.Count > 0 Then
            Call FillArray(arrayPlanCodes(j), Me.qlstbx17)
            j = j + 1
        End If
        If Me.qlstbx18.Items.Count > 0 Then
            Call FillArray(arrayPlanCodes(j), Me.qlstbx18)
            j = j + 1
        End If
        If Me.qlstbx19.Items.Count > 0 Then
            Call FillArray(arrayPlanCodes(j), Me.qlstbx19)
            j = j + 1
        End If

        '-----Reload-----
        Call ClearTo()

        ' ClearTo has emptied every box, so each non-Nothing compacted entry goes back into the
        ' box matching its new index.
        If arrayPlanCodes(0) Is Nothing = False Then Me.qlstbx0.Items.Add(arrayPlanCodes(0))
        If arrayPlanCodes(1) Is Nothing = False Then Me.qlstbx1.Items.Add(arrayPlanCodes(1))
        If arrayPlanCodes(2) Is Nothing = False Then Me.qlstbx2.Items.Add(arrayPlanCodes(2))
        If arrayPlanCodes(3) Is Nothing = False Then Me.qlstbx3.Items.Add(arrayPlanCodes(3))
        If arrayPlanCodes(4) Is Nothing = False Then Me.qlstbx4.Items.Add(arrayPlanCodes(4))
        If arrayPlanCodes(5) Is Nothing = False Then Me.qlstbx5.Items.Add(arrayPlanCodes(5))
        If arrayPlanCodes(6) Is Nothing = False Then Me.qlstbx6.Items.Add(arrayPlanCodes(6))
        If arrayPlanCodes(7) Is Nothing = False Then Me.qlstbx7.Items.Add(arrayPlanCodes(7))
        If arrayPlanCodes(8) Is Nothing = False Then Me.qlstbx8.Items.Add(arrayPlanCodes(8))
        If arrayPlanCodes(9) Is Nothing = False Then Me.qlstbx9.Items.Add(arrayPlanCodes(9))
        If arrayPlanCodes(10) Is Nothing = False Then Me.qlstbx10.Items.Add(arrayPlanCodes(10))
        If arrayPlanCodes(11) Is Nothing = False Then Me.qlstbx11.Items.Add(arrayPlanCodes(11))
        If arrayPlanCodes(12) Is Nothing = False Then Me.qlstbx12.Items.Add(arrayPlanCodes(12))
        If arrayPlanCodes(13) Is Nothing = False Then Me.qlstbx13.Items.Add(arrayPlanCodes(13))
        If arrayPlanCodes(14) Is Nothing = False Then Me.qlstbx14.Items.Add(arrayPlanCodes(14))
        If arrayPlanCodes(15) Is Nothing = False Then Me.qlstbx15.Items.Add(arrayPlanCodes(15))
        If arrayPlanCodes(16) Is Nothing = False Then Me.qlstbx16.Items.Add(arrayPlanCodes(16))
        If arrayPlanCodes(17) Is Nothing = False Then Me.qlstbx17.Items.Add(arrayPlanCodes(17))
        If arrayPlanCodes(18) Is Nothing = False Then Me.qlstbx18.Items.Add(arrayPlanCodes(18))
        If arrayPlanCodes(19) Is Nothing = False Then Me.qlstbx19.Items.Add(arrayPlanCodes(19))

    End Sub

    ''' <summary>
    ''' Writes into the caller's array element through ByRef. With more than one item the last one
    ''' wins, and an empty box leaves the element Nothing.
    ''' </summary>
    Private Sub FillArray(ByRef toArray As String, ByVal listB As ListBox)

        '-----Fill From Specified List Box-----

        For Each lv As Object In listB.Items
            If lv Is Nothing = False Then toArray = lv.ToString
        Next

    End Sub

    Private Sub tlStrpBttnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlStrpBttnCancel.Click
        Call Me.Close()
    End Sub

    Private Sub tlStrpBttnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlStrpBttnClear.Click
        Call ClearTo()
    End Sub

    ''' <summary>
    ''' Empties all twenty boxes but leaves the preset and found arrays unchanged.
    ''' </summary>
    Private Sub ClearTo()

        '-----Clear To Code-----

        Me.qlstbx0.Items.Clear()
        Me.qlstbx1.Items.Clear()
        Me.qlstbx2.Items.Clear()
        Me.qlstbx3.Items.Clear()
        Me.qlstbx4.Items.Clear()
        Me.qlstbx5.Items.Clear()
        Me.qlstbx6.Items.Clear()
        Me.qlstbx7.Items.Clear()
        Me.qlstbx8.Items.Clear()
        Me.qlstbx9.Items.Clear()
        Me.qlstbx10.Items.Clear()
        Me.qlstbx11.Items.Clear()
        Me.qlstbx12.Items.Clear()
        Me.qlstbx13.Items.Clear()
        Me.qlstbx14.Items.Clear()
        Me.qlstbx15.Items.Clear()
        Me.qlstbx16.Items.Clear()
        Me.qlstbx17.Items.Clear()
        Me.qlstbx18.Items.Clear()
        Me.qlstbx19.Items.Clear()

    End Sub

    Private Sub tlStrpBttnSortByAlpha_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlStrpBttnSortByAlpha.Click
        Call SortByAlpha()
    End Sub

    ''' <summary>
    ''' Also wired to ToolStripMenuItem1, so that menu item sorts by description too.
    ''' </summary>
    Private Sub tsbSortbyDesc_Click(sender As Object, e As EventArgs) Handles tsbSortbyDesc.Click, ToolStripMenuItem1.Click
        SortByDesc()
    End Sub

    ''' <summary>
    ''' On a bound source list, toggles the default view's sort on the code column and rebinds so
    ''' the list redraws. On an unbound list, it sorts the item strings with the default comparer
    ''' and reverses them for descending. Each call flips booSortByCode, so repeated presses
    ''' alternate between ascending and descending.
    ''' </summary>
    Private Sub SortByAlpha()

        '-----Check If From Is Data Set-----
        If Me.qlstBxFrom.DataSource Is Nothing = False Then
            With Me.qlstBxFrom
                booSortByDesc = False
                If booSortByCode = True Then
                    booSortByCode = False
                    CurrDataTable.DefaultView.Sort = CodeColumnName & " DESC"
                Else
                    booSortByCode = True
                    CurrDataTable.DefaultView.Sort = CodeColumnName & " ASC"
                End If
                'Set List Box to Display Information
                .DataSource = CurrDataTable
                .DisplayMember = DescByCodeColumnName
                .ValueMember = CodeColumnName
            End With

            Exit Sub
        End If

        '-----Array String-----

        Dim counter As Integer
        Dim arrayList As Integer = Me.qlstBxFrom.Items.Count
        ' Sized Count + 1 because VB bounds are inclusive, so the last element stays Nothing. The
        ' default sort places Nothing first, Reverse moves it last, and the refill loop skips it.
        Dim arrayPlanCodes(arrayList) As String

        '-----Fill Array-----
        counter = 0
        For Each lv As Object In Me.qlstBxFrom.Items
            arrayPlanCodes(counter) = lv.ToString
            counter = counter + 1
        Next

        '-----Sort Array-----
        Array.Sort(arrayPlanCodes)
        booSortByDesc = False
        If booSortByCode = True Then
            Array.Reverse(arrayPlanCodes)
            booSortByCode = False
        Else
            booSortByCode = True
        End If

        '-----Clear From Items-----
        Me.qlstBxFrom.Items.Clear()

        '-----Re-Populate-----
        For counter = 0 To arrayList
            If arrayPlanCodes(counter) Is Nothing = False Then
                qlstBxFrom.Items.Add(arrayPlanCodes(counter))
            End If
        Next

    End Sub

    ''' <summary>
    ''' Mirrors SortByAlpha but orders by description. The bound list sorts and displays
    ''' DescByNameColumnName, and the unbound list uses MasterFileDescComparer. It flips
    ''' booSortByDesc and clears booSortByCode.
    ''' </summary>
    Private Sub SortByDesc()

        '-----Check If From Is Data Set-----
        If Me.qlstBxFrom.DataSource Is Nothing = False Then
            booSortByCode = False
            With Me.qlstBxFrom
                If booSortByDesc = True Then
                    booSortByDesc = False
                    CurrDataTable.DefaultView.Sort = DescByNameColumnName & " DESC"
                Else
                    booSortByDesc = True
                    CurrDataTable.DefaultView.Sort = DescByNameColumnName & " ASC"
                End If
                'Set List Box to Display Information
                .DataSource = CurrDataTable
                .DisplayMember = DescByNameColumnName
                .ValueMember = CodeColumnName
            End With

            Exit Sub
        End If

        '-----Array String-----
        Dim counter As Integer
        ' Unlike SortByAlpha, the array is sized exactly to the item count, so no Nothing entry
        ' reaches the comparer.
        Dim arrayList As Integer = Me.qlstBxFrom.Items.Count - 1
        Dim arrayPlanCodes(arrayList) As String

        '-----Fill Array-----
        counter = 0
        For Each lv As Object In Me.qlstBxFrom.Items
            arrayPlanCodes(counter) = lv.ToString
            counter += 1
        Next

        '-----Sort Array-----
        Dim compareClass As New MasterFileDescComparer
        ' The comparer skips a leading number of characters chosen by strMFType, so entries are
        ' ordered by the text after that offset.
        Array.Sort(arrayPlanCodes, compareClass)
        booSortByCode = False
        If booSortByDesc = True Then
            Array.Reverse(arrayPlanCodes)
            booSortByDesc = False
        Else
            booSortByDesc = True
        End If


        '-----Clear From Items-----
        Me.qlstBxFrom.Items.Clear()

        '-----Re-Populate-----
        For counter = 0 To arrayList
            If arrayPlanCodes(counter) Is Nothing = False Then
                qlstBxFrom.Items.Add(arrayPlanCodes(counter))
            End If
        Next

    End Sub
    Private Sub tlStrpBttnPrtScreen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlStrpBttnPrtScreen.Click

        '-----Print Screen-----

        TELTANORFormPrinter.PrintForm(Me, True, True)

    End Sub

    Private Sub tlStrpBttnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlStrpBttnReturn.Click

        '-----Fill Dropdown-----
        Call Submit()
    End Sub

    ''' <summary>
    ''' For "PO Type", the first two characters of boxes 0 to 9 go into the user control's qtbCode1
    ''' to qtbCode10, and empty boxes give empty text. For "conversion id", the first _itemCount
    ''' boxes are read as six-character values and sent with ReturnData. Other types write nothing
    ''' back, and the form closes in every case.
    ''' </summary>
    Private Sub Submit()
        '-----Fill Dropdown-----
        Select Case strMFType
            Case "PO Type"
                With Me._UCPOType
                    Call FillBox(.qtbCode1, Me.qlstbx0, 2)
                    Call FillBox(.qtbCode2, Me.qlstbx1, 2)
                    Call FillBox(.qtbCode3, Me.qlstbx2, 2)
                    Call FillBox(.qtbCode4, Me.qlstbx3, 2)
                    Call FillBox(.qtbCode5, Me.qlstbx4, 2)
                    Call FillBox(.qtbCode6, Me.qlstbx5, 2)
                    Call FillBox(.qtbCode7, Me.qlstbx6, 2)
                    Call FillBox(.qtbCode8, Me.qlstbx7, 2)
                    Call FillBox(.qtbCode9, Me.qlstbx8, 2)
                    Call FillBox(.qtbCode10, Me.qlstbx9, 2)
                End With
            Case "conversion id"
                ' An _itemCount of 0 gives an empty array, and an empty box yields six spaces from
                ' GetListBoxValue.
                Dim enteredValues As String() = New String(_itemCount - 1) {}
                For i As Integer = 0 To enteredValues.Length - 1
                    enteredValues(i) = GetListBoxValue(i, False, 6)
                Next
                RaiseEvent ReturnData(enteredValues)
        End Select

        '-----Close-----
        Call Me.Close()

    End Sub

    ''' <summary>
    ''' Returns length spaces for an empty or blank box. Otherwise it takes the first length
    ''' characters of the item, trims them and pads back to length through
    ''' CoreRoutines.GetFixedLengthString with "0" or a space. The item must be at least length
    ''' characters long, since Substring runs before Trim. Indexes outside 0 to 19 read qlstbx0.
    ''' Example: "123456 - Payroll" with length 6 gives "123456".
    ''' </summary>
    Private Function GetListBoxValue(index As Integer, zeroes As Boolean, length As Integer) As String
        Dim aKeyLong As String = Space(length)
        Dim list As ListBox

        Select Case index
            Case 0
                list = Me.qlstbx0
            Case 1
                list = Me.qlstbx1
            Case 2
                list = Me.qlstbx2
            Case 3
                list = Me.qlstbx3
            Case 4
                list = Me.qlstbx4
            Case 5
                list = Me.qlstbx5
            Case 6
                list = Me.qlstbx6
            Case 7
                list = Me.qlstbx7
            Case 8
                list = Me.qlstbx8
            Case 9
                list = Me.qlstbx9
            Case 10
                list = Me.qlstbx10
            Case 11
                list = Me.qlstbx11
            Case 12
                list = Me.qlstbx12
            Case 13
                list = Me.qlstbx13
            Case 14
                list = Me.qlstbx14
            Case 15
                list = Me.qlstbx15
            Case 16
                list = Me.qlstbx16
            Case 17
                list = Me.qlstbx17
            Case 18
                list = Me.qlstbx18
            Case 19
                list = Me.qlstbx19
            Case Else
                list = Me.qlstbx0
        End Select

        If list.Items.Count <> 0 Then
            If list.Items.Item(0) Is Nothing = False Then
                If Trim(list.Items.Item(0).ToString) <> "" Then
                    If zeroes Then
                        aKeyLong = CoreRoutines.GetFixedLengthString(Trim(list.Items.Item(0).ToString.Substring(0, length)), length, "0"c, False)
                    Else
                        aKeyLong = CoreRoutines.GetFixedLengthString(Trim(list.Items.Item(0).ToString.Substring(0, length)), length, " "c, True)
                    End If
                End If
            End If
        End If
        Return aKeyLong
    End Function

    ''' <summary>
    ''' Mid copes with items shorter than length, so the Catch covers an empty box, where
    ''' Items.Item(0) throws, and writes empty text.
    ''' </summary>
    Private Sub FillBox(ByVal target As TELTANORTextBox, ByVal listB As ListBox, ByVal length As Integer)

        '-----Fill Fields-----

        Try
            target.Text = Mid(listB.Items.Item(0).ToString, 1, length)
        Catch ex As Exception
            target.Text = ""
        End Try

    End Sub

    ''' <summary>
    ''' Same behaviour as FillBox for a plain TextBox target.
    ''' </summary>
    Private Sub FillBoxWin(ByVal target As TextBox, ByVal listB As ListBox, ByVal length As Integer)

        '-----Fill Fields-----

        Try
            target.Text = Mid(listB.Items.Item(0).ToString, 1, length)
        Catch ex As Exception
            target.Text = ""
        End Try

    End Sub

    Private Sub tlStrpMnItmClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlStrpMnItmClose.Click
        '-----Return Value-----
        Call Me.Close()

    End Sub

    Private Sub tlStrpMnItmReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlStrpMnItmReturn.Click
        '-----Fill Dropdown-----
        Call Submit()

    End Sub

    Private Sub tlStrpMnItmClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlStrpMnItmClear.Click
        '-----Clear To Code-----
        Call ClearTo()

    End Sub

    Private Sub tlStrpMnItmSortByAlpha_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlStrpMnItmSortByAlpha.Click
        '-----Sort By Alpha-----
        Call SortByAlpha()

    End Sub

    Private Sub tlStrpMnItmPrtScreen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlStrpMnItmPrtScreen.Click
        '-----Print Screen-----
        TELTANORFormPrinter.PrintForm(Me, True, True)

    End Sub

#End Region

    ''' <summary>
    ''' Orders strings by the part after an offset taken from the Shared strMFType: 3 for "PO Type",
    ''' 9 for "conversion id", otherwise 0. With offset 3, "AB Zeta" sorts after "CD Alpha", because
    ''' "Zeta" is compared with "Alpha". A string shorter than the offset makes Substring throw.
    ''' </summary>
    Public Class MasterFileDescComparer
        Implements IComparer

        Public Function Compare(ByVal x As Object, ByVal y As Object) As Integer Implements System.Collections.IComparer.Compare
            Dim r As Integer
            Dim bs As Integer = 0

            Select Case strMFType
                Case "PO Type"
                    bs = 3
                Case "conversion id"
                    bs = 9

            End Select
            ' Equal tails return 0, and Array.Sort is not stable, so entries with equal tails may
            ' appear in any order.
            If CStr(x).ToString.Substring(bs, CStr(x).ToString.Length - bs) < CStr(y).ToString.Substring(bs, CStr(y).ToString.Length - bs) Then
                r = -1
            ElseIf CStr(x).ToString.Substring(bs, CStr(x).ToString.Length - bs) > CStr(y).ToString.Substring(bs, CStr(y).ToString.Length - bs) Then
                r = 1
            Else
                r = 0
            End If
            Return r
        End Function
    End Class

End Class
