' Fills this control's vendor fields from a stored message-library record, and turns the RFQ300
' form's fields into an outgoing message of fixed-width fields. PopVendorList finds the rows of
' dtDMsgLibrary whose MsgId matches and splits each of their first ten text lines into two vendor
' and address pairs. Send is Shared: it calls GetData on the frmReport.RFQ300 instance, not on any
' particular caller, so that instance's fields must be filled before Send runs. Send puts a header
' in front of the record and returns the result through its ByRef argument. ClearField empties
' every input, using the same ClearVendorFields helper that PopVendorList calls.
#Region "Imports"
Imports System.Text
Imports TELTANORSystem.TELTANORNetBase.CoreRoutines
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.TELTANORNetBase.TELTANORClass
Imports TELTANORSystem.Databases
#End Region

#Region "RFQ300 Code"
Partial Public Class ucRFQ300
    Inherits System.Windows.Forms.UserControl

#Region "One Time Code"

    ''' <summary>
    ''' Vendor fields are cleared first so that vendors from an earlier message do not linger. Every
    ''' row is scanned, and if several rows share MsgId, later rows overwrite the fields set by
    ''' earlier ones. Each text line n fills vendors 2n and 2n+1: characters 0-5 and 7-8 hold the
    ''' first vendor and its address, and characters 29-34 and 36-37 hold the second. A line needs
    ''' at least 38 characters to fill both pairs.
    ''' </summary>
    Private Sub PopVendorList(MsgId As String)
        ClearVendorFields()

        For Each dr As DataRow In dtDMsgLibrary.Rows
            If dr("MsgId").ToString = MsgId Then
                With dr
                    ' The third column of the row must hold a GLDSYS.D_MSG_LIBRARY object. This
                    ' cast sits outside the Try blocks, so a value of any other type raises
                    ' InvalidCastException out of this method.
                    Dim DMsgLibrary = DirectCast(.ItemArray(2), GLDSYS.D_MSG_LIBRARY)
                    Try
                        ' Blank lines are skipped and leave their fields cleared. A line too short
                        ' for an offset throws inside Substring, and the empty Catch absorbs it.
                        ' Fields assigned before the failing call keep their new text. For
                        ' example, a 30-character line sets vendor 0, its address and vendor 1,
                        ' then fails on the address at offset 36.
                        If DMsgLibrary.MsgTxt(0).Trim <> "" Then
                            qtxtVendor0.Text = DMsgLibrary.MsgTxt(0).Substring(0, 6)
                            qtxtVendAdd0.Text = DMsgLibrary.MsgTxt(0).Substring(7, 2)
                            qtxtVendor1.Text = DMsgLibrary.MsgTxt(0).Substring(29, 6)
                            qtxtVendAdd1.Text = DMsgLibrary.MsgTxt(0).Substring(36, 2)
                        End If
                    Catch ex As Exception

                    End Try
                    ' The second line fills vendors 2 and 3 with the same offsets. Each block has
                    ' its own Try, so a bad line does not stop the lines after it.
                    Try
                        If DMsgLibrary.MsgTxt(1).Trim <> "" Then
                            qtxtVendor2.Text = DMsgLibrary.MsgTxt(1).Substring(0, 6)
                            qtxtVendAdd2.Text = DMsgLibrary.MsgTxt(1).Substring(7, 2)
                            qtxtVendor3.Text = DMsgLibrary.MsgTxt(1).Substring(29, 6)
                            qtxtVendAdd3.Text = DMsgLibrary.MsgTxt(1).Substring(36, 2)
                        End If
                    Catch ex As Exception

                    End Try
                    Try
                        If DMsgLibrary.MsgTxt(2).Trim <> "" Then
                            qtxtVendor4.Text = DMsgLibrary.MsgTxt(2).Substring(0, 6)
                            qtxtVendAdd4.Text = DMsgLibrary.MsgTxt(2).Substring(7, 2)
                            qtxtVendor5.Text = DMsgLibrary.MsgTxt(2).Substring(29, 6)
                            qtxtVendAdd5.Text = DMsgLibrary.MsgTxt(2).Substring(36, 2)
                        End If
                    Catch ex As Exception

                    End Try
                    Try
                        If DMsgLibrary.MsgTxt(3).Trim <> "" Then
                            qtxtVendor6.Text = DMsgLibrary.MsgTxt(3).Substring(0, 6)
                            qtxtVendAdd6.Text = DMsgLibrary.MsgTxt(3).Substring(7, 2)
                            qtxtVendor7.Text = DMsgLibrary.MsgTxt(3).Substring(29, 6)
                            qtxtVendAdd7.Text = DMsgLibrary.MsgTxt(3).Substring(36, 2)
                        End If
                    Catch ex As Exception

                    End Try
                    Try
                        If DMsgLibrary.MsgTxt(4).Trim <> "" Then
                            qtxtVendor8.Text = DMsgLibrary.MsgTxt(4).Substring(0, 6)
                            qtxtVendAdd8.Text = DMsgLibrary.MsgTxt(4).Substring(7, 2)
                            qtxtVendor9.Text = DMsgLibrary.MsgTxt(4).Substring(29, 6)
                            qtxtVendAdd9.Text = DMsgLibrary.MsgTxt(4).Substring(36, 2)
                        End If
                    Catch ex As Exception

                    End Try
                    Try
                        If DMsgLibrary.MsgTxt(5).Trim <> "" Then
                            qtxtVendor10.Text = DMsgLibrary.MsgTxt(5).Substring(0, 6)
                            qtxtVendAdd10.Text = DMsgLibrary.MsgTxt(5).Substring(7, 2)
                            qtxtVendor11.Text = DMsgLibrary.MsgTxt(5).Substring(29, 6)
                            qtxtVendAdd11.Text = DMsgLibrary.MsgTxt(5).Substring(36, 2)
                        End If
                    Catch ex As Exception

                    End Try
                    Try
                        If DMsgLibrary.MsgTxt(6).Trim <> "" Then
                            qtxtVendor12.Text = DMsgLibrary.MsgTxt(6).Substring(0, 6)
                            qtxtVendAdd12.Text = DMsgLibrary.MsgTxt(6).Substring(7, 2)
                            qtxtVendor13.Text = DMsgLibrary.MsgTxt(6).Substring(29, 6)
                            qtxtVendAdd13.Text = DMsgLibrary.MsgTxt(6).Substring(36, 2)
                        End If
                    Catch ex As Exception

                    End Try
                    Try
                        If DMsgLibrary.MsgTxt(7).Trim <> "" Then
                            qtxtVendor14.Text = DMsgLibrary.MsgTxt(7).Substring(0, 6)
                            qtxtVendAdd14.Text = DMsgLibrary.MsgTxt(7).Substring(7, 2)
                            qtxtVendor15.Text = DMsgLibrary.MsgTxt(7).Substring(29, 6)
                            qtxtVendAdd15.Text = DMsgLibrary.MsgTxt(7).Substring(36, 2)
                        End If
                    Catch ex As Exception

                    End Try
                    Try
                        If DMsgLibrary.MsgTxt(8).Trim <> "" Then
                            qtxtVendor16.Text = DMsgLibrary.MsgTxt(8).Substring(0, 6)
                            qtxtVendAdd16.Text = DMsgLibrary.MsgTxt(8).Substring(7, 2)
                            qtxtVendor17.Text = DMsgLibrary.MsgTxt(8).Substring(29, 6)
                            qtxtVendAdd17.Text = DMsgLibrary.MsgTxt(8).Substring(36, 2)
                        End If
                    Catch ex As Exception

                    End Try
                    ' The tenth line fills the last pair, vendors 18 and 19. If MsgTxt has fewer
                    ' than ten entries, the index error is caught here like any other failure.
                    Try
                        If DMsgLibrary.MsgTxt(9).Trim <> "" Then
                            qtxtVendor18.Text = DMsgLibrary.MsgTxt(9).Substring(0, 6)
                            qtxtVendAdd18.Text = DMsgLibrary.MsgTxt(9).Substring(7, 2)
                            qtxtVendor19.Text = DMsgLibrary.MsgTxt(9).Substring(29, 6)
                            qtxtVendAdd19.Text = DMsgLibrary.MsgTxt(9).Substring(36, 2)
                        End If
                    Catch ex As Exception

                    End Try
                End With
            End If
        Next

    End Sub

    ''' <summary>
    ''' The fields are read from frmReport.RFQ300, not from Me. The order of the appends sets each
    ''' field's position in the record, so inserting or reordering one shifts every field after it.
    ''' If each call returns exactly its width, the record is 30 + 160 + 200 + 80 = 470 characters,
    ''' well under the StringBuilder's starting capacity of 2000.
    ''' </summary>
    Private Function GetData() As String
        Dim sbData As New StringBuilder(2000)
        With frmReport.RFQ300
            ' The leading block is requisition (6), year (2), RFQ format (2) and RFQ ID (20),
            ' which is 30 characters.
            sbData.Append(GetFixedLengthString(.qtxtRequisition.Text, 6, " "c, True))
            sbData.Append(GetFixedLengthString(.qtxtYear.Text, 2, " "c, True))
            sbData.Append(GetFixedLengthString(.qtxtRFQFormat.Text, 2, " "c, True))
            sbData.Append(GetFixedLengthString(.qtxtRFQID.Text, 20, " "c, True))
            ' The twenty vendor and address pairs follow in the order PopVendorList fills them, 8
            ' characters each. Here the pairs sit side by side, unlike the library line, where the
            ' second pair of each line starts at offset 29.
            sbData.Append(GetFixedLengthString(.qtxtVendor0.Text, 6, " "c, True))
            sbData.Append(GetFixedLengthString(.qtxtVendAdd0.Text, 2, " "c, True))
            sbData.Append(GetFixedLengthString(.qtxtVendor1.Text, 6, " "c, True))
            sbData.Append(GetFixedLengthString(.qtxtVendAdd1.Text, 2, " "c, True))
            sbData.Append(GetFixedLengthString(.qtxtVendor2.Text, 6, " "c, True))
            sbData.Append(GetFixedLengthString(.qtxtVendAdd2.Text, 2, " "c, True))
            sbData.Append(GetFixedLengthString(.qtxtVendor3.Text, 6, " "c, True))
            sbData.Append(GetFixedLengthString(.qtxtVendAdd3.Text, 2, " "c, True))
            sbData.Append(GetFixedLengthString(.qtxtVendor4.Text, 6, " "c, True))
            sbData.Append(GetFixedLengthString(.qtxtVendAdd4.Text, 2, " "c, True))
            sbData.Append(GetFixedLengthString(.qtxtVendor5.Text, 6, " "c, True))
            sbData.Append(GetFixedLengthString(.qtxtVendAdd5.Text, 2, " "c, True))
            sbData.Append(GetFixedLengthString(.qtxtVendor6.Text, 6, " "c, True))
            sbData.Append(GetFixedLengthString(.qtxtVendAdd6.Text, 2, " "c, True))
            sbData.Append(GetFixedLengthString(.qtxtVendor7.Text, 6, " "c, True))
            sbData.Append(GetFixedLengthString(.qtxtVendAdd7.Text, 2, " "c, True))
            sbData.Append(GetFixedLengthString(.qtxtVendor8.Text, 6, " "c, True))
            sbData.Append(GetFixedLengthString(.qtxtVendAdd8.Text, 2, " "c, True))
            sbData.Append(GetFixedLengthString(.qtxtVendor9.Text, 6, " "c, True))
            sbData.Append(GetFixedLengthString(.qtxtVendAdd9.Text, 2, " "c, True))
            sbData.Append(GetFixedLengthString(.qtxtVendor10.Text, 6, " "c, True))
            sbData.Append(GetFixedLengthString(.qtxtVendAdd10.Text, 2, " "c, True))
            sbData.Append(GetFixedLengthString(.qtxtVendor11.Text, 6, " "c, True))
            sbData.Append(GetFixedLengthString(.qtxtVendAdd11.Text, 2, " "c, True))
            sbData.Append(GetFixedLengthString(.qtxtVendor12.Text, 6, " "c, True))
            sbData.Append(GetFixedLengthString(.qtxtVendAdd12.Text, 2, " "c, True))
            sbData.Append(GetFixedLengthString(.qtxtVendor13.Text, 6, " "c, True))
            sbData.Append(GetFixedLengthString(.qtxtVendAdd13.Text, 2, " "c, True))
            sbData.Append(GetFixedLengthString(.qtxtVendor14.Text, 6, " "c, True))
            sbData.Append(GetFixedLengthString(.qtxtVendAdd14.Text, 2, " "c, True))
            sbData.Append(GetFixedLengthString(.qtxtVendor15.Text, 6, " "c, True))
            sbData.Append(GetFixedLengthString(.qtxtVendAdd15.Text, 2, " "c, True))
            sbData.Append(GetFixedLengthString(.qtxtVendor16.Text, 6, " "c, True))
            sbData.Append(GetFixedLengthString(.qtxtVendAdd16.Text, 2, " "c, True))
            sbData.Append(GetFixedLengthString(.qtxtVendor17.Text, 6, " "c, True))
            sbData.Append(GetFixedLengthString(.qtxtVendAdd17.Text, 2, " "c, True))
            sbData.Append(GetFixedLengthString(.qtxtVendor18.Text, 6, " "c, True))
            sbData.Append(GetFixedLengthString(.qtxtVendAdd18.Text, 2, " "c, True))
            sbData.Append(GetFixedLengthString(.qtxtVendor19.Text, 6, " "c, True))
            sbData.Append(GetFixedLengthString(.qtxtVendAdd19.Text, 2, " "c, True))
            ' Four free-text lines of 50 characters each follow, 200 characters in all.
            sbData.Append(GetFixedLengthString(.qtxtTEXT1.Text, 50, " "c, True))
            sbData.Append(GetFixedLengthString(.qtxtTEXT2.Text, 50, " "c, True))
            sbData.Append(GetFixedLengthString(.qtxtTEXT3.Text, 50, " "c, True))
            sbData.Append(GetFixedLengthString(.qtxtTEXT4.Text, 50, " "c, True))
            ' All five begin IDs come before all five end IDs rather than alternating with them,
            ' each 8 characters wide.
            sbData.Append(GetFixedLengthString(.qtxtBegMsgID1.Text, 8, " "c, True))
            sbData.Append(GetFixedLengthString(.qtxtBegMsgID2.Text, 8, " "c, True))
            sbData.Append(GetFixedLengthString(.qtxtBegMsgID3.Text, 8, " "c, True))
            sbData.Append(GetFixedLengthString(.qtxtBegMsgID4.Text, 8, " "c, True))
            sbData.Append(GetFixedLengthString(.qtxtBegMsgID5.Text, 8, " "c, True))
            sbData.Append(GetFixedLengthString(.qtxtEndMsgID1.Text, 8, " "c, True))
            sbData.Append(GetFixedLengthString(.qtxtEndMsgID2.Text, 8, " "c, True))
            sbData.Append(GetFixedLengthString(.qtxtEndMsgID3.Text, 8, " "c, True))
            sbData.Append(GetFixedLengthString(.qtxtEndMsgID4.Text, 8, " "c, True))
            sbData.Append(GetFixedLengthString(.qtxtEndMsgID5.Text, 8, " "c, True))
        End With

        Return sbData.ToString
    End Function

    ''' <summary>
    ''' The message is built from the user globals UserDiNo, UserYear and UserSite, a configuration
    ''' setting and frmReport.RFQ300's record. It is handed back through msgSend, replacing whatever
    ''' the caller passed in.
    ''' </summary>
    Public Shared Sub Send(ByRef msgSend As String)
        ' PadLeft only adds leading zeros and never shortens a value. "5" becomes "05", but a
        ' value longer than the width stays long and moves every later part of the message.
        Dim DI As String = UserDiNo.PadLeft(2, "0"c)
        Dim dateYear As String = UserYear.PadLeft(2, "0"c)
        Dim site As String = UserSite.PadLeft(4, "0"c)
        Dim transaction As String = "RFQ300ST.!PJSCH.!PACT         "
        ' The sign-on comes from the COMMS/SIGNON setting, with an empty default. It is not
        ' padded, so its length changes where the length prefix and the data start.
        Dim account As String = QSSXDSProxy.SettingValue("COMMS", "SIGNON", "")
        Dim dataToSend As String = frmReport.RFQ300.GetData
        ' The record length is written as four characters with '0' as the fill, so a 470-character
        ' record carries 470 in a four-character field.
        Dim dataToSendLength As String = GetFixedLengthString(dataToSend.Length, 4, "0"c, False)
        ' The message is the transaction text, eight spaces, DI (2), site (4), year (2), the
        ' account, the four-character length, then the record.
        msgSend = transaction & Space(8) & DI & site & dateYear & account & dataToSendLength & dataToSend
    End Sub

    ''' <summary>
    ''' Only this instance's controls are reset, while GetData reads from frmReport.RFQ300. Clearing
    ''' a different instance leaves the data that gets sent unchanged.
    ''' </summary>
    Public Sub ClearField()
        qtxtReqMain.Clear()
        qtxtPOMain.Clear()
        qtxtYrMain.Clear()
        qtxtRFQFmtMain.Clear()

        qtxtRequisition.Clear()
        qtxtYear.Clear()
        qtxtRFQFormat.Clear()
        qtxtRFQID.Clear()

        qcboVendorList.Clear()
        ' This is the same helper PopVendorList calls, so all twenty vendor and address pairs are
        ' emptied here too.
        ClearVendorFields()

        qtxtTEXT1.Clear()
        qtxtTEXT2.Clear()
        qtxtTEXT3.Clear()
        qtxtTEXT4.Clear()
        qtxtBegMsgID1.Clear()
        qtxtBegMsgID2.Clear()
        qtxtBegMsgID3.Clear()
        qtxtBegMsgID4.Clear()
        qtxtBegMsgID5.Clear()
        qtxtEndMsgID1.Clear()
        qtxtEndMsgID2.Clear()
        qtxtEndMsgID3.Clear()
        qtxtEndMsgID4.Clear()
        qtxtEndMsgID5.Clear()
    End Sub

#End Region

End Class
#End Region
