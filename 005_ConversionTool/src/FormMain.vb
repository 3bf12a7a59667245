Partial Public Class FormMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every field here is WithEvents so that a Handles clause can name it. Renaming a field means
    ''' renaming it in each Handles clause as well. Assigning a new control to one of these fields
    ''' moves the Handles-bound handlers off the old control and onto the new one.
    ''' </summary>
    Public WithEvents txtDec5_2 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' These fields differ from the later 4_11, 11_4 and 6_9 sets only in their suffix. A Handles
    ''' clause or any code naming one of them must spell that suffix exactly. A wrong suffix still
    ''' compiles if the other field exists, and then it binds to the other set's control without any
    ''' error.
    ''' </summary>
    Public WithEvents txtResult5_2 As System.Windows.Forms.TextBox
    Public WithEvents cmdGo5_2 As System.Windows.Forms.Button
    Public WithEvents lblDec5_2 As System.Windows.Forms.Label
    Public WithEvents lblResult5_2 As System.Windows.Forms.Label
    ''' <summary>
    ''' The frm prefix marks a GroupBox, not a separate Form.
    ''' </summary>
    Public WithEvents frm5_2ToDec As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' The 5_2 names come in two spellings, with the suffix at the end (txtDec5_2) or inside the
    ''' name (txt5_2Dec). These are separate fields for separate controls, so check which spelling a
    ''' handler's Handles clause uses before editing it.
    ''' </summary>
    Public WithEvents cmdGo5_2Dec As System.Windows.Forms.Button
    Public WithEvents txtResult5_2Dec As System.Windows.Forms.TextBox
    Public WithEvents txt5_2Dec As System.Windows.Forms.TextBox
    Public WithEvents lblResult5_2Dec As System.Windows.Forms.Label
    Public WithEvents lbl5_2Dec As System.Windows.Forms.Label
    ''' <summary>
    ''' Setting a WithEvents field to Nothing detaches every Handles-bound handler from the control
    ''' it held. It does not remove that control from the form, so the control stays visible but its
    ''' events no longer reach this class.
    ''' </summary>
    Public WithEvents cmdClear5_2 As System.Windows.Forms.Button
    Public WithEvents cmdClear11_4 As System.Windows.Forms.Button
    Public WithEvents cmdClear4_11 As System.Windows.Forms.Button
    Public WithEvents frm4_11ToDec As System.Windows.Forms.GroupBox
    Public WithEvents txt4_11Dec As System.Windows.Forms.TextBox
    Public WithEvents txtResult4_11Dec As System.Windows.Forms.TextBox
    Public WithEvents cmdGo4_11Dec As System.Windows.Forms.Button
    Public WithEvents lbl4_11Dec As System.Windows.Forms.Label
    Public WithEvents lblResult4_11Dec As System.Windows.Forms.Label
    Public WithEvents frm11_4ToDec As System.Windows.Forms.GroupBox
    Public WithEvents cmdGo11_4Dec As System.Windows.Forms.Button
    Public WithEvents txtResult11_4Dec As System.Windows.Forms.TextBox
    Public WithEvents txt11_4Dec As System.Windows.Forms.TextBox
    Public WithEvents lblResult11_4Dec As System.Windows.Forms.Label
    Public WithEvents lbl11_4Dec As System.Windows.Forms.Label
    Public WithEvents frmDecTo4_11 As System.Windows.Forms.GroupBox
    Public WithEvents cmdGo4_11 As System.Windows.Forms.Button
    Public WithEvents txtResult4_11 As System.Windows.Forms.TextBox
    Public WithEvents txtDec4_11 As System.Windows.Forms.TextBox
    Public WithEvents lblResult4_11 As System.Windows.Forms.Label
    Public WithEvents lblDec4_11 As System.Windows.Forms.Label
    Public WithEvents frmDecTo11_4 As System.Windows.Forms.GroupBox
    Public WithEvents txtDec11_4 As System.Windows.Forms.TextBox
    Public WithEvents txtResult11_4 As System.Windows.Forms.TextBox
    Public WithEvents cmdGo11_4 As System.Windows.Forms.Button
    Public WithEvents lblDec11_4 As System.Windows.Forms.Label
    Public WithEvents lblResult11_4 As System.Windows.Forms.Label
    Public WithEvents frmSelectRange As System.Windows.Forms.GroupBox
    Public WithEvents cmdClear As System.Windows.Forms.Button
    ''' <summary>
    ''' Each field is Nothing until something assigns it. Any handler or code that reads one earlier
    ''' throws a NullReferenceException, so code touching these controls must not run ahead of
    ''' InitializeComponent in the constructor.
    ''' </summary>
    Public WithEvents frmChan2Freq As System.Windows.Forms.GroupBox
    Public WithEvents txtChan2FreqRx As System.Windows.Forms.TextBox
    Public WithEvents txtChan2FreqChan As System.Windows.Forms.TextBox
    Public WithEvents cmdChan2Freq As System.Windows.Forms.Button
    Public WithEvents txtChan2FreqTx As System.Windows.Forms.TextBox
    Public WithEvents lblChan2Freq As System.Windows.Forms.Label
    Public WithEvents lblChan2FreqRx As System.Windows.Forms.Label
    Public WithEvents lblChan2FreqTx As System.Windows.Forms.Label
    Public WithEvents frmFreq2Chan As System.Windows.Forms.GroupBox
    Public WithEvents txtFreq2ChanFreq As System.Windows.Forms.TextBox
    Public WithEvents txtFreq2ChanResult As System.Windows.Forms.TextBox
    Public WithEvents cmdFreq2Chan As System.Windows.Forms.Button
    ''' <summary>
    ''' optRx and optTx are RadioButtons. If they share a parent and keep AutoCheck on, checking one
    ''' clears the other, so code reading their Checked values sees at most one of them set.
    ''' </summary>
    Public WithEvents optRx As System.Windows.Forms.RadioButton
    Public WithEvents optTx As System.Windows.Forms.RadioButton
    Public WithEvents lblFreq2Chan As System.Windows.Forms.Label
    Public WithEvents lblFreq2ChanResult As System.Windows.Forms.Label
    Public WithEvents cmdClearMediaFLO As System.Windows.Forms.Button
    Public WithEvents frmMFChan2Freq As System.Windows.Forms.GroupBox
    Public WithEvents cmdMFChan2Freq As System.Windows.Forms.Button
    Public WithEvents txtMFChan2FreqChan As System.Windows.Forms.TextBox
    Public WithEvents txtMFChan2FreqFreq As System.Windows.Forms.TextBox
    Public WithEvents lblMFChan2FreqResult As System.Windows.Forms.Label
    Public WithEvents lblMFChan2Freq As System.Windows.Forms.Label
    Public WithEvents frmFreq2MFChan As System.Windows.Forms.GroupBox
    Public WithEvents cmdFreq2MFChan As System.Windows.Forms.Button
    Public WithEvents txtFreq2MFChanChan As System.Windows.Forms.TextBox
    Public WithEvents txtFreq2MFChanFreq As System.Windows.Forms.TextBox
    Public WithEvents lblFreq2MFChanResult As System.Windows.Forms.Label
    Public WithEvents lblFreq2MFChan As System.Windows.Forms.Label
    ''' <summary>
    ''' These radio buttons are Friend rather than Public, so code outside this assembly cannot
    ''' reach them. The controls above it can be reached from there.
    ''' </summary>
    Friend WithEvents rbMFChan2FreqHex As System.Windows.Forms.RadioButton
    Friend WithEvents rbMFChan2FreqDec As System.Windows.Forms.RadioButton
    Friend WithEvents rbFreq2MFChanHex As System.Windows.Forms.RadioButton

    ''' <summary>
    ''' This field has the same name as its type. Inside this class the bare name TabControl
    ''' resolves to the field, so the type must be written fully qualified, as these declarations
    ''' do.
    ''' </summary>
    Public WithEvents TabControl As System.Windows.Forms.TabControl
    Public WithEvents TabPageStrings As System.Windows.Forms.TabPage
    Public WithEvents TabPageChanFreq As System.Windows.Forms.TabPage
    Public WithEvents TabPageGeneral As System.Windows.Forms.TabPage
    Public WithEvents lblFunction As System.Windows.Forms.Label
    ''' <summary>
    ''' The constructor changes this button's Padding after InitializeComponent. On Mono, any
    ''' Padding set earlier for cmdExecute is therefore replaced, and a layout change to it must
    ''' take that override into account.
    ''' </summary>
    Public WithEvents cmdExecute As System.Windows.Forms.Button
    Public WithEvents cmboFunction As System.Windows.Forms.ComboBox
    Public WithEvents txtDisplay As System.Windows.Forms.TextBox
    Public WithEvents frmString1 As System.Windows.Forms.GroupBox
    Public WithEvents txtString1 As System.Windows.Forms.TextBox
    Public WithEvents frmString2 As System.Windows.Forms.GroupBox
    Public WithEvents txtString2 As System.Windows.Forms.TextBox
    Public WithEvents frmString1Length As System.Windows.Forms.GroupBox
    Public WithEvents txtString1Length As System.Windows.Forms.TextBox
    Public WithEvents frmString2Length As System.Windows.Forms.GroupBox
    Public WithEvents txtString2Length As System.Windows.Forms.TextBox
    Public WithEvents cmboBandSelect As System.Windows.Forms.ComboBox
    Public WithEvents frmDecTo6_9 As System.Windows.Forms.GroupBox
    Public WithEvents cmdGo6_9 As System.Windows.Forms.Button
    Public WithEvents txtResult6_9 As System.Windows.Forms.TextBox
    Public WithEvents txtDec6_9 As System.Windows.Forms.TextBox
    Public WithEvents lblResult6_9 As System.Windows.Forms.Label
    Public WithEvents lblDec6_9 As System.Windows.Forms.Label
    ''' <summary>
    ''' This name has a lowercase "to", unlike frm11_4ToDec. VB identifiers ignore case, so a
    ''' reference spelled frm6_9ToDec still resolves to this field, and no second field with that
    ''' spelling can be declared.
    ''' </summary>
    Public WithEvents frm6_9toDec As System.Windows.Forms.GroupBox
    Public WithEvents txt6_9Dec As System.Windows.Forms.TextBox
    Public WithEvents txtResult6_9Dec As System.Windows.Forms.TextBox
    Public WithEvents cmdGo6_9Dec As System.Windows.Forms.Button
    Public WithEvents lbl6_9Dec As System.Windows.Forms.Label
    Public WithEvents lblResult6_9Dec As System.Windows.Forms.Label
    Public WithEvents cmdClear6_9 As System.Windows.Forms.Button
    Public WithEvents frmDecTo5_2 As System.Windows.Forms.GroupBox
    Public WithEvents frmBaseConv As System.Windows.Forms.GroupBox
    Public WithEvents txtBaseConv As System.Windows.Forms.TextBox
    ''' <summary>
    ''' As with optRx and optTx, these three radio buttons clear one another when they share a
    ''' parent and keep AutoCheck on. Code reading them sees at most one checked.
    ''' </summary>
    Public WithEvents optBaseDec As System.Windows.Forms.RadioButton
    Public WithEvents optBaseHex As System.Windows.Forms.RadioButton
    Public WithEvents optBaseBin As System.Windows.Forms.RadioButton

    ''' <summary>
    ''' The steps run in a fixed order: base Form setup, then InitializeComponent, then the Mono
    ''' adjustment. The padding line dereferences cmdExecute, so it must follow whatever assigns
    ''' that field, or it throws. Type.GetType returns Nothing when no loaded assembly defines
    ''' Mono.Runtime. On other runtimes, therefore, the padding step is skipped.
    ''' </summary>
    Public Sub New()
        ' VB inserts this call itself when a constructor omits it. Writing it out keeps the base
        ' Form constructor visibly first, before any control code runs.
        MyBase.New()
        InitializeComponent()
        'Mono draws a button's caption only where its text area is a line high: the 21 px button gets the room of its padding
        If Type.GetType("Mono.Runtime") IsNot Nothing Then cmdExecute.Padding = New Padding(0, -2, 0, -2)
    End Sub

End Class
