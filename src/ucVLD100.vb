' Holds a pay date and up to twenty rows of month, year, start and end text boxes, and turns them
' into one request string for sending. ClearField runs on load and empties the date and every row
' present. GetData reads the date and then each existing row in order from the frmReport.VLD100
' instance. The shared Send prefixes that data with a header, user fields, the sign-on setting and
' a four-character length, and hands the result back through its ByRef argument.
Partial Public Class ucVLD100
    Inherits System.Windows.Forms.UserControl

    Private Sub ucVLD100_Load(ByVal sender As Object, _
    ByVal e As System.EventArgs) Handles MyBase.Load

        'Clear fields when control is loaded on screen.
        ClearField()

    End Sub

    'Clear all fields on this control except command buttons 
    Public Sub ClearField()

        '********************************************************************
        qdatPayDate.ClearDate()

        ' Rows are numbered 1 to 20, and a row is skipped unless its month box exists. A row that
        ' has a month box must also have its Yr, Start and End boxes, or setting Text on the
        ' missing box fails.
        For i As Integer = 1 To 20
            Dim fieldName As String = "qtbMonth" & i.ToString
            If Me.Controls.ContainsKey(fieldName) Then
                Dim qtbMonth As TELTANORSystem.GUI.Controls.TELTANORTextBox = _
                DirectCast(Me.Controls.Item(fieldName), TELTANORSystem.GUI.Controls.TELTANORTextBox)
                qtbMonth.Text = ""
                fieldName = "qtbYr" & i.ToString
                Dim qtbYr As TELTANORSystem.GUI.Controls.TELTANORTextBox = _
                DirectCast(Me.Controls.Item(fieldName), TELTANORSystem.GUI.Controls.TELTANORTextBox)
                qtbYr.Text = ""
                fieldName = "qtbStart" & i.ToString
                Dim qtbStart As TELTANORSystem.GUI.Controls.TELTANORTextBox = _
                DirectCast(Me.Controls.Item(fieldName), TELTANORSystem.GUI.Controls.TELTANORTextBox)
                qtbStart.Text = ""
                fieldName = "qtbEnd" & i.ToString
                Dim qtbEnd As TELTANORSystem.GUI.Controls.TELTANORTextBox = _
                DirectCast(Me.Controls.Item(fieldName), TELTANORSystem.GUI.Controls.TELTANORTextBox)
                qtbEnd.Text = ""
            End If
        Next


    End Sub

    'Get all fields value from screen.
    Private Function GetData() As String

        Dim dataString As New System.Text.StringBuilder(2000)

        ' Values are read from the frmReport.VLD100 instance rather than Me, so they come from the
        ' control shown on the report form whichever instance runs this.
        With frmReport.VLD100
            ' The pay date comes first, ahead of all row data.
            dataString.Append(getMMDDYYStringFromDate(.qdatPayDate.DateOnScreen))

            ' Each existing row appends four fields in the order month, year, start, end, each
            ' left-padded with zeros to two characters: month "3" becomes "03" and an empty box
            ' becomes "00". PadLeft never trims, so text longer than two characters widens the
            ' record. Absent rows add nothing, so the data length depends on how many rows the
            ' control has.
            For i As Integer = 1 To 20
                Dim fieldName As String = "qtbMonth" & i.ToString
                If .Controls.ContainsKey(fieldName) Then
                    '*****************************************************************************
                    Dim qtbMonth As TELTANORSystem.GUI.Controls.TELTANORTextBox = _
                                                              DirectCast(.Controls.Item(fieldName),  _
                                                              TELTANORSystem.GUI.Controls.TELTANORTextBox)
                    '*****************************************************************************
                    dataString.Append(qtbMonth.Text.PadLeft(2, "0"c))

                    '*****************************************************************************
                    fieldName = "qtbYr" & i.ToString
                    Dim qtbYr As TELTANORSystem.GUI.Controls.TELTANORTextBox = _
                                                              DirectCast(.Controls.Item(fieldName),  _
                                                              TELTANORSystem.GUI.Controls.TELTANORTextBox)
                    '*****************************************************************************
                    dataString.Append(qtbYr.Text.PadLeft(2, "0"c))

                    '*****************************************************************************
                    fieldName = "qtbStart" & i.ToString
                    Dim qtbStart As TELTANORSystem.GUI.Controls.TELTANORTextBox = _
                                                                  DirectCast(.Controls.Item(fieldName),  _
                                                                  TELTANORSystem.GUI.Controls.TELTANORTextBox)
                    '*****************************************************************************
                    dataString.Append(qtbStart.Text.PadLeft(2, "0"c))

                    '*****************************************************************************
                    fieldName = "qtbEnd" & i.ToString
                    Dim qtbEnd As TELTANORSystem.GUI.Controls.TELTANORTextBox = _
                                                                  DirectCast(.Controls.Item(fieldName),  _
                                                                  TELTANORSystem.GUI.Controls.TELTANORTextBox)
                    '*****************************************************************************
                    dataString.Append(qtbEnd.Text.PadLeft(2, "0"c))
                End If
            Next

        End With


        Return dataString.ToString
    End Function

    Public Shared Sub Send(ByRef msgSend As String)

        Dim tmpStr As String
        'tree selection NM.!PX99.!PACT(cc)
        Dim teltanorHeader As String = frmReport.selTree.ToUpper & _
        "ST.!PJSCH.!PACT         "

        ' UserDiNo, site and year are padded to 2, 4 and 2 characters with leading zeros; longer
        ' values are not cut.
        Dim diNo As String = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserDiNo.PadLeft(2, "0"c)
        Dim site As String = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserSite.PadLeft(4, "0"c)
        Dim calYear As String = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserYear.PadLeft(2, "0"c)
        ' The sign-on value comes from the COMMS SIGNON setting and is inserted as is, without
        ' padding.
        Dim s8 As String = QSSXDSProxy.SettingValue("COMMS", "SIGNON", "")

        'data must be kept before get fixed length string
        Dim tmpData As String = frmReport.VLD100.GetData
        ' The length counts only the GetData result, not the header or user fields, and is
        ' rendered as four characters with zero fill. For example, 46 characters of data gives a
        ' four-character count of 46.
        Dim fieldLength As String = TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(tmpData.Length, 4, "0"c, False)

        ' Fields are joined in this fixed order: header, eight spaces, UserDiNo, site, year,
        ' sign-on, length, data.
        tmpStr = teltanorHeader & _
        Space(8) & _
        diNo & _
        site & _
        calYear & _
        s8 & _
        fieldLength & _
        tmpData
        ' The message is returned only through the ByRef argument, replacing whatever the caller
        ' passed in.
        msgSend = tmpStr

    End Sub

End Class
