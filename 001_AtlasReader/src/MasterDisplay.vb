''' <summary>
''' Builds a tabbed view of a chipset's registers, with one class per chipset layout. Each class
''' makes one RegisterDisplay per register and hands every entry of the chipset's element table to
''' the register display at that entry's RecordNumber. The constructor also creates the TabControl
''' and its pages and suspends their layout. The overridden Dispose then sizes and names each page,
''' resumes its layout, moves register group boxes onto the pages by fixed register index, calls
''' Dispose on every RegisterDisplay and adds the pages to the TabControl. Dispose must therefore
''' run after the constructor, and the TabControl holds no pages until it has.
''' </summary>
Friend Class AulDisplay
    Inherits ChipsetDisplay

    ''' <summary>
    ''' Takes the chipset whose registers are shown. The register array and tab pages built here are
    ''' only wired together later, in Dispose.
    ''' </summary>
    Friend Sub New(ByVal MyChipset As Chipset)
        MyBase.New()

        Dim Index As Integer
        Dim I As Integer
        Dim Element As ElementDisplay

        ' Stored first because both loops read the register count and the element table through
        ' this field.
        Me._Chipset = MyChipset
        ' One slot per register, indices 0 to NumberOfRegister - 1. A count of 42 gives slots 0 to
        ' 41, exactly the indices Dispose uses. A count of 0 gives an empty array, so the loop
        ' below does nothing and Dispose later fails on its first fixed index.
        ReDim Me._RegDisplay(Me._Chipset.NumberOfRegister - 1)
        For I = 0 To UBound(Me._RegDisplay)
            Me._RegDisplay(I) = New RegisterDisplay(Me._Chipset, Me._Chipset(I).RegNumber, Me._Chipset(I).Name)
        Next I

        ' Each element table entry becomes one ElementDisplay owned by this display. Entries
        ' sharing a RecordNumber are all handed to the same register display, in table order.
        For Index = 0 To Me._Chipset.ElementsTbl.Count - 1
            Element = New ElementDisplay(Me, Me._Chipset, Me._Chipset.ElementsTbl(Index).Name, MyChipset.ElementsTbl(Index).Label)
            ' RecordNumber is used directly as an array index, so it must lie in 0 to
            ' NumberOfRegister - 1, or an IndexOutOfRangeException stops the constructor. An entry
            ' with RecordNumber 7 joins register display 7, which Dispose puts on the Revision
            ' tab.
            Me._RegDisplay(Me._Chipset.ElementsTbl(Index).RecordNumber).AddElementDisplay(Element)
        Next Index

        ' The TabControl and every page get SuspendLayout here and stay suspended until Dispose
        ' calls ResumeLayout(False) on each.
        Me.TabControl = New System.Windows.Forms.TabControl

        Me.TabControl.SuspendLayout()
        Me.TabPageIntr = New System.Windows.Forms.TabPage
        Me.TabPageIntr.SuspendLayout()
        Me.TabPagePumode = New System.Windows.Forms.TabPage
        Me.TabPagePumode.SuspendLayout()
        Me.TabPageRevision = New System.Windows.Forms.TabPage
        Me.TabPageRevision.SuspendLayout()
        Me.TabPagePwrctrl = New System.Windows.Forms.TabPage
        Me.TabPagePwrctrl.SuspendLayout()
        Me.TabPageMem = New System.Windows.Forms.TabPage
        Me.TabPageMem.SuspendLayout()
        Me.TabPageRTC = New System.Windows.Forms.TabPage
        Me.TabPageRTC.SuspendLayout()
        Me.TabPageSwitchers = New System.Windows.Forms.TabPage
        Me.TabPageSwitchers.SuspendLayout()
        Me.TabPageReg = New System.Windows.Forms.TabPage
        Me.TabPageReg.SuspendLayout()
        Me.TabPageAudio = New System.Windows.Forms.TabPage
        Me.TabPageAudio.SuspendLayout()
        Me.TabPageADC = New System.Windows.Forms.TabPage
        Me.TabPageADC.SuspendLayout()
        Me.TabPageCharger = New System.Windows.Forms.TabPage
        Me.TabPageCharger.SuspendLayout()
        Me.TabPageLedCtrl = New System.Windows.Forms.TabPage
        Me.TabPageLedCtrl.SuspendLayout()
    End Sub

    ''' <summary>
    ''' Finishes the view begun in the constructor. Every page gets the same location and a 400 by
    ''' 400 size, has its layout resumed, and receives the group boxes of a fixed run of registers,
    ''' 0 to 41 across twelve tabs. Fewer than 42 registers makes an index throw partway through,
    ''' leaving earlier pages filled but none added to the TabControl.
    ''' </summary>
    Friend Overrides Sub Dispose()
        Dim Index As Integer

        '. Tab Intr
        Me.TabPageIntr.Location = New System.Drawing.Point(4, 16)
        Me.TabPageIntr.Size = New System.Drawing.Size(400, 400)
        Me.TabPageIntr.Name = "TabPage Intr"
        Me.TabPageIntr.Text = "Interrupt"
        ' ResumeLayout(False) ends the suspension from the constructor without forcing an
        ' immediate layout pass. The group boxes are then added to a page whose layout is no
        ' longer suspended.
        Me.TabPageIntr.ResumeLayout(False)
        ' Registers 0 to 5 share this page. Group boxes are added in index order, which sets their
        ' order in the page's Controls collection.
        Me.TabPageIntr.Controls.Add(Me._RegDisplay(0).GroupBox)
        Me.TabPageIntr.Controls.Add(Me._RegDisplay(1).GroupBox)
        Me.TabPageIntr.Controls.Add(Me._RegDisplay(2).GroupBox)
        Me.TabPageIntr.Controls.Add(Me._RegDisplay(3).GroupBox)
        Me.TabPageIntr.Controls.Add(Me._RegDisplay(4).GroupBox)
        Me.TabPageIntr.Controls.Add(Me._RegDisplay(5).GroupBox)

        '. Tab Pu Mode
        Me.TabPagePumode.Location = New System.Drawing.Point(4, 16)
        Me.TabPagePumode.Size = New System.Drawing.Size(400, 400)
        Me.TabPagePumode.Name = "TabPage PU Mode"
        Me.TabPagePumode.Text = "PU Mode Sense"
        Me.TabPagePumode.ResumeLayout(False)
        ' Only register 6 is shown on this page.
        Me.TabPagePumode.Controls.Add(Me._RegDisplay(6).GroupBox)

        '. Tab Revision
        Me.TabPageRevision.Location = New System.Drawing.Point(4, 16)
        Me.TabPageRevision.Size = New System.Drawing.Size(400, 400)
        Me.TabPageRevision.Name = "TabPage Revision"
        Me.TabPageRevision.Text = "Revision"
        Me.TabPageRevision.ResumeLayout(False)
        Me.TabPageRevision.Controls.Add(Me._RegDisplay(7).GroupBox)

        '. Tab Power Control Arbitration
        Me.TabPagePwrctrl.Location = New System.Drawing.Point(4, 16)
        Me.TabPagePwrctrl.Size = New System.Drawing.Size(400, 400)
        Me.TabPagePwrctrl.Name = "PowerCtrl Arbitration"
        Me.TabPagePwrctrl.Text = "Power Control"
        Me.TabPagePwrctrl.ResumeLayout(False)
        Me.TabPagePwrctrl.Controls.Add(Me._RegDisplay(8).GroupBox)
        Me.TabPagePwrctrl.Controls.Add(Me._RegDisplay(9).GroupBox)
        Me.TabPagePwrctrl.Controls.Add(Me._RegDisplay(10).GroupBox)

        '. Tab Memory AB
        Me.TabPageMem.Location = New System.Drawing.Point(4, 16)
        Me.TabPageMem.Size = New System.Drawing.Size(400, 400)
        Me.TabPageMem.Name = "TabPage Memory AB"
        Me.TabPageMem.Text = "Memory AB"
        Me.TabPageMem.ResumeLayout(False)
        Me.TabPageMem.Controls.Add(Me._RegDisplay(11).GroupBox)
        Me.TabPageMem.Controls.Add(Me._RegDisplay(12).GroupBox)

        '. Tab RTC
        Me.TabPageRTC.Location = New System.Drawing.Point(4, 16)
        Me.TabPageRTC.Size = New System.Drawing.Size(400, 400)
        Me.TabPageRTC.Name = "TabPage RTC"
        Me.TabPageRTC.Text = "RTC"
        Me.TabPageRTC.ResumeLayout(False)
        ' Registers 13 to 16 go to RTC. The runs are contiguous and never overlap, so each
        ' register from 0 to 41 appears on exactly one page.
        Me.TabPageRTC.Controls.Add(Me._RegDisplay(13).GroupBox)
        Me.TabPageRTC.Controls.Add(Me._RegDisplay(14).GroupBox)
        Me.TabPageRTC.Controls.Add(Me._RegDisplay(15).GroupBox)
        Me.TabPageRTC.Controls.Add(Me._RegDisplay(16).GroupBox)

        '. Tab Switchers
        Me.TabPageSwitchers.Location = New System.Drawing.Point(4, 16)
        Me.TabPageSwitchers.Size = New System.Drawing.Size(400, 400)
        Me.TabPageSwitchers.Name = "TabPage Switchers"
        Me.TabPageSwitchers.Text = "Switchers"
        Me.TabPageSwitchers.ResumeLayout(False)
        Me.TabPageSwitchers.Controls.Add(Me._RegDisplay(17).GroupBox)
        Me.TabPageSwitchers.Controls.Add(Me._RegDisplay(18).GroupBox)

        '. Tab Regulator
        Me.TabPageReg.Location = New System.Drawing.Point(4, 16)
        Me.TabPageReg.Size = New System.Drawing.Size(400, 400)
        Me.TabPageReg.Name = "TabPage Regulator"
        Me.TabPageReg.Text = "Regulator"
        Me.TabPageReg.ResumeLayout(False)
        Me.TabPageReg.Controls.Add(Me._RegDisplay(19).GroupBox)
        Me.TabPageReg.Controls.Add(Me._RegDisplay(20).GroupBox)
        Me.TabPageReg.Controls.Add(Me._RegDisplay(21).GroupBox)
        Me.TabPageReg.Controls.Add(Me._RegDisplay(22).GroupBox)

        '. Tab Audio
        Me.TabPageAudio.Location = New System.Drawing.Point(4, 16)
        Me.TabPageAudio.Size = New System.Drawing.Size(400, 400)
        Me.TabPageAudio.Name = "TabPage Audio"
        Me.TabPageAudio.Text = "Audio"
        Me.TabPageAudio.ResumeLayout(False)
        Me.TabPageAudio.Controls.Add(Me._RegDisplay(23).GroupBox)
        Me.TabPageAudio.Controls.Add(Me._RegDisplay(24).GroupBox)
        Me.TabPageAudio.Controls.Add(Me._RegDisplay(25).GroupBox)
        Me.TabPageAudio.Controls.Add(Me._RegDisplay(26).GroupBox)
        Me.TabPageAudio.Controls.Add(Me._RegDisplay(27).GroupBox)
        Me.TabPageAudio.Controls.Add(Me._RegDisplay(28).GroupBox)

        '. Tab ADC
        Me.TabPageADC.Location = New System.Drawing.Point(4, 16)
        Me.TabPageADC.Size = New System.Drawing.Size(400, 400)
        Me.TabPageADC.Name = "TabPage ADC"
        Me.TabPageADC.Text = "ADC"
        Me.TabPageADC.ResumeLayout(False)
        Me.TabPageADC.Controls.Add(Me._RegDisplay(29).GroupBox)
        Me.TabPageADC.Controls.Add(Me._RegDisplay(30).GroupBox)
        Me.TabPageADC.Controls.Add(Me._RegDisplay(31).GroupBox)
        Me.TabPageADC.Controls.Add(Me._RegDisplay(32).GroupBox)

        '. Tab Charger
        Me.TabPageCharger.Location = New System.Drawing.Point(4, 16)
        Me.TabPageCharger.Size = New System.Drawing.Size(400, 400)
        Me.TabPageCharger.Name = "TabPage Charger"
        Me.TabPageCharger.Text = "Charger"
        Me.TabPageCharger.ResumeLayout(False)
        Me.TabPageCharger.Controls.Add(Me._RegDisplay(33).GroupBox)
        Me.TabPageCharger.Controls.Add(Me._RegDisplay(34).GroupBox)
        Me.TabPageCharger.Controls.Add(Me._RegDisplay(35).GroupBox)

        '. Tab Led Control 
        Me.TabPageLedCtrl.Location = New System.Drawing.Point(4, 16)
        Me.TabPageLedCtrl.Size = New System.Drawing.Size(400, 400)
        Me.TabPageLedCtrl.Name = "TabPage LEDControl"
        Me.TabPageLedCtrl.Text = "LED Control"
        Me.TabPageLedCtrl.ResumeLayout(False)
        ' Registers 36 to 41 close the run. Index 41 is the highest used, which is why 42
        ' registers are the minimum.
        Me.TabPageLedCtrl.Controls.Add(Me._RegDisplay(36).GroupBox)
        Me.TabPageLedCtrl.Controls.Add(Me._RegDisplay(37).GroupBox)
        Me.TabPageLedCtrl.Controls.Add(Me._RegDisplay(38).GroupBox)
        Me.TabPageLedCtrl.Controls.Add(Me._RegDisplay(39).GroupBox)
        Me.TabPageLedCtrl.Controls.Add(Me._RegDisplay(40).GroupBox)
        Me.TabPageLedCtrl.Controls.Add(Me._RegDisplay(41).GroupBox)

        ' Covers every slot, including any beyond 41 that no page shows. It comes after all group
        ' boxes have been placed, so each RegisterDisplay's Dispose runs only once its group box
        ' sits on a page.
        For Index = 0 To UBound(Me._RegDisplay)
            Me._RegDisplay(Index).Dispose()
        Next Index

        ' Tabs appear in the order their pages are added, so Interrupt is first and LED Control
        ' last. Pages are attached only here, after they are filled.
        Me.TabControl.Controls.Add(Me.TabPageIntr)
        Me.TabControl.Controls.Add(Me.TabPagePumode)
        Me.TabControl.Controls.Add(Me.TabPageRevision)
        Me.TabControl.Controls.Add(Me.TabPagePwrctrl)
        Me.TabControl.Controls.Add(Me.TabPageMem)
        Me.TabControl.Controls.Add(Me.TabPageRTC)
        Me.TabControl.Controls.Add(Me.TabPageSwitchers)
        Me.TabControl.Controls.Add(Me.TabPageReg)
        Me.TabControl.Controls.Add(Me.TabPageAudio)
        Me.TabControl.Controls.Add(Me.TabPageADC)
        Me.TabControl.Controls.Add(Me.TabPageCharger)
        Me.TabControl.Controls.Add(Me.TabPageLedCtrl)
        ' The tab control sits at (4, 55) in its container, while each page uses (4, 16) inside
        ' the tab control.
        Me.TabControl.Location = New System.Drawing.Point(4, 55)
        Me.TabControl.Name = "TabControl"
        ' Index 0 is the first page added, Interrupt.
        Me.TabControl.SelectedIndex = 0
        ' Width and height come from the first two entries of Profile.TabConSize, so the tab
        ' control's size follows that setting rather than the 400 by 400 pages.
        Me.TabControl.Size = New System.Drawing.Size(Profile.TabConSize(0), Profile.TabConSize(1))
        ' Resumed last, so all page additions above happened while its layout was still suspended.
        Me.TabControl.ResumeLayout(False)
    End Sub
End Class

''' <summary>
''' Same construction as AulDisplay but for a 30-register layout of nine tabs, including a Test Mode
''' page.
''' </summary>
Friend Class Pcap2Display
    Inherits ChipsetDisplay


    Friend Sub New(ByVal MyChipset As Chipset)
        MyBase.New()

        Dim Index As Integer
        Dim I As Integer
        Dim Element As ElementDisplay

        Me._Chipset = MyChipset
        ' Dispose reads slots 0 to 29, so the chipset must report at least 30 registers.
        ReDim Me._RegDisplay(Me._Chipset.NumberOfRegister - 1)
        For I = 0 To UBound(Me._RegDisplay)
            Me._RegDisplay(I) = New RegisterDisplay(Me._Chipset, Me._Chipset(I).RegNumber, Me._Chipset(I).Name)
        Next I

        For Index = 0 To Me._Chipset.ElementsTbl.Count - 1
            Element = New ElementDisplay(Me, Me._Chipset, Me._Chipset.ElementsTbl(Index).Name, MyChipset.ElementsTbl(Index).Label)
            ' As in AulDisplay, RecordNumber picks the register display directly. An entry with
            ' RecordNumber 28 ends up on the Test Mode page.
            Me._RegDisplay(Me._Chipset.ElementsTbl(Index).RecordNumber).AddElementDisplay(Element)
        Next Index


        ' Pages are created here in a different order from the one Dispose adds them in. Only the
        ' Add order sets the tab sequence.
        Me.TabControl = New System.Windows.Forms.TabControl

        Me.TabControl.SuspendLayout()
        Me.TabPageIntr = New System.Windows.Forms.TabPage
        Me.TabPageIntr.SuspendLayout()
        Me.TabPageReg = New System.Windows.Forms.TabPage
        Me.TabPageReg.SuspendLayout()
        Me.TabPageAudio = New System.Windows.Forms.TabPage
        Me.TabPageAudio.SuspendLayout()
        Me.TabPageADC = New System.Windows.Forms.TabPage
        Me.TabPageADC.SuspendLayout()
        Me.TabPageRTC = New System.Windows.Forms.TabPage
        Me.TabPageRTC.SuspendLayout()
        Me.TabPagePwrctrl = New System.Windows.Forms.TabPage
        Me.TabPagePwrctrl.SuspendLayout()
        Me.TabPageMem = New System.Windows.Forms.TabPage
        Me.TabPageMem.SuspendLayout()
        Me.TabPageRevision = New System.Windows.Forms.TabPage
        Me.TabPageRevision.SuspendLayout()
        Me.TabPageTest = New System.Windows.Forms.TabPage
        Me.TabPageTest.SuspendLayout()
    End Sub

    ''' <summary>
    ''' Fills the nine pages from fixed runs of registers 0 to 29, in the same steps as
    ''' AulDisplay.Dispose. An index past the array throws before any page is added to the
    ''' TabControl.
    ''' </summary>
    Friend Overrides Sub Dispose()
        Dim Index As Integer

        '. Tab Intr
        Me.TabPageIntr.Location = New System.Drawing.Point(4, 16)
        Me.TabPageIntr.Size = New System.Drawing.Size(400, 400)
        Me.TabPageIntr.Name = "TabPage Intr"
        Me.TabPageIntr.Text = "Interrupt"
        Me.TabPageIntr.ResumeLayout(False)
        Me.TabPageIntr.Controls.Add(Me._RegDisplay(0).GroupBox)
        Me.TabPageIntr.Controls.Add(Me._RegDisplay(1).GroupBox)
        Me.TabPageIntr.Controls.Add(Me._RegDisplay(2).GroupBox)
        Me.TabPageIntr.Controls.Add(Me._RegDisplay(3).GroupBox)

        '. Tab Regulator
        Me.TabPageReg.Location = New System.Drawing.Point(4, 16)
        Me.TabPageReg.Size = New System.Drawing.Size(400, 400)
        Me.TabPageReg.Name = "TabPage Regulator"
        Me.TabPageReg.Text = "Regulator"
        Me.TabPageReg.ResumeLayout(False)
        Me.TabPageReg.Controls.Add(Me._RegDisplay(4).GroupBox)
        Me.TabPageReg.Controls.Add(Me._RegDisplay(5).GroupBox)
        Me.TabPageReg.Controls.Add(Me._RegDisplay(6).GroupBox)
        Me.TabPageReg.Controls.Add(Me._RegDisplay(7).GroupBox)
        Me.TabPageReg.Controls.Add(Me._RegDisplay(8).GroupBox)

        '. Tab ADC
        Me.TabPageADC.Location = New System.Drawing.Point(4, 16)
        Me.TabPageADC.Size = New System.Drawing.Size(400, 400)
        Me.TabPageADC.Name = "TabPage ADC"
        Me.TabPageADC.Text = "ADC"
        Me.TabPageADC.ResumeLayout(False)
        ' ADC takes registers 9 to 12 and comes before Audio in register order, unlike the
        ' AulDisplay layout.
        Me.TabPageADC.Controls.Add(Me._RegDisplay(9).GroupBox)
        Me.TabPageADC.Controls.Add(Me._RegDisplay(10).GroupBox)
        Me.TabPageADC.Controls.Add(Me._RegDisplay(11).GroupBox)
        Me.TabPageADC.Controls.Add(Me._RegDisplay(12).GroupBox)

        '. Tab Audio
        Me.TabPageAudio.Location = New System.Drawing.Point(4, 16)
        Me.TabPageAudio.Size = New System.Drawing.Size(400, 400)
        Me.TabPageAudio.Name = "TabPage Audio"
        Me.TabPageAudio.Text = "Audio"
        Me.TabPageAudio.ResumeLayout(False)
        Me.TabPageAudio.Controls.Add(Me._RegDisplay(13).GroupBox)
        Me.TabPageAudio.Controls.Add(Me._RegDisplay(14).GroupBox)
        Me.TabPageAudio.Controls.Add(Me._RegDisplay(15).GroupBox)
        Me.TabPageAudio.Controls.Add(Me._RegDisplay(16).GroupBox)

        '. Tab RTC
        Me.TabPageRTC.Location = New System.Drawing.Point(4, 16)
        Me.TabPageRTC.Size = New System.Drawing.Size(400, 400)
        Me.TabPageRTC.Name = "TabPage RTC"
        Me.TabPageRTC.Text = "RTC"
        Me.TabPageRTC.ResumeLayout(False)
        Me.TabPageRTC.Controls.Add(Me._RegDisplay(17).GroupBox)
        Me.TabPageRTC.Controls.Add(Me._RegDisplay(18).GroupBox)
        Me.TabPageRTC.Controls.Add(Me._RegDisplay(19).GroupBox)
        Me.TabPageRTC.Controls.Add(Me._RegDisplay(20).GroupBox)

        '. Tab Power Control
        Me.TabPagePwrctrl.Location = New System.Drawing.Point(4, 16)
        Me.TabPagePwrctrl.Size = New System.Drawing.Size(400, 400)
        Me.TabPagePwrctrl.Name = "TabPage Control"
        Me.TabPagePwrctrl.Text = "Control"
        Me.TabPagePwrctrl.ResumeLayout(False)
        Me.TabPagePwrctrl.Controls.Add(Me._RegDisplay(21).GroupBox)
        Me.TabPagePwrctrl.Controls.Add(Me._RegDisplay(22).GroupBox)
        Me.TabPagePwrctrl.Controls.Add(Me._RegDisplay(23).GroupBox)
        Me.TabPagePwrctrl.Controls.Add(Me._RegDisplay(24).GroupBox)

        '. Tab Memory 
        Me.TabPageMem.Location = New System.Drawing.Point(4, 16)
        Me.TabPageMem.Size = New System.Drawing.Size(400, 400)
        Me.TabPageMem.Name = "TabPage Control"
        ' Shown with the caption Mask and holds registers 25 and 26.
        Me.TabPageMem.Text = "Mask"
        Me.TabPageMem.ResumeLayout(False)
        Me.TabPageMem.Controls.Add(Me._RegDisplay(25).GroupBox)
        Me.TabPageMem.Controls.Add(Me._RegDisplay(26).GroupBox)

        '. Tab Revision
        Me.TabPageRevision.Location = New System.Drawing.Point(4, 16)
        Me.TabPageRevision.Size = New System.Drawing.Size(400, 400)
        Me.TabPageRevision.Name = "TabPage Revision"
        Me.TabPageRevision.Text = "Revision"
        Me.TabPageRevision.ResumeLayout(False)
        Me.TabPageRevision.Controls.Add(Me._RegDisplay(27).GroupBox)

        '. Tab Test Mode
        Me.TabPageTest.Location = New System.Drawing.Point(4, 16)
        Me.TabPageTest.Size = New System.Drawing.Size(400, 400)
        Me.TabPageTest.Name = "TabPage Test"
        Me.TabPageTest.Text = "Test Mode"
        Me.TabPageTest.ResumeLayout(False)
        ' Registers 28 and 29 are the last used, so slots from 30 up get no page.
        Me.TabPageTest.Controls.Add(Me._RegDisplay(28).GroupBox)
        Me.TabPageTest.Controls.Add(Me._RegDisplay(29).GroupBox)

        ' Each RegisterDisplay is disposed after its group box has been placed, and slots beyond
        ' 29 are disposed as well.
        For Index = 0 To UBound(Me._RegDisplay)
            Me._RegDisplay(Index).Dispose()
        Next Index

        ' Tab order is Interrupt, Regulator, ADC, Audio, RTC, Control, Mask, Revision, Test Mode,
        ' following these Add calls.
        Me.TabControl.Controls.Add(Me.TabPageIntr)
        Me.TabControl.Controls.Add(Me.TabPageReg)
        Me.TabControl.Controls.Add(Me.TabPageADC)
        Me.TabControl.Controls.Add(Me.TabPageAudio)
        Me.TabControl.Controls.Add(Me.TabPageRTC)
        Me.TabControl.Controls.Add(Me.TabPagePwrctrl)
        Me.TabControl.Controls.Add(Me.TabPageMem)
        Me.TabControl.Controls.Add(Me.TabPageRevision)
        Me.TabControl.Controls.Add(Me.TabPageTest)
        Me.TabControl.Location = New System.Drawing.Point(4, 55)
        Me.TabControl.Name = "TabControl"
        Me.TabControl.SelectedIndex = 0
        ' Uses the same Profile-driven size as the other layout, so both chipsets show a tab
        ' control of equal size.
        Me.TabControl.Size = New System.Drawing.Size(Profile.TabConSize(0), Profile.TabConSize(1))
        Me.TabControl.ResumeLayout(False)

    End Sub
End Class
