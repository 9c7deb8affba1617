' Sets up and submits a general ledger report request screen. Load limits the date pickers to the
' current fiscal year, fills the drop-downs and applies the user's security string, which decides
' access, how districts are chosen and the default transaction filter. Send builds a message
' header and adds the fixed-width parameter record from GetData, which reads the screen's controls
' in a set order. ClearField resets every control and then runs HandleUserSec again so that the
' security rules still hold. Changing the district replaces the shared objDistrict and reloads the
' account selection.
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.Databases.GLDSYS

Public Class ucGLDSB45

    Private arrayDisName(1000) As String, _DistrictSelection As Boolean
    ''' <summary>
    ''' True only when the security string gives the multi-district mode. It makes GetData take the
    ''' district string from UcDistricts1 instead of the single combo box.
    ''' </summary>
    Private _MultiDist As Boolean = False

    ''' <summary>
    ''' Security string for this report. When no setting is found, or it is blank, it holds twelve
    ''' spaces.
    ''' </summary>
    Private _UserSec As String
    ''' <summary>
    ''' Last district text handled, so that a repeated change event with the same text does nothing.
    ''' </summary>
    Private strPrevDistrict As String

    Private _CurrentTextBox As Integer = 1
    Private _GotRules As Boolean = False
    Private _Rules As New SortedDictionary(Of String, String)

    Private Sub ucGLDSB45_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Both pickers start at the current fiscal year's limits and cannot go outside them.
        qdatFromDate.Value = APPDateCurFY.fy_date_beg
        qdatToDate.Value = APPDateCurFY.fy_date_end
        qdatFromDate.MinDate = APPDateCurFY.fy_date_beg
        qdatFromDate.MaxDate = APPDateCurFY.fy_date_end
        qdatToDate.MinDate = APPDateCurFY.fy_date_beg
        qdatToDate.MaxDate = APPDateCurFY.fy_date_end

        ' Accounts are set up before their range drop-downs are loaded.
        UcAccountSelection1.SetupAccounts()
        UcAccountSelection1.LoadRangeDropDowns()
        UcSortsRollups1.PageVisible = False
        LoadDropDowns()
        ' Lets pending UI messages run before the status text is cleared and the progress display
        ' is closed.
        System.Windows.Forms.Application.DoEvents()
        _frmMain.DisplayStatus("")
        TELTANORSystem.TELTANORNetBase.TELTANORGlobal.CloseProgress()

        ' Runs after the drop-downs are loaded because it may clear and refill the district combo
        ' box, and it may close the parent form.
        Me.HandleUserSec()
        Try
            Me.qdatFromDate.Focus()
        Catch ex As Exception
        End Try
    End Sub

    Private Function LoadDropDowns() As Boolean

        ' Binds to a copy, so changes made through the combo box do not reach the shared field
        ' table.
        Dim lFiles As DataTable = _dtM_Field_Master.Copy

        With Me.qcboRestricted
            .Clear()
            ' The blank first item (value "00") means no restriction and is the fallback at index
            ' 0.
            .AddItem("", "00")
            .DataSource = lFiles
            .ValueMember = "FieldMnemonic"
            .DisplayMember = "Description"


            ' Resource chooses the starting item. It moves back one position when ObjectLoc is
            ' below Resource. Any failure, such as an index out of range, keeps the blank item.
            Try
                .SelectedIndex = 0
                If objDistrict.Resource <> 0 Then
                    If objDistrict.ObjectLoc < objDistrict.Resource Then
                        .SelectedIndex = objDistrict.Resource - 1
                    Else
                        .SelectedIndex = objDistrict.Resource
                    End If
                End If
            Catch ex As Exception

            End Try



        End With
    End Function
    Private Sub HandleUserSec()
        Dim strTempNumber As String

        Dim boolDefaultAccess As Boolean = False
        ' If no setting exists for this report, the lookup throws and default access applies.
        Try
            Me._UserSec = _SecuritySettings("GLDSB45").ToString
        Catch ex As Exception
            Me._UserSec = "            "
            boolDefaultAccess = True
        End Try

        If Trim(Me._UserSec) = "" Then
            Me._UserSec = "            "
            boolDefaultAccess = True
        End If


        If boolDefaultAccess Then
            TalnoLio.frmReport.DisplayUserSec("GLDSB45 (Default):" & Me._UserSec)
        Else
            TalnoLio.frmReport.DisplayUserSec("GLDSB45:" & Me._UserSec)
        End If

        ' Character 1 "N" denies access and closes the host form.
        If Microsoft.VisualBasic.Left(Me._UserSec, 1).ToUpper = "N" Then
            MsgBox("You do not have access to run this report", MsgBoxStyle.Critical, "Financial Statement")
            Me.ParentForm.Close()
        End If


        ' Character 2 sets the district mode: "2" allows several districts, "1" allows one
        ' district picked from the list, and anything else fixes the login district.
        strTempNumber = (Mid(Me._UserSec, 2, 1))

        Select Case strTempNumber
            Case "2"
                Me._MultiDist = True
                qcboDistrict.Visible = False
                lblDist.Visible = False

                qcboDistrict.Clear()
                ' Only districts whose year matches the user's year are listed, shown as number
                ' and name. The login district is selected.
                For Each pair As KeyValuePair(Of String, TELTANORSystem.TELTANORNetBase.IMasterfileRetriever) In dctDistrict
                    Dim dstNo As String = DirectCast(pair.Value, DISTRICT).No
                    Dim dstName As String = DirectCast(pair.Value, DISTRICT).Name
                    Dim dstYear As String = DirectCast(pair.Value, DISTRICT).YrNo
                    Try
                        If dstYear = UserYear Then
                            qcboDistrict.AddItem(dstNo & " - " & dstName, dstNo)
                        End If
                    Catch ex As Exception

                    End Try
                Next
                qcboDistrict.SortItems()
                qcboDistrict.SelectedIndex = qcboDistrict.FindString(UserDiNo)
                ' In multi-district mode the single combo box is hidden and the Districts tab does
                ' the selecting.
                UcDistricts1.LoginOnlyVisible = True
            Case "1"
                qcboDistrict.Enabled = True
                Me._MultiDist = False
                ' The Districts tab is removed, so only the combo box can choose the district.
                tabSelections.Controls.Remove(tabSelections.TabPages("pageDistricts"))
                qcboDistrict.Clear()
                For Each pair As KeyValuePair(Of String, TELTANORSystem.TELTANORNetBase.IMasterfileRetriever) In dctDistrict
                    Dim dstNo As String = DirectCast(pair.Value, DISTRICT).No
                    Dim dstName As String = DirectCast(pair.Value, DISTRICT).Name
                    Dim dstYear As String = DirectCast(pair.Value, DISTRICT).YrNo
                    Try
                        If dstYear = UserYear Then
                            qcboDistrict.AddItem(dstNo & " - " & dstName, dstNo)
                        End If
                    Catch ex As Exception

                    End Try
                Next
                qcboDistrict.SortItems()
                qcboDistrict.SelectedIndex = qcboDistrict.FindString(UserDiNo)
            Case Else
                Me._MultiDist = False
                qcboDistrict.Enabled = False
                ' The district is shown as text only and cannot be edited, so GetDistString always
                ' uses the login district.
                qcboDistrict.Text = UserDiNo & " - " & UserDiName
                tabSelections.Controls.Remove(tabSelections.TabPages("pageDistricts"))
        End Select

        ' Character 4 sets the default transaction filter. With the twelve-space default it is "A
        ' - Approved Only".
        If Mid(Me._UserSec, 4, 1).ToUpper = "B" Then
            qcboInclTrans.Text = "B - Both Approved and Unapproved"
        ElseIf Mid(Me._UserSec, 4, 1).ToUpper = "U" Then
            qcboInclTrans.Text = "U - Unapproved Only"
        Else
            qcboInclTrans.Text = "A - Approved Only"
        End If
    End Sub
    ''' <summary>
    ''' Builds the request as a fixed-width record. The server reads it by position, so each field's
    ''' width and order must not change. It reads controls through the frmReport.GLDSB45 instance.
    ''' </summary>
    Private Function GetData() As String

        Dim strDate As String
        Dim objSB As New System.Text.StringBuilder(2000)

        With TalnoLio.frmReport.GLDSB45

            ' Report name, 30 characters wide.
            objSB.Append(CoreRoutines.GetFixedLengthString(CStr(.qtxtReportName.Text), 30, " ", True))

            If Me._MultiDist Then
                objSB.Append(.UcDistricts1.DistString)
            Else
                objSB.Append(GetDistString)
            End If

            ' A cleared date is sent as 8 spaces. Otherwise it is sent as an 8-character CCYYMMDD
            ' string.
            If isZeroDate(TalnoLio.frmReport.GLDSB45.qdatFromDate.DateOnScreen) Then
                objSB.Append(Space(8))
            Else
                strDate = getCCYYMMDDStringFromDate(TalnoLio.frmReport.GLDSB45.qdatFromDate.Value, True)
                If strDate = "18991231" Then
                    objSB.Append(Space(8))
                Else
                    objSB.Append(strDate)
                End If
            End If

            If isZeroDate(TalnoLio.frmReport.GLDSB45.qdatToDate.DateOnScreen) Then
                objSB.Append(Space(8))
            Else
                strDate = getCCYYMMDDStringFromDate(TalnoLio.frmReport.GLDSB45.qdatToDate.Value, True)
                If strDate = "18991231" Then
                    objSB.Append(Space(8))
                Else
                    objSB.Append(strDate)
                End If
            End If


            objSB.Append(Space(52))
            ' Restriction field value, padded to 2 characters.
            objSB.Append(.qcboRestricted.SelectedValue.ToString.PadRight(2, " "))
            objSB.Append("B AA")
            ' Only the code letter (A, U or B) of the filter text is sent.
            objSB.Append(Microsoft.VisualBasic.Left(.qcboInclTrans.Text, 1))

            objSB.Append(.UcAccountSelection1.GetAccountsString)
            objSB.Append(.UcAccountSelection1.GetFieldRangesString)
            ' Fixed values and padding that take up their positions in the record.
            objSB.Append("00000000        NNY")

            objSB.Append(Space(34))

            objSB.Append(IIf(.qchkBreak.Checked, "Y", "N"))
            objSB.Append(.UcSortsRollups1.GetFieldDataString)

            ' Columns 0, 3 and 5 are sent as field data, and columns 1, 4 and 6 as rollup data, in
            ' pairs.
            objSB.Append(.UcSortsRollups1.GetColumnFieldDataString(0))
            objSB.Append(.UcSortsRollups1.GetColumnRollupDataString(1))

            objSB.Append(.UcSortsRollups1.GetColumnFieldDataString(3))
            objSB.Append(.UcSortsRollups1.GetColumnRollupDataString(4))

            objSB.Append(.UcSortsRollups1.GetColumnFieldDataString(5))
            objSB.Append(.UcSortsRollups1.GetColumnRollupDataString(6))

            objSB.Append(.UcSortsRollups1.GetRangeDataString)

        End With

        Return objSB.ToString()

    End Function
    ''' <summary>
    ''' Puts together the full message: the program header (GLD410 for the 400 option, otherwise
    ''' GLD510) and a fixed suffix, 8 spaces, the district (2 characters), the site (4), the year
    ''' (2), the configured sign-on name, a 4-character data length and then the data.
    ''' </summary>
    Public Shared Sub Send(ByRef msgSend As String)
        'BUILDS MESSAGE TO SEND TO SERVER

        Dim strHead As String = ""

        With TalnoLio.frmReport.GLDSB45
            If .radGLD400.Checked = True Then
                strHead = "GLD410"
            Else
                strHead = "GLD510"
            End If
        End With
        strHead = strHead & "ST.!PJSCH.!PACT         "

        Dim strProgId As String = TELTANORClass.UserDiNo.PadLeft(2, "0")  'DI NO AND SITE NO
        Dim strSiteNo As String = TELTANORClass.UserSite.PadLeft(4, "0")  'DI NO AND SITE NO
        Dim strYear As String = TELTANORClass.UserYear.PadLeft(2, "0")
        Dim strProgIdName As String = QSSXDSProxy.SettingValue("COMMS", "SIGNON", "")
        Dim strData As String = ""
        Dim strMsgLen As String


        strData = TalnoLio.frmReport.GLDSB45.GetData


        ' The length counts only the data part, not the header. The result is 4 characters padded
        ' with "0".
        strMsgLen = TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(strData.Length, 4, "0", False)

        msgSend = strHead & Space(8) & strProgId & strSiteNo & strYear & strProgIdName & strMsgLen & strData


    End Sub
    Public Sub ClearField()

        With Me
            ' This default is overwritten when HandleUserSec sets the filter text from the
            ' security string at the end.
            qcboInclTrans.SelectedIndex = 1

            Try
                ' Clearing is attempted before the fiscal-year values are set again; failures are
                ' ignored.
                qdatFromDate.ClearDate()
            Catch ex As Exception

            End Try
            Try
                qdatToDate.ClearDate()
            Catch ex As Exception

            End Try

            qdatFromDate.Value = APPDateCurFY.fy_date_beg
            qdatToDate.Value = APPDateCurFY.fy_date_end
            qdatFromDate.MinDate = APPDateCurFY.fy_date_beg
            qdatFromDate.MaxDate = APPDateCurFY.fy_date_end
            qdatToDate.MinDate = APPDateCurFY.fy_date_beg
            qdatToDate.MaxDate = APPDateCurFY.fy_date_end

            Try
                qcboRestricted.SelectedIndex = 0
                If objDistrict.Resource <> 0 Then
                    If objDistrict.ObjectLoc < objDistrict.Resource Then
                        qcboRestricted.SelectedIndex = objDistrict.Resource - 1
                    Else
                        qcboRestricted.SelectedIndex = objDistrict.Resource
                    End If
                End If
            Catch ex As Exception

            End Try

            .qtxtReportName.Text = ""

            .qchkBreak.Checked = False
            .radGLD400.Checked = True
            .radGLD500.Checked = False

            .UcAccountSelection1.ClearFields()
            .UcSortsRollups1.ClearForm()
            .UcDistricts1.ClearForm()
            ' Runs again so the district and filter controls follow the security string after the
            ' reset.
            HandleUserSec()
        End With

    End Sub

    ''' <summary>
    ''' Returns the text before the first " - ". For "AB - Description" the result is "AB".
    ''' </summary>
    Private Function ReturnRuleID(ByVal RuleText As String) As String
        Return RuleText.Split(New String() {" - "}, StringSplitOptions.RemoveEmptyEntries)(0)
    End Function

    ''' <summary>
    ''' Starts with 98 "N" characters and inserts "Y" at the district's zero-based position. The
    ''' result is 99 characters long. For combo box text "03 - Name" the index is 2, which gives
    ''' "NNY" followed by 96 "N".
    ''' </summary>
    Private Function GetDistString() As String
        Dim strDist As String = New String(Convert.ToChar("N"), 98)
        Dim intDistIndex As Integer = CInt(Microsoft.VisualBasic.Left(qcboDistrict.Text, 2)) - 1
        Return strDist.Insert(intDistIndex, "Y")
    End Function

    ''' <summary>
    ''' Adds month and day as two digits each, then the year. Month 3 and day 7 add "03", "07" and
    ''' then the year digits.
    ''' </summary>
    Private Shared Sub GetDate(ByVal myDate As Date, ByRef dateStr As String)
        If myDate.Month.ToString.Length < 2 Then
            dateStr = dateStr & "0" & myDate.Month.ToString
        Else
            dateStr = dateStr & myDate.Month.ToString
        End If
        If myDate.Day.ToString.Length < 2 Then
            dateStr = dateStr & "0" & myDate.Day.ToString
        Else
            dateStr = dateStr & myDate.Day.ToString
        End If
        dateStr = dateStr & myDate.Year.ToString
    End Sub

    ''' <summary>
    ''' An asterisk on a tab title shows that its selections differ from the defaults.
    ''' </summary>
    Private Sub tabSelections_SelectedIndexChanged(sender As Object, e As EventArgs) Handles tabSelections.SelectedIndexChanged
        If UcAccountSelection1.DefaultsChanged Then
            tabSelections.TabPages("pageAccount").Text = "Accounts*"
        Else
            tabSelections.TabPages("pageAccount").Text = "Accounts"
        End If
        ' The Districts tab exists only in multi-district mode; in the other modes it has been
        ' removed.
        If (_MultiDist) Then
            If (UcDistricts1.DefaultsChanged) Then
                tabSelections.TabPages("pageDistricts").Text = "Districts*"
            Else
                tabSelections.TabPages("pageDistricts").Text = "Districts"
            End If
        End If
    End Sub

    Private Sub qcboDistrict_SelectedIndexChanged(sender As Object, e As EventArgs) Handles qcboDistrict.SelectedIndexChanged
        Dim strDistrict As String

        If strPrevDistrict <> qcboDistrict.Text Then
            strPrevDistrict = qcboDistrict.Text
            ' The key is the first two characters of the district text followed by the user's
            ' year. District "05" with year "24" gives "0524".
            strDistrict = Microsoft.VisualBasic.Left(qcboDistrict.Text, 2) + UserYear
            ' Replaces the shared current district, then rebuilds the account selection for it.
            objDistrict = dctDistrict(strDistrict)

            UcAccountSelection1.SetupAccounts()

        End If

    End Sub
End Class
