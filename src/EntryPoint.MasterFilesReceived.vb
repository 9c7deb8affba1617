Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.Databases
Partial Module EntryPoint

    ''' <summary>
    ''' Runs once the server has delivered the master files. The program name picks which lookups to
    ''' load. Each load sits in its own Try with an empty Catch, so a failed load leaves its target
    ''' unchanged and the remaining loads still run. Every branch ends by setting _ReadyToShowForm,
    ''' whether or not the loads succeeded.
    ''' </summary>
    Private Sub _XDSCallBack_DoneGettingMF(sender As Object) Handles _XDSCallBack.DoneGettingMF
        ' mfCount is the denominator for every progress update. Each branch that loads anything
        ' sets it first. The branch that loads nothing leaves it at 0 and never reaches a
        ' division, so no branch divides by zero.
        Dim mfCount As Integer = 0
        ' Counts only loads that reached their progress step. A load that throws is skipped by its
        ' Catch before the increment, so every later percent in that branch is one step lower.
        Dim mfDone As Integer = 0
        ' Receives the rounded Double from Math.Round through implicit narrowing. Math.Round
        ' rounds halves to even, so a value of exactly 12.5 would become 12.
        Dim mfPercent As Integer = 0
        ' One selection dictionary serves every load in the handler. Each load clears it, adds its
        ' own selections and key fields, passes it to SetupMF, and then passes it to the retrieval
        ' call.
        Dim pv As New Dictionary(Of String, Object)
        Dim oPo As New GLDSYS.CSSF_OPTION
        Dim oMField As New GLDSYS.M_FIELD_MASTER
        Dim oPayoption As New GLDSYS.PROGRAM_OPTION
        Dim lstMF As New Dictionary(Of String, IMasterfileRetriever)
        Dim lstFasCat As New Dictionary(Of String, IMasterfileRetriever)
        Dim lstFasSit As New Dictionary(Of String, IMasterfileRetriever)
        Dim lstLocs As New Dictionary(Of String, IMasterfileRetriever)

        ' Starting empty means that when neither the command line nor simulation supplies a name,
        ' the Select Case falls to Case Else and the full set of lookups is loaded.
        Dim ProgramNeeded As String = ""
        If Not CmdLineDictionary Is Nothing AndAlso CmdLineDictionary.ContainsKey("input-file") Then
            ' ToLower makes the command-line name match the lowercase Case labels. When
            ' CmdLineDictionary is Nothing or has no "input-file" entry, ProgramNeeded stays ""
            ' and the Case Else branch loads the full set.
            ProgramNeeded = CmdLineDictionary("input-file").ToLower
        End If
        ' In simulation mode programToSim replaces any command-line value. It is used as given,
        ' without the ToLower applied to the command-line name.
        If booSimulateProgram Then ProgramNeeded = programToSim
        ' The labels are lowercase to match the lowercased command-line name, and Main lowercases
        ' programToSim when it reads it from the prompt. Names that Main maps to other reports
        ' afterwards, such as "arxgtrse", have no label here and take Case Else.
        Select Case ProgramNeeded
            ' This program needs only the message library, which is returned as a DataTable rather
            ' than as a dictionary of record objects.
            Case "rfq300"
                ' A single counted load, so the only progress update reads "Received 1 of 1 master
                ' files.." at 100 percent.
                mfCount = 1

                Try
                    ' Every load in this handler reuses the same selection dictionary. Clear must
                    ' come first because Dictionary.Add throws ArgumentException on a key that is
                    ' already present.
                    pv.Clear()

                    ' The first selection restricts messages to the user's district. Both
                    ' selections sit in pv under distinct keys, SetSelectionNet01 and
                    ' SetSelectionNet02, so neither Add collides with the other.
                    pv.Add("SetSelectionNet01", QSSXDSProxy.SetSelection("MsgDist", TELTANORClass.UserDiNo, 1, 2, "00", True))
                    ' Only messages of type "VL" for the user's district are loaded.
                    pv.Add("SetSelectionNet02", QSSXDSProxy.SetSelection("MsgType", "VL", 1, 2, "", True))
                    ' MsgId is the key field for this load. The same column name goes to SetupMF
                    ' and is later made the table's primary key.
                    pv.Add("KeyFieldsNET", QSSXDSProxy.SetListDisplay("MsgId", 1, 8, "", "", "", 0, 0, "", "", "", 0, 0, "", "", "", 0, 0, "", ""))

                    ' SetupMF receives the same pv, so it must run after the selections and key
                    ' fields are added and before the table is requested.
                    QSSXDSProxy.SetupMF("GLDSYS.D_MSG_LIBRARY", "D_MSG_LIBRARY1", pv, "MsgId", "Yes", "Yes", "NO VALUE!", "Yes", "Yes", "NO VALUE!", "Yes", "Yes", "NO VALUE!", "")

                    ' The settings object carries everything ReturnMFAsDataTable is given here:
                    ' the selection parameters, an instance of the record type, the server data
                    ' type, the fields to copy, whether to keep each record object, and the sort
                    ' flag.
                    Dim oRec As New SettingsMFDataTable
                    ' pv must still hold this load's entries when ReturnMFAsDataTable runs, so it
                    ' is not cleared until after that call.
                    oRec.SelectionParms = pv
                    ' A fresh instance tells the retrieval which record type to build for each
                    ' row.
                    oRec.targetObject = New GLDSYS.D_MSG_LIBRARY
                    ' Taken from the socket proxy that Main assigned from the startup client
                    ' socket before LoadMasterFiles was called.
                    oRec.ServerDataType = _MySocketProxy.ServerDataType
                    oRec.CreateDisplayColumn = False
                    ' ReDim takes the upper bound, so (1) makes room for two field names.
                    ReDim oRec.FieldsToBeIncluded(1)
                    oRec.FieldsToBeIncluded(0) = "MsgId"
                    oRec.FieldsToBeIncluded(1) = "MsgTxt"
                    oRec.ReturnTheObject = True
                    ' The default branch reads a D_MSG_LIBRARY back from this column name, so the
                    ' name must stay in step with that read.
                    oRec.ReturnObjectColumnName = "DataObject"
                    ' This load asks for a sorted table. The PO type load further down sets Sorted
                    ' to False.
                    oRec.Sorted = True

                    ' dtDMsgLibrary is replaced only when the call returns. If it throws, the
                    ' Catch leaves the previous table, possibly Nothing, in place.
                    dtDMsgLibrary = QSSXDSProxy.ReturnMFAsDataTable(oRec)

                    ' Only the MsgId column from the returned table is needed for the key array.
                    Dim columns(1) As DataColumn
                    columns(0) = dtDMsgLibrary.Columns("MsgId")
                    ' Making MsgId the primary key adds a unique constraint. A repeated MsgId in
                    ' the result makes this assignment throw, and the Catch then skips the
                    ' progress update.
                    dtDMsgLibrary.PrimaryKey = columns

                    ' Counted only after the primary key assignment succeeds, so a table with a
                    ' repeated MsgId is returned but never reported as received.
                    mfDone += 1
                    ' Integer percent of files received. Math.Round returns a Double, which is
                    ' narrowed into the Integer. With mfCount = 3, one file gives 33, two give
                    ' 66.67 rounded to 67, and three give 100.
                    mfPercent = Math.Round((mfDone / mfCount) * 100)
                    ' The text is built from the two counters, for example "Received 1 of 1 master
                    ' files..", and the bar is set to mfPercent.
                    TELTANORGlobal.ShowProgress(TELTANORGlobal.ApplicationFriendlyName, "Received " & mfDone.ToString & " of " & mfCount.ToString & " master files..", mfPercent, True, False, 0)
                Catch ex As Exception

                End Try

                ' Setting this flag ends the While loop in Main that pumps messages until it is
                ' True. Main then chooses the form to run. This branch leaves objDistrict and the
                ' field master lookups as they were.
                _ReadyToShowForm = True
            ' Only payroll locations for the user's district are loaded.
            Case "pox700", "pox800"
                ' One counted load, the payroll locations. No district record is fetched, so
                ' objDistrict is not set by this branch.
                mfCount = 1
                Try

                    ' Cleared first so that the selection and key field keys added below are new
                    ' to the dictionary.
                    pv.Clear()
                    ' The DiNo selection limits locations to the user's district.
                    pv.Add("SetSelectionNet01", QSSXDSProxy.SetSelection("DiNo", TELTANORClass.UserDiNo, 1, 2, "00", True))
                    ' The location key field is No, with length 4.
                    pv.Add("KeyFieldsNET", QSSXDSProxy.SetListDisplay("No", 1, 4, "", "", "", 0, 0, "", "", "", 0, 0, "", "", "", 0, 0, "", ""))

                    ' SetupMF receives pv after its entries are in place and before the retrieval
                    ' call reads the same pv.
                    QSSXDSProxy.SetupMF("PERPAY.LOCATION", "LOCATION1", pv, "No", "No", "Yes", "NO VALUE!", "Yes", "Yes", "NO VALUE!", "Yes", "Yes", "NO VALUE!", "")

                    ' Returns a dictionary of location record objects that replaces dctPerPayLoc.
                    ' A throw here leaves the previous dictionary and skips the progress update.
                    dctPerPayLoc = QSSXDSProxy.ReturnMFAsObjectDictionary(pv, New PERPAY.LOCATION, _MySocketProxy.ServerDataType)

                    mfDone += 1
                    mfPercent = Math.Round((mfDone / mfCount) * 100)
                    TELTANORGlobal.ShowProgress(TELTANORGlobal.ApplicationFriendlyName, "Received " & mfDone.ToString & " of " & mfCount.ToString & " master files..", mfPercent, True, False, 0)
                Catch ex As Exception

                End Try

                _ReadyToShowForm = True
            ' This branch loads the district, the field master and the intercompany rules. Unlike
            ' the other field master branches, it builds the grid and the sort, position and size
            ' maps in one pass, and it adds BalSheet, Object and Length columns.
            Case "glic00", "gldsb45n"
                ' Three counted loads: district, field master and intercompany rules. The grid and
                ' map block is not counted. When all three succeed, progress reads 33, 67 and 100.
                mfCount = 3
                Try


                    ' Shown before any file is processed. Each later update replaces this value
                    ' with the mfDone/mfCount percent.
                    TELTANORGlobal.ShowProgress(TELTANORGlobal.ApplicationFriendlyName, "Master files received. processing master files..", 90, True, False, 0)
                    ' The district load starts with a cleared pv. It adds no selection, only the
                    ' key fields, so the district and year are picked afterwards by strKey.
                    pv.Clear()
                    ' Two key fields, No and YrNo, each of length 2. Together they make up the
                    ' district/year key that strKey below must match.
                    pv.Add("KeyFieldsNET", QSSXDSProxy.SetListDisplay("No", 1, 2, "", "00", "YrNo", 1, 2, "", "00", "", 0, 0, "", "", "", 0, 0, "", ""))

                    ' YrNo is passed to SetupMF in addition to No, in step with the two key fields
                    ' added above.
                    QSSXDSProxy.SetupMF("GLDSYS.DISTRICT", "DISTRICT1", pv, "No", "No", "Yes", "YrNo", "No", "Yes", "NO VALUE!", "Yes", "Yes", "NO VALUE!", "")

                    ' DoEvents lets the progress window repaint and lets queued UI messages run
                    ' between retrieval steps. Any handler those messages trigger runs here,
                    ' partway through the load.
                    Windows.Forms.Application.DoEvents()

                    ' The district dictionary replaces dctDistrict. If this call throws, the Catch
                    ' skips the key check, and objDistrict keeps its earlier value.
                    dctDistrict = QSSXDSProxy.ReturnMFAsObjectDictionary(pv, New GLDSYS.DISTRICT, _MySocketProxy.ServerDataType)

                    Windows.Forms.Application.DoEvents()

                    ' The key is UserDiNo followed directly by UserYear, with no separator. It has
                    ' to match the key that ReturnMFAsObjectDictionary builds from the No and YrNo
                    ' key fields, or every user reaches the shutdown below.
                    Dim strKey As String = TELTANORClass.UserDiNo & TELTANORClass.UserYear

                    ' The district counts as received before the existence check. A user whose
                    ' district/year is missing still sees "Received 1 of 3" just before the
                    ' shutdown message.
                    mfDone += 1
                    mfPercent = Math.Round((mfDone / mfCount) * 100)
                    TELTANORGlobal.ShowProgress(TELTANORGlobal.ApplicationFriendlyName, "Received " & mfDone.ToString & " of " & mfCount.ToString & " master files..", mfPercent, True, False, 0)

                    Windows.Forms.Application.DoEvents()
                    ' A missing district/year is fatal: the user sees the message and End stops
                    ' the process at once. End is not an exception, so the surrounding Catch never
                    ' sees it, and no later load in this handler runs.
                    If Not dctDistrict.ContainsKey(strKey) Then
                        ' The {0:00} format pads a numeric value to two digits, so a district of 5
                        ' and a year of 3 appear as "05/03" in the message.
                        MsgBox("This district/year : " & String.Format("{0:00}", TELTANORClass.UserDiNo) & "/" & String.Format("{0:00}", TELTANORClass.UserYear) & " does not exist in District Master " & ControlChars.Cr &
                               "Shutting down...")
                        End
                    Else
                        ' The field loops below read objDistrict. If the district load throws
                        ' before this line, objDistrict keeps whatever value it had before this
                        ' handler ran.
                        objDistrict = dctDistrict(strKey)
                    End If
                Catch ex As Exception

                End Try
                ' Runs even when the district block failed, because that block's Catch swallows
                ' the error. This block does not depend on objDistrict.
                Try

                    pv.Clear()
                    ' The field master key field is FieldId, with length 4, and no selection is
                    ' added, so the load is not limited by district.
                    pv.Add("KeyFieldsNET", QSSXDSProxy.SetListDisplay("FieldId", 1, 4, "", "", "", 0, 0, "", "", "", 0, 0, "", "", "", 0, 0, "", ""))

                    QSSXDSProxy.SetupMF("GLDSYS.M_FIELD_MASTER", "M_FIELD_MASTER1", pv, "FieldId", "No", "Yes", "NO VALUE!", "Yes", "Yes", "NO VALUE!", "Yes", "Yes", "NO VALUE!", "")

                    ' Replaces dctMFieldMaster only when the call returns. If it throws, the grid
                    ' block below works from whatever dictionary was there before, or skips its
                    ' loops when that is Nothing.
                    dctMFieldMaster = QSSXDSProxy.ReturnMFAsObjectDictionary(pv, New GLDSYS.M_FIELD_MASTER, _MySocketProxy.ServerDataType)

                    ' Second counted load, so progress reads 2 of 3, which is 67 percent.
                    mfDone += 1
                    mfPercent = Math.Round((mfDone / mfCount) * 100)
                    TELTANORGlobal.ShowProgress(TELTANORGlobal.ApplicationFriendlyName, "Received " & mfDone.ToString & " of " & mfCount.ToString & " master files..", mfPercent, True, False, 0)

                Catch ex As Exception

                End Try

                Try
                    ' dt is a second reference to the shared _dtM_Field_Master table, so every row
                    ' added through dt lands in that table.
                    Dim dt As DataTable = _dtM_Field_Master
                    ' DataTable.Clear removes rows only and leaves the columns in place.
                    ' Columns.Add throws DuplicateNameException when the name already exists, so
                    ' this block fills the table only while it has none of these columns.
                    ' Otherwise the Catch leaves the table with no rows.
                    dt.Clear()

                    dt.Columns.Add("FieldMnemonic", Type.GetType("System.String"))
                    dt.Columns.Add("FieldName", Type.GetType("System.String"))
                    dt.Columns.Add("Description", Type.GetType("System.String"))
                    dt.Columns.Add("BalSheet", Type.GetType("System.String"))
                    dt.Columns.Add("Object", Type.GetType("System.String"))
                    dt.Columns.Add("Length", Type.GetType("System.String"))

                    ' NewRow builds a row with the table's current columns, so it must come after
                    ' the six Columns.Add calls.
                    Dim row As DataRow = dt.NewRow
                    ' A blank first row gives the table an empty entry ahead of the district's
                    ' fields.
                    row.Item("FieldMnemonic") = ""
                    row.Item("FieldName") = ""
                    row.Item("Description") = ""
                    row.Item("BalSheet") = ""
                    row.Item("Object") = ""
                    row.Item("Length") = ""

                    ' The blank row goes in before any field rows, so it is always row 0 when the
                    ' block completes.
                    dt.Rows.Add(row)

                    ' Only dctMFieldMaster is tested here. objDistrict is read without a Nothing
                    ' check, so when it is Nothing the first slot read throws, and the Catch
                    ' leaves the table with just the blank row.
                    If Not dctMFieldMaster Is Nothing Then
                        Dim objMField As GLDSYS.M_FIELD_MASTER
                        Dim i As Integer = 0
                        ' The district holds 16 account field slots, indices 0 to 15. A blank
                        ' AcFieldId marks an unused slot, and that slot is skipped.
                        For i = 0 To 15
                            ' Trim makes an all-space slot count as blank, so it is skipped the
                            ' same way as an empty one.
                            If objDistrict.AcFieldId(i).Trim <> "" Then
                                ' Nothing here looks records up by FieldId. Every field master
                                ' record is scanned and compared on trimmed FieldId, so the work
                                ' is up to 16 times the record count.
                                For Each objMRecord As KeyValuePair(Of String, IMasterfileRetriever) In dctMFieldMaster
                                    ' The IMasterfileRetriever value is converted implicitly to
                                    ' M_FIELD_MASTER. A value of another type would throw and end
                                    ' the whole block through the Catch.
                                    objMField = objMRecord.Value
                                    ' Both sides are trimmed, so ids padded with spaces on either
                                    ' side still match.
                                    If objDistrict.AcFieldId(i).Trim = objMField.FieldId.Trim Then
                                        ' Dictionary.Add throws ArgumentException when the
                                        ' mnemonic is already a key. If two slots resolve to
                                        ' records with the same mnemonic, the throw ends the block
                                        ' with the grid and all three maps filled only up to that
                                        ' slot.
                                        _SortDictionary.Add(objMField.FieldMnemonic, objMField)
                                        ' Positions are stored 1-based: slot i = 0 becomes
                                        ' position 1 and slot i = 15 becomes position 16.
                                        _FieldPositions.Add(objMField.FieldMnemonic, i + 1)
                                        ' _FieldSizes records the field master's FieldSize. The
                                        ' Length column below shows the district's AcFieldLen for
                                        ' the same slot instead.
                                        _FieldSizes.Add(objMField.FieldMnemonic, objMField.FieldSize)

                                        ' Description joins mnemonic and name: FieldMnemonic
                                        ' "DEPT" with FieldName "Department" gives "DEPT -
                                        ' Department".
                                        row = dt.NewRow
                                        row.Item("FieldMnemonic") = objMField.FieldMnemonic
                                        row.Item("FieldName") = objMField.FieldName
                                        row.Item("Description") = objMField.FieldMnemonic & " - " & objMField.FieldName
                                        ' The balance sheet value comes from the district's slot
                                        ' i, not from the field master record.
                                        row.Item("BalSheet") = objDistrict.AcFieldBalsheet(i)
                                        row.Item("Object") = ""
                                        ' ObjectLoc is compared against the 1-based position, so
                                        ' ObjectLoc = 3 flags the field in slot i = 2 with "Y".
                                        ' Every other row keeps an empty Object.
                                        If i + 1 = objDistrict.ObjectLoc Then
                                            row.Item("Object") = "Y"
                                        End If
                                        ' Length comes from the district's slot, not from the
                                        ' field master, and is stored as text.
                                        row.Item("Length") = objDistrict.AcFieldLen(i).ToString

                                        ' Each matching slot's row goes in after the blank row, in
                                        ' slot order from 0 to 15.
                                        dt.Rows.Add(row)

                                        ' Stops at the first record whose FieldId matches. Each
                                        ' slot therefore adds at most one row and one entry to
                                        ' each map.
                                        Exit For
                                    End If
                                Next
                            End If
                        Next
                    End If


                    ' Drops only the local reference. _dtM_Field_Master keeps the filled table.
                    dt = Nothing
                Catch ex As Exception
                End Try
                ' The intercompany rules load runs whether or not the blocks above succeeded,
                ' because each of them swallows its own errors.
                Try
                    pv.Clear()
                    ' Intercompany rules are selected by both the user's district and year, and
                    ' IcrlRuleId is the key field.
                    pv.Add("SetSelectionNet01", QSSXDSProxy.SetSelection("IcrlDiNo", TELTANORClass.UserDiNo, 1, 2, "00", True))
                    ' The year selection sits beside the district selection, so only rules for the
                    ' user's district and year are returned.
                    pv.Add("SetSelectionNet02", QSSXDSProxy.SetSelection("IcrlYrNo", TELTANORClass.UserYear, 1, 2, "00", True))
                    ' The rule key field is IcrlRuleId, with length 8.
                    pv.Add("KeyFieldsNET", QSSXDSProxy.SetListDisplay("IcrlRuleId", 1, 8, "", "", "", 0, 0, "", "", "", 0, 0, "", "", "", 0, 0, "", ""))

                    QSSXDSProxy.SetupMF("GLDSYS.M_IC_RULE", "ICRULE1", pv, "IcrlRuleId", "Yes", "Yes", "NO VALUE!", "Yes", "Yes", "NO VALUE!", "Yes", "Yes", "NO VALUE!", "")

                    ' Replaces dctGLDICRules. A throw keeps the earlier dictionary and leaves
                    ' progress at the previous step.
                    dctGLDICRules = QSSXDSProxy.ReturnMFAsObjectDictionary(pv, New GLDSYS.M_IC_RULE, _MySocketProxy.ServerDataType)

                    ' Third counted load, so on success progress reads 3 of 3, which is 100
                    ' percent.
                    mfDone += 1
                    mfPercent = Math.Round((mfDone / mfCount) * 100)
                    TELTANORGlobal.ShowProgress(TELTANORGlobal.ApplicationFriendlyName, "Received " & mfDone.ToString & " of " & mfCount.ToString & " master files..", mfPercent, True, False, 0)

                Catch ex As Exception

                End Try

                ' Reached even when the loads above threw, because each Catch swallows its error.
                ' Code that reads these lookups must cope with Nothing or with values left over
                ' from before.
                _ReadyToShowForm = True
            ' Only the intercompany rules are loaded. The district, field master table and maps
            ' are left as they were before this handler ran.
            Case "glic55"
                ' One counted load, so its single update reads 100 percent.
                mfCount = 1
                Try
                    pv.Clear()
                    ' Selections are added district first, then year, the same order as in the
                    ' glic00 branch.
                    pv.Add("SetSelectionNet01", QSSXDSProxy.SetSelection("IcrlDiNo", TELTANORClass.UserDiNo, 1, 2, "00", True))
                    pv.Add("SetSelectionNet02", QSSXDSProxy.SetSelection("IcrlYrNo", TELTANORClass.UserYear, 1, 2, "00", True))
                    pv.Add("KeyFieldsNET", QSSXDSProxy.SetListDisplay("IcrlRuleId", 1, 8, "", "", "", 0, 0, "", "", "", 0, 0, "", "", "", 0, 0, "", ""))

                    QSSXDSProxy.SetupMF("GLDSYS.M_IC_RULE", "ICRULE1", pv, "IcrlRuleId", "Yes", "Yes", "NO VALUE!", "Yes", "Yes", "NO VALUE!", "Yes", "Yes", "NO VALUE!", "")

                    ' Replaces dctGLDICRules when the call returns. On a throw the earlier
                    ' dictionary remains.
                    dctGLDICRules = QSSXDSProxy.ReturnMFAsObjectDictionary(pv, New GLDSYS.M_IC_RULE, _MySocketProxy.ServerDataType)

                    mfDone += 1
                    mfPercent = Math.Round((mfDone / mfCount) * 100)
                    TELTANORGlobal.ShowProgress(TELTANORGlobal.ApplicationFriendlyName, "Received " & mfDone.ToString & " of " & mfCount.ToString & " master files..", mfPercent, True, False, 0)

                Catch ex As Exception

                End Try

                _ReadyToShowForm = True
            ' These programs need only the district record, so objDistrict is set and the form is
            ' marked ready.
            Case "rqr930", "ve0322", "clsacct", "openacct", "dc0300"
                ' One counted load. The 90 percent shown first is replaced by 100 percent right
                ' after the district arrives.
                mfCount = 1
                Try
                    TELTANORGlobal.ShowProgress(TELTANORGlobal.ApplicationFriendlyName, "Master files received. processing master files..", 90, True, False, 0)
                    pv.Clear()
                    ' The same two key fields, No and YrNo, as every district load, so the strKey
                    ' built below has the same form.
                    pv.Add("KeyFieldsNET", QSSXDSProxy.SetListDisplay("No", 1, 2, "", "00", "YrNo", 1, 2, "", "00", "", 0, 0, "", "", "", 0, 0, "", ""))

                    QSSXDSProxy.SetupMF("GLDSYS.DISTRICT", "DISTRICT1", pv, "No", "No", "Yes", "YrNo", "No", "Yes", "NO VALUE!", "Yes", "Yes", "NO VALUE!", "")

                    Windows.Forms.Application.DoEvents()

                    ' When this call throws, objDistrict is not assigned, and the branch still
                    ' marks the form ready.
                    dctDistrict = QSSXDSProxy.ReturnMFAsObjectDictionary(pv, New GLDSYS.DISTRICT, _MySocketProxy.ServerDataType)

                    Windows.Forms.Application.DoEvents()

                    ' Built the same way as in the glic00 branch, from UserDiNo and UserYear
                    ' joined directly.
                    Dim strKey As String = TELTANORClass.UserDiNo & TELTANORClass.UserYear

                    mfDone += 1
                    mfPercent = Math.Round((mfDone / mfCount) * 100)
                    TELTANORGlobal.ShowProgress(TELTANORGlobal.ApplicationFriendlyName, "Received " & mfDone.ToString & " of " & mfCount.ToString & " master files..", mfPercent, True, False, 0)

                    Windows.Forms.Application.DoEvents()
                    ' The same fatal district/year check as in the glic00 branch.
                    If Not dctDistrict.ContainsKey(strKey) Then
                        MsgBox("This district/year : " & String.Format("{0:00}", TELTANORClass.UserDiNo) & "/" & String.Format("{0:00}", TELTANORClass.UserYear) & " does not exist in District Master " & ControlChars.Cr &
                               "Shutting down...")
                        End
                    Else
                        objDistrict = dctDistrict(strKey)
                    End If
                Catch ex As Exception

                End Try

                _ReadyToShowForm = True
            ' Loads the district, asset sites, asset categories and field master. mfCount = 4
            ' matches those four loads, so progress runs 25, 50, 75, 100.
            Case "fas070"
                ' This branch runs the district check before anything else, so a missing
                ' district/year ends the process before sites, categories or the field master are
                ' requested.
                mfCount = 4
                Try
                    TELTANORGlobal.ShowProgress(TELTANORGlobal.ApplicationFriendlyName, "Master files received. processing master files..", 90, True, False, 0)
                    pv.Clear()
                    pv.Add("KeyFieldsNET", QSSXDSProxy.SetListDisplay("No", 1, 2, "", "00", "YrNo", 1, 2, "", "00", "", 0, 0, "", "", "", 0, 0, "", ""))

                    QSSXDSProxy.SetupMF("GLDSYS.DISTRICT", "DISTRICT1", pv, "No", "No", "Yes", "YrNo", "No", "Yes", "NO VALUE!", "Yes", "Yes", "NO VALUE!", "")

                    Windows.Forms.Application.DoEvents()

                    ' Replaces dctDistrict. A throw skips the check below and leaves objDistrict
                    ' as it was.
                    dctDistrict = QSSXDSProxy.ReturnMFAsObjectDictionary(pv, New GLDSYS.DISTRICT, _MySocketProxy.ServerDataType)

                    Windows.Forms.Application.DoEvents()

                    Dim strKey As String = TELTANORClass.UserDiNo & TELTANORClass.UserYear

                    ' First of four counted loads, so this update reads 1 of 4, which is 25
                    ' percent.
                    mfDone += 1
                    mfPercent = Math.Round((mfDone / mfCount) * 100)
                    TELTANORGlobal.ShowProgress(TELTANORGlobal.ApplicationFriendlyName, "Received " & mfDone.ToString & " of " & mfCount.ToString & " master files..", mfPercent, True, False, 0)

                    Windows.Forms.Application.DoEvents()
                    ' When the key is missing, End stops the process here, so none of the site,
                    ' category or field master loads that follow run.
                    If Not dctDistrict.ContainsKey(strKey) Then
                        MsgBox("This district/year : " & String.Format("{0:00}", TELTANORClass.UserDiNo) & "/" & String.Format("{0:00}", TELTANORClass.UserYear) & " does not exist in District Master " & ControlChars.Cr &
                               "Shutting down...")
                        End
                    Else
                        objDistrict = dctDistrict(strKey)
                    End If
                Catch ex As Exception

                End Try
                ' The site load does not use objDistrict, so it runs even when the district block
                ' threw.
                Try
                    pv.Clear()
                    ' Sites are restricted to the user's district through the DiNo selection.
                    pv.Add("SetSelectionNet01", QSSXDSProxy.SetSelection("DiNo", TELTANORClass.UserDiNo, 1, 2, "00", True))
                    ' The site key field is No, with length 4.
                    pv.Add("KeyFieldsNET", QSSXDSProxy.SetListDisplay("No", 1, 4, "", "", "", 0, 0, "", "", "", 0, 0, "", "", "", 0, 0, "", ""))

                    QSSXDSProxy.SetupMF("FASSET.SITE", "SITE1", pv, "No", "No", "Yes", "NO VALUE!", "Yes", "Yes", "NO VALUE!", "Yes", "Yes", "NO VALUE!", "")

                    ' Replaces dctFassetSite. A throw leaves the previous dictionary, which the
                    ' table block below then uses.
                    dctFassetSite = QSSXDSProxy.ReturnMFAsObjectDictionary(pv, New FASSET.SITE, _MySocketProxy.ServerDataType)
                    ' Second counted load, so progress reads 2 of 4, which is 50 percent.
                    mfDone += 1
                    mfPercent = Math.Round((mfDone / mfCount) * 100)
                    TELTANORGlobal.ShowProgress(TELTANORGlobal.ApplicationFriendlyName, "Received " & mfDone.ToString & " of " & mfCount.ToString & " master files..", mfPercent, True, False, 0)
                Catch ex As Exception
                End Try
                Try
                    ' The same column rule as the field master table applies. If No or Name
                    ' already exists, Columns.Add throws and the Catch leaves the table with no
                    ' rows.
                    Dim dt As DataTable = _dtFassetSite
                    dt.Clear()
                    dt.Columns.Add("No", Type.GetType("System.String"))
                    dt.Columns.Add("Name", Type.GetType("System.String"))

                    ' The blank row is added before any site, so it is always the first row.
                    Dim row As DataRow = dt.NewRow
                    row.Item("No") = ""
                    row.Item("Name") = ""

                    dt.Rows.Add(row)

                    ' When dctFassetSite is Nothing, the table keeps only the blank row.
                    If Not dctFassetSite Is Nothing Then
                        Dim objSite As FASSET.SITE
                        ' Rows follow the dictionary's enumeration order, and nothing here sorts
                        ' them.
                        For Each objRec As KeyValuePair(Of String, IMasterfileRetriever) In dctFassetSite
                            ' The record is converted implicitly to FASSET.SITE. A value of
                            ' another type throws, and the Catch ends the loop with only the rows
                            ' added so far.
                            objSite = objRec.Value
                            row = dt.NewRow
                            row.Item("No") = objSite.No
                            ' "No" keeps the bare site number, and "Name" holds the display text:
                            ' No "12" with Name "Annex" gives "12 - Annex".
                            row.Item("Name") = objSite.No & " - " & objSite.Name
                            dt.Rows.Add(row)
                        Next
                    End If



                    dt = Nothing
                Catch ex As Exception
                End Try

                ' Category load, counted third, so on success progress reads 75 percent.
                Try
                    pv.Clear()
                    ' Categories are restricted to the user's district, with a key length of 2
                    ' rather than the 4 used for sites.
                    pv.Add("SetSelectionNet01", QSSXDSProxy.SetSelection("DiNo", TELTANORClass.UserDiNo, 1, 2, "00", True))
                    pv.Add("KeyFieldsNET", QSSXDSProxy.SetListDisplay("No", 1, 2, "", "", "", 0, 0, "", "", "", 0, 0, "", "", "", 0, 0, "", ""))

                    QSSXDSProxy.SetupMF("FASSET.CATEGORY", "CATEGORY1", pv, "No", "No", "Yes", "NO VALUE!", "Yes", "Yes", "NO VALUE!", "Yes", "Yes", "NO VALUE!", "")

                    ' Replaces dctFassetCategory. A throw keeps the earlier dictionary and skips
                    ' the 75 percent update.
                    dctFassetCategory = QSSXDSProxy.ReturnMFAsObjectDictionary(pv, New FASSET.CATEGORY, _MySocketProxy.ServerDataType)

                    mfDone += 1
                    mfPercent = Math.Round((mfDone / mfCount) * 100)
                    TELTANORGlobal.ShowProgress(TELTANORGlobal.ApplicationFriendlyName, "Received " & mfDone.ToString & " of " & mfCount.ToString & " master files..", mfPercent, True, False, 0)

                Catch ex As Exception

                End Try

                Try
                    ' The category table follows the same rules as the site table: one blank row,
                    ' then one row per record in dictionary order.
                    Dim dt As DataTable = _dtFassetCategory
                    dt.Clear()
                    dt.Columns.Add("No", Type.GetType("System.String"))
                    dt.Columns.Add("Name", Type.GetType("System.String"))

                    Dim row As DataRow = dt.NewRow
                    row.Item("No") = ""
                    row.Item("Name") = ""

                    dt.Rows.Add(row)

                    If Not dctFassetCategory Is Nothing Then
                        Dim objCat As FASSET.CATEGORY
                        For Each objRec As KeyValuePair(Of String, IMasterfileRetriever) In dctFassetCategory
                            objCat = objRec.Value
                            row = dt.NewRow
                            row.Item("No") = objCat.No
                            ' Name shows number and name together, so No "3" with Name "Vehicles"
                            ' gives "3 - Vehicles", while the No column keeps "3" on its own.
                            row.Item("Name") = objCat.No & " - " & objCat.Name
                            dt.Rows.Add(row)
                        Next
                    End If

                    dt = Nothing
                Catch ex As Exception
                End Try

                ' The field master load counts fourth. With all four succeeding, progress reaches
                ' 4 of 4, which is 100 percent.
                Try
                    pv.Clear()
                    pv.Add("KeyFieldsNET", QSSXDSProxy.SetListDisplay("FieldId", 1, 4, "", "", "", 0, 0, "", "", "", 0, 0, "", "", "", 0, 0, "", ""))

                    QSSXDSProxy.SetupMF("GLDSYS.M_FIELD_MASTER", "M_FIELD_MASTER1", pv, "FieldId", "No", "Yes", "NO VALUE!", "Yes", "Yes", "NO VALUE!", "Yes", "Yes", "NO VALUE!", "")

                    ' Replaces dctMFieldMaster. On a throw the grid and map passes below use the
                    ' earlier dictionary, or skip when it is Nothing.
                    dctMFieldMaster = QSSXDSProxy.ReturnMFAsObjectDictionary(pv, New GLDSYS.M_FIELD_MASTER, _MySocketProxy.ServerDataType)
                    mfDone += 1
                    mfPercent = Math.Round((mfDone / mfCount) * 100)
                    TELTANORGlobal.ShowProgress(TELTANORGlobal.ApplicationFriendlyName, "Received " & mfDone.ToString & " of " & mfCount.ToString & " master files..", mfPercent, True, False, 0)
                Catch ex As Exception
                End Try
                ' This grid carries only mnemonic, name and description. The sort, position and
                ' size maps are filled in a separate pass below.
                Try
                    Dim dt As DataTable = _dtM_Field_Master
                    ' Clear keeps any columns already present. This block adds only three columns,
                    ' without the BalSheet, Object and Length columns of the glic00 branch.
                    dt.Clear()

                    ' If an earlier fill already added FieldMnemonic, this Add throws, and the
                    ' Catch leaves the table with no rows, not even the blank one.
                    dt.Columns.Add("FieldMnemonic", Type.GetType("System.String"))
                    dt.Columns.Add("FieldName", Type.GetType("System.String"))
                    dt.Columns.Add("Description", Type.GetType("System.String"))

                    Dim row As DataRow = dt.NewRow
                    row.Item("FieldMnemonic") = ""
                    row.Item("FieldName") = ""
                    row.Item("Description") = ""

                    dt.Rows.Add(row)

                    If Not dctMFieldMaster Is Nothing Then
                        Dim objMField As GLDSYS.M_FIELD_MASTER
                        Dim i As Integer = 0
                        For i = 0 To 15
                            ' objDistrict is read without a Nothing check in this block. If it is
                            ' Nothing the read throws, and the Catch leaves only the blank row.
                            If objDistrict.AcFieldId(i).Trim <> "" Then
                                For Each objMRecord As KeyValuePair(Of String, IMasterfileRetriever) In dctMFieldMaster
                                    objMField = objMRecord.Value
                                    ' There is no Exit For in this loop, so every record whose
                                    ' trimmed FieldId matches the slot adds its own row. One slot
                                    ' can therefore add more than one row.
                                    If objDistrict.AcFieldId(i).Trim = objMField.FieldId.Trim Then


                                        row = dt.NewRow
                                        row.Item("FieldMnemonic") = objMField.FieldMnemonic
                                        row.Item("FieldName") = objMField.FieldName
                                        ' The description joins mnemonic and name, for example
                                        ' "DEPT - Department", in the same way as in the glic00
                                        ' branch.
                                        row.Item("Description") = objMField.FieldMnemonic & " - " & objMField.FieldName

                                        dt.Rows.Add(row)

                                    End If
                                Next
                            End If
                        Next
                    End If

                    dt = Nothing
                Catch ex As Exception
                End Try

                ' This second pass fills the sort, position and size maps, which the grid block
                ' above does not touch. It sits outside any Try, so an exception raised here
                ' leaves the handler before _ReadyToShowForm is set.
                If Not dctMFieldMaster Is Nothing AndAlso Not objDistrict Is Nothing Then
                    ' This pass runs only when both the field master dictionary and objDistrict
                    ' are set, which the grid block above does not check for objDistrict.
                    Dim objMField As GLDSYS.M_FIELD_MASTER
                    Dim i As Integer = 0
                    For i = 0 To 15
                        If objDistrict.AcFieldId(i).Trim <> "" Then
                            For Each objMRecord As KeyValuePair(Of String, IMasterfileRetriever) In dctMFieldMaster
                                objMField = objMRecord.Value
                                If objDistrict.AcFieldId(i).Trim = objMField.FieldId.Trim Then
                                    ' Without Exit For, a second record matching the same slot is
                                    ' added as well. If its mnemonic is already a key, Add throws
                                    ' ArgumentException.
                                    _SortDictionary.Add(objMField.FieldMnemonic, objMField)
                                    ' Positions are 1-based here too, so slot i = 4 is stored as
                                    ' position 5.
                                    _FieldPositions.Add(objMField.FieldMnemonic, i + 1)
                                    _FieldSizes.Add(objMField.FieldMnemonic, objMField.FieldSize)

                                End If
                            Next
                        End If
                    Next
                End If

                ' Reached only when the map pass above completes without throwing.
                _ReadyToShowForm = True
            ' Needs only the district and the field master, so mfCount = 2 and progress reads 50
            ' then 100.
            Case "cbt100"
                mfCount = 2
                Try

                    ' The 90 percent is replaced by 50 percent once the district arrives, then by
                    ' 100 percent after the field master.
                    TELTANORGlobal.ShowProgress(TELTANORGlobal.ApplicationFriendlyName, "Master files received. processing master files..", 90, True, False, 0)
                    pv.Clear()
                    pv.Add("KeyFieldsNET", QSSXDSProxy.SetListDisplay("No", 1, 2, "", "00", "YrNo", 1, 2, "", "00", "", 0, 0, "", "", "", 0, 0, "", ""))

                    QSSXDSProxy.SetupMF("GLDSYS.DISTRICT", "DISTRICT1", pv, "No", "No", "Yes", "YrNo", "No", "Yes", "NO VALUE!", "Yes", "Yes", "NO VALUE!", "")

                    Windows.Forms.Application.DoEvents()

                    ' Replaces dctDistrict. A throw leaves objDistrict with its earlier value for
                    ' the passes below.
                    dctDistrict = QSSXDSProxy.ReturnMFAsObjectDictionary(pv, New GLDSYS.DISTRICT, _MySocketProxy.ServerDataType)

                    Windows.Forms.Application.DoEvents()

                    Dim strKey As String = TELTANORClass.UserDiNo & TELTANORClass.UserYear

                    mfDone += 1
                    mfPercent = Math.Round((mfDone / mfCount) * 100)
                    TELTANORGlobal.ShowProgress(TELTANORGlobal.ApplicationFriendlyName, "Received " & mfDone.ToString & " of " & mfCount.ToString & " master files..", mfPercent, True, False, 0)

                    Windows.Forms.Application.DoEvents()
                    ' A missing district/year shows the message, and End then stops the process
                    ' before the field master is requested.
                    If Not dctDistrict.ContainsKey(strKey) Then
                        MsgBox("This district/year : " & String.Format("{0:00}", TELTANORClass.UserDiNo) & "/" & String.Format("{0:00}", TELTANORClass.UserYear) & " does not exist in District Master " & ControlChars.Cr &
                               "Shutting down...")
                        End
                    Else
                        objDistrict = dctDistrict(strKey)
                    End If
                Catch ex As Exception

                End Try
                Try
                    pv.Clear()
                    pv.Add("KeyFieldsNET", QSSXDSProxy.SetListDisplay("FieldId", 1, 4, "", "", "", 0, 0, "", "", "", 0, 0, "", "", "", 0, 0, "", ""))

                    QSSXDSProxy.SetupMF("GLDSYS.M_FIELD_MASTER", "M_FIELD_MASTER1", pv, "FieldId", "No", "Yes", "NO VALUE!", "Yes", "Yes", "NO VALUE!", "Yes", "Yes", "NO VALUE!", "")

                    ' Second counted load, so the update after it reads 2 of 2, which is 100
                    ' percent.
                    dctMFieldMaster = QSSXDSProxy.ReturnMFAsObjectDictionary(pv, New GLDSYS.M_FIELD_MASTER, _MySocketProxy.ServerDataType)
                    mfDone += 1
                    mfPercent = Math.Round((mfDone / mfCount) * 100)
                    TELTANORGlobal.ShowProgress(TELTANORGlobal.ApplicationFriendlyName, "Received " & mfDone.ToString & " of " & mfCount.ToString & " master files..", mfPercent, True, False, 0)
                Catch ex As Exception
                End Try
                Try
                    ' The same three-column grid as in fas070. The second Columns.Add on a table
                    ' that already has these columns throws into the Catch.
                    Dim dt As DataTable = _dtM_Field_Master
                    dt.Clear()

                    dt.Columns.Add("FieldMnemonic", Type.GetType("System.String"))
                    dt.Columns.Add("FieldName", Type.GetType("System.String"))
                    dt.Columns.Add("Description", Type.GetType("System.String"))

                    Dim row As DataRow = dt.NewRow
                    row.Item("FieldMnemonic") = ""
                    row.Item("FieldName") = ""
                    row.Item("Description") = ""

                    dt.Rows.Add(row)

                    If Not dctMFieldMaster Is Nothing Then
                        Dim objMField As GLDSYS.M_FIELD_MASTER
                        Dim i As Integer = 0
                        For i = 0 To 15
                            ' objDistrict is read without a Nothing check here too. A Nothing
                            ' value throws, and the Catch leaves the blank row alone.
                            If objDistrict.AcFieldId(i).Trim <> "" Then
                                For Each objMRecord As KeyValuePair(Of String, IMasterfileRetriever) In dctMFieldMaster
                                    objMField = objMRecord.Value
                                    ' No Exit For, so every matching record adds a row, as in
                                    ' fas070.
                                    If objDistrict.AcFieldId(i).Trim = objMField.FieldId.Trim Then


                                        row = dt.NewRow
                                        row.Item("FieldMnemonic") = objMField.FieldMnemonic
                                        row.Item("FieldName") = objMField.FieldName
                                        row.Item("Description") = objMField.FieldMnemonic & " - " & objMField.FieldName
                                        dt.Rows.Add(row)

                                    End If
                                Next
                            End If
                        Next
                    End If

                    dt = Nothing
                Catch ex As Exception
                End Try

                ' The same map pass as in fas070. It sits outside any Try, so an exception here
                ' skips _ReadyToShowForm.
                If Not dctMFieldMaster Is Nothing AndAlso Not objDistrict Is Nothing Then
                    Dim objMField As GLDSYS.M_FIELD_MASTER
                    Dim i As Integer = 0
                    For i = 0 To 15
                        If objDistrict.AcFieldId(i).Trim <> "" Then
                            For Each objMRecord As KeyValuePair(Of String, IMasterfileRetriever) In dctMFieldMaster
                                objMField = objMRecord.Value
                                If objDistrict.AcFieldId(i).Trim = objMField.FieldId.Trim Then
                                    ' With no Exit For, two records matching one slot with the
                                    ' same mnemonic make this Add throw outside any Try.
                                    _SortDictionary.Add(objMField.FieldMnemonic, objMField)
                                    _FieldPositions.Add(objMField.FieldMnemonic, i + 1)
                                    _FieldSizes.Add(objMField.FieldMnemonic, objMField.FieldSize)
                                End If

                            Next
                        End If
                    Next
                End If

                ' Reached only when the map pass completed without throwing.
                _ReadyToShowForm = True
            ' These programs need the district and the field master. Both the grid pass and the
            ' map pass stop at the first matching record for each slot.
            Case "pcl300", "pcl400", "pcl500", "pcl510", "pcl920", "por510", "por520",
                 "por200", "por210", "pox600", "pox602", "gld330", "glia00", "acn010"
                ' Two counted loads, district and field master, so progress reads 50 and then 100
                ' percent.
                mfCount = 2
                Try

                    TELTANORGlobal.ShowProgress(TELTANORGlobal.ApplicationFriendlyName, "Master files received. processing master files..", 90, True, False, 0)
                    pv.Clear()
                    pv.Add("KeyFieldsNET", QSSXDSProxy.SetListDisplay("No", 1, 2, "", "00", "YrNo", 1, 2, "", "00", "", 0, 0, "", "", "", 0, 0, "", ""))

                    QSSXDSProxy.SetupMF("GLDSYS.DISTRICT", "DISTRICT1", pv, "No", "No", "Yes", "YrNo", "No", "Yes", "NO VALUE!", "Yes", "Yes", "NO VALUE!", "")

                    Windows.Forms.Application.DoEvents()

                    ' Replaces dctDistrict. A throw skips the existence check and leaves
                    ' objDistrict unchanged.
                    dctDistrict = QSSXDSProxy.ReturnMFAsObjectDictionary(pv, New GLDSYS.DISTRICT, _MySocketProxy.ServerDataType)

                    Windows.Forms.Application.DoEvents()

                    Dim strKey As String = TELTANORClass.UserDiNo & TELTANORClass.UserYear

                    mfDone += 1
                    mfPercent = Math.Round((mfDone / mfCount) * 100)
                    TELTANORGlobal.ShowProgress(TELTANORGlobal.ApplicationFriendlyName, "Received " & mfDone.ToString & " of " & mfCount.ToString & " master files..", mfPercent, True, False, 0)

                    Windows.Forms.Application.DoEvents()
                    ' A missing district/year stops the process through End before the field
                    ' master load.
                    If Not dctDistrict.ContainsKey(strKey) Then
                        MsgBox("This district/year : " & String.Format("{0:00}", TELTANORClass.UserDiNo) & "/" & String.Format("{0:00}", TELTANORClass.UserYear) & " does not exist in District Master " & ControlChars.Cr &
                               "Shutting down...")
                        End
                    Else
                        objDistrict = dctDistrict(strKey)
                    End If
                Catch ex As Exception

                End Try
                Try
                    pv.Clear()
                    pv.Add("KeyFieldsNET", QSSXDSProxy.SetListDisplay("FieldId", 1, 4, "", "", "", 0, 0, "", "", "", 0, 0, "", "", "", 0, 0, "", ""))

                    QSSXDSProxy.SetupMF("GLDSYS.M_FIELD_MASTER", "M_FIELD_MASTER1", pv, "FieldId", "No", "Yes", "NO VALUE!", "Yes", "Yes", "NO VALUE!", "Yes", "Yes", "NO VALUE!", "")

                    ' Replaces dctMFieldMaster. If this throws, the grid and map passes below work
                    ' from the earlier dictionary or skip it.
                    dctMFieldMaster = QSSXDSProxy.ReturnMFAsObjectDictionary(pv, New GLDSYS.M_FIELD_MASTER, _MySocketProxy.ServerDataType)
                    mfDone += 1
                    mfPercent = Math.Round((mfDone / mfCount) * 100)
                    TELTANORGlobal.ShowProgress(TELTANORGlobal.ApplicationFriendlyName, "Received " & mfDone.ToString & " of " & mfCount.ToString & " master files..", mfPercent, True, False, 0)
                Catch ex As Exception
                End Try


                Try
                    ' Same shared table, same three columns, same blank first row as in the other
                    ' field master branches.
                    Dim dt As DataTable = _dtM_Field_Master
                    dt.Clear()

                    dt.Columns.Add("FieldMnemonic", Type.GetType("System.String"))
                    dt.Columns.Add("FieldName", Type.GetType("System.String"))
                    dt.Columns.Add("Description", Type.GetType("System.String"))

                    Dim row As DataRow = dt.NewRow
                    row.Item("FieldMnemonic") = ""
                    row.Item("FieldName") = ""
                    row.Item("Description") = ""

                    dt.Rows.Add(row)

                    If Not dctMFieldMaster Is Nothing Then
                        Dim objMField As GLDSYS.M_FIELD_MASTER
                        Dim i As Integer = 0
                        For i = 0 To 15
                            ' objDistrict is not checked for Nothing in this grid pass, only in
                            ' the map pass below.
                            If objDistrict.AcFieldId(i).Trim <> "" Then
                                For Each objMRecord As KeyValuePair(Of String, IMasterfileRetriever) In dctMFieldMaster
                                    objMField = objMRecord.Value
                                    If objDistrict.AcFieldId(i).Trim = objMField.FieldId.Trim Then

                                        row = dt.NewRow
                                        row.Item("FieldMnemonic") = objMField.FieldMnemonic
                                        row.Item("FieldName") = objMField.FieldName
                                        row.Item("Description") = objMField.FieldMnemonic & " - " & objMField.FieldName

                                        dt.Rows.Add(row)
                                        ' Only the first record with a matching FieldId is used,
                                        ' so any later record with the same FieldId is ignored for
                                        ' this slot.
                                        Exit For

                                    End If
                                Next
                            End If
                        Next
                    End If

                    dt = Nothing
                Catch ex As Exception
                End Try

                ' Exit For keeps one map entry per slot, in step with the single grid row that the
                ' block above adds for that slot.
                If Not dctMFieldMaster Is Nothing AndAlso Not objDistrict Is Nothing Then
                    Dim objMField As GLDSYS.M_FIELD_MASTER
                    Dim i As Integer = 0
                    For i = 0 To 15
                        If objDistrict.AcFieldId(i).Trim <> "" Then
                            For Each objMRecord As KeyValuePair(Of String, IMasterfileRetriever) In dctMFieldMaster
                                objMField = objMRecord.Value
                                If objDistrict.AcFieldId(i).Trim = objMField.FieldId.Trim Then
                                    ' Even with Exit For, Add still throws if two different slots
                                    ' resolve to records with the same mnemonic. This pass is
                                    ' outside any Try.
                                    _SortDictionary.Add(objMField.FieldMnemonic, objMField)
                                    _FieldPositions.Add(objMField.FieldMnemonic, i + 1)
                                    _FieldSizes.Add(objMField.FieldMnemonic, objMField.FieldSize)
                                    ' Keeps one entry per slot, so the maps and the grid rows line
                                    ' up slot for slot.
                                    Exit For
                                End If

                            Next
                        End If
                    Next
                End If

                ' Reached only when the map pass did not throw.
                _ReadyToShowForm = True
            ' These programs need only the PO types, returned as a DataTable.
            Case "pobordsc", "poc100"
                ' One counted load, so the only progress update reads 100 percent.
                mfCount = 1
                Try

                    pv.Clear()

                    ' No selection is added, so pv holds only the PotType key field, with length
                    ' 2.
                    pv.Add("KeyFieldsNET", QSSXDSProxy.SetListDisplay("PotType", 1, 2, "", "", "", 0, 0, "", "", "", 0, 0, "", "", "", 0, 0, "", ""))

                    ' PotType is both the key field here and one of the fields copied into the
                    ' table.
                    QSSXDSProxy.SetupMF("GLDSYS.M_PO_TYPE", "M_PO_TYPE1", pv, "PotType", "No", "Yes", "NO VALUE!", "Yes", "Yes", "NO VALUE!", "Yes", "Yes", "NO VALUE!", "")

                    ' The PO type table is built through SettingsMFDataTable like the message
                    ' table, but with Sorted off.
                    Dim oRec As New SettingsMFDataTable
                    ' The same pv that SetupMF just received, so the retrieval sees the same key
                    ' field.
                    oRec.SelectionParms = pv
                    oRec.targetObject = New GLDSYS.M_PO_TYPE
                    oRec.ServerDataType = _MySocketProxy.ServerDataType
                    oRec.CreateDisplayColumn = False
                    ' ReDim (2) makes room for three field names.
                    ReDim oRec.FieldsToBeIncluded(2)
                    ' PotDist is copied along with PotType and PotDesc, and all three become table
                    ' columns.
                    oRec.FieldsToBeIncluded(0) = "PotDist"
                    oRec.FieldsToBeIncluded(1) = "PotType"
                    oRec.FieldsToBeIncluded(2) = "PotDesc"
                    oRec.ReturnTheObject = True
                    oRec.ReturnObjectColumnName = "DataObject"
                    oRec.Sorted = False

                    ' Replaces dtPOType. Unlike the message table, no primary key is set on it.
                    dtPOType = QSSXDSProxy.ReturnMFAsDataTable(oRec)

                    mfDone += 1
                    mfPercent = Math.Round((mfDone / mfCount) * 100)
                    TELTANORGlobal.ShowProgress(TELTANORGlobal.ApplicationFriendlyName, "Received " & mfDone.ToString & " of " & mfCount.ToString & " master files..", mfPercent, True, False, 0)

                Catch ex As Exception

                End Try

                ' Set even when the PO type load threw, which leaves dtPOType as it was.
                _ReadyToShowForm = True
            ' These programs need none of the lookups, so the form is marked ready without loading
            ' anything.
            Case "pobordcs", "sft100", "apfloat", "poxext", "apvsub", "pobordou", "gldaftmn", "utrcoa", "utrsp", "utrpy"

                ' No load runs, mfCount stays 0, and this handler sends no progress line for these
                ' programs.
                _ReadyToShowForm = True
            ' Any program not listed above, including an empty name, takes this branch. It loads
            ' the district, field master, asset sites and categories, payroll locations,
            ' intercompany rules, PO types and messages.
            Case Else
                ' Nine is the denominator for every update in this branch. The first update reads
                ' 1 of 9, which rounds to 11 percent.
                mfCount = 9

                Try
                    ' Shown before any load and replaced by 11 percent once the district is
                    ' counted.
                    TELTANORGlobal.ShowProgress(TELTANORGlobal.ApplicationFriendlyName, "Master files received. processing master files..", 90, True, False, 0)
                    pv.Clear()
                    pv.Add("KeyFieldsNET", QSSXDSProxy.SetListDisplay("No", 1, 2, "", "00", "YrNo", 1, 2, "", "00", "", 0, 0, "", "", "", 0, 0, "", ""))

                    QSSXDSProxy.SetupMF("GLDSYS.DISTRICT", "DISTRICT1", pv, "No", "No", "Yes", "YrNo", "No", "Yes", "NO VALUE!", "Yes", "Yes", "NO VALUE!", "")

                    Windows.Forms.Application.DoEvents()

                    ' Replaces dctDistrict. A throw skips the check and leaves objDistrict
                    ' unchanged for everything below.
                    dctDistrict = QSSXDSProxy.ReturnMFAsObjectDictionary(pv, New GLDSYS.DISTRICT, _MySocketProxy.ServerDataType)

                    Windows.Forms.Application.DoEvents()

                    Dim strKey As String = TELTANORClass.UserDiNo & TELTANORClass.UserYear

                    mfDone += 1
                    mfPercent = Math.Round((mfDone / mfCount) * 100)
                    TELTANORGlobal.ShowProgress(TELTANORGlobal.ApplicationFriendlyName, "Received " & mfDone.ToString & " of " & mfCount.ToString & " master files..", mfPercent, True, False, 0)

                    Windows.Forms.Application.DoEvents()
                    ' A missing district/year ends the process here, before any of the later loads
                    ' in this branch run.
                    If Not dctDistrict.ContainsKey(strKey) Then
                        MsgBox("This district/year : " & String.Format("{0:00}", TELTANORClass.UserDiNo) & "/" & String.Format("{0:00}", TELTANORClass.UserYear) & " does not exist in District Master " & ControlChars.Cr &
                               "Shutting down...")
                        End
                    Else
                        objDistrict = dctDistrict(strKey)
                    End If
                Catch ex As Exception

                End Try
                Try
                    pv.Clear()
                    pv.Add("KeyFieldsNET", QSSXDSProxy.SetListDisplay("FieldId", 1, 4, "", "", "", 0, 0, "", "", "", 0, 0, "", "", "", 0, 0, "", ""))

                    QSSXDSProxy.SetupMF("GLDSYS.M_FIELD_MASTER", "M_FIELD_MASTER1", pv, "FieldId", "No", "Yes", "NO VALUE!", "Yes", "Yes", "NO VALUE!", "Yes", "Yes", "NO VALUE!", "")

                    ' Replaces dctMFieldMaster. The grid and map passes below read whichever
                    ' dictionary is in place afterwards.
                    dctMFieldMaster = QSSXDSProxy.ReturnMFAsObjectDictionary(pv, New GLDSYS.M_FIELD_MASTER, _MySocketProxy.ServerDataType)
                    mfDone += 1
                    mfPercent = Math.Round((mfDone / mfCount) * 100)
                    TELTANORGlobal.ShowProgress(TELTANORGlobal.ApplicationFriendlyName, "Received " & mfDone.ToString & " of " & mfCount.ToString & " master files..", mfPercent, True, False, 0)
                Catch ex As Exception
                End Try
                Try
                    ' Same shared table and three-column layout as the other field master
                    ' branches.
                    Dim dt As DataTable = _dtM_Field_Master
                    dt.Clear()

                    dt.Columns.Add("FieldMnemonic", Type.GetType("System.String"))
                    dt.Columns.Add("FieldName", Type.GetType("System.String"))
                    dt.Columns.Add("Description", Type.GetType("System.String"))

                    Dim row As DataRow = dt.NewRow
                    row.Item("FieldMnemonic") = ""
                    row.Item("FieldName") = ""
                    row.Item("Description") = ""

                    dt.Rows.Add(row)

                    If Not dctMFieldMaster Is Nothing Then
                        Dim objMField As GLDSYS.M_FIELD_MASTER
                        Dim i As Integer = 0
                        For i = 0 To 15
                            ' objDistrict is not checked for Nothing here. A Nothing value throws,
                            ' and the Catch leaves only the blank row.
                            If objDistrict.AcFieldId(i).Trim <> "" Then
                                For Each objMRecord As KeyValuePair(Of String, IMasterfileRetriever) In dctMFieldMaster
                                    objMField = objMRecord.Value
                                    If objDistrict.AcFieldId(i).Trim = objMField.FieldId.Trim Then


                                        row = dt.NewRow
                                        row.Item("FieldMnemonic") = objMField.FieldMnemonic
                                        row.Item("FieldName") = objMField.FieldName
                                        row.Item("Description") = objMField.FieldMnemonic & " - " & objMField.FieldName
                                        dt.Rows.Add(row)
                                        ' The first matching record per slot is used, keeping one
                                        ' row per slot.
                                        Exit For
                                    End If

                                Next
                            End If
                        Next
                    End If

                    dt = Nothing
                Catch ex As Exception
                End Try

                ' This pass is outside any Try and runs before the site, category, location, rule,
                ' PO type and message loads. A throw here skips all of them, not only
                ' _ReadyToShowForm.
                If Not dctMFieldMaster Is Nothing AndAlso Not objDistrict Is Nothing Then
                    Dim objMField As GLDSYS.M_FIELD_MASTER
                    Dim i As Integer = 0
                    For i = 0 To 15
                        If objDistrict.AcFieldId(i).Trim <> "" Then
                            For Each objMRecord As KeyValuePair(Of String, IMasterfileRetriever) In dctMFieldMaster
                                objMField = objMRecord.Value
                                If objDistrict.AcFieldId(i).Trim = objMField.FieldId.Trim Then
                                    ' Add throws if two slots resolve to the same mnemonic, ending
                                    ' the handler at this point.
                                    _SortDictionary.Add(objMField.FieldMnemonic, objMField)
                                    _FieldPositions.Add(objMField.FieldMnemonic, i + 1)
                                    _FieldSizes.Add(objMField.FieldMnemonic, objMField.FieldSize)
                                    Exit For
                                End If
                            Next
                        End If
                    Next
                End If

                ' Site, category and location loads below follow the fas070 and pox branches, and
                ' each is filtered by the user's district.
                Try
                    ' The site load does not depend on the field master or the district record,
                    ' only on UserDiNo for its selection.
                    pv.Clear()
                    pv.Add("SetSelectionNet01", QSSXDSProxy.SetSelection("DiNo", TELTANORClass.UserDiNo, 1, 2, "00", True))
                    pv.Add("KeyFieldsNET", QSSXDSProxy.SetListDisplay("No", 1, 4, "", "", "", 0, 0, "", "", "", 0, 0, "", "", "", 0, 0, "", ""))

                    QSSXDSProxy.SetupMF("FASSET.SITE", "SITE1", pv, "No", "No", "Yes", "NO VALUE!", "Yes", "Yes", "NO VALUE!", "Yes", "Yes", "NO VALUE!", "")

                    ' Replaces dctFassetSite. On a throw, the table block below fills from the
                    ' earlier dictionary.
                    dctFassetSite = QSSXDSProxy.ReturnMFAsObjectDictionary(pv, New FASSET.SITE, _MySocketProxy.ServerDataType)

                    mfDone += 1
                    mfPercent = Math.Round((mfDone / mfCount) * 100)
                    TELTANORGlobal.ShowProgress(TELTANORGlobal.ApplicationFriendlyName, "Received " & mfDone.ToString & " of " & mfCount.ToString & " master files..", mfPercent, True, False, 0)

                Catch ex As Exception

                End Try

                Try
                    ' Same site table as in fas070. A second fill throws on Columns.Add and leaves
                    ' the table empty.
                    Dim dt As DataTable = _dtFassetSite
                    dt.Clear()
                    dt.Columns.Add("No", Type.GetType("System.String"))
                    dt.Columns.Add("Name", Type.GetType("System.String"))

                    Dim row As DataRow = dt.NewRow
                    row.Item("No") = ""
                    row.Item("Name") = ""

                    dt.Rows.Add(row)

                    If Not dctFassetSite Is Nothing Then
                        Dim objSite As FASSET.SITE
                        For Each objRec As KeyValuePair(Of String, IMasterfileRetriever) In dctFassetSite
                            objSite = objRec.Value
                            row = dt.NewRow
                            row.Item("No") = objSite.No
                            row.Item("Name") = objSite.No & " - " & objSite.Name
                            dt.Rows.Add(row)
                        Next
                    End If

                    dt = Nothing
                Catch ex As Exception
                End Try

                Try
                    ' The category load uses key length 2, as in fas070.
                    pv.Clear()
                    pv.Add("SetSelectionNet01", QSSXDSProxy.SetSelection("DiNo", TELTANORClass.UserDiNo, 1, 2, "00", True))
                    pv.Add("KeyFieldsNET", QSSXDSProxy.SetListDisplay("No", 1, 2, "", "", "", 0, 0, "", "", "", 0, 0, "", "", "", 0, 0, "", ""))

                    QSSXDSProxy.SetupMF("FASSET.CATEGORY", "CATEGORY1", pv, "No", "No", "Yes", "NO VALUE!", "Yes", "Yes", "NO VALUE!", "Yes", "Yes", "NO VALUE!", "")

                    ' Replaces dctFassetCategory. A throw keeps the earlier dictionary for the
                    ' table below.
                    dctFassetCategory = QSSXDSProxy.ReturnMFAsObjectDictionary(pv, New FASSET.CATEGORY, _MySocketProxy.ServerDataType)

                    mfDone += 1
                    mfPercent = Math.Round((mfDone / mfCount) * 100)
                    TELTANORGlobal.ShowProgress(TELTANORGlobal.ApplicationFriendlyName, "Received " & mfDone.ToString & " of " & mfCount.ToString & " master files..", mfPercent, True, False, 0)

                Catch ex As Exception

                End Try

                Try
                    ' Same category table layout: a blank first row, then number and "number -
                    ' name" rows.
                    Dim dt As DataTable = _dtFassetCategory
                    dt.Clear()
                    dt.Columns.Add("No", Type.GetType("System.String"))
                    dt.Columns.Add("Name", Type.GetType("System.String"))

                    Dim row As DataRow = dt.NewRow
                    row.Item("No") = ""
                    row.Item("Name") = ""

                    dt.Rows.Add(row)

                    If Not dctFassetCategory Is Nothing Then
                        Dim objCat As FASSET.CATEGORY
                        For Each objRec As KeyValuePair(Of String, IMasterfileRetriever) In dctFassetCategory
                            objCat = objRec.Value
                            row = dt.NewRow
                            row.Item("No") = objCat.No
                            row.Item("Name") = objCat.No & " - " & objCat.Name
                            dt.Rows.Add(row)
                        Next
                    End If

                    dt = Nothing
                Catch ex As Exception
                End Try

                Try
                    ' The payroll location load matches the pox700 branch: a DiNo selection and
                    ' key field No with length 4.
                    pv.Clear()
                    pv.Add("SetSelectionNet01", QSSXDSProxy.SetSelection("DiNo", TELTANORClass.UserDiNo, 1, 2, "00", True))
                    pv.Add("KeyFieldsNET", QSSXDSProxy.SetListDisplay("No", 1, 4, "", "", "", 0, 0, "", "", "", 0, 0, "", "", "", 0, 0, "", ""))

                    QSSXDSProxy.SetupMF("PERPAY.LOCATION", "LOCATION1", pv, "No", "No", "Yes", "NO VALUE!", "Yes", "Yes", "NO VALUE!", "Yes", "Yes", "NO VALUE!", "")

                    ' Replaces dctPerPayLoc. A throw keeps the earlier dictionary and skips this
                    ' step's progress update.
                    dctPerPayLoc = QSSXDSProxy.ReturnMFAsObjectDictionary(pv, New PERPAY.LOCATION, _MySocketProxy.ServerDataType)

                    mfDone += 1
                    mfPercent = Math.Round((mfDone / mfCount) * 100)
                    TELTANORGlobal.ShowProgress(TELTANORGlobal.ApplicationFriendlyName, "Received " & mfDone.ToString & " of " & mfCount.ToString & " master files..", mfPercent, True, False, 0)

                Catch ex As Exception

                End Try

                ' The intercompany rules load, restricted to the user's district and year.
                Try
                    pv.Clear()

                    ' Here the year selection is SetSelectionNet01 and the district is
                    ' SetSelectionNet02, the reverse of the glic00 order. The key length below is
                    ' 4 rather than 8.
                    pv.Add("SetSelectionNet01", QSSXDSProxy.SetSelection("IcrlYrNo", TELTANORClass.UserYear, 1, 2, "00", True))
                    pv.Add("SetSelectionNet02", QSSXDSProxy.SetSelection("IcrlDiNo", TELTANORClass.UserDiNo, 1, 2, "00", True))
                    pv.Add("KeyFieldsNET", QSSXDSProxy.SetListDisplay("IcrlRuleId", 1, 4, "", "", "", 0, 0, "", "", "", 0, 0, "", "", "", 0, 0, "", ""))

                    QSSXDSProxy.SetupMF("GLDSYS.M_IC_RULE", "ICRULE1", pv, "IcrlRuleId", "IcrlRuleId", "Yes", "NO VALUE!", "Yes", "Yes", "NO VALUE!", "Yes", "Yes", "NO VALUE!", "")

                    ' Replaces dctGLDICRules. On a throw the earlier dictionary remains.
                    dctGLDICRules = QSSXDSProxy.ReturnMFAsObjectDictionary(pv, New GLDSYS.M_IC_RULE, _MySocketProxy.ServerDataType)

                    mfDone += 1
                    mfPercent = Math.Round((mfDone / mfCount) * 100)
                    TELTANORGlobal.ShowProgress(TELTANORGlobal.ApplicationFriendlyName, "Received " & mfDone.ToString & " of " & mfCount.ToString & " master files..", mfPercent, True, False, 0)

                Catch ex As Exception

                End Try

                ' The PO type load matches the pobordsc branch: no selection, PotType as key, and
                ' an unsorted table.
                Try
                    pv.Clear()
                    pv.Add("KeyFieldsNET", QSSXDSProxy.SetListDisplay("PotType", 1, 2, "", "", "", 0, 0, "", "", "", 0, 0, "", "", "", 0, 0, "", ""))

                    QSSXDSProxy.SetupMF("GLDSYS.M_PO_TYPE", "M_PO_TYPE1", pv, "PotType", "No", "Yes", "NO VALUE!", "Yes", "Yes", "NO VALUE!", "Yes", "Yes", "NO VALUE!", "")

                    Dim oRec As New SettingsMFDataTable
                    oRec.SelectionParms = pv
                    oRec.targetObject = New GLDSYS.M_PO_TYPE
                    oRec.ServerDataType = _MySocketProxy.ServerDataType
                    oRec.CreateDisplayColumn = False
                    ReDim oRec.FieldsToBeIncluded(2)
                    oRec.FieldsToBeIncluded(0) = "PotDist"
                    oRec.FieldsToBeIncluded(1) = "PotType"
                    oRec.FieldsToBeIncluded(2) = "PotDesc"
                    oRec.ReturnTheObject = True
                    oRec.ReturnObjectColumnName = "DataObject"
                    oRec.Sorted = False

                    ' Replaces dtPOType. No primary key is set on this table.
                    dtPOType = QSSXDSProxy.ReturnMFAsDataTable(oRec)

                    mfDone += 1
                    mfPercent = Math.Round((mfDone / mfCount) * 100)
                    TELTANORGlobal.ShowProgress(TELTANORGlobal.ApplicationFriendlyName, "Received " & mfDone.ToString & " of " & mfCount.ToString & " master files..", mfPercent, True, False, 0)

                Catch ex As Exception

                End Try
                ' The message load here matches the rfq300 branch but uses its own settings
                ' object, oRec2.
                Try
                    ' The message load comes last in this branch, so a failure here leaves every
                    ' other lookup already filled.
                    pv.Clear()
                    pv.Add("SetSelectionNet01", QSSXDSProxy.SetSelection("MsgDist", TELTANORClass.UserDiNo, 1, 2, "00", True))
                    pv.Add("SetSelectionNet02", QSSXDSProxy.SetSelection("MsgType", "VL", 1, 2, "", True))

                    pv.Add("KeyFieldsNET", QSSXDSProxy.SetListDisplay("MsgId", 1, 8, "", "", "", 0, 0, "", "", "", 0, 0, "", "", "", 0, 0, "", ""))

                    QSSXDSProxy.SetupMF("GLDSYS.D_MSG_LIBRARY", "D_MSG_LIBRARY1", pv, "MsgId", "Yes", "Yes", "NO VALUE!", "Yes", "Yes", "NO VALUE!", "Yes", "Yes", "NO VALUE!", "")

                    ' Its own settings object, filled the same way as in rfq300: MsgId and MsgTxt,
                    ' the DataObject column, sorted.
                    Dim oRec2 As New SettingsMFDataTable
                    oRec2.SelectionParms = pv
                    oRec2.targetObject = New GLDSYS.D_MSG_LIBRARY
                    oRec2.ServerDataType = _MySocketProxy.ServerDataType
                    oRec2.CreateDisplayColumn = False
                    ReDim oRec2.FieldsToBeIncluded(1)
                    oRec2.FieldsToBeIncluded(0) = "MsgId"
                    oRec2.FieldsToBeIncluded(1) = "MsgTxt"
                    oRec2.ReturnTheObject = True
                    oRec2.ReturnObjectColumnName = "DataObject"
                    oRec2.Sorted = True

                    ' Replaces dtDMsgLibrary. On a throw the Catch keeps the previous table and
                    ' skips the key, the progress update and the row loop.
                    dtDMsgLibrary = QSSXDSProxy.ReturnMFAsDataTable(oRec2)

                    Dim columns(1) As DataColumn
                    columns(0) = dtDMsgLibrary.Columns("MsgId")
                    ' A repeated MsgId makes this assignment throw. The outer Catch then skips the
                    ' progress update and the row loop.
                    dtDMsgLibrary.PrimaryKey = columns

                    ' Reports mfDone of 9 after the message table is keyed.
                    mfDone += 1
                    mfPercent = Math.Round((mfDone / mfCount) * 100)
                    TELTANORGlobal.ShowProgress(TELTANORGlobal.ApplicationFriendlyName, "Received " & mfDone.ToString & " of " & mfCount.ToString & " master files..", mfPercent, True, False, 0)
                    Dim row1 As DataRow
                    ' Each row's DataObject is converted to D_MSG_LIBRARY inside its own Try. A
                    ' row whose object does not convert is passed over, and the loop goes on to
                    ' the next row.
                    For Each row1 In dtDMsgLibrary.Rows
                        Try
                            Dim objDSubGroup As GLDSYS.D_MSG_LIBRARY = row1.Item("DataObject")
                        Catch ex As Exception

                        End Try
                    Next

                Catch ex As Exception

                End Try

                ' Reached after all loads unless End ran at the district check or the map pass
                ' threw. Main then leaves its wait loop.
                _ReadyToShowForm = True
        End Select

    End Sub
End Module
