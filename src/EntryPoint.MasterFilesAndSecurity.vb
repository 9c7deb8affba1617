' Loads the master files a program needs and the user's security strings. LoadMasterFiles takes
' the program name from the command-line "input-file" entry, or from programToSim when simulating,
' and queues master-file requests with ADDMF. It then fetches them all with a single
' GetRequestedMF call, unless the program's case returns early after setting _ReadyToShowForm.
' GetUserSecurity reads several USERSEC entries, pads them to fixed widths and stores them in
' _SecuritySettings.
Imports System.Text
Imports TELTANORSystem
Imports TELTANORSystem.TELTANORNetBase
Partial Module EntryPoint

    Friend Sub LoadMasterFiles()
        ' Stays empty when there is no command-line dictionary or no "input-file" key, which sends
        ' control to Case Else so the full set of master files is requested.
        Dim strProgram As String = ""
        If Not TELTANORNetBase.TELTANORGlobal.CmdLineDictionary Is Nothing Then
            If TELTANORNetBase.TELTANORGlobal.CmdLineDictionary.ContainsKey("input-file") Then
                strProgram = TELTANORNetBase.TELTANORGlobal.CmdLineDictionary("input-file").ToLower
            End If
        End If
        ' The simulated program name replaces any command-line value and is not lowercased, so it
        ' must match the lowercase case labels exactly.
        If booSimulateProgram = True Then strProgram = programToSim
        Select Case strProgram

            Case "pcl300", "pcl400", "pcl510", "pcl920", "pcl500",
                 "por510", "por520", "glia00", "gld330", "farsbl",
                 "fd0110"
                TELTANORNetBase.QSSXDSProxy.ADDMF("GLDSYS.DISTRICT", " ")
                TELTANORNetBase.QSSXDSProxy.ADDMF("GLDSYS.M_FIELD_MASTER", " ")

            ' Builds the data tables and preset records, then returns before GetRequestedMF, so no
            ' master files are fetched for this program.
            Case "premnt"
                SetupDataTables()
                GetPresetRecords()
                _ReadyToShowForm = True
                Exit Sub
            ' Unlike acn100/acn200, this case loads header records for the user's year and also
            ' queues two master files, which are fetched at the end of the method.
            Case "acn010"
                SetupDataTables()
                GetHeaderRecords(TELTANORClass.UserYear)
                TELTANORNetBase.QSSXDSProxy.ADDMF("GLDSYS.DISTRICT", " ")
                TELTANORNetBase.QSSXDSProxy.ADDMF("GLDSYS.M_FIELD_MASTER", " ")
            Case "acn100", "acn200"
                SetupDataTables()
                GetHeaderRecords(TELTANORClass.UserYear)
                _ReadyToShowForm = True
                Exit Sub
            Case "rfq300"
                TELTANORNetBase.QSSXDSProxy.ADDMF("GLDSYS.D_MSG_LIBRARY", " ")
            Case "pox700", "pox800"
                TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.LOCATION", " ")
            Case "glic00", "gldsb45n"
                TELTANORNetBase.QSSXDSProxy.ADDMF("GLDSYS.DISTRICT", " ")
                TELTANORNetBase.QSSXDSProxy.ADDMF("GLDSYS.M_FIELD_MASTER", " ")
                TELTANORNetBase.QSSXDSProxy.ADDMF("GLDSYS.M_IC_RULE", " ")
            Case "glic55"
                TELTANORNetBase.QSSXDSProxy.ADDMF("GLDSYS.M_IC_RULE", " ")
            Case "fas070"
                TELTANORNetBase.QSSXDSProxy.ADDMF("GLDSYS.DISTRICT", " ")
                TELTANORNetBase.QSSXDSProxy.ADDMF("GLDSYS.M_FIELD_MASTER", " ")
                TELTANORNetBase.QSSXDSProxy.ADDMF("FASSET.SITE", " ")
                TELTANORNetBase.QSSXDSProxy.ADDMF("FASSET.CATEGORY", " ")
            Case "cbt100"
                TELTANORNetBase.QSSXDSProxy.ADDMF("GLDSYS.DISTRICT", " ")
                TELTANORNetBase.QSSXDSProxy.ADDMF("GLDSYS.M_FIELD_MASTER", " ")
            ' None of these programs queue any master files, and they return before GetRequestedMF
            ' is called.
            Case "btr100", "zapepln", "pcl100", "pcl200", "pv0100", "pc0100", "tn0100",
                 "generic", "pox086", "por200", "por210", "pox600", "pox602",
                 "apy250ra", "ve0900", "apy900", "apybrp", "apybrplo",
                 "warbrdsc", "e542rs", "e542kl", "e542rp", "e542sb", "apy330",
                 "apy331", "appv15", "arrise", "tfimse", "tgimse", "appv10",
                 "pqu010", "pqu020", "pmtest", "eomfinlu", "pobordcs", "sft100",
                 "apfloat", "poxext", "apvsub", "pobordou", "warbrdou", "apy250ou",
                 "apy250lh", "apke00", "gldaftmn", "utrcoa", "utrsp", "utrpy", "apyupd",
                 "apy105", "apy485", "apy255", "apyopc", "vld100", "vldupd", "glxprt",
                 "baxprt", "pyxprt", "vexprt", "apyudi", "vldudi", "operpt", "opeupd",
                 "apbvcm"
                _ReadyToShowForm = True
                Exit Sub
            Case "aft100", "apcl00", "rqr930", "ve0322", "clsacct", "openacct", "dc0300"
                TELTANORNetBase.QSSXDSProxy.ADDMF("GLDSYS.DISTRICT", " ")
            Case "pobordsc", "poc100"
                TELTANORNetBase.QSSXDSProxy.ADDMF("GLDSYS.M_PO_TYPE", " ")
            Case "bo0100"
                TELTANORNetBase.QSSXDSProxy.ADDMF("GLDSYS.DISTRICT", " ")
            ' Any unlisted program, including an empty name, queues all eleven master files.
            Case Else
                TELTANORNetBase.QSSXDSProxy.ADDMF("GLDSYS.DISTRICT", " ")
                TELTANORNetBase.QSSXDSProxy.ADDMF("GLDSYS.D_MSG_LIBRARY", " ")
                TELTANORNetBase.QSSXDSProxy.ADDMF("GLDSYS.M_FIELD_MASTER", " ")
                TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.M_CONTRACT_TYPE", " ")
                TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.M_PAY_CODE", " ")
                TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.M_CONTROL_GROUP", " ")
                TELTANORNetBase.QSSXDSProxy.ADDMF("FASSET.SITE", " ")
                TELTANORNetBase.QSSXDSProxy.ADDMF("FASSET.CATEGORY", " ")
                TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.LOCATION", " ")
                TELTANORNetBase.QSSXDSProxy.ADDMF("GLDSYS.M_IC_RULE", " ")
                TELTANORNetBase.QSSXDSProxy.ADDMF("GLDSYS.M_PO_TYPE", " ")
        End Select
        ' Every ADDMF request must come before this call, which fetches all queued requests
        ' together; cases that Exit Sub never reach it.
        TELTANORNetBase.QSSXDSProxy.GetRequestedMF()
    End Sub

    Friend Sub GetUserSecurity()

        ' security for every option on the system menu
        Dim strChangeDistrict0 As String = TELTANORClass.ProcessRequestForUSERSEC("CHGDIS0", 1, 70)
        ' PadRight then Mid forces each half to exactly 50 characters. Shorter values are
        ' space-padded and anything past 50 of the up-to-70 characters read is cut off, so the
        ' combined string is always 100 characters long.
        strChangeDistrict0 = Mid(strChangeDistrict0.PadRight(50), 1, 50)
        Dim strChangeDistrict1 As String = TELTANORClass.ProcessRequestForUSERSEC("CHGDIS1", 1, 70)
        strChangeDistrict1 = Mid(strChangeDistrict1.PadRight(50), 1, 50)
        Dim sbChangeDistrict As New StringBuilder(strChangeDistrict0)
        sbChangeDistrict.Append(strChangeDistrict1)
        ' Marks the user's own district as allowed, using a 1-based district number. For example,
        ' district 7 sets index 6 to "Y". A district number outside 1 to 100 falls outside the
        ' builder and raises an exception.
        sbChangeDistrict(CInt(TELTANORClass.UserDiNo) - 1) = "Y"c
        ' PadRight(60) only lengthens a value, so each stored string is at least 60 characters,
        ' and any longer value is kept whole.
        Dim sbGLIA00 As New StringBuilder(TELTANORClass.ProcessRequestForUSERSEC("GLIA00", 1, 70).PadRight(60))
        Dim sbGLD330 As New StringBuilder(TELTANORClass.ProcessRequestForUSERSEC("GLD330SB", 1, 70).PadRight(60))
        Dim sbAPYPRE As New StringBuilder(TELTANORClass.ProcessRequestForUSERSEC("APYPRE", 1, 70).PadRight(60))
        Dim sbBTR100 As New StringBuilder(TELTANORClass.ProcessRequestForUSERSEC("BTR100", 1, 70).PadRight(60))
        Dim sbTN0100ST As New StringBuilder(TELTANORClass.ProcessRequestForUSERSEC("TN0100ST", 1, 70).PadRight(60))
        Dim sbAPY900 As New StringBuilder(TELTANORClass.ProcessRequestForUSERSEC("APY900", 1, 70).PadRight(60))
        Dim sbGLIC00 As New StringBuilder(TELTANORClass.ProcessRequestForUSERSEC("GLIC00", 1, 70).PadRight(60))
        Dim sbGLDSB45 As New StringBuilder(TELTANORClass.ProcessRequestForUSERSEC("GLDSB45", 1, 70).PadRight(60))

        ' Each entry is stored under the name it was requested with, except the two district
        ' halves, which are combined under "CHGDI".
        With _SecuritySettings
            ' assign specially fashioned CHGDIS string
            .Add("CHGDI", sbChangeDistrict.ToString)
            .Add("GLIA00", sbGLIA00.ToString)
            .Add("GLD330SB", sbGLD330.ToString)
            .Add("APYPRE", sbAPYPRE.ToString)
            .Add("BTR100", sbBTR100.ToString)
            .Add("TN0100ST", sbTN0100ST.ToString)
            .Add("APY900", sbAPY900.ToString)
            .Add("GLIC00", sbGLIC00.ToString)
            .Add("GLDSB45", sbGLDSB45.ToString)
        End With


    End Sub

End Module
