' Collects the criteria for a PO extract request (a PO date range, a Yes/No include flag and a
' control file name) and turns them into one fixed-layout message string. Load fills the control
' file default and the Y/N list, and ClearField resets the inputs. GetData lays out the payload
' fields in fixed order. The shared Send method calls GetData on the frmReport.POXEXT instance and
' prefixes a header of transaction id, user, site, year, sign-on parts and payload length. The
' server data type decides whether the DI number is padded to 3 digits or to 2.
Imports TELTANORSystem.TELTANORNetBase.CoreRoutines
Imports QSSNETdLookups.modGlobal
Imports TELTANORNetDatabases.Databases
Public Class ucPOXEXT

#Region " Designer Code "

#End Region

  Private _IsSearching As Boolean = False
  Private _IsProcessing As Boolean = False
  ''' <summary>
  ''' Backs the include combo; its Value column feeds the payload flag.
  ''' </summary>
  Private dtInclude As New DataTable("dtInclude")

  Private Sub ucSFT100_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    ' With UserDiNo "7", QDBI gives "POXEXT007" and other servers give "POXEXT07.DATA".
    If _MySocketProxy.ServerDataType = "QDBI" Then
      qtxtControlFile.MaxLength = 20
      qtxtControlFile.Text = "POXEXT" & TELTANORSystem.TELTANORNetBase.TELTANORClass.UserDiNo.PadLeft(3, "0")
    Else
      qtxtControlFile.Text = "POXEXT" & TELTANORSystem.TELTANORNetBase.TELTANORClass.UserDiNo.PadLeft(2, "0") & ".DATA"
    End If


    'clear date ranges
    qdatPODateFrom.ClearDate()
    qdatPODateTo.ClearDate()
    LoadHardCodedDropDowns()

  End Sub

  ''' <summary>
  ''' Fills the combo with Y/Yes and N/No rows, selects N and returns an empty string.
  ''' </summary>
  Private Function LoadHardCodedDropDowns() As String
    Dim dt As DataTable
    Dim dr As DataRow
    dt = dtInclude
    dt.Columns.Add("Value")
    dt.Columns.Add("Desc")

    dr = dt.NewRow
    dr("Value") = "Y"
    dr("Desc") = "Yes"
    dt.Rows.Add(dr)
    dr = dt.NewRow
    dr("Value") = "N"
    dr("Desc") = "No"
    dt.Rows.Add(dr)
    With qcboIncludePO
      .DataSource = dtInclude
      .ValueMember = "Value"
      .DisplayMember = "Desc"
      .SelectedValue = "N"
    End With
    Return ""
  End Function

  ''' <summary>
  ''' The dates and the flag come from the frmReport.POXEXT instance, and the control file comes
  ''' from this control. A blank control file name is replaced by the same default that Load builds.
  ''' It is padded to 20 characters, so the DI number starts at position 38.
  ''' </summary>
  Private Function GetData() As String
    Dim sb As New System.Text.StringBuilder(4000)
    With frmReport.POXEXT
      sb.Append(getMMDDCCYYStringFromDate(.qdatPODateFrom.DateOnScreen)) '01-08
      sb.Append(getMMDDCCYYStringFromDate(.qdatPODateTo.DateOnScreen))
      sb.Append(.qcboIncludePO.SelectedValue.ToString) '17
      If Trim(qtxtControlFile.Text) = "" Then
        If _MySocketProxy.ServerDataType = "QDBI" Then
          sb.Append(("POXEXT" & TELTANORSystem.TELTANORNetBase.TELTANORClass.UserDiNo.PadLeft(3, "0")).PadRight(20, " "c))
        Else
          sb.Append(("POXEXT" & TELTANORSystem.TELTANORNetBase.TELTANORClass.UserDiNo.PadLeft(2, "0") & ".DATA").PadRight(20, " "c))
        End If
      Else
        sb.Append(qtxtControlFile.Text.PadRight(20, " "c))
      End If
      If _MySocketProxy.ServerDataType = "QDBI" Then
        sb.Append(TELTANORSystem.TELTANORNetBase.TELTANORClass.UserDiNo.PadLeft(3, "0"))
      Else
        sb.Append(TELTANORSystem.TELTANORNetBase.TELTANORClass.UserDiNo.PadLeft(2, "0"))
      End If
    End With
    Return sb.ToString
  End Function

  Public Shared Sub Send(ByRef msgSend As String)
    Dim UserDINo As String = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserDiNo.PadLeft(2, "0")
    Dim UserYear As String = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserYear.PadLeft(2, "0")
    Dim UserSite As String = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserSite.PadLeft(4, "0")
    Dim transID As String = "poxextst.!pjsch.!pact         "
    Dim signOn As String = QSSXDSProxy.SettingValue("COMMS", "SIGNON", "")
    ' The sign-on setting is sliced at fixed offsets: user 1-8, password 9-16, account 17-24 and
    ' security 25-26.
    Dim user As String = Mid(signOn, 1, 8)
    Dim password As String = Mid(signOn, 9, 8)
    Dim account As String = Mid(signOn, 17, 8)
    Dim security As String = Mid(signOn, 25, 2)

    Dim msgX As String = frmReport.POXEXT.GetData
    Dim datalengthAofields As String
    ' The width is Len(1234), which is 4 for an Integer, and the fill is "0".
    datalengthAofields = GetFixedLengthString(msgX.Length, Len(1234), "0")

    msgSend = transID & Space(8) & UserDINo & UserSite & UserYear & user & password & account & security & datalengthAofields & msgX

  End Sub

  ''' <summary>
  ''' Restores the load defaults but blanks the control file, so GetData falls back to the default
  ''' name.
  ''' </summary>
  Public Sub ClearField()
    qdatPODateFrom.ClearDate()
    qdatPODateTo.ClearDate()
    qcboIncludePO.SelectedValue = "N"
    qtxtControlFile.Text = ""

  End Sub

End Class
