''' <summary>
''' Describes the AUL chip's register map as data held in one shared Chipset object, MyChipset,
''' which is created with RecordNo.RecordCount (42) records. Initialize builds the map in record
''' order from 0 to 41. For each record it calls AddRegister with a display name, a register number
''' and a record index. It then creates Element objects for that record's bit fields, attaches an
''' optional table of Values that pairs a bit-pattern string with a label, and passes each element
''' to AddElement. Element names follow R&lt;register number&gt;B&lt;byte * 8 + bit&gt;, so "R48B10"
''' is byte 1, bit 2 of register 48. Destroy undoes the build by removing every element and then
''' record indices 0 through 41.
''' </summary>
Friend Module AUL


    ''' <summary>
    ''' Initialize fills this object and Destroy empties it, and no other shown code touches it. It
    ''' is built with RecordNo.RecordCount, which is 42. That is the same count as the record
    ''' indices 0 to 41 that Initialize passes as the third argument of AddRegister and that Destroy
    ''' walks when it removes registers.
    ''' </summary>
    Friend MyChipset As New Chipset("AUL", RecordNo.RecordCount)

    ''' <summary>
    ''' Holds the same value as RecordNo.RecordCount, 42. The constructor call above and the Destroy
    ''' loop use RecordCount and the literal 41, so changing this constant alone changes neither the
    ''' chipset size nor the cleanup range.
    ''' </summary>
    Private Const NumberOfRecords As Integer = 42
    Private Const NumberOfBytesPerRecord As Integer = 1
    ''' <summary>
    ''' Maps each register number, as written in the member name, to its record index. reg0 to reg7
    ''' keep their own numbers, but from reg13 on the values run on consecutively while the register
    ''' numbers skip. For example, reg13 = 8 puts register 13 at record 8, and reg56 = 41 puts
    ''' register 56 at the last record. Register numbers 8 to 12, 16, 17, 24 to 27, 34, 35, 42 and
    ''' 47 have no member and so no record in this map.
    ''' </summary>
    Public Enum RecordNo
        reg0 = 0
        reg1 = 1
        reg2 = 2
        reg3 = 3
        reg4 = 4
        reg5 = 5
        reg6 = 6
        reg7 = 7
        ''' <summary>
        ''' This is the first member whose value differs from its register number. From here on a
        ''' member's value is its position in this list, not the register it names. Initialize
        ''' passes that position as the literal third argument of AddRegister, so "Power Control 0"
        ''' goes to record 8 because reg13 = 8.
        ''' </summary>
        reg13 = 8
        reg14 = 9
        reg15 = 10
        reg18 = 11
        reg19 = 12
        reg20 = 13
        reg21 = 14
        reg22 = 15
        reg23 = 16
        reg28 = 17
        reg29 = 18
        reg30 = 19
        reg31 = 20
        reg32 = 21
        reg33 = 22
        reg36 = 23
        reg37 = 24
        reg38 = 25
        reg39 = 26
        reg40 = 27
        reg41 = 28
        reg43 = 29
        reg44 = 30
        reg45 = 31
        reg46 = 32
        reg48 = 33
        reg49 = 34
        reg50 = 35
        reg51 = 36
        reg52 = 37
        reg53 = 38
        reg54 = 39
        reg55 = 40
        reg56 = 41
        ''' <summary>
        ''' Always one past the last record index. Its value, 42, sizes MyChipset in the constructor
        ''' call above. The Destroy loop's upper bound, 41, is this value minus one, so adding a
        ''' member before this one means raising both.
        ''' </summary>
        RecordCount = 42
    End Enum


    ''' <summary>
    ''' Builds the whole register map, one region per record, from record 0 to record 41. In each
    ''' region, AddRegister comes first and AddElement follows once per field. Every element's fifth
    ''' argument therefore equals the record index of the AddRegister call just above it (for
    ''' example, 33 for every "R48" field). The sub has no guard against running twice; Destroy is
    ''' the shown code that clears MyChipset between builds.
    ''' </summary>
    Friend Sub Initialize()

#Region "AUL Interrupt Status 0 record(0)"
        ' Register 0 at record 0. Its second argument is RecordNo.reg0, whose value 0 is also its
        ' register number. The 24 single-bit elements of this record are produced by the nested
        ' loop below instead of being written out one by one.
        MyChipset.AddRegister("INTR Status 0", RecordNo.reg0, 0)

        ' Reused for every field in the sub. Each New Element rebinds this variable to a new
        ' object, and in every case the shown code finishes adding values before it passes the
        ' object to AddElement. It never touches the old object again once the variable has been
        ' rebound.
        Dim NewElement As Element
        ' One label per bit of the three-byte record, indexed by overall bit number 0 to 23. Each
        ' label begins with its own bit number, so " 6   CHGDETI" sits at index 6. Entries such as
        ' " 1" that carry only a number still produce an element. The array must hold exactly 24
        ' strings, because the loop reads index 0 through 23 and a shorter array would raise
        ' IndexOutOfRangeException.
        Dim BitNames() As String = {" 0   ADCDONEI", _
                                    " 1", _
                                    " 2", _
                                    " 3   WHIGHI", _
                                    " 4   WLOWI", _
                                    " 5", _
                                    " 6   CHGDETI", _
                                    " 7   CHGOVI", _
                                    " 8   CHGREVI", _
                                    " 9   CHGSHORTI", _
                                    "10   CCCVI", _
                                    "11   CHRGCURRI", _
                                    "12   BPONI", _
                                    "13   LOBATLI", _
                                    "14   LOBATHI", _
                                    "15", _
                                    "16   USBI", _
                                    "17", _
                                    "18", _
                                    "19   IDI", _
                                    "20", _
                                    "21   SE1I", _
                                    "22   CKDETI", _
                                    "23"}

        ' Counts 0 to 23 across the nested loops and always equals Byte0 * 8 + Bit. That makes it
        ' both the index into BitNames and the number after "B" in each generated element name, so
        ' the name and the label always refer to the same bit.
        Dim ElementNo As Integer
        ' Byte0 selects the byte inside the three-byte record (0 to 2) and Bit the bit inside that
        ' byte (0 to 7). The pair is passed as the last two Element arguments, the same position
        ' pair that the hand-written fields further down give as literals.
        Dim Byte0, Bit As Integer
        ' Reused holder for each code/label pair. Every pair gets its own New Values before
        ' AddPossibleValue. The code string is written with exactly as many binary digits as the
        ' element's width, the fourth Element argument, in every table in this sub.
        Dim PossibleValue As Values

        '                      registerno,bitno,register,byte#,bit#,equation,whereValueString
        '                      registerno = bit no
        ElementNo = 0

        ' Walks the record low byte first and low bit first, so elements reach the chipset in
        ' overall bit order 0 to 23. Example: Byte0 = 1 and Bit = 3 give ElementNo 11, which
        ' yields name "R0B11" and label "11   CHRGCURRI".
        For Byte0 = 0 To 2
            ' Eight bits per byte. The relation ElementNo = Byte0 * 8 + Bit that the names and the
            ' BitNames index rely on only holds with this bound of 0 to 7.
            For Bit = 0 To 7
                ' Width 1, because every interrupt flag in this record is a single bit. The fifth
                ' argument 0 is the record index given to AddRegister above. No value table is
                ' attached, so these elements carry only their label.
                NewElement = New Element("R0B" & ElementNo, BitNames(ElementNo), True, 1, 0, Byte0, Bit)
                MyChipset.AddElement(NewElement)
                ' Advances after AddElement so the next pass takes the next label. The same
                ' variable is reset to 0 before each later interrupt loop. Without those resets it
                ' would start at 24 and index past the end of the next BitNames array.
                ElementNo += 1
            Next
        Next

#End Region

#Region "AUL Interrupt Mask 0 record(1)"
        'NOT USED IN CONTROLLER SOFTWARE
        MyChipset.AddRegister("INTR Mask 0", RecordNo.reg1, 1)

        ' The mask labels line up with the status labels above by index: index 3 is WHIGHI there
        ' and WHIGHM here, and index 16 is USBI and USBM. Unlike the status array, these labels
        ' carry no bit-number prefix, and unnamed bits are a single space. The array still needs
        ' exactly 24 entries for the loop below.
        BitNames = New String() {"ADCDONEM", _
                                 " ", _
                                 " ", _
                                 "WHIGHM", _
                                 "WLOWM", _
                                 " ", _
                                 "CHGDETM", _
                                 "CHGOVM", _
                                 "CHGREVM", _
                                 "CHGSHORTM", _
                                 "CCCVM", _
                                 "CHRGCURRM", _
                                 "BPONM", _
                                 "LOBATLM", _
                                 "LOBATHM", _
                                 " ", _
                                 "USBM", _
                                 " ", _
                                 " ", _
                                 "IDM", _
                                 " ", _
                                 "SE1M", _
                                 "CKDETM", _
                                 " "}

        'NOT USED IN CONTROLLER SOFTWARE
        '                      registerno,bitno,register,byte#,bit#,equation,whereValueString
        '                      registerno = bit no
        ElementNo = 0

        ' The same 24-step walk as record 0, but for record 1 and with the prefix "R1B". Example:
        ' Byte0 = 2 and Bit = 5 give ElementNo 21, name "R1B21" and label "SE1M".
        For Byte0 = 0 To 2
            For Bit = 0 To 7
                ' The fifth argument 1 has to match the record index in the "INTR Mask 0"
                ' AddRegister call above. Leaving 0 here would tag these mask bits with the status
                ' record's index.
                NewElement = New Element("R1B" & ElementNo, BitNames(ElementNo), True, 1, 1, Byte0, Bit)
                MyChipset.AddElement(NewElement)
                ' Counts from the 0 set just before this loop, so index 23 is the last label read.
                ' The same increment-after-add pattern repeats for records 2 to 5.
                ElementNo += 1
            Next
        Next

#End Region

#Region "AUL Interrupt Sense 0 record(2)"
        'USED IN INITIALIZE - PROBABLY NOT NECESSARY
        MyChipset.AddRegister("INTR Sen 0", RecordNo.reg2, 2)

        ' The sense labels follow the status positions only in part. Bits 0 to 5 are blank. Bits
        ' 16 to 20 name five separate signals, USB4V4S to IDGNDS, where the status and mask arrays
        ' have USB at 16, ID at 19 and blanks at 17, 18 and 20. Bit 22, CKDETI in the status
        ' array, is blank here.
        BitNames = New String() {" ", _
                                 " ", _
                                 " ", _
                                 " ", _
                                 " ", _
                                 " ", _
                                 "CHGDETS", _
                                 "CHGOVS", _
                                 "CHGREVS", _
                                 "CHGSHORTS", _
                                 "CCCVS", _
                                 "CHRGCURRS", _
                                 "BPONS", _
                                 "LOBATLS", _
                                 "LOBATHS", _
                                 " ", _
                                 "USB4V4S", _
                                 "USB2V0S", _
                                 "USB0V8S", _
                                 "IDFLOATS", _
                                 "IDGNDS", _
                                 "SE1S", _
                                 " ", _
                                 " "}

        'USED IN INITIALIZE - PROBABLY NOT NECESSARY
        '                      registerno,bitno,register,byte#,bit#,equation,whereValueString
        '                      registerno = bit no
        ElementNo = 0

        ' Builds "R2B0" to "R2B23" for record 2. Blank labels still become elements, so every one
        ' of the 24 bits of the record is represented, named or not.
        For Byte0 = 0 To 2
            For Bit = 0 To 7
                ' Record index 2 ties these elements to "INTR Sen 0"; the fourth argument keeps
                ' each field one bit wide.
                NewElement = New Element("R2B" & ElementNo, BitNames(ElementNo), True, 1, 2, Byte0, Bit)
                MyChipset.AddElement(NewElement)
                ElementNo += 1
            Next
        Next
#End Region

#Region "AUL Interrupt Status 1 record(3)"

        ' Register 3 at record 3. Its labels return to the number-prefixed style of status record
        ' 0, so each label shows its own bit position.
        MyChipset.AddRegister("INTR Status 1", RecordNo.reg3, 3)

        ' The printed prefix always equals the array index, which is also the element name's B
        ' number. For example, "14   CLKI" sits at index 14, which is byte 1, bit 6 and becomes
        ' "R3B14".
        BitNames = New String() {" 0   1HZI", _
                                 " 1   TODAI", _
                                 " 2", _
                                 " 3   ONOFD1I", _
                                 " 4", _
                                 " 5", _
                                 " 6   SYSRSTI", _
                                 " 7   RTCRSTI", _
                                 " 8   PCI", _
                                 " 9", _
                                 "10", _
                                 "11", _
                                 "12", _
                                 "13", _
                                 "14   CLKI", _
                                 "15", _
                                 "16", _
                                 "17   MB2I", _
                                 "18   HSDETI", _
                                 "19   HSLI", _
                                 "20", _
                                 "21", _
                                 "22", _
                                 "23"}

        '                      registerno,bitno,register,byte#,bit#,equation,whereValueString
        '                      registerno = bit no
        ElementNo = 0

        ' The third copy of the 24-bit walk. Index 17 (byte 2, bit 1) becomes "R3B17" with label
        ' "17   MB2I".
        For Byte0 = 0 To 2
            For Bit = 0 To 7
                ' The fifth argument 3 matches "INTR Status 1"; the prefix "R3B" matches its
                ' register number, which here equals the record index.
                NewElement = New Element("R3B" & ElementNo, BitNames(ElementNo), True, 1, 3, Byte0, Bit)
                MyChipset.AddElement(NewElement)
                ElementNo += 1
            Next
        Next
#End Region

#Region "AUL Interrupt Mask 1 record(4)"
        'NOT USED IN SOFTWARE
        MyChipset.AddRegister("INTR Mask 1", RecordNo.reg4, 4)

        ' The mask labels for record 4 match status record 3 position by position, with M in place
        ' of I. TODAI at index 1 pairs with TODAM, and HSLI at 19 with HSLM.
        BitNames = New String() {"1HZM", _
                                 "TODAM", _
                                 " ", _
                                 "ONOFD1M", _
                                 " ", _
                                 " ", _
                                 "SYSRSTM", _
                                 "RTCRSTM", _
                                 "PCM", _
                                 " ", _
                                 " ", _
                                 " ", _
                                 " ", _
                                 " ", _
                                 "CLKM", _
                                 " ", _
                                 " ", _
                                 "MB2M", _
                                 "HSDETM", _
                                 "HSLM", _
                                 " ", _
                                 " ", _
                                 " ", _
                                 " "}

        'NOT USED IN SOFTWARE
        '                      registerno,bitno,register,byte#,bit#,equation,whereValueString
        '                      registerno = bit no
        ElementNo = 0

        ' Element names run "R4B0" to "R4B23". Record index 4 ties them to "INTR Mask 1", and
        ' ElementNo starts at the 0 set just above.
        For Byte0 = 0 To 2
            For Bit = 0 To 7
                ' One-bit elements again; only the name prefix, the label array and the record
                ' index differ from the previous loops.
                NewElement = New Element("R4B" & ElementNo, BitNames(ElementNo), True, 1, 4, Byte0, Bit)
                MyChipset.AddElement(NewElement)
                ElementNo += 1
            Next
        Next
#End Region

#Region "AUL Interrupt Sense 1 record(5)"
        'USED IN INITIALIZE - PROBABLY NOT NECESSARY
        MyChipset.AddRegister("INTR Sen 1", RecordNo.reg5, 5)

        ' Only five bits carry names: ONOFD1S at 3, CLKS at 14, MB2SNS at 17, HSDETS at 18 and
        ' HSLS at 19. The other nineteen entries are single spaces but still become elements.
        BitNames = New String() {" ", _
                                 " ", _
                                 " ", _
                                 "ONOFD1S", _
                                 " ", _
                                 " ", _
                                 " ", _
                                 " ", _
                                 " ", _
                                 " ", _
                                 " ", _
                                 " ", _
                                 " ", _
                                 " ", _
                                 "CLKS", _
                                 " ", _
                                 " ", _
                                 "MB2SNS", _
                                 "HSDETS", _
                                 "HSLS", _
                                 " ", _
                                 " ", _
                                 " ", _
                                 " "}


        '                      registerno,bitno,register,byte#,bit#,equation,whereValueString
        '                      registerno = bit no
        ElementNo = 0

        ' The last of the six generated interrupt records. From record 6 on, each field is written
        ' out by hand with its own byte, bit and width, and most get a value table.
        For Byte0 = 0 To 2
            For Bit = 0 To 7
                ' "R5B" plus ElementNo gives "R5B0" to "R5B23", all at record index 5.
                NewElement = New Element("R5B" & ElementNo, BitNames(ElementNo), True, 1, 5, Byte0, Bit)
                MyChipset.AddElement(NewElement)
                ElementNo += 1
            Next
        Next
#End Region

#Region "AUL PU Mode Sense Rev record(6)"
        'NOT USED
        MyChipset.AddRegister("PU Mode Sense", RecordNo.reg6, 6)

        '                          ElementNo         What                    SW Access byte#    bit#   #bits
        '                          ________________  ______                  ___________        _____  _____
        NewElement = New Element("R6B0", "ICTEST State", True, 1, 6, 0, 0)
        ' R6B0 is bit 0 of byte 0 in record 6, width 1. Its two-entry table therefore labels both
        ' possible codes. The code strings are as long as the width: one digit here, five for the
        ' five-bit Revision field below.
        PossibleValue = New Values("0", "ICTEST low")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1", "ICTEST high")
        NewElement.AddPossibleValue(PossibleValue)
        ' Added only after both values, so the element reaches the chipset with its table in
        ' place. Every hand-written field below follows the same order: New Element, then
        ' AddPossibleValue calls, then AddElement.
        MyChipset.AddElement(NewElement)

        '                          ElementNo         What                    SW Access byte#    bit#   #bits
        '                          ________________  ______                  ___________        _____  _____
        NewElement = New Element("R6B1", "CLKSEL State", True, 1, 6, 0, 1)
        ' R6B1 is one bit at overall bit 1 with no table, so neither of its two codes has a label.
        MyChipset.AddElement(NewElement)

        '                          ElementNo         What                    SW Access byte#    bit#   #bits
        '                          ________________  ______                  ___________        _____  _____
        NewElement = New Element("R6B2", "PUMS State", True, 2, 6, 0, 2)
        ' R6B2 is two bits wide at byte 0, bit 2, covering overall bits 2 and 3. It has no table.
        ' Nothing else in byte 0 is described after it.
        MyChipset.AddElement(NewElement)

        '                          ElementNo         What                    SW Access byte#    bit#   #bits
        '                          ________________  ______                  ___________        _____  _____
        NewElement = New Element("R6B10", "CHRGMOD State", True, 2, 6, 1, 2)
        ' R6B10 is at byte 1, bit 2, so 1 * 8 + 2 = 10 as in its name. Being two bits wide, it
        ' covers overall bits 10 and 11.
        MyChipset.AddElement(NewElement)

        '                          ElementNo         What                    SW Access byte#    bit#   #bits
        '                          ________________  ______                  ___________        _____  _____
        NewElement = New Element("R6B12", "USBMOD State", True, 2, 6, 1, 4)
        ' R6B12 starts at overall bit 12, directly after R6B10, and covers bits 12 and 13. Record
        ' 6 describes nothing in byte 2.
        MyChipset.AddElement(NewElement)

        ''End of PU Mode Sense

        '                      registerno,bitno,register,byte#,bit#,equation,whereValueString
#End Region

#Region "AUL Revision record(7)"
        'NOT USED
        MyChipset.AddRegister("Revision", RecordNo.reg7, 7)

        '                          ElementNo         What                    SW Access byte#    bit#   #bits
        '                          ________________  _______________________ ___________        _____  _____
        NewElement = New Element("R7B0", "Revision", True, 5, 7, 0, 0)
        ' R7B0 is five bits wide, matching the five-character codes. Only the ten listed patterns
        ' have labels. The gaps at 00111 and 01010, and every code from 01100 up, have none.
        PossibleValue = New Values("00000", "Ver 1.0")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("00001", "Ver 1.0A")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("00010", "Ver 1.1")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("00011", "Ver 2.0")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("00100", "Ver 2.1")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("00101", "Ver 2.2")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("00110", "Ver 2.3")
        NewElement.AddPossibleValue(PossibleValue)
        ' The table jumps from 00110 to 01000 here, so 00111 has no label. The entries stay in
        ' rising code order.
        PossibleValue = New Values("01000", "Ver 2.3A/B")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("01001", "Ver 2.6")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("01011", "Ver 2.9")
        NewElement.AddPossibleValue(PossibleValue)
        ' Revision occupies overall bits 0 to 4. Bit 5 is not described, and ID Bits begin at bit
        ' 6.
        MyChipset.AddElement(NewElement)

        '                          ElementNo         What                    SW Access byte#    bit#   #bits
        '                          ________________  _______________________ ___________        _____  _____
        NewElement = New Element("R7B6", "ID Bits", True, 3, 7, 0, 6)
        ' R7B6 is three bits starting at byte 0, bit 6. By its width it spans overall bits 6, 7
        ' and 8, so it reaches into bit 0 of byte 1. That is why the next field starts at byte 1,
        ' bit 1.
        MyChipset.AddElement(NewElement)

        '                          ElementNo         What                    SW Access byte#    bit#   #bits
        '                          ________________  _______________________ ___________        _____  _____
        NewElement = New Element("R7B9", "Fin Version", True, 4, 7, 1, 1)
        '                          ElementNo         What                    SW Access byte#    bit#   #bits
        '                          ________________  _______________________ ___________        _____  _____
        PossibleValue = New Values("0000", "OHT")
        ' Fin Version is "R7B9": byte 1, bit 1, four bits, covering overall bits 9 to 12. Only
        ' three of its sixteen codes have labels, and they are added out of numeric order (0000,
        ' 1001, 1000). The order of the AddPossibleValue calls is kept as written.
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1001", "CHD")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1000", "ASMC")
        NewElement.AddPossibleValue(PossibleValue)

        ' The last field of record 7. Bytes 1 and 2 above overall bit 12 are not described.
        MyChipset.AddElement(NewElement)

        ''End of Revision

        '                      registerno,bitno,register,byte#,bit#,equation,whereValueString
#End Region

#Region "AUL Power Control 0 record(8)"
        'ALLOW SOFTWARE ACCESS
        MyChipset.AddRegister("Power Control 0", 13, 8)

        '                          ElementNo    What                    SW Access byte#    bit#   #bits
        '                          _________    ____________            ___________        _____  _____
        NewElement = New Element("R13B0", "PCEN", True, 1, 8, 0, 0)
        '                          PCEN    bit = 1
        '                                  bit = 0
        '                          ElementNo    What                    SW Access byte#    bit#   #bits
        '                          _________    ____________            ___________        _____  _____
        PossibleValue = New Values("1", "ON")
        ' From this record on, AddRegister receives the register number (13) and the record index
        ' (8) as literals, and 8 must equal RecordNo.reg13. PCEN lists "1" before "0". The table
        ' order follows the call order, not the numeric code.
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("0", "OFF")
        NewElement.AddPossibleValue(PossibleValue)
        ' R13B0 is overall bit 0 of register 13. Like every field from here on, its fifth
        ' argument, 8, repeats the record index of the AddRegister call above.
        MyChipset.AddElement(NewElement)

        '                          ElementNo    What                    SW Access byte#    bit#   #bits
        '                          _________    ____________            ___________        _____  _____
        NewElement = New Element("R13B1", "PCCOUNTEN", True, 1, 8, 0, 1)
        '                          ElementNo    What                    SW Access byte#    bit#   #bits
        '                          _________    ____________            ___________        _____  _____
        PossibleValue = New Values("1", "ON")
        ' PCCOUNTEN is byte 0, bit 1, overall bit 1, with the same ON-first pair as PCEN.
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("0", "OFF")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)

        '                          ElementNo    What                    SW Access byte#    bit#   #bits
        '                          _________    ____________            ___________        _____  _____
        NewElement = New Element("R13B6", "CLK32K2EN", True, 1, 8, 0, 6)
        '                          ElementNo    What                    SW Access byte#    bit#   #bits
        '                          _________    ____________            ___________        _____  _____
        PossibleValue = New Values("1", "ON")
        ' CLK32K2EN is "R13B6": byte 0, bit 6. Bits 2 to 5 and bit 7 of byte 0 are not described,
        ' and byte 1 has no fields at all in this record.
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("0", "OFF")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)


        '                          ElementNo    What                    SW Access byte#    bit#   #bits
        '                          _________    ____________            ___________        _____  _____
        NewElement = New Element("R13B16", "BPDET", True, 2, 8, 2, 0)

        ' BPDET is two bits at byte 2, bit 0, covering overall bits 16 and 17. It has no table, so
        ' none of its four codes is labelled.
        MyChipset.AddElement(NewElement)

        '                          ElementNo    What                    SW Access byte#    bit#   #bits
        '                          _________    ____________            ___________        _____  _____
        NewElement = New Element("R13B19", "BATDETEN", True, 1, 8, 2, 3)
        '                          ElementNo    What                    SW Access byte#    bit#   #bits
        '                          _________    ____________            ___________        _____  _____
        PossibleValue = New Values("1", "ON")
        ' BATDETEN is byte 2, bit 3, overall bit 2 * 8 + 3 = 19. Bit 18 is not described.
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("0", "OFF")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)

        '                          ElementNo    What                    SW Access byte#    bit#   #bits
        '                          _________    ____________            ___________        _____  _____
        NewElement = New Element("R13B20", "VCOIN", True, 3, 8, 2, 4)
        '                          ElementNo    What                    SW Access byte#    bit#   #bits
        '                          _________    ____________            ___________        _____  _____
        PossibleValue = New Values("000", "2.50V")
        ' VCOIN is three bits covering overall bits 20 to 22. From 001 upward the labels rise 0.10
        ' V per code: 101 (5) gives 2.70 + 4 * 0.10 = 3.10 V. Code 000 sits 0.20 V below 001.
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("001", "2.70V")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("010", "2.80V")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("011", "2.90V")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("100", "3.00V")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("101", "3.10V")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("110", "3.20V")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("111", "3.30V")
        NewElement.AddPossibleValue(PossibleValue)
        ' All eight three-bit codes are listed, so every VCOIN setting has a label.
        MyChipset.AddElement(NewElement)

        '                          ElementNo    What                    SW Access byte#    bit#   #bits
        '                          _________    ____________            ___________        _____  _____
        NewElement = New Element("R13B23", "COINCHEN", True, 1, 8, 2, 7)
        '                          ElementNo    What                    SW Access byte#    bit#   #bits
        '                          _________    ____________            ___________        _____  _____
        PossibleValue = New Values("1", "ON")
        ' COINCHEN takes the top bit of the record, overall bit 23, directly above VCOIN's three
        ' bits.
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("0", "OFF")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)

        ''End of Power Control 0

        '                      registerno,bitno,register,byte#,bit#,equation,whereValueString
#End Region

#Region "AUL Power Control 1 record(9)"
        ' Register 14 goes to record 9, which equals RecordNo.reg14. Three of its four fields pass
        ' False as the third Element argument.
        MyChipset.AddRegister("Power Control 1", 14, 9)

        '                          ElementNo    What                    SW Access byte#    bit#   #bits
        '                          _________    ____________            ___________        _____  _____
        NewElement = New Element("R14B0", "Power Cut Timer", False, 8, 9, 0, 0)
        ' Power Cut Timer fills all eight bits of byte 0. Its third argument is False, as it is
        ' for PC COUNT, PC MAX CNT and the memory and RTC fields in records 11 to 16. Every other
        ' element in this sub passes True.
        MyChipset.AddElement(NewElement)

        '                          ElementNo    What                    SW Access byte#    bit#   #bits
        '                          _________    ____________            ___________        _____  _____
        NewElement = New Element("R14B8", "PC COUNT", False, 4, 9, 1, 0)

        ' PC COUNT is four bits at byte 1, bit 0, covering overall bits 8 to 11. It has no table.
        MyChipset.AddElement(NewElement)
        '                          ElementNo    What                    SW Access byte#    bit#   #bits
        '                          _________    ____________            ___________        _____  _____
        NewElement = New Element("R14B12", "PC MAX CNT", False, 4, 9, 1, 4)

        ' PC MAX CNT is the upper four bits of byte 1, overall bits 12 to 15. Together with PC
        ' COUNT it fills byte 1 exactly.
        MyChipset.AddElement(NewElement)
        '                          ElementNo    What                    SW Access byte#    bit#   #bits
        '                          _________    ____________            ___________        _____  _____
        NewElement = New Element("R14B21", "MEMTST", True, 1, 9, 2, 5)

        ' MEMTST is a single bit at byte 2, bit 5, overall bit 21. Unlike the three counter fields
        ' before it in this record, it passes True.
        MyChipset.AddElement(NewElement)
        'End of Power Control 1

        '                      registerno,bitno,register,byte#,bit#,equation,whereValueString
#End Region

#Region "AUL Power Control 2 record(10)"
        ' Register 15 goes to record 10, equal to RecordNo.reg15. Only byte 0 has described
        ' fields.
        MyChipset.AddRegister("Power Control 2", 15, 10)

        '                          ElementNo    What                    SW Access byte#    bit#   #bits
        '                          _________    ____________            ___________        _____  _____
        NewElement = New Element("R15B0", "RESTART EN", True, 1, 10, 0, 0)
        '                          ElementNo    What                    SW Access byte#    bit#   #bits
        '                          _________    ____________            ___________        _____  _____
        PossibleValue = New Values("1", "ON")
        ' RESTART EN is overall bit 0, with ON listed before OFF as in record 8.
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("0", "OFF")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)

        '                          ElementNo    What                    SW Access byte#    bit#   #bits
        '                          _________    ____________            ___________        _____  _____
        NewElement = New Element("R15B1", "ON1B RST EN", True, 1, 10, 0, 1)
        '                          ElementNo    What                    SW Access byte#    bit#   #bits
        '                          _________    ____________            ___________        _____  _____
        PossibleValue = New Values("1", "ON")
        ' ON1B RST EN is overall bit 1. Bits 2 and 3 are not described.
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("0", "OFF")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)

        '                          ElementNo    What                    SW Access byte#    bit#   #bits
        '                          _________    ____________            ___________        _____  _____
        NewElement = New Element("R15B4", "ON1B DBNC time", True, 2, 10, 0, 4)
        '                          ElementNo    What                    SW Access byte#    bit#   #bits
        '                          _________    ____________            ___________        _____  _____
        PossibleValue = New Values("00", "0 ms")
        ' ON1B DBNC time is two bits at byte 0, bit 4, covering overall bits 4 and 5. Every code
        ' from 00 to 11 has a label.
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("01", "30 ms")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("10", "150 ms")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("11", "750 ms")
        NewElement.AddPossibleValue(PossibleValue)
        ' This is the last described field of register 15. Bits 6 and above are left without
        ' elements.
        MyChipset.AddElement(NewElement)
        'End of Power Control 2

        '                      registerno,bitno,register,byte#,bit#,equation,whereValueString
#End Region

#Region "AUL Memory A record(11)"
        'NOT USED
        MyChipset.AddRegister("Memory A", 18, 11)

        ' Memory A is one 24-bit field starting at byte 0, bit 0. Three bytes of eight bits each
        ' gives 24, so this single element covers the whole record. It passes False and has no
        ' value table.
        NewElement = New Element("R18B0", "Memory A", False, 24, 11, 0, 0)
        MyChipset.AddElement(NewElement)

        '                      registerno,bitno,register,byte#,bit#,equation,whereValueString
#End Region

#Region "AUL Memory B record(12)"
        ' Register 19 goes to record 12, equal to RecordNo.reg19. It has the same single
        ' full-width layout as Memory A.
        MyChipset.AddRegister("Memory B", 19, 12)

        '                          ElementNo             What                    SW Access byte#    bit#   #bits
        '                          ____________________  ______                  ___________        _____  _____
        NewElement = New Element("R19B0", "Memory B", False, 24, 12, 0, 0)
        ' 24 bits from bit 0 again, with record index 12 in place of 11.
        MyChipset.AddElement(NewElement)

        '                      registerno,bitno,register,byte#,bit#,equation,whereValueString
#End Region

#Region "AUL RTC Time record(13)"
        'NOT USED IN SOFTWARE
        MyChipset.AddRegister("RTC Time", 20, 13)

        ' Time Of Day is 17 bits from bit 0, spanning bytes 0 and 1 and bit 0 of byte 2. Seventeen
        ' bits hold 0 to 131071, enough for 86399. Sixteen bits would stop at 65535.
        NewElement = New Element("R20B0", "Time Of Day", False, 17, 13, 0, 0)

        ' Worked through the formulas noted below, a value of 49200 gives hour 49200 / 3600 = 13
        ' (integer part), minutes (49200 mod 3600) / 60 = 2400 / 60 = 40, and seconds 49200 mod 60
        ' = 0. The conversion happens outside this sub; the element only fixes where the 17 bits
        ' lie.
        MyChipset.AddElement(NewElement)

        '                      registerno,bitno,register,byte#,bit#,equation,whereValueString
        '                      Day = tod/86400
        '                      40/86400 implieddecimalPosition=11
        '                      Hour = (tod mod 86400)/3600
        '                      49200 mod 86400= 49200   49200/3600   implieddecimalPosition=0
        '                      Mins = (tod mod 3600)/60
        '                      7200/60 = 120
        '                      Secs = 120/60 = 2  tod mod 60
#End Region

#Region "AUL RTC Alarm record(14)"
        'NOT USED
        MyChipset.AddRegister("RTC Alarm", 21, 14)

        ' The alarm uses the same 17-bit layout as Time Of Day, for register 21 at record 14
        ' (RecordNo.reg21 = 14).
        NewElement = New Element("R21B0", "Time Of Day Alarm", False, 17, 14, 0, 0)
        MyChipset.AddElement(NewElement)

        '                      registerno,bitno,register,byte#,bit#,equation,whereValueString
#End Region

#Region "AUL RTC Day Counter record(15)"
        '                          ElementNo    What                    SW Access byte#    bit#   #bits
        '                          _________    ____________            ___________        _____  _____
        MyChipset.AddRegister("RTC Day", 22, 15)

        ' Day Counter is 15 bits from bit 0, holding 0 to 32767. It belongs to register 22 at
        ' record 15. Like the other RTC fields, it passes False and has no table.
        NewElement = New Element("R22B0", "Day Counter", False, 15, 15, 0, 0)
        MyChipset.AddElement(NewElement)

        '                      registerno,bitno,register,byte#,bit#,equation,whereValueString
        '                      Years = Days/365; Days = days/365 mod 365
        '                      System began in 02 which was leap year so every 4 years add a day.
        '                          ElementNo    What                    SW Access byte#    bit#   #bits
        '                          _________    ____________            ___________        _____  _____

#End Region

#Region "AUL RTC Alarm record(16)"
        'NOT USED
        MyChipset.AddRegister("RTC Alarm", 23, 16)

        '                          ElementNo    What                    SW Access byte#    bit#   #bits
        '                          _________    ____________            ___________        _____  _____
        NewElement = New Element("R23B0", "Day Alarm", False, 15, 16, 0, 0)
        ' Day Alarm mirrors Day Counter's 15-bit layout for register 23 at record 16. Records 14
        ' and 16 both carry the display name "RTC Alarm" and differ only by register number and
        ' record index.
        MyChipset.AddElement(NewElement)

        '                      registerno,bitno,register,byte#,bit#,equation,whereValueString
#End Region

#Region "AUL Switchers 4 record(17)"
        'NOT USED
        MyChipset.AddRegister("Switchers 4", 28, 17)

        ' Switchers 4 is register 28 at record 17. BUCKMODE takes overall bits 0 and 1, and each
        ' of its four codes has a label.
        NewElement = New Element("R28B0", "BUCKMODE", True, 2, 17, 0, 0)
        PossibleValue = New Values("00", "OFF")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("01", "PWM, No PS, 350mA Max")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("10", "PWN, PS Allowed, 350mA Max")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("11", "Low Power PFM mode, 25mA Max")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)

        ' BUCKSTBYMODE takes the next two bits, overall bits 2 and 3. Its labels repeat BUCKMODE's
        ' modes without the current limits.
        NewElement = New Element("R28B2", "BUCKSTBYMODE", True, 2, 17, 0, 2)
        PossibleValue = New Values("00", "OFF")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("01", "PWM, No PS")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("10", "PWN, PS Allowed")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("11", "Low Power PFM mode")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)

        ' SW1A PANIC is byte 1, bit 0, so 1 * 8 + 0 = 8 as in "R28B8". Here "0" is added before
        ' "1", the reverse of the ON-first order used in records 8 and 10.
        NewElement = New Element("R28B8", "SW1A PANIC", True, 1, 17, 1, 0)
        PossibleValue = New Values("0", "OFF")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1", "ON")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)

        ' PLL EN is byte 2, bit 2, overall bit 18. Bits 4 to 7 of byte 0 and bits 1 to 7 of byte 1
        ' are not described.
        NewElement = New Element("R28B18", "PLL EN", True, 1, 17, 2, 2)
        PossibleValue = New Values("0", "OFF")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1", "ON")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)

        ' PLLX is three bits covering overall bits 19 to 21. Each label is the code's value plus
        ' 28: 000 gives 28, 101 (5) gives 33, and 111 gives 35.
        NewElement = New Element("R28B19", "PLLX", True, 3, 17, 2, 3)
        PossibleValue = New Values("000", "28")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("001", "29")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("010", "30")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("011", "31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("100", "32")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("101", "33")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("110", "34")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("111", "35")
        NewElement.AddPossibleValue(PossibleValue)
        ' All eight PLLX codes are labelled. Bits 22 and 23 of this record are not described.
        MyChipset.AddElement(NewElement)

        ''End of Switchers 4

#End Region

#Region "AUL Switchers 5 record(18)"
        'NOT USED
        'NOT ACCESSED IN POWER CONTROLLER SOFTWARE SO NOT DOCUMENTED
        MyChipset.AddRegister("Switchers 5", 29, 18)

        ' Switchers 5 is register 29 at record 18, and it describes only byte 2. BOOSTLPMODE is
        ' byte 2, bit 2, overall bit 18.
        NewElement = New Element("R29B18", "BOOSTLPMODE", True, 1, 18, 2, 2)
        PossibleValue = New Values("0", "Normal mode")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1", "Low Power mode")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)

        ' BOOSTOP is overall bit 19. Its two labels name output voltages rather than ON/OFF.
        NewElement = New Element("R29B19", "BOOSTOP", True, 1, 18, 2, 3)
        PossibleValue = New Values("0", "5V")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1", "5.5V")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)

        ' BOOSTEN is overall bit 20, listed OFF first.
        NewElement = New Element("R29B20", "BOOSTEN", True, 1, 18, 2, 4)
        PossibleValue = New Values("0", "OFF")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1", "ON")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)

        ' BOOSTSTBY is overall bit 21. Its labels describe how the field relates to the Standby
        ' pin.
        NewElement = New Element("R29B21", "BOOSTSTBY", True, 1, 18, 2, 5)
        PossibleValue = New Values("0", "Enable unaffected by Standby pin")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1", "Disabled by Standby pin")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)

        ' CLKDRV is two bits covering overall bits 22 and 23, the top of the record. It has no
        ' table.
        NewElement = New Element("R29B22", "CLKDRV", True, 2, 18, 2, 6)
        MyChipset.AddElement(NewElement)

        ''End of Switchers 5

#End Region

#Region "AUL Regulator Setting 0 record(19)"
        ' Regulator Setting 0 is register 30 at record 19 (RecordNo.reg30 = 19). Its fields are
        ' added from the highest bit down, so the chipset receives them in descending bit order.
        ' Most earlier records were added in ascending order.
        MyChipset.AddRegister("Regulator Setting 0", 30, 19)

        ' VCAM is two bits at byte 2, bit 0, covering overall bits 16 and 17. All four codes are
        ' labelled.
        NewElement = New Element("R30B16", "VCAM", True, 2, 19, 2, 0)
        PossibleValue = New Values("00", "2.55V")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("01", "2.65V")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("10", "2.75V")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("11", "3.10V")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)

        ' VM is one bit at byte 1, bit 7, overall bit 15. It has no table.
        NewElement = New Element("R30B15", "VM", True, 1, 19, 1, 7)
        MyChipset.AddElement(NewElement)

        ' VSIM is overall bit 14 (byte 1, bit 6), with one voltage label per code.
        NewElement = New Element("R30B14", "VSIM", True, 1, 19, 1, 6)
        PossibleValue = New Values("0", "1.875V")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1", "2.85V")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)

        ' VGRFX is two bits at byte 1, bit 3, covering overall bits 11 and 12. "R30B11" is 1 * 8 +
        ' 3.
        NewElement = New Element("R30B11", "VGRFX", True, 2, 19, 1, 3)
        PossibleValue = New Values("00", "1.275V")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("01", "1.55V")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("10", "1.7V")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("11", "1.875V")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)

        ' VBT is overall bit 9 (byte 1, bit 1). Bit 10 is not described.
        NewElement = New Element("R30B9", "VBT", True, 1, 19, 1, 1)
        PossibleValue = New Values("0", "1.55V")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1", "1.875V")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)

        ' VGSDRAM is two bits at byte 0, bit 4, covering overall bits 4 and 5.
        NewElement = New Element("R30B4", "VGSDRAM", True, 2, 19, 0, 4)
        PossibleValue = New Values("00", "1.4V")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("01", "1.55V")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("10", "1.70V")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("11", "1.80V")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)

        ' PIO V is overall bit 2, the lowest described bit of this record. Bits 0, 1, 3 and 6 to 8
        ' have no elements.
        NewElement = New Element("R30B2", "PIO V", True, 1, 19, 0, 2)
        PossibleValue = New Values("0", "1.875V")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1", "2.775V")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)

        ''End of Regulator Setting 0

#End Region

#Region "AUL Regulator Setting 1 record(20)"
        '                          ElementNo          What                    SW Access byte#    bit#   #bits
        '                          _________          ____________            ___________        _____  _____
        MyChipset.AddRegister("Regulator Setting 1", 31, 20)

        '                          ElementNo          What                    SW Access byte#    bit#   #bits
        '                          _________          ____________            ___________        _____  _____
        NewElement = New Element("R31B16", "VIBPIN Control", True, 1, 20, 2, 0)
        '                          ElementNo          What                    SW Access byte#    bit#   #bits
        '                          _________          ____________            ___________        _____  _____
        PossibleValue = New Values("0", "VIBEN pin cannot enable Vibrator Reg")
        ' Regulator Setting 1 is register 31 at record 20. VIBPIN Control is a single bit at byte
        ' 2, bit 0, overall bit 16.
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1", "VIBEN pin can enable Vibrator Reg")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)

        '                          ElementNo          What                    SW Access byte#    bit#   #bits
        '                          _________          ____________            ___________        _____  _____
        NewElement = New Element("R31B9", "VVCO", True, 3, 20, 1, 1)
        '                          ElementNo          What                      SW Access byte#    bit#   #bits
        '                          _________          ____________              ___________        _____  _____
        PossibleValue = New Values("000", "2.70V")
        ' VVCO is three bits at byte 1, bit 1, covering overall bits 9 to 11. Only codes 000 to
        ' 100 have labels; 101, 110 and 111 have none.
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("001", "2.775V")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("010", "2.90V")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("011", "3.0V")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("100", "3.10V")
        NewElement.AddPossibleValue(PossibleValue)
        ' The table stops after five of the eight codes, as noted above.
        MyChipset.AddElement(NewElement)

        '                          ElementNo          What                    SW Access byte#    bit#   #bits
        '                          _________          ____________            ___________        _____  _____
        NewElement = New Element("R31B6", "VBTPA", True, 2, 20, 0, 6)
        '                          ElementNo          What                      SW Access byte#    bit#   #bits
        '                          _________          ____________              ___________        _____  _____
        PossibleValue = New Values("00", "2.775V")
        ' VBTPA is two bits at byte 0, bit 6, covering overall bits 6 and 7. Bit 8 is not
        ' described.
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("01", "2.9V")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("10", "3.0V")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("11", "3.1V")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)

        '                          ElementNo          What                    SW Access byte#    bit#   #bits
        '                          _________          ____________            ___________        _____  _____
        NewElement = New Element("R31B2", "VRF", True, 1, 20, 0, 2)
        '                          ElementNo          What                      SW Access byte#    bit#   #bits
        '                          _________          ____________              ___________        _____  _____
        PossibleValue = New Values("0", "2.70V")
        ' VRF is overall bit 2.
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1", "2.775V")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)

        '                          ElementNo          What                    SW Access byte#    bit#   #bits
        '                          _________          ____________            ___________        _____  _____
        NewElement = New Element("R31B0", "VVIB", True, 2, 20, 0, 0)
        ' VVIB is two bits covering overall bits 0 and 1.
        PossibleValue = New Values("00", "1.3V")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("01", "2.0V")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("10", "3.0V")
        NewElement.AddPossibleValue(PossibleValue)
        ' The label for 11 is "2.0 V", with a space, while 01 is "2.0V". The two strings are
        ' therefore not equal, even though they read alike.
        PossibleValue = New Values("11", "2.0 V")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)

        '                      registerno,bitno,register,byte#,bit#,equation,whereValueString
#End Region

#Region "AUL Regulator Mode 0 record(21)"
        '                          ElementNo         What                    SW Access byte#    bit#   #bits
        '                          ________________  _______________________ ___________        _____  _____
        MyChipset.AddRegister("Regulator Mode 0", 32, 21)

        '                          ElementNo         What                    SW Access byte#    bit#   #bits
        '                          ________________  _______________________ ___________        _____  _____
        NewElement = New Element("R32B20", "VGRFX MODE", True, 1, 21, 2, 4)
        '                          ElementNo         What                      SW Access byte#    bit#   #bits
        '                          ________________  _______________________ ___________        _____  _____
        PossibleValue = New Values("0", "LOW")
        ' Regulator Mode 0 is register 32 at record 21. It holds single-bit fields in descending
        ' bit order from 20 down to 0, mostly in MODE, STBY and EN groups per regulator. VGRFX
        ' MODE is "R32B20": byte 2, bit 4.
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1", "HIGH")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)

        '                          ElementNo         What                    SW Access byte#    bit#   #bits
        '                          ________________  _______________________ ___________        _____  _____
        NewElement = New Element("R32B19", "VGRFX STBY", True, 1, 21, 2, 3)
        '                          ElementNo         What                      SW Access byte#    bit#   #bits
        '                          ________________  _______________________ ___________        _____  _____
        PossibleValue = New Values("0", "NO")
        ' VGRFX STBY is overall bit 19. STBY and EN fields label 0 as NO and 1 as YES, while MODE
        ' fields use LOW and HIGH.
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1", "YES")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)

        '                          ElementNo         What                    SW Access byte#    bit#   #bits
        '                          ________________  _______________________ ___________        _____  _____
        NewElement = New Element("R32B18", "VGRFX EN", True, 1, 21, 2, 2)
        '                          ElementNo         What                      SW Access byte#    bit#   #bits
        '                          ________________  _______________________ ___________        _____  _____
        PossibleValue = New Values("0", "NO")
        ' VGRFX EN is overall bit 18, ending the VGRFX group.
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1", "YES")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)

        '                          ElementNo         What                    SW Access byte#    bit#   #bits
        '                          ________________  _______________________ ___________        _____  _____
        NewElement = New Element("R32B17", "VBT MODE", True, 1, 21, 2, 1)
        '                          ElementNo         What                      SW Access byte#    bit#   #bits
        '                          ________________  _______________________ ___________        _____  _____
        PossibleValue = New Values("0", "LOW")
        ' VBT MODE is overall bit 17.
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1", "HIGH")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)

        '                          ElementNo         What                    SW Access byte#    bit#   #bits
        '                          ________________  _______________________ ___________        _____  _____
        NewElement = New Element("R32B16", "VBT STBY", True, 1, 21, 2, 0)
        '                          ElementNo         What                      SW Access byte#    bit#   #bits
        '                          ________________  _______________________ ___________        _____  _____
        PossibleValue = New Values("0", "NO")
        ' VBT STBY is overall bit 16, byte 2, bit 0.
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1", "YES")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)

        '                          ElementNo         What                    SW Access byte#    bit#   #bits
        '                          ________________  _______________________ ___________        _____  _____
        NewElement = New Element("R32B15", "VBT EN", True, 1, 21, 1, 7)
        '                          ElementNo         What                      SW Access byte#    bit#   #bits
        '                          ________________  _______________________ ___________        _____  _____
        PossibleValue = New Values("0", "NO")
        ' VBT EN is byte 1, bit 7, overall bit 15. The VBT group spans the byte boundary.
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1", "YES")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)

        '                          ElementNo         What                    SW Access byte#    bit#   #bits
        '                          ________________  _______________________ ___________        _____  _____
        NewElement = New Element("R32B13", "REF1V2 STBY", True, 1, 21, 1, 5)
        '                          ElementNo         What                      SW Access byte#    bit#   #bits
        '                          ________________  _______________________ ___________        _____  _____
        PossibleValue = New Values("0", "NO")
        ' REF1V2 STBY is overall bit 13. Bit 14 is not described, and this group has no MODE
        ' field.
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1", "YES")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)

        '                          ElementNo         What                    SW Access byte#    bit#   #bits
        '                          ________________  _______________________ ___________        _____  _____
        NewElement = New Element("R32B12", "REF1V2 EN", True, 1, 21, 1, 4)
        '                          ElementNo         What                      SW Access byte#    bit#   #bits
        '                          ________________  _______________________ ___________        _____  _____
        PossibleValue = New Values("0", "NO")
        ' REF1V2 EN is overall bit 12.
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1", "YES")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)

        '                          ElementNo         What                    SW Access byte#    bit#   #bits
        '                          ________________  _______________________ ___________        _____  _____
        NewElement = New Element("R32B11", "GSDRAM MODE", True, 1, 21, 1, 3)
        '                          ElementNo         What                      SW Access byte#    bit#   #bits
        '                          ________________  _______________________ ___________        _____  _____
        PossibleValue = New Values("0", "LOW")
        ' GSDRAM MODE is overall bit 11.
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1", "HIGH")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)

        '                          ElementNo         What                    SW Access byte#    bit#   #bits
        '                          ________________  _______________________ ___________        _____  _____
        NewElement = New Element("R32B10", "GSDRAM STBY", True, 1, 21, 1, 2)
        '                          ElementNo         What                      SW Access byte#    bit#   #bits
        '                          ________________  _______________________ ___________        _____  _____
        PossibleValue = New Values("0", "NO")
        ' GSDRAM STBY is overall bit 10.
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1", "YES")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)

        '                          ElementNo         What                    SW Access byte#    bit#   #bits
        '                          ________________  _______________________ ___________        _____  _____
        NewElement = New Element("R32B9", "GSDRAM EN", True, 1, 21, 1, 1)
        '                          ElementNo         What                      SW Access byte#    bit#   #bits
        '                          ________________  _______________________ ___________        _____  _____
        PossibleValue = New Values("0", "NO")
        ' GSDRAM EN is overall bit 9.
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1", "YES")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)

        '                          ElementNo         What                    SW Access byte#    bit#   #bits
        '                          ________________  _______________________ ___________        _____  _____
        NewElement = New Element("R32B8", "VPIO MODE", True, 1, 21, 1, 0)
        '                          ElementNo         What                      SW Access byte#    bit#   #bits
        '                          ________________  _______________________ ___________        _____  _____
        PossibleValue = New Values("0", "LOW")
        ' VPIO MODE is byte 1, bit 0, overall bit 8.
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1", "HIGH")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)

        '                          ElementNo         What                    SW Access byte#    bit#   #bits
        '                          ________________  _______________________ ___________        _____  _____
        NewElement = New Element("R32B7", "VPIO STBY", True, 1, 21, 0, 7)
        '                          ElementNo         What                      SW Access byte#    bit#   #bits
        '                          ________________  _______________________ ___________        _____  _____
        PossibleValue = New Values("0", "NO")
        ' VPIO STBY is byte 0, bit 7, overall bit 7.
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1", "YES")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)

        '                          ElementNo         What                    SW Access byte#    bit#   #bits
        '                          ________________  _______________________ ___________        _____  _____
        NewElement = New Element("R32B6", "VPIO EN", True, 1, 21, 0, 6)
        '                          ElementNo         What                      SW Access byte#    bit#   #bits
        '                          ________________  _______________________ ___________        _____  _____
        PossibleValue = New Values("0", "NO")
        ' VPIO EN is overall bit 6.
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1", "YES")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)

        '                          ElementNo         What                    SW Access byte#    bit#   #bits
        '                          ________________  _______________________ ___________        _____  _____
        NewElement = New Element("R32B5", "VIO MODE", True, 1, 21, 0, 5)
        '                          ElementNo         What                      SW Access byte#    bit#   #bits
        '                          ________________  _______________________ ___________        _____  _____
        PossibleValue = New Values("0", "LOW")
        ' VIO MODE is overall bit 5.
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1", "HIGH")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)

        '                          ElementNo         What                    SW Access byte#    bit#   #bits
        '                          ________________  _______________________ ___________        _____  _____
        NewElement = New Element("R32B4", "VIO STBY", True, 1, 21, 0, 4)
        '                          ElementNo         What                      SW Access byte#    bit#   #bits
        '                          ________________  _______________________ ___________        _____  _____
        PossibleValue = New Values("0", "NO")
        ' VIO STBY is overall bit 4.
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1", "YES")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)

        '                          ElementNo         What                    SW Access byte#    bit#   #bits
        '                          ________________  _______________________ ___________        _____  _____
        NewElement = New Element("R32B3", "VIO EN", True, 1, 21, 0, 3)
        '                          ElementNo         What                      SW Access byte#    bit#   #bits
        '                          ________________  _______________________ ___________        _____  _____
        PossibleValue = New Values("0", "NO")
        ' VIO EN is overall bit 3.
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1", "YES")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)

        '                          ElementNo         What                    SW Access byte#    bit#   #bits
        '                          ________________  _______________________ ___________        _____  _____
        NewElement = New Element("R32B2", "VAUDIO MODE", True, 1, 21, 0, 2)
        '                          ElementNo         What                      SW Access byte#    bit#   #bits
        '                          ________________  _______________________ ___________        _____  _____
        PossibleValue = New Values("0", "LOW")
        ' VAUDIO MODE is overall bit 2.
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1", "HIGH")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)

        '                          ElementNo         What                    SW Access byte#    bit#   #bits
        '                          ________________  _______________________ ___________        _____  _____
        NewElement = New Element("R32B1", "VAUDIO STBY", True, 1, 21, 0, 1)
        '                          ElementNo         What                      SW Access byte#    bit#   #bits
        '                          ________________  _______________________ ___________        _____  _____
        PossibleValue = New Values("0", "NO")
        ' VAUDIO STBY is overall bit 1.
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1", "YES")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)

        '                          ElementNo         What                    SW Access byte#    bit#   #bits
        '                          ________________  _______________________ ___________        _____  _____
        NewElement = New Element("R32B0", "VAUDIO EN", True, 1, 21, 0, 0)
        '                          ElementNo         What                      SW Access byte#    bit#   #bits
        '                          ________________  _______________________ ___________        _____  _____
        PossibleValue = New Values("0", "NO")
        ' VAUDIO EN is overall bit 0, the last field of record 21. Bits 21 to 23 are not
        ' described.
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1", "YES")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)

        '                      registerno,bitno,register,byte#,bit#,equation,whereValueString
#End Region

#Region "AUL Regulator Mode 1 record(22)"
        '                          ElementNo         What                    SW Access byte#    bit#   #bits
        '                          ________________  _______________________ ___________        _____  _____
        MyChipset.AddRegister("Regulator Mode 1", 33, 22)

        '                          ElementNo         What                    SW Access byte#    bit#   #bits
        '                          ________________  _______________________ ___________        _____  _____
        NewElement = New Element("R33B23", "VVCO MODE", True, 1, 22, 2, 7)
        '                          ElementNo         What                      SW Access byte#    bit#   #bits
        '                          ________________  _______________________ ___________        _____  _____
        PossibleValue = New Values("0", "LOW")
        ' Regulator Mode 1 is register 33 at record 22. It again holds single bits in descending
        ' order, in MODE, STBY and EN groups. VVCO MODE takes the top bit: byte 2, bit 7, overall
        ' bit 23.
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1", "HIGH")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)

        '                          ElementNo         What                    SW Access byte#    bit#   #bits
        '                          ________________  _______________________ ___________        _____  _____
        NewElement = New Element("R33B22", "VVCO STBY", True, 1, 22, 2, 6)
        '                          ElementNo         What                      SW Access byte#    bit#   #bits
        '                          ________________  _______________________ ___________        _____  _____
        PossibleValue = New Values("0", "NO")
        ' VVCO STBY is overall bit 22.
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1", "YES")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)

        '                          ElementNo         What                    SW Access byte#    bit#   #bits
        '                          ________________  _______________________ ___________        _____  _____
        NewElement = New Element("R33B21", "VVCO EN", True, 1, 22, 2, 5)
        '                          ElementNo         What                      SW Access byte#    bit#   #bits
        '                          ________________  _______________________ ___________        _____  _____
        PossibleValue = New Values("0", "NO")
        ' VVCO EN is overall bit 21.
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1", "YES")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)

        '                          ElementNo         What                    SW Access byte#    bit#   #bits
        '                          ________________  _______________________ ___________        _____  _____
        NewElement = New Element("R33B20", "VBTPA MODE", True, 1, 22, 2, 4)
        '                          ElementNo         What                      SW Access byte#    bit#   #bits
        '                          ________________  _______________________ ___________        _____  _____
        PossibleValue = New Values("0", "LOW")
        ' VBTPA MODE is overall bit 20.
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1", "HIGH")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)

        '                          ElementNo         What                    SW Access byte#    bit#   #bits
        '                          ________________  _______________________ ___________        _____  _____
        NewElement = New Element("R33B19", "VBTPA STBY", True, 1, 22, 2, 3)
        '                          ElementNo         What                      SW Access byte#    bit#   #bits
        '                          ________________  _______________________ ___________        _____  _____
        PossibleValue = New Values("0", "NO")
        ' VBTPA STBY is overall bit 19.
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1", "YES")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)

        '                          ElementNo         What                    SW Access byte#    bit#   #bits
        '                          ________________  _______________________ ___________        _____  _____
        NewElement = New Element("R33B18", "VBTPA EN", True, 1, 22, 2, 2)
        '                          ElementNo         What                      SW Access byte#    bit#   #bits
        '                          ________________  _______________________ ___________        _____  _____
        PossibleValue = New Values("0", "NO")
        ' VBTPA EN is overall bit 18. Bits 15 to 17 are not described.
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1", "YES")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)

        '                          ElementNo         What                    SW Access byte#    bit#   #bits
        '                          ________________  _______________________ ___________        _____  _____
        NewElement = New Element("R33B14", "VRF MODE", True, 1, 22, 1, 6)
        '                          ElementNo         What                      SW Access byte#    bit#   #bits
        '                          ________________  _______________________ ___________        _____  _____
        PossibleValue = New Values("0", "LOW")
        ' VRF MODE is byte 1, bit 6, overall bit 14.
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1", "HIGH")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)

        '                          ElementNo         What                    SW Access byte#    bit#   #bits
        '                          ________________  _______________________ ___________        _____  _____
        NewElement = New Element("R33B13", "VRF STBY", True, 1, 22, 1, 5)
        '                          ElementNo         What                      SW Access byte#    bit#   #bits
        '                          ________________  _______________________ ___________        _____  _____
        PossibleValue = New Values("0", "NO")
        ' VRF STBY is overall bit 13.
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1", "YES")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)

        '                          ElementNo         What                    SW Access byte#    bit#   #bits
        '                          ________________  _______________________ ___________        _____  _____
        NewElement = New Element("R33B12", "VRF EN", True, 1, 22, 1, 4)
        '                          ElementNo         What                      SW Access byte#    bit#   #bits
        '                          ________________  _______________________ ___________        _____  _____
        PossibleValue = New Values("0", "NO")
        ' VRF EN is overall bit 12.
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1", "YES")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)

        '                          ElementNo         What                    SW Access byte#    bit#   #bits
        '                          ________________  _______________________ ___________        _____  _____
        NewElement = New Element("R33B11", "VVIB EN", True, 1, 22, 1, 3)
        '                          ElementNo         What                      SW Access byte#    bit#   #bits
        '                          ________________  _______________________ ___________        _____  _____
        PossibleValue = New Values("0", "NO")
        ' VVIB EN is overall bit 11. VVIB has only this EN field here, and bits 9 and 10 are not
        ' described.
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1", "YES")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)


        '                          ElementNo         What                    SW Access byte#    bit#   #bits
        '                          ________________  _______________________ ___________        _____  _____
        NewElement = New Element("R33B8", "VCAM MODE", True, 1, 22, 1, 0)
        '                          ElementNo         What                      SW Access byte#    bit#   #bits
        '                          ________________  _______________________ ___________        _____  _____
        PossibleValue = New Values("0", "LOW")
        ' VCAM MODE is byte 1, bit 0, overall bit 8.
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1", "HIGH")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)

        '                          ElementNo         What                    SW Access byte#    bit#   #bits
        '                          ________________  _______________________ ___________        _____  _____
        NewElement = New Element("R33B7", "VCAM STBY", True, 1, 22, 0, 7)
        '                          ElementNo         What                      SW Access byte#    bit#   #bits
        '                          ________________  _______________________ ___________        _____  _____
        PossibleValue = New Values("0", "NO")
        ' VCAM STBY is byte 0, bit 7, overall bit 7.
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1", "YES")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)

        '                          ElementNo         What                    SW Access byte#    bit#   #bits
        '                          ________________  _______________________ ___________        _____  _____
        NewElement = New Element("R33B6", "VCAM EN", True, 1, 22, 0, 6)
        '                          ElementNo         What                      SW Access byte#    bit#   #bits
        '                          ________________  _______________________ ___________        _____  _____
        PossibleValue = New Values("0", "NO")
        ' VCAM EN is overall bit 6. Bit 5 is not described.
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1", "YES")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)

        '                          ElementNo         What                    SW Access byte#    bit#   #bits
        '                          ________________  _______________________ ___________        _____  _____
        NewElement = New Element("R33B4", "VM STBY", True, 1, 22, 0, 4)
        '                          ElementNo         What                      SW Access byte#    bit#   #bits
        '                          ________________  _______________________ ___________        _____  _____
        PossibleValue = New Values("0", "NO")
        ' VM STBY is overall bit 4. VM has no MODE field in this record.
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1", "YES")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)

        '                          ElementNo         What                    SW Access byte#    bit#   #bits
        '                          ________________  _______________________ ___________        _____  _____
        NewElement = New Element("R33B3", "VM EN", True, 1, 22, 0, 3)
        '                          ElementNo         What                      SW Access byte#    bit#   #bits
        '                          ________________  _______________________ ___________        _____  _____
        PossibleValue = New Values("0", "NO")
        ' VM EN is overall bit 3.
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1", "YES")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)

        '                          ElementNo         What                    SW Access byte#    bit#   #bits
        '                          ________________  _______________________ ___________        _____  _____
        NewElement = New Element("R33B2", "VSIM MODE", True, 1, 22, 0, 2)
        '                          ElementNo         What                      SW Access byte#    bit#   #bits
        '                          ________________  _______________________ ___________        _____  _____
        PossibleValue = New Values("0", "LOW")
        ' VSIM MODE is overall bit 2.
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1", "HIGH")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)

        '                          ElementNo         What                    SW Access byte#    bit#   #bits
        '                          ________________  _______________________ ___________        _____  _____
        NewElement = New Element("R33B1", "VSIM STBY", True, 1, 22, 0, 1)
        '                          ElementNo         What                      SW Access byte#    bit#   #bits
        '                          ________________  _______________________ ___________        _____  _____
        PossibleValue = New Values("0", "NO")
        ' VSIM STBY is overall bit 1.
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1", "YES")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)

        '                          ElementNo         What                    SW Access byte#    bit#   #bits
        '                          ________________  _______________________ ___________        _____  _____
        NewElement = New Element("R33B0", "VSIM EN", True, 1, 22, 0, 0)
        '                          ElementNo         What                      SW Access byte#    bit#   #bits
        '                          ________________  _______________________ ___________        _____  _____
        PossibleValue = New Values("0", "NO")
        ' VSIM EN is overall bit 0, the last field of record 22.
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1", "YES")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)

        '                      registerno,bitno,register,byte#,bit#,equation,whereValueString
#End Region

#Region "AUL Audio Rx 0 record(23)"
        '                          ElementNo        What                    SW Access byte#    bit#   #bits
        '                          ________________ ______                  ___________        _____  _____
        MyChipset.AddRegister("Audio Rx 0", 36, 23)

        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        NewElement = New Element("R36B23", "PGA Switch", True, 1, 23, 2, 7)
        ' Audio Rx 0 is register 36 at record 23. PGA Switch is the top bit (byte 2, bit 7,
        ' overall bit 23) and has no table.
        MyChipset.AddElement(NewElement)

        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        NewElement = New Element("R36B22", "ST DAC Switch", True, 1, 23, 2, 6)
        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        PossibleValue = New Values("0", "OFF")
        ' ST DAC Switch is overall bit 22.
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1", "ON")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)

        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        NewElement = New Element("R36B21", "CDC Switch", True, 1, 23, 2, 5)
        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        PossibleValue = New Values("0", "OFF")
        ' CDC Switch is overall bit 21. Bits 14 to 20 are not described.
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1", "ON")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)


        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        NewElement = New Element("R36B13", "STDET EN", True, 1, 23, 1, 5)
        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        PossibleValue = New Values("0", "NO")
        ' STDET EN is byte 1, bit 5, overall bit 13.
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1", "YES")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)

        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        NewElement = New Element("R36B10", "ALEFT EN", True, 1, 23, 1, 2)
        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        PossibleValue = New Values("0", "NO")
        ' ALEFT EN is overall bit 10. Bits 11 and 12 are not described.
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1", "YES")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)

        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        NewElement = New Element("R36B9", "ARIGHT EN", True, 1, 23, 1, 1)
        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        PossibleValue = New Values("0", "NO")
        ' ARIGHT EN is overall bit 9.
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1", "YES")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)

        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        NewElement = New Element("R36B8", "AUXL EN", True, 1, 23, 1, 0)
        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        PossibleValue = New Values("0", "NO")
        ' AUXL EN is byte 1, bit 0, overall bit 8.
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1", "YES")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)

        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        NewElement = New Element("R36B5", "A2 EN", True, 1, 23, 0, 5)
        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        PossibleValue = New Values("0", "NO")
        ' A2 EN is overall bit 5. Bits 6 and 7 are not described.
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1", "YES")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)

        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        NewElement = New Element("R36B3", "A1 EN", True, 1, 23, 0, 3)
        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        PossibleValue = New Values("0", "NO")
        ' A1 EN is overall bit 3. Bit 4 is not described.
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1", "YES")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)

        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        NewElement = New Element("R36B2", "AUD BIAS FAST", True, 1, 23, 0, 2)
        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        PossibleValue = New Values("0", "LOW")
        ' AUD BIAS FAST is overall bit 2, labelled LOW/HIGH rather than NO/YES.
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1", "HIGH")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)

        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        NewElement = New Element("R36B1", "AUD BIAS EN", True, 1, 23, 0, 1)
        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        PossibleValue = New Values("0", "NO")
        ' AUD BIAS EN is overall bit 1.
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1", "YES")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)

        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        NewElement = New Element("R36B0", "VAUDIO Mode", True, 1, 23, 0, 0)
        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        PossibleValue = New Values("0", "Low Power")
        ' VAUDIO Mode is overall bit 0. Its two labels name power levels.
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1", "Full Power")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)

        '                          ElementNo        What                    SW Access byte#    bit#   #bits
        '                          ________________ ______                  ___________        _____  _____
        ''End of Audio Rx 0

#End Region

#Region "AUL Audio Rx 1 record(24)"
        ' Audio Rx 1 is register 37 at record 24. Its fields are added from the top bit down,
        ' though not strictly: AUDOG sel comes after PGA Left EN.
        MyChipset.AddRegister("Audio Rx 1", 37, 24)
        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        NewElement = New Element("R37B22", "A1ID RX", True, 1, 24, 2, 6)
        ' A1ID RX is byte 2, bit 6, overall bit 22. It has no table.
        MyChipset.AddElement(NewElement)

        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        NewElement = New Element("R37B16", "MONO Setting", True, 2, 24, 2, 0)
        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        PossibleValue = New Values("00", "Stereo")
        ' MONO Setting is two bits covering overall bits 16 and 17. All four codes are labelled.
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("01", "R+L")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("10", "R+L-3dB")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("11", "R+L-6dB")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)

        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        NewElement = New Element("R37B5", "PGA Left EN", True, 1, 24, 0, 5)
        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        PossibleValue = New Values("0", "OFF")
        ' PGA Left EN is overall bit 5, directly above AUDOG sel's four bits.
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1", "ON")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)

        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        NewElement = New Element("R37B1", "AUDOG sel", True, 4, 24, 0, 1)
        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        PossibleValue = New Values("0000", "+00dB")
        ' AUDOG sel is four bits at byte 0, bit 1, covering overall bits 1 to 4. Each label is 3
        ' dB times the code: 0101 (5) gives +15dB, and 1111 (15) gives +45dB.
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("0001", "+03dB")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("0010", "+06dB")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("0011", "+09dB")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("0100", "+12dB")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("0101", "+15dB")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("0110", "+18dB")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("0111", "+21dB")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1000", "+24dB")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1001", "+27dB")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1010", "+30dB")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1011", "+33dB")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1100", "+36dB")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1101", "+39dB")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1110", "+42dB")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1111", "+45dB")
        NewElement.AddPossibleValue(PossibleValue)
        ' All sixteen AUDOG codes are listed.
        MyChipset.AddElement(NewElement)

        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        NewElement = New Element("R37B0", "PGA Right EN", True, 1, 24, 0, 0)
        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        PossibleValue = New Values("0", "OFF")
        ' PGA Right EN is overall bit 0, so the left and right enables sit on either side of the
        ' gain field.
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1", "ON")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)

        ''End of Audio Rx 1

#End Region

#Region "AUL Audio Tx record(25)"
        '                          ElementNo        What                    SW Access byte#    bit#   #bits
        '                          ________________ ______                  ___________        _____  _____
        MyChipset.AddRegister("Audio Tx", 38, 25)

        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        NewElement = New Element("R38B14", "AUDIG sel", True, 5, 25, 1, 6)
        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        PossibleValue = New Values("00000", "+00dB")
        ' Audio Tx is register 38 at record 25. AUDIG sel is five bits at byte 1, bit 6, covering
        ' overall bits 14 to 18. Each label is the code's value in dB: 10110 (22) gives +22dB, and
        ' all 32 codes are listed.
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("00001", "+01dB")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("00010", "+02dB")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("00011", "+03dB")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("00100", "+04dB")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("00101", "+05dB")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("00110", "+06dB")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("00111", "+07dB")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("01000", "+08dB")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("01001", "+09dB")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("01010", "+10dB")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("01011", "+11dB")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("01100", "+12dB")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("01101", "+13dB")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("01110", "+14dB")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("01111", "+15dB")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("10000", "+16dB")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("10001", "+17dB")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("10010", "+18dB")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("10011", "+19dB")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("10100", "+20dB")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("10101", "+21dB")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("10110", "+22dB")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("10111", "+23dB")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("11000", "+24dB")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("11001", "+25dB")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("11010", "+26dB")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("11011", "+27dB")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("11100", "+28dB")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("11101", "+29dB")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("11110", "+30dB")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("11111", "+31dB")
        NewElement.AddPossibleValue(PossibleValue)
        ' The element reaches the chipset with all 32 entries in rising code order.
        MyChipset.AddElement(NewElement)

        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        NewElement = New Element("R38B9", "A5EN", True, 1, 25, 1, 1)
        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        PossibleValue = New Values("0", "OFF")
        ' A5EN is byte 1, bit 1, overall bit 9.
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1", "ON")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)

        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        NewElement = New Element("R38B5", "A3EN", True, 1, 25, 0, 5)
        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        PossibleValue = New Values("0", "OFF")
        ' A3EN is overall bit 5.
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1", "ON")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)

        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        NewElement = New Element("R38B4", "A1ID_TX", True, 1, 25, 0, 4)
        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        PossibleValue = New Values("0", "Disable on A1 Int")
        ' A1ID_TX is overall bit 4.
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1", "Not disable on A1 Int")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)

        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        NewElement = New Element("R38B2", "DAI_ODRV_EN", True, 1, 25, 0, 2)
        ' DAI_ODRV_EN is overall bit 2. It has no table.
        MyChipset.AddElement(NewElement)

        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        NewElement = New Element("R38B1", "MB_ON2", True, 1, 25, 0, 1)
        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        PossibleValue = New Values("0", "OFF")
        ' MB_ON2 is overall bit 1.
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1", "ON")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)

        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        NewElement = New Element("R38B0", "MB_ON1", True, 1, 25, 0, 0)
        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        PossibleValue = New Values("0", "OFF")
        ' MB_ON1 is overall bit 0.
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1", "ON")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)
        ''End of Audio Tx

#End Region

#Region "AUL SSI Network record(26)"
        '                          ElementNo        What                    SW Access byte#    bit#   #bits
        '                          ________________ ______                  ___________        _____  _____
        MyChipset.AddRegister("SSI Network", 39, 26)

        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        NewElement = New Element("R39B12", "BCLK", True, 2, 26, 1, 4)
        ' SSI Network is register 39 at record 26. BCLK is two bits at byte 1, bit 4, covering
        ' overall bits 12 and 13, without labels.
        MyChipset.AddElement(NewElement)

        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        NewElement = New Element("R39B2", "CDC_SLOT_NMB", True, 2, 26, 0, 2)
        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        PossibleValue = New Values("00", "Slot 0")
        ' CDC_SLOT_NMB is two bits covering overall bits 2 and 3. The slot number in each label
        ' equals the code, so 10 (2) is "Slot 2".
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("01", "Slot 1")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("10", "Slot 2")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("11", "Slot 3")
        NewElement.AddPossibleValue(PossibleValue)
        ' The last of record 26's two fields.
        MyChipset.AddElement(NewElement)
        ''End of SSI Network

#End Region

#Region "AUL Audio Codec record(27)"
        '                          ElementNo        What                    SW Access byte#    bit#   #bits
        '                          ________________ ______                  ___________        _____  _____
        MyChipset.AddRegister("Audio Codec", 40, 27)

        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        NewElement = New Element("R40B20", "AUDOHPF", True, 1, 27, 2, 4)
        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        PossibleValue = New Values("0", "DISABLE")
        ' Audio Codec is register 40 at record 27. AUDOHPF is byte 2, bit 4, overall bit 20.
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1", "ENABLE")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)

        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        NewElement = New Element("R40B19", "AAUDIHPF", True, 1, 27, 2, 3)
        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        PossibleValue = New Values("0", "DISABLE")
        ' AAUDIHPF is overall bit 19.
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1", "ENABLE")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)

        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        NewElement = New Element("R40B18", "CDCDLM", True, 1, 27, 2, 2)
        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        PossibleValue = New Values("0", "DISABLE")
        ' CDCDLM is overall bit 18. Bit 17 is not described.
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1", "ENABLE")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)

        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        NewElement = New Element("R40B16", "CDC_BYP", True, 1, 27, 2, 0)
        ' CDC_BYP is overall bit 16. It has no table.
        MyChipset.AddElement(NewElement)

        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        NewElement = New Element("R40B15", "DF_RESET", True, 1, 27, 1, 7)
        ' DF_RESET is byte 1, bit 7, overall bit 15. It has no table.
        MyChipset.AddElement(NewElement)

        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        NewElement = New Element("R40B14", "ADITH", True, 1, 27, 1, 6)
        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        PossibleValue = New Values("0", "ENABLE")
        ' ADITH is overall bit 14. Here 0 is labelled ENABLE and 1 DISABLE, the reverse of
        ' AUDOHPF, AAUDIHPF and CDCDLM in this record.
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1", "DISABLE")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)

        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        NewElement = New Element("R40B13", "CD_TS", True, 1, 27, 1, 5)
        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        PossibleValue = New Values("0", "NO")
        ' CD_TS is overall bit 13.
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1", "YES")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)

        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        NewElement = New Element("R40B12", "CDC_CLK_EN", True, 1, 27, 1, 4)
        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        PossibleValue = New Values("0", "NO")
        ' CDC_CLK_EN is overall bit 12.
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1", "YES")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)


        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        NewElement = New Element("R40B11", "CDC_EN", True, 1, 27, 1, 3)
        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        PossibleValue = New Values("0", "NO")
        ' CDC_EN is overall bit 11.
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1", "YES")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)

        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        NewElement = New Element("R40B10", "FS_8K_16K", True, 1, 27, 1, 2)
        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        PossibleValue = New Values("0", "8 kHz")
        ' FS_8K_16K is overall bit 10.
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1", "16 kHz")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)

        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        NewElement = New Element("R40B7", "CDC_CLK", True, 3, 27, 0, 7)
        ' CDC_CLK is three bits at byte 0, bit 7, covering overall bits 7 to 9. It crosses into
        ' byte 1, and FS_8K_16K begins right after it at bit 10.
        MyChipset.AddElement(NewElement)

        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        NewElement = New Element("R40B4", "FS_INV", True, 1, 27, 0, 4)
        ' FS_INV is overall bit 4. Bits 5 and 6 are not described.
        MyChipset.AddElement(NewElement)

        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        NewElement = New Element("R40B3", "CLK_INV", True, 1, 27, 0, 3)
        ' CLK_INV is overall bit 3.
        MyChipset.AddElement(NewElement)

        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        NewElement = New Element("R40B2", "SMB", True, 1, 27, 0, 2)
        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        PossibleValue = New Values("0", "Master")
        ' SMB is overall bit 2, with Master for 0 and Slave for 1.
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1", "Slave")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)
        ''End of Audio Codec

#End Region

#Region "AUL Audio Stereo DAC record(28)"
        '                          ElementNo        What                    SW Access byte#    bit#   #bits
        '                          ________________ ______                  ___________        _____  _____
        MyChipset.AddRegister("Audio Stereo DAC", 41, 28)
        ''Start of Audio Stereo DAC
        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        NewElement = New Element("R41B22", "AUD_MIX_LVL", True, 1, 28, 2, 6)
        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        PossibleValue = New Values("0", "0.5")
        ' Audio Stereo DAC is register 41 at record 28. AUD_MIX_LVL is byte 2, bit 6, overall bit
        ' 22. Its labels are numbers rather than states.
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1", "1.0")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)

        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        NewElement = New Element("R41B21", "AUD_MIX_EN", True, 1, 28, 2, 5)
        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        PossibleValue = New Values("0", "DISABLE")
        ' AUD_MIX_EN is overall bit 21.
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1", "ENABLE")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)

        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        NewElement = New Element("R41B17", "Sample Rate", True, 4, 28, 2, 1)
        ' Sample Rate is four bits at byte 2, bit 1, covering overall bits 17 to 20. It has no
        ' table.
        MyChipset.AddElement(NewElement)

        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        NewElement = New Element("R41B15", "DF_RST_ST_DAC", True, 1, 28, 1, 7)
        ' DF_RST_ST_DAC is byte 1, bit 7, overall bit 15. Bit 16 is not described.
        MyChipset.AddElement(NewElement)

        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        NewElement = New Element("R41B12", "ST_CLK_EN", True, 1, 28, 1, 4)
        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        PossibleValue = New Values("0", "DISABLE")
        ' ST_CLK_EN is overall bit 12. Bits 13 and 14 are not described.
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1", "ENABLE")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)

        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        NewElement = New Element("R41B11", "ST_DAC_EN", True, 1, 28, 1, 3)
        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        PossibleValue = New Values("0", "DISABLE")
        ' ST_DAC_EN is overall bit 11.
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1", "ENABLE")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)


        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        NewElement = New Element("R41B10", "FS_DLY_ENB", True, 1, 28, 1, 2)
        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        PossibleValue = New Values("0", "Delay FSYNC relative to BITCLK")
        ' FS_DLY_ENB is overall bit 10. Code 0 is labelled as the delayed case and 1 as no delay.
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1", "No delay")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)

        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        NewElement = New Element("R41B7", "ST_CLK", True, 3, 28, 0, 7)
        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        PossibleValue = New Values("000", "Clk_In 13MHz")
        ' ST_CLK is three bits covering overall bits 7 to 9, the same position as CDC_CLK in
        ' record 27.
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("001", "Clk_In 15.36MHz")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("010", "Clk_In 26MHz")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("011", "Clk_In 16.8MHz")
        NewElement.AddPossibleValue(PossibleValue)
        ' The table jumps from 011 to 101, so code 100 has no label; the other seven codes do.
        PossibleValue = New Values("101", "MCLK pin")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("110", "FSYNC pin")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("111", "BitCLK pin")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)
        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        NewElement = New Element("R41B5", "DIG_AUD_FS", True, 2, 28, 0, 5)
        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        PossibleValue = New Values("00", "Industry standard")
        ' DIG_AUD_FS is two bits covering overall bits 5 and 6. Code 11 has no label.
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("01", "Time Slotted Network")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("10", "I2S Mode")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)

        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        NewElement = New Element("R41B4", "ST_FS_INV", True, 1, 28, 0, 4)
        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        PossibleValue = New Values("0", "DISABLE")
        ' ST_FS_INV is overall bit 4.
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1", "ENABLE")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)

        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        NewElement = New Element("R41B3", "ST_CLK_INV", True, 1, 28, 0, 3)
        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        PossibleValue = New Values("0", "DISABLE")
        ' ST_CLK_INV is overall bit 3.
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1", "ENABLE")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)
        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        NewElement = New Element("R41B2", "SMB_ST_DAC", True, 1, 28, 0, 2)
        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        PossibleValue = New Values("0", "Master")
        ' SMB_ST_DAC is overall bit 2, with the same position and labels as SMB in record 27.
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1", "Slave")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)
        ''End of Audio Stereo DAC

#End Region

#Region "AUL ADC 0 record(29)"
        '                          ElementNo        What                    SW Access byte#    bit#   #bits
        '                          ________________ ______                  ___________        _____  _____
        MyChipset.AddRegister("ADC 0", 43, 29)


        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        NewElement = New Element("R43B0", "LICELLON", True, 1, 29, 0, 0)
        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        PossibleValue = New Values("0", "OFF")
        ' ADC 0 is register 43 at record 29. LICELLON is overall bit 0 and is the only field of
        ' this record with a table.
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1", "ON")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)

        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        NewElement = New Element("R43B1", "CHRGICON", True, 1, 29, 0, 1)
        ' CHRGICON is overall bit 1. It and the remaining fields of this record carry no labels.
        MyChipset.AddElement(NewElement)

        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        NewElement = New Element("R43B2", "BATICON", True, 1, 29, 0, 2)
        ' BATICON is overall bit 2.
        MyChipset.AddElement(NewElement)

        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        NewElement = New Element("R43B16", "ADINC1", True, 1, 29, 2, 0)
        ' ADINC1 is byte 2, bit 0, overall bit 16. Byte 1 has no fields in this record.
        MyChipset.AddElement(NewElement)

        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        NewElement = New Element("R43B17", "ADINC2", True, 1, 29, 2, 1)
        ' ADINC2 is overall bit 17.
        MyChipset.AddElement(NewElement)

        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        NewElement = New Element("R43B18", "WCOMP", True, 1, 29, 2, 2)
        ' WCOMP is overall bit 18.
        MyChipset.AddElement(NewElement)

        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        NewElement = New Element("R43B21", "CHRGRAWDIV5", True, 1, 29, 2, 5)
        ' CHRGRAWDIV5 is overall bit 21. Bits 19, 20, 22 and 23 are not described.
        MyChipset.AddElement(NewElement)
        ''End of ADC 0

#End Region

#Region "AUL ADC 1 record(30)"
        '                          ElementNo        What                    SW Access byte#    bit#   #bits
        '                          ________________ ______                  ___________        _____  _____
        MyChipset.AddRegister("ADC 1", 44, 30)

        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        NewElement = New Element("R44B0", "ADEN", True, 1, 30, 0, 0)
        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        PossibleValue = New Values("0", "OFF")
        ' ADC 1 is register 44 at record 30. ADEN is overall bit 0 and is the only field of this
        ' record with a table.
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1", "ON")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)

        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        NewElement = New Element("R44B1", "RAND", True, 1, 30, 0, 1)
        ' RAND is overall bit 1.
        MyChipset.AddElement(NewElement)

        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        NewElement = New Element("R44B5", "ADA1 channel sel", True, 3, 30, 0, 5)
        ' ADA1 channel sel is three bits at byte 0, bit 5, covering overall bits 5 to 7.
        MyChipset.AddElement(NewElement)

        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        NewElement = New Element("R44B8", "ADA2 channel sel", True, 3, 30, 1, 0)
        ' ADA2 channel sel is three bits at byte 1, bit 0, covering overall bits 8 to 10, directly
        ' after ADA1.
        MyChipset.AddElement(NewElement)

        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        NewElement = New Element("R44B11", "ATO", True, 8, 30, 1, 3)
        ' ATO is eight bits starting at byte 1, bit 3, so it covers overall bits 11 to 18 and
        ' spans bytes 1 and 2.
        MyChipset.AddElement(NewElement)

        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        NewElement = New Element("R44B19", "ATOX", True, 1, 30, 2, 3)
        ' ATOX is overall bit 19, just above ATO's last bit.
        MyChipset.AddElement(NewElement)

        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        NewElement = New Element("R44B20", "ASC", True, 1, 30, 2, 4)
        ' ASC is overall bit 20.
        MyChipset.AddElement(NewElement)

        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        NewElement = New Element("R44B21", "ADTRIGIGN", True, 1, 30, 2, 5)
        ' ADTRIGIGN is overall bit 21.
        MyChipset.AddElement(NewElement)

        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        NewElement = New Element("R44B22", "ADONESHOT", True, 1, 30, 2, 6)
        ' ADONESHOT is overall bit 22. Bit 23 is not described.
        MyChipset.AddElement(NewElement)
        ''End of ADC 1

#End Region

#Region "AUL ADC 2 record(31)"
        '                          ElementNo        What                    SW Access byte#    bit#   #bits
        '                          ________________ ______                  ___________        _____  _____
        MyChipset.AddRegister("ADC 2", 45, 31)

        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        NewElement = New Element("R45B2", "ADD1", True, 10, 31, 0, 2)
        ' ADC 2 is register 45 at record 31. ADD1 is ten bits from byte 0, bit 2, covering overall
        ' bits 2 to 11.
        MyChipset.AddElement(NewElement)

        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        NewElement = New Element("R45B14", "ADD2", True, 10, 31, 1, 6)
        ' ADD2 is ten bits from byte 1, bit 6, covering overall bits 14 to 23 and ending at the
        ' top of the record. Bits 12 and 13 lie between the two fields, and bits 0 and 1 below
        ' ADD1.
        MyChipset.AddElement(NewElement)

        ''End of ADC 2

#End Region

#Region "AUL ADC 3 record(32)"
        '                          ElementNo        What                    SW Access byte#    bit#   #bits
        '                          ________________ ______                  ___________        _____  _____
        MyChipset.AddRegister("ADC 3", 46, 32)

        ' ADC 3 is register 46 at record 32. WHIGH is six bits covering overall bits 0 to 5.
        NewElement = New Element("R46B0", "WHIGH", True, 6, 32, 0, 0)
        MyChipset.AddElement(NewElement)

        ' ICID is three bits covering overall bits 6 to 8, crossing into byte 1.
        NewElement = New Element("R46B6", "ICID", True, 3, 32, 0, 6)
        MyChipset.AddElement(NewElement)

        ' WLOW is six bits from byte 1, bit 1, covering overall bits 9 to 14. The three fields of
        ' this record are contiguous from bit 0.
        NewElement = New Element("R46B9", "WLOW", True, 6, 32, 1, 1)
        MyChipset.AddElement(NewElement)
        ''End of ADC 3

#End Region

#Region "AUL Charger record(33)"
        '                          ElementNo        What                    SW Access byte#    bit#   #bits
        '                          ________________ ______                  ___________        _____  _____
        MyChipset.AddRegister("Charger", 48, 33)

        ' Charger is register 48 at record 33. VCHRG is three bits covering overall bits 0 to 2.
        ' Codes 000 to 101 rise 0.05 V per step from 4.05 V: 011 (3) gives 4.05 + 0.15 = 4.20 V.
        NewElement = New Element("R48B0", "VCHRG", True, 3, 33, 0, 0)
        PossibleValue = New Values("000", "4.05 V")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("001", "4.10 V")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("010", "4.15 V")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("011", "4.20 V")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("100", "4.25 V")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("101", "4.30 V")
        NewElement.AddPossibleValue(PossibleValue)
        ' Codes 110 and 111 do not continue the 0.05 V run: 110 drops to 3.80 V and 111 jumps to
        ' 4.50 V.
        PossibleValue = New Values("110", "3.80 V")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("111", "4.50 V")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)

        ' ICHRG is four bits at byte 0, bit 3, covering overall bits 3 to 6. Codes 0000 to 1101
        ' are labelled at about 90.9 mA per step: 1011 (11) gives 11 * 90.9, about 1000 mA.
        NewElement = New Element("R48B3", "ICHRG", True, 4, 33, 0, 3)
        PossibleValue = New Values("0000", "0 mA")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("0001", "90.9 mA")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("0010", "181.8 mA")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("0011", "272.7 mA")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("0100", "363.6 mA")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("0101", "454.5 mA")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("0110", "545.5 mA")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("0111", "636.4 mA")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1000", "727.3 mA")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1001", "818.2 mA")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1010", "909.1 mA")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1011", "1000.0 mA")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1100", "1090.9 mA")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1101", "1181.8 mA")
        NewElement.AddPossibleValue(PossibleValue)
        ' Code 1110 is labelled 1636.4 mA, off the 90.9 mA-per-step line of the earlier codes.
        ' Code 1111 has a word label instead of a current.
        PossibleValue = New Values("1110", "1636.4 mA")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1111", "Fully On")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)

        ' ICHRGTR is three bits at byte 0, bit 7, covering overall bits 7 to 9. Its labels are
        ' listed one by one and do not follow a fixed step.
        NewElement = New Element("R48B7", "ICHRGTR", True, 3, 33, 0, 7)
        PossibleValue = New Values("000", "0 mA")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("001", "9 mA")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("010", "20 mA")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("011", "36 mA")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("100", "42 mA")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("101", "50 mA")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("110", "59 mA")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("111", "68 mA")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)

        ' FETOVRD is overall bit 10. Its label for 1 names FETCTRL, the field added next.
        NewElement = New Element("R48B10", "FETOVRD", True, 1, 33, 1, 2)
        PossibleValue = New Values("0", "Control by hw")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1", "Control by FETCTRL")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)

        ' FETCTRL is overall bit 11. Each label names the state of two outputs together.
        NewElement = New Element("R48B11", "FETCTRL", True, 1, 33, 1, 3)
        PossibleValue = New Values("0", "BPFET low, BATTFET high")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1", "BPFET high, BATTFET low")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)

        ' RVRSMODE is overall bit 13. Bit 12 is not described.
        NewElement = New Element("R48B13", "RVRSMODE", True, 1, 33, 1, 5)
        PossibleValue = New Values("0", "OFF")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1", "ON")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)

        ' UCHEN is byte 2, bit 1, overall bit 17.
        NewElement = New Element("R48B17", "UCHEN", True, 1, 33, 2, 1)
        PossibleValue = New Values("0", "OFF")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1", "ON")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)

        ' CHRGLEDEN is overall bit 18.
        NewElement = New Element("R48B18", "CHRGLEDEN", True, 1, 33, 2, 2)
        PossibleValue = New Values("0", "OFF")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1", "ON")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)

        ' VBUS5KPDEN is overall bit 19, the last field of record 33.
        NewElement = New Element("R48B19", "VBUS5KPDEN", True, 1, 33, 2, 3)
        PossibleValue = New Values("0", "Switched out")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1", "Switched in")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)
        ''End of Charger

#End Region

#Region "AUL USB 0 record(34)"
        '                          ElementNo        What                    SW Access byte#    bit#   #bits
        '                          ________________ ______                  ___________        _____  _____
        MyChipset.AddRegister("USB 0", 49, 34)

        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        NewElement = New Element("R49B0", "FSENB", True, 1, 34, 0, 0)
        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        PossibleValue = New Values("0", "Full speed mode")
        ' USB 0 is register 49 at record 34, with fields in ascending bit order. FSENB is overall
        ' bit 0; 0 is labelled full speed and 1 low speed.
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1", "Low speed mode")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)

        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        NewElement = New Element("R49B1", "USBSUSPEND", True, 1, 34, 0, 1)
        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        PossibleValue = New Values("0", "OFF")
        ' USBSUSPEND is overall bit 1.
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1", "ON")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)

        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        NewElement = New Element("R49B2", "USBPU", True, 1, 34, 0, 2)
        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        PossibleValue = New Values("0", "Out")
        ' USBPU is overall bit 2. Its Out/In labels are shared with UDPPD, UDMPD, DP150KPU and
        ' IDPD.
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1", "In")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)

        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        NewElement = New Element("R49B3", "UDPPD", True, 1, 34, 0, 3)
        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        PossibleValue = New Values("0", "Out")
        ' UDPPD is overall bit 3.
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1", "In")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)

        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        NewElement = New Element("R49B4", "UDMPD", True, 1, 34, 0, 4)
        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        PossibleValue = New Values("0", "Out")
        ' UDMPD is overall bit 4.
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1", "In")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)

        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        NewElement = New Element("R49B5", "DP150KPU", True, 1, 34, 0, 5)
        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        PossibleValue = New Values("0", "Out")
        ' DP150KPU is overall bit 5.
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1", "In")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)

        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        NewElement = New Element("R49B6", "VBUS70KPDENB", True, 1, 34, 0, 6)
        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        PossibleValue = New Values("0", "ON if VBUSEN=0")
        ' VBUS70KPDENB is overall bit 6. The label for 0 refers to VBUSEN, which this sub places
        ' at record 35, byte 0, bit 5 ("R50B5").
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1", "OFF")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)

        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        NewElement = New Element("R49B10", "DLPSRP", True, 1, 34, 1, 2)
        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        PossibleValue = New Values("0", "OFF")
        ' DLPSRP is byte 1, bit 2, overall bit 10. Bits 7 to 9 are not described.
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1", "ON")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)

        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        NewElement = New Element("R49B11", "SE0CONN", True, 1, 34, 1, 3)
        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        PossibleValue = New Values("0", "Not auto connected")
        ' SE0CONN is overall bit 11.
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1", "Auto connected")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)

        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        NewElement = New Element("R49B12", "USBXCVREN", True, 1, 34, 1, 4)
        ' USBXCVREN is overall bit 12. It has no table.
        MyChipset.AddElement(NewElement)

        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        NewElement = New Element("R49B13", "PULLOVR", True, 1, 34, 1, 5)
        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        PossibleValue = New Values("0", "Connected")
        ' PULLOVR is overall bit 13. Code 0 is labelled Connected.
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1", "Not connected")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)

        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        NewElement = New Element("R49B14", "CONMODE", True, 3, 34, 1, 6)
        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        PossibleValue = New Values("000", "USB")
        ' CONMODE is three bits at byte 1, bit 6, covering overall bits 14 to 16, crossing into
        ' byte 2. Its labels repeat with trailing spaces, so each label string is distinct and
        ' trimming them would make them equal.
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("001", "RS232")
        NewElement.AddPossibleValue(PossibleValue)
        ' "RS232 " carries one trailing space, so it differs from the "RS232" label of code 001.
        PossibleValue = New Values("010", "RS232 ")
        NewElement.AddPossibleValue(PossibleValue)
        ' The table jumps from 010 to 100, so code 011 has no label. Codes 100 to 111 share the
        ' same text with zero to three trailing spaces.
        PossibleValue = New Values("100", "CEA-936")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("101", "CEA-936 ")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("110", "CEA-936  ")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("111", "CEA-936   ")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)

        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        NewElement = New Element("R49B17", "DATSE0", True, 1, 34, 2, 1)
        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        PossibleValue = New Values("0", "Differential")
        ' DATSE0 is byte 2, bit 1, overall bit 17.
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1", "Single ended")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)

        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        NewElement = New Element("R49B18", "BIDIR", True, 1, 34, 2, 2)
        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        PossibleValue = New Values("0", "Unidirectional")
        ' BIDIR is overall bit 18.
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1", "Bidirectional")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)

        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        NewElement = New Element("R49B19", "USBCNTRL", True, 1, 34, 2, 3)
        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        PossibleValue = New Values("0", "SPI control")
        ' USBCNTRL is overall bit 19.
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1", "USBEN pin control")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)

        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        NewElement = New Element("R49B20", "IDPD", True, 1, 34, 2, 4)
        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        PossibleValue = New Values("0", "Out")
        ' IDPD is overall bit 20.
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1", "In")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)

        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        NewElement = New Element("R49B21", "IDPULSE", True, 1, 34, 2, 5)
        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        PossibleValue = New Values("0", "Not pulse")
        ' IDPULSE is overall bit 21.
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1", "Pulse on UID line")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)

        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        NewElement = New Element("R49B22", "IDPUCNTRL", True, 1, 34, 2, 6)
        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        PossibleValue = New Values("0", "By 220K resistor")
        ' IDPUCNTRL is overall bit 22.
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1", "By 5uA current source")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)

        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        NewElement = New Element("R49B23", "DMPULSE", True, 1, 34, 2, 7)
        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        PossibleValue = New Values("0", "Not pulse")
        ' DMPULSE is overall bit 23, the top of the record.
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1", "Pulse on UDM line")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)
        ''End of USB 0

#End Region

#Region "AUL Charger USB 1 record(35)"
        '                          ElementNo        What                    SW Access byte#    bit#   #bits
        '                          ________________ ______                  ___________        _____  _____
        MyChipset.AddRegister("Charger USB 1", 50, 35)

        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        NewElement = New Element("R50B0", "VUSBIN", True, 2, 35, 0, 0)
        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        PossibleValue = New Values("00", "VINBUS")
        ' Charger USB 1 is register 50 at record 35. VUSBIN is two bits covering overall bits 0
        ' and 1.
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("01", "VBUS")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("10", "BP")
        NewElement.AddPossibleValue(PossibleValue)
        ' Code 11 is labelled "VBUS " with a trailing space, so its string differs from the "VBUS"
        ' label of code 01.
        PossibleValue = New Values("11", "VBUS ")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)

        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        NewElement = New Element("R50B2", "VUSB", True, 1, 35, 0, 2)
        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        PossibleValue = New Values("0", "2.775 V")
        ' VUSB is overall bit 2.
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1", "3.3 V")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)

        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        NewElement = New Element("R50B3", "VUSBEN", True, 1, 35, 0, 3)
        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        PossibleValue = New Values("0", "OFF")
        ' VUSBEN is overall bit 3.
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1", "ON")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)


        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        NewElement = New Element("R50B5", "VBUSEN", True, 1, 35, 0, 5)
        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        PossibleValue = New Values("0", "OFF")
        ' VBUSEN is overall bit 5; this is the field the VBUS70KPDENB label in record 34 names.
        ' Bit 4 is not described.
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1", "ON")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)
        ''End of Charger USB 1

#End Region

#Region "AUL LED Control 0 record(36)"
        '                          ElementNo        What                    SW Access byte#    bit#   #bits
        '                          ________________ ______                  ___________        _____  _____
        MyChipset.AddRegister("LED Control 0", 51, 36)

        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        NewElement = New Element("R51B23", "FL Bank 3", True, 1, 36, 2, 7)
        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        PossibleValue = New Values("0", "Stop")
        ' LED Control 0 is register 51 at record 36. FL Bank 3 is the top bit, overall bit 23.
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1", "Latch and start")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)

        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        NewElement = New Element("R51B22", "FL Bank 2", True, 1, 36, 2, 6)
        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        PossibleValue = New Values("0", "Stop")
        ' FL Bank 2 is overall bit 22.
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1", "Latch and start")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)

        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        NewElement = New Element("R51B21", "FL Bank 1", True, 1, 36, 2, 5)
        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        PossibleValue = New Values("0", "Stop")
        ' FL Bank 1 is overall bit 21. Its label for 1 reads "Latch start", where banks 2 and 3
        ' read "Latch and start".
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1", "Latch start")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)

        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        NewElement = New Element("R51B17", "FL Pattern", True, 4, 36, 2, 1)
        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        PossibleValue = New Values("0000", "BRS")
        ' FL Pattern is four bits at byte 2, bit 1, covering overall bits 17 to 20. Only codes
        ' 0000 to 1001 have labels; 1010 to 1111 have none.
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("0001", "BRF")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("0010", "SRS")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("0011", "SRF")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("0100", "BIRS")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("0101", "BIRF")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("0110", "CLRS")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("0111", "CLRF")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1000", "CLBS")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1001", "CLBF")
        NewElement.AddPossibleValue(PossibleValue)
        ' Ten of sixteen codes are labelled, in rising order.
        MyChipset.AddElement(NewElement)

        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        NewElement = New Element("R51B14", "AB REF", True, 2, 36, 1, 6)
        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        PossibleValue = New Values("00", "200mV")
        ' AB REF is two bits at byte 1, bit 6, covering overall bits 14 and 15. The labels rise
        ' 200 mV per code starting at 200 mV, so 10 (2) gives 600mV.
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("01", "400mV")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("10", "600mV")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("11", "800mV")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)

        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        NewElement = New Element("R51B13", "ABEN", True, 1, 36, 1, 5)
        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        PossibleValue = New Values("0", "OFF")
        ' ABEN is overall bit 13.
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1", "ON")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)

        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        NewElement = New Element("R51B9", "TRIODE KP", True, 1, 36, 1, 1)
        ' TRIODE KP is overall bit 9. From here down to LED EN, every field is a single bit with
        ' no table.
        MyChipset.AddElement(NewElement)

        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        NewElement = New Element("R51B8", "TRIODE AD", True, 1, 36, 1, 0)
        ' TRIODE AD is overall bit 8.
        MyChipset.AddElement(NewElement)

        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        NewElement = New Element("R51B7", "TRIODE MP", True, 1, 36, 0, 7)
        ' TRIODE MP is byte 0, bit 7, overall bit 7.
        MyChipset.AddElement(NewElement)

        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        NewElement = New Element("R51B6", "LED KP RampDn", True, 1, 36, 0, 6)
        ' LED KP RampDn is overall bit 6.
        MyChipset.AddElement(NewElement)

        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        NewElement = New Element("R51B5", "LED AP RampDn", True, 1, 36, 0, 5)
        ' LED AP RampDn is overall bit 5.
        MyChipset.AddElement(NewElement)

        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        NewElement = New Element("R51B4", "LED MD RampDn", True, 1, 36, 0, 4)
        ' LED MD RampDn is overall bit 4.
        MyChipset.AddElement(NewElement)

        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        NewElement = New Element("R51B3", "LED KP RampUp", True, 1, 36, 0, 3)
        ' LED KP RampUp is overall bit 3.
        MyChipset.AddElement(NewElement)

        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        NewElement = New Element("R51B2", "LED AP RampUp", True, 1, 36, 0, 2)
        ' LED AP RampUp is overall bit 2.
        MyChipset.AddElement(NewElement)

        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        NewElement = New Element("R51B1", "LED MD RampUp", True, 1, 36, 0, 1)
        ' LED MD RampUp is overall bit 1.
        MyChipset.AddElement(NewElement)

        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        NewElement = New Element("R51B0", "LED EN", True, 1, 36, 0, 0)
        ' LED EN is overall bit 0, the last field of record 36.
        MyChipset.AddElement(NewElement)
        ''End of LED Control 0

#End Region

#Region "AUL LED Control 1 record(37)"
        '                          ElementNo        What                    SW Access byte#    bit#   #bits
        '                          ________________ ______                  ___________        _____  _____
        MyChipset.AddRegister("LED Control 1", 52, 37)

        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        NewElement = New Element("R52B23", "SLEWLIM TC", True, 1, 37, 2, 7)
        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        PossibleValue = New Values("0", "OFF")
        ' LED Control 1 is register 52 at record 37. SLEWLIM TC is overall bit 23 and is the only
        ' field of this record with a table.
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1", "ON")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)

        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        NewElement = New Element("R52B18", "TC1HALF", True, 1, 37, 2, 2)
        ' TC1HALF is overall bit 18. Bits 19 to 22 are not described.
        MyChipset.AddElement(NewElement)

        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        NewElement = New Element("R52B17", "LED B3 RampDn", True, 1, 37, 2, 1)
        ' LED B3 RampDn is overall bit 17. From here down, the record holds ramp bits in threes:
        ' RampDn for B, G and R, then RampUp for B, G and R, repeated for the sets numbered 3, 2
        ' and 1.
        MyChipset.AddElement(NewElement)

        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        NewElement = New Element("R52B16", "LED G3 RampDn", True, 1, 37, 2, 0)
        ' LED G3 RampDn is overall bit 16.
        MyChipset.AddElement(NewElement)

        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        NewElement = New Element("R52B15", "LED R3 RampDn", True, 1, 37, 1, 7)
        ' LED R3 RampDn is byte 1, bit 7, overall bit 15.
        MyChipset.AddElement(NewElement)

        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        NewElement = New Element("R52B14", "LED B3 RampUp", True, 1, 37, 1, 6)
        ' LED B3 RampUp is overall bit 14.
        MyChipset.AddElement(NewElement)

        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        NewElement = New Element("R52B13", "LED G3 RampUp", True, 1, 37, 1, 5)
        ' LED G3 RampUp is overall bit 13.
        MyChipset.AddElement(NewElement)

        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        NewElement = New Element("R52B12", "LED R3 RampUp", True, 1, 37, 1, 4)
        ' LED R3 RampUp is overall bit 12.
        MyChipset.AddElement(NewElement)

        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        NewElement = New Element("R52B11", "LED B2 RampDn", True, 1, 37, 1, 3)
        ' LED B2 RampDn is overall bit 11.
        MyChipset.AddElement(NewElement)

        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        NewElement = New Element("R52B10", "LED G2 RampDn", True, 1, 37, 1, 2)
        ' LED G2 RampDn is overall bit 10.
        MyChipset.AddElement(NewElement)

        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        NewElement = New Element("R52B9", "LED R2 RampDn", True, 1, 37, 1, 1)
        ' LED R2 RampDn is overall bit 9.
        MyChipset.AddElement(NewElement)

        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        NewElement = New Element("R52B8", "LED B2 RampUp", True, 1, 37, 1, 0)
        ' LED B2 RampUp is byte 1, bit 0, overall bit 8.
        MyChipset.AddElement(NewElement)

        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        NewElement = New Element("R52B7", "LED G2 RampUp", True, 1, 37, 0, 7)
        ' LED G2 RampUp is byte 0, bit 7, overall bit 7.
        MyChipset.AddElement(NewElement)

        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        NewElement = New Element("R52B6", "LED R2 RampUp", True, 1, 37, 0, 6)
        ' LED R2 RampUp is overall bit 6.
        MyChipset.AddElement(NewElement)

        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        NewElement = New Element("R52B5", "LED B1 RampDn", True, 1, 37, 0, 5)
        ' LED B1 RampDn is overall bit 5.
        MyChipset.AddElement(NewElement)

        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        NewElement = New Element("R52B4", "LED G1 RampDn", True, 1, 37, 0, 4)
        ' LED G1 RampDn is overall bit 4.
        MyChipset.AddElement(NewElement)

        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        NewElement = New Element("R52B3", "LED R1 RampDn", True, 1, 37, 0, 3)
        ' LED R1 RampDn is overall bit 3.
        MyChipset.AddElement(NewElement)

        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        NewElement = New Element("R52B2", "LED B1 RampUp", True, 1, 37, 0, 2)
        ' LED B1 RampUp is overall bit 2.
        MyChipset.AddElement(NewElement)

        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        NewElement = New Element("R52B1", "LED G1 RampUp", True, 1, 37, 0, 1)
        ' LED G1 RampUp is overall bit 1.
        MyChipset.AddElement(NewElement)

        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        NewElement = New Element("R52B0", "LED R1 RampUp", True, 1, 37, 0, 0)
        ' LED R1 RampUp is overall bit 0. It completes bits 0 to 17 with no gaps.
        MyChipset.AddElement(NewElement)
        ''End of LED Control 1

#End Region

#Region "AUL LED Control 2 record(38)"
        '                          ElementNo        What                    SW Access byte#    bit#   #bits
        '                          ________________ ______                  ___________        _____  _____
        MyChipset.AddRegister("LED Control 2", 53, 38)

        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        NewElement = New Element("R53B23", "SLEWLIM BL", True, 1, 38, 2, 7)
        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        PossibleValue = New Values("0", "OFF")
        ' LED Control 2 is register 53 at record 38. Its eight fields cover all 24 bits with no
        ' gap: each field's start plus its width is the next field's start. For example, LED MD DC
        ' at 9 + 4 = 13 is where LED AD DC begins.
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1", "ON")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)

        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        NewElement = New Element("R53B21", "BL Period", True, 2, 38, 2, 5)
        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        PossibleValue = New Values("00", "0.01 sec")
        ' BL Period is two bits covering overall bits 21 and 22. Its four labels are periods that
        ' grow with the code.
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("01", "0.1 sec")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("10", "0.5 sec")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("11", "2 sec")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)

        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        NewElement = New Element("R53B17", "LED KP DC", True, 4, 38, 2, 1)
        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        PossibleValue = New Values("0000", "0/15")
        ' LED KP DC is four bits covering overall bits 17 to 20. Each label is the code over 15,
        ' so 1010 (10) gives 10/15.
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("0001", "1/15")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("0010", "2/15")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("0011", "3/15")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("0100", "4/15")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("0101", "5/15")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("0110", "6/15")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("0111", "7/15")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1000", "8/15")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1001", "9/15")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1010", "10/15")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1011", "11/15")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1100", "12/15")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1101", "13/15")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1110", "14/15")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1111", "15/15")
        NewElement.AddPossibleValue(PossibleValue)
        ' All sixteen codes from 0/15 to 15/15 are listed.
        MyChipset.AddElement(NewElement)

        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        NewElement = New Element("R53B13", "LED AD DC", True, 4, 38, 1, 5)
        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        PossibleValue = New Values("0000", "0/15")
        ' LED AD DC is four bits covering overall bits 13 to 16, crossing from byte 1 into byte 2,
        ' with the same n/15 labels.
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("0001", "1/15")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("0010", "2/15")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("0011", "3/15")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("0100", "4/15")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("0101", "5/15")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("0110", "6/15")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("0111", "7/15")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1000", "8/15")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1001", "9/15")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1010", "10/15")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1011", "11/15")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1100", "12/15")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1101", "13/15")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1110", "14/15")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1111", "15/15")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)

        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        NewElement = New Element("R53B9", "LED MD DC", True, 4, 38, 1, 1)
        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        PossibleValue = New Values("0000", "0/15")
        ' LED MD DC is four bits covering overall bits 9 to 12, with the same n/15 labels.
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("0001", "1/15")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("0010", "2/15")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("0011", "3/15")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("0100", "4/15")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("0101", "5/15")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("0110", "6/15")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("0111", "7/15")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1000", "8/15")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1001", "9/15")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1010", "10/15")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1011", "11/15")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1100", "12/15")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1101", "13/15")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1110", "14/15")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1111", "15/15")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)

        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        NewElement = New Element("R53B6", "LED KP CL", True, 3, 38, 0, 6)
        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        PossibleValue = New Values("000", "0mA")
        ' LED KP CL is three bits covering overall bits 6 to 8. Each label is 12 mA times the
        ' code, so 101 (5) gives 60mA.
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("001", "12mA")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("010", "24mA")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("011", "36mA")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("100", "48mA")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("101", "60mA")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("110", "72mA")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("111", "84mA")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)

        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        NewElement = New Element("R53B3", "LED AD CL", True, 3, 38, 0, 3)
        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        PossibleValue = New Values("000", "0mA")
        ' LED AD CL is three bits covering overall bits 3 to 5, at 3 mA per code: 110 (6) gives
        ' 18mA.
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("001", "3mA")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("010", "6mA")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("011", "9mA")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("100", "12mA")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("101", "15mA")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("110", "18mA")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("111", "21mA")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)

        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        NewElement = New Element("R53B0", "LED MD CL", True, 3, 38, 0, 0)
        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        PossibleValue = New Values("000", "0mA")
        ' LED MD CL is three bits covering overall bits 0 to 2, with the same 3 mA steps as LED AD
        ' CL.
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("001", "3mA")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("010", "6mA")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("011", "9mA")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("100", "12mA")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("101", "15mA")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("110", "18mA")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("111", "21mA")
        NewElement.AddPossibleValue(PossibleValue)
        ' This is the last of the eight fields that fill record 38.
        MyChipset.AddElement(NewElement)

        ''End of LED Control 2

#End Region

#Region "AUL LED Control 3 record(39)"
        '                          ElementNo        What                    SW Access byte#    bit#   #bits
        '                          ________________ ______                  ___________        _____  _____
        MyChipset.AddRegister("LED Control 3", 54, 39)

        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        NewElement = New Element("R54B23", "TC1 TRIODE", True, 1, 39, 2, 7)
        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        PossibleValue = New Values("0", "OFF")
        ' LED Control 3 is register 54 at record 39. TC1 TRIODE is overall bit 23.
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1", "ON")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)

        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        NewElement = New Element("R54B21", "TC1 PERIOD", True, 2, 39, 2, 5)
        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        PossibleValue = New Values("00", "0.01 sec")
        ' TC1 PERIOD is two bits covering overall bits 21 and 22, with the same four periods as BL
        ' Period in record 38.
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("01", "0.1 sec")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("10", "0.5 sec")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("11", "2 sec")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)

        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        NewElement = New Element("R54B16", "LED B1 DC", True, 5, 39, 2, 0)
        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        PossibleValue = New Values("00000", "0/31")
        ' LED B1 DC is five bits covering overall bits 16 to 20. Each label is the code over 31,
        ' and all 32 codes are listed: 10110 (22) gives 22/31.
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("00001", "1/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("00010", "2/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("00011", "3/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("00100", "4/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("00101", "5/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("00110", "6/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("00111", "7/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("01000", "8/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("01001", "9/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("01010", "10/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("01011", "11/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("01100", "12/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("01101", "13/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("01110", "14/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("01111", "15/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("10000", "16/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("10001", "17/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("10010", "18/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("10011", "19/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("10100", "20/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("10101", "21/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("10110", "22/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("10111", "23/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("11000", "24/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("11001", "25/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("11010", "26/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("11011", "27/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("11100", "28/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("11101", "29/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("11110", "30/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("11111", "31/31")
        NewElement.AddPossibleValue(PossibleValue)
        ' The table is complete from 0/31 to 31/31.
        MyChipset.AddElement(NewElement)

        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        NewElement = New Element("R54B11", "LED G1 DC", True, 5, 39, 1, 3)
        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        PossibleValue = New Values("00000", "0/31")
        ' LED G1 DC is five bits from byte 1, bit 3, covering overall bits 11 to 15, with the same
        ' n/31 labels.
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("00001", "1/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("00010", "2/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("00011", "3/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("00100", "4/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("00101", "5/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("00110", "6/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("00111", "7/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("01000", "8/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("01001", "9/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("01010", "10/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("01011", "11/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("01100", "12/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("01101", "13/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("01110", "14/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("01111", "15/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("10000", "16/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("10001", "17/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("10010", "18/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("10011", "19/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("10100", "20/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("10101", "21/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("10110", "22/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("10111", "23/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("11000", "24/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("11001", "25/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("11010", "26/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("11011", "27/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("11100", "28/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("11101", "29/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("11110", "30/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("11111", "31/31")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)

        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        NewElement = New Element("R54B6", "LED R1 DC", True, 5, 39, 0, 6)
        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        PossibleValue = New Values("00000", "0/31")
        ' LED R1 DC is five bits from byte 0, bit 6, covering overall bits 6 to 10, crossing into
        ' byte 1.
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("00001", "1/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("00010", "2/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("00011", "3/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("00100", "4/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("00101", "5/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("00110", "6/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("00111", "7/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("01000", "8/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("01001", "9/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("01010", "10/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("01011", "11/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("01100", "12/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("01101", "13/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("01110", "14/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("01111", "15/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("10000", "16/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("10001", "17/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("10010", "18/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("10011", "19/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("10100", "20/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("10101", "21/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("10110", "22/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("10111", "23/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("11000", "24/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("11001", "25/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("11010", "26/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("11011", "27/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("11100", "28/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("11101", "29/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("11110", "30/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("11111", "31/31")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)

        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        NewElement = New Element("R54B4", "LED B1 CL", True, 2, 39, 0, 4)
        ' LED B1 CL is two bits covering overall bits 4 and 5. Unlike the CL fields of records 40
        ' and 41, the three CL fields of this record get no table.
        MyChipset.AddElement(NewElement)

        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        NewElement = New Element("R54B2", "LED G1 CL", True, 2, 39, 0, 2)
        ' LED G1 CL covers overall bits 2 and 3.
        MyChipset.AddElement(NewElement)

        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        NewElement = New Element("R54B0", "LED R1 CL", True, 2, 39, 0, 0)
        ' LED R1 CL covers overall bits 0 and 1. With it, record 39's fields cover bits 0 to 23,
        ' with only bit 22 belonging to the two-bit period field above.
        MyChipset.AddElement(NewElement)

        ''End of LED Control 3

#End Region

#Region "AUL LED Control 4 record(40)"
        '                          ElementNo        What                    SW Access byte#    bit#   #bits
        '                          ________________ ______                  ___________        _____  _____
        MyChipset.AddRegister("LED Control 4", 55, 40)

        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        NewElement = New Element("R55B23", "TC2 TRIODE", True, 1, 40, 2, 7)
        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        PossibleValue = New Values("0", "OFF")
        ' LED Control 4 is register 55 at record 40. It uses the same layout as record 39: TRIODE
        ' at 23, PERIOD at 21 and 22, then the B, G and R duty-cycle and current-limit fields. TC2
        ' TRIODE is the top bit.
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1", "ON")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)

        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        NewElement = New Element("R55B21", "TC2 PERIOD", True, 2, 40, 2, 5)
        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        PossibleValue = New Values("00", "0.01 sec")
        ' TC2 PERIOD covers overall bits 21 and 22.
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("01", "0.1 sec")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("10", "0.5 sec")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("11", "2 sec")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)

        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        NewElement = New Element("R55B16", "LED B2 DC", True, 5, 40, 2, 0)
        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        PossibleValue = New Values("00000", "0/31")
        ' LED B2 DC is five bits covering overall bits 16 to 20, with n/31 labels.
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("00001", "1/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("00010", "2/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("00011", "3/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("00100", "4/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("00101", "5/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("00110", "6/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("00111", "7/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("01000", "8/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("01001", "9/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("01010", "10/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("01011", "11/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("01100", "12/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("01101", "13/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("01110", "14/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("01111", "15/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("10000", "16/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("10001", "17/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("10010", "18/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("10011", "19/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("10100", "20/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("10101", "21/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("10110", "22/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("10111", "23/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("11000", "24/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("11001", "25/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("11010", "26/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("11011", "27/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("11100", "28/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("11101", "29/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("11110", "30/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("11111", "31/31")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)

        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        NewElement = New Element("R55B11", "LED G2 DC", True, 5, 40, 1, 3)
        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        PossibleValue = New Values("00000", "0/31")
        ' LED G2 DC covers overall bits 11 to 15.
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("00001", "1/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("00010", "2/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("00011", "3/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("00100", "4/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("00101", "5/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("00110", "6/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("00111", "7/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("01000", "8/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("01001", "9/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("01010", "10/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("01011", "11/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("01100", "12/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("01101", "13/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("01110", "14/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("01111", "15/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("10000", "16/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("10001", "17/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("10010", "18/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("10011", "19/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("10100", "20/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("10101", "21/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("10110", "22/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("10111", "23/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("11000", "24/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("11001", "25/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("11010", "26/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("11011", "27/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("11100", "28/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("11101", "29/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("11110", "30/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("11111", "31/31")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)

        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        NewElement = New Element("R55B6", "LED R2 DC", True, 5, 40, 0, 6)
        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        PossibleValue = New Values("00000", "0/31")
        ' LED R2 DC covers overall bits 6 to 10.
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("00001", "1/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("00010", "2/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("00011", "3/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("00100", "4/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("00101", "5/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("00110", "6/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("00111", "7/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("01000", "8/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("01001", "9/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("01010", "10/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("01011", "11/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("01100", "12/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("01101", "13/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("01110", "14/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("01111", "15/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("10000", "16/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("10001", "17/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("10010", "18/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("10011", "19/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("10100", "20/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("10101", "21/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("10110", "22/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("10111", "23/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("11000", "24/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("11001", "25/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("11010", "26/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("11011", "27/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("11100", "28/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("11101", "29/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("11110", "30/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("11111", "31/31")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)

        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        NewElement = New Element("R55B4", "LED B2 CL", True, 2, 40, 0, 4)
        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        PossibleValue = New Values("00", "6 mA")
        ' LED B2 CL is two bits covering overall bits 4 and 5. Its four labels, 6, 9, 15 and 21
        ' mA, do not follow a fixed step.
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("01", "9 mA")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("10", "15 mA")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("11", "21 mA")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)

        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        NewElement = New Element("R55B2", "LED G2 CL", True, 2, 40, 0, 2)
        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        PossibleValue = New Values("00", "6 mA")
        ' LED G2 CL covers overall bits 2 and 3, with the same labels.
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("01", "9 mA")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("10", "15 mA")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("11", "21 mA")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)

        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        NewElement = New Element("R55B0", "LED R2 CL", True, 2, 40, 0, 0)
        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        PossibleValue = New Values("00", "6 mA")
        ' LED R2 CL covers overall bits 0 and 1.
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("01", "9 mA")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("10", "15 mA")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("11", "21 mA")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)

        ''End of LED Control 4

#End Region

#Region "AUL LED Control 5 record(41)"
        '                          ElementNo        What                    SW Access byte#    bit#   #bits
        '                          ________________ ______                  ___________        _____  _____
        MyChipset.AddRegister("LED Control 5", 56, 41)

        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        NewElement = New Element("R56B23", "TC3 TRIODE", True, 1, 41, 2, 7)
        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        PossibleValue = New Values("0", "OFF")
        ' LED Control 5 is register 56 at record 41, the last record index (RecordNo.reg56 = 41).
        ' It repeats record 40's layout. TC3 TRIODE is overall bit 23.
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("1", "ON")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)

        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        NewElement = New Element("R56B21", "TC3 PERIOD", True, 2, 41, 2, 5)
        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        PossibleValue = New Values("00", "0.01 sec")
        ' TC3 PERIOD covers overall bits 21 and 22.
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("01", "0.1 sec")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("10", "0.5 sec")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("11", "2 sec")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)

        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        NewElement = New Element("R56B16", "LED B3 DC", True, 5, 41, 2, 0)
        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        PossibleValue = New Values("00000", "0/31")
        ' LED B3 DC is five bits covering overall bits 16 to 20.
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("00001", "1/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("00010", "2/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("00011", "3/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("00100", "4/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("00101", "5/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("00110", "6/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("00111", "7/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("01000", "8/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("01001", "9/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("01010", "10/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("01011", "11/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("01100", "12/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("01101", "13/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("01110", "14/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("01111", "15/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("10000", "16/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("10001", "17/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("10010", "18/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("10011", "19/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("10100", "20/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("10101", "21/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("10110", "22/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("10111", "23/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("11000", "24/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("11001", "25/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("11010", "26/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("11011", "27/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("11100", "28/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("11101", "29/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("11110", "30/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("11111", "31/31")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)

        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        NewElement = New Element("R56B11", "LED G3 DC", True, 5, 41, 1, 3)
        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        PossibleValue = New Values("00000", "0/31")
        ' LED G3 DC covers overall bits 11 to 15.
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("00001", "1/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("00010", "2/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("00011", "3/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("00100", "4/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("00101", "5/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("00110", "6/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("00111", "7/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("01000", "8/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("01001", "9/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("01010", "10/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("01011", "11/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("01100", "12/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("01101", "13/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("01110", "14/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("01111", "15/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("10000", "16/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("10001", "17/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("10010", "18/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("10011", "19/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("10100", "20/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("10101", "21/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("10110", "22/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("10111", "23/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("11000", "24/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("11001", "25/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("11010", "26/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("11011", "27/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("11100", "28/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("11101", "29/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("11110", "30/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("11111", "31/31")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)

        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        NewElement = New Element("R56B6", "LED R3 DC", True, 5, 41, 0, 6)
        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        PossibleValue = New Values("00000", "0/31")
        ' LED R3 DC covers overall bits 6 to 10.
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("00001", "1/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("00010", "2/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("00011", "3/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("00100", "4/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("00101", "5/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("00110", "6/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("00111", "7/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("01000", "8/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("01001", "9/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("01010", "10/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("01011", "11/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("01100", "12/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("01101", "13/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("01110", "14/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("01111", "15/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("10000", "16/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("10001", "17/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("10010", "18/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("10011", "19/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("10100", "20/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("10101", "21/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("10110", "22/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("10111", "23/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("11000", "24/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("11001", "25/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("11010", "26/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("11011", "27/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("11100", "28/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("11101", "29/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("11110", "30/31")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("11111", "31/31")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)

        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        NewElement = New Element("R56B4", "LED B3 CL", True, 2, 41, 0, 4)
        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        PossibleValue = New Values("00", "6 mA")
        ' LED B3 CL covers overall bits 4 and 5, with the same non-linear current labels as record
        ' 40.
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("01", "9 mA")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("10", "15 mA")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("11", "21 mA")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)

        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        NewElement = New Element("R56B2", "LED G3 CL", True, 2, 41, 0, 2)
        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        PossibleValue = New Values("00", "6 mA")
        ' LED G3 CL covers overall bits 2 and 3.
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("01", "9 mA")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("10", "15 mA")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("11", "21 mA")
        NewElement.AddPossibleValue(PossibleValue)
        MyChipset.AddElement(NewElement)

        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        NewElement = New Element("R56B0", "LED R3 CL", True, 2, 41, 0, 0)
        '                          ElementNo   What                    SW Access byte#    bit#   #bits
        '                          _________   ____________            ___________        _____  _____
        PossibleValue = New Values("00", "6 mA")
        ' LED R3 CL covers overall bits 0 and 1.
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("01", "9 mA")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("10", "15 mA")
        NewElement.AddPossibleValue(PossibleValue)
        PossibleValue = New Values("11", "21 mA")
        NewElement.AddPossibleValue(PossibleValue)
        ' This is the last AddElement that Initialize makes. After it, MyChipset holds all 42
        ' registers added above and their fields.
        MyChipset.AddElement(NewElement)

        ''End of LED Control 5
#End Region

        ''End of Creating AUL Chipset Structure

        '--Note C = CHGRAW+CHGFET+BATTFET+USB70KPD+BPFET must be < .8V * 8.4 = 6.72V
        '(We use CHGRAW = 8V, by measuring BP pin,USBDET circuit has diode drop, FET drops ignored)
        '        BATTFET turns on is ckdeti set (BP > BAT) 
        '        BPFET turns on if cccvi set (cri low at .3V - IRL CRI=sense resistor .1 Ohms, .3V = 3 Amps)

        'ckdeti to lobat and 
        'ckdeti to poweroff due to MBC low
        'MBC low on lobat AND on cccv high  OTHERWISE CCCV HIGH AND TURNON

        'turn on causes either boot DOWN causes input from MBC to GpioAtlasInt

    End Sub
    ''' <summary>
    ''' Clears what Initialize built: all elements in one call, then each record index from 0 to 41
    ''' one at a time, elements before registers. The bound 41 equals RecordNo.RecordCount - 1 (42 -
    ''' 1), so a record added to the enum and to Initialize also needs this bound raised.
    ''' </summary>
    Friend Sub Destroy()
        ' Removes every element at once, whatever record it names, so the loop below handles only
        ' registers.
        MyChipset.RemoveAllElements()
        Dim myRegisterNo As Integer
        ' Walks record indices, the third AddRegister argument, not register numbers. It passes 41
        ' for "LED Control 5", never 56.
        For myRegisterNo = 0 To 41
            MyChipset.RemoveRegister(myRegisterNo)
        Next
    End Sub

End Module
