''' <summary>
''' A user control that lists up to 16 numbered account-field rows, each with an include checkbox, a
''' field description, a year-control flag and a year box, and turns the ticked rows into a request
''' message. On load it shows only as many rows as the current count allows, then ClearField resets
''' the title, ticks and years and calls PopAcctFields to fill the descriptions from objDistrict and
''' dctMFieldMaster. Every method works on the controls of frmReport.FD0110 rather than on Me, and
''' each one recomputes the row count from _BalSheetOnly. Send, which is Shared, puts a fixed header
''' and the user's district, site and year in front of the output of GetData, which is the report
''' title followed by the row block from GetRowData.
''' </summary>
Public Class ucFD0110


    ''' <summary>
    ''' Chooses where the row count comes from: when True, GetBalSheetFieldCount decides it; when
    ''' False, objDistrict.AcNoFields does.
    ''' </summary>
    Private _BalSheetOnly As Boolean = False


    '*****************************************************************

    Private Sub ucFD0110_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load


        'Hide unused Fields if any
        SetVisibleFields()

        ' Lets pending window messages, such as the repaint after rows were hidden, run before the
        ' status line is cleared and the progress display is closed.
        Application.DoEvents()
        Call EntryPoint._frmMain.DisplayStatus("")
        Call TELTANORSystem.TELTANORNetBase.TELTANORGlobal.CloseProgress()
        ' Runs after SetVisibleFields, so the values are reset and the descriptions are filled
        ' only once the matching rows have been shown.
        Call ClearField()

    End Sub

    '*****************************************************************
    Private Function GetData() As String
        ' The title is forced to 30 characters with space filling, so the row block always begins
        ' at the same position after it.
        Dim strData As New System.Text.StringBuilder(2000)
        strData.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(frmReport.FD0110.qtxtReportTitle.Text, 30, " ", True))
        strData.Append(GetRowData)
        Return strData.ToString
    End Function

    '*****************************************************************
    Public Shared Sub Send(ByRef msgSend As String)
        Dim FlyffAs As String = "FD0110ST.!PJSCH.!PACT         "
        ' PadLeft only widens the value, for example "5" becomes "05" and "12" stays "12". It
        ' never cuts a longer value short.
        Dim DiNo As String = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserDiNo.PadLeft(2, "0")
        Dim SiteNo As String = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserSite.PadLeft(4, "0")
        Dim Year As String = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserYear.PadLeft(2, "0")
        Dim SignOn As String = QSSXDSProxy.SettingValue("COMMS", "SIGNON", "")
        ' Mid counts from 1, so the task is characters 1 to 23 of the sign-on setting and the CRC
        ' is characters 24 to 26. A shorter setting gives shorter pieces.
        Dim Task As String = Mid(SignOn, 1, 23)
        Dim CRC As String = Mid(SignOn, 24, 3)
        ' Because Send is Shared it has no instance of its own, so it reads the data from the
        ' frmReport.FD0110 instance.
        Dim strData As String = frmReport.FD0110.GetData
        ' The data length becomes four zero-filled digits, for example a length of 94 gives
        ' "0094".
        Dim DataLength As String = TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(strData.Length, 4, "0", False)

        ' msgSend is ByRef and receives the whole message. The order of the parts is the header
        ' text, eight spaces, district, site, year, task, CRC, data length and data.
        msgSend = FlyffAs & Space(8) & DiNo & SiteNo & Year & Task & CRC & DataLength & strData

    End Sub

    '*****************************************************************
    Public Sub ClearField()

        Dim i As Integer
        Dim CntPop As Integer


        With frmReport.FD0110

            .qtxtReportTitle.Clear()

            If _BalSheetOnly = True Then       'Balance sheet only
                CntPop = GetBalSheetFieldCount()
            Else
                CntPop = objDistrict.AcNoFields
            End If

            ' Controls are found by name, for example row 3 is "chkIncl03". If a control is
            ' missing, CType gives Nothing and the exception from using it is swallowed, so that
            ' slot is skipped.
            For i = 1 To 16
                Try

                    If i <= CntPop Then

                        CType(.grpFields.Controls("chkIncl" & Format(Val(CStr(i)), "00")), CheckBox).Checked = True
                        CType(.grpFields.Controls("qtxtYear" & Format(Val(CStr(i)), "00")), TELTANORSystem.GUI.Controls.TELTANORTextBox).Clear()


                    End If
                Catch ex As Exception
                    'not exist
                End Try

            Next

        End With

        ' Fills the description, control and year boxes again after the years were cleared, so
        ' rows under year control get the user's year by default.
        Call PopAcctFields()


    End Sub
    '******************************************************
    Friend Sub SetVisibleFields()

        Dim i As Integer
        Dim CntPop As Integer

        If _BalSheetOnly = True Then       'Balance sheet only
            CntPop = GetBalSheetFieldCount()
        Else
            CntPop = objDistrict.AcNoFields
        End If


        With frmReport.FD0110
            For i = 1 To 16
                Try
                    ' Rows 1 to the count are shown and the rest are hidden. For example, a count
                    ' of 5 shows rows 01 to 05 and hides rows 06 to 16.
                    If i <= CntPop Then

                        CType(.grpFields.Controls("chkIncl" & Format(Val(CStr(i)), "00")), CheckBox).Visible = True
                        CType(.grpFields.Controls("qtxtField" & Format(Val(CStr(i)), "00")), TELTANORSystem.GUI.Controls.TELTANORTextBox).Visible = True
                        CType(.grpFields.Controls("qtxtCont" & Format(Val(CStr(i)), "00")), TELTANORSystem.GUI.Controls.TELTANORTextBox).Visible = True
                        CType(.grpFields.Controls("qtxtYear" & Format(Val(CStr(i)), "00")), TELTANORSystem.GUI.Controls.TELTANORTextBox).Visible = True

                    Else
                        CType(.grpFields.Controls("chkIncl" & Format(Val(CStr(i)), "00")), CheckBox).Visible = False
                        CType(.grpFields.Controls("qtxtField" & Format(Val(CStr(i)), "00")), TELTANORSystem.GUI.Controls.TELTANORTextBox).Visible = False
                        CType(.grpFields.Controls("qtxtCont" & Format(Val(CStr(i)), "00")), TELTANORSystem.GUI.Controls.TELTANORTextBox).Visible = False
                        CType(.grpFields.Controls("qtxtYear" & Format(Val(CStr(i)), "00")), TELTANORSystem.GUI.Controls.TELTANORTextBox).Visible = False
                    End If
                Catch ex As Exception
                    'not exist
                End Try
            Next

        End With

    End Sub
    '*********************************************************************************

    Private Sub PopAcctFields()

        Dim i As Integer
        Dim CntPop As Integer

        If _BalSheetOnly = True Then       'Balance sheet only
            CntPop = GetBalSheetFieldCount()
        Else
            CntPop = objDistrict.AcNoFields
        End If

        With frmReport.FD0110
            ' The objDistrict arrays start at 0 and the controls start at 1, so index i fills
            ' control i + 1. If the count is above 16, control 17 and later do not exist, and the
            ' exception is swallowed.
            For i = 0 To CntPop - 1
                Try
                    Dim strFldName As String = ""
                    Dim strFYUsed As String = ""
                    Dim strSourceYear As String = ""
                    Dim mFieldMaster As TELTANORSystem.Databases.GLDSYS.M_FIELD_MASTER

                    'retrive appropriate field names
                    mFieldMaster = New TELTANORSystem.Databases.GLDSYS.M_FIELD_MASTER

                    ' Searches the master records one by one for the first whose trimmed FieldId
                    ' matches. If none matches, all three texts stay blank.
                    For Each sTmp As TELTANORSystem.TELTANORNetBase.IMasterfileRetriever In dctMFieldMaster.Values

                        mFieldMaster = CType(sTmp, TELTANORSystem.Databases.GLDSYS.M_FIELD_MASTER)
                        If objDistrict.AcFieldId(i).Trim() = mFieldMaster.FieldId.Trim() Then
                            strFldName = mFieldMaster.FieldMnemonic & " - " & mFieldMaster.FieldName
                            ' An AcFyControl value of "1" marks the field as year-controlled and
                            ' fills in the user's year padded to two digits. Any other value
                            ' leaves the year empty.
                            If objDistrict.AcFyControl(i).ToString = "1" Then
                                strFYUsed = "Yes"
                                strSourceYear = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserYear.PadLeft(2, "0")
                            Else
                                strFYUsed = "No"
                                strSourceYear = ""
                            End If
                            Exit For
                        End If

                    Next

                    ' Written even when nothing matched, so older text in a row is replaced by
                    ' blanks.
                    CType(.grpFields.Controls("qtxtField" & Format(Val(CStr(i + 1)), "00")), TELTANORSystem.GUI.Controls.TELTANORTextBox).Text = strFldName
                    CType(.grpFields.Controls("qtxtCont" & Format(Val(CStr(i + 1)), "00")), TELTANORSystem.GUI.Controls.TELTANORTextBox).Text = strFYUsed
                    CType(.grpFields.Controls("qtxtYear" & Format(Val(CStr(i + 1)), "00")), TELTANORSystem.GUI.Controls.TELTANORTextBox).Text = strSourceYear

                Catch ex As Exception

                End Try
            Next
        End With

    End Sub

    '*********************************************************************************

    Private Sub qbtnUncheckAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qbtnUncheckAll.Click


        Dim i As Integer
        Dim CntPop As Integer

        With frmReport.FD0110

            If _BalSheetOnly = True Then       'Balance sheet only
                CntPop = GetBalSheetFieldCount()
            Else
                CntPop = objDistrict.AcNoFields
            End If

            For i = 1 To 16
                Try
                    ' Only rows up to the current count are changed, so hidden rows keep their
                    ' ticks.
                    If i <= CntPop Then
                        CType(.grpFields.Controls("chkIncl" & Format(Val(CStr(i)), "00")), CheckBox).Checked = False
                    End If
                Catch ex As Exception
                    'not exist
                End Try
            Next
        End With

    End Sub
    '*********************************************************************************

    Private Sub qbtnCheckAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qbtnCheckAll.Click


        Dim i As Integer
        Dim CntPop As Integer

        With frmReport.FD0110

            If _BalSheetOnly = True Then       'Balance sheet only
                CntPop = GetBalSheetFieldCount()
            Else
                CntPop = objDistrict.AcNoFields
            End If

            For i = 1 To 16
                Try
                    ' Same limit as Uncheck All: only rows up to the current count are ticked.
                    If i <= CntPop Then
                        CType(.grpFields.Controls("chkIncl" & Format(Val(CStr(i)), "00")), CheckBox).Checked = True
                    End If
                Catch ex As Exception
                    'not exist
                End Try
            Next
        End With

    End Sub
    '******************************************************************************
    Private Sub NumericKeyPressCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles qtxtYear16.KeyPress, qtxtYear15.KeyPress, qtxtYear14.KeyPress, qtxtYear13.KeyPress, qtxtYear12.KeyPress, qtxtYear02.KeyPress, qtxtYear11.KeyPress, qtxtYear10.KeyPress, qtxtYear09.KeyPress, qtxtYear08.KeyPress, qtxtYear07.KeyPress, qtxtYear06.KeyPress, qtxtYear05.KeyPress, qtxtYear04.KeyPress, qtxtYear03.KeyPress, qtxtYear01.KeyPress
        ' Accepts only the digits 0 to 9 (codes 48 to 57). Every other key, including control
        ' keys, is marked handled and never reaches the box.
        If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
            e.Handled = True
        End If
        ' Backspace (code 8) was rejected by the test above, so it is allowed again here to let
        ' the user delete digits.
        If Asc(e.KeyChar) = 8 Then
            e.Handled = False
        End If
    End Sub
    '*********************************************************************************
    Private Function GetRowData() As String

        Dim i As Integer
        Dim strRow As New System.Text.StringBuilder(2000)
        Dim CntPop As Integer

        If _BalSheetOnly = True Then       'Balance sheet only
            CntPop = GetBalSheetFieldCount()
        Else
            CntPop = objDistrict.AcNoFields
        End If

        With frmReport.FD0110
            For i = 1 To 16
                ' Unticked rows and rows past the count add nothing, so the two-digit position is
                ' the only thing that shows which row a year belongs to.
                If i <= CntPop Then
                    If CType(.grpFields.Controls("chkIncl" & Format(Val(CStr(i)), "00")), CheckBox).Checked Then


                        ' Each ticked row adds its two-digit position, e.g. "07", then its year
                        ' text as two characters. A blank year adds two spaces, so rows are always 4 characters.
                        strRow.Append(Format(Val(CStr(i)), "00"))                                                                                                    '1-2 Sequence number
                        Dim strYear As String = CType(.grpFields.Controls("qtxtYear" & Format(Val(CStr(i)), "00")), TELTANORSystem.GUI.Controls.TELTANORTextBox).Text
                        ' Trim means a year made only of spaces still counts as blank. A single
                        ' digit is zero-filled, for example "7" becomes "07".
                        strRow.Append(strYear.PadLeft(2, If(strYear.Trim() = "", " "c, "0"c)))                     '3-4 Field Year


                    End If

                End If
            Next
        End With

        ' 16 rows of 4 characters fill 64. Example: rows 1 and 3 ticked with years "24" and ""
        ' give "012403  ", which is then filled with "0" to 64.
        Return TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(strRow.ToString, 64, "0", True)

    End Function


End Class
