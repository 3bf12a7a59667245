' Holds the application-wide state that the tool's modules and forms share. It covers status and
' grid-column enumerations, the result codes of the phone command exchange, the single FormMain
' and FormPhoneTree instances, the shared file dialogs, and buffers that move data between
' routines. PC_Read fills BinaryReadData and PC_Write writes it back out. PopulateXmlControls
' fills XMLFunctions, and the XML module reads RunAs to choose which folder to load from. Module
' fields are initialized when the module is first used, so both forms are created and every window
' message name is registered at that moment.
Option Strict On
Option Explicit On

Imports System
Imports System.IO.Ports
Imports Microsoft.VisualBasic.MsgBoxStyle
Imports System.Threading
Imports System.Collections

Module ModuleGlobalVariables

#Region "DEFINES"
    ' ****************************************************************** '
    ' No DEFINES
    ' ****************************************************************** '
#End Region

#Region "ENUMERATIONS"
    ' ****************************************************************** '
    ''' <summary>
    ''' Status colours of PrintStatusLocal: None white, Single green, Failed red, Warning yellow.
    ''' </summary>
    Public Enum Success
        ''' <summary>
        ''' None is zero, so a Success variable that has never been set means no status.
        ''' </summary>
        None = 0
        [Single] = 1
        Failed = 2
        Warning = 3
    End Enum

    ''' <summary>Columns of the file contents grid.</summary>
    Public Enum MainFileFields
        ''' <summary>
        ''' The values are zero-based column indexes, so they must stay in step with the order of
        ''' the grid's columns.
        ''' </summary>
        LineNumber = 0
        ControlBlockLength = 1
        ControlBlockAction = 2
        ControlBlockData = 3
    End Enum

    ''' <summary>Columns of the conversion contents grid.</summary>
    Public Enum ConversionContentsFields
        LineNumber = 0
        Action = 1
        Description = 2
    End Enum

    Public Enum IMAGEPTR
        FOLDERCLOSED
        FOLDEROPEN
        GENERIC
        IMAGE
        SPEAKER
        BARFILE
        PHONEBOOK
        TEXT
        DELETE
        WEB_BACK
    End Enum

    ''' <summary>
    ''' Every failure code is negative, every success code is positive and NoErrorP2K is zero, so
    ''' the sign of a value alone separates failure from success.
    ''' </summary>
    Public Enum TCStatusP2K
        SerialPortNotOpenP2K = -1
        Fail_SendSerialP2K = -2
        Fail_ReceiveSerialP2K = -3
        Fail_ValidateCmdP2K = -4
        Fail_NoOKResponse = -5
        Fail_NotEnoughReturnData = -6
        Fail_SequenceTagMismatch = -7
        UnknownErrorP2K = -999

        NoErrorP2K = 0

        GenericSuccessP2K = 1
        Pass_SendSerialP2K = 2
        Pass_ReceiveSerialP2K = 3

        TCSuccess_NoDataP2K = 6
        TCSuccess_DataP2K = 8
        TCSuccess_DataPresentBitNotSet = 9
        TCSuccess_FailBitSet = 10
    End Enum

#End Region

#Region "TYPES"
    ' ****************************************************************** '

    Public Structure PhoneSystemFiles
        ''' <summary>
        ''' All four fields are strings, FileSize included, so a size must be converted before any
        ''' arithmetic or numeric comparison.
        ''' </summary>
        Dim FileName As String
        Dim FileAttribute As String
        Dim FileOwnerID As String
        Dim FileSize As String
    End Structure
    ' ****************************************************************** '
#End Region


#Region "DECLARE_EXTERN_VARIABLES"
    ' ****************************************************************** '
    Public EMAILNOTIFIER As Object
    Public Utilities As Object
    Public FSACPtr As Object

    Public ClassStartUpPtr As Object
    ''' <summary>
    ''' As New on a module field creates each form once, at module initialization, and all code
    ''' reaches that one instance through these fields.
    ''' </summary>
    Public FormMainPtr As New FormMain
    Public FormPhoneTreePtr As New FormPhoneTree

    Public ERR_HANDLER As Object
    Public Engine As Object

    ''' <summary>
    ''' One dialog of each kind is shared by all callers, so properties one caller sets are still
    ''' set for the next caller unless it resets them.
    ''' </summary>
    Public OpenFileDialogPtr As New System.Windows.Forms.OpenFileDialog
    Public SaveFileDialogPtr As New System.Windows.Forms.SaveFileDialog
    Public FolderBrowserDialogPtr As New System.Windows.Forms.FolderBrowserDialog

    Public TCMD_Command As New CollectionString
    Public TCMD_Opcode As New CollectionString

    Public TCMD_Batch_Application_ToolAppPath As String
    Public TCMD_Batch_Application_ToolVersion As String

    Public PCFilesArray As New CollectionString
    Public PCFilesSize As New CollectionString

    '------------------------------
    Public BatchCompleteMessage As New Microsoft.VisualBasic.Collection
    Public PlayMacroLogging As New Microsoft.VisualBasic.Collection
    ''' <summary>
    ''' PopulateXmlControls fills this with each sample's value, keyed by the sample name. Keys are
    ''' case-insensitive, and the collection is cleared on every repopulate.
    ''' </summary>
    Public XMLFunctions As New Microsoft.VisualBasic.Collection
    Public UnsolicitedResponseStatus As New Microsoft.VisualBasic.Collection

    Public IntResponse As Integer
    Public Found As Integer
    Public CmdTimeout As Single = 30    '30 SEC TIMEOUT
    Public FSACCmdTimeout As Single = 600    '600 SEC TIMEOUT FOR FSAC LOAD AND PROGRAM
    Public CmdFormat As String = ""
    Public RunAs As String
    Public CommP2KPtr As Object

    'Final Answer for COMMSPORT
    Public Ans As Short
    Public AnsGeneral As Short

    'Final Answer for COMMSPORT P2K
    Public AnsP2K As Integer
    Public AnsQC As Boolean    'Scan Response for the factory tool interfac
    Public HexIn As String = ""
    Public HexOut As String = ""

    Public FullSendData As String = ""
    Public FullReturnData As String = ""

    Public Serial_Polling_State As Boolean = False      'Global Polling State.
    Public Comm_Port_In_Use As Boolean = False
    Public Poll_After_Command As Boolean = False
    Public PollingHexData As String = ""

    Public SelectedGridRow As Integer
    ''' <summary>
    ''' Holds a whole file at one byte per element. PC_Read leaves it zero-length (not Nothing) for
    ''' an empty file, and PC_Write writes every element in index order.
    ''' </summary>
    Public BinaryReadData() As Byte

    ''' <summary>
    ''' It starts as a zero-length array rather than Nothing, so Length (0) and GetUpperBound (-1)
    ''' can be read before any batch file is loaded.
    ''' </summary>
    Public BatchFileContents() As String = New String() {}

    ''' <summary>
    ''' There is no initializer, so this is Nothing until code assigns it.
    ''' </summary>
    Public PhoneSearchArray() As PhoneSystemFiles

    Public ListViewPhoneFileListFileName As New CollectionString

    Public PhoneFilesArray As New CollectionString

    Public PreOption As String = ""
    Public Model As String = ""
    Public ReadData As String = ""
    Public SourcePath As String = ""
    Public SourceFile As String = ""
    Public TargetPath As String = ""

    Public PhoneDelimiter As String = ""
    '------------------------------

    Public TreePathNodes As Collection
    Public TreePathNames As Collection
    Public TreeViewDirectoriesElement As Integer
    Public TreeViewDirectoriesCnt As Integer
    Public TreeViewFilesElement As Integer
    Public TreeViewFilesCnt As Integer
    Public LVMouseSelection As ListViewItem
    Public TVMouseSelection As TreeNode
    Public LastTreeView As TreeView
    Public SelectedPath As String = ""

    Public SourceProcess As String = ""
    Public TargetProcess As String = ""

    ' ****************************************************************** '
#End Region

#Region "DECLARE_EXTERN_FUNCTIONS"
    ' ****************************************************************** '
    Declare Function RegisterWindowMessageA Lib "user32.dll" (ByVal lpString As String) As Integer
    ' ****************************************************************** '
#End Region

#Region "DECLARE_GLOBAL_VARIABLES"
    ' ****************************************************************** '
    Public WM_PST_MDMDEVICE_ARRIVAL As Integer = RegisterWindowMessageA("WM_PST_MDMDEVICE_ARRIVAL")
    ''' <summary>
    ''' RegisterWindowMessageA returns the same message number for the same string in every process
    ''' of the session, so windows here and in other programs can agree on these messages. It
    ''' returns zero if registration fails. Each call runs once, during module initialization.
    ''' </summary>
    Public WM_PST_DEVICE_ARRIVAL As Integer = RegisterWindowMessageA("WM_PST_DEVICE_ARRIVAL")
    Public WM_PST_DEVICE_REMOVAL As Integer = RegisterWindowMessageA("WM_PST_DEVICE_REMOVAL")
    Public WM_GNPO_MDMDEVICE_ARRIVAL As Integer = RegisterWindowMessageA("WM_GNPO_MDMDEVICE_ARRIVAL")
    Public WM_GNPO_DEVICE_ARRIVAL As Integer = RegisterWindowMessageA("WM_GNPO_DEVICE_ARRIVAL")
    Public WM_GNPO_BLAN_DEVICE_CONNECT As Integer = RegisterWindowMessageA("WM_GNPO_BLAN_DEVICE_CONNECT")
    Public WM_PST_BLAN_DEVICE_ENUMERATION As Integer = RegisterWindowMessageA("WM_PST_BLAN_DEVICE_ENUMERATION")
    Public WM_GNPO_DEVICE_REMOVAL As Integer = RegisterWindowMessageA("WM_GNPO_DEVICE_REMOVAL")
    Public WM_MLINK_MDMDEVICE_ARRIVAL As Integer = RegisterWindowMessageA("WM_MLINK_MDMDEVICE_ARRIVAL")
    Public WM_MLINK_DEVICE_ARRIVAL As Integer = RegisterWindowMessageA("WM_MLINK_DEVICE_ARRIVAL")
    Public WM_MLINK_BLAN_DEVICE_CONNECT As Integer = RegisterWindowMessageA("WM_MLINK_BLAN_DEVICE_CONNECT")
    Public WM_MLINK_DEVICE_REMOVAL As Integer = RegisterWindowMessageA("WM_MLINK_DEVICE_REMOVAL")

    Public ImageRed As Drawing.Image
    Public ImageBlue As Drawing.Image
    Public ImageGreen As Drawing.Image
    Public ImagePink As Drawing.Image
    Public ImageYellow As Drawing.Image
    ''' <summary>
    ''' Never assigned in this module, so it stays Nothing.
    ''' </summary>
    Public dummyCallBack As Drawing.Image.GetThumbnailImageAbort
    ' ****************************************************************** '
#End Region

#Region "DECLARE_GLOBAL_VARIABLES_CONSTANTS"
    ' ****************************************************************** '
    Public Const CRLF As String = Chr(13) & Chr(10)
    ''' <summary>
    ''' CRLF is the line break the XML functions write and then split on, matching the vbCrLf
    ''' NewLine they give their StringWriter.
    ''' </summary>
    Public Const TAB As Char = Chr(9)
    Public Const SEPERATOR As Char = ChrW(219)
    ' ****************************************************************** '
#End Region

End Module
