''' <summary>
''' Holds the program-wide shared state that the other modules read and write: file-listing
''' structures, the model table, late-bound helper objects, single form and class instances created
''' when the module loads, constants and communication status codes. Data flows through these fields
''' instead of parameters. ReturnModel fills Model, PreOption and ExtraBytes from ModelsArray.
''' ErrorHandler relies on ERR_HANDLER and EMAILNOTIFIER being loaded by InitializeObjects. The
''' phone functions use CommP2KPtr, CmdTimeout and the TCStatusP2K codes.
''' </summary>
Module ModuleGlobalVars

    Public Structure PhoneSystemFiles
        '********************************************
        'Structure containing the systems
        'files and data that it contains.
        '********************************************

        Dim FileName As String
        Dim FileAttribute As String
        Dim FileOwnerID As String
        Dim FileSize As String
    End Structure
    Public PhoneSearchArray() As PhoneSystemFiles
    '********************************************

    Public Structure QCSystemFiles
        '* QC does not store text names for the system
        '* files and data that it contains.
        Dim FileName As String
        Dim FileNameHex As String
        Dim FileType As String
        Dim FileAttribute As String
        Dim FileOwnerID As String
        Dim FileSize As String
    End Structure
    Public QCSearchArray() As QCSystemFiles
    '********************************************

    Public Structure Models
        '********************************************
        'Structure containing model type and
        'extra bytes that are sometimes needed.
        '********************************************

        Dim ModelName As String
        Dim ModelExtraBytes As String
        Dim ModelPreOption As String

    End Structure
    ''' <summary>
    ''' ReturnModel scans every entry and copies the fields of each one whose ModelName equals the
    ''' selected text, so the last duplicate wins. When the array is Nothing or nothing matches,
    ''' PreOption and ExtraBytes keep their previous values.
    ''' </summary>
    Public ModelsArray() As Models

    Public BinaryReadData() As Byte

    ''' <summary>
    ''' Both are created by LoadDll and are Nothing when loading fails. ErrorHandler retries
    ''' InitializeObjects once if ERR_HANDLER is still Nothing, then falls back to a message box.
    ''' </summary>
    Public EMAILNOTIFIER As Object
    Public ERR_HANDLER As Object
    ''' <summary>
    ''' Receives DisplayData calls from PrintStatus only when RunAs is "RADIOCOMM".
    ''' </summary>
    Public Engine As Object

    ''' <summary>
    ''' SuspendPhone raises its timeout to 35 and restores CmdTimeout through this object.
    ''' </summary>
    Public CommP2KPtr As Object
    Public CommQCPtr As Object

    ''' <summary>
    ''' PrintStatusLocal writes every status line and colour to this instance's txtStatus box.
    ''' </summary>
    Public FormMainPtr As FormMain = New FormMain
    Public FormProductSelectionPtr As FormProductSelection = New FormProductSelection
    Public ClassStartUpPtr As ClassStartUp = New ClassStartUp
    Public FormFilePropertiesPtr As FormFileProperties = New FormFileProperties
    Public FSACPtr As FSAC = New FSAC
    Public QCPtr As QC = New QC

    Public OpenFileDialogPtr As System.Windows.Forms.OpenFileDialog = _
                                    New System.Windows.Forms.OpenFileDialog

    Public SaveFileDialogPtr As System.Windows.Forms.SaveFileDialog = _
                                    New System.Windows.Forms.SaveFileDialog

    Public FolderBrowserDialogPtr As System.Windows.Forms.FolderBrowserDialog = _
                                    New System.Windows.Forms.FolderBrowserDialog

    Public Const CRLF As String = vbCrLf
    Public Const TAB As Char = vbTab
    ''' <summary>
    ''' ReturnModel places this character between fields in the text it passes to ErrorHandler.
    ''' </summary>
    Public Const SEPERATOR As Char = "Û"
    ''' <summary>
    ''' NormalMode receives the opcode 0036 status here by reference. IntResponse keeps the last
    ''' SetCmdTimeout return.
    ''' </summary>
    Public Ans As Short
    Public IntResponse As Integer

    Public FileSystem_Application_ToolAppPath As String
    Public FileSystem_Application_ToolVersion As String
    ''' <summary>
    ''' "STANDALONE" makes ErrorHandler skip the external handler and return 0. The value is also
    ''' part of the AppName sent to that handler.
    ''' </summary>
    Public RunAs As String

    Public Pass As Boolean
    Public CommMode As CommModeType

    Public Enum CommModeType
        Unknown = 0
        RS232 = 1
        GNPOUSB
        TCPIPUSB
        TCPIP
        PSTUSB
        PSTTCPIPUSB
        MLINKUSB
        MLINKTCPIPUSB
        MLINKTCPIP
    End Enum

    ' Information regarding a file copy from phone to PC or pc to phone
    Public TargetPath As String = ""
    Public SourceFile As String = ""
    Public SourcePath As String = ""

    '************** Global Variable For Comm2USB ***************
    Public HexOut As String = ""
    Public HexIn As String = ""

    Public TxData(14) As Byte
    Public RxData(0) As Byte

    Public TargetProcess As String = ""
    Public FullSendData As String = ""
    Public FullReturnData As String = ""
    Public PollingHexData As String = ""

    Public Serial_Polling_State As Boolean = False
    Public Comm_Port_In_Use As Boolean = False
    Public Poll_After_Command As Boolean = False

    '************** Global Variables for Comm2QC ***************
    Public CmdTimeout As Single = 30
    Public FSACCmdTimeout As Single = 600

    '************** Serial Command List ***************
    Public TestCommandOpcodes As New Collection
    ''' <summary>
    ''' ReturnModel sets this from the matching ModelsArray entry.
    ''' </summary>
    Public PreOption As String = ""
    Public ExtraBytes As String = ""
    Public PhoneDelimiter As String = ""
    ''' <summary>
    ''' ReturnModel clears this before showing the selection form, then stores the combo box text.
    ''' </summary>
    Public Model As String = ""

    '************** Coverted Data *********************
    Public ReadData As String = ""

    Public PhoneFilesArray() As String

    Public Enum TCStatusP2K As Integer

        SerialPortNotOpenP2K = -1
        Fail_SendSerialP2K = -2
        Fail_ReceiveSerialP2K = -3
        Fail_ValidateCmdP2K = -4
        Fail_NoOKResponse = -5
        Fail_NotEnoughReturnData = -6
        Fail_SequenceTagMismatch = -7
        UnknownErrorP2K = -999

        NoErrorP2K = 0
        ''' <summary>
        ''' SuspendPhone and NormalMode return this value (1) on success and -1 on failure.
        ''' </summary>
        GenericSuccessP2K = 1
        Pass_SendSerialP2K = 2
        Pass_ReceiveSerialP2K = 3
        ''' <summary>
        ''' NormalMode counts only this value as success. The literal 6 that SuspendPhone checks has
        ''' the same value.
        ''' </summary>
        TCSuccess_NoDataP2K = 6
        TCSuccess_DataP2K = 8
        TCSuccess_DataPresentBitNotSet = 9
        TCSuccess_FailBitSet = 10
    End Enum

    Public Enum TCStatusQC As Integer
        SerialPortNotOpenQC = -1
        Fail_SendSerialQC = -2
        Fail_ReceiveSerialQC = -3
        Fail_ValidateCmdQC = -4
        UnknownErrorQC = -999

        NoErrorQC = 0
        GenericSuccessQC = 1
        Pass_SendSerialQC = 2
        Pass_ReceiveSerialQC = 3
        TCSuccess_DataQC = 8
    End Enum

End Module
