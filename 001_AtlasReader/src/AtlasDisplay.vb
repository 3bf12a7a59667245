''' <summary>
''' Builds a tabbed view of a chipset's registers, where each register gets a RegisterDisplay and
''' each element is attached to the display of the register it belongs to. The constructor creates
''' the register displays, the TabControl and fourteen TabPages, and suspends layout on all of them.
''' Dispose finishes the job: it sets up each page, places the register group boxes on pages by
''' fixed index ranges 0 to 53, calls Dispose on every register display, adds the pages to the
''' TabControl in order, and resumes layout. Dispose therefore needs the constructor to have run
''' first and the chipset to have at least 54 registers.
''' </summary>
Friend Class AtlasDisplay

    Inherits ChipsetDisplay

    ''' <summary>
    ''' MyChipset is stored before anything else because every later step, in this constructor and
    ''' in Dispose, reads registers and elements through _Chipset.
    ''' </summary>
    Friend Sub New(ByVal MyChipset As Chipset)
        MyBase.New()
        _Chipset = MyChipset
        ' The array gets exactly NumberOfRegister slots, so slot i always pairs with _Chipset(i);
        ' a count of zero gives an empty array and no register displays.
        ReDim _RegDisplay(_Chipset.NumberOfRegister - 1)
        Dim i As Integer
        For i = 0 To _RegDisplay.Length - 1
            ' Each display gets the chipset plus the register's number and name, so display i
            ' shows the register at chipset position i, not necessarily register number i.
            _RegDisplay(i) = New RegisterDisplay(_Chipset, _Chipset(i).RegNumber, _Chipset(i).Name)
        Next
        ' Establish link between registers and there elements.
        For i = 0 To _Chipset.ElementsTbl.Count - 1
            ' Me is passed as the owner, so each element display is tied to this AtlasDisplay as
            ' well as to its chipset element.
            Dim elmtDisp As New ElementDisplay(Me, _Chipset, _Chipset.ElementsTbl(i).Name, MyChipset.ElementsTbl(i).Label)
            ' RecordNumber is used directly as an index into _RegDisplay, so it must be between 0
            ' and NumberOfRegister - 1; any other value throws IndexOutOfRangeException. An
            ' element with RecordNumber 3 joins the fourth register display.
            _RegDisplay(_Chipset.ElementsTbl(i).RecordNumber).AddElementDisplay(elmtDisp)
        Next i
        ' Layout is suspended on the TabControl and on each page as it is created, and is only
        ' resumed in Dispose, so the pages stay unlaid out until Dispose runs.
        Me.TabControl = New TabControl
        TabControl.SuspendLayout()
        ' TabPage Perpheral Interrupt
        Me.TabPageIntr = New TabPage
        TabPageIntr.SuspendLayout()
        ' TabPage PU Mode Sense
        Me.TabPagePumode = New TabPage
        TabPagePumode.SuspendLayout()
        ' TabPage Revision
        Me.TabPageRevision = New TabPage
        TabPageRevision.SuspendLayout()
        ' TabPage Semaphore
        Me.TabPageSem = New TabPage
        TabPageSem.SuspendLayout()
        ' TabPage Arbitration
        Me.TabPageArbi = New TabPage
        TabPageArbi.SuspendLayout()
        ' TabPage Power Control
        Me.TabPagePwrctrl = New TabPage
        TabPagePwrctrl.SuspendLayout()
        ' TabPage Memory AB
        Me.TabPageMem = New TabPage
        TabPageMem.SuspendLayout()
        ' TabPage RTC
        Me.TabPageRTC = New TabPage
        TabPageRTC.SuspendLayout()
        ' TabPage Switchers
        Me.TabPageSwitchers = New TabPage
        TabPageSwitchers.SuspendLayout()
        ' TabPage Regulator
        Me.TabPageReg = New TabPage
        TabPageReg.SuspendLayout()
        ' TabPage Audio
        Me.TabPageAudio = New TabPage
        TabPageAudio.SuspendLayout()
        ' TabPage ADC
        Me.TabPageADC = New TabPage
        TabPageADC.SuspendLayout()
        ' TabPage Charger
        Me.TabPageCharger = New TabPage
        TabPageCharger.SuspendLayout()
        ' TabPage LED Control
        Me.TabPageLedCtrl = New TabPage
        TabPageLedCtrl.SuspendLayout()
    End Sub


    ''' <summary>
    ''' Despite its name, this method finishes building the UI that the constructor started, so it
    ''' must run once after construction and before the TabControl is shown.
    ''' </summary>
    Friend Overrides Sub Dispose()
        ' TabPage Perpheral Interrupt
        TabPageIntr.Location = New Point(4, 16)
        TabPageIntr.Size = New Size(400, 400)
        TabPageIntr.Name = "TabPage Intr"
        TabPageIntr.Text = "Interrupt"
        ' Passing False resumes layout without forcing an immediate layout pass; the pending
        ' layout happens when the page is later laid out inside the TabControl.
        TabPageIntr.ResumeLayout(False)
        ' Register displays are split into fixed, consecutive index ranges per page: 0 to 5
        ' Interrupt, 6 PU Mode Sense, 7 Revision, 8 Semaphore, 9 to 12 Arbitration, 13 to 16 Power
        ' Control, 17 to 18 Memory AB, 19 to 22 RTC, 23 to 28 Switchers, 29 to 33 Regulator, 34 to
        ' 39 Audio, 40 to 44 ADC, 45 to 47 Charger, and 48 to 53 LED Control.
        TabPageIntr.Controls.Add(_RegDisplay(0).GroupBox)
        TabPageIntr.Controls.Add(_RegDisplay(1).GroupBox)
        TabPageIntr.Controls.Add(_RegDisplay(2).GroupBox)
        TabPageIntr.Controls.Add(_RegDisplay(3).GroupBox)
        TabPageIntr.Controls.Add(_RegDisplay(4).GroupBox)
        TabPageIntr.Controls.Add(_RegDisplay(5).GroupBox)
        ' TabPage PU Mode Sense
        TabPagePumode.Location = New Point(4, 16)
        TabPagePumode.Size = New Size(400, 400)
        TabPagePumode.Name = "TabPage PU Mode"
        TabPagePumode.Text = "PU Mode Sense"
        TabPagePumode.ResumeLayout(False)
        TabPagePumode.Controls.Add(_RegDisplay(6).GroupBox)
        ' TabPage Revision
        TabPageRevision.Location = New Point(4, 16)
        TabPageRevision.Size = New Size(400, 400)
        TabPageRevision.Name = "TabPage Revision"
        TabPageRevision.Text = "Revision"
        TabPageRevision.ResumeLayout(False)
        TabPageRevision.Controls.Add(_RegDisplay(7).GroupBox)
        ' TabPage Semaphore
        TabPageSem.Location = New Point(4, 16)
        TabPageSem.Size = New Size(400, 400)
        TabPageSem.Name = "TabPage Semaphore"
        TabPageSem.Text = "Semaphore"
        TabPageSem.ResumeLayout(False)
        TabPageSem.Controls.Add(_RegDisplay(8).GroupBox)
        ' TabPage Arbitration
        TabPageArbi.Location = New Point(4, 16)
        TabPageArbi.Size = New Size(400, 400)
        TabPageArbi.Name = "TabPage Arbitration"
        TabPageArbi.Text = "Arbitration"
        TabPageArbi.ResumeLayout(False)
        ' Because the mapping works by position, a register inserted or removed in the chipset
        ' table moves every later register onto a different page. For example, index 12 would
        ' leave Arbitration and land on Power Control.
        TabPageArbi.Controls.Add(_RegDisplay(9).GroupBox)
        TabPageArbi.Controls.Add(_RegDisplay(10).GroupBox)
        TabPageArbi.Controls.Add(_RegDisplay(11).GroupBox)
        TabPageArbi.Controls.Add(_RegDisplay(12).GroupBox)
        ' TabPage Power Control
        TabPagePwrctrl.Location = New Point(4, 16)
        TabPagePwrctrl.Size = New Size(400, 400)
        TabPagePwrctrl.Name = "PowerCtrl Arbitration"
        TabPagePwrctrl.Text = "Power Control"
        TabPagePwrctrl.ResumeLayout(False)
        TabPagePwrctrl.Controls.Add(_RegDisplay(13).GroupBox)
        TabPagePwrctrl.Controls.Add(_RegDisplay(14).GroupBox)
        TabPagePwrctrl.Controls.Add(_RegDisplay(15).GroupBox)
        TabPagePwrctrl.Controls.Add(_RegDisplay(16).GroupBox)
        ' TabPage Memory AB
        TabPageMem.Location = New Point(4, 16)
        TabPageMem.Size = New Size(400, 400)
        TabPageMem.Name = "TabPage Memory AB"
        TabPageMem.Text = "Memory AB"
        TabPageMem.ResumeLayout(False)
        TabPageMem.Controls.Add(_RegDisplay(17).GroupBox)
        TabPageMem.Controls.Add(_RegDisplay(18).GroupBox)
        ' TabPage RTC
        TabPageRTC.Location = New Point(4, 16)
        TabPageRTC.Size = New Size(400, 400)
        TabPageRTC.Name = "TabPage RTC"
        TabPageRTC.Text = "RTC"
        TabPageRTC.ResumeLayout(False)
        TabPageRTC.Controls.Add(_RegDisplay(19).GroupBox)
        TabPageRTC.Controls.Add(_RegDisplay(20).GroupBox)
        TabPageRTC.Controls.Add(_RegDisplay(21).GroupBox)
        TabPageRTC.Controls.Add(_RegDisplay(22).GroupBox)
        ' TabPage Switchers
        TabPageSwitchers.Location = New Point(4, 16)
        TabPageSwitchers.Size = New Size(400, 400)
        TabPageSwitchers.Name = "TabPage Switchers"
        TabPageSwitchers.Text = "Switchers"
        TabPageSwitchers.ResumeLayout(False)
        TabPageSwitchers.Controls.Add(_RegDisplay(23).GroupBox)
        TabPageSwitchers.Controls.Add(_RegDisplay(24).GroupBox)
        TabPageSwitchers.Controls.Add(_RegDisplay(25).GroupBox)
        TabPageSwitchers.Controls.Add(_RegDisplay(26).GroupBox)
        TabPageSwitchers.Controls.Add(_RegDisplay(27).GroupBox)
        TabPageSwitchers.Controls.Add(_RegDisplay(28).GroupBox)
        ' TabPage Regulator
        TabPageReg.Location = New Point(4, 16)
        TabPageReg.Size = New Size(400, 400)
        TabPageReg.Name = "TabPage Regulator"
        TabPageReg.Text = "Regulator"
        TabPageReg.ResumeLayout(False)
        TabPageReg.Controls.Add(_RegDisplay(29).GroupBox)
        TabPageReg.Controls.Add(_RegDisplay(30).GroupBox)
        TabPageReg.Controls.Add(_RegDisplay(31).GroupBox)
        TabPageReg.Controls.Add(_RegDisplay(32).GroupBox)
        TabPageReg.Controls.Add(_RegDisplay(33).GroupBox)
        ' TabPage Audio
        TabPageAudio.Location = New Point(4, 16)
        TabPageAudio.Size = New Size(400, 400)
        TabPageAudio.Name = "TabPage Audio"
        TabPageAudio.Text = "Audio"
        TabPageAudio.ResumeLayout(False)
        TabPageAudio.Controls.Add(_RegDisplay(34).GroupBox)
        TabPageAudio.Controls.Add(_RegDisplay(35).GroupBox)
        TabPageAudio.Controls.Add(_RegDisplay(36).GroupBox)
        TabPageAudio.Controls.Add(_RegDisplay(37).GroupBox)
        TabPageAudio.Controls.Add(_RegDisplay(38).GroupBox)
        TabPageAudio.Controls.Add(_RegDisplay(39).GroupBox)
        ' TabPage ADC
        TabPageADC.Location = New Point(4, 16)
        TabPageADC.Size = New Size(400, 400)
        TabPageADC.Name = "TabPage ADC"
        TabPageADC.Text = "ADC"
        TabPageADC.ResumeLayout(False)
        TabPageADC.Controls.Add(_RegDisplay(40).GroupBox)
        TabPageADC.Controls.Add(_RegDisplay(41).GroupBox)
        TabPageADC.Controls.Add(_RegDisplay(42).GroupBox)
        TabPageADC.Controls.Add(_RegDisplay(43).GroupBox)
        TabPageADC.Controls.Add(_RegDisplay(44).GroupBox)
        ' TabPage Charger
        TabPageCharger.Location = New Point(4, 16)
        TabPageCharger.Size = New Size(400, 400)
        TabPageCharger.Name = "TabPage Charger"
        TabPageCharger.Text = "Charger"
        TabPageCharger.ResumeLayout(False)
        TabPageCharger.Controls.Add(_RegDisplay(45).GroupBox)
        TabPageCharger.Controls.Add(_RegDisplay(46).GroupBox)
        TabPageCharger.Controls.Add(_RegDisplay(47).GroupBox)
        ' TabPage LED Control
        TabPageLedCtrl.Location = New Point(4, 16)
        TabPageLedCtrl.Size = New Size(400, 400)
        TabPageLedCtrl.Name = "TabPage LEDControl"
        TabPageLedCtrl.Text = "LED Control"
        TabPageLedCtrl.ResumeLayout(False)
        ' Index 53 is the highest one read here, so a chipset with fewer than 54 registers makes
        ' this method throw, and any register from index 54 on never appears on a page.
        TabPageLedCtrl.Controls.Add(_RegDisplay(48).GroupBox)
        TabPageLedCtrl.Controls.Add(_RegDisplay(49).GroupBox)
        TabPageLedCtrl.Controls.Add(_RegDisplay(50).GroupBox)
        TabPageLedCtrl.Controls.Add(_RegDisplay(51).GroupBox)
        TabPageLedCtrl.Controls.Add(_RegDisplay(52).GroupBox)
        TabPageLedCtrl.Controls.Add(_RegDisplay(53).GroupBox)
        Dim i As Integer
        ' Dispose is called on every register display only after its GroupBox has been placed on a
        ' page; the group box references stay in the page's Controls collection.
        For i = 0 To _RegDisplay.Length - 1
            _RegDisplay(i).Dispose()
        Next
        ' Pages are added in this order, and WinForms shows tabs in the order they are added, so
        ' Interrupt comes first and LED Control last.
        TabControl.Controls.Add(TabPageIntr)
        TabControl.Controls.Add(TabPagePumode)
        TabControl.Controls.Add(TabPageRevision)
        TabControl.Controls.Add(TabPageSem)
        TabControl.Controls.Add(TabPageArbi)
        TabControl.Controls.Add(TabPagePwrctrl)
        TabControl.Controls.Add(TabPageMem)
        TabControl.Controls.Add(TabPageRTC)
        TabControl.Controls.Add(TabPageSwitchers)
        TabControl.Controls.Add(TabPageReg)
        TabControl.Controls.Add(TabPageAudio)
        TabControl.Controls.Add(TabPageADC)
        TabControl.Controls.Add(TabPageCharger)
        TabControl.Controls.Add(TabPageLedCtrl)
        TabControl.Location = New Point(4, 55)
        TabControl.Name = "TabControl"
        ' Index 0 selects the Interrupt page, the first one added above.
        TabControl.SelectedIndex = 0
        ' Width comes from Profile.TabConSize(0) and height from Profile.TabConSize(1), so the
        ' control size follows the profile while every page keeps its fixed 400 by 400 setting.
        TabControl.Size = New Size(Profile.TabConSize(0), Profile.TabConSize(1))
        ' This matches the SuspendLayout call in the constructor and is the last step, so all
        ' pages and controls are in place before the TabControl's layout resumes.
        TabControl.ResumeLayout(False)
    End Sub

End Class
