' Collects the report parameters, including an optional transfer, and turns them into one outgoing
' message string. Send builds a header from the user's division, site and year, a fixed program
' field, the terminal setting and a body length, then appends the fixed-width body from GetData.
' GetData and Send read the controls of frmReport.APFLOAT rather than the current instance. The
' transfer description and date are usable only while the transfer box is checked.
Imports TELTANORSystem.TELTANORNetBase.CoreRoutines
Imports TELTANORSystem.TELTANORNetBase.TELTANORClass

Public Class ucAPFLOAT

    Private _IsSearching As Boolean = False
    Private _IsProcessing As Boolean = False

    Dim dtMode As New DataTable("dtMode")

    ''' <summary>
    ''' Matches the transfer fields' enabled state to the checkbox's initial value, since
    ''' CheckedChanged has not fired yet.
    ''' </summary>
    Private Sub ucSFT100_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load


        qdateDateFrom.ClearDate()
        qdateDateTo.ClearDate()
        qdateTransferDate.ClearDate()
        If qchkCreateTransfer.Checked Then
            qtxtDesc.Enabled = True
            qdateTransferDate.Enabled = True
        Else
            qtxtDesc.Enabled = False
            qdateTransferDate.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Every field is fixed width, so a filled body is 95 characters: 30 for the title, 8 and 8 for
    ''' the dates, 10 for the amount, 1 for the flag and 38 for the transfer. An amount of "1,234.5"
    ''' becomes "1,234.50", then "1234.50", then "0001234.50".
    ''' </summary>
    Private Function GetData() As String
        Dim strBld As New System.Text.StringBuilder(4000)

        With frmReport.APFLOAT
            strBld.Append((getFixedLengthString(.qtxtBxRpTitle.Text, 30, Space(1), True)))
            strBld.Append((getFixedLengthString(getCCYYMMDDStringFromDate(.qdateDateFrom.DateOnScreen, False), 8, Space(1), True)))
            strBld.Append((getFixedLengthString(getCCYYMMDDStringFromDate(.qdateDateTo.DateOnScreen, False), 8, Space(1), True)))

            strBld.Append(FormatNumber(.qtxtAmount.Text, 2).ToString.Replace(",", "").PadLeft(10, "0"))
            strBld.Append(IIf(.qchkCreateTransfer.Checked = True, "Y", "N"))

            If .qchkCreateTransfer.Checked Then
                strBld.Append((getFixedLengthString(.qtxtDesc.Text, 30, Space(1), True)))
                strBld.Append((getFixedLengthString(getCCYYMMDDStringFromDate(.qdateTransferDate.DateOnScreen, False), 8, Space(1), True)))
            Else
                ' Thirty-eight spaces stand in for the 30-character description and 8-character
                ' date, so the body length stays the same.
                strBld.Append(Space(38))
            End If

        End With
        Return strBld.ToString
    End Function
    Public Shared Sub Send(ByRef msgSend As String)

        Dim _di As String = UserDiNo.PadLeft(2, "0")
        Dim _year As String = UserYear.PadLeft(2, "0")
        Dim _site As String = UserSite.PadLeft(4, "0")

        Dim _pgmID As String = "apfloatst.!pjsch.!pact        "
        Dim _Terminal As String = QSSXDSProxy.SettingValue("COMMS", "SIGNON", "")


        Dim _data As String = frmReport.APFLOAT.GetData()

        ' The body length as a four-character field, for example 95 characters for a filled body.
        Dim _dataLngth As String = getFixedLengthString(_data.Length, 4, "0", False)
        msgSend = (_pgmID & Space(8) & _di & _site & _year & _Terminal & _dataLngth) & _data


    End Sub
    ''' <summary>
    ''' If the box was checked, unchecking it raises CheckedChanged, which disables the transfer
    ''' fields again.
    ''' </summary>
    Public Sub ClearField()
        qtxtBxRpTitle.Text = ""
        qdateDateFrom.ClearDate()
        qdateDateTo.ClearDate()
        qtxtAmount.Text = ""
        qchkCreateTransfer.Checked = False
        qtxtDesc.Text = ""
        qdateTransferDate.ClearDate()
    End Sub
    Private Sub qtxtAmount_Validated(sender As Object, e As EventArgs) Handles qtxtAmount.Validated


        ' A nonzero length counts as True; empty or non-numeric text is left unformatted.
        If qtxtAmount.Text.Length AndAlso IsNumeric(qtxtAmount.Text) Then
            ' Two decimals here keep the amount text consistent with the format GetData applies.
            qtxtAmount.Text = FormatNumber(qtxtAmount.Text, 2)
        End If

    End Sub
    Private Sub qchkCreateTransfer_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qchkCreateTransfer.CheckedChanged
        If qchkCreateTransfer.Checked Then
            qtxtDesc.Enabled = True
            qdateTransferDate.Enabled = True

        Else
            qtxtDesc.Enabled = False
            qdateTransferDate.Enabled = False
        End If
    End Sub

End Class
