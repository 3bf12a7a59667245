Partial Class FormGSM_Tests
    Inherits System.Windows.Forms.Form

    Friend WithEvents UpDownGPRSTN5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents UpDownGPRSTN4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents UpDownGPRSTN3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents UpDownGPRSTN2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents UpDownGPRSTN1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents UpDownGPRSTN0 As System.Windows.Forms.NumericUpDown
    Public WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Public WithEvents optGPRSUplinkMultislot As System.Windows.Forms.RadioButton
    Public WithEvents optGPRSNoUplinkMultislot As System.Windows.Forms.RadioButton
    Friend WithEvents lblCodingSchemeList As System.Windows.Forms.Label
    Public WithEvents lblCSTN0 As System.Windows.Forms.Label
    Friend WithEvents updnCSTN0 As System.Windows.Forms.NumericUpDown
    Friend WithEvents updnCSTN1 As System.Windows.Forms.NumericUpDown
    Public WithEvents lblCSTN1 As System.Windows.Forms.Label
    Friend WithEvents updnCSTN2 As System.Windows.Forms.NumericUpDown
    Public WithEvents lblCSTN2 As System.Windows.Forms.Label
    Friend WithEvents updnCSTN3 As System.Windows.Forms.NumericUpDown
    Public WithEvents lblCSTN3 As System.Windows.Forms.Label
    Friend WithEvents updnCSTN4 As System.Windows.Forms.NumericUpDown
    Public WithEvents lblCSTN4 As System.Windows.Forms.Label
    Friend WithEvents updnCSTN5 As System.Windows.Forms.NumericUpDown
    Public WithEvents lblCSTN5 As System.Windows.Forms.Label
    Friend WithEvents updnCSTN6 As System.Windows.Forms.NumericUpDown
    Public WithEvents lblCSTN6 As System.Windows.Forms.Label
    Friend WithEvents updnCSTN7 As System.Windows.Forms.NumericUpDown
    Public WithEvents lblCSTN7 As System.Windows.Forms.Label
End Class
