' Holds the controls of a Windows Forms test dialog as fields, grouped by their name prefixes into
' continuous receive, measure, carrier, RSSI, calibration, WCDMA and GSM QA, and BLER sections.
' The constructor calls InitializeComponent. Dispose releases the optional component container
' before handing off to the base form. Fields marked Public can be reached from outside the
' assembly, while Friend ones stay inside it. Being WithEvents, any of them can be used in Handles
' clauses.
Partial Class FormCommon_P2K_2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The fields are declared without New, so each stays Nothing until something assigns it. Code
    ''' that reaches a control before then gets a null reference.
    ''' </summary>
    Public WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Public WithEvents TextBoxE_CONT_RXEARFCN As System.Windows.Forms.TextBox
    Public WithEvents ButtonE_CONT_RXStart As System.Windows.Forms.Button
    Public WithEvents ButtonE_CONT_RXStop As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxE_CONT_RXPath As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxE_CONT_RXBW As System.Windows.Forms.ComboBox
    Public WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBoxE_MEASUREParam As System.Windows.Forms.ComboBox
    Public WithEvents TextBoxE_MEASURE As System.Windows.Forms.TextBox
    Public WithEvents ButtonE_MEASUREExecute As System.Windows.Forms.Button
    Public WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBoxE_CARRIERBW As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxE_CARRIERPath As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents TextBoxE_CARRIEREARFCN As System.Windows.Forms.TextBox
    Public WithEvents ButtonE_CARRIERStart As System.Windows.Forms.Button
    Public WithEvents ButtonE_CARRIERStop As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents TextBoxE_CARRIERDuration As System.Windows.Forms.TextBox
    Friend WithEvents ComboBoxE_CARRIERModulation As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxE_CARRIERDataPattern As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    ''' <summary>
    ''' The carrier resource-block range is given by this stop box and the start box two fields
    ''' below. Any check that start does not exceed stop is not made here.
    ''' </summary>
    Public WithEvents TextBoxE_CARRIERRBStop As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents TextBoxE_CARRIERRBStart As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents TextBoxE_CARRIERTransPwr As System.Windows.Forms.TextBox
    Public WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents TextBoxE_RSSINumMeas As System.Windows.Forms.TextBox
    Friend WithEvents ComboBoxE_RSSIBW As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxE_RSSIPath As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents TextBoxE_RSSIEARFCN As System.Windows.Forms.TextBox
    Friend WithEvents RichTextBoxE_RSSI As System.Windows.Forms.RichTextBox
    Friend WithEvents ComboBoxE_CALBand As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxE_CALRAT As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxE_CALLocation As System.Windows.Forms.ComboBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents RichTextBoxE_CAL As System.Windows.Forms.RichTextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents RichTextBoxRX_CAL As System.Windows.Forms.RichTextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxRX_CALRAT As System.Windows.Forms.ComboBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxRX_CALBand As System.Windows.Forms.ComboBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents RichTextBoxWCDMA_QAOutput As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBoxWCDMA_QAInput As System.Windows.Forms.RichTextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents RichTextBoxGSM_QAOutput As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBoxGSM_QAInput As System.Windows.Forms.RichTextBox
    Friend WithEvents ComboBoxE_BLERPath As System.Windows.Forms.ComboBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents RichTextBoxE_BLER As System.Windows.Forms.RichTextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    ''' <summary>
    ''' The container for non-visual components, which may stay Nothing. Dispose tests for that case
    ''' before using it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' InitializeComponent is the only step, and it runs before any other code can use the new
    ''' instance.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        ' Disposing is True when called through the public Dispose method. Only then are other
        ' managed objects such as the container released. On the finalizer path they may already
        ' be collected.
        If Disposing Then
            ' This guard skips the call when no container was ever assigned, so a form without
            ' non-visual components disposes without error.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' The base form is disposed on both paths so that its window handle and child controls are
        ' released whatever Disposing is.
        MyBase.Dispose(Disposing)
    End Sub
End Class
