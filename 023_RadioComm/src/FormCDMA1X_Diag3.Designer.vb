Partial Class FormCDMA1X_Diag3
    Inherits System.Windows.Forms.Form

    Public WithEvents txtData15 As System.Windows.Forms.TextBox
    Public WithEvents txtData14 As System.Windows.Forms.TextBox
    Public WithEvents txtData13 As System.Windows.Forms.TextBox
    Public WithEvents txtData12 As System.Windows.Forms.TextBox
    Public WithEvents txtAscii20 As System.Windows.Forms.TextBox
    Public WithEvents txtAscii19 As System.Windows.Forms.TextBox
    Public WithEvents txtAscii18 As System.Windows.Forms.TextBox
    Public WithEvents txtAscii17 As System.Windows.Forms.TextBox
    Public WithEvents txtAscii16 As System.Windows.Forms.TextBox
    Public WithEvents txtAscii15 As System.Windows.Forms.TextBox
    Public WithEvents txtAscii14 As System.Windows.Forms.TextBox
    Public WithEvents txtAscii13 As System.Windows.Forms.TextBox
    Public WithEvents txtAscii12 As System.Windows.Forms.TextBox
    Public WithEvents txtAscii11 As System.Windows.Forms.TextBox
    Public WithEvents txtAscii10 As System.Windows.Forms.TextBox
    Public WithEvents txtAscii9 As System.Windows.Forms.TextBox
    Public WithEvents txtAscii8 As System.Windows.Forms.TextBox
    Public WithEvents txtAscii7 As System.Windows.Forms.TextBox
    Public WithEvents txtAscii6 As System.Windows.Forms.TextBox
    Public WithEvents txtAscii5 As System.Windows.Forms.TextBox
    Public WithEvents txtAscii4 As System.Windows.Forms.TextBox
    Public WithEvents txtAscii3 As System.Windows.Forms.TextBox
    Public WithEvents txtAscii2 As System.Windows.Forms.TextBox
    Public WithEvents txtAscii1 As System.Windows.Forms.TextBox
    Public WithEvents CheckBoxDisableIndividualResults As System.Windows.Forms.CheckBox
    Public WithEvents cmdDataSave As System.Windows.Forms.Button
    Friend WithEvents LabelMemoryViewerSaveDuringPoll As System.Windows.Forms.Label
    Friend WithEvents CheckBoxSavePoll1 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxSavePoll2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxSavePoll3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxSavePoll4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxSavePoll7 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxSavePoll5 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxSavePoll6 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxSavePoll8 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxSavePoll9 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxSavePoll10 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxSavePoll11 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxSavePoll12 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxSavePoll13 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxSavePoll14 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxSavePoll15 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxSavePoll16 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxSavePoll17 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxSavePoll18 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxSavePoll19 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxSavePoll20 As System.Windows.Forms.CheckBox
    Friend WithEvents ButtonOpenFile As System.Windows.Forms.Button
    Public WithEvents CheckBoxByteSwap As System.Windows.Forms.CheckBox
    Public WithEvents cmdMemoryViewerSet As System.Windows.Forms.Button

End Class
