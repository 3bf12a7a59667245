Option Strict Off
Option Explicit On

Imports System.Math
Imports System.Reflection
Imports System.Globalization

Module ModuleGlobalVariables
	
	Public CurrentCultureChanged As Boolean = False
	Public oldCI As CultureInfo
	
	''' <summary>
	''' Chr(13) &amp; Chr(10) is the Windows line break; the prompts in ModulePCFunctions use it
	''' twice to put a blank line before the quoted file name.
	''' </summary>
	Public Const CRLF As String = Chr(13) & Chr(10)
	Public Const TAB As Char = Chr(9)
	Public Const SEPERATOR As Char = "Û"c

       ''' <summary>
       ''' Members start at 1, so a CommModeType variable that was never assigned, such as CommMode,
       ''' holds 0 and matches none of them.
       ''' </summary>
       Enum CommModeType
           RS232 = 1
           GNPOUSB = 2
           TCPIPUSB = 3
           TCPIP = 4
           PSTUSB = 5
           PSTTCPIPUSB = 6
           MLINKUSB = 7
           MLINKTCPIPUSB = 8
       End Enum

	''' <summary>
	''' Every failure code is negative and every success code is zero or positive, so the sign alone
	''' separates the two classes; the positive values skip 4, 5 and 7.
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

       ''' <summary>
       ''' Win32 RegisterWindowMessage in its ANSI form returns a message id for the given string.
       ''' That id is the same in every process that registers the same string, and it is 0 if
       ''' registration fails.
       ''' </summary>
       Public Declare Ansi Function RegisterWindowMessageA Lib "user32.dll" (ByVal lpString As String) As Integer

       ''' <summary>
       ''' These forms are created once, when the module is first used, and the whole program shares
       ''' them; ModulePhoneFunctions reaches the phone and PC tree and list views through
       ''' FormFSEPtr.
       ''' </summary>
       Public FormFSEPtr As New FormFSE
       Public FormAboutPtr As New FormAbout
       Public FormProductSelectionPtr As New FormProductSelection
       Public FormFilePropertiesPtr As New FormFileProperties
       ''' <summary>
       ''' Object-typed fields are late bound under Option Strict Off, so calls such as
       ''' FSACPtr.FileOpen or QCPtr.FileSearch are resolved at run time, and a missing member fails
       ''' only when it is called.
       ''' </summary>
       Public CommP2KPtr As New Object
       Public CommQCPtr As New Object
       Public ClassStartUpPtr As Object
       Public FSACPtr As Object
       Public QCPtr As Object
       Public EMAILNOTIFIER As Object
       Public ERR_HANDLER As Object

       Public RUN_AS As String = "FSE"
       Public Model As String = ""
       Public RunAs As String
       Public Engine As Object
       Public Utilities As Object

       Public FSEAppPath As String = System.Windows.Forms.Application.StartupPath
       Public FSEVersion As String = StripVersion()
       Public FSECopyright As AssemblyCopyrightAttribute = _
           CType(Attribute.GetCustomAttribute(Assembly.GetExecutingAssembly(), GetType(AssemblyCopyrightAttribute)), AssemblyCopyrightAttribute)

       Public DLLVersion As String

       ''' <summary>
       ''' These message ids are obtained at run time rather than being fixed constants, so incoming
       ''' window messages must be compared against these fields; a field holds 0 if its
       ''' registration failed.
       ''' </summary>
       Public WM_PST_MDMDEVICE_ARRIVAL As Integer = RegisterWindowMessageA("WM_PST_MDMDEVICE_ARRIVAL")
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

       Public ImageRed As Image
       Public ImageBlue As Image
       Public ImageGreen As Image
       Public ImagePink As Image
       Public ImageYellow As Image
       ''' <summary>
       ''' This is the delegate type that Image.GetThumbnailImage takes as its abort callback
       ''' argument.
       ''' </summary>
       Public dummyCallBack As Image.GetThumbnailImageAbort

       Public FullSendData As String = ""
       Public FullReturnData As String = ""
       Public CmdFormat As String = ""

       Public Serial_Polling_State As Boolean = False
       Public Comm_Port_In_Use As Boolean = False
       Public Poll_After_Command As Boolean = False
       Public PollingHexData As String = ""


       Enum IMAGEPTR
           FOLDERCLOSED = 0
           FOLDEROPEN = 1
           [GENERIC] = 2
           IMAGE = 3
           SPEAKER = 4
           BARFILE = 5
           PHONEBOOK = 6
           TEXT = 7
           [DELETE] = 8
           WEB_BACK = 9
       End Enum

       ''' <summary>
       ''' UNKNOWN and ZERO share the value 0, so a stored 0 cannot tell them apart; the other
       ''' members are powers of ten from 1 to 10000.
       ''' </summary>
       Enum OffsetType
           UNKNOWN = 0
           [ZERO] = 0
           [ONE] = 1
           [TEN] = 10
           [ONE_HUNDRED] = 100
           [ONE_THOUSAND] = 1000
           [TEN_THOUSAND] = 10000
       End Enum

       Public CommMode As CommModeType

       Public AnsGeneral As Integer
       Public Found As Integer
       Public SeemOffset As OffsetType
       Public SelectedTreeNode As System.Windows.Forms.TreeNode
       Public DialogResult As System.Windows.Forms.DialogResult

       Public CommPort As Short
       Public BaudRate As Integer
       Public BaudRateDefault As Integer
       Public CommPortInUse As Boolean = False
       Public PhoneCommunicationMode As String = "FSAC"
       ''' <summary>
       ''' FSACCmdTimeout is 600 against the general 15, which gives FSAC commands forty times the
       ''' general limit.
       ''' </summary>
       Public CmdTimeout As Single = 15
       Public FSACCmdTimeout As Single = 600
       Public FileReadMode As String
       Public CommandFormatMode As String
       Public CmdRetries As Short
       Public Ans As Integer
       Public IntResponse As Integer

       ''' <summary>
       ''' There is one row per QC file. QCRefresh fills FileName, FileType, FileAttribute,
       ''' FileOwnerID and FileSize from key=value fields, and leaves FileNameHex untouched.
       ''' </summary>
       Structure QCSystemFiles
           Dim FileName As String
           Dim FileNameHex As String
           Dim FileType As String
           Dim FileAttribute As String
           Dim FileOwnerID As String
           Dim FileSize As String
       End Structure
       ''' <summary>
       ''' QCRefresh sizes this with ReDim to one entry per search result; its upper bound is the
       ''' last valid index, not the count.
       ''' </summary>
       Public QCSearchArray() As QCSystemFiles
       Structure PhoneSystemFiles
           Dim FileName As String
           Dim FileAttribute As String
           Dim FileOwnerID As String
           Dim FileSize As String
       End Structure
       Public PhoneSearchArray() As PhoneSystemFiles
       ''' <summary>
       ''' These are VB Collections, so indexing is 1-based; P2kRefresh and QCRefresh replace both
       ''' with new empty ones before each listing.
       ''' </summary>
       Public TreePathNodes As Collection
       Public TreePathNames As Collection
       Public TreeViewDirectoriesElement As Integer
       Public TreeViewDirectoriesCnt As Integer
       Public TreeViewFilesElement As Integer
       Public TreeViewFilesCnt As Integer
       Public ItemName As String
       Public ListViewPhoneFileName As New CollectionString
       Public PhoneFilesArray As New CollectionString
       Public PreOption As String
       Public PhoneDelimiter As String

       Public ListViewPCFileName As New CollectionString
       Public PCFilesArray As New CollectionString
       Public PCFilesAttributes As New CollectionString
       Public PCFilesSize As New CollectionString
       Public PCFilesCreation As New CollectionString
       Public PCFilesModified As New CollectionString
       Public SelectedPath As String
       Public PCSelectedItem As String
       Public PCSelectedFile As String

       Public HexIn As String
       Public HexOut As String
       Public TotalFilesRead As Integer = 0
       ''' <summary>
       ''' This holds the phone file content that FSAC_Dump gets from FSACPtr.FileRead and QC_Dump
       ''' gets from QCPtr.FileCopy; both reset it to an empty string when they finish.
       ''' </summary>
       Public ReadData As String = ""
       Public ReadStatus As Boolean = False
       Public SourceProcess As String = ""
       Public TargetProcess As String = ""
       Public Source As String = ""

       Public ATMode As Boolean = False
       Public PC_Click As Boolean = True
       Public LVMouseSelection As System.Windows.Forms.ListViewItem
       Public TVMouseSelection As System.Windows.Forms.TreeNode
       Public LastTreeView As System.Windows.Forms.TreeView


#Region "FileTransfers"
       ''' <summary>
       ''' FSAC_Dump and QC_Dump join SourcePath and SourceFile with no separator, so SourcePath
       ''' must already end with one; both dumps clear these after each use.
       ''' </summary>
       Public SourcePath As String
       Public SourceFile As String
       Public TargetPath As String
#End Region

       ''' <summary>
       ''' This byte buffer is shared by PC_Read, which fills it, and PC_Paste, which writes it out;
       ''' the upper bound is the index of the last byte, and a zero-length array means an empty
       ''' file.
       ''' </summary>
       Public BinaryReadData() As Byte
   End Module
