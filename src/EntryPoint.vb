' Holds the program's shared state as module-level fields: status flags, the startup and main-form
' objects, socket proxies, and callback objects whose events the module can handle. It also holds
' a master-file DataSet with three named tables, the lookup dictionaries keyed by string, and one
' security string per program code. Every field is Friend or Private, so only code inside this
' assembly can reach it.
Imports TELTANORSystem.ConstantsAndStructures.TELTANORDataStructures
Imports TELTANORSystem.Databases.GLDSYS
Imports TELTANORSystem.TELTANORNetBase

Partial Module EntryPoint
  Private _ReadyToShowForm As Boolean = False
  Private _IsSearching As Boolean = False
  Private _IsProcessing As Boolean = False
  Private source As String
  Private _ProgOption As PROGRAM_OPTION
  Private __SettingsReceived As Boolean
  Private booSimulateProgram As Boolean = False
  Private programToSim As String = ""


  Friend _QStartup As New TELTANORStartup
  Friend _frmMain As New frmMain
  Private _SearchSocket As TELTANORSocketProxy

  Friend _TaskInformation As ServerTaskInfo
  ''' <summary>
  ''' WithEvents lets methods with Handles clauses attach to these objects' events, and assigning a
  ''' new object to the field moves those handlers to it.
  ''' </summary>
  Friend WithEvents _SocketCallBack As New MySocketCallBack
  Friend WithEvents _XDSCallBack As New MyXDSCallBack
  Friend WithEvents _ServerStatusCallBack As New MyServerStatusCallBack

  Friend _MySocketProxy As TELTANORSocketProxy
  Friend _dsMasterFiles As New DataSet("MasterFiles")
  ''' <summary>
  ''' Module fields initialize in declaration order, so _dsMasterFiles must be declared above these
  ''' three lines; otherwise Tables.Add would run on Nothing and fail at startup.
  ''' </summary>
  Friend _dtM_Field_Master As DataTable = _dsMasterFiles.Tables.Add("M_Field_Master")
  Friend _dtFassetSite As DataTable = _dsMasterFiles.Tables.Add("FassetSite")
  Friend _dtFassetCategory As DataTable = _dsMasterFiles.Tables.Add("FassetCategory")
  Friend _SortDictionary As New Dictionary(Of String, IMasterfileRetriever)
  Friend _FieldPositions As New Dictionary(Of String, Integer)
  Friend _FieldSizes As New Dictionary(Of String, Integer)
  Friend _SecuritySettings As New Dictionary(Of String, String)
  ''' <summary>
  ''' These three dictionaries are never created here and stay Nothing until something assigns them.
  ''' </summary>
  Friend dctFassetSite As Dictionary(Of String, IMasterfileRetriever)
  Friend dctFassetCategory As Dictionary(Of String, IMasterfileRetriever)
  Friend dctPerPayLoc As Dictionary(Of String, IMasterfileRetriever)

  ''' <summary>
  ''' Set by main while it waits for the settings; the settings callback clears it.
  ''' </summary>
  Friend booInitializing As Boolean
  ''' <summary>
  ''' The last answer of a single-answer GL server command (ProcessGLServerCommands): its text and
  ''' whether the server reported success.
  ''' </summary>
  Friend strRetMsg As String
  Friend booValidRecord As Boolean

  Private _strHeaderYear As String
  'LocalProgOption variables
  Friend APDCTLUserSec As String
  ''' <summary>
  ''' Each of these strings stays Nothing until it is set.
  ''' </summary>
  Friend APPV10UserSec As String
  Friend APCL10UserSec As String
  Friend BCUPDTUserSec As String
  Friend AFTSUBUserSec As String
  Friend ARRISEUserSec As String
  Friend TFIMSEUserSec As String
  Friend TGIMSEUserSec As String
  Friend E542SBUserSec As String
  Friend PCL300SBUserSec As String
  Friend BO0100UserSec As String
  Friend ACN010UserSec As String
  Friend POBSUBUserSec As String
  Friend PREMNTUserSec As String
  Friend RQR930UserSec As String
  Friend SFTREQUserSec As String
  Friend CBTREQUserSec As String
  Friend APY330UserSec As String
  Friend APKE00UserSec As String
  Friend POBORDOUUserSec As String
  Friend WARBRDOUUserSec As String
  Friend VE0322UserSec As String
  Friend CLSACCTUserSec As String
  Friend DC0300UserSec As String
  Friend __StartedFromCommandLine As Boolean

End Module
