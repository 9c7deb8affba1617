Imports TELTANORSystem
Imports TELTANORSystem.Databases
Imports TELTANORSystem.TELTANORNetBase
Imports VB = Microsoft.VisualBasic

Public Class ucFARSBL


    Private Sub ucFARSBL_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        UcSorts1.BalSheetOnly = True
        UcSorts1.ShowRollups = True
        UcSorts1.ReportTitle = "FARSBL Sorts/Rollups Selection"
        UcSorts1.HasFundAsDef = True
        UcSorts1.SetVisibleFields()
        Dim objMFieldMaster As Databases.GLDSYS.M_FIELD_MASTER = dctMFieldMaster(objDistrict.AcFieldId(objDistrict.FundLoc - 1))
        _FundText = Trim(objMFieldMaster.FieldMnemonic) & " - " & Trim(objMFieldMaster.FieldNameShort)
        UcSorts1.qtxtSort01.Text = _FundText
        UcSorts1.PopRollups()
        qcboDistrict.Enabled = False
        qcboDistrict.Text = TELTANORClass.UserDiNo & " - " & TELTANORClass.UserDiName
        qdatFromDate.Value = APPDateCurFY.fy_date_beg
        qdatToDate.Value = APPDateCurFY.fy_date_end
        UcAccountSelection1.SetupAccounts()
        UcAccountSelection1.LoadRangeDropDowns()
        System.Windows.Forms.Application.DoEvents()
        GetControlFiles()
    End Sub

    Private delegate Sub UpdateAcctClassClipText(ByVal clipText As String)
    Private arrayDisName(1000) As String
    Private _DistrictSelection As Boolean
    Private _UserSec As String
    Private _FundText As String
    Private Function GetData() As String
        Dim strData As System.Text.StringBuilder
        Dim strdate As String
        strData = New System.Text.StringBuilder(2000)
        With strData
            .Append(GetFixedLengthString(frmReport.FARSBL.qtxtReptTitle.Text, 30, " "c, True))
            .Append(GetDistString())

            If isZeroDate(frmReport.FARSBL.qdatFromDate.DateOnScreen) Then
                .Append(Space(8))
            Else
                strdate = getCCYYMMDDStringFromDate(frmReport.FARSBL.qdatFromDate.Value, True)
                If strdate = "18991231" Then
                    .Append(Space(8))
                Else
                    .Append(strdate)
                End If
            End If

            If isZeroDate(frmReport.FARSBL.qdatToDate.DateOnScreen) Then
                .Append(Space(8))
            Else
                strdate = getCCYYMMDDStringFromDate(frmReport.FARSBL.qdatToDate.Value, True)
                If strdate = "18991231" Then
                    .Append(Space(8))
                Else
                    .Append(strdate)
                End If
            End If

            .Append(UcSorts1.GetSortData())
            If frmReport.FARSBL.qchkApplyChart.Checked = True Then
                .Append("Y")
            Else
                .Append("N")
            End If
            .Append(Space(1))
            .Append(Space(32))
            .Append(Space(32))
            .Append(Space(2))
            .Append(Space(1))
            .Append(Space(1))
            .Append(Space(1))
            .Append(Space(1))
            .Append(Space(1))
            .Append(GetFixedLengthString(frmReport.FARSBL.UcAccountSelection1.qacct01.ClipText, 40, " "c, True))
            .Append(GetFixedLengthString(frmReport.FARSBL.UcAccountSelection1.qacct02.ClipText, 40, " "c, True))
            .Append(GetFixedLengthString(frmReport.FARSBL.UcAccountSelection1.qacct03.ClipText, 40, " "c, True))
            .Append(GetFixedLengthString(frmReport.FARSBL.UcAccountSelection1.qacct04.ClipText, 40, " "c, True))
            .Append(GetFixedLengthString(frmReport.FARSBL.UcAccountSelection1.qacct05.ClipText, 40, " "c, True))
            .Append(GetFixedLengthString(frmReport.FARSBL.UcAccountSelection1.qacct06.ClipText, 40, " "c, True))
            .Append(GetFixedLengthString(frmReport.FARSBL.UcAccountSelection1.qacct07.ClipText, 40, " "c, True))
            .Append(GetFixedLengthString(frmReport.FARSBL.UcAccountSelection1.qacct08.ClipText, 40, " "c, True))
            .Append(GetFixedLengthString(frmReport.FARSBL.UcAccountSelection1.qacct09.ClipText, 40, " "c, True))
            .Append(GetFixedLengthString(frmReport.FARSBL.UcAccountSelection1.qacct10.ClipText, 40, " "c, True))

            .Append(GetFixedLengthString(GetFieldPosition(VB.Left(frmReport.FARSBL.UcAccountSelection1.cboFieldName1.Text, 2)), 2, "0", False))
            .Append(GetFixedLengthString(frmReport.FARSBL.UcAccountSelection1.txtRangeFrom01.Text, 8, " "c, True))
            .Append(GetFixedLengthString(frmReport.FARSBL.UcAccountSelection1.txtRangeTo01.Text, 8, " "c, True))
            .Append(GetFixedLengthString(GetFieldPosition(VB.Left(frmReport.FARSBL.UcAccountSelection1.cboFieldName2.Text, 2)), 2, "0", False))
            .Append(GetFixedLengthString(frmReport.FARSBL.UcAccountSelection1.txtRangeFrom02.Text, 8, " "c, True))
            .Append(GetFixedLengthString(frmReport.FARSBL.UcAccountSelection1.txtRangeTo02.Text, 8, " "c, True))
            .Append(GetFixedLengthString(GetFieldPosition(VB.Left(frmReport.FARSBL.UcAccountSelection1.cboFieldName3.Text, 2)), 2, "0", False))
            .Append(GetFixedLengthString(frmReport.FARSBL.UcAccountSelection1.txtRangeFrom03.Text, 8, " "c, True))
            .Append(GetFixedLengthString(frmReport.FARSBL.UcAccountSelection1.txtRangeTo03.Text, 8, " "c, True))
            .Append(GetFixedLengthString(GetFieldPosition(VB.Left(frmReport.FARSBL.UcAccountSelection1.cboFieldName4.Text, 2)), 2, "0", False))
            .Append(GetFixedLengthString(frmReport.FARSBL.UcAccountSelection1.txtRangeFrom04.Text, 8, " "c, True))
            .Append(GetFixedLengthString(frmReport.FARSBL.UcAccountSelection1.txtRangeTo04.Text, 8, " "c, True))
            .Append(GetFixedLengthString(GetFieldPosition(VB.Left(frmReport.FARSBL.UcAccountSelection1.cboFieldName5.Text, 2)), 2, "0", False))
            .Append(GetFixedLengthString(frmReport.FARSBL.UcAccountSelection1.txtRangeFrom05.Text, 8, " "c, True))
            .Append(GetFixedLengthString(frmReport.FARSBL.UcAccountSelection1.txtRangeTo05.Text, 8, " "c, True))
            .Append(GetFixedLengthString(GetFieldPosition(VB.Left(frmReport.FARSBL.UcAccountSelection1.cboFieldName6.Text, 2)), 2, "0", False))
            .Append(GetFixedLengthString(frmReport.FARSBL.UcAccountSelection1.txtRangeFrom06.Text, 8, " "c, True))
            .Append(GetFixedLengthString(frmReport.FARSBL.UcAccountSelection1.txtRangeTo06.Text, 8, " "c, True))
            .Append(GetFixedLengthString(GetFieldPosition(VB.Left(frmReport.FARSBL.UcAccountSelection1.cboFieldName7.Text, 2)), 2, "0", False))
            .Append(GetFixedLengthString(frmReport.FARSBL.UcAccountSelection1.txtRangeFrom07.Text, 8, " "c, True))
            .Append(GetFixedLengthString(frmReport.FARSBL.UcAccountSelection1.txtRangeTo07.Text, 8, " "c, True))
            .Append(GetFixedLengthString(GetFieldPosition(VB.Left(frmReport.FARSBL.UcAccountSelection1.cboFieldName8.Text, 2)), 2, "0", False))
            .Append(GetFixedLengthString(frmReport.FARSBL.UcAccountSelection1.txtRangeFrom08.Text, 8, " "c, True))
            .Append(GetFixedLengthString(frmReport.FARSBL.UcAccountSelection1.txtRangeTo08.Text, 8, " "c, True))
            .Append(GetFixedLengthString(GetFieldPosition(VB.Left(frmReport.FARSBL.UcAccountSelection1.cboFieldName9.Text, 2)), 2, "0", False))
            .Append(GetFixedLengthString(frmReport.FARSBL.UcAccountSelection1.txtRangeFrom09.Text, 8, " "c, True))
            .Append(GetFixedLengthString(frmReport.FARSBL.UcAccountSelection1.txtRangeTo09.Text, 8, " "c, True))
            .Append(GetFixedLengthString(GetFieldPosition(VB.Left(frmReport.FARSBL.UcAccountSelection1.cboFieldName10.Text, 2)), 2, "0", False))
            .Append(GetFixedLengthString(frmReport.FARSBL.UcAccountSelection1.txtRangeFrom10.Text, 8, " "c, True))
            .Append(GetFixedLengthString(frmReport.FARSBL.UcAccountSelection1.txtRangeTo10.Text, 8, " "c, True))
            .Append(GetFixedLengthString(GetFieldPosition(VB.Left(frmReport.FARSBL.UcAccountSelection1.cboFieldName11.Text, 2)), 2, "0", False))
            .Append(GetFixedLengthString(frmReport.FARSBL.UcAccountSelection1.txtRangeFrom11.Text, 8, " "c, True))
            .Append(GetFixedLengthString(frmReport.FARSBL.UcAccountSelection1.txtRangeTo11.Text, 8, " "c, True))
            .Append(GetFixedLengthString(GetFieldPosition(VB.Left(frmReport.FARSBL.UcAccountSelection1.cboFieldName12.Text, 2)), 2, "0", False))
            .Append(GetFixedLengthString(frmReport.FARSBL.UcAccountSelection1.txtRangeFrom12.Text, 8, " "c, True))
            .Append(GetFixedLengthString(frmReport.FARSBL.UcAccountSelection1.txtRangeTo12.Text, 8, " "c, True))
            .Append(Space(8))
            .Append(Space(8))
            .Append(Space(1))
            .Append(Space(1))
            Dim cntrl As String = Trim(qgrdControlFiles.GetCellValue(1, qgrdControlFiles.GetCurrentRow()).ToString)
            cntrl = GetFixedLengthString(cntrl, 30, " "c, True)

            .Append(cntrl)
            .Append(Space(1))
            .Append(UcSorts1.GetRollupData())
            .Append(Space(32))
            .Append(Space(32))
        End With

        GetData = strData.ToString
    End Function
    Private Function GetDistString() As String
        Dim strTemp As String = New String("N", 98)
        Dim intCount As Integer = CInt(VB.Left(qcboDistrict.Text, 2)) - 1
        Return strTemp.Insert(intCount, "Y")
    End Function

    Public Shared Sub Send(ByRef msgSend As String)
        '**********************************
        '* Server - Not Required          *
        '* Server - Control file name      *
        '* GLDSYS District Number (2 bytes)*
        '* Year                    (2 bytes)*
        '* Site Number             (4 bytes)*
        '* PP Flag                 (2 bytes)*
        '* Data length             (4 bytes)* !No need to pad with space
        '**********************************
        Const FILE_SERVER As String = "FAR350ST"           'Server File
        Const FILE_NAME1 As String = ".!PJSCH"            '1st Control File
        Const FILE_NAME2 As String = ".!PACT         "    '2nd Control File

        Dim strDistrict_No As String
        Dim strYear As String
        Dim strSite As String
        Dim strLogon As String
        Dim strData As String
        Dim strDatalength As String

        strDistrict_No = (TELTANORClass.UserDiNo).PadLeft(2, "0")
        strYear = (TELTANORClass.UserYear).PadLeft(2, "0")
        strSite = (TELTANORClass.UserSite).PadLeft(4, "0")

        strLogon = "USERNAME" & "PASSWORD" & "ACCOUNT1" & "PP"

        strData = frmReport.FARSBL.GetData()
        strDatalength = GetFixedLengthString(strData.Length, 4, "0", False)

        msgSend = FILE_SERVER & FILE_NAME1 & FILE_NAME2 & Space(8) & strDistrict_No & strSite & strYear & strLogon & strDatalength & strData
    End Sub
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
    Public Sub ClearField()
        qtxtReptTitle.Clear()
        qchkApplyChart.Checked = False

        UcSorts1.ClearFields()
        UcSorts1.qtxtSort01.Text = _FundText
        UcSorts1.PopRollups()


        UcAccountSelection1.ClearFields()


    End Sub

    Private Sub NumericKeyPressCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
            e.Handled = True
        End If
        If Asc(e.KeyChar) = 8 Then e.Handled = False
    End Sub

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
    End Sub

    Private Sub qtxtAmount_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If InStr(1, "0123456789.", e.KeyChar, vbBinaryCompare) <= 0 Then
            If Asc(e.KeyChar) <> 8 Then
                e.KeyChar = vbNullChar
            End If
        Else
            e.KeyChar = UCase(e.KeyChar)
        End If
    End Sub

    Private Sub GetControlFiles()
        Dim controlFiles() As ControlFile

        controlFiles = GlobalServerCalls.GetControlFiles("CTFARSBL.DATA")
        Try
            If controlFiles Is Nothing Then Exit Sub
            For Each ctlFile As ControlFile In controlFiles
                With qgrdControlFiles
                    .AddRow()

                    .SetCellValue(0, .RowCount - 1, ctlFile.Format)
                    .SetCellValue(1, .RowCount - 1, Trim(ctlFile.Template))
                    .SetCellValue(2, .RowCount - 1, Trim(ctlFile.Updated))
                End With
            Next
            qgrdControlFiles.AutoResizeColumns(DataGridViewAutoSizeColumnsMode.AllCells)

        Catch ex As Exception

        End Try
    End Sub


    Private Sub tabSelections_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tabSelections.SelectedIndexChanged
        If UcSorts1.DefaultsChanged Then tabSelections.TabPages(1).Text = "Sorts/Rollups*" Else tabSelections.TabPages(1).Text = "Sorts/Rollups"
        If UcAccountSelection1.DefaultsChanged Then tabSelections.TabPages(2).Text = "Accounts*" Else tabSelections.TabPages(2).Text = "Accounts"
    End Sub

#End Region
End Class
