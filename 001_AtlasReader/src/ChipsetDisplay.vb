Imports System.Windows.Forms

''' <summary>
''' Class ChipsetDisplay
''' The aim is to define a software structure that is similar to an HW structure, in order to
''' model an ASIC based on its datasheet. In that manner, we can benefit of associated structures
''' like class and object, to directly describe a set of equivalent objects to what exists in the
''' Hw structure (Register, Elements, ...)
''' Developper notes : The chipset is the main object. 
'''</summary>
''' --------------------------------------------------------------------------------
Friend Class ChipsetDisplay
    ' just to be able to feed the display content ...
    Friend WithEvents TabPagePwrctrl As System.Windows.Forms.TabPage
    Friend WithEvents TabPageRTC As System.Windows.Forms.TabPage
    Friend WithEvents TabPageArbi As System.Windows.Forms.TabPage
    Friend WithEvents TabPageSem As System.Windows.Forms.TabPage
    Friend WithEvents TabPageRevision As System.Windows.Forms.TabPage
    Friend WithEvents TabPagePumode As System.Windows.Forms.TabPage
    Friend WithEvents TabPageIntr As System.Windows.Forms.TabPage
    Friend WithEvents TabControl As System.Windows.Forms.TabControl
    Friend WithEvents TabPageSwitchers As System.Windows.Forms.TabPage
    Friend WithEvents TabPageReg As System.Windows.Forms.TabPage
    Friend WithEvents TabPageAudio As System.Windows.Forms.TabPage
    Friend WithEvents TabPageADC As System.Windows.Forms.TabPage
    Friend WithEvents TabPageCharger As System.Windows.Forms.TabPage
    Friend WithEvents TabPageLedCtrl As System.Windows.Forms.TabPage
    Friend WithEvents TabPageMem As System.Windows.Forms.TabPage
    Friend WithEvents TabPageTest As System.Windows.Forms.TabPage
    ''' <summary>
    ''' ChipsetDisplay has to strucure to store the ASIC information 
    ''' Chipset : Is declared as a chipset but remains void
    ''' _RegDisplay : Is an object of type RegisterDisplay
    ''' </summary>
    ''' --------------------------------------------------------------------------------
    Protected _Chipset As Chipset
    ''' <summary>
    ''' One entry per register, in the same index order as the chipset's register table.
    ''' </summary>
    Protected _RegDisplay() As RegisterDisplay

    ''' <summary>
    ''' Constructor : Chipset display takes a chipset as input parameter to initialize
    ''' the display class
    ''' </summary>
    ''' <param name="MyChipset"></param>
    ''' --------------------------------------------------------------------------------
    Friend Sub New(ByVal MyChipset As Chipset)
        Dim RecordNum, i, j As Integer
        Dim E As ElementDisplay
        _Chipset = MyChipset
        'withing the chipset create the register set

        'use the _Chipset.RegisterTbl(RecordNum).RegNumber and _Chipset.RegisterTbl(RecordNum).Name

        ReDim _RegDisplay(_Chipset.NumberOfRegister - 1)

        ' Every register slot must be filled before this runs; an empty slot throws here.
        For i = 0 To _RegDisplay.Length - 1
            _RegDisplay(i) = New RegisterDisplay(_Chipset, _Chipset.RegisterTbl(i).RegNumber, _Chipset.RegisterTbl(i).Name)
        Next i

        For j = 0 To _Chipset.ElementsTbl.Count - 1
            E = New ElementDisplay(Me, _Chipset, _Chipset.ElementsTbl(j).Name, MyChipset.ElementsTbl(j).Label)
            ' Each element goes to the display of its RecordNumber, which must be below
            ' NumberOfRegister.
            _RegDisplay(_Chipset.ElementsTbl(j).RecordNumber).AddElementDisplay(E)
        Next j

        TabControl = New System.Windows.Forms.TabControl
        ' Layout stays suspended until ResumeLayout is called on this control.
        TabControl.SuspendLayout()

    End Sub
    ''' <summary>
    ''' Leaves _Chipset and _RegDisplay as Nothing, so UpdateRegValue throws and RecordsDisplay
    ''' returns Nothing.
    ''' </summary>
    Friend Sub New()

    End Sub

    ''' <summary>
    ''' Virtual function - to be override in the hmi part for the chipset
    ''' </summary>
    ''' --------------------------------------------------------------------------------
    Friend Overridable Sub Dispose()

    End Sub
    ''' <summary>
    ''' Public accessors for the _redisplay variable
    ''' </summary>
    ''' --------------------------------------------------------------------------------
    Friend ReadOnly Property RecordsDisplay() As Object
        Get
            ' Typed as Object, so callers must cast back to a RegisterDisplay array.
            Return _RegDisplay
        End Get
    End Property

    ''' <summary>
    ''' Method used togive the order to the register display to update
    ''' The register display will update the element display accordingly
    ''' </summary>
    ''' <param name="index"></param>
    ''' --------------------------------------------------------------------------------
    Friend Sub UpdateRegValue(ByVal index As Integer)
        ' Shows the cached register value only; call ReadRegister first to show what the phone
        ' holds.
        _RegDisplay(index).UpdateValue(_Chipset.RegisterTbl(index).Value)
    End Sub
End Class
