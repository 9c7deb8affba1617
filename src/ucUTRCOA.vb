Imports System.ComponentModel
Imports System.Text
Imports System.Threading
Imports TELTANORSystem.ConstantsAndStructures.TELTANORSharedConstants
Imports TELTANORSystem.TELTANORNetBase.CoreRoutines

''' <summary>
''' Report panel that builds the host request from the year and title. Where __IsQDBI is set, it
''' also converts a chart-of-accounts workbook and uploads it for the year.
''' </summary>
Public Class ucUTRCOA
    Inherits System.Windows.Forms.UserControl
    '*****************************************************************************************************
    'BACK END UPDATE FILE: TRNEXUPL - BACK END SECTION
    '
    '(b) ucreport user control has second tab for upload file.  A text box for pathname will be there
    '   for the user to input the name s/he wants to use for the file.  We gather that select by them
    '   or we open dialog box from windows which we can use where they get to choose the filename and 
    '   path to that file for translation and upload from the excel file they have opened in the user control.
    'Step (a)  We will use the file they chose (excel).
    'Step (à)  We translate the data underneath the excel header to a the #define TRNEXUPL file (flat file in NET) 
    'Step (c) On the side of the host, the ucreport will call the NetDriver.PAS executable which will
    '  get fy, path, filename, length from the NET GUI, then call instance.pas (dll like the NETDriver.pas) using
    '  FY, path, filename, length, then the dll will open the file pathfile to check if it is there's then connect
    '  to the database and update the database right after data replacement (since the TRNEXUPL.PUB is not really
    '  a file that should be on Hp3000).
    'Upon successful of the job, the user can then get a report (TRNEXREL) named Transparency Report that shows
    '  what has been uploaded to the database TRNEXDB (table TRNEXUPL).

    '(c) FRONT END UPDATE
    'We will read the file (excel) from C:\TELTANORMain\qwsingle directory, translate it to a flat file
    '  and put it in the same directory \QSLMain\qwsingle as TRNEXUPL.TXT. When ready and they are
    '  happy with upload, they will click upload button and we send message to WebConnect from network programming, 
    '  passing the file name, location.  On the side of the WebConnect, we will open the file and send the information
    '  to the host.
    <VBFixedString(4)> Private FieldType As String
    <VBFixedString(4)> Private FieldValue As String
    <VBFixedString(30)> Private FieldDesc As String
    <VBFixedString(4)> Private xrefValue As String
    <VBFixedString(60)> Private xrefDesc1 As String
    <VBFixedString(60)> Private xrefDesc2 As String
    <VBFixedString(60)> Private xrefDesc3 As String
    <VBFixedString(60)> Private xrefDesc4 As String
    <VBFixedString(60)> Private xrefDesc5 As String
    <VBFixedString(60)> Private xrefDesc6 As String
    <VBFixedString(60)> Private xrefDesc7 As String

    ''' <summary>
    ''' 462 is 4+4+30+4+7×60, the length of each record built by the conversion.
    ''' </summary>
    Private Const FILE_CREATE_SUCCESS_MSG As String = _
        "The file C:\Transparency Flat File\TrnExUpl.txt has been created.  " & _
        "Upload the file to the HP3000 as TRNEXUPL.PUB.  Use a record length of 462 bytes."

    ''' <summary>
    ''' Writes the FILEUSED line and the 462-byte records to the fixed text file named in
    ''' FILE_CREATE_SUCCESS_MSG, then shows that message.
    ''' </summary>
    Private Sub ConvertFile()
        Dim xlWorkBooks As Microsoft.Office.Interop.Excel.Workbooks = Nothing
        Dim xlWorkBook As Microsoft.Office.Interop.Excel.Workbook = Nothing
        Dim xlWorkSheet As Microsoft.Office.Interop.Excel.Range = Nothing
        Dim xVal As String = Nothing
        Dim xlSht, xRow, xlColumn As Integer
        'Input parameter from GUI
        Dim oInputFile As System.IO.TextWriter = New System.IO.StreamWriter("c:\Transparency Flat File\TrnExUpl.txt")
        'Open excel file
        Dim xlApp As Microsoft.Office.Interop.Excel.Application = New Microsoft.Office.Interop.Excel.Application()
        xlApp.DisplayAlerts = False
        xlWorkBooks = xlApp.Workbooks

        Try
            xlWorkBook = xlWorkBooks.Open(OpenFileDialog1.FileName.ToString)
        Catch ex As Exception
            MsgBox("Excel file open failed")
        End Try
        oInputFile.WriteLine("FILEUSED" & OpenFileDialog1.FileName.ToString)

        Dim xlWorkSheets As Microsoft.Office.Interop.Excel.Sheets = xlWorkBook.Sheets
        For xlSht = 2 To 7
            Dim xlWorksheetX As Microsoft.Office.Interop.Excel.Worksheet = xlWorkBook.Sheets(xlSht)
            xlWorkSheet = xlWorksheetX.UsedRange 'Get the the excel data Used range
            If xlWorksheetX.Name.ToString() = "Fund" Then FieldType = "FUND"
            If xlWorksheetX.Name.ToString() = "Location" Then FieldType = "LOCN"
            If xlWorksheetX.Name.ToString() = "Program" Then FieldType = "PROG"
            If xlWorksheetX.Name.ToString() = "Function" Then FieldType = "FUNC"
            If xlWorksheetX.Name.ToString() = "Object" Then FieldType = "OBJE"
            If xlWorksheetX.Name.ToString() = "Revenue Classification" Then FieldType = "OBJR"
            'Set all flat file requirement variables to nothing
            FieldValue = Nothing
            FieldDesc = Nothing
            xrefValue = Nothing
            xrefDesc1 = Nothing
            xrefDesc2 = Nothing
            xrefDesc3 = Nothing
            xrefDesc4 = Nothing
            xrefDesc5 = Nothing
            xrefDesc6 = Nothing
            xrefDesc7 = Nothing
            'start the row index at 6.  rowindex from excel for header is at index 5 which is row 6.  We want content to copy.
            For xRow = 6 To xlWorkSheet.Rows.Count 'Loop through the rows of data based on the last used range
                FieldValue = Nothing
                FieldDesc = Nothing
                xrefValue = Nothing
                'Loop through columns in the row value looking for data to place in flat file var based on column index
                For xlColumn = 3 To xlWorkSheet.Columns.Count  'this is an excel column not row.  column #s from user request
                    xVal = xlWorkSheet.Cells(xRow, xlColumn).value
                    If xVal <> Nothing Then
                        If xlColumn = 3 Then
                            Select Case FieldType
                                Case "FUND"
                                    Select Case xVal.Length  'make alphanumeric 4 if less.  or if not alphanumeric, then make sure is 4
                                        Case 1 'ALPHANUMERIC
                                            FieldValue = "0" & xVal.ToString & "  "
                                        Case Else
                                            FieldValue = LSet(xVal, 4)
                                    End Select
                                Case "LOCN"
                                    Select Case xVal.Length  'make alphanumeric 4 if less.  or if not alphanumeric, then make sure is 4
                                        Case 1
                                            FieldValue = "00" & xVal.ToString & " "
                                        Case 2
                                            FieldValue = "0" & xVal.ToString & " "
                                        Case Else
                                            FieldValue = LSet(xVal, 4)
                                    End Select
                                Case Else
                                    Select Case xVal.Length  'make alphanumeric 4 if less. no alphanumeric. 
                                        Case 1
                                            FieldValue = "000" & xVal.ToString
                                        Case 2
                                            FieldValue = "00" & xVal.ToString
                                        Case 3
                                            FieldValue = "0" & xVal.ToString
                                        Case Else
                                            FieldValue = LSet(xVal, 4)
                                    End Select
                            End Select
                        End If
                        If xlColumn = 4 Then
                            FieldDesc = LSet(xVal, 30)
                        End If
                        If xlColumn = 5 Then
                            Select Case FieldType
                                Case "FUND"
                                    Select Case xVal.Length  'no alphanumeric for xref
                                        Case 1
                                            xrefValue = "0" & xVal.ToString & "  "
                                        Case Else
                                            xrefValue = LSet(xVal, 4)
                                    End Select
                                Case "LOCN"
                                    Select Case xVal.Length  'no alphanumeric for xref
                                        Case 1
                                            xrefValue = "00" & xVal.ToString & " "
                                        Case 2
                                            xrefValue = "0" & xVal.ToString & " "
                                        Case Else
                                            xrefValue = LSet(xVal, 4)
                                    End Select
                                Case Else
                                    Select Case xVal.Length  'no alphanumeric for xref
                                        Case 1
                                            xrefValue = "000" & xVal.ToString
                                        Case 2
                                            xrefValue = "00" & xVal.ToString
                                        Case 3
                                            xrefValue = "0" & xVal.ToString
                                        Case Else
                                            xrefValue = LSet(xVal, 4)
                                    End Select
                            End Select
                        End If
                        If xlColumn = 6 Then
                            xrefDesc1 = LSet(xVal, 60)
                            xrefDesc2 = Nothing
                            xrefDesc3 = Nothing
                            xrefDesc4 = Nothing
                            xrefDesc5 = Nothing
                            xrefDesc6 = Nothing
                            xrefDesc7 = Nothing
                        End If
                        If xlColumn = 7 Then
                            xrefDesc2 = LSet(xVal, 60)
                            xrefDesc3 = Nothing
                            xrefDesc4 = Nothing
                            xrefDesc5 = Nothing
                            xrefDesc6 = Nothing
                            xrefDesc7 = Nothing
                        End If
                        If xlColumn = 8 Then
                            xrefDesc3 = LSet(xVal, 60)
                            xrefDesc4 = Nothing
                            xrefDesc5 = Nothing
                            xrefDesc6 = Nothing
                            xrefDesc7 = Nothing
                        End If
                        If xlColumn = 9 Then
                            xrefDesc4 = LSet(xVal, 60)
                            xrefDesc5 = Nothing
                            xrefDesc6 = Nothing
                            xrefDesc7 = Nothing
                        End If
                        If xlColumn = 10 Then
                            xrefDesc5 = LSet(xVal, 60)
                            xrefDesc6 = Nothing
                            xrefDesc7 = Nothing
                        End If
                        If xlColumn = 11 Then
                            xrefDesc6 = LSet(xVal, 60)
                            xrefDesc7 = Nothing
                        End If
                        If xlColumn = 12 Then
                            xrefDesc7 = LSet(xVal, 60)
                        End If
                    End If
                Next
                If FieldValue <> Nothing Then  'write record if we have value, even if other fields don't have values
                    If FieldDesc = Nothing Then FieldDesc = "                              "
                    If xrefValue = Nothing Then xrefValue = "    "
                    ' Same record layout as in ConvertFileX, one line per written row.
                    oInputFile.WriteLine(FieldType & FieldValue & FieldDesc & xrefValue & xrefDesc1 & xrefDesc2 & xrefDesc3 & xrefDesc4 & xrefDesc5 & xrefDesc6 & xrefDesc7)
                End If
            Next
        Next
        oInputFile.Flush()
        oInputFile.Close()
        oInputFile = Nothing
        xlWorkBook.Close()
        ShowFileCreationSuccess()
    End Sub

    ''' <summary>
    ''' Builds the same fixed-width lines as ConvertFile, but returns them in a list. This list is
    ''' what the upload sends.
    ''' </summary>
    Private Function ConvertFileX(fileName As String) As List(Of String)
        Dim xlWorkBooks As Microsoft.Office.Interop.Excel.Workbooks = Nothing
        Dim xlWorkBook As Microsoft.Office.Interop.Excel.Workbook = Nothing
        Dim xlWorkSheet As Microsoft.Office.Interop.Excel.Range = Nothing
        Dim xVal As String = Nothing
        Dim xlSht, xRow, xlColumn As Integer
        'Input parameter from GUI
        Dim records As New List(Of String)
        ' Any exception while reading ends the loops, and an empty list is returned.
        Try
            'Open excel file
            Dim xlApp As Microsoft.Office.Interop.Excel.Application = New Microsoft.Office.Interop.Excel.Application()
            ' Keeps Excel from raising prompts that would halt the open or close in an instance no
            ' one is looking at.
            xlApp.DisplayAlerts = False
            xlWorkBooks = xlApp.Workbooks
            Try
                xlWorkBook = xlWorkBooks.Open(fileName)
            Catch ex As Exception
                MsgBox("Excel file open failed")
            End Try
            ' The source path goes out as the first line, ahead of every data record.
            records.Add("FILEUSED" & fileName)
            Dim xlWorkSheets As Microsoft.Office.Interop.Excel.Sheets = xlWorkBook.Sheets
            ' Sheet 1 is the instruction sheet. Sheets 2 to 7 are read in order, and FieldType is
            ' set from the sheet name.
            For xlSht = 2 To 7
                'The first sheet should be the Instruction sheet.  we need to manipulate the worksheets for Fund, Program, Fuction, Location, Object, Revenue Classification or 2-7
                Dim xlWorksheetX As Microsoft.Office.Interop.Excel.Worksheet = xlWorkBook.Sheets(xlSht)
                xlWorkSheet = xlWorksheetX.UsedRange 'Get the the excel data Used range
                If xlWorksheetX.Name.ToString() = "Fund" Then FieldType = "FUND"
                If xlWorksheetX.Name.ToString() = "Location" Then FieldType = "LOCN"
                If xlWorksheetX.Name.ToString() = "Program" Then FieldType = "PROG"
                If xlWorksheetX.Name.ToString() = "Function" Then FieldType = "FUNC"
                If xlWorksheetX.Name.ToString() = "Object" Then FieldType = "OBJE"
                If xlWorksheetX.Name.ToString() = "Revenue Classification" Then FieldType = "OBJR"

                FieldValue = Nothing
                FieldDesc = Nothing
                xrefValue = Nothing

                xrefDesc1 = Nothing
                xrefDesc2 = Nothing
                xrefDesc3 = Nothing
                xrefDesc4 = Nothing
                xrefDesc5 = Nothing
                xrefDesc6 = Nothing
                xrefDesc7 = Nothing
                'start the row index at 6.  rowindex from excel for header is at index 5 which is row 6.  We want content to copy.
                For xRow = 6 To xlWorkSheet.Rows.Count 'Loop through the rows of data based on the last used range
                    ' Only the value, description and cross-reference value are reset for each
                    ' row.
                    FieldValue = Nothing
                    FieldDesc = Nothing
                    xrefValue = Nothing

                    ' Column 3 holds the value, 4 the description, 5 the cross-reference value and
                    ' 6 to 12 the descriptions. Columns past 12 are read but not used.
                    For xlColumn = 3 To xlWorkSheet.Columns.Count 'this is an excel column not row.  column #s from user request
                        xVal = xlWorkSheet.Cells(xRow, xlColumn).value
                        ' Comparing a String to Nothing treats Nothing as "", so empty and missing
                        ' cells are both skipped.
                        If xVal <> Nothing Then
                            If xlColumn = 3 Then
                                Select Case FieldType
                                    Case "FUND"
                                        ' A one-character fund gets a leading zero and two
                                        ' trailing spaces, so "7" becomes "07  ". Anything longer
                                        ' goes through LSet to exactly 4, so "12" becomes "12  "
                                        ' and "123456" becomes "1234".
                                        Select Case xVal.Length  'make 4 if less.  or if not 4, then cut field value to first 4
                                            Case 1
                                                FieldValue = "0" & xVal.ToString & "  "
                                            Case Else
                                                FieldValue = LSet(xVal, 4)
                                        End Select
                                    Case "LOCN"
                                        ' Locations are zero-filled to three characters plus one
                                        ' space, so "5" gives "005 " and "42" gives "042 ". Three
                                        ' or more characters go through LSet to 4.
                                        Select Case xVal.Length  'make 4 if less.  or if not 4, then cut field value to first 4
                                            Case 1
                                                FieldValue = "00" & xVal.ToString & " "
                                            Case 2
                                                FieldValue = "0" & xVal.ToString & " "
                                            Case Else
                                                FieldValue = LSet(xVal, 4)
                                        End Select
                                    Case Else
                                        ' Other types are zero-filled on the left to 4, so "7"
                                        ' gives "0007" and "123" gives "0123". Five or more
                                        ' characters are cut to the first 4.
                                        Select Case xVal.Length  'make4 if less
                                            Case 1
                                                FieldValue = "000" & xVal.ToString
                                            Case 2
                                                FieldValue = "00" & xVal.ToString
                                            Case 3
                                                FieldValue = "0" & xVal.ToString
                                            Case Else
                                                FieldValue = LSet(xVal, 4)
                                        End Select
                                End Select
                            End If
                            If xlColumn = 4 Then
                                FieldDesc = LSet(xVal, 30)
                            End If
                            ' The cross-reference value in column 5 follows the same padding rules
                            ' per type as the field value in column 3.
                            If xlColumn = 5 Then
                                Select Case FieldType
                                    Case "FUND"
                                        Select Case xVal.Length  'make 4 if less.  or if not 4, then cut field value to first 4
                                            Case 1
                                                xrefValue = "0" & xVal.ToString & "  "
                                            Case Else
                                                xrefValue = LSet(xVal, 4)
                                        End Select
                                    Case "LOCN"
                                        Select Case xVal.Length  'make 4 if less.  or if not 4, then cut field value to first 4
                                            Case 1
                                                xrefValue = "00" & xVal.ToString & " "
                                            Case 2
                                                xrefValue = "0" & xVal.ToString & " "
                                            Case Else
                                                xrefValue = LSet(xVal, 4)
                                        End Select
                                    Case Else
                                        Select Case xVal.Length  'make4 if less
                                            Case 1
                                                xrefValue = "000" & xVal.ToString
                                            Case 2
                                                xrefValue = "00" & xVal.ToString
                                            Case 3
                                                xrefValue = "0" & xVal.ToString
                                            Case Else
                                                xrefValue = LSet(xVal, 4)
                                        End Select
                                End Select
                            End If
                            ' Filling a description column clears every description to its right.
                            ' The seven descriptions are not reset per row; they are cleared only
                            ' here and once per sheet.
                            If xlColumn = 6 Then
                                xrefDesc1 = LSet(xVal, 60)
                                xrefDesc2 = Nothing
                                xrefDesc3 = Nothing
                                xrefDesc4 = Nothing
                                xrefDesc5 = Nothing
                                xrefDesc6 = Nothing
                                xrefDesc7 = Nothing
                            End If
                            If xlColumn = 7 Then
                                xrefDesc2 = LSet(xVal, 60)
                                xrefDesc3 = Nothing
                                xrefDesc4 = Nothing
                                xrefDesc5 = Nothing
                                xrefDesc6 = Nothing
                                xrefDesc7 = Nothing
                            End If
                            If xlColumn = 8 Then
                                xrefDesc3 = LSet(xVal, 60)
                                xrefDesc4 = Nothing
                                xrefDesc5 = Nothing
                                xrefDesc6 = Nothing
                                xrefDesc7 = Nothing
                            End If
                            If xlColumn = 9 Then
                                xrefDesc4 = LSet(xVal, 60)
                                xrefDesc5 = Nothing
                                xrefDesc6 = Nothing
                                xrefDesc7 = Nothing
                            End If
                            If xlColumn = 10 Then
                                xrefDesc5 = LSet(xVal, 60)
                                xrefDesc6 = Nothing
                                xrefDesc7 = Nothing
                            End If
                            If xlColumn = 11 Then
                                xrefDesc6 = LSet(xVal, 60)
                                xrefDesc7 = Nothing
                            End If
                            If xlColumn = 12 Then
                                xrefDesc7 = LSet(xVal, 60)
                            End If
                        End If
                    Next
                    ' A row is written only when column 3 gave a value. A blank description or
                    ' cross-reference value is filled with 30 or 4 spaces to keep the layout.
                    If FieldValue <> Nothing Then  'write record if we have value for field (looking at field value because all fields other than field value may not have values
                        If FieldDesc = Nothing Then FieldDesc = "                              "
                        If xrefValue = Nothing Then xrefValue = "    "
                        ' Each record is FieldType, FieldValue, FieldDesc, xrefValue and the seven
                        ' descriptions, in that order. The widths are 4+4+30+4+7×60 = 462, the
                        ' record length named in FILE_CREATE_SUCCESS_MSG. VBFixedString does not
                        ' pad on assignment, so each width comes only from LSet or the padded
                        ' literals above.
                        records.Add(FieldType & FieldValue & FieldDesc & xrefValue & xrefDesc1 & xrefDesc2 & xrefDesc3 & xrefDesc4 & xrefDesc5 & xrefDesc6 & xrefDesc7)
                    End If
                Next
            Next
        Catch ex As Exception
            records.Clear()
        End Try

        ' Close sits in its own Try so that a workbook that never opened does not throw here.
        Try
            xlWorkBook.Close()
        Catch ex As Exception

        End Try
        Return records

    End Function

    Private Sub ShowFileCreationSuccess()
        MsgBox(FILE_CREATE_SUCCESS_MSG, vbOKOnly, "File Created")
    End Sub

    Private Sub ucUTRCOA_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' On Error Resume Next lets each later step run even if an earlier one fails.
        On Error Resume Next
        ' With LogonOnly access the year stays the logon year and cannot be edited.
        qtxtBxYr.Editable = UTRCOAUserSec.FiscalYearAccess <> UTRCOAUserSec.FYAccessOptions.LogonOnly
        qtxtBxYr.Text = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserYear
        qtxtReportTitle.Focus()
        RefreshTransparencyFileInformation(TELTANORSystem.TELTANORNetBase.TELTANORClass.UserYear)
    End Sub
    Private Sub RefreshTransparencyFileInformation(fy As String)

        ' File information is looked up only when __IsQDBI is set; otherwise the label keeps its
        ' text.
        If __IsQDBI = False Then Return

        If String.IsNullOrWhiteSpace(fy) Then
            ClearTransparencyFileInformation()
            Return
        End If

        Dim request As New GlobalServerCalls.FileUploadOrInfoRequest
        request.FY = fy
        request.FileData = String.Empty
        request.NoOfRecordsSent = 0
        ' Same request type as the upload, but with no data, zero records and mode N. The upload
        ' uses mode Y.
        request.UpdateMode = GlobalServerCalls.FileUpdateMode.N

        Dim fileInfo As GlobalServerCalls.FileInfoRequestResult = GlobalServerCalls.GetUTRCOAFileInfo(request)

        ' A missing result and a result without FileInfoFound both show "No file on record".
        If fileInfo IsNot Nothing Then

            If fileInfo.FileInfoFound Then
                lblFileInfo.Text = "File Last Updated: " & fileInfo.LastUpdateInfo
            Else
                ClearTransparencyFileInformation()
            End If

        Else
            ClearTransparencyFileInformation()
        End If

    End Sub
    Private Sub ClearTransparencyFileInformation()
        lblFileInfo.Text = "File Last Updated: No file on record"
    End Sub
    'Requires: Nothing
    'Effects:  Sets to nothing all attributes in the user interface that represent the
    '          report title and fiscal year.
    'Modifies: TELTANORUser.UserYear (attribute)
    '         TELTANORUser.UserSite (attribute)
    Public Sub ClearField()
        On Error Resume Next
        With Me
            .qtxtReportTitle.Clear()
            ' The year is cleared only when editable, and is then set back to the logon year in
            ' either case.
            If .qtxtBxYr.Editable Then .qtxtBxYr.Clear()

            .qtxtBxYr.Text = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserYear

            .qtxtReportTitle.Focus()
        End With
    End Sub


    '----------------------------------------------------------------------------------------
    ' Name: GetData
    'Requires: DI module verified YR and Site supplied and valid
    'Effects:  Uses information from all UI objects to generate the parameters string
    '          to be passed to the host. (new string format)
    Private Function GetData() As String
        ' 4000 is only the starting capacity.
        Dim uRptString As New StringBuilder(4000)
        With frmReport.UTRCOA
            uRptString.Append(getFullYear(qtxtBxYr.Text))
            ' The title is fixed at 30 characters, the same limit as the text box's MaxLength.
            uRptString.Append(GetFixedLengthString(.qtxtReportTitle.Text, 30, " "c, True))
        End With
        Return uRptString.ToString()
    End Function

    '----------------------------------------------------
    ' NAME --- Send
    '
    '  FUNCTION:  SEND the message to the host to request for report
    '
    ' PARAMETERS:  Msgsend   String
    '
    '------------------------------------------------------
    Public Shared Sub Send(ByRef msgSend As String)
        ' PadLeft only widens, so "7" becomes "07" and a longer value passes unchanged.
        Dim uAccountID As String = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserDiNo.PadLeft(2, "0"c)
        Dim uFyString As String = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserYear.PadLeft(2, "0"c)
        ' Site is zero-filled to at least 4, so "12" gives "0012".
        Dim uSiteString As String = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserSite.PadLeft(4, "0"c)

        Dim uRCodeString As String = "utrcoast.!pjsch.!pact         "
        Dim uPassword As String = QSSXDSProxy.SettingValue("COMMS", "SIGNON", "")
        ' A Shared method has no Me, so the content is taken from the panel at frmReport.UTRCOA.
        Dim uContentString As String = frmReport.UTRCOA.GetData

        ' The length counts the content only, not the header fields ahead of it.
        Dim uLengthString As String = GetFixedLengthString(uContentString.Length, 4, "0"c, False)

        ' Message layout: routine code, 8 spaces, account ID, site, year, the 26-character
        ' uPassword field, the content length in 4 characters, then the content from GetData.
        msgSend = uRCodeString & Space(8) & uAccountID & uSiteString & uFyString & uPassword & uLengthString & uContentString
    End Sub

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        ClearField()
        On Error Resume Next
        ' The upload controls show only when __IsQDBI is set, the same switch that gates the
        ' file-info lookup.
        Label1.Visible = __IsQDBI
        lblFileInfo.Visible = __IsQDBI
        btnUpload.Visible = __IsQDBI

    End Sub
    Dim token As CancellationToken = (New CancellationTokenSource).Token
    Private uploadFY As String

    Private Sub btnUpload_Click(sender As Object, e As EventArgs) Handles btnUpload.Click
        On Error Resume Next
        Dim fy As String = qtxtBxYr.Text
        If String.IsNullOrEmpty(fy) Then
            frmReport.DisplayMsg("Please specify a FY")
            qtxtBxYr.Focus()
            Exit Sub
        End If
        Dim fyError As String = String.Empty
        ' The year is checked before the file dialog opens. The work itself starts from the FileOk
        ' handler.
        If UTRCOAUserSec.ValidateFY(fy, fyError) = False Then
            frmReport.DisplayMsg(fyError)
            qtxtBxYr.Focus()
            Exit Sub
        End If

        uploadFY = fy
        OpenFileDialog1.Title = "Select a file"
        OpenFileDialog1.ShowDialog()
        Dim fileName As String = OpenFileDialog1.FileName

    End Sub

    Private Sub OpenFileDialog1_FileOk(sender As Object, e As CancelEventArgs) Handles OpenFileDialog1.FileOk
        Dim fileName As String = OpenFileDialog1.FileName.ToString
        ' Nothing is converted unless the user answers Yes.
        Dim dlgresult = MessageBox.Show("Are you sure you want to convert and upload the file: " & fileName & "?",
                                      "Confirm upload",
                                      MessageBoxButtons.YesNo)

        If dlgresult = DialogResult.Yes Then
            ' FromCurrentSynchronizationContext must be called on the UI thread. FileOk runs
            ' there, so the scheduler captured here lets background tasks post messages back to
            ' the form.
            Dim context As TaskScheduler = TaskScheduler.FromCurrentSynchronizationContext()

            ' Conversion and upload run off the UI thread so the form stays responsive. The file
            ' name is read before the task starts, so the task never touches the dialog.
            Task.Factory.StartNew(Sub()
                                      HandleFileUpload(fileName, context)
                                  End Sub)
        End If

    End Sub

    Private Sub HandleFileUpload(fileName As String, context As TaskScheduler)
        ' Task.Factory has no token of its own, so ct never cancels. It is passed only to reach
        ' the overload that takes the UI scheduler.
        Dim ct = Task.Factory.CancellationToken

        'Show progress message
        Task.Factory.StartNew(Sub()
                                  frmReport.DisplayMsg("Processing file...")
                              End Sub, ct, TaskCreationOptions.None, context)

        'Enable Progress indicator
        Task.Factory.StartNew(Sub()
                                  ' This task runs on the thread pool, and controls may only be
                                  ' changed on the UI thread, so every change goes through Invoke.
                                  btnUpload.Invoke(Sub()
                                                       btnUpload.Enabled = False
                                                       btnUpload.Text = "Processing..."
                                                   End Sub)
                                  lblFileInfo.Invoke(Sub()
                                                         lblFileInfo.ForeColor = Color.Red
                                                         lblFileInfo.Text = "Processing. (This might take a bit depending on file size)"
                                                     End Sub)
                              End Sub)

        'Start the task for the actual file conversion
        Dim fileConversionTask = Task(Of List(Of String)).Factory.StartNew(Function()
                                                                               Return ConvertFileX(fileName)
                                                                           End Function)

        'Wait for the task to return and store the result
        Dim fileContents = fileConversionTask.Result

        ' This status update runs as its own task and is waited on before the upload below
        ' starts.
        Dim statusTask = Task.Factory.StartNew(Sub()
                                  If fileContents Is Nothing OrElse fileContents.Count <= 0 Then
                                      'Reset button state
                                      btnUpload.Invoke(Sub()
                                                           btnUpload.Enabled = True
                                                           btnUpload.Text = "Upload"
                                                       End Sub)
                                      lblFileInfo.Invoke(Sub()
                                                             lblFileInfo.ForeColor = Color.Black
                                                             lblFileInfo.Text = "Error processing file. Please verify format."
                                                         End Sub)
                                      Task.Factory.StartNew(Sub()
                                                                frmReport.DisplayMsg("Error processing file. Please verify format.")
                                                            End Sub, ct, TaskCreationOptions.None, context)
                                  Else
                                      btnUpload.Invoke(Sub()
                                                           btnUpload.Text = "Uploading..."
                                                       End Sub)
                                      lblFileInfo.Invoke(Sub()
                                                             lblFileInfo.Text = "Processing complete. Uploading file..."
                                                         End Sub)
                                      Task.Factory.StartNew(Sub()
                                                                frmReport.DisplayMsg("Processing complete. Uploading file...")
                                                            End Sub, ct, TaskCreationOptions.None, context)
                                  End If
                              End Sub)
        statusTask.Wait()
        If fileContents Is Nothing OrElse fileContents.Count <= 0 Then Exit Sub

        'Start task for uploading file
        Dim fileUPloadResultTask = Task(Of GlobalServerCalls.FileInfoRequestResult).Factory.StartNew(Function() GlobalServerCalls.UploadUTRCOAFile(New GlobalServerCalls.FileUploadOrInfoRequest With {.FY = uploadFY, .FileData = String.Empty, .NoOfRecordsSent = 0, .UpdateMode = GlobalServerCalls.FileUpdateMode.Y}, fileContents.ToArray))

        'Wait for task to complete and retrieve result
        Dim fileUploadResult = fileUPloadResultTask.Result

        'Reset button state
        btnUpload.Invoke(Sub()
                             ' The button is enabled again whatever the upload result.
                             btnUpload.Enabled = True
                             btnUpload.Text = "Upload"
                         End Sub)
        lblFileInfo.Invoke(Sub()
                               lblFileInfo.ForeColor = Color.Black
                           End Sub)

        ' Success needs a result with FileInfoFound set. The label then shows the last-update info
        ' returned by the upload.
        If fileUploadResult IsNot Nothing AndAlso
               fileUploadResult.FileInfoFound = True Then
            lblFileInfo.Invoke(Sub()
                                   lblFileInfo.ForeColor = Color.Black
                                   lblFileInfo.Text = "File Last Updated: " & fileUploadResult.LastUpdateInfo
                               End Sub)

            Task.Factory.StartNew(Sub()
                                      'update Progress indicator         
                                      frmReport.DisplayMsg("File uploaded successfully - " & fileUploadResult.LastUpdateInfo)
                                  End Sub, ct, TaskCreationOptions.None, context)
        Else
            lblFileInfo.Invoke(Sub()
                                   lblFileInfo.Text = "Error uploading file"
                               End Sub)
            Task.Factory.StartNew(Sub()
                                      'update Progress indicator         
                                      frmReport.DisplayMsg("Error uploading file")
                                  End Sub, ct, TaskCreationOptions.None, context)
        End If

    End Sub

    Private Sub qtxtBxYr_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles qtxtBxYr.Validating
        ' No validation runs while the form closes, so closing is not held up by the year check.
        If Me.qtxtBxYr.Editable AndAlso Not frmReport._FormIsClosing Then
            ValidateFY()
        End If
    End Sub

    Public Sub ValidateFY()
        On Error Resume Next
        Dim year As String = Trim(Me.qtxtBxYr.Text)
        ' A blank or non-numeric year empties the box. A numeric one is replaced by the result of
        ' getFullYear.
        If Not String.IsNullOrWhiteSpace(year) AndAlso IsNumeric(year) Then
            Me.qtxtBxYr.Text = getFullYear(year)
        Else
            Me.qtxtBxYr.Clear()
        End If
    End Sub

    Private Sub qtxtBxYr_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qtxtBxYr.Validated
        If Not frmReport._FormIsClosing Then
            ' Reloads the last-update info each time the year passes validation.
            If __IsQDBI Then
                RefreshTransparencyFileInformation(qtxtBxYr.Text)
            End If
        End If
    End Sub

End Class
