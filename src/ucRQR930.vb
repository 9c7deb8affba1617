' A user control that collects report options and turns them into a fixed-layout request string.
' Load fills the two Yes/No combos, lists the districts for the user's year, and disables the
' reset combo when RQR930.Allow_Reset is False. Send builds a header from the padded user
' district, site, year and sign-on setting, then appends a four-character length and the payload
' from GetData. GetData reads the title and flags from frmReport.RQR930 but the district from this
' instance. ClearField restores the defaults.
Imports TELTANORSystem
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.GUI.Controls
Imports TELTANORSystem.Databases
Imports TELTANORSystem.ConstantsAndStructures
Imports QSSNETPOReqLookup.QSSPOReqLookup
Imports System.Text


Public Class ucRQR930
    Private _IsSearching As Boolean = False
    Private _IsProcessing As Boolean = False
    Private dtPrintReport As New DataTable("dtPrintReport")
    Private dtReset As New DataTable("dtReset")
    ''' <summary>
    ''' Handles MyBase.Load, so it runs once when the control first loads, before the user can pick
    ''' anything.
    ''' </summary>
    Private Sub ucAPY330_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LoadHardCodedDropDowns()

        ' Load the District Combo
        PopulateDistricts()

        ' Restrict from Resetting
        If RQR930.Allow_Reset = False Then
            qcmbReset.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Builds a two-row Y/N table for both combos, defaults each to "N", and always returns an
    ''' empty string.
    ''' </summary>
    Private Function LoadHardCodedDropDowns() As String

        With dtReset
            .Clear()
            .Columns.Add("Key")
            .Columns.Add("Description")
            Dim objRow As DataRow

            objRow = .NewRow()
            objRow("Key") = "Y"
            objRow("Description") = "Yes"
            .Rows.Add(objRow)

            objRow = .NewRow()
            objRow("Key") = "N"
            objRow("Description") = "No"
            .Rows.Add(objRow)

            With Me.qcmbReset
                .DataSource = dtReset
                .DisplayMember = "Description"
                .ValueMember = "Key"
                .SelectedValue = "N"
            End With
        End With

        ' A separate copy lets the print combo keep its own selection; two combos bound to one
        ' table in the same binding context would move together.
        dtPrintReport = dtReset.Copy()

        With Me.qcmbPrintReport
            .DataSource = dtPrintReport
            .DisplayMember = "Description"
            .ValueMember = "Key"
            .SelectedValue = "N"

        End With

        Return ""

    End Function

    Private Sub PopulateDistricts()

        Dim strName As String

        For Each de As KeyValuePair(Of String, TELTANORSystem.TELTANORNetBase.IMasterfileRetriever) In Declarations.dctDistrict
            Dim strNo As String = DirectCast(de.Value, TELTANORSystem.Databases.GLDSYS.DISTRICT).No
            strName = DirectCast(de.Value, TELTANORSystem.Databases.GLDSYS.DISTRICT).Name
            Dim strYrNo = DirectCast(de.Value, TELTANORSystem.Databases.GLDSYS.DISTRICT).YrNo
            ' A district whose year comparison throws is skipped silently and is not added.
            Try
                If strYrNo = TELTANORClass.UserYear Then
                    qcboDistrict.AddItem(strNo & " - " & strName, strNo)
                End If
            Catch ex As Exception

            End Try
        Next de
        qcboDistrict.SortItems()
        ' Preselects the first item whose text starts with the user's district number. For
        ' example, "05" matches "05 - name".
        qcboDistrict.SelectedIndex = qcboDistrict.FindString(TELTANORClass.UserDiNo)


    End Sub

    Private Function GetData() As String
        Dim strData As New StringBuilder(4000)
        Dim uc As ucRQR930 = frmReport.RQR930


        ' The first two characters of the "No - Name" display text give the district, fixed at two
        ' characters with "0" fill.
        strData.Append(CoreRoutines.GetFixedLengthString(Microsoft.VisualBasic.Left(Me.qcboDistrict.Text, 2), 2, "0"c, False))
        strData.Append(CoreRoutines.GetFixedLengthString(uc.qtxtBxRpTitle.Text, 30, " "c, True))

        ' Each flag adds one "Y" or "N" character, so the payload is 2 + 30 + 1 + 1 = 34
        ' characters.
        strData.Append(uc.qcmbPrintReport.SelectedValue.ToString)
        strData.Append(uc.qcmbReset.SelectedValue.ToString)

        uc = Nothing

        GetData = strData.ToString()
    End Function


    Public Shared Sub Send(ByRef msgSend As String)
        Dim strHeader As String
        Dim strUserDi As String
        Dim strUserSite As String
        Dim strUserYear As String
        Dim strLogon As String
        Dim strData As String
        Dim strDataLen As String

        strHeader = frmReport.selTree.ToUpper() & "ST.!PJSCH.!PACT         "
        strUserDi = TELTANORClass.UserDiNo.PadLeft(2, "0"c)
        strUserSite = TELTANORClass.UserSite.PadLeft(4, "0"c)
        strUserYear = TELTANORClass.UserYear.PadLeft(2, "0"c)
        strLogon = QSSXDSProxy.SettingValue("COMMS", "SIGNON", "")
        strData = frmReport.RQR930.GetData()
        ' The length is fixed at four characters with "0" fill, so a 34-character payload produces
        ' a four-character length field.
        strDataLen = CoreRoutines.GetFixedLengthString(strData.Length, 4, "0"c, False)

        ' The eight spaces sit between the header and the user district.
        msgSend = strHeader & Space(8) & strUserDi & strUserSite & strUserYear & strLogon & strDataLen & strData

    End Sub

    Public Sub ClearField()


        Me.qtxtBxRpTitle.Text = ""
        Me.qcmbPrintReport.SelectedValue = "N"
        Me.qcmbReset.SelectedValue = "N"
        ' Reselects the district the same way Load does.
        qcboDistrict.SelectedIndex = qcboDistrict.FindString(TELTANORSystem.TELTANORNetBase.TELTANORClass.UserDiNo)


    End Sub

End Class
