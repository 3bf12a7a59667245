' Declares part of a Windows form with up-down and track-bar controls for TxAGC and TRKLo, labels
' for DVGA and LNA RF levels, and a primary-receiver radio button.
Partial Friend Class FormCDMA1X_FTM1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    Private components As System.ComponentModel.IContainer

    Friend WithEvents UpDownSetTxAGC As System.Windows.Forms.NumericUpDown
    Friend WithEvents UpDownSetTRKLo As System.Windows.Forms.NumericUpDown
    Friend WithEvents TrackBarTxAGC As System.Windows.Forms.TrackBar
    Friend WithEvents TrackBarTRKLo As System.Windows.Forms.TrackBar
    Friend WithEvents lblDVGARFLevel As System.Windows.Forms.Label
    Friend WithEvents lblLNARFLevel As System.Windows.Forms.Label
    Friend WithEvents RadioButtonPrimaryReceiver As System.Windows.Forms.RadioButton
#End Region

    ''' <summary>
    ''' Public flag that starts False, as every Boolean field does.
    ''' </summary>
    Public TrackBarChange As Boolean

End Class
