' Collects purchase-order board report criteria on a user control and turns them into one
' fixed-layout request message. Send is the entry point: it builds a header from the user's
' division, site and year, the COMMS/SIGNON setting and a four-character data length, then appends
' the body from GetData. GetData reads the text, sort, range and date fields of the
' frmReport.POBORDCS instance, plus up to five entries from each of the three multi-select child
' controls. Key-press and validation handlers keep the PO and vendor number ranges numeric, and
' SetValuesFromString and GetValuesAsString pass saved selections to the child controls by a key.
Option Strict On
Option Explicit On

Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem
Imports TELTANORSystem.GUI.Controls
Imports System.Text

Public Class ucPOBORDCS

    ''' <summary>
    ''' Resets every criterion except the header text file name, which uc_Load fills after calling
    ''' this. The sort list goes back to its first entry.
    ''' </summary>
    Public Sub ClearField()
        qtxtReportTitle.Clear()
        qtbBoardMeetingDateText.Clear()
        qcboSort.SelectedIndex = 0
        qtbPORangeFrom.Clear()
        qtbPORangeTo.Clear()
        qdpPODateEnteredRangeFrom.ClearDate()
        qdpPODateEnteredRangeTo.ClearDate()
        qtbVendorRangeFrom.Clear()
        qtbVendorRangeTo.Clear()
        qtbVendorNameRangeFrom.Clear()
        qtbVendorNameRangeTo.Clear()
        UcPOFund1.ClearField()
        UcVendorCategory1.ClearField()
        UcVendorType1.ClearField()

    End Sub

    ''' <summary>
    ''' The message is the 30-character task id, eight spaces where a date would go, division (2),
    ''' site (4), year (2), the sign-on setting, the body length as four zero-filled characters,
    ''' then the body. The body is read from frmReport.POBORDCS, not from the instance the caller
    ''' may hold.
    ''' </summary>
    Public Shared Sub Send(ByRef msgSend As String)
        Dim UserDiNo As String = TELTANORClass.UserDiNo.PadLeft(2, "0"c)
        Dim UserYear As String = TELTANORClass.UserYear.PadLeft(2, "0"c)
        Dim userSite As String = TELTANORClass.UserSite.PadLeft(4, "0"c)
        Dim destinationTaskId As String = "POBORDST.!PJSCH.!PACT         "
        Dim idmDate As String = Space(8)
        Dim idmCredentials As String

        idmCredentials = QSSXDSProxy.SettingValue("COMMS", "SIGNON", "")
        Dim strData As String = frmReport.POBORDCS.GetData
        ' The length is taken before concatenation, so it counts only the body, not the header.
        Dim strLength As String = CoreRoutines.GetFixedLengthString(strData.Length, 4, "0"c, False)
        msgSend = destinationTaskId + idmDate + UserDiNo + userSite + UserYear + idmCredentials + strLength + strData
    End Sub

    ''' <summary>
    ''' Every field is written at a fixed width so the receiver can read the body by position.
    ''' Changing a width or the order shifts every field after it.
    ''' </summary>
    Private Function GetData() As String
        Dim SBData As New Text.StringBuilder(2000)
        ' Report Title
        With frmReport.POBORDCS
            SBData.Append(CoreRoutines.GetFixedLengthString(Trim(.qtxtReportTitle.Text), 30, " "c, True))
            ' Board Meeting date
            SBData.Append(CoreRoutines.GetFixedLengthString(Trim(.qtbBoardMeetingDateText.Text), 20, " "c, True))
            ' Header text file name
            SBData.Append(CoreRoutines.GetFixedLengthString(Trim(.qtbHeaderTextFileName.Text), 30, " "c, True))
            ' sort by 1 2 for PO / vendor name
            SBData.Append(Mid(.qcboSort.Text, 1, 1))
            'PORangeFrom
            SBData.Append(CoreRoutines.GetFixedLengthString(Trim(.qtbPORangeFrom.Text), 6, "0"c, False))
            ' poRangeTo
            SBData.Append(CoreRoutines.GetFixedLengthString(Trim(.qtbPORangeTo.Text), 6, "0"c, False))
            ' podateEnteredRangeFrom
            SBData.Append(getMMDDYYStringFromDate(.qdpPODateEnteredRangeFrom.DateOnScreen))
            ' agency code
            SBData.Append(Space(4))
            ' podateEnteredRangeTo
            SBData.Append(getMMDDYYStringFromDate(.qdpPODateEnteredRangeTo.DateOnScreen))
            SBData.Append(Space(4))                  ' Spaces
            SBData.Append(CoreRoutines.GetFixedLengthString(Trim(.qtbVendorRangeFrom.Text), 6, "0"c, False))
            SBData.Append(CoreRoutines.GetFixedLengthString(Trim(.qtbVendorRangeTo.Text), 6, "0"c, False))
            SBData.Append(CoreRoutines.GetFixedLengthString(Trim(.qtbVendorNameRangeFrom.Text), 15, " "c, True))
            SBData.Append(CoreRoutines.GetFixedLengthString(Trim(.qtbVendorNameRangeTo.Text), 15, " "c, True))
            ' build array string with the values selected from the multi selected field
            Dim values() As String = UcPOFund1.GetValues
            ' Exactly five slots are always written. If GetValues returns two funds (upper bound
            ' 1), slots 0 and 1 get the funds and slots 2 to 4 get eight spaces. An empty array
            ' (upper bound -1) gives 40 spaces.
            For x As Int32 = 0 To 4
                If values.GetUpperBound(0) >= x Then
                    SBData.Append(CoreRoutines.GetFixedLengthString(Trim(values(x)), 8, " "c, True))
                Else
                    SBData.Append(Space(8))
                End If
            Next
            ' build array string with the values selected from the multi selected field
            Dim values1() As String = UcVendorCategory1.GetValues
            ' Same five-slot rule as the funds, with four characters per category, giving 20
            ' characters in all.
            For x As Int32 = 0 To 4
                If values1.GetUpperBound(0) >= x Then
                    SBData.Append(CoreRoutines.GetFixedLengthString(Trim(values1(x)), 4, " "c, True))
                Else
                    SBData.Append(Space(4))
                End If
            Next
            ' build array string with the values selected from the multi selected field
            Dim values2() As String = UcVendorType1.GetValues
            ' Same five-slot rule again, with two characters per vendor type, giving 10
            ' characters.
            For x As Int32 = 0 To 4
                If values2.GetUpperBound(0) >= x Then
                    SBData.Append(CoreRoutines.GetFixedLengthString(Trim(values2(x)), 2, " "c, True))
                Else
                    SBData.Append(Space(2))
                End If
            Next
        End With

        Return SBData.ToString
    End Function
    ''' <summary>
    ''' Only the digits 0 to 9 (codes 48 to 57) and backspace get through. For example, "A" (65) is
    ''' marked handled and never appears in the box.
    ''' </summary>
    Private Sub NumericKeyPressCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles qtbPORangeFrom.KeyPress, qtbPORangeTo.KeyPress, qtbVendorRangeFrom.KeyPress, qtbVendorRangeTo.KeyPress
        If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
            e.Handled = True
        End If

        ' allow backspaces
        If Asc(e.KeyChar) = 8 Then
            e.Handled = False
        End If
    End Sub

    Private Sub uc_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.ClearField()
        qtbHeaderTextFileName.Text = POBSUB.HeaderTextFilename
    End Sub
    ''' <summary>
    ''' Selecting all the text on entry means typing replaces the old value. A sender that is not a
    ''' TELTANORTextBox is ignored.
    ''' </summary>
    Private Sub TextBox_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qtbVendorRangeFrom.Enter, qtbVendorRangeTo.Enter, qtbVendorNameRangeTo.Enter, qtxtReportTitle.Enter, qtbPORangeTo.Enter, qtbPORangeFrom.Enter, qtbHeaderTextFileName.Enter, qtbBoardMeetingDateText.Enter, qtbVendorNameRangeFrom.Enter
        Try
            DirectCast(sender, TELTANORTextBox).SelectAll()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' The key picks the child control; an unknown key changes nothing.
    ''' </summary>
    Public Sub SetValuesFromString(ByVal WhichValues As String, ByVal values As String)
        Select Case WhichValues
            Case "POFUNDS"
                UcPOFund1.SetValuesFromString(values)
            Case "VENCATS"
                UcVendorCategory1.SetValuesFromString(values)
            Case "VENTYPES"
                UcVendorType1.SetValuesFromString(values)
        End Select
    End Sub
    ''' <summary>
    ''' An unknown key returns an empty string instead of raising an error.
    ''' </summary>
    Public Function GetValuesAsString(ByVal WhichValues As String) As String
        Select Case WhichValues
            Case "POFUNDS" : Return UcPOFund1.GetValuesAsString
            Case "VENCATS" : Return UcVendorCategory1.GetValuesAsString
            Case "VENTYPES" : Return UcVendorType1.GetValuesAsString
            Case Else
                Return ""
        End Select
    End Function
    ''' <summary>
    ''' Text that is not numeric is cleared. Numeric text is converted with CInt and rewritten at
    ''' six characters with '0' as fill, so "42" becomes a six-character value. A number too large
    ''' for Int32 makes CInt throw; the exception is swallowed and the typed text stays.
    ''' </summary>
    Private Sub qtbPORangeFrom_Validated(sender As Object, e As System.EventArgs) Handles qtbPORangeTo.Validated, qtbVendorRangeTo.Validated, qtbVendorRangeFrom.Validated, qtbPORangeFrom.Validated
        Try
            Dim txtFrom As TELTANORTextBox = TryCast(sender, TELTANORTextBox)
            If txtFrom Is Nothing Then Return
            If Not IsNumeric(txtFrom.Text) Then
                txtFrom.Text = ""
                Return
            End If
            txtFrom.Text = TELTANORNetBase.CoreRoutines.GetFixedLengthString(CInt(txtFrom.Text), 6, "0"c, False)
        Catch ex As Exception
        End Try
    End Sub

End Class
