' Stand-in for the maker's framework library: the framework-wide services of TELTANORGlobal (command line,
' registered callbacks, progress, status, icons, string resources, program options, system errors).
' Progress is not drawn by the stand-in: ShowProgress/CloseProgress raise the events of the registered
' MyServerStatusCallBack, which the program's forms show. The control center's status window is a device
' here: AddStatus/ShowStatus append a line to (WorkFolder)/status.log.
Imports System.IO
Imports TELTANORSystem.StandIn

Namespace TELTANORSystem.TELTANORNetBase

    Public Module TELTANORGlobal

        Private Const STATUS_LOG As String = "status.log"
        Private Const PROGRAM_OPTION_FILE As String = "mf/GLDSYS.PROGRAM_OPTION.txt"

        Private _SocketCallBack As MySocketCallBack
        Private _XDSCallBack As MyXDSCallBack
        Private _ServerStatusCallBack As MyServerStatusCallBack
        Private _Terminator As ITerminator
        Private _ProgressOpen As Boolean
        Private ReadOnly _Icons As New Dictionary(Of Integer, Icon)

        ''' <summary>The key=value words of the command line (keys as written).</summary>
        Public Property CmdLineDictionary As New Dictionary(Of String, String)

        Public Property ApplicationFriendlyName As String = ""

        ''' <summary>The user's data folder of the framework: the stand-ins' work folder.</summary>
        Public ReadOnly Property TELTANORPathDataQCCUser As String
            Get
                Return StubData.WorkFolder
            End Get
        End Property

#Region "Registered callbacks"

        Public ReadOnly Property SocketCallBack As MySocketCallBack
            Get
                Return _SocketCallBack
            End Get
        End Property

        Public ReadOnly Property XDSCallBack As MyXDSCallBack
            Get
                Return _XDSCallBack
            End Get
        End Property

        Public ReadOnly Property ServerStatusCallBack As MyServerStatusCallBack
            Get
                Return _ServerStatusCallBack
            End Get
        End Property

        Public Sub RegisterSocketCallBack(ByVal callBack As MySocketCallBack)
            _SocketCallBack = callBack
        End Sub

        Public Sub RegisterXDSCallBack(ByVal callBack As MyXDSCallBack)
            _XDSCallBack = callBack
        End Sub

        Public Sub RegisterClientServerStatusCallBack(ByVal callBack As MyServerStatusCallBack)
            _ServerStatusCallBack = callBack
        End Sub

        Public Sub RegisterTerminator(ByVal terminator As ITerminator)
            _Terminator = terminator
        End Sub

#End Region

#Region "Progress and status"

        ''' <summary>
        ''' Reports progress to the registered status callback: StartProgress when no progress is open,
        ''' then Progress with the percent and message. The title and the last three arguments (options of
        ''' the maker's progress window) have no use here, the stand-in draws no window.
        ''' </summary>
        Public Sub ShowProgress(ByVal title As String, ByVal message As String, ByVal percent As Integer, ByVal a4 As Boolean, ByVal a5 As Boolean, ByVal a6 As Integer)
            If _ServerStatusCallBack Is Nothing Then Return
            If Not _ProgressOpen Then
                _ProgressOpen = True
                _ServerStatusCallBack.ReportStartProgress(Nothing)
            End If
            _ServerStatusCallBack.ReportProgress(Nothing, percent, message)
        End Sub

        ''' <summary>Ends the open progress: CloseProgress of the registered status callback.</summary>
        Public Sub CloseProgress()
            _ProgressOpen = False
            If _ServerStatusCallBack IsNot Nothing Then _ServerStatusCallBack.ReportCloseProgress(Nothing)
        End Sub

        ''' <summary>The stand-in draws no progress window of its own, so there is no icon to change.</summary>
        Public Sub UpdateProgressIcon(ByVal progressIcon As Icon)
        End Sub

        ''' <summary>A status line of the given level for the control center (status.log in the work folder).</summary>
        Public Sub AddStatus(ByVal level As Integer, ByVal message As String)
            File.AppendAllText(Path.Combine(StubData.WorkFolder, STATUS_LOG), Now.ToString("yyyy-MM-dd HH:mm:ss") & " " & level.ToString & " " & message & Environment.NewLine)
        End Sub

        Public Sub ShowStatus(ByVal message As String)
            AddStatus(0, message)
        End Sub

#End Region

        ''' <summary>
        ''' A blank (transparent) icon; the size is taken from the digits the name ends in (icoEXITS24 is
        ''' 24 x 24), 16 when it ends in none.
        ''' </summary>
        Public Function GetTELTANORIcon(ByVal iconName As String) As Icon
            Dim digits As String = ""
            Do While digits.Length < iconName.Length AndAlso Char.IsDigit(iconName(iconName.Length - digits.Length - 1))
                digits = iconName(iconName.Length - digits.Length - 1) & digits
            Loop
            Dim size As Integer = 16
            If digits <> "" Then size = CInt(digits)
            If Not _Icons.ContainsKey(size) Then _Icons(size) = BlankIcon(size)
            Return _Icons(size)
        End Function

        ''' <summary>An icon file (one 32-bit image, all pixels transparent) built in memory.</summary>
        Private Function BlankIcon(ByVal size As Integer) As Icon
            Dim maskRowBytes As Integer = ((size + 31) \ 32) * 4
            Dim imageBytes As Integer = 40 + size * size * 4 + maskRowBytes * size
            Using stream As New MemoryStream, writer As New BinaryWriter(stream)
                ' icon directory with one entry
                writer.Write(CShort(0)) : writer.Write(CShort(1)) : writer.Write(CShort(1))
                writer.Write(CByte(size Mod 256)) : writer.Write(CByte(size Mod 256))
                writer.Write(CByte(0)) : writer.Write(CByte(0))
                writer.Write(CShort(1)) : writer.Write(CShort(32))
                writer.Write(imageBytes) : writer.Write(22)
                ' bitmap header: height counts the colour image and the mask
                writer.Write(40) : writer.Write(size) : writer.Write(size * 2)
                writer.Write(CShort(1)) : writer.Write(CShort(32))
                writer.Write(0) : writer.Write(size * size * 4 + maskRowBytes * size)
                writer.Write(0) : writer.Write(0) : writer.Write(0) : writer.Write(0)
                writer.Write(New Byte(size * size * 4 - 1) {})
                Dim mask(maskRowBytes * size - 1) As Byte
                For i As Integer = 0 To mask.Length - 1
                    mask(i) = &HFF
                Next
                writer.Write(mask)
                writer.Flush()
                stream.Position = 0
                Return New Icon(stream)
            End Using
        End Function

        ''' <summary>The framework's string resources: group RESOURCES of the settings (data/settings.txt).</summary>
        Public Function GetTELTANORStringRes(ByVal resourceName As String) As String
            Return TELTANORXDSProxy.SettingValue("RESOURCES", resourceName, "")
        End Function

        ''' <summary>
        ''' The option value of a program for a district (00 for all) from the program option master file
        ''' (data/mf/GLDSYS.PROGRAM_OPTION.txt); "" when it has none, "-1" when the file cannot be read.
        ''' </summary>
        Public Function GetProgramOption(ByVal districtNo As String, ByVal programName As String) As String
            Try
                Dim reader As New Databases.GLDSYS.PROGRAM_OPTION
                For Each line As String In StubData.ReadDataLines(PROGRAM_OPTION_FILE)
                    Dim programOption As Databases.GLDSYS.PROGRAM_OPTION = reader.FromString(line, "")
                    If programOption.DiNo.Trim = districtNo.Trim AndAlso
                       String.Equals(programOption.ProgramName.Trim, programName.Trim, StringComparison.OrdinalIgnoreCase) Then
                        Return programOption.OptionValue
                    End If
                Next
                Return ""
            Catch ex As Exception
                Return "-1"
            End Try
        End Function

        ''' <summary>The stand-in keeps no connection to a control center, so there is none to close.</summary>
        Public Sub TELTANORCloseQCC()
        End Sub

        ''' <summary>Logs a VB error (Err) that the program reports as a system error.</summary>
        Public Sub TELTANORSystemError(ByVal errorObject As ErrObject)
            TELTANORExceptionManager.WriteLog("SYSTEM ERROR " & errorObject.Number.ToString & " in " & errorObject.Source & ": " & errorObject.Description)
        End Sub

    End Module

End Namespace
