''' <summary>
''' Builds the register map of the PCAP2 chipset as data held in MyChipset. The chipset object is
''' created with 30 record slots when the module loads. Initialize then adds each register followed
''' by its elements, placing every element by record slot, byte index and bit index, and for many
''' fields attaching a list of binary codes paired with display text. Destroy removes the elements
''' first and then the registers for slots 0 to 29. The RecordNo enumeration maps each register's
''' numbered name to the slot it was added under, with RecordCount equal to the number of slots.
''' </summary>
Module PCAP2
    'Chipset Record Status Information
    Private Const NumberOfRecords As Integer = 30
    Private Const NumberOfBytesPerRecord As Integer = 1
    'used to set how many and how big the Records for the Chipset are
    Friend MyChipset As New Chipset("PCAP2", NumberOfRecords)
    ''' <summary>
    ''' Fills MyChipset with 30 registers and their elements. Each AddRegister call comes before the
    ''' AddElement calls for its slot, and every element's fifth argument equals the third argument
    ''' of the register just added, so the two must be changed together. Element names follow "R" +
    ''' register number + "B" + flat start bit, where the flat bit is byte index times 8 plus bit
    ''' index; for example byte 1, bit 3 gives "B11". Where a field has named codes, they are
    ''' attached with AddPossibleValue before the element is handed to AddElement.
    ''' </summary>
    Friend Sub Initialize()
        ' Interrupt status register, number 0 in slot 0. Its 24 one-bit elements are generated by
        ' the loop below instead of being written out one by one.
        MyChipset.AddRegister("ISR", 0, 0)
        ' Reused for every element built here. Each New makes a fresh object, so reassigning the
        ' variable leaves the element already passed to AddElement untouched.
        Dim TempElement As Element
        ' Flat bit position within the current register, used both as the element name suffix and
        ' as the index into the label array.
        Dim OffsetCounter As Integer
        ' Labels are indexed by flat bit position, and each carries its own bit number as a prefix
        ' so the display shows position and name together. Entries that hold only a number, such
        ' as "18" and "23", mark bits with no named signal.
        Dim LabelsR0() As String = {" 0   ADCDONEI", " 1   TSI", " 2   1HZI", " 3   WHI", " 4   WLI", " 5   TODAI", " 6   USB4VI", _
                                    " 7   ONOFFI", " 8   ONOFF2I", " 9   USB1VI", _
                                    "10   MOBPORTI", "11   MB2I", "12   A1I", "13   STI", _
                                    "14   PCI", "15   WARMI", "16   EOLI", _
                                    "17   CLKI", "18", "19   BATTFBI", _
                                    "20   ADCDONE2I", "21   SOFTRESETI", "22   MNEXBI", "23", "24"}
        ' Must be zero before the loop so that byte 0, bit 0 maps to label 0 and the name "R0B0".
        OffsetCounter = 0
        ' The outer loop walks bytes 0 to 2 and the inner loop bits 0 to 7, so OffsetCounter
        ' always equals index1 * 8 + index2. With index1 = 2 and index2 = 3 it is 19, giving the
        ' element "R0B19" labelled "19   BATTFBI".
        For index1 As Integer = 0 To 2              'a Register has 3 bytes of storage  There are 24 bits used
            For index2 As Integer = 0 To 7          'Each byte has 8 individual bits
                ' Arguments are name, label, a flag passed as True, width 1, slot 0, byte index1
                ' and bit index2. No AddPossibleValue call is made here, so these one-bit elements
                ' carry no code-to-text list.
                TempElement = New Element("R0B" & OffsetCounter, LabelsR0(OffsetCounter), True, 1, 0, index1, index2)
                MyChipset.AddElement(TempElement)
                ' Advanced after the element is added so that the next iteration's name and label
                ' line up with the next bit.
                OffsetCounter += 1
            Next index2
        Next index1
        MyChipset.AddRegister("IMR", 1, 1)
        ' Same bit order as LabelsR0 but without the bit-number prefix; single spaces stand in for
        ' the unnamed bits 18, 23 and 24.
        Dim LabelsR1() As String = {"ADCDONEM", "TSM", "1HZM", "WHM", "WLM", "TODAM", "USB4VM", _
                                    "ONOFFM", "ONOFF2M", "USB1VM", _
                                    "MOBPORTM", "MB2M", "A1M", "STM", _
                                    "PCM", "WARMM", "EOLM", _
                                    "CLKM", " ", "BATTFBM", _
                                    "ADCDONE2M", "SOFTRESETM", "MNEXBM", " ", " "}
        ' This reset is required: left at 24 from the ISR loop, the first lookup would be
        ' LabelsR1(24) and the second would run past the end of the 25-entry array, raising an
        ' IndexOutOfRangeException.
        OffsetCounter = 0
        For index1 As Integer = 0 To 2              'a Register has 3 bytes of storage  There are 24 bits used
            For index2 As Integer = 0 To 7          'Each byte has 8 individual bits
                ' Slot 1 and the "R1B" prefix keep these mask elements apart from the ISR ones,
                ' which were built with identical byte and bit indexes.
                TempElement = New Element("R1B" & OffsetCounter, LabelsR1(OffsetCounter), True, 1, 1, index1, index2)
                MyChipset.AddElement(TempElement)
                OffsetCounter += 1
            Next index2
        Next index1
        'Now some special elements
        MyChipset.AddRegister("PSTAT", 2, 2)
        ' Status sense bits. Blanks fill positions 0 to 5, 14, 15, 20 and 24 so that every named
        ' label still lands at its own bit number, such as "MB2SNS" at 11 and "WARM_SYS_RST" at
        ' 23.
        Dim LabelsR2() As String = {" ", " ", " ", " ", " ", " ", "USBDET_4V", _
                                    "ONOFFSNS", "ONOFFSNS2", "USBDET_1V", _
                                    "MOBSENSB", "MB2SNS", "A1SNS", "MSTB", _
                                    " ", " ", "EOL_STAT", _
                                    "CLK_STAT", "SYS_RST", "BATTFBSNS", _
                                    " ", "BAT_DET_IN_SN", "MNEXBSNS", "WARM_SYS_RST", " "}
        ' Reset for the same reason as before the IMR loop; otherwise the label index would start
        ' at 24.
        OffsetCounter = 0
        For index1 As Integer = 0 To 2              'a Register has 3 bytes of storage  There are 24 bits used
            For index2 As Integer = 0 To 7          'Each byte has 8 individual bits
                ' This loop uses slot 2 and the prefix "R2B". Apart from those and the label array
                ' its body is the same as the two loops above and the one below, so a change in
                ' how bits are laid out has to be repeated in all four.
                TempElement = New Element("R2B" & OffsetCounter, LabelsR2(OffsetCounter), True, 1, 2, index1, index2)
                MyChipset.AddElement(TempElement)
                OffsetCounter += 1
            Next index2
        Next index1
        ' Interrupt select register in slot 3. Its labels follow the ISR bit order with an S in
        ' place of the trailing I, so "TSI" becomes "TSS".
        MyChipset.AddRegister("INT_SEL", 3, 3)
        Dim LabelsR3() As String = {"ADCDONES", "TSS", "1HZS", "WHS", "WLS", "TODAS", "USB4VS", _
                                    "ONOFFS", "ONOFF2S", "USB1VS", _
                                    "MOBPORTS", "MB2S", "A1S", "STS", _
                                    "PCS", "WARMS", "EOLS", _
                                    "CLKS", " ", "BATTFBS", _
                                    "ADCDONE2S", "SOFTRESETS", "MNEXBS", " ", " "}
        ' Reset again; the fourth loop then fills slot 3, bits 0 to 23, as "R3B0" to "R3B23".
        OffsetCounter = 0
        For index1 As Integer = 0 To 2              'a Register has 3 bytes of storage  There are 24 bits used
            For index2 As Integer = 0 To 7          'Each byte has 8 individual bits
                TempElement = New Element("R3B" & OffsetCounter, LabelsR3(OffsetCounter), True, 1, 3, index1, index2)
                MyChipset.AddElement(TempElement)
                OffsetCounter += 1
            Next index2
        Next index1
        ' Switcher control register in slot 4. From here on elements are written out one by one
        ' because field widths vary. Each start position comes from the byte and bit arguments,
        ' and the gap between consecutive starts equals the earlier element's width. Bit 0 of this
        ' register gets no element.
        MyChipset.AddRegister("SWCTRL", 4, 4)
            ' One-bit enable at byte 0, bit 1; its two codes "0" and "1" map to OFF and ON.
            TempElement = New Element("R4B1", "SW1_EN", True, 1, 4, 0, 1)
            ' A single local is reused: each New creates a separate Values object, and
            ' AddPossibleValue receives it before the variable is pointed at the next one, so the
            ' order of these calls is the order in which codes are added.
            Dim values4B1 As New Values("0", "OFF") : TempElement.AddPossibleValue(values4B1) : values4B1 = New Values("1", "ON") : TempElement.AddPossibleValue(values4B1)
        MyChipset.AddElement(TempElement)
            ' Four-bit field at byte 0, bits 2 to 5. Every code string below is four characters
            ' long, matching the width argument, and the codes run from 0000 to 1111 in ascending
            ' order, so all 16 bit patterns have a label.
            TempElement = New Element("R4B2", "SW1", True, 4, 4, 0, 2)
            ' Labels rise with the code, except that 1111 maps to "Vin(pass-through)" rather than
            ' to a voltage.
            Dim values4B2 As New Values("0000", "0.90V") : TempElement.AddPossibleValue(values4B2) : values4B2 = New Values("0001", "0.95V") : TempElement.AddPossibleValue(values4B2)
            values4B2 = New Values("0010", "1.00V") : TempElement.AddPossibleValue(values4B2) : values4B2 = New Values("0011", "1.10V") : TempElement.AddPossibleValue(values4B2)
            values4B2 = New Values("0100", "1.15V") : TempElement.AddPossibleValue(values4B2) : values4B2 = New Values("0101", "1.20V") : TempElement.AddPossibleValue(values4B2)
            values4B2 = New Values("0110", "1.25V") : TempElement.AddPossibleValue(values4B2) : values4B2 = New Values("0111", "1.30V") : TempElement.AddPossibleValue(values4B2)
            values4B2 = New Values("1000", "1.35V") : TempElement.AddPossibleValue(values4B2) : values4B2 = New Values("1001", "1.40V") : TempElement.AddPossibleValue(values4B2)
            values4B2 = New Values("1010", "1.45V") : TempElement.AddPossibleValue(values4B2) : values4B2 = New Values("1011", "1.50V") : TempElement.AddPossibleValue(values4B2)
            values4B2 = New Values("1100", "1.60V") : TempElement.AddPossibleValue(values4B2) : values4B2 = New Values("1101", "1.875V") : TempElement.AddPossibleValue(values4B2)
            values4B2 = New Values("1110", "2.25V") : TempElement.AddPossibleValue(values4B2) : values4B2 = New Values("1111", "Vin(pass-through)") : TempElement.AddPossibleValue(values4B2)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R4B6", "SW2_EN", True, 1, 4, 0, 6)
            Dim values4B6 As New Values("0", "OFF") : TempElement.AddPossibleValue(values4B6) : values4B6 = New Values("1", "ON") : TempElement.AddPossibleValue(values4B6)
        MyChipset.AddElement(TempElement)
            ' This four-bit field starts at byte 0, bit 7, so it spans flat bits 7 to 10 and
            ' crosses into byte 1. The next element, SW3_EN, starts at byte 1, bit 3, which is
            ' flat bit 11 = 8 + 3. Its code list is the same as SW1's.
            TempElement = New Element("R4B7", "SW2", True, 4, 4, 0, 7)
            Dim values4B7 As New Values("0000", "0.90V") : TempElement.AddPossibleValue(values4B7) : values4B7 = New Values("0001", "0.95V") : TempElement.AddPossibleValue(values4B7)
            values4B7 = New Values("0010", "1.00V") : TempElement.AddPossibleValue(values4B7) : values4B7 = New Values("0011", "1.10V") : TempElement.AddPossibleValue(values4B7)
            values4B7 = New Values("0100", "1.15V") : TempElement.AddPossibleValue(values4B7) : values4B7 = New Values("0101", "1.20V") : TempElement.AddPossibleValue(values4B7)
            values4B7 = New Values("0110", "1.25V") : TempElement.AddPossibleValue(values4B7) : values4B7 = New Values("0111", "1.30V") : TempElement.AddPossibleValue(values4B7)
            values4B7 = New Values("1000", "1.35V") : TempElement.AddPossibleValue(values4B7) : values4B7 = New Values("1001", "1.40V") : TempElement.AddPossibleValue(values4B7)
            values4B7 = New Values("1010", "1.45V") : TempElement.AddPossibleValue(values4B7) : values4B7 = New Values("1011", "1.50V") : TempElement.AddPossibleValue(values4B7)
            values4B7 = New Values("1100", "1.60V") : TempElement.AddPossibleValue(values4B7) : values4B7 = New Values("1101", "1.875V") : TempElement.AddPossibleValue(values4B7)
            values4B7 = New Values("1110", "2.25V") : TempElement.AddPossibleValue(values4B7) : values4B7 = New Values("1111", "Vin(pass-through)") : TempElement.AddPossibleValue(values4B7)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R4B11", "SW3_EN", True, 1, 4, 1, 3)
            Dim values4B11 As New Values("0", "OFF") : TempElement.AddPossibleValue(values4B11) : values4B11 = New Values("1", "ON") : TempElement.AddPossibleValue(values4B11)
        MyChipset.AddElement(TempElement)
            ' Two-bit field at flat bits 12 and 13 with four codes; BOBMODE follows at byte 1, bit
            ' 6, which is flat bit 14.
            TempElement = New Element("R4B12", "SW3", True, 2, 4, 1, 4)
            Dim values4B12 As New Values("00", "4.0V") : TempElement.AddPossibleValue(values4B12) : values4B12 = New Values("01", "4.5V") : TempElement.AddPossibleValue(values4B12)
            values4B12 = New Values("10", "5.0V") : TempElement.AddPossibleValue(values4B12) : values4B12 = New Values("11", "5.5V") : TempElement.AddPossibleValue(values4B12)
        MyChipset.AddElement(TempElement)
            ' Three bits, flat 14 to 16, ending in byte 2. Like several fields in this module it
            ' gets no AddPossibleValue call, so it has no code-to-text list.
            TempElement = New Element("R4B14", "BOBMODE", True, 3, 4, 1, 6)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R4B17", "BOBSR", True, 1, 4, 2, 1)
        MyChipset.AddElement(TempElement)
            ' Four bits at byte 2, bit 2, covering flat 18 to 21. They are followed by the one-bit
            ' BOBCLKEN at flat 22 and BOBX at 23.
            TempElement = New Element("R4B18", "BOBCLK", True, 4, 4, 2, 2)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R4B22", "BOBCLKEN", True, 1, 4, 2, 6)
            Dim values4B22 As New Values("0", "OFF") : TempElement.AddPossibleValue(values4B22) : values4B22 = New Values("1", "ON") : TempElement.AddPossibleValue(values4B22)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R4B23", "BOBX", True, 1, 4, 2, 7)
        MyChipset.AddElement(TempElement)
        ' Regulator register VREG1 in slot 5. Enables, voltage selects, standby flags and
        ' low-power flags are interleaved, and the last element sits at flat bit 24.
        MyChipset.AddRegister("VREG1", 5, 5)
            TempElement = New Element("R5B0", "V1_LOWPWR", True, 1, 5, 0, 0)
            Dim values5B0 As New Values("0", "OFF") : TempElement.AddPossibleValue(values5B0) : values5B0 = New Values("1", "ON") : TempElement.AddPossibleValue(values5B0)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R5B1", "V1_EN", True, 1, 5, 0, 1)
            Dim values5B1 As New Values("0", "OFF") : TempElement.AddPossibleValue(values5B1) : values5B1 = New Values("1", "ON") : TempElement.AddPossibleValue(values5B1)
        MyChipset.AddElement(TempElement)
            ' Three-bit select at flat bits 2 to 4 with eight codes. Labels follow code order, not
            ' voltage order: 000 maps to 2.775V while 001 to 111 rise from 1.275V to 2.275V, so a
            ' higher code does not always mean a higher voltage.
            TempElement = New Element("R5B2", "V1", True, 3, 5, 0, 2)
            Dim values5B2 As New Values("000", "2.775V") : TempElement.AddPossibleValue(values5B2) : values5B2 = New Values("001", "1.275V") : TempElement.AddPossibleValue(values5B2)
            values5B2 = New Values("010", "1.60V") : TempElement.AddPossibleValue(values5B2) : values5B2 = New Values("011", "1.725V") : TempElement.AddPossibleValue(values5B2)
            values5B2 = New Values("100", "1.875V") : TempElement.AddPossibleValue(values5B2) : values5B2 = New Values("101", "1.950V") : TempElement.AddPossibleValue(values5B2)
            values5B2 = New Values("110", "2.075V") : TempElement.AddPossibleValue(values5B2) : values5B2 = New Values("111", "2.275V") : TempElement.AddPossibleValue(values5B2)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R5B5", "V2_EN", True, 1, 5, 0, 5)
            Dim values5B5 As New Values("0", "OFF") : TempElement.AddPossibleValue(values5B5) : values5B5 = New Values("1", "ON") : TempElement.AddPossibleValue(values5B5)
        MyChipset.AddElement(TempElement)
            ' One-bit select whose two codes carry voltages instead of OFF and ON: code 0 gives
            ' 2.500V and code 1 gives 2.775V.
            TempElement = New Element("R5B6", "V2", True, 1, 5, 0, 6)
            Dim values5B6 As New Values("0", "2.500V") : TempElement.AddPossibleValue(values5B6) : values5B6 = New Values("1", "2.775V") : TempElement.AddPossibleValue(values5B6)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R5B7", "V3_EN", True, 1, 5, 0, 7)
            Dim values5B7 As New Values("0", "OFF") : TempElement.AddPossibleValue(values5B7) : values5B7 = New Values("1", "ON") : TempElement.AddPossibleValue(values5B7)
        MyChipset.AddElement(TempElement)
            ' V3 starts at byte 1, bit 0 (flat 8), right after V3_EN at flat 7. Its three bits
            ' cover 8 to 10, and V4_EN follows at flat 11.
            TempElement = New Element("R5B8", "V3", True, 3, 5, 1, 0)
            Dim values5B8 As New Values("000", "1.075V") : TempElement.AddPossibleValue(values5B8) : values5B8 = New Values("001", "1.275V") : TempElement.AddPossibleValue(values5B8)
            values5B8 = New Values("010", "1.550V") : TempElement.AddPossibleValue(values5B8) : values5B8 = New Values("011", "1.725V") : TempElement.AddPossibleValue(values5B8)
            values5B8 = New Values("100", "1.875V") : TempElement.AddPossibleValue(values5B8) : values5B8 = New Values("101", "1.950V") : TempElement.AddPossibleValue(values5B8)
            values5B8 = New Values("110", "2.075V") : TempElement.AddPossibleValue(values5B8) : values5B8 = New Values("111", "2.275V") : TempElement.AddPossibleValue(values5B8)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R5B11", "V4_EN", True, 1, 5, 1, 3)
            Dim values5B11 As New Values("0", "OFF") : TempElement.AddPossibleValue(values5B11) : values5B11 = New Values("1", "ON") : TempElement.AddPossibleValue(values5B11)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R5B12", "V4", True, 3, 5, 1, 4)
            Dim values5B12 As New Values("000", "1.275V") : TempElement.AddPossibleValue(values5B12) : values5B12 = New Values("001", "1.550V") : TempElement.AddPossibleValue(values5B12)
            values5B12 = New Values("010", "1.725V") : TempElement.AddPossibleValue(values5B12) : values5B12 = New Values("011", "1.875V") : TempElement.AddPossibleValue(values5B12)
            values5B12 = New Values("100", "1.950V") : TempElement.AddPossibleValue(values5B12) : values5B12 = New Values("101", "2.075V") : TempElement.AddPossibleValue(values5B12)
            values5B12 = New Values("110", "2.275V") : TempElement.AddPossibleValue(values5B12) : values5B12 = New Values("111", "2.775V") : TempElement.AddPossibleValue(values5B12)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R5B15", "V5_EN", True, 1, 5, 1, 7)
            Dim values5B15 As New Values("0", "OFF") : TempElement.AddPossibleValue(values5B15) : values5B15 = New Values("1", "ON") : TempElement.AddPossibleValue(values5B15)
        MyChipset.AddElement(TempElement)
            ' Two bits at byte 2, bits 0 and 1 (flat 16 and 17), so the standby flags that follow
            ' start at flat 18.
            TempElement = New Element("R5B16", "V5", True, 2, 5, 2, 0)
            Dim values5B16 As New Values("00", "1.875V") : TempElement.AddPossibleValue(values5B16) : values5B16 = New Values("01", "2.275V") : TempElement.AddPossibleValue(values5B16)
            values5B16 = New Values("10", "2.475V") : TempElement.AddPossibleValue(values5B16) : values5B16 = New Values("11", "2.775V") : TempElement.AddPossibleValue(values5B16)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R5B18", "V1_STBY", True, 1, 5, 2, 2)
            Dim values5B18 As New Values("0", "OFF") : TempElement.AddPossibleValue(values5B18) : values5B18 = New Values("1", "ON") : TempElement.AddPossibleValue(values5B18)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R5B19", "V2_STBY", True, 1, 5, 2, 3)
            Dim values5B19 As New Values("0", "OFF") : TempElement.AddPossibleValue(values5B19) : values5B19 = New Values("1", "ON") : TempElement.AddPossibleValue(values5B19)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R5B20", "V3_STBY", True, 1, 5, 2, 4)
            Dim values5B20 As New Values("0", "OFF") : TempElement.AddPossibleValue(values5B20) : values5B20 = New Values("1", "ON") : TempElement.AddPossibleValue(values5B20)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R5B21", "V4_STBY", True, 1, 5, 2, 5)
            Dim values5B21 As New Values("0", "OFF") : TempElement.AddPossibleValue(values5B21) : values5B21 = New Values("1", "ON") : TempElement.AddPossibleValue(values5B21)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R5B22", "V2_LOWPWR", True, 1, 5, 2, 6)
            Dim values5B22 As New Values("0", "OFF") : TempElement.AddPossibleValue(values5B22) : values5B22 = New Values("1", "ON") : TempElement.AddPossibleValue(values5B22)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R5B23", "V3_LOWPWR", True, 1, 5, 2, 7)
            Dim values5B23 As New Values("0", "OFF") : TempElement.AddPossibleValue(values5B23) : values5B23 = New Values("1", "ON") : TempElement.AddPossibleValue(values5B23)
        MyChipset.AddElement(TempElement)
            ' Byte index 3, bit 0 is flat bit 24, one past the 24 bits the loops above cover. The
            ' name "R5B24" follows the same byte * 8 + bit rule.
            TempElement = New Element("R5B24", "V4_LOWPWR", True, 1, 5, 3, 0)
            Dim values5B24 As New Values("0", "OFF") : TempElement.AddPossibleValue(values5B24) : values5B24 = New Values("1", "ON") : TempElement.AddPossibleValue(values5B24)
        MyChipset.AddElement(TempElement)
        ' Second regulator register in slot 6. Enables and selects fill bytes 0 and 1, a loop
        ' builds the run of standby and low-power flags in byte 2, and one more flag sits at flat
        ' 24.
        MyChipset.AddRegister("VREG2", 6, 6)
            TempElement = New Element("R6B1", "V6_EN", True, 1, 6, 0, 1)
            Dim values6B1 As New Values("0", "OFF") : TempElement.AddPossibleValue(values6B1) : values6B1 = New Values("1", "ON") : TempElement.AddPossibleValue(values6B1)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R6B2", "V6", True, 1, 6, 0, 2)
            Dim values6B2 As New Values("0", "2.475V") : TempElement.AddPossibleValue(values6B2) : values6B2 = New Values("1", "2.775V") : TempElement.AddPossibleValue(values6B2)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R6B3", "V7_EN", True, 1, 6, 0, 3)
            Dim values6B3 As New Values("0", "OFF") : TempElement.AddPossibleValue(values6B3) : values6B3 = New Values("1", "ON") : TempElement.AddPossibleValue(values6B3)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R6B4", "V7", True, 1, 6, 0, 4)
            Dim values6B4 As New Values("0", "2.475V") : TempElement.AddPossibleValue(values6B4) : values6B4 = New Values("1", "2.775V") : TempElement.AddPossibleValue(values6B4)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R6B5", "V8_EN", True, 1, 6, 0, 5)
            Dim values6B5 As New Values("0", "OFF") : TempElement.AddPossibleValue(values6B5) : values6B5 = New Values("1", "ON") : TempElement.AddPossibleValue(values6B5)
        MyChipset.AddElement(TempElement)
            ' Three bits at byte 0, bit 6, spanning flat 6 to 8, so V9_EN starts at byte 1, bit 1
            ' (flat 9).
            TempElement = New Element("R6B6", "V8", True, 3, 6, 0, 6)
            Dim values6B6 As New Values("000", "1.275V") : TempElement.AddPossibleValue(values6B6) : values6B6 = New Values("001", "1.550V") : TempElement.AddPossibleValue(values6B6)
            values6B6 = New Values("010", "1.725V") : TempElement.AddPossibleValue(values6B6) : values6B6 = New Values("011", "1.875V") : TempElement.AddPossibleValue(values6B6)
            values6B6 = New Values("100", "1.950V") : TempElement.AddPossibleValue(values6B6) : values6B6 = New Values("101", "2.075V") : TempElement.AddPossibleValue(values6B6)
            values6B6 = New Values("110", "2.275V") : TempElement.AddPossibleValue(values6B6) : values6B6 = New Values("111", "2.775V") : TempElement.AddPossibleValue(values6B6)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R6B9", "V9_EN", True, 1, 6, 1, 1)
            Dim values6B9 As New Values("0", "OFF") : TempElement.AddPossibleValue(values6B9) : values6B9 = New Values("1", "ON") : TempElement.AddPossibleValue(values6B9)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R6B10", "V9", True, 2, 6, 1, 2)
            Dim values6B10 As New Values("00", "1.575V") : TempElement.AddPossibleValue(values6B10) : values6B10 = New Values("01", "1.875V") : TempElement.AddPossibleValue(values6B10)
            values6B10 = New Values("10", "2.475V") : TempElement.AddPossibleValue(values6B10) : values6B10 = New Values("11", "2.775V") : TempElement.AddPossibleValue(values6B10)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R6B12", "V5_STBY", True, 1, 6, 1, 4)
            Dim values6B12 As New Values("0", "OFF") : TempElement.AddPossibleValue(values6B12) : values6B12 = New Values("1", "ON") : TempElement.AddPossibleValue(values6B12)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R6B13", "V10_EN", True, 1, 6, 1, 5)
            Dim values6B13 As New Values("0", "OFF") : TempElement.AddPossibleValue(values6B13) : values6B13 = New Values("1", "ON") : TempElement.AddPossibleValue(values6B13)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R6B14", "V6_STBY", True, 1, 6, 1, 6)
            Dim values6B14 As New Values("0", "OFF") : TempElement.AddPossibleValue(values6B14) : values6B14 = New Values("1", "ON") : TempElement.AddPossibleValue(values6B14)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R6B15", "V7_STBY", True, 1, 6, 1, 7)
            Dim values6B15 As New Values("0", "OFF") : TempElement.AddPossibleValue(values6B15) : values6B15 = New Values("1", "ON") : TempElement.AddPossibleValue(values6B15)
        MyChipset.AddElement(TempElement)
        ' Eight labels for byte 2, bits 0 to 7, in that order; index 0 corresponds to flat bit 16.
        Dim LabelsR6() As String = {"V8_STBY", "V9_STBY", "V10_STBY", "V5_LOWPWR", "V6_LOWPWR", "V7_LOWPWR", "V8_LOWPWR", "V9_LOWPWR"}
        ' Starts at 16 rather than 0 so that the names come out as "R6B16" to "R6B23", matching
        ' their flat bit numbers. The label index subtracts the 16 back off.
        OffsetCounter = 16
        For index1 As Integer = 0 To 7
            ' For index1 = 3 the name is "R6B19" and the label is LabelsR6(19 - 16) = "V5_LOWPWR",
            ' placed at byte 2, bit 3.
            TempElement = New Element("R6B" & OffsetCounter, LabelsR6(OffsetCounter - 16), True, 1, 6, 2, index1)
            ' Declared inside the loop, so each pass starts a fresh local and each of the eight
            ' elements gets its own OFF/ON pair.
            Dim values6B16 As New Values("0", "OFF") : TempElement.AddPossibleValue(values6B16) : values6B16 = New Values("1", "ON") : TempElement.AddPossibleValue(values6B16)
            MyChipset.AddElement(TempElement)
            OffsetCounter += 1
        Next index1
            ' Flat bit 24, written outside the loop because the loop covers only byte 2.
            TempElement = New Element("R6B24", "V10_LOWPWR", True, 1, 6, 3, 0)
            Dim values6B24 As New Values("0", "OFF") : TempElement.AddPossibleValue(values6B24) : values6B24 = New Values("1", "ON") : TempElement.AddPossibleValue(values6B24)
        MyChipset.AddElement(TempElement)
        ' Auxiliary regulator register in slot 7, holding enables and voltage selects for four
        ' auxiliary supplies plus SIM and vibrator controls.
        MyChipset.AddRegister("AUX_VERG", 7, 7)
            TempElement = New Element("R7B1", "VAUX1_EN", True, 1, 7, 0, 1)
            Dim values7B1 As New Values("0", "OFF") : TempElement.AddPossibleValue(values7B1) : values7B1 = New Values("1", "ON") : TempElement.AddPossibleValue(values7B1)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R7B2", "VAUX1", True, 2, 7, 0, 2)
            Dim values7B2 As New Values("00", "1.875V") : TempElement.AddPossibleValue(values7B2) : values7B2 = New Values("01", "2.475V") : TempElement.AddPossibleValue(values7B2)
            values7B2 = New Values("10", "2.775V") : TempElement.AddPossibleValue(values7B2) : values7B2 = New Values("11", "3.0V") : TempElement.AddPossibleValue(values7B2)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R7B4", "VAUX2_EN", True, 1, 7, 0, 4)
            Dim values7B4 As New Values("0", "OFF") : TempElement.AddPossibleValue(values7B4) : values7B4 = New Values("1", "ON") : TempElement.AddPossibleValue(values7B4)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R7B5", "VAUX2", True, 2, 7, 0, 5)
            Dim values7B5 As New Values("00", "1.875V") : TempElement.AddPossibleValue(values7B5) : values7B5 = New Values("01", "2.475V") : TempElement.AddPossibleValue(values7B5)
            values7B5 = New Values("10", "2.775V") : TempElement.AddPossibleValue(values7B5) : values7B5 = New Values("11", "3.0V") : TempElement.AddPossibleValue(values7B5)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R7B7", "VAUX3_EN", True, 1, 7, 0, 7)
            Dim values7B7 As New Values("0", "OFF") : TempElement.AddPossibleValue(values7B7) : values7B7 = New Values("1", "ON") : TempElement.AddPossibleValue(values7B7)
        MyChipset.AddElement(TempElement)
            ' Codes 0000 to 0011 all show 1.20V, but the four labels differ in their number of
            ' trailing spaces, so each code has its own display string. From 0100 on, the label
            ' rises by 0.20V per step: 0110 = 6 gives 1.20 + 0.20 × (6 − 3) = 1.80V.
            TempElement = New Element("R7B8", "VAUX3", True, 4, 7, 1, 0)
            Dim values7B8 As New Values("0000", "1.20V") : TempElement.AddPossibleValue(values7B8) : values7B8 = New Values("0001", "1.20V ") : TempElement.AddPossibleValue(values7B8)
            values7B8 = New Values("0010", "1.20V  ") : TempElement.AddPossibleValue(values7B8) : values7B8 = New Values("0011", "1.20V   ") : TempElement.AddPossibleValue(values7B8)
            values7B8 = New Values("0100", "1.40V") : TempElement.AddPossibleValue(values7B8) : values7B8 = New Values("0101", "1.60V") : TempElement.AddPossibleValue(values7B8)
            values7B8 = New Values("0110", "1.80V") : TempElement.AddPossibleValue(values7B8) : values7B8 = New Values("0111", "2.00V") : TempElement.AddPossibleValue(values7B8)
            values7B8 = New Values("1000", "2.20V") : TempElement.AddPossibleValue(values7B8) : values7B8 = New Values("1001", "2.40V") : TempElement.AddPossibleValue(values7B8)
            values7B8 = New Values("1010", "2.60V") : TempElement.AddPossibleValue(values7B8) : values7B8 = New Values("1011", "2.80V") : TempElement.AddPossibleValue(values7B8)
            values7B8 = New Values("1100", "3.00V") : TempElement.AddPossibleValue(values7B8) : values7B8 = New Values("1101", "3.20V") : TempElement.AddPossibleValue(values7B8)
            values7B8 = New Values("1110", "3.40V") : TempElement.AddPossibleValue(values7B8) : values7B8 = New Values("1111", "3.60V") : TempElement.AddPossibleValue(values7B8)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R7B12", "VAUX4_EN", True, 1, 7, 1, 4)
            Dim values7B12 As New Values("0", "OFF") : TempElement.AddPossibleValue(values7B12) : values7B12 = New Values("1", "ON") : TempElement.AddPossibleValue(values7B12)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R7B13", "VAUX4", True, 2, 7, 1, 5)
            ' Same pattern of a trailing space: 00 and 01 both read 1.8V, but as two different
            ' strings.
            Dim values7B13 As New Values("00", "1.8V") : TempElement.AddPossibleValue(values7B13) : values7B13 = New Values("01", "1.8V ") : TempElement.AddPossibleValue(values7B13)
            values7B13 = New Values("10", "3.0V") : TempElement.AddPossibleValue(values7B13) : values7B13 = New Values("11", "5.0V") : TempElement.AddPossibleValue(values7B13)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R7B15", "SW3_LOWPWR", True, 1, 7, 1, 7)
            Dim values7B15 As New Values("0", "OFF") : TempElement.AddPossibleValue(values7B15) : values7B15 = New Values("1", "ON") : TempElement.AddPossibleValue(values7B15)
        MyChipset.AddElement(TempElement)
            ' Byte 2 packs the SIM and vibrator controls: VSIM2_EN at flat 16, VSIM_EN at 17, VSIM
            ' at 18, VVIB_EN at 19, the two-bit VVIB at 20 and 21, then the standby and low-power
            ' flags at 22 and 23.
            TempElement = New Element("R7B16", "VSIM2_EN", True, 1, 7, 2, 0)
            Dim values7B16 As New Values("0", "OFF") : TempElement.AddPossibleValue(values7B16) : values7B16 = New Values("1", "ON") : TempElement.AddPossibleValue(values7B16)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R7B17", "VSIM_EN", True, 1, 7, 2, 1)
            Dim values7B17 As New Values("0", "OFF") : TempElement.AddPossibleValue(values7B17) : values7B17 = New Values("1", "ON") : TempElement.AddPossibleValue(values7B17)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R7B18", "VSIM", True, 1, 7, 2, 2)
            Dim values7B18 As New Values("0", "1.875V") : TempElement.AddPossibleValue(values7B18) : values7B18 = New Values("1", "3.0V") : TempElement.AddPossibleValue(values7B18)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R7B19", "VVIB_EN", True, 1, 7, 2, 3)
            Dim values7B19 As New Values("0", "OFF") : TempElement.AddPossibleValue(values7B19) : values7B19 = New Values("1", "ON") : TempElement.AddPossibleValue(values7B19)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R7B20", "VVIB", True, 2, 7, 2, 4)
            Dim values7B20 As New Values("00", "1.3V") : TempElement.AddPossibleValue(values7B20) : values7B20 = New Values("01", "1.5V") : TempElement.AddPossibleValue(values7B20)
            values7B20 = New Values("10", "1.8V") : TempElement.AddPossibleValue(values7B20) : values7B20 = New Values("11", "2.0V") : TempElement.AddPossibleValue(values7B20)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R7B22", "VAUX1_STBY", True, 1, 7, 2, 6)
            Dim values7B22 As New Values("0", "OFF") : TempElement.AddPossibleValue(values7B22) : values7B22 = New Values("1", "ON") : TempElement.AddPossibleValue(values7B22)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R7B23", "VAUX1_LOWPWR", True, 1, 7, 2, 7)
            Dim values7B23 As New Values("0", "OFF") : TempElement.AddPossibleValue(values7B23) : values7B23 = New Values("1", "ON") : TempElement.AddPossibleValue(values7B23)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R7B24", "SW3_STBY", True, 1, 7, 3, 0)
            Dim values7B24 As New Values("0", "OFF") : TempElement.AddPossibleValue(values7B24) : values7B24 = New Values("1", "ON") : TempElement.AddPossibleValue(values7B24)
        MyChipset.AddElement(TempElement)
        ' Battery/DAC register number 8, placed in slot 9. The elements below pass slot 9 while
        ' their names keep "R8", and the local Values names use the slot number instead, so R8B8
        ' goes with values9B8.
        MyChipset.AddRegister("BATT_DAC", 8, 9)
            ' Eight-bit value filling byte 0. The third argument is False here, as it is for MTRT,
            ' the time-of-day and day fields and the Validity fields, while every one-bit flag in
            ' this module passes True.
            TempElement = New Element("R8B0", "DAC", False, 8, 9, 0, 0)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R8B8", "B_FDBK", True, 1, 9, 1, 0)
            Dim values9B8 As New Values("0", "OFF") : TempElement.AddPossibleValue(values9B8) : values9B8 = New Values("1", "ON") : TempElement.AddPossibleValue(values9B8)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R8B9", "EXT_ISENSE", True, 1, 9, 1, 1)
        MyChipset.AddElement(TempElement)
            ' Four-bit field at flat 10 to 13 with only nine labelled codes: 0000 to 1000 give
            ' 2.7V to 3.5V in 0.1V steps, so 0101 = 5 gives 2.7 + 0.5 = 3.2V. Patterns 1001 to
            ' 1111 get no label.
            TempElement = New Element("R8B10", "V_COIN", True, 4, 9, 1, 2)
            Dim values9B10 As New Values("0000", "2.7V") : TempElement.AddPossibleValue(values9B10) : values9B10 = New Values("0001", "2.8V") : TempElement.AddPossibleValue(values9B10)
            values9B10 = New Values("0010", "2.9V") : TempElement.AddPossibleValue(values9B10) : values9B10 = New Values("0011", "3.0V") : TempElement.AddPossibleValue(values9B10)
            values9B10 = New Values("0100", "3.1V") : TempElement.AddPossibleValue(values9B10) : values9B10 = New Values("0101", "3.2V") : TempElement.AddPossibleValue(values9B10)
            values9B10 = New Values("0110", "3.3V") : TempElement.AddPossibleValue(values9B10) : values9B10 = New Values("0111", "3.4V") : TempElement.AddPossibleValue(values9B10)
            values9B10 = New Values("1000", "3.5V") : TempElement.AddPossibleValue(values9B10)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R8B14", "I_COIN", True, 1, 9, 1, 6)
            Dim values9B14 As New Values("0", "OFF") : TempElement.AddPossibleValue(values9B14) : values9B14 = New Values("1", "ON") : TempElement.AddPossibleValue(values9B14)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R8B15", "COIN_CH_EN", True, 1, 9, 1, 7)
            Dim values9B15 As New Values("0", "OFF") : TempElement.AddPossibleValue(values9B15) : values9B15 = New Values("1", "ON") : TempElement.AddPossibleValue(values9B15)
        MyChipset.AddElement(TempElement)
            ' Labels name the power source instead of OFF and ON.
            TempElement = New Element("R8B16", "MNEXB", True, 1, 9, 2, 0)
            Dim values9B16 As New Values("0", "From battery") : TempElement.AddPossibleValue(values9B16) : values9B16 = New Values("1", "From EXT_B+") : TempElement.AddPossibleValue(values9B16)
        MyChipset.AddElement(TempElement)
            ' Three bits at flat 17 to 19 with no code list; EOL_CMP_EN follows at flat 20.
            TempElement = New Element("R8B17", "EOL_SEL", True, 3, 9, 2, 1)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R8B20", "EOL_CMP_EN", True, 1, 9, 2, 4)
            Dim values9B20 As New Values("0", "OFF") : TempElement.AddPossibleValue(values9B20) : values9B20 = New Values("1", "ON") : TempElement.AddPossibleValue(values9B20)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R8B21", "BATT_DET_EN", True, 1, 9, 2, 5)
            Dim values9B21 As New Values("0", "OFF") : TempElement.AddPossibleValue(values9B21) : values9B21 = New Values("1", "ON") : TempElement.AddPossibleValue(values9B21)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R8B22", "THERMBIAS_Ctrl", True, 1, 9, 2, 6)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R8B23", "BATT_PRI_ADJ", True, 1, 9, 2, 7)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R8B24", "EOL_PRI_ADJ", True, 1, 9, 3, 0)
        MyChipset.AddElement(TempElement)
        ' A second register named BATT_DAC, number 9, in slot 10. Its elements pass slot 10 and
        ' use the "R9" prefix, so it differs from the first one only by number and slot.
        MyChipset.AddRegister("BATT_DAC", 9, 10)
            TempElement = New Element("R9B0", "ADEN", True, 1, 10, 0, 0)
            Dim values10B0 As New Values("0", "OFF") : TempElement.AddPossibleValue(values10B0) : values10B0 = New Values("1", "ON") : TempElement.AddPossibleValue(values10B0)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R9B1", "RAND", True, 1, 10, 0, 1)
            Dim values10B1 As New Values("0", "OFF") : TempElement.AddPossibleValue(values10B1) : values10B1 = New Values("1", "ON") : TempElement.AddPossibleValue(values10B1)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R9B2", "AD_SEL1", True, 1, 10, 0, 2)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R9B3", "AD_SEL2", True, 1, 10, 0, 3)
        MyChipset.AddElement(TempElement)
            ' ADA1 covers flat bits 4 to 6. ADA2 starts at byte 0, bit 7 and covers 7 to 9 across
            ' the byte boundary, so ATO begins at byte 1, bit 2, which is flat 10.
            TempElement = New Element("R9B4", "ADA1", True, 3, 10, 0, 4)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R9B7", "ADA2", True, 3, 10, 0, 7)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R9B10", "ATO", True, 4, 10, 1, 2)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R9B14", "ATOX", True, 1, 10, 1, 6)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R9B15", "MTR1", True, 1, 10, 1, 7)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R9B16", "MTR2", True, 1, 10, 2, 0)
        MyChipset.AddElement(TempElement)
            ' Three bits at flat 17 to 19; the power and reference flags follow from flat 20.
            TempElement = New Element("R9B17", "TS_M", True, 3, 10, 2, 1)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R9B20", "TS_REF_L_PWR", True, 1, 10, 2, 4)
            Dim values10B20 As New Values("0", "Full power") : TempElement.AddPossibleValue(values10B20) : values10B20 = New Values("1", "Low power") : TempElement.AddPossibleValue(values10B20)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R9B21", "TS_REFENB", True, 1, 10, 2, 5)
            ' Polarity is the reverse of the OFF/ON flags: code 0 enables the reference and code 1
            ' disables it.
            Dim values10B21 As New Values("0", "Enable TS_REF") : TempElement.AddPossibleValue(values10B21) : values10B21 = New Values("1", "Disable TS_REF") : TempElement.AddPossibleValue(values10B21)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R9B22", "BAT_I_POL_ARI", True, 1, 10, 2, 6)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R9B23", "BATT_I_ADC", True, 1, 10, 2, 7)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R9B24", "TS_PRI_ADJ", True, 1, 10, 3, 0)
        MyChipset.AddElement(TempElement)
        ' ADC register 10 in slot 11. ADD1 takes flat bits 0 to 9. ADD2 starts at byte 1, bit 2 =
        ' 8 + 2 = 10 and takes 10 to 19. The one-bit flags then fill flat 20 to 23, starting at
        ' byte 2, bit 4.
        MyChipset.AddRegister("ADC2", 10, 11)
            TempElement = New Element("R10B0", "ADD1", True, 10, 11, 0, 0)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R10B10", "ADD2", True, 10, 11, 1, 2)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R10B20", "ADINC1", True, 1, 11, 2, 4)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R10B21", "ADINC2", True, 1, 11, 2, 5)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R10B22", "ASC", True, 1, 11, 2, 6)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R10B23", "ADTRIG", True, 1, 11, 2, 7)
        MyChipset.AddElement(TempElement)
        ' Register 18 is placed in slot 12. MTRT takes 13 bits, flat 0 to 12; WHIGH starts at byte
        ' 1, bit 5 = 13 and runs to 18; WLOW starts at byte 2, bit 3 = 19 and its six bits run to
        ' 24.
        MyChipset.AddRegister("MTRTMR", 18, 12)
            TempElement = New Element("R18B0", "MTRT", False, 13, 12, 0, 0)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R18B13", "WHIGH", True, 6, 12, 1, 5)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R18B19", "WLOW", True, 6, 12, 2, 3)
        MyChipset.AddElement(TempElement)
        ' Audio codec register 11 in slot 13.
        MyChipset.AddRegister("AUD_CODEC", 11, 13)
            TempElement = New Element("R11B0", "AUDIHPF", True, 1, 13, 0, 0)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R11B1", "SMB", True, 1, 13, 0, 1)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R11B2", "AUDOHPF", True, 1, 13, 0, 2)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R11B3", "CD_TS", True, 1, 13, 0, 3)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R11B4", "DLM", True, 1, 13, 0, 4)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R11B5", "ADITH", True, 1, 13, 0, 5)
        MyChipset.AddElement(TempElement)
            ' Three bits at byte 0, bit 6, spanning flat 6 to 8, so CLK_INV starts at byte 1, bit
            ' 1.
            TempElement = New Element("R11B6", "CDC_CLK", True, 3, 13, 0, 6)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R11B9", "CLK_INV", True, 1, 13, 1, 1)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R11B10", "FS_INV", True, 1, 13, 1, 2)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R11B11", "DF_RESET", True, 1, 13, 1, 3)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R11B12", "CDC_EN", True, 1, 13, 1, 4)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R11B13", "CDC_CLK_EN", True, 1, 13, 1, 5)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R11B14", "FS_8K_16K", True, 1, 13, 1, 6)
            ' Labels give the sample rate for each code.
            Dim values13B14 As New Values("0", "8 kHz") : TempElement.AddPossibleValue(values13B14) : values13B14 = New Values("1", "16 kHz") : TempElement.AddPossibleValue(values13B14)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R11B15", "DIG_AUD_IN", True, 1, 13, 1, 7)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R11B16", "CLK_IN_SEL", True, 1, 13, 2, 0)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R11B17", "MIC2_MUX", True, 1, 13, 2, 1)
            ' Inverted: code 0 shows ON and code 1 shows OFF.
            Dim values13B17 As New Values("0", "ON") : TempElement.AddPossibleValue(values13B17) : values13B17 = New Values("1", "OFF") : TempElement.AddPossibleValue(values13B17)
        MyChipset.AddElement(TempElement)
            ' Five-bit gain at flat 18 to 22 with all 32 patterns listed. The dB label equals the
            ' code read as a binary number: 10110 = 16 + 4 + 2 = 22 gives "+22dB". MIC2IG_PRI_ADJ
            ' follows at flat 23.
            TempElement = New Element("R11B18", "MIC2IG", True, 5, 13, 2, 2)
            Dim values13B18 As New Values("00000", "+00dB") : TempElement.AddPossibleValue(values13B18) : values13B18 = New Values("00001", "+01dB") : TempElement.AddPossibleValue(values13B18)
            values13B18 = New Values("00010", "+02dB") : TempElement.AddPossibleValue(values13B18) : values13B18 = New Values("00011", "+03dB") : TempElement.AddPossibleValue(values13B18)
            values13B18 = New Values("00100", "+04dB") : TempElement.AddPossibleValue(values13B18) : values13B18 = New Values("00101", "+05dB") : TempElement.AddPossibleValue(values13B18)
            values13B18 = New Values("00110", "+06dB") : TempElement.AddPossibleValue(values13B18) : values13B18 = New Values("00111", "+07dB") : TempElement.AddPossibleValue(values13B18)
            values13B18 = New Values("01000", "+08dB") : TempElement.AddPossibleValue(values13B18) : values13B18 = New Values("01001", "+09dB") : TempElement.AddPossibleValue(values13B18)
            values13B18 = New Values("01010", "+10dB") : TempElement.AddPossibleValue(values13B18) : values13B18 = New Values("01011", "+11dB") : TempElement.AddPossibleValue(values13B18)
            values13B18 = New Values("01100", "+12dB") : TempElement.AddPossibleValue(values13B18) : values13B18 = New Values("01101", "+13dB") : TempElement.AddPossibleValue(values13B18)
            values13B18 = New Values("01110", "+14dB") : TempElement.AddPossibleValue(values13B18) : values13B18 = New Values("01111", "+15dB") : TempElement.AddPossibleValue(values13B18)
            values13B18 = New Values("10000", "+16dB") : TempElement.AddPossibleValue(values13B18) : values13B18 = New Values("10001", "+17dB") : TempElement.AddPossibleValue(values13B18)
            values13B18 = New Values("10010", "+18dB") : TempElement.AddPossibleValue(values13B18) : values13B18 = New Values("10011", "+19dB") : TempElement.AddPossibleValue(values13B18)
            values13B18 = New Values("10100", "+20dB") : TempElement.AddPossibleValue(values13B18) : values13B18 = New Values("10101", "+21dB") : TempElement.AddPossibleValue(values13B18)
            values13B18 = New Values("10110", "+22dB") : TempElement.AddPossibleValue(values13B18) : values13B18 = New Values("10111", "+23dB") : TempElement.AddPossibleValue(values13B18)
            values13B18 = New Values("11000", "+24dB") : TempElement.AddPossibleValue(values13B18) : values13B18 = New Values("11001", "+25dB") : TempElement.AddPossibleValue(values13B18)
            values13B18 = New Values("11010", "+26dB") : TempElement.AddPossibleValue(values13B18) : values13B18 = New Values("11011", "+27dB") : TempElement.AddPossibleValue(values13B18)
            values13B18 = New Values("11100", "+28dB") : TempElement.AddPossibleValue(values13B18) : values13B18 = New Values("11101", "+29dB") : TempElement.AddPossibleValue(values13B18)
            values13B18 = New Values("11110", "+30dB") : TempElement.AddPossibleValue(values13B18) : values13B18 = New Values("11111", "+31dB") : TempElement.AddPossibleValue(values13B18)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R11B23", "MIC2IG_PRI_ADJ", True, 1, 13, 2, 7)
            ' Labels name which processor controls the related field instead of OFF and ON.
            Dim values13B23 As New Values("0", "Primary processor control") : TempElement.AddPossibleValue(values13B23) : values13B23 = New Values("1", "Adjunct processor control") : TempElement.AddPossibleValue(values13B23)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R11B24", "CDC_PRI_ADJ", True, 1, 13, 3, 0)
            Dim values13B24 As New Values("0", "Primary processor control") : TempElement.AddPossibleValue(values13B24) : values13B24 = New Values("1", "Adjunct processor control") : TempElement.AddPossibleValue(values13B24)
        MyChipset.AddElement(TempElement)
        ' Audio amplifier register 12 in slot 14.
        MyChipset.AddRegister("AUD_AMPS", 12, 14)
            TempElement = New Element("R12B0", "A1_EN", True, 1, 14, 0, 0)
            Dim values14B0 As New Values("0", "OFF") : TempElement.AddPossibleValue(values14B0) : values14B0 = New Values("1", "ON") : TempElement.AddPossibleValue(values14B0)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R12B1", "A2_EN", True, 1, 14, 0, 1)
            Dim values14B1 As New Values("0", "OFF") : TempElement.AddPossibleValue(values14B1) : values14B1 = New Values("1", "ON") : TempElement.AddPossibleValue(values14B1)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R12B2", "PGA_OUTL_EN", True, 1, 14, 0, 2)
            Dim values14B2 As New Values("0", "OFF") : TempElement.AddPossibleValue(values14B2) : values14B2 = New Values("1", "ON") : TempElement.AddPossibleValue(values14B2)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R12B3", "A2_ADJ_LOCK", True, 1, 14, 0, 3)
            Dim values14B3 As New Values("0", "OFF") : TempElement.AddPossibleValue(values14B3) : values14B3 = New Values("1", "ON") : TempElement.AddPossibleValue(values14B3)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R12B4", "A4_EN", True, 1, 14, 0, 4)
            Dim values14B4 As New Values("0", "OFF") : TempElement.AddPossibleValue(values14B4) : values14B4 = New Values("1", "ON") : TempElement.AddPossibleValue(values14B4)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R12B5", "ARIGHT_EN", True, 1, 14, 0, 5)
            Dim values14B5 As New Values("0", "OFF") : TempElement.AddPossibleValue(values14B5) : values14B5 = New Values("1", "ON") : TempElement.AddPossibleValue(values14B5)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R12B6", "ALEFT_EN", True, 1, 14, 0, 6)
            Dim values14B6 As New Values("0", "OFF") : TempElement.AddPossibleValue(values14B6) : values14B6 = New Values("1", "ON") : TempElement.AddPossibleValue(values14B6)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R12B7", "CD_BYP", True, 1, 14, 0, 7)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R12B8", "CDC_SW", True, 1, 14, 1, 0)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R12B9", "ST_DAC_SW", True, 1, 14, 1, 1)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R12B10", "PGA_IN_SW", True, 1, 14, 1, 2)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R12B11", "PGA_R_EN", True, 1, 14, 1, 3)
            Dim values14B11 As New Values("0", "OFF") : TempElement.AddPossibleValue(values14B11) : values14B11 = New Values("1", "ON") : TempElement.AddPossibleValue(values14B11)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R12B12", "PGA_L_EN", True, 1, 14, 1, 4)
            Dim values14B12 As New Values("0", "OFF") : TempElement.AddPossibleValue(values14B12) : values14B12 = New Values("1", "ON") : TempElement.AddPossibleValue(values14B12)
        MyChipset.AddElement(TempElement)
            ' Four-bit output gain at byte 1, bit 5, covering flat 13 to 16. The label is −24dB
            ' plus 3dB per code step: 1000 = 8 gives −24 + 24 = "+0dB", and 1111 = 15 gives
            ' "+21dB".
            TempElement = New Element("R12B13", "AUDOG", True, 4, 14, 1, 5)
            Dim values14B13 As New Values("0000", "-24dB") : TempElement.AddPossibleValue(values14B13) : values14B13 = New Values("0001", "-21dB") : TempElement.AddPossibleValue(values14B13)
            values14B13 = New Values("0010", "-18dB") : TempElement.AddPossibleValue(values14B13) : values14B13 = New Values("0011", "-15dB") : TempElement.AddPossibleValue(values14B13)
            values14B13 = New Values("0100", "-12dB") : TempElement.AddPossibleValue(values14B13) : values14B13 = New Values("0101", "-9dB") : TempElement.AddPossibleValue(values14B13)
            values14B13 = New Values("0110", "-6dB") : TempElement.AddPossibleValue(values14B13) : values14B13 = New Values("0111", "-3dB") : TempElement.AddPossibleValue(values14B13)
            values14B13 = New Values("1000", "+0dB") : TempElement.AddPossibleValue(values14B13) : values14B13 = New Values("1001", "+3dB") : TempElement.AddPossibleValue(values14B13)
            values14B13 = New Values("1010", "+6dB") : TempElement.AddPossibleValue(values14B13) : values14B13 = New Values("1011", "+9dB") : TempElement.AddPossibleValue(values14B13)
            values14B13 = New Values("1100", "+12dB") : TempElement.AddPossibleValue(values14B13) : values14B13 = New Values("1101", "+15dB") : TempElement.AddPossibleValue(values14B13)
            values14B13 = New Values("1110", "+18dB") : TempElement.AddPossibleValue(values14B13) : values14B13 = New Values("1111", "+21dB") : TempElement.AddPossibleValue(values14B13)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R12B17", "A1CTRL", True, 1, 14, 2, 1)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R12B18", "A1ID_RX", True, 1, 14, 2, 2)
        MyChipset.AddElement(TempElement)
            ' Two-bit mix mode at flat 19 and 20. Code 00 keeps stereo, and the other codes sum
            ' the channels with a 0, 3 or 6 dB reduction.
            TempElement = New Element("R12B19", "MONO", True, 2, 14, 2, 3)
            Dim values14B19 As New Values("00", "Stereo") : TempElement.AddPossibleValue(values14B19) : values14B19 = New Values("01", "R+L") : TempElement.AddPossibleValue(values14B19)
            values14B19 = New Values("10", "(R+L)-3dB") : TempElement.AddPossibleValue(values14B19) : values14B19 = New Values("11", "(R+L)-6dB") : TempElement.AddPossibleValue(values14B19)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R12B21", "AUDOG_PRI_ADJ", True, 1, 14, 2, 5)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R12B22", "MONO_PRI_ADJ", True, 1, 14, 2, 6)
        MyChipset.AddElement(TempElement)
            ' Width 2 starting at byte 2, bit 7, so the field runs through flat 23 and 24.
            TempElement = New Element("R12B23", "RX_PRI_ADJ", True, 2, 14, 2, 7)
        MyChipset.AddElement(TempElement)
        ' Stereo DAC register 13 in slot 15.
        MyChipset.AddRegister("ST_DAC", 13, 15)
            TempElement = New Element("R13B0", "SMB_ST_DAC", True, 1, 15, 0, 0)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R13B1", "STDET_EN", True, 1, 15, 0, 1)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R13B2", "ST_CLK", True, 3, 15, 0, 2)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R13B5", "ST_CLK_EN", True, 1, 15, 0, 5)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R13B6", "DF_RST_ST_DAC", True, 1, 15, 0, 6)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R13B7", "ST_DAC_EN", True, 1, 15, 0, 7)
        MyChipset.AddElement(TempElement)
            ' Four bits at flat 8 to 11; DIG_AUD_IN follows at flat 12.
            TempElement = New Element("R13B8", "SR", True, 4, 15, 1, 0)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R13B12", "DIG_AUD_IN", True, 1, 15, 1, 4)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R13B13", "DIG_AUD_FS", True, 2, 15, 1, 5)
            ' Two bits with three labelled codes; the pattern 11 has no label.
            Dim values15B13 As New Values("00", "Normal/MSB justified mode") : TempElement.AddPossibleValue(values15B13) : values15B13 = New Values("01", "Time Slotted Network mode") : TempElement.AddPossibleValue(values15B13)
            values15B13 = New Values("10", "I2S mode") : TempElement.AddPossibleValue(values15B13)
        MyChipset.AddElement(TempElement)
            ' Two bits at byte 1, bit 7, crossing into byte 2 (flat 15 and 16). Flat 20 to 23 get
            ' no element before ST_DAC_Pri_Adj at 24.
            TempElement = New Element("R13B15", "BCLK", True, 2, 15, 1, 7)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R13B17", "ST_CLK_INV", True, 1, 15, 2, 1)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R13B18", "ST_FS_INV", True, 1, 15, 2, 2)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R13B19", "CLK_IN_SEL", True, 1, 15, 2, 3)
            Dim values15B19 As New Values("0", "CLK_IN0") : TempElement.AddPossibleValue(values15B19) : values15B19 = New Values("1", "CLK_IN1") : TempElement.AddPossibleValue(values15B19)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R13B24", "ST_DAC_Pri_Adj", True, 1, 15, 3, 0)
            Dim values15B24 As New Values("0", "Pri processor control") : TempElement.AddPossibleValue(values15B24) : values15B24 = New Values("1", "Sec processor control") : TempElement.AddPossibleValue(values15B24)
        MyChipset.AddElement(TempElement)
        ' Time-of-day register 14 in slot 17. The 17-bit count fills flat 0 to 16, and the 8-bit
        ' Validity starts at byte 2, bit 1 = 17 and ends at flat 24. Both pass False.
        MyChipset.AddRegister("TOD", 14, 17)
            TempElement = New Element("R14B0", "Time Of Day", False, 17, 17, 0, 0)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R14B17", "Validity", False, 8, 17, 2, 1)
        MyChipset.AddElement(TempElement)
        ' Alarm register 15 in slot 18: a 17-bit alarm value at 0 to 16, test flags at 17 and 18,
        ' and a six-bit Validity from byte 2, bit 3 = 19 through flat 24.
        MyChipset.AddRegister("TODA", 15, 18)
            TempElement = New Element("R15B0", "Time Of Day Alarm", False, 17, 18, 0, 0)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R15B17", "TESTPRE", True, 1, 18, 2, 1)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R15B18", "TESTRTC", True, 1, 18, 2, 2)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R15B19", "Validity", False, 6, 18, 2, 3)
        MyChipset.AddElement(TempElement)
        ' Day register 16 in slot 19: a 15-bit day counter at 0 to 14, a 4-bit PC Max Cnt from
        ' byte 1, bit 7 = 15 through 18, one flag at 19, and a five-bit Validity at 20 to 24.
        MyChipset.AddRegister("RTC Day", 16, 19)
            TempElement = New Element("R16B0", "Day Counter", False, 15, 19, 0, 0)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R16B15", "PC Max Cnt", False, 4, 19, 1, 7)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R16B19", "VHOLD LowPwr", True, 1, 19, 2, 3)
            Dim values17B19 As New Values("0", "OFF") : TempElement.AddPossibleValue(values17B19) : values17B19 = New Values("1", "ON") : TempElement.AddPossibleValue(values17B19)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R16B20", "Validity", False, 5, 19, 2, 4)
        MyChipset.AddElement(TempElement)
        ' Day-alarm register 17 in slot 20: 15 bits at 0 to 14, then ten Validity bits from byte
        ' 1, bit 7 = 15 through 24.
        MyChipset.AddRegister("RTC Alarm", 17, 20)
            TempElement = New Element("R17B0", "Day Alarm", False, 15, 20, 0, 0)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R17B15", "Validity", False, 10, 20, 1, 7)
        MyChipset.AddElement(TempElement)
        ' Power control register 19 in slot 21: an 8-bit timer in byte 0, PCEN at flat 8, a 4-bit
        ' count at 9 to 12, then flags up to MEM_ALLON at 24.
        MyChipset.AddRegister("PWRCTRL", 19, 21)
            TempElement = New Element("R19B0", "PC Timer", False, 8, 21, 0, 0)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R19B8", "PCEN", True, 1, 21, 1, 0)
            Dim values21B8 As New Values("0", "OFF") : TempElement.AddPossibleValue(values21B8) : values21B8 = New Values("1", "ON") : TempElement.AddPossibleValue(values21B8)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R19B9", "PC_COUNT", False, 4, 21, 1, 1)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R19B13", "PC_COUNT_EN", True, 1, 21, 1, 5)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R19B14", "WARM_EN", True, 1, 21, 1, 6)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R19B15", "USER_OFF_SPI", True, 1, 21, 1, 7)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R19B16", "VHOLD_EN", True, 1, 21, 2, 0)
        MyChipset.AddElement(TempElement)
            ' Two bits at flat 17 and 18. The codes are not in voltage order (10 gives 1.55V,
            ' below the 1.875V of 00), and 11 selects pass-through.
            TempElement = New Element("R19B17", "VHOLD", True, 2, 21, 2, 1)
            Dim values21B17 As New Values("00", "1.875V") : TempElement.AddPossibleValue(values21B17) : values21B17 = New Values("01", "2.50V") : TempElement.AddPossibleValue(values21B17)
            values21B17 = New Values("10", "1.55V") : TempElement.AddPossibleValue(values21B17) : values21B17 = New Values("11", "Passthru mode") : TempElement.AddPossibleValue(values21B17)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R19B19", "32OUT_EN", True, 1, 21, 2, 3)
            Dim values21B19 As New Values("0", "OFF") : TempElement.AddPossibleValue(values21B19) : values21B19 = New Values("1", "ON") : TempElement.AddPossibleValue(values21B19)
        MyChipset.AddElement(TempElement)
            ' Four bits at flat 20 to 23, passing False like the other timer fields.
            TempElement = New Element("R19B20", "MEM_TMR", False, 4, 21, 2, 4)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R19B24", "MEM_ALLON", True, 1, 21, 3, 0)
        MyChipset.AddElement(TempElement)
        ' USB control register 20 in slot 22. Flags occupy flat 0 to 12 and flat 24, with 13 to 23
        ' left without elements.
        MyChipset.AddRegister("USBCTRL", 20, 22)
            TempElement = New Element("R20B0", "FSENB", True, 1, 22, 0, 0)
            Dim values22B0 As New Values("0", "Full speed") : TempElement.AddPossibleValue(values22B0) : values22B0 = New Values("1", "Low speed") : TempElement.AddPossibleValue(values22B0)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R20B1", "USB_SUSPEND", True, 1, 22, 0, 1)
            Dim values22B1 As New Values("0", "OFF") : TempElement.AddPossibleValue(values22B1) : values22B1 = New Values("1", "ON") : TempElement.AddPossibleValue(values22B1)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R20B2", "USB_PU", True, 1, 22, 0, 2)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R20B3", "USB_PDP", True, 1, 22, 0, 3)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R20B4", "VUSB_EN", True, 1, 22, 0, 4)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R20B5", "USB_PS", True, 1, 22, 0, 5)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R20B6", "VUSB_MSTR_EN", True, 1, 22, 0, 6)
            Dim values22B6 As New Values("0", "OFF") : TempElement.AddPossibleValue(values22B6) : values22B6 = New Values("1", "ON") : TempElement.AddPossibleValue(values22B6)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R20B7", "VUSB_PD_ENB", True, 1, 22, 0, 7)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R20B8", "CURRLIM", True, 1, 22, 1, 0)
            ' Code 0 is the higher current limit of 40mA; code 1 drops it to 1mA.
            Dim values22B8 As New Values("0", "40mA") : TempElement.AddPossibleValue(values22B8) : values22B8 = New Values("1", "1mA") : TempElement.AddPossibleValue(values22B8)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R20B9", "RS232ENB", True, 1, 22, 1, 1)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R20B10", "RS232_DIR", True, 1, 22, 1, 2)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R20B11", "SE0_CONN", True, 1, 22, 1, 3)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R20B12", "USB_PDM", True, 1, 22, 1, 4)
        MyChipset.AddElement(TempElement)
            ' Byte 3, bit 0 is flat 24. The element reuses the label of R20B12 but has its own
            ' name.
            TempElement = New Element("R20B24", "USB_PDM", True, 1, 22, 3, 0)
        MyChipset.AddElement(TempElement)
        ' Peripheral register 21 in slot 23: backlight 1 control at flat 0 to 4, LED enables at 5
        ' and 6, 4-bit LED controls at 7 to 10 and 11 to 14, 2-bit LED currents at 15 to 16 and 17
        ' to 18, SKIP at 19, and backlight 2 control at 20 to 24.
        MyChipset.AddRegister("PERIPH", 21, 23)
            TempElement = New Element("R21B0", "BL1_CTRL", True, 5, 23, 0, 0)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R21B5", "LEDR_EN", True, 1, 23, 0, 5)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R21B6", "LEDG_EN", True, 1, 23, 0, 6)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R21B7", "LEDR_CTRL", True, 4, 23, 0, 7)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R21B11", "LEDG_CTRL", True, 4, 23, 1, 3)
        MyChipset.AddElement(TempElement)
            ' Red LED current: codes 00 to 11 give 3, 4, 5 and 9 mA. The green field below uses 5,
            ' 7, 9 and 11 mA instead.
            TempElement = New Element("R21B15", "LEDR_I", True, 2, 23, 1, 7)
            Dim values23B15 As New Values("00", "3mA") : TempElement.AddPossibleValue(values23B15) : values23B15 = New Values("01", "4mA") : TempElement.AddPossibleValue(values23B15)
            values23B15 = New Values("10", "5mA") : TempElement.AddPossibleValue(values23B15) : values23B15 = New Values("11", "9mA") : TempElement.AddPossibleValue(values23B15)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R21B17", "LEDG_I", True, 2, 23, 2, 1)
            Dim values23B17 As New Values("00", "5mA") : TempElement.AddPossibleValue(values23B17) : values23B17 = New Values("01", "7mA") : TempElement.AddPossibleValue(values23B17)
            values23B17 = New Values("10", "9mA") : TempElement.AddPossibleValue(values23B17) : values23B17 = New Values("11", "11mA") : TempElement.AddPossibleValue(values23B17)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R21B19", "SKIP", True, 1, 23, 2, 3)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R21B20", "BL2_CTRL", True, 5, 23, 2, 4)
        MyChipset.AddElement(TempElement)
        ' Register 22 in slot 25 holds one-bit selectors, each naming which SPI controls a supply.
        ' Flat 0 has no element and flat 1 to 21 are all used.
        MyChipset.AddRegister("AUX_VREG_MASK", 22, 25)
            TempElement = New Element("R22B1", "VAUX1_SEL", True, 1, 25, 0, 1)
            Dim values25B1 As New Values("0", "Primary SPI") : TempElement.AddPossibleValue(values25B1) : values25B1 = New Values("1", "Secondary SPI") : TempElement.AddPossibleValue(values25B1)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R22B2", "SW1_SEL", True, 1, 25, 0, 2)
            Dim values25B2 As New Values("0", "Primary SPI") : TempElement.AddPossibleValue(values25B2) : values25B2 = New Values("1", "Secondary SPI") : TempElement.AddPossibleValue(values25B2)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R22B3", "SW2_SEL", True, 1, 25, 0, 3)
            Dim values25B3 As New Values("0", "Primary SPI") : TempElement.AddPossibleValue(values25B3) : values25B3 = New Values("1", "Secondary SPI") : TempElement.AddPossibleValue(values25B3)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R22B4", "VAUX2_SEL", True, 1, 25, 0, 4)
            Dim values25B4 As New Values("0", "Primary SPI") : TempElement.AddPossibleValue(values25B4) : values25B4 = New Values("1", "Secondary SPI") : TempElement.AddPossibleValue(values25B4)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R22B5", "SW3_SEL", True, 1, 25, 0, 5)
            ' For SW3_SEL, code 1 reads "ORing of Prim and Sec" rather than Secondary SPI; VC_SEL
            ' at flat 21 uses the same pair.
            Dim values25B5 As New Values("0", "Primary SPI") : TempElement.AddPossibleValue(values25B5) : values25B5 = New Values("1", "ORing of Prim and Sec") : TempElement.AddPossibleValue(values25B5)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R22B6", "V1_SEL", True, 1, 25, 0, 6)
            Dim values25B6 As New Values("0", "Primary SPI") : TempElement.AddPossibleValue(values25B6) : values25B6 = New Values("1", "Secondary SPI") : TempElement.AddPossibleValue(values25B6)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R22B7", "VAUX3_SEL", True, 1, 25, 0, 7)
            Dim values25B7 As New Values("0", "Primary SPI") : TempElement.AddPossibleValue(values25B7) : values25B7 = New Values("1", "Secondary SPI") : TempElement.AddPossibleValue(values25B7)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R22B8", "V2_SEL", True, 1, 25, 1, 0)
            Dim values25B8 As New Values("0", "Primary SPI") : TempElement.AddPossibleValue(values25B8) : values25B8 = New Values("1", "Secondary SPI") : TempElement.AddPossibleValue(values25B8)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R22B9", "V3_SEL", True, 1, 25, 1, 1)
            Dim values25B9 As New Values("0", "Primary SPI") : TempElement.AddPossibleValue(values25B9) : values25B9 = New Values("1", "Secondary SPI") : TempElement.AddPossibleValue(values25B9)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R22B10", "V4_SEL", True, 1, 25, 1, 2)
            Dim values25B10 As New Values("0", "Primary SPI") : TempElement.AddPossibleValue(values25B10) : values25B10 = New Values("1", "Secondary SPI") : TempElement.AddPossibleValue(values25B10)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R22B11", "V5_SEL", True, 1, 25, 1, 3)
            Dim values25B11 As New Values("0", "Primary SPI") : TempElement.AddPossibleValue(values25B11) : values25B11 = New Values("1", "Secondary SPI") : TempElement.AddPossibleValue(values25B11)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R22B12", "VAUX4_SEL", True, 1, 25, 1, 4)
            Dim values25B12 As New Values("0", "Primary SPI") : TempElement.AddPossibleValue(values25B12) : values25B12 = New Values("1", "Secondary SPI") : TempElement.AddPossibleValue(values25B12)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R22B13", "V6_SEL", True, 1, 25, 1, 5)
            Dim values25B13 As New Values("0", "Primary SPI") : TempElement.AddPossibleValue(values25B13) : values25B13 = New Values("1", "Secondary SPI") : TempElement.AddPossibleValue(values25B13)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R22B14", "V7_SEL", True, 1, 25, 1, 6)
            Dim values25B14 As New Values("0", "Primary SPI") : TempElement.AddPossibleValue(values25B14) : values25B14 = New Values("1", "Secondary SPI") : TempElement.AddPossibleValue(values25B14)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R22B15", "V8_SEL", True, 1, 25, 1, 7)
            Dim values25B15 As New Values("0", "Primary SPI") : TempElement.AddPossibleValue(values25B15) : values25B15 = New Values("1", "Secondary SPI") : TempElement.AddPossibleValue(values25B15)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R22B16", "VSIM_SEL", True, 1, 25, 2, 0)
            Dim values25B16 As New Values("0", "Primary SPI") : TempElement.AddPossibleValue(values25B16) : values25B16 = New Values("1", "Secondary SPI") : TempElement.AddPossibleValue(values25B16)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R22B17", "V9_SEL", True, 1, 25, 2, 1)
            Dim values25B17 As New Values("0", "Primary SPI") : TempElement.AddPossibleValue(values25B17) : values25B17 = New Values("1", "Secondary SPI") : TempElement.AddPossibleValue(values25B17)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R22B18", "V10_SEL", True, 1, 25, 2, 2)
            Dim values25B18 As New Values("0", "Primary SPI") : TempElement.AddPossibleValue(values25B18) : values25B18 = New Values("1", "Secondary SPI") : TempElement.AddPossibleValue(values25B18)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R22B19", "VVIB_SEL", True, 1, 25, 2, 3)
            Dim values25B19 As New Values("0", "Primary SPI") : TempElement.AddPossibleValue(values25B19) : values25B19 = New Values("1", "Secondary SPI") : TempElement.AddPossibleValue(values25B19)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R22B20", "VFLASH_SEL", True, 1, 25, 2, 4)
            Dim values25B20 As New Values("0", "Primary SPI") : TempElement.AddPossibleValue(values25B20) : values25B20 = New Values("1", "Secondary SPI") : TempElement.AddPossibleValue(values25B20)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R22B21", "VC_SEL", True, 1, 25, 2, 5)
            Dim values25B21 As New Values("0", "Primary SPI") : TempElement.AddPossibleValue(values25B21) : values25B21 = New Values("1", "ORing of Prim and Sec") : TempElement.AddPossibleValue(values25B21)
        MyChipset.AddElement(TempElement)
        ' Register 25 in slot 26 holds SPI selectors for PERIPH fields. The LEDR_EN, LEDG_EN,
        ' LEDR_CTRL, LEDG_CTRL, LEDR_I, LEDG_I and SKIP selectors sit at bits 5, 6, 7, 11, 15, 17
        ' and 19, the same bits where those fields start in PERIPH. The Values locals here are
        ' numbered in sequence from 26B0 to 26B8, not by bit.
        MyChipset.AddRegister("PERIPH_MASK", 25, 26)
            TempElement = New Element("R25B0", "BL_CTRL_SEL", True, 1, 26, 0, 0)
            Dim values26B0 As New Values("0", "Primary SPI") : TempElement.AddPossibleValue(values26B0) : values26B0 = New Values("1", "Secondary SPI") : TempElement.AddPossibleValue(values26B0)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R25B3", "BL2_CTRL_SEL", True, 1, 26, 0, 3)
            Dim values26B1 As New Values("0", "Primary SPI") : TempElement.AddPossibleValue(values26B1) : values26B1 = New Values("1", "Secondary SPI") : TempElement.AddPossibleValue(values26B1)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R25B5", "LEDR_EN_SEL", True, 1, 26, 0, 5)
            Dim values26B2 As New Values("0", "Primary SPI") : TempElement.AddPossibleValue(values26B2) : values26B2 = New Values("1", "Secondary SPI") : TempElement.AddPossibleValue(values26B2)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R25B6", "LEDG_EN_SEL", True, 1, 26, 0, 6)
            Dim values26B3 As New Values("0", "Primary SPI") : TempElement.AddPossibleValue(values26B3) : values26B3 = New Values("1", "Secondary SPI") : TempElement.AddPossibleValue(values26B3)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R25B7", "LEDR_CTRL_SEL", True, 1, 26, 0, 7)
            Dim values26B4 As New Values("0", "Primary SPI") : TempElement.AddPossibleValue(values26B4) : values26B4 = New Values("1", "Secondary SPI") : TempElement.AddPossibleValue(values26B4)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R25B11", "LEDG_CTRL_SEL", True, 1, 26, 1, 3)
            Dim values26B5 As New Values("0", "Primary SPI") : TempElement.AddPossibleValue(values26B5) : values26B5 = New Values("1", "Secondary SPI") : TempElement.AddPossibleValue(values26B5)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R25B15", "LEDR_I_SEL", True, 1, 26, 1, 7)
            Dim values26B6 As New Values("0", "Primary SPI") : TempElement.AddPossibleValue(values26B6) : values26B6 = New Values("1", "Secondary SPI") : TempElement.AddPossibleValue(values26B6)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R25B17", "LEDG_I_SEL", True, 1, 26, 2, 1)
            Dim values26B7 As New Values("0", "Primary SPI") : TempElement.AddPossibleValue(values26B7) : values26B7 = New Values("1", "Secondary SPI") : TempElement.AddPossibleValue(values26B7)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R25B19", "SKIP_SEL", True, 1, 26, 2, 3)
            Dim values26B8 As New Values("0", "Primary SPI") : TempElement.AddPossibleValue(values26B8) : values26B8 = New Values("1", "Secondary SPI") : TempElement.AddPossibleValue(values26B8)
        MyChipset.AddElement(TempElement)
        ' Register 23 in slot 27: one bit at flat 0, five bits at 1 to 5, and three at 6 to 8.
        MyChipset.AddRegister("VENDOR_REV", 23, 27)
            TempElement = New Element("R23B0", "Vendor", True, 1, 27, 0, 0)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R23B1", "Revision", True, 5, 27, 0, 1)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R23B6", "IC", True, 3, 27, 0, 6)
        MyChipset.AddElement(TempElement)
        ' Register 24 takes slot 8, left free when the BATT_DAC registers went into 9 and 10. It
        ' is added late in this method, but RecordNo lists it between AUX_VERG in slot 7 and the
        ' first BATT_DAC in slot 9.
        MyChipset.AddRegister("LOWPWR_CTRL", 24, 8)
            TempElement = New Element("R24B0", "VAUX2_STBY", True, 1, 8, 0, 0)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R24B1", "VAUX2_LOWPWR", True, 1, 8, 0, 1)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R24B2", "VAUX3_STBY", True, 1, 8, 0, 2)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R24B3", "VAUX3_LOWPWR", True, 1, 8, 0, 3)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R24B4", "VAUX4_STBY", True, 1, 8, 0, 4)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R24B5", "VAUX4_LOWPWR", True, 1, 8, 0, 5)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R24B6", "VSIM_LOWPWR", True, 1, 8, 0, 6)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R24B7", "VSIM2_LOWPWR", True, 1, 8, 0, 7)
        MyChipset.AddElement(TempElement)
            ' Each switcher gets two 4-bit fields: the modes start at byte 1, bit 0 (flat 8 to 11)
            ' and byte 2, bit 0 (16 to 19), and the DVS fields cover flat 12 to 15 and 20 to 23.
            TempElement = New Element("R24B8", "SW1_MODE", True, 4, 8, 1, 0)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R24B12", "SW1_DVS", True, 4, 8, 1, 4)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R24B16", "SW2_MODE", True, 4, 8, 2, 0)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R24B20", "SW2_DVS", True, 4, 8, 2, 4)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R24B24", "VC_STBY", True, 1, 8, 3, 0)
        MyChipset.AddElement(TempElement)
        ' Register 26 in slot 16, which lies between ST_DAC in slot 15 and TOD in slot 17. Its
        ' first element is five bits wide, covering flat 0 to 4, so A3_EN starts at 5.
        MyChipset.AddRegister("TX_AUD_AMPS", 26, 16)
            TempElement = New Element("R26B0", "VAUX2_STBY", True, 5, 16, 0, 0)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R26B5", "A3_EN", True, 1, 16, 0, 5)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R26B6", "A3_MUX", True, 1, 16, 0, 6)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R26B7", "A5_EN", True, 1, 16, 0, 7)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R26B8", "A5_MUX", True, 1, 16, 1, 0)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R26B9", "EXT_MIC_MUX", True, 1, 16, 1, 1)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R26B10", "MB_ON2", True, 1, 16, 1, 2)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R26B11", "MB_ON1", True, 1, 16, 1, 3)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R26B12", "A1ID_TX", True, 1, 16, 1, 4)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R26B13", "A1_Config", True, 1, 16, 1, 5)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R26B14", "AHS_Config", True, 1, 16, 1, 6)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R26B15", "A2_Config", True, 1, 16, 1, 7)
        MyChipset.AddElement(TempElement)
            ' Flat 16 to 18 have no element; the next flags start at byte 2, bit 3.
            TempElement = New Element("R26B19", "AUDIO_LOWPWR", True, 1, 16, 2, 3)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R26B20", "AUDIO_LOWPWR", True, 1, 16, 2, 4)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R26B21", "V2_EN_2", True, 1, 16, 2, 5)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R26B22", "AUDIG_PRI_ADJ", True, 1, 16, 2, 6)
        MyChipset.AddElement(TempElement)
            ' Width 2 starting at flat 23, so the field runs through 24.
            TempElement = New Element("R26B23", "TX_PRI_ADJ", True, 2, 16, 2, 7)
        MyChipset.AddElement(TempElement)
        ' Register 27, which shares its name with register 26, takes slot 24. Its elements pass
        ' slot 24 and use the "R27" prefix.
        MyChipset.AddRegister("TX_AUD_AMPS", 27, 24)
            TempElement = New Element("R27B0", "SYS_RST_CLR", True, 1, 24, 0, 0)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R27B1", "SYS_RST_MODE", True, 2, 24, 0, 1)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R27B3", "VFLASH", True, 2, 24, 0, 3)
            ' Codes 00 and 11 both read OFF, but the label for 11 carries a trailing space, so the
            ' two display strings differ. Code 01 is passthrough and 10 gives 9.0V.
            Dim values27B3 As New Values("00", "OFF") : TempElement.AddPossibleValue(values27B3) : values27B3 = New Values("01", "Passthru") : TempElement.AddPossibleValue(values27B3)
            values27B3 = New Values("10", "9.0V") : TempElement.AddPossibleValue(values27B3) : values27B3 = New Values("11", "OFF ") : TempElement.AddPossibleValue(values27B3)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R27B5", "MID_SELECT", True, 1, 24, 0, 5)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R27B6", "MID_FET", True, 1, 24, 0, 6)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R27B7", "MAIN_LOW", True, 1, 24, 0, 7)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R27B8", "BATTFB_DIS", True, 1, 24, 1, 0)
            Dim values28B8 As New Values("0", "OFF") : TempElement.AddPossibleValue(values28B8) : values28B8 = New Values("1", "ON") : TempElement.AddPossibleValue(values28B8)
        MyChipset.AddElement(TempElement)
        ' Test register 28 in slot 28; from here on, register number and slot match again, as they
        ' do for slots 0 to 7.
        MyChipset.AddRegister("TEST1", 28, 28)
            TempElement = New Element("R28B0", "ST_DAC_TEST", True, 3, 28, 0, 0)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R28B3", "CDC_TEST", True, 4, 28, 0, 3)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R28B7", "AUDI_TEST", True, 2, 28, 0, 7)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R28B9", "PLL_TEST_VIS", True, 3, 28, 0, 9)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R28B12", "MUX_EN_MOD", True, 1, 28, 1, 4)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R28B13", "TEST_MOD_OUT", True, 4, 28, 1, 5)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R28B17", "MUX_EN_SE0IN", True, 1, 28, 2, 1)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R28B18", "SE0IN_OUT", True, 4, 28, 2, 2)
        MyChipset.AddElement(TempElement)
        ' Test register 29 in slot 29, the last slot; its 13 one-bit flags fill flat 0 to 12.
        MyChipset.AddRegister("TEST2", 29, 29)
            TempElement = New Element("R29B0", "IRQ_TEST", True, 1, 29, 0, 0)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R29B1", "PGM_LOAD", True, 1, 29, 0, 1)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R29B2", "PRI_SEC_SEL", True, 1, 29, 0, 2)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R29B3", "SM_RDEN", True, 1, 29, 0, 3)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R29B4", "SW_ILIMIT", True, 1, 29, 0, 4)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R29B5", "ANTIDP_DEF", True, 1, 29, 0, 5)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R29B6", "PLL_LOCK_DEF", True, 1, 29, 0, 6)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R29B7", "SW3_MAXDC", True, 1, 29, 0, 7)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R29B8", "ADCCLOCK", True, 1, 29, 1, 0)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R29B9", "D32KHZ_DBNC", True, 1, 29, 1, 1)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R29B10", "TSHUT_TEST", True, 1, 29, 1, 2)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R29B11", "TSHUT_MASK", True, 1, 29, 1, 3)
        MyChipset.AddElement(TempElement)
            TempElement = New Element("R29B12", "EN_PWL", True, 1, 29, 1, 4)
        MyChipset.AddElement(TempElement)
    End Sub

    ''' <summary>
    ''' Undoes Initialize in reverse order, elements first and registers second. Because each
    ''' register was added before its elements, this keeps every element's register in place until
    ''' the element itself has been removed.
    ''' </summary>
    Friend Sub Destroy()
        MyChipset.RemoveAllElements()
        ' The bound 29 is written out here and equals NumberOfRecords − 1, covering the same 30
        ' values that Initialize passes as slots; the two must change together.
        For index As Integer = 0 To 29
            MyChipset.RemoveRegister(index)
        Next
    End Sub

    'Cleanly defines all the Record No(s) in a module/enumeration structure
    'beginning No should start at 0
    Public Enum RecordNo As Integer
        ''' <summary>
        ''' Each member is named "reg" plus the register number used in element names (the second
        ''' AddRegister argument). Its value is the slot passed as the third argument, so reg0
        ''' through reg7 equal their own number, but reg24, for example, is 8.
        ''' </summary>
        reg0 = 0 'ISR
        reg1 = 1 'IMR
        reg2 = 2 'PSTAT
        reg3 = 3 'INT_SEL
        reg4 = 4 'SWCTRL
        reg5 = 5 'VREG1
        reg6 = 6 'VREG2
        reg7 = 7 'AUX_VERG
        ''' <summary>
        ''' Register 24's slot. Members appear in slot order, not in number order.
        ''' </summary>
        reg24 = 8 'LOWPWR_CTRL
        ''' <summary>
        ''' The first BATT_DAC register, number 8, sits in slot 9, so its elements pass 9.
        ''' </summary>
        reg8 = 9 'BATT_DAC
        reg9 = 10 'BATT_DAC
        reg10 = 11 'ADC2
        ''' <summary>
        ''' Register 18 takes slot 12, between ADC2 in slot 11 and AUD_CODEC in slot 13.
        ''' </summary>
        reg18 = 12 'MTRTMR
        reg11 = 13 'AUD_CODEC
        reg12 = 14 'AUD_AMPS
        reg13 = 15 'ST_DAC
        ''' <summary>
        ''' Register 26 fills slot 16, between ST_DAC and TOD.
        ''' </summary>
        reg26 = 16 'TX_AUD_AMPS
        reg14 = 17 'TOD
        reg15 = 18 'TODA
        reg16 = 19 'RTC Day
        reg17 = 20 'RTC Alarm
        reg19 = 21 'PWRCTRL
        reg20 = 22 'USBCTRL
        reg21 = 23 'PERIPH
        ''' <summary>
        ''' The second register named TX_AUD_AMPS, number 27, is in slot 24.
        ''' </summary>
        reg27 = 24 'TX_AUD_AMPS
        reg22 = 25 'AUX_VREG_MASK
        reg25 = 26 'PERIPH_MASK
        reg23 = 27 'VENDOR_REV
        reg28 = 28 'TEST1
        ''' <summary>
        ''' Highest slot. RecordCount, which follows, takes NumberOfRecords = 30, one past this, so
        ''' it equals the number of slots.
        ''' </summary>
        reg29 = 29 'TEST2
        'Always keep the Record Count last
        RecordCount = NumberOfRecords
    End Enum

End Module
