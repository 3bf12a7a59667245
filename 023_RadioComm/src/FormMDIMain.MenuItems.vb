' Declares the form's menu items as public WithEvents fields of a partial class that inherits
' System.Windows.Forms.Form. Any part of the class can then attach Click and other handlers to
' them with Handles clauses, and other code can reach them through a form instance. Each field
' holds Nothing until a MenuItem is assigned to it. Handler binding and property access therefore
' only work after the items are created.
Partial Friend Class FormMDIMain
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' With WithEvents, assigning a new MenuItem to a field moves every Handles-declared handler to
    ''' the new object and detaches it from the old one. A field can therefore be replaced at run
    ''' time without rewiring its events.
    ''' </summary>
    Public WithEvents MenuNVSEEM As System.Windows.Forms.MenuItem
    Public WithEvents MenuCommonFeatures As System.Windows.Forms.MenuItem
    Public WithEvents MenuBackupRestore As System.Windows.Forms.MenuItem
    Public WithEvents MenuTestCommandScript As System.Windows.Forms.MenuItem
    Public WithEvents MenuHelpManual As System.Windows.Forms.MenuItem
    Public WithEvents MenuReleaseNotes As System.Windows.Forms.MenuItem
    Public WithEvents MenuAbout As System.Windows.Forms.MenuItem
    Public WithEvents MenuMA As System.Windows.Forms.MenuItem
    Public WithEvents MenuExit As System.Windows.Forms.MenuItem
    Public WithEvents MenuRS232 As System.Windows.Forms.MenuItem
    Public WithEvents MenuUSB As System.Windows.Forms.MenuItem
    Public WithEvents MenuRS232Settings As System.Windows.Forms.MenuItem
    Public WithEvents MenuUSBSettings As System.Windows.Forms.MenuItem
    Public WithEvents MenuCmdTimeout As System.Windows.Forms.MenuItem
    Public WithEvents MenuFSACCmdTimeout As System.Windows.Forms.MenuItem
    Public WithEvents MenuCmdRetries As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' The separators are plain MenuItem fields like the rest, spelled Seperator as in the rest of
    ''' the code. Renaming any field here means renaming every Handles clause and reference to it,
    ''' because WithEvents binding is resolved by name at compile time.
    ''' </summary>
    Public WithEvents MenuSeperator8 As System.Windows.Forms.MenuItem
    Public WithEvents MenuSeperator9 As System.Windows.Forms.MenuItem
    Public WithEvents MenuSeperator10 As System.Windows.Forms.MenuItem
    Public WithEvents MenuSeperator11 As System.Windows.Forms.MenuItem
    Public WithEvents MenuSeperator12 As System.Windows.Forms.MenuItem
    Public WithEvents MenuSelectCOMPort As System.Windows.Forms.MenuItem
    Public WithEvents MenuFSACCmdTime600 As System.Windows.Forms.MenuItem
    Public WithEvents MenuFSACCmdTimeUser As System.Windows.Forms.MenuItem
    Public WithEvents MenuCmdRetries0 As System.Windows.Forms.MenuItem
    Public WithEvents MenuCmdRetries1 As System.Windows.Forms.MenuItem
    Public WithEvents MenuCmdRetries2 As System.Windows.Forms.MenuItem
    Public WithEvents MenuCmdRetries3 As System.Windows.Forms.MenuItem
    Public WithEvents MenuCmdTimeout1 As System.Windows.Forms.MenuItem
    Public WithEvents MenuCmdTimeout3 As System.Windows.Forms.MenuItem
    Public WithEvents MenuCmdTimeout5 As System.Windows.Forms.MenuItem
    Public WithEvents MenuCmdTimeout10 As System.Windows.Forms.MenuItem
    Public WithEvents MenuCmdTimeout15 As System.Windows.Forms.MenuItem
    Public WithEvents MenuCmdTimeout20 As System.Windows.Forms.MenuItem
    Public WithEvents MenuCmdTimeout30 As System.Windows.Forms.MenuItem
    Public WithEvents MenuCmdTimeoutUser As System.Windows.Forms.MenuItem
    Public WithEvents MenuCOM1 As System.Windows.Forms.MenuItem
    Public WithEvents MenuCOM2 As System.Windows.Forms.MenuItem
    Public WithEvents MenuCOM3 As System.Windows.Forms.MenuItem
    Public WithEvents MenuCOM4 As System.Windows.Forms.MenuItem
    Public WithEvents MenuCloseCOM As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' Parent items and their option children are all flat fields here. Nesting comes from adding
    ''' items to another item's MenuItems collection, not from these declarations.
    ''' </summary>
    Public WithEvents MenuBaudRateP2K As System.Windows.Forms.MenuItem
    Public WithEvents MenuBaudRateP2K19200 As System.Windows.Forms.MenuItem
    Public WithEvents MenuBaudRateP2K115200 As System.Windows.Forms.MenuItem
    Public WithEvents MenuBaudRateQC As System.Windows.Forms.MenuItem
    Public WithEvents MenuBaudRateQC38400 As System.Windows.Forms.MenuItem
    Public WithEvents MenuBaudRateQC115200 As System.Windows.Forms.MenuItem
    Public WithEvents MenuBaudRateDefault As System.Windows.Forms.MenuItem
    Public WithEvents MenuBaudRateDefault19200 As System.Windows.Forms.MenuItem
    Public WithEvents MenuBaudRateDefault115200 As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' These declarations sit in the Windows Form Designer region, which the designer can
    ''' regenerate, so hand edits here may be overwritten.
    ''' </summary>
    Public WithEvents MenuForceBaudRate As System.Windows.Forms.MenuItem

#End Region

End Class
