''' <summary>
''' Holds the global settings for a register-viewer layout: Boolean flags that choose a profile,
''' then three parallel tables per profile (ATLAS, AUL, PCAP2) giving each group box's caption,
''' position and size, and fixed pixel dimensions for the tab control and its controls. The three
''' tables of one profile line up by position, so row i of the Point and Size tables describes the
''' box captioned by element i of the Name array. Every member is Public and module-level, so any
''' code in the project can read or change it. The flags are independent fields, and _ATLAS and
''' _P2K05 both start True.
''' </summary>
Module Profile

    'Profile choosing
    Public _ATLAS As Boolean = True
    Public _AUL As Boolean = False
    Public _PCAP2 As Boolean = False
    Public _P2K As Boolean = False
    Public _P2K05 As Boolean = True

    'Groupbox Contents
    Public GroupBoxName_ATLAS As String() = {"[ 0 ]   Intr Status 0", "[ 1 ]   Intr Mask 0", "[ 2 ]   Intr Sense 0", "[ 3 ]   Intr Status 1", _
                                               "[ 4 ]   Intr Mask 1", "[ 5 ]   Intr Sense 1", "[ 6 ]   PU Mode Sense", "[ 7 ]   Identification", "[ 8 ]   Semaphore", "[ 9 ]   Arbitration Peripheral Audio", "[ 10 ]   Arbitration Switchers", "[ 11 ]   Arbitration Regulators 0", _
                                               "[ 12 ]   Arbitration Regulators 1", "[ 13 ]   Power Control 0", "[ 14 ]   Power Control 1", "[ 15 ]   Power Control 2", "[ 16 ]   Regen Assignment", "[ 18 ]   Memory A", "[ 19 ]   Memory B", _
                                               "[ 20 ]   RTC Time", "[ 21 ]   RTC Alarm", "[ 22 ]   RTC Day", "[ 23 ]   RTC Day Alarm", "[ 24 ]   Switchers 0", "[ 25 ]   Switchers 1", "[ 26 ]   Switchers 2", _
                                               "[ 27 ]   Switchers 3", "[ 28 ]   Switchers 4", "[ 29 ]   Switchers 5", "[ 30 ]   Regulator Setting 0", "[ 31 ]   Regulator Setting 1", "[ 32 ]   Regulator Mode 0", "[ 33 ]   Regualtor Mode 1", _
                                               "[ 34 ]   Power Miscellaneous", "[ 36 ]   Audio Rx 0", "[ 37 ]   Audio Rx 1", "[ 38 ]   Audio Tx", "[ 39 ]   SSI Network", "[ 40 ]   Audio Codec", "[ 41 ]   Audio Stereo DAC", _
                                               "[ 43 ]   ADC 0", "[ 44 ]   ADC 1", "[ 45 ]   ADC 2", "[ 46 ]   ADC 3", "[ 47 ]   ADC 4", "[ 48 ]   Charger", "[ 49 ]   USB 0", "[ 50 ]   Charger USB 1", _
                                               "[ 51 ]   LED Control 0", "[ 52 ]   LED Control 1", "[ 53 ]   LED Control 2", "[ 54 ]   LED Control 3", "[ 55 ]   LED Control 4", "[ 56 ]   LED Control 5"} '54
    ''' <summary>
    ''' Each row is (x, y) for the same-index ATLAS name, and the bound 53 gives 54 rows to match
    ''' the 54 names. VB requires an initializer to fill the declared bounds exactly, so adding a
    ''' name means adding a row here and in the size table and raising both bounds. Boxes stack by
    ''' the heights in the size table: rows 17 and 18 (Memory A and B) sit at (4, 20) and (4, 170),
    ''' and 20 + 150 = 170.
    ''' </summary>
    Public GroupBoxPoint_ATLAS As Integer(,) = New Integer(53, 1) {{4, 20}, {164, 20}, {324, 20}, {500, 20}, {660, 20}, {820, 20}, {4, 20}, {4, 20}, {4, 20}, {4, 20}, _
                                                                    {314, 20}, {624, 20}, {934, 20}, {4, 20}, {314, 20}, {314, 370}, {624, 20}, {4, 20}, {4, 170}, {4, 20}, _
                                                                    {4, 170}, {4, 320}, {4, 470}, {4, 20}, {4, 220}, {4, 420}, {4, 620}, {404, 20}, {714, 20}, {4, 20}, _
                                                                    {314, 20}, {624, 20}, {934, 20}, {4, 420}, {4, 20}, {314, 20}, {314, 380}, {624, 20}, {934, 20}, {624, 420}, _
                                                                    {4, 20}, {314, 20}, {624, 20}, {624, 220}, {624, 420}, {4, 20}, {314, 20}, {624, 20}, {4, 20}, {314, 20}, _
                                                                    {624, 20}, {624, 325}, {934, 20}, {934, 325}}
    ''' <summary>
    ''' Each row is (width, height) for the same-index name. Widths of 310 match the column steps in
    ''' the point table: row 13 is 310 wide at x = 4 and ends at 314, where row 14 starts. Rows 14
    ''' and 15 are each 350 high, so the second starts at 20 + 350 = 370.
    ''' </summary>
    Public GroupBoxSize_ATLAS As Integer(,) = New Integer(53, 1) {{160, 720}, {160, 720}, {160, 720}, {160, 720}, {160, 720}, {160, 720}, {500, 500}, {500, 500}, _
                                                                   {500, 500}, {310, 700}, {310, 700}, {310, 700}, {310, 700}, {310, 700}, {310, 350}, {310, 350}, {310, 700}, {400, 150}, {400, 150}, {400, 150}, {400, 150}, _
                                                                   {400, 150}, {400, 150}, {400, 200}, {400, 200}, {400, 200}, {400, 200}, {310, 500}, {310, 500}, {310, 400}, {310, 400}, {310, 720}, {310, 720}, {310, 400}, {310, 700}, {310, 360}, _
                                                                   {310, 480}, {310, 400}, {310, 700}, {310, 440}, {310, 505}, {310, 505}, {310, 200}, {310, 200}, {310, 200}, {310, 700}, {310, 700}, {310, 700}, {310, 620}, {310, 620}, {310, 305}, _
                                                                   {310, 305}, {310, 305}, {310, 305}}

    ''' <summary>
    ''' The AUL list is a subset of the ATLAS registers, so the bracketed register number is not the
    ''' array index. "[ 13 ]   Power Control 0" is element 8 here but element 13 in the ATLAS list.
    ''' Lookups must go by position, never by the number in the caption.
    ''' </summary>
    Public GroupBoxName_AUL As String() = {"[ 0 ]   Intr Status 0", "[ 1 ]   Intr Mask 0", "[ 2 ]   Intr Sense 0", "[ 3 ]   Intr Status 1", _
                                               "[ 4 ]   Intr Mask 1", "[ 5 ]   Intr Sense 1", "[ 6 ]   PU Mode Sense", "[ 7 ]   Revision", "[ 13 ]   Power Control 0", "[ 14 ]   Power Control 1", "[ 15 ]   Power Control 2", _
                                                "[ 18 ]   Memory A", "[ 19 ]   Memory B", "[ 20 ]   RTC Time", "[ 21 ]   RTC Alarm", "[ 22 ]   RTC Day", "[ 23 ]   RTC Day Alarm", "[ 28 ]   Switchers 4", "[ 29 ]   Switchers 5", _
                                                "[ 30 ]   Regulator Setting 0", "[ 31 ]   Regulator Setting 1", "[ 32 ]   Regulator Mode 0", "[ 33 ]   Regualtor Mode 1", "[ 36 ]   Audio Rx 0", "[ 37 ]   Audio Rx 1", _
                                                "[ 38 ]   Audio Tx", "[ 39 ]   SSI Network", "[ 40 ]   Audio Codec", "[ 41 ]   Audio Stereo DAC", "[ 43 ]   ADC 0", "[ 44 ]   ADC  1", "[ 45 ]   ADC 2", "[ 46 ]   ADC 3", "[ 48 ]   Charger", _
                                                "[ 49 ]   USB 0", "[ 50 ]   Charger USB 1", "[ 51 ]   LED Control 0", "[ 52 ]   LED Control 1", "[ 53 ]   LED Control 2", "[ 54 ]   LED Control 3", "[ 55 ]   LED Control 4", "[ 56 ]   LED Control 5"} '42
    ''' <summary>
    ''' These are 42 rows (bound 41) matching the 42 AUL names by index. Rows 11 and 12 (Memory A
    ''' and B) again stack at y = 20 and 170.
    ''' </summary>
    Public GroupBoxPoint_AUL As Integer(,) = New Integer(41, 1) {{4, 20}, {164, 20}, {324, 20}, {500, 20}, {660, 20}, {820, 20}, {4, 20}, {4, 20}, {4, 20}, {314, 20}, _
                                                                    {314, 370}, {4, 20}, {4, 170}, {4, 20}, {4, 170}, {4, 320}, {4, 470}, {4, 20}, {404, 20}, {4, 20}, _
                                                                    {314, 20}, {624, 20}, {934, 20}, {4, 20}, {314, 20}, {314, 380}, {624, 20}, {934, 20}, {624, 380}, {4, 20}, _
                                                                    {314, 20}, {624, 20}, {624, 220}, {4, 20}, {314, 20}, {624, 20}, {4, 20}, {314, 20}, {624, 20}, {624, 325}, _
                                                                    {934, 20}, {934, 325}}
    ''' <summary>
    ''' These are the AUL sizes, indexed the same way as the AUL names and points. Each entry's
    ''' height sets the gap to any box placed below it in the point table.
    ''' </summary>
    Public GroupBoxSize_AUL As Integer(,) = New Integer(41, 1) {{160, 720}, {160, 720}, {160, 720}, {160, 720}, {160, 720}, {160, 720}, {500, 500}, {500, 500}, {310, 700}, {310, 350}, _
                                                                   {310, 350}, {400, 150}, {400, 150}, {400, 150}, {400, 150}, {400, 150}, {400, 150}, {400, 500}, {400, 500}, {310, 400}, {310, 400}, {310, 720}, {310, 720}, _
                                                                   {310, 700}, {310, 360}, {310, 480}, {310, 360}, {310, 700}, {310, 480}, {310, 505}, {310, 505}, {310, 200}, {310, 200}, {310, 610}, {310, 610}, {310, 610}, _
                                                                   {310, 610}, {310, 610}, {310, 305}, {310, 305}, {310, 305}, {310, 305}}

    ''' <summary>
    ''' The PCAP2 names are not in register order: "[ 24 ]   Low Power Ctrl" is element 8, between
    ''' registers 7 and 8. Its point (4, 400) sits directly under element 4, which is at (4, 20)
    ''' with height 380. This list has 30 entries.
    ''' </summary>
    Public GroupBoxName_PCAP2 As String() = {"[ 0 ]   Intr Status", "[ 1 ]   Intr Mask", "[ 2 ]   Processor Status", "[ 3 ]   Intr Select", _
                                                "[ 4 ]   Switching Regulator Ctrl", "[ 5 ]   Regulator Bank 1 Ctrl", "[ 6 ]   Regulator Bank 2 Ctrl", "[ 7 ]   Auxiliary Regulator Ctrl", "[ 24 ]   Low Power Ctrl", "[ 8 ]   Battery Control", "[ 9 ]   Primary A/D Control", "[ 10 ]   Primary A/D Result", _
                                                "[ 18 ]   A/D Monitor Timer", "[ 11 ]   Audio Codec", "[ 12 ]   Audio Amps", "[ 13 ]   Additional Audio Ctrl", "[ 26 ]   TX Audio Amps", "[ 14 ]   RTC Time Of Day", "[ 15 ]   RTC Time Of Alarm", "[ 16 ]   RTC Day Counter", _
                                                "[ 17 ]   RTC Day Alarm", "[ 19 ]   Power Control", "[ 20 ]   USB / IO Control", "[ 21 ]   Periph Control", "[ 27 ]   General Purpose", "[ 22 ]   Aux Vreg Mask", "[ 25 ]   Periph Mask", "[ 23 ]   Revision", "[ 28 ]   Test 1", "[ 29 ]   Test 2"}
    ''' <summary>
    ''' These are 30 rows (bound 29), one per PCAP2 name. Most PCAP2 columns step by 300 (x = 4,
    ''' 304, 604, 904), while the regulator group uses 310.
    ''' </summary>
    Public GroupBoxPoint_PCAP2 As Integer(,) = New Integer(29, 1) {{4, 20}, {164, 20}, {324, 20}, {484, 20}, {4, 20}, {314, 20}, {624, 20}, {934, 20}, {4, 400}, {4, 20}, _
                                                                     {304, 20}, {604, 20}, {604, 370}, {4, 20}, {304, 20}, {604, 20}, {904, 20}, {4, 20}, {4, 180}, {4, 390}, {4, 600}, {4, 20}, {304, 20}, {604, 20}, {904, 20}, _
                                                                     {4, 20}, {304, 20}, {4, 20}, {4, 20}, {304, 20}}
    ''' <summary>
    ''' Widths of 300 here match the 300-pixel column steps in the PCAP2 point table. Row 11 is 350
    ''' high, so row 12 starts at 20 + 350 = 370.
    ''' </summary>
    Public GroupBoxSize_PCAP2 As Integer(,) = New Integer(29, 1) {{160, 720}, {160, 720}, {160, 720}, {160, 720}, {310, 380}, {310, 700}, {310, 700}, {310, 700}, {310, 450}, {300, 700}, {300, 700}, {300, 350}, {300, 350}, {300, 700}, {300, 700}, {300, 700}, {300, 700}, {400, 160}, {400, 210}, {400, 210}, {400, 160}, {300, 700}, {300, 700}, {300, 700}, {300, 700}, {300, 700}, {300, 700}, {500, 500}, {300, 500}, {300, 500}}

    'Dimension of the TabControl
    Public Const WindowHeight As Integer = 900
    Public Const ColumnWidth As Integer = 1200
    Public Const Interline As Integer = 25
    Public Const LabelLength As Integer = 95
    Public Const TextBoxBitLength As Integer = 7 'Numbers of characters
    Public Const TextBoxMaxLength As Integer = 77
    Public Const TextBoxMinLength As Integer = 21
    Public Const TextBoxNorLength As Integer = 63
    Public Const ComboBoxLength As Integer = 73
    Public Const FormHeight As Integer = 20
    ''' <summary>
    ''' The height comes from WindowHeight, giving {1290, 900}, so changing that constant resizes
    ''' this too. This is an array rather than a Const, so its elements can be reassigned at run
    ''' time.
    ''' </summary>
    Public TabConSize() As Integer = {1290, WindowHeight}
    Public RegValPoint() As Integer = {30, 30}
    Public RegValSize() As Integer = {80, 12}
    ''' <summary>
    ''' The read, write and clear buttons sit at x = 30, 70 and 110. Each step of 40 equals the
    ''' ButtonSize width, so the three buttons touch in one row at y = 60.
    ''' </summary>
    Public RdButPoint() As Integer = {30, 60}
    Public WrButPoint() As Integer = {70, 60}
    Public ClrButPoint() As Integer = {110, 60}
    ''' <summary>
    ''' This is (width, height) shared by the three buttons whose points are set above. Widening it
    ''' without moving those points makes the buttons overlap.
    ''' </summary>
    Public ButtonSize() As Integer = {40, 20}
    ''' <summary>
    ''' Starting at y = 100 leaves room below the button row, which ends at 60 + 20 = 80.
    ''' </summary>
    Public ElmStartPoint() As Integer = {25, 100}


End Module
