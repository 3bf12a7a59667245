Option Strict On

Imports Microsoft.VisualBasic
Imports System
Imports System.ComponentModel
Imports System.Windows.Forms
Imports System.Drawing
Imports System.Drawing.Imaging
Imports System.Drawing.Bitmap
Imports System.Drawing.Graphics
Imports System.IO
Imports System.IO.Ports
Imports System.Runtime.InteropServices
Imports System.Diagnostics


Partial Friend Class FormGSM_4
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' Lays out a borderless form, hidden from the taskbar, with three panels: a LONG_STATUS panel,
    ''' a Default File Creator grid of twelve item rows, and an RDWR_REG panel for reading and
    ''' writing registry values. The LONG_STATUS byte, hex and data boxes are read-only, so only
    ''' code fills them. Each grid row lines up a check box, a name box, start and stop record boxes
    ''' and a disabled status box at one height, each row 24 pixels below the one before. Every
    ''' control is created first, layout is suspended while properties are set, and layout resumes
    ''' last.
    ''' </summary>
    Public WithEvents CheckBoxDefaultFileItem12 As System.Windows.Forms.CheckBox
    Public WithEvents CheckBoxDefaultFileItem11 As System.Windows.Forms.CheckBox
    Public WithEvents CheckBoxDefaultFileItem10 As System.Windows.Forms.CheckBox
    Public WithEvents CheckBoxDefaultFileItem9 As System.Windows.Forms.CheckBox
    Public WithEvents CheckBoxDefaultFileItem8 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Rows 7 to 12 start unchecked, with empty name and record boxes. Rows 1 to 6 start checked,
    ''' with names and record ranges filled in, such as records 1 to 8 for row 1 and 1 to 1 for row
    ''' 3.
    ''' </summary>
    Public WithEvents CheckBoxDefaultFileItem7 As System.Windows.Forms.CheckBox
    Public WithEvents TextBoxDefaultFileItem7End As System.Windows.Forms.TextBox
    Public WithEvents TextBoxDefaultFileItem7Start As System.Windows.Forms.TextBox
    Public WithEvents CheckBoxDefaultFileItem6 As System.Windows.Forms.CheckBox
    Public WithEvents CheckBoxDefaultFileItem5 As System.Windows.Forms.CheckBox
    Public WithEvents CheckBoxDefaultFileItem4 As System.Windows.Forms.CheckBox
    Public WithEvents CheckBoxDefaultFileItem3 As System.Windows.Forms.CheckBox
    Public WithEvents CheckBoxDefaultFileItem2 As System.Windows.Forms.CheckBox
    Public WithEvents CheckBoxDefaultFileItem1 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Unlike ComboLongStat, the index equals the two-digit code, 0 to 3. The starting text is not
    ''' an item, so SelectedIndex is -1 until one is chosen.
    ''' </summary>
    Public WithEvents ComboBoxRDWR_REGRegistryHandle As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Starts disabled, along with the data type list.
    ''' </summary>
    Public WithEvents TextBoxRDWR_REGData As System.Windows.Forms.TextBox
    Public WithEvents LabelRDWR_REGData As System.Windows.Forms.Label
    ''' <summary>
    ''' The key box starts as REG_NAME, and the path box starts with a path under SOFTWARE.
    ''' </summary>
    Public WithEvents TextBoxRDWR_REGKey As System.Windows.Forms.TextBox
    Public WithEvents LabelRDWR_REGKey As System.Windows.Forms.Label
    Public WithEvents TextBoxRDWR_REGPath As System.Windows.Forms.TextBox
    Public WithEvents LabelRDWR_REGPath As System.Windows.Forms.Label
    ''' <summary>
    ''' Starts disabled. Its index equals the code prefix, 0 to 9.
    ''' </summary>
    Public WithEvents ComboBoxRDWR_REGDataType As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Sub Action and Action are separate containers, so each pair of radio buttons excludes only
    ''' its own partner. The defaults are Read and Existing.
    ''' </summary>
    Public WithEvents GroupBoxRDWR_REGSubAction As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' In the Sub Action box, New sits above Existing. In the Action box, Read sits above Write.
    ''' </summary>
    Public WithEvents RadioButtonRDWR_REGSubActionExisting As System.Windows.Forms.RadioButton
    Public WithEvents RadioButtonRDWR_REGSubActionNew As System.Windows.Forms.RadioButton
    Public WithEvents ButtonRDWR_REG As System.Windows.Forms.Button
    Public WithEvents GroupBoxRDWR_REGAction As System.Windows.Forms.GroupBox
    Public WithEvents RadioButtonRDWR_REGActionWrite As System.Windows.Forms.RadioButton
    Public WithEvents RadioButtonRDWR_REGActionRead As System.Windows.Forms.RadioButton

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.frmLongStat = New System.Windows.Forms.GroupBox
        Me.txtLongStatBin7 = New System.Windows.Forms.TextBox
        Me.txtLongStatBin6 = New System.Windows.Forms.TextBox
        Me.txtLongStatBin5 = New System.Windows.Forms.TextBox
        Me.txtLongStatBin4 = New System.Windows.Forms.TextBox
        Me.txtLongStatBin3 = New System.Windows.Forms.TextBox
        Me.txtLongStatBin2 = New System.Windows.Forms.TextBox
        Me.txtLongStatBin1 = New System.Windows.Forms.TextBox
        Me.txtLongStatBin0 = New System.Windows.Forms.TextBox
        Me.txtLongStatHex0 = New System.Windows.Forms.TextBox
        Me.txtLongStatData = New System.Windows.Forms.TextBox
        Me.cmdLongStat = New System.Windows.Forms.Button
        Me.cmdClearLongStat = New System.Windows.Forms.Button
        Me.ComboLongStat = New System.Windows.Forms.ComboBox
        Me.lblLongStatusMode = New System.Windows.Forms.Label
        Me.lblLongStatusByte7 = New System.Windows.Forms.Label
        Me.lblLongStatusByte0 = New System.Windows.Forms.Label
        Me.lblLongStatusByte1 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.lblLongStatData = New System.Windows.Forms.Label
        Me.lblSABit = New System.Windows.Forms.Label
        Me.lblTraffChanBit = New System.Windows.Forms.Label
        Me.lblInitComplete = New System.Windows.Forms.Label
        Me.lblFrequencyHopping = New System.Windows.Forms.Label
        Me.lblLongstatchannel = New System.Windows.Forms.Label
        Me.lblSDBit = New System.Windows.Forms.Label
        Me.lblBCBit = New System.Windows.Forms.Label
        Me.lblIdleMode = New System.Windows.Forms.Label
        Me.lblScanMode = New System.Windows.Forms.Label
        Me.lblCampStatus = New System.Windows.Forms.Label
        Me.lblIR3 = New System.Windows.Forms.Label
        Me.lblIR2 = New System.Windows.Forms.Label
        Me.lblIR1 = New System.Windows.Forms.Label
        Me.lblIR0 = New System.Windows.Forms.Label
        Me.lblTestMode = New System.Windows.Forms.Label
        Me.lblCallStatus = New System.Windows.Forms.Label
        Me.lblBT0 = New System.Windows.Forms.Label
        Me.lblHeadset = New System.Windows.Forms.Label
        Me.lblTBFStatus = New System.Windows.Forms.Label
        Me.GroupBoxDefaultFileCreator = New System.Windows.Forms.GroupBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.TextBoxDefaultFileItem12Status = New System.Windows.Forms.TextBox
        Me.TextBoxDefaultFileItem11Status = New System.Windows.Forms.TextBox
        Me.TextBoxDefaultFileItem10Status = New System.Windows.Forms.TextBox
        Me.TextBoxDefaultFileItem9Status = New System.Windows.Forms.TextBox
        Me.TextBoxDefaultFileItem8Status = New System.Windows.Forms.TextBox
        Me.TextBoxDefaultFileItem7Status = New System.Windows.Forms.TextBox
        Me.TextBoxDefaultFileItem12 = New System.Windows.Forms.TextBox
        Me.TextBoxDefaultFileItem11 = New System.Windows.Forms.TextBox
        Me.TextBoxDefaultFileItem10 = New System.Windows.Forms.TextBox
        Me.TextBoxDefaultFileItem9 = New System.Windows.Forms.TextBox
        Me.TextBoxDefaultFileItem8 = New System.Windows.Forms.TextBox
        Me.TextBoxDefaultFileItem7 = New System.Windows.Forms.TextBox
        Me.TextBoxDefaultFileItem12End = New System.Windows.Forms.TextBox
        Me.TextBoxDefaultFileItem12Start = New System.Windows.Forms.TextBox
        Me.TextBoxDefaultFileItem11End = New System.Windows.Forms.TextBox
        Me.TextBoxDefaultFileItem11Start = New System.Windows.Forms.TextBox
        Me.TextBoxDefaultFileItem10End = New System.Windows.Forms.TextBox
        Me.TextBoxDefaultFileItem10Start = New System.Windows.Forms.TextBox
        Me.TextBoxDefaultFileItem9End = New System.Windows.Forms.TextBox
        Me.TextBoxDefaultFileItem9Start = New System.Windows.Forms.TextBox
        Me.TextBoxDefaultFileItem8End = New System.Windows.Forms.TextBox
        Me.TextBoxDefaultFileItem8Start = New System.Windows.Forms.TextBox
        Me.CheckBoxDefaultFileItem12 = New System.Windows.Forms.CheckBox
        Me.CheckBoxDefaultFileItem11 = New System.Windows.Forms.CheckBox
        Me.CheckBoxDefaultFileItem10 = New System.Windows.Forms.CheckBox
        Me.CheckBoxDefaultFileItem9 = New System.Windows.Forms.CheckBox
        Me.CheckBoxDefaultFileItem8 = New System.Windows.Forms.CheckBox
        Me.CheckBoxDefaultFileItem7 = New System.Windows.Forms.CheckBox
        Me.TextBoxDefaultFileItem7End = New System.Windows.Forms.TextBox
        Me.TextBoxDefaultFileItem7Start = New System.Windows.Forms.TextBox
        Me.TextBoxDefaultFileItem6Status = New System.Windows.Forms.TextBox
        Me.TextBoxDefaultFileItem5Status = New System.Windows.Forms.TextBox
        Me.TextBoxDefaultFileItem4Status = New System.Windows.Forms.TextBox
        Me.TextBoxDefaultFileItem3Status = New System.Windows.Forms.TextBox
        Me.TextBoxDefaultFileItem2Status = New System.Windows.Forms.TextBox
        Me.LabelDefaultFileItemStatus = New System.Windows.Forms.Label
        Me.TextBoxDefaultFileItem1Status = New System.Windows.Forms.TextBox
        Me.TextBoxDefaultFileItem6 = New System.Windows.Forms.TextBox
        Me.TextBoxDefaultFileItem5 = New System.Windows.Forms.TextBox
        Me.TextBoxDefaultFileItem4 = New System.Windows.Forms.TextBox
        Me.TextBoxDefaultFileItem3 = New System.Windows.Forms.TextBox
        Me.TextBoxDefaultFileItem2 = New System.Windows.Forms.TextBox
        Me.TextBoxDefaultFileItem1 = New System.Windows.Forms.TextBox
        Me.TextBoxDefaultFileItem6End = New System.Windows.Forms.TextBox
        Me.TextBoxDefaultFileItem6Start = New System.Windows.Forms.TextBox
        Me.TextBoxDefaultFileItem5End = New System.Windows.Forms.TextBox
        Me.TextBoxDefaultFileItem5Start = New System.Windows.Forms.TextBox
        Me.TextBoxDefaultFileItem4End = New System.Windows.Forms.TextBox
        Me.TextBoxDefaultFileItem4Start = New System.Windows.Forms.TextBox
        Me.TextBoxDefaultFileItem3End = New System.Windows.Forms.TextBox
        Me.TextBoxDefaultFileItem3Start = New System.Windows.Forms.TextBox
        Me.TextBoxDefaultFileItem2End = New System.Windows.Forms.TextBox
        Me.TextBoxDefaultFileItem2Start = New System.Windows.Forms.TextBox
        Me.CheckBoxDefaultFileItem6 = New System.Windows.Forms.CheckBox
        Me.CheckBoxDefaultFileItem5 = New System.Windows.Forms.CheckBox
        Me.CheckBoxDefaultFileItem4 = New System.Windows.Forms.CheckBox
        Me.CheckBoxDefaultFileItem3 = New System.Windows.Forms.CheckBox
        Me.LabelDefaultFileStopRecord = New System.Windows.Forms.Label
        Me.LabelDefaultFileStartRecord = New System.Windows.Forms.Label
        Me.CheckBoxDefaultFileItem2 = New System.Windows.Forms.CheckBox
        Me.CheckBoxDefaultFileItem1 = New System.Windows.Forms.CheckBox
        Me.ButtonDefaultFileReadandSave = New System.Windows.Forms.Button
        Me.TextBoxDefaultFileItem1End = New System.Windows.Forms.TextBox
        Me.TextBoxDefaultFileItem1Start = New System.Windows.Forms.TextBox
        Me.GroupBoxRDWR_REG = New System.Windows.Forms.GroupBox
        Me.ComboBoxRDWR_REGRegistryHandle = New System.Windows.Forms.ComboBox
        Me.TextBoxRDWR_REGData = New System.Windows.Forms.TextBox
        Me.LabelRDWR_REGData = New System.Windows.Forms.Label
        Me.TextBoxRDWR_REGKey = New System.Windows.Forms.TextBox
        Me.LabelRDWR_REGKey = New System.Windows.Forms.Label
        Me.TextBoxRDWR_REGPath = New System.Windows.Forms.TextBox
        Me.LabelRDWR_REGPath = New System.Windows.Forms.Label
        Me.ComboBoxRDWR_REGDataType = New System.Windows.Forms.ComboBox
        Me.GroupBoxRDWR_REGSubAction = New System.Windows.Forms.GroupBox
        Me.RadioButtonRDWR_REGSubActionExisting = New System.Windows.Forms.RadioButton
        Me.RadioButtonRDWR_REGSubActionNew = New System.Windows.Forms.RadioButton
        Me.ButtonRDWR_REG = New System.Windows.Forms.Button
        Me.GroupBoxRDWR_REGAction = New System.Windows.Forms.GroupBox
        Me.RadioButtonRDWR_REGActionWrite = New System.Windows.Forms.RadioButton
        Me.RadioButtonRDWR_REGActionRead = New System.Windows.Forms.RadioButton
        Me.frmLongStat.SuspendLayout()
        Me.GroupBoxDefaultFileCreator.SuspendLayout()
        Me.GroupBoxRDWR_REG.SuspendLayout()
        Me.GroupBoxRDWR_REGSubAction.SuspendLayout()
        Me.GroupBoxRDWR_REGAction.SuspendLayout()
        Me.SuspendLayout()
        '
        'frmLongStat
        '
        Me.frmLongStat.BackColor = System.Drawing.SystemColors.Control
        Me.frmLongStat.Controls.Add(Me.txtLongStatBin7)
        Me.frmLongStat.Controls.Add(Me.txtLongStatBin6)
        Me.frmLongStat.Controls.Add(Me.txtLongStatBin5)
        Me.frmLongStat.Controls.Add(Me.txtLongStatBin4)
        Me.frmLongStat.Controls.Add(Me.txtLongStatBin3)
        Me.frmLongStat.Controls.Add(Me.txtLongStatBin2)
        Me.frmLongStat.Controls.Add(Me.txtLongStatBin1)
        Me.frmLongStat.Controls.Add(Me.txtLongStatBin0)
        Me.frmLongStat.Controls.Add(Me.txtLongStatHex0)
        Me.frmLongStat.Controls.Add(Me.txtLongStatData)
        Me.frmLongStat.Controls.Add(Me.cmdLongStat)
        Me.frmLongStat.Controls.Add(Me.cmdClearLongStat)
        Me.frmLongStat.Controls.Add(Me.ComboLongStat)
        Me.frmLongStat.Controls.Add(Me.lblLongStatusMode)
        Me.frmLongStat.Controls.Add(Me.lblLongStatusByte7)
        Me.frmLongStat.Controls.Add(Me.lblLongStatusByte0)
        Me.frmLongStat.Controls.Add(Me.lblLongStatusByte1)
        Me.frmLongStat.Controls.Add(Me.Label6)
        Me.frmLongStat.Controls.Add(Me.Label2)
        Me.frmLongStat.Controls.Add(Me.Label3)
        Me.frmLongStat.Controls.Add(Me.Label4)
        Me.frmLongStat.Controls.Add(Me.Label5)
        Me.frmLongStat.Controls.Add(Me.lblLongStatData)
        Me.frmLongStat.Controls.Add(Me.lblSABit)
        Me.frmLongStat.Controls.Add(Me.lblTraffChanBit)
        Me.frmLongStat.Controls.Add(Me.lblInitComplete)
        Me.frmLongStat.Controls.Add(Me.lblFrequencyHopping)
        Me.frmLongStat.Controls.Add(Me.lblLongstatchannel)
        Me.frmLongStat.Controls.Add(Me.lblSDBit)
        Me.frmLongStat.Controls.Add(Me.lblBCBit)
        Me.frmLongStat.Controls.Add(Me.lblIdleMode)
        Me.frmLongStat.Controls.Add(Me.lblScanMode)
        Me.frmLongStat.Controls.Add(Me.lblCampStatus)
        Me.frmLongStat.Controls.Add(Me.lblIR3)
        Me.frmLongStat.Controls.Add(Me.lblIR2)
        Me.frmLongStat.Controls.Add(Me.lblIR1)
        Me.frmLongStat.Controls.Add(Me.lblIR0)
        Me.frmLongStat.Controls.Add(Me.lblTestMode)
        Me.frmLongStat.Controls.Add(Me.lblCallStatus)
        Me.frmLongStat.Controls.Add(Me.lblBT0)
        Me.frmLongStat.Controls.Add(Me.lblHeadset)
        Me.frmLongStat.Controls.Add(Me.lblTBFStatus)
        Me.frmLongStat.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmLongStat.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmLongStat.Location = New System.Drawing.Point(0, 0)
        Me.frmLongStat.Name = "frmLongStat"
        Me.frmLongStat.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmLongStat.Size = New System.Drawing.Size(353, 483)
        Me.frmLongStat.TabIndex = 65
        Me.frmLongStat.TabStop = False
        Me.frmLongStat.Text = "LONG_STATUS"
        '
        'txtLongStatBin7
        '
        Me.txtLongStatBin7.AcceptsReturn = True
        Me.txtLongStatBin7.BackColor = System.Drawing.SystemColors.Window
        Me.txtLongStatBin7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtLongStatBin7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLongStatBin7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtLongStatBin7.Location = New System.Drawing.Point(96, 312)
        Me.txtLongStatBin7.MaxLength = 0
        Me.txtLongStatBin7.Name = "txtLongStatBin7"
        Me.txtLongStatBin7.ReadOnly = True
        Me.txtLongStatBin7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtLongStatBin7.Size = New System.Drawing.Size(89, 19)
        Me.txtLongStatBin7.TabIndex = 79
        '
        'txtLongStatBin6
        '
        Me.txtLongStatBin6.AcceptsReturn = True
        Me.txtLongStatBin6.BackColor = System.Drawing.SystemColors.Window
        Me.txtLongStatBin6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtLongStatBin6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLongStatBin6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtLongStatBin6.Location = New System.Drawing.Point(96, 288)
        Me.txtLongStatBin6.MaxLength = 0
        Me.txtLongStatBin6.Name = "txtLongStatBin6"
        Me.txtLongStatBin6.ReadOnly = True
        Me.txtLongStatBin6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtLongStatBin6.Size = New System.Drawing.Size(89, 19)
        Me.txtLongStatBin6.TabIndex = 78
        '
        'txtLongStatBin5
        '
        Me.txtLongStatBin5.AcceptsReturn = True
        Me.txtLongStatBin5.BackColor = System.Drawing.SystemColors.Window
        Me.txtLongStatBin5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtLongStatBin5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLongStatBin5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtLongStatBin5.Location = New System.Drawing.Point(96, 264)
        Me.txtLongStatBin5.MaxLength = 0
        Me.txtLongStatBin5.Name = "txtLongStatBin5"
        Me.txtLongStatBin5.ReadOnly = True
        Me.txtLongStatBin5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtLongStatBin5.Size = New System.Drawing.Size(89, 19)
        Me.txtLongStatBin5.TabIndex = 77
        '
        'txtLongStatBin4
        '
        Me.txtLongStatBin4.AcceptsReturn = True
        Me.txtLongStatBin4.BackColor = System.Drawing.SystemColors.Window
        Me.txtLongStatBin4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtLongStatBin4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLongStatBin4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtLongStatBin4.Location = New System.Drawing.Point(96, 240)
        Me.txtLongStatBin4.MaxLength = 0
        Me.txtLongStatBin4.Name = "txtLongStatBin4"
        Me.txtLongStatBin4.ReadOnly = True
        Me.txtLongStatBin4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtLongStatBin4.Size = New System.Drawing.Size(89, 19)
        Me.txtLongStatBin4.TabIndex = 76
        '
        'txtLongStatBin3
        '
        Me.txtLongStatBin3.AcceptsReturn = True
        Me.txtLongStatBin3.BackColor = System.Drawing.SystemColors.Window
        Me.txtLongStatBin3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtLongStatBin3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLongStatBin3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtLongStatBin3.Location = New System.Drawing.Point(96, 216)
        Me.txtLongStatBin3.MaxLength = 0
        Me.txtLongStatBin3.Name = "txtLongStatBin3"
        Me.txtLongStatBin3.ReadOnly = True
        Me.txtLongStatBin3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtLongStatBin3.Size = New System.Drawing.Size(89, 19)
        Me.txtLongStatBin3.TabIndex = 75
        '
        'txtLongStatBin2
        '
        Me.txtLongStatBin2.AcceptsReturn = True
        Me.txtLongStatBin2.BackColor = System.Drawing.SystemColors.Window
        Me.txtLongStatBin2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtLongStatBin2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLongStatBin2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtLongStatBin2.Location = New System.Drawing.Point(96, 192)
        Me.txtLongStatBin2.MaxLength = 0
        Me.txtLongStatBin2.Name = "txtLongStatBin2"
        Me.txtLongStatBin2.ReadOnly = True
        Me.txtLongStatBin2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtLongStatBin2.Size = New System.Drawing.Size(89, 19)
        Me.txtLongStatBin2.TabIndex = 74
        '
        'txtLongStatBin1
        '
        Me.txtLongStatBin1.AcceptsReturn = True
        Me.txtLongStatBin1.BackColor = System.Drawing.SystemColors.Window
        Me.txtLongStatBin1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtLongStatBin1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLongStatBin1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtLongStatBin1.Location = New System.Drawing.Point(96, 168)
        Me.txtLongStatBin1.MaxLength = 0
        Me.txtLongStatBin1.Name = "txtLongStatBin1"
        Me.txtLongStatBin1.ReadOnly = True
        Me.txtLongStatBin1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtLongStatBin1.Size = New System.Drawing.Size(89, 19)
        Me.txtLongStatBin1.TabIndex = 73
        '
        'txtLongStatBin0
        '
        Me.txtLongStatBin0.AcceptsReturn = True
        Me.txtLongStatBin0.BackColor = System.Drawing.SystemColors.Window
        Me.txtLongStatBin0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtLongStatBin0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLongStatBin0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtLongStatBin0.Location = New System.Drawing.Point(96, 144)
        Me.txtLongStatBin0.MaxLength = 0
        Me.txtLongStatBin0.Name = "txtLongStatBin0"
        Me.txtLongStatBin0.ReadOnly = True
        Me.txtLongStatBin0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtLongStatBin0.Size = New System.Drawing.Size(89, 19)
        Me.txtLongStatBin0.TabIndex = 72
        '
        'txtLongStatHex0
        '
        Me.txtLongStatHex0.AcceptsReturn = True
        Me.txtLongStatHex0.BackColor = System.Drawing.SystemColors.Window
        Me.txtLongStatHex0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtLongStatHex0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLongStatHex0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtLongStatHex0.Location = New System.Drawing.Point(96, 120)
        Me.txtLongStatHex0.MaxLength = 0
        Me.txtLongStatHex0.Name = "txtLongStatHex0"
        Me.txtLongStatHex0.ReadOnly = True
        Me.txtLongStatHex0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtLongStatHex0.Size = New System.Drawing.Size(33, 19)
        Me.txtLongStatHex0.TabIndex = 71
        '
        'txtLongStatData
        '
        Me.txtLongStatData.AcceptsReturn = True
        Me.txtLongStatData.BackColor = System.Drawing.SystemColors.Window
        Me.txtLongStatData.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtLongStatData.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLongStatData.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtLongStatData.Location = New System.Drawing.Point(112, 88)
        Me.txtLongStatData.MaxLength = 0
        Me.txtLongStatData.Name = "txtLongStatData"
        Me.txtLongStatData.ReadOnly = True
        Me.txtLongStatData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtLongStatData.Size = New System.Drawing.Size(153, 19)
        Me.txtLongStatData.TabIndex = 70
        '
        'cmdLongStat
        '
        Me.cmdLongStat.BackColor = System.Drawing.SystemColors.Control
        Me.cmdLongStat.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdLongStat.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdLongStat.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdLongStat.Location = New System.Drawing.Point(256, 48)
        Me.cmdLongStat.Name = "cmdLongStat"
        Me.cmdLongStat.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdLongStat.Size = New System.Drawing.Size(57, 21)
        Me.cmdLongStat.TabIndex = 69
        Me.cmdLongStat.Text = "Execute"
        Me.cmdLongStat.UseVisualStyleBackColor = False
        '
        'cmdClearLongStat
        '
        Me.cmdClearLongStat.BackColor = System.Drawing.SystemColors.Control
        Me.cmdClearLongStat.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdClearLongStat.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdClearLongStat.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdClearLongStat.Location = New System.Drawing.Point(88, 352)
        Me.cmdClearLongStat.Name = "cmdClearLongStat"
        Me.cmdClearLongStat.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdClearLongStat.Size = New System.Drawing.Size(57, 25)
        Me.cmdClearLongStat.TabIndex = 68
        Me.cmdClearLongStat.Text = "Clear"
        Me.cmdClearLongStat.UseVisualStyleBackColor = False
        '
        'ComboLongStat
        '
        Me.ComboLongStat.BackColor = System.Drawing.SystemColors.Window
        Me.ComboLongStat.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboLongStat.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboLongStat.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboLongStat.Items.AddRange(New Object() {"(Manual Entry)", "00 - Table Status", "01 - Channel Status", "02 - Long Status", "03 - Packet Data Status"})
        Me.ComboLongStat.Location = New System.Drawing.Point(8, 56)
        Me.ComboLongStat.Name = "ComboLongStat"
        Me.ComboLongStat.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboLongStat.Size = New System.Drawing.Size(185, 21)
        Me.ComboLongStat.TabIndex = 67
        Me.ComboLongStat.Text = "LONG_STAT Option"
        '
        'lblLongStatusMode
        '
        Me.lblLongStatusMode.BackColor = System.Drawing.SystemColors.Control
        Me.lblLongStatusMode.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblLongStatusMode.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLongStatusMode.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblLongStatusMode.Location = New System.Drawing.Point(7, 123)
        Me.lblLongStatusMode.Name = "lblLongStatusMode"
        Me.lblLongStatusMode.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblLongStatusMode.Size = New System.Drawing.Size(83, 13)
        Me.lblLongStatusMode.TabIndex = 108
        Me.lblLongStatusMode.Text = " Signalling Mode:"
        Me.lblLongStatusMode.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblLongStatusByte7
        '
        Me.lblLongStatusByte7.BackColor = System.Drawing.SystemColors.Control
        Me.lblLongStatusByte7.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblLongStatusByte7.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLongStatusByte7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblLongStatusByte7.Location = New System.Drawing.Point(17, 315)
        Me.lblLongStatusByte7.Name = "lblLongStatusByte7"
        Me.lblLongStatusByte7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblLongStatusByte7.Size = New System.Drawing.Size(73, 13)
        Me.lblLongStatusByte7.TabIndex = 107
        Me.lblLongStatusByte7.Text = "Byte 7:"
        Me.lblLongStatusByte7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblLongStatusByte0
        '
        Me.lblLongStatusByte0.BackColor = System.Drawing.SystemColors.Control
        Me.lblLongStatusByte0.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblLongStatusByte0.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLongStatusByte0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblLongStatusByte0.Location = New System.Drawing.Point(17, 147)
        Me.lblLongStatusByte0.Name = "lblLongStatusByte0"
        Me.lblLongStatusByte0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblLongStatusByte0.Size = New System.Drawing.Size(73, 13)
        Me.lblLongStatusByte0.TabIndex = 106
        Me.lblLongStatusByte0.Text = "Byte 0:"
        Me.lblLongStatusByte0.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblLongStatusByte1
        '
        Me.lblLongStatusByte1.BackColor = System.Drawing.SystemColors.Control
        Me.lblLongStatusByte1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblLongStatusByte1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLongStatusByte1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblLongStatusByte1.Location = New System.Drawing.Point(17, 171)
        Me.lblLongStatusByte1.Name = "lblLongStatusByte1"
        Me.lblLongStatusByte1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblLongStatusByte1.Size = New System.Drawing.Size(73, 13)
        Me.lblLongStatusByte1.TabIndex = 105
        Me.lblLongStatusByte1.Text = "Byte 1:"
        Me.lblLongStatusByte1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.SystemColors.Control
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(17, 195)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(73, 13)
        Me.Label6.TabIndex = 104
        Me.Label6.Text = "Byte 2:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(17, 219)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(73, 13)
        Me.Label2.TabIndex = 103
        Me.Label2.Text = "Byte 3:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(17, 243)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(73, 13)
        Me.Label3.TabIndex = 102
        Me.Label3.Text = "Byte 4:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(17, 267)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(73, 13)
        Me.Label4.TabIndex = 101
        Me.Label4.Text = "Byte 5:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.Control
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(17, 291)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(73, 13)
        Me.Label5.TabIndex = 100
        Me.Label5.Text = "Byte 6:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblLongStatData
        '
        Me.lblLongStatData.BackColor = System.Drawing.SystemColors.Control
        Me.lblLongStatData.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblLongStatData.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLongStatData.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblLongStatData.Location = New System.Drawing.Point(8, 91)
        Me.lblLongStatData.Name = "lblLongStatData"
        Me.lblLongStatData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblLongStatData.Size = New System.Drawing.Size(93, 17)
        Me.lblLongStatData.TabIndex = 99
        Me.lblLongStatData.Text = "LONG_STAT Data:"
        Me.lblLongStatData.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblSABit
        '
        Me.lblSABit.BackColor = System.Drawing.SystemColors.Control
        Me.lblSABit.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSABit.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSABit.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSABit.Location = New System.Drawing.Point(200, 120)
        Me.lblSABit.Name = "lblSABit"
        Me.lblSABit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSABit.Size = New System.Drawing.Size(145, 12)
        Me.lblSABit.TabIndex = 98
        Me.lblSABit.Text = "SA Bit:"
        '
        'lblTraffChanBit
        '
        Me.lblTraffChanBit.BackColor = System.Drawing.SystemColors.Control
        Me.lblTraffChanBit.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTraffChanBit.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTraffChanBit.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTraffChanBit.Location = New System.Drawing.Point(200, 136)
        Me.lblTraffChanBit.Name = "lblTraffChanBit"
        Me.lblTraffChanBit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTraffChanBit.Size = New System.Drawing.Size(145, 12)
        Me.lblTraffChanBit.TabIndex = 97
        Me.lblTraffChanBit.Text = "Traffic Channel Bit:"
        '
        'lblInitComplete
        '
        Me.lblInitComplete.BackColor = System.Drawing.SystemColors.Control
        Me.lblInitComplete.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblInitComplete.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInitComplete.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblInitComplete.Location = New System.Drawing.Point(200, 232)
        Me.lblInitComplete.Name = "lblInitComplete"
        Me.lblInitComplete.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblInitComplete.Size = New System.Drawing.Size(145, 12)
        Me.lblInitComplete.TabIndex = 96
        Me.lblInitComplete.Text = "Init Complete:"
        '
        'lblFrequencyHopping
        '
        Me.lblFrequencyHopping.BackColor = System.Drawing.SystemColors.Control
        Me.lblFrequencyHopping.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblFrequencyHopping.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFrequencyHopping.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblFrequencyHopping.Location = New System.Drawing.Point(200, 216)
        Me.lblFrequencyHopping.Name = "lblFrequencyHopping"
        Me.lblFrequencyHopping.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblFrequencyHopping.Size = New System.Drawing.Size(145, 12)
        Me.lblFrequencyHopping.TabIndex = 95
        Me.lblFrequencyHopping.Text = "Frequency Hopping:"
        '
        'lblLongstatchannel
        '
        Me.lblLongstatchannel.BackColor = System.Drawing.SystemColors.Control
        Me.lblLongstatchannel.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblLongstatchannel.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLongstatchannel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblLongstatchannel.Location = New System.Drawing.Point(200, 192)
        Me.lblLongstatchannel.Name = "lblLongstatchannel"
        Me.lblLongstatchannel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblLongstatchannel.Size = New System.Drawing.Size(145, 12)
        Me.lblLongstatchannel.TabIndex = 94
        Me.lblLongstatchannel.Text = "Channel:"
        '
        'lblSDBit
        '
        Me.lblSDBit.BackColor = System.Drawing.SystemColors.Control
        Me.lblSDBit.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblSDBit.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSDBit.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblSDBit.Location = New System.Drawing.Point(200, 168)
        Me.lblSDBit.Name = "lblSDBit"
        Me.lblSDBit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSDBit.Size = New System.Drawing.Size(145, 12)
        Me.lblSDBit.TabIndex = 93
        Me.lblSDBit.Text = "SD Bit:"
        '
        'lblBCBit
        '
        Me.lblBCBit.BackColor = System.Drawing.SystemColors.Control
        Me.lblBCBit.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblBCBit.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBCBit.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblBCBit.Location = New System.Drawing.Point(200, 152)
        Me.lblBCBit.Name = "lblBCBit"
        Me.lblBCBit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBCBit.Size = New System.Drawing.Size(145, 12)
        Me.lblBCBit.TabIndex = 92
        Me.lblBCBit.Text = "BC Bit:"
        '
        'lblIdleMode
        '
        Me.lblIdleMode.BackColor = System.Drawing.SystemColors.Control
        Me.lblIdleMode.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblIdleMode.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIdleMode.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblIdleMode.Location = New System.Drawing.Point(200, 264)
        Me.lblIdleMode.Name = "lblIdleMode"
        Me.lblIdleMode.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblIdleMode.Size = New System.Drawing.Size(145, 12)
        Me.lblIdleMode.TabIndex = 91
        Me.lblIdleMode.Text = "MS in Idle Mode:"
        '
        'lblScanMode
        '
        Me.lblScanMode.BackColor = System.Drawing.SystemColors.Control
        Me.lblScanMode.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblScanMode.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblScanMode.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblScanMode.Location = New System.Drawing.Point(200, 248)
        Me.lblScanMode.Name = "lblScanMode"
        Me.lblScanMode.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblScanMode.Size = New System.Drawing.Size(145, 12)
        Me.lblScanMode.TabIndex = 90
        Me.lblScanMode.Text = "MS in Scan Mode:"
        '
        'lblCampStatus
        '
        Me.lblCampStatus.BackColor = System.Drawing.SystemColors.Control
        Me.lblCampStatus.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCampStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCampStatus.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCampStatus.Location = New System.Drawing.Point(200, 288)
        Me.lblCampStatus.Name = "lblCampStatus"
        Me.lblCampStatus.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCampStatus.Size = New System.Drawing.Size(145, 12)
        Me.lblCampStatus.TabIndex = 89
        Me.lblCampStatus.Text = "Camp Status:"
        '
        'lblIR3
        '
        Me.lblIR3.BackColor = System.Drawing.SystemColors.Control
        Me.lblIR3.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblIR3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIR3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblIR3.Location = New System.Drawing.Point(200, 400)
        Me.lblIR3.Name = "lblIR3"
        Me.lblIR3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblIR3.Size = New System.Drawing.Size(145, 12)
        Me.lblIR3.TabIndex = 88
        Me.lblIR3.Text = "IR3:"
        '
        'lblIR2
        '
        Me.lblIR2.BackColor = System.Drawing.SystemColors.Control
        Me.lblIR2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblIR2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIR2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblIR2.Location = New System.Drawing.Point(200, 384)
        Me.lblIR2.Name = "lblIR2"
        Me.lblIR2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblIR2.Size = New System.Drawing.Size(145, 12)
        Me.lblIR2.TabIndex = 87
        Me.lblIR2.Text = "IR2:"
        '
        'lblIR1
        '
        Me.lblIR1.BackColor = System.Drawing.SystemColors.Control
        Me.lblIR1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblIR1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIR1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblIR1.Location = New System.Drawing.Point(200, 368)
        Me.lblIR1.Name = "lblIR1"
        Me.lblIR1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblIR1.Size = New System.Drawing.Size(145, 12)
        Me.lblIR1.TabIndex = 86
        Me.lblIR1.Text = "IR1:"
        '
        'lblIR0
        '
        Me.lblIR0.BackColor = System.Drawing.SystemColors.Control
        Me.lblIR0.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblIR0.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIR0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblIR0.Location = New System.Drawing.Point(200, 352)
        Me.lblIR0.Name = "lblIR0"
        Me.lblIR0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblIR0.Size = New System.Drawing.Size(145, 12)
        Me.lblIR0.TabIndex = 85
        Me.lblIR0.Text = "IRO:"
        '
        'lblTestMode
        '
        Me.lblTestMode.BackColor = System.Drawing.SystemColors.Control
        Me.lblTestMode.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTestMode.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTestMode.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTestMode.Location = New System.Drawing.Point(200, 328)
        Me.lblTestMode.Name = "lblTestMode"
        Me.lblTestMode.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTestMode.Size = New System.Drawing.Size(145, 12)
        Me.lblTestMode.TabIndex = 84
        Me.lblTestMode.Text = "Test Mode:"
        '
        'lblCallStatus
        '
        Me.lblCallStatus.BackColor = System.Drawing.SystemColors.Control
        Me.lblCallStatus.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblCallStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCallStatus.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblCallStatus.Location = New System.Drawing.Point(200, 304)
        Me.lblCallStatus.Name = "lblCallStatus"
        Me.lblCallStatus.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblCallStatus.Size = New System.Drawing.Size(145, 12)
        Me.lblCallStatus.TabIndex = 83
        Me.lblCallStatus.Text = "Call Status:"
        '
        'lblBT0
        '
        Me.lblBT0.BackColor = System.Drawing.SystemColors.Control
        Me.lblBT0.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblBT0.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBT0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblBT0.Location = New System.Drawing.Point(200, 440)
        Me.lblBT0.Name = "lblBT0"
        Me.lblBT0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblBT0.Size = New System.Drawing.Size(145, 12)
        Me.lblBT0.TabIndex = 82
        Me.lblBT0.Text = "BT0"
        '
        'lblHeadset
        '
        Me.lblHeadset.BackColor = System.Drawing.SystemColors.Control
        Me.lblHeadset.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblHeadset.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHeadset.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblHeadset.Location = New System.Drawing.Point(200, 424)
        Me.lblHeadset.Name = "lblHeadset"
        Me.lblHeadset.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblHeadset.Size = New System.Drawing.Size(145, 12)
        Me.lblHeadset.TabIndex = 81
        Me.lblHeadset.Text = "Headset:"
        '
        'lblTBFStatus
        '
        Me.lblTBFStatus.BackColor = System.Drawing.SystemColors.Control
        Me.lblTBFStatus.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblTBFStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTBFStatus.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblTBFStatus.Location = New System.Drawing.Point(200, 464)
        Me.lblTBFStatus.Name = "lblTBFStatus"
        Me.lblTBFStatus.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTBFStatus.Size = New System.Drawing.Size(145, 12)
        Me.lblTBFStatus.TabIndex = 80
        Me.lblTBFStatus.Text = "TBF Status:"
        '
        'GroupBoxDefaultFileCreator
        '
        Me.GroupBoxDefaultFileCreator.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBoxDefaultFileCreator.Controls.Add(Me.Label1)
        Me.GroupBoxDefaultFileCreator.Controls.Add(Me.TextBoxDefaultFileItem12Status)
        Me.GroupBoxDefaultFileCreator.Controls.Add(Me.TextBoxDefaultFileItem11Status)
        Me.GroupBoxDefaultFileCreator.Controls.Add(Me.TextBoxDefaultFileItem10Status)
        Me.GroupBoxDefaultFileCreator.Controls.Add(Me.TextBoxDefaultFileItem9Status)
        Me.GroupBoxDefaultFileCreator.Controls.Add(Me.TextBoxDefaultFileItem8Status)
        Me.GroupBoxDefaultFileCreator.Controls.Add(Me.TextBoxDefaultFileItem7Status)
        Me.GroupBoxDefaultFileCreator.Controls.Add(Me.TextBoxDefaultFileItem12)
        Me.GroupBoxDefaultFileCreator.Controls.Add(Me.TextBoxDefaultFileItem11)
        Me.GroupBoxDefaultFileCreator.Controls.Add(Me.TextBoxDefaultFileItem10)
        Me.GroupBoxDefaultFileCreator.Controls.Add(Me.TextBoxDefaultFileItem9)
        Me.GroupBoxDefaultFileCreator.Controls.Add(Me.TextBoxDefaultFileItem8)
        Me.GroupBoxDefaultFileCreator.Controls.Add(Me.TextBoxDefaultFileItem7)
        Me.GroupBoxDefaultFileCreator.Controls.Add(Me.TextBoxDefaultFileItem12End)
        Me.GroupBoxDefaultFileCreator.Controls.Add(Me.TextBoxDefaultFileItem12Start)
        Me.GroupBoxDefaultFileCreator.Controls.Add(Me.TextBoxDefaultFileItem11End)
        Me.GroupBoxDefaultFileCreator.Controls.Add(Me.TextBoxDefaultFileItem11Start)
        Me.GroupBoxDefaultFileCreator.Controls.Add(Me.TextBoxDefaultFileItem10End)
        Me.GroupBoxDefaultFileCreator.Controls.Add(Me.TextBoxDefaultFileItem10Start)
        Me.GroupBoxDefaultFileCreator.Controls.Add(Me.TextBoxDefaultFileItem9End)
        Me.GroupBoxDefaultFileCreator.Controls.Add(Me.TextBoxDefaultFileItem9Start)
        Me.GroupBoxDefaultFileCreator.Controls.Add(Me.TextBoxDefaultFileItem8End)
        Me.GroupBoxDefaultFileCreator.Controls.Add(Me.TextBoxDefaultFileItem8Start)
        Me.GroupBoxDefaultFileCreator.Controls.Add(Me.CheckBoxDefaultFileItem12)
        Me.GroupBoxDefaultFileCreator.Controls.Add(Me.CheckBoxDefaultFileItem11)
        Me.GroupBoxDefaultFileCreator.Controls.Add(Me.CheckBoxDefaultFileItem10)
        Me.GroupBoxDefaultFileCreator.Controls.Add(Me.CheckBoxDefaultFileItem9)
        Me.GroupBoxDefaultFileCreator.Controls.Add(Me.CheckBoxDefaultFileItem8)
        Me.GroupBoxDefaultFileCreator.Controls.Add(Me.CheckBoxDefaultFileItem7)
        Me.GroupBoxDefaultFileCreator.Controls.Add(Me.TextBoxDefaultFileItem7End)
        Me.GroupBoxDefaultFileCreator.Controls.Add(Me.TextBoxDefaultFileItem7Start)
        Me.GroupBoxDefaultFileCreator.Controls.Add(Me.TextBoxDefaultFileItem6Status)
        Me.GroupBoxDefaultFileCreator.Controls.Add(Me.TextBoxDefaultFileItem5Status)
        Me.GroupBoxDefaultFileCreator.Controls.Add(Me.TextBoxDefaultFileItem4Status)
        Me.GroupBoxDefaultFileCreator.Controls.Add(Me.TextBoxDefaultFileItem3Status)
        Me.GroupBoxDefaultFileCreator.Controls.Add(Me.TextBoxDefaultFileItem2Status)
        Me.GroupBoxDefaultFileCreator.Controls.Add(Me.LabelDefaultFileItemStatus)
        Me.GroupBoxDefaultFileCreator.Controls.Add(Me.TextBoxDefaultFileItem1Status)
        Me.GroupBoxDefaultFileCreator.Controls.Add(Me.TextBoxDefaultFileItem6)
        Me.GroupBoxDefaultFileCreator.Controls.Add(Me.TextBoxDefaultFileItem5)
        Me.GroupBoxDefaultFileCreator.Controls.Add(Me.TextBoxDefaultFileItem4)
        Me.GroupBoxDefaultFileCreator.Controls.Add(Me.TextBoxDefaultFileItem3)
        Me.GroupBoxDefaultFileCreator.Controls.Add(Me.TextBoxDefaultFileItem2)
        Me.GroupBoxDefaultFileCreator.Controls.Add(Me.TextBoxDefaultFileItem1)
        Me.GroupBoxDefaultFileCreator.Controls.Add(Me.TextBoxDefaultFileItem6End)
        Me.GroupBoxDefaultFileCreator.Controls.Add(Me.TextBoxDefaultFileItem6Start)
        Me.GroupBoxDefaultFileCreator.Controls.Add(Me.TextBoxDefaultFileItem5End)
        Me.GroupBoxDefaultFileCreator.Controls.Add(Me.TextBoxDefaultFileItem5Start)
        Me.GroupBoxDefaultFileCreator.Controls.Add(Me.TextBoxDefaultFileItem4End)
        Me.GroupBoxDefaultFileCreator.Controls.Add(Me.TextBoxDefaultFileItem4Start)
        Me.GroupBoxDefaultFileCreator.Controls.Add(Me.TextBoxDefaultFileItem3End)
        Me.GroupBoxDefaultFileCreator.Controls.Add(Me.TextBoxDefaultFileItem3Start)
        Me.GroupBoxDefaultFileCreator.Controls.Add(Me.TextBoxDefaultFileItem2End)
        Me.GroupBoxDefaultFileCreator.Controls.Add(Me.TextBoxDefaultFileItem2Start)
        Me.GroupBoxDefaultFileCreator.Controls.Add(Me.CheckBoxDefaultFileItem6)
        Me.GroupBoxDefaultFileCreator.Controls.Add(Me.CheckBoxDefaultFileItem5)
        Me.GroupBoxDefaultFileCreator.Controls.Add(Me.CheckBoxDefaultFileItem4)
        Me.GroupBoxDefaultFileCreator.Controls.Add(Me.CheckBoxDefaultFileItem3)
        Me.GroupBoxDefaultFileCreator.Controls.Add(Me.LabelDefaultFileStopRecord)
        Me.GroupBoxDefaultFileCreator.Controls.Add(Me.LabelDefaultFileStartRecord)
        Me.GroupBoxDefaultFileCreator.Controls.Add(Me.CheckBoxDefaultFileItem2)
        Me.GroupBoxDefaultFileCreator.Controls.Add(Me.CheckBoxDefaultFileItem1)
        Me.GroupBoxDefaultFileCreator.Controls.Add(Me.ButtonDefaultFileReadandSave)
        Me.GroupBoxDefaultFileCreator.Controls.Add(Me.TextBoxDefaultFileItem1End)
        Me.GroupBoxDefaultFileCreator.Controls.Add(Me.TextBoxDefaultFileItem1Start)
        Me.GroupBoxDefaultFileCreator.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxDefaultFileCreator.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBoxDefaultFileCreator.Location = New System.Drawing.Point(360, 0)
        Me.GroupBoxDefaultFileCreator.Name = "GroupBoxDefaultFileCreator"
        Me.GroupBoxDefaultFileCreator.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBoxDefaultFileCreator.Size = New System.Drawing.Size(552, 368)
        Me.GroupBoxDefaultFileCreator.TabIndex = 66
        Me.GroupBoxDefaultFileCreator.TabStop = False
        Me.GroupBoxDefaultFileCreator.Text = "Default File Creator"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(24, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(520, 32)
        Me.Label1.TabIndex = 207
        Me.Label1.Text = "This allows a user to read the current data in a phone and create a default file (hs format) that will be given to the factory to use for a given product."
        '
        'TextBoxDefaultFileItem12Status
        '
        Me.TextBoxDefaultFileItem12Status.AcceptsReturn = True
        Me.TextBoxDefaultFileItem12Status.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxDefaultFileItem12Status.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxDefaultFileItem12Status.Enabled = False
        Me.TextBoxDefaultFileItem12Status.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxDefaultFileItem12Status.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxDefaultFileItem12Status.Location = New System.Drawing.Point(392, 344)
        Me.TextBoxDefaultFileItem12Status.MaxLength = 0
        Me.TextBoxDefaultFileItem12Status.Name = "TextBoxDefaultFileItem12Status"
        Me.TextBoxDefaultFileItem12Status.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxDefaultFileItem12Status.Size = New System.Drawing.Size(152, 19)
        Me.TextBoxDefaultFileItem12Status.TabIndex = 206
        '
        'TextBoxDefaultFileItem11Status
        '
        Me.TextBoxDefaultFileItem11Status.AcceptsReturn = True
        Me.TextBoxDefaultFileItem11Status.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxDefaultFileItem11Status.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxDefaultFileItem11Status.Enabled = False
        Me.TextBoxDefaultFileItem11Status.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxDefaultFileItem11Status.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxDefaultFileItem11Status.Location = New System.Drawing.Point(392, 320)
        Me.TextBoxDefaultFileItem11Status.MaxLength = 0
        Me.TextBoxDefaultFileItem11Status.Name = "TextBoxDefaultFileItem11Status"
        Me.TextBoxDefaultFileItem11Status.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxDefaultFileItem11Status.Size = New System.Drawing.Size(152, 19)
        Me.TextBoxDefaultFileItem11Status.TabIndex = 205
        '
        'TextBoxDefaultFileItem10Status
        '
        Me.TextBoxDefaultFileItem10Status.AcceptsReturn = True
        Me.TextBoxDefaultFileItem10Status.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxDefaultFileItem10Status.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxDefaultFileItem10Status.Enabled = False
        Me.TextBoxDefaultFileItem10Status.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxDefaultFileItem10Status.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxDefaultFileItem10Status.Location = New System.Drawing.Point(392, 296)
        Me.TextBoxDefaultFileItem10Status.MaxLength = 0
        Me.TextBoxDefaultFileItem10Status.Name = "TextBoxDefaultFileItem10Status"
        Me.TextBoxDefaultFileItem10Status.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxDefaultFileItem10Status.Size = New System.Drawing.Size(152, 19)
        Me.TextBoxDefaultFileItem10Status.TabIndex = 204
        '
        'TextBoxDefaultFileItem9Status
        '
        Me.TextBoxDefaultFileItem9Status.AcceptsReturn = True
        Me.TextBoxDefaultFileItem9Status.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxDefaultFileItem9Status.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxDefaultFileItem9Status.Enabled = False
        Me.TextBoxDefaultFileItem9Status.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxDefaultFileItem9Status.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxDefaultFileItem9Status.Location = New System.Drawing.Point(392, 272)
        Me.TextBoxDefaultFileItem9Status.MaxLength = 0
        Me.TextBoxDefaultFileItem9Status.Name = "TextBoxDefaultFileItem9Status"
        Me.TextBoxDefaultFileItem9Status.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxDefaultFileItem9Status.Size = New System.Drawing.Size(152, 19)
        Me.TextBoxDefaultFileItem9Status.TabIndex = 203
        '
        'TextBoxDefaultFileItem8Status
        '
        Me.TextBoxDefaultFileItem8Status.AcceptsReturn = True
        Me.TextBoxDefaultFileItem8Status.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxDefaultFileItem8Status.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxDefaultFileItem8Status.Enabled = False
        Me.TextBoxDefaultFileItem8Status.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxDefaultFileItem8Status.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxDefaultFileItem8Status.Location = New System.Drawing.Point(392, 248)
        Me.TextBoxDefaultFileItem8Status.MaxLength = 0
        Me.TextBoxDefaultFileItem8Status.Name = "TextBoxDefaultFileItem8Status"
        Me.TextBoxDefaultFileItem8Status.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxDefaultFileItem8Status.Size = New System.Drawing.Size(152, 19)
        Me.TextBoxDefaultFileItem8Status.TabIndex = 202
        '
        'TextBoxDefaultFileItem7Status
        '
        Me.TextBoxDefaultFileItem7Status.AcceptsReturn = True
        Me.TextBoxDefaultFileItem7Status.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxDefaultFileItem7Status.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxDefaultFileItem7Status.Enabled = False
        Me.TextBoxDefaultFileItem7Status.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxDefaultFileItem7Status.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxDefaultFileItem7Status.Location = New System.Drawing.Point(392, 224)
        Me.TextBoxDefaultFileItem7Status.MaxLength = 0
        Me.TextBoxDefaultFileItem7Status.Name = "TextBoxDefaultFileItem7Status"
        Me.TextBoxDefaultFileItem7Status.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxDefaultFileItem7Status.Size = New System.Drawing.Size(152, 19)
        Me.TextBoxDefaultFileItem7Status.TabIndex = 201
        '
        'TextBoxDefaultFileItem12
        '
        Me.TextBoxDefaultFileItem12.AcceptsReturn = True
        Me.TextBoxDefaultFileItem12.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxDefaultFileItem12.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxDefaultFileItem12.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxDefaultFileItem12.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxDefaultFileItem12.Location = New System.Drawing.Point(48, 344)
        Me.TextBoxDefaultFileItem12.MaxLength = 8
        Me.TextBoxDefaultFileItem12.Name = "TextBoxDefaultFileItem12"
        Me.TextBoxDefaultFileItem12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxDefaultFileItem12.Size = New System.Drawing.Size(248, 19)
        Me.TextBoxDefaultFileItem12.TabIndex = 200
        Me.TextBoxDefaultFileItem12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxDefaultFileItem11
        '
        Me.TextBoxDefaultFileItem11.AcceptsReturn = True
        Me.TextBoxDefaultFileItem11.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxDefaultFileItem11.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxDefaultFileItem11.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxDefaultFileItem11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxDefaultFileItem11.Location = New System.Drawing.Point(48, 320)
        Me.TextBoxDefaultFileItem11.MaxLength = 8
        Me.TextBoxDefaultFileItem11.Name = "TextBoxDefaultFileItem11"
        Me.TextBoxDefaultFileItem11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxDefaultFileItem11.Size = New System.Drawing.Size(248, 19)
        Me.TextBoxDefaultFileItem11.TabIndex = 199
        Me.TextBoxDefaultFileItem11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxDefaultFileItem10
        '
        Me.TextBoxDefaultFileItem10.AcceptsReturn = True
        Me.TextBoxDefaultFileItem10.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxDefaultFileItem10.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxDefaultFileItem10.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxDefaultFileItem10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxDefaultFileItem10.Location = New System.Drawing.Point(48, 296)
        Me.TextBoxDefaultFileItem10.MaxLength = 8
        Me.TextBoxDefaultFileItem10.Name = "TextBoxDefaultFileItem10"
        Me.TextBoxDefaultFileItem10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxDefaultFileItem10.Size = New System.Drawing.Size(248, 19)
        Me.TextBoxDefaultFileItem10.TabIndex = 198
        Me.TextBoxDefaultFileItem10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxDefaultFileItem9
        '
        Me.TextBoxDefaultFileItem9.AcceptsReturn = True
        Me.TextBoxDefaultFileItem9.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxDefaultFileItem9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxDefaultFileItem9.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxDefaultFileItem9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxDefaultFileItem9.Location = New System.Drawing.Point(48, 272)
        Me.TextBoxDefaultFileItem9.MaxLength = 8
        Me.TextBoxDefaultFileItem9.Name = "TextBoxDefaultFileItem9"
        Me.TextBoxDefaultFileItem9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxDefaultFileItem9.Size = New System.Drawing.Size(248, 19)
        Me.TextBoxDefaultFileItem9.TabIndex = 197
        Me.TextBoxDefaultFileItem9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxDefaultFileItem8
        '
        Me.TextBoxDefaultFileItem8.AcceptsReturn = True
        Me.TextBoxDefaultFileItem8.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxDefaultFileItem8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxDefaultFileItem8.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxDefaultFileItem8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxDefaultFileItem8.Location = New System.Drawing.Point(48, 248)
        Me.TextBoxDefaultFileItem8.MaxLength = 8
        Me.TextBoxDefaultFileItem8.Name = "TextBoxDefaultFileItem8"
        Me.TextBoxDefaultFileItem8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxDefaultFileItem8.Size = New System.Drawing.Size(248, 19)
        Me.TextBoxDefaultFileItem8.TabIndex = 196
        Me.TextBoxDefaultFileItem8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxDefaultFileItem7
        '
        Me.TextBoxDefaultFileItem7.AcceptsReturn = True
        Me.TextBoxDefaultFileItem7.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxDefaultFileItem7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxDefaultFileItem7.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxDefaultFileItem7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxDefaultFileItem7.Location = New System.Drawing.Point(48, 224)
        Me.TextBoxDefaultFileItem7.MaxLength = 8
        Me.TextBoxDefaultFileItem7.Name = "TextBoxDefaultFileItem7"
        Me.TextBoxDefaultFileItem7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxDefaultFileItem7.Size = New System.Drawing.Size(248, 19)
        Me.TextBoxDefaultFileItem7.TabIndex = 195
        Me.TextBoxDefaultFileItem7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxDefaultFileItem12End
        '
        Me.TextBoxDefaultFileItem12End.AcceptsReturn = True
        Me.TextBoxDefaultFileItem12End.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxDefaultFileItem12End.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxDefaultFileItem12End.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxDefaultFileItem12End.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxDefaultFileItem12End.Location = New System.Drawing.Point(344, 344)
        Me.TextBoxDefaultFileItem12End.MaxLength = 0
        Me.TextBoxDefaultFileItem12End.Name = "TextBoxDefaultFileItem12End"
        Me.TextBoxDefaultFileItem12End.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxDefaultFileItem12End.Size = New System.Drawing.Size(32, 19)
        Me.TextBoxDefaultFileItem12End.TabIndex = 194
        Me.TextBoxDefaultFileItem12End.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxDefaultFileItem12Start
        '
        Me.TextBoxDefaultFileItem12Start.AcceptsReturn = True
        Me.TextBoxDefaultFileItem12Start.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxDefaultFileItem12Start.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxDefaultFileItem12Start.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxDefaultFileItem12Start.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxDefaultFileItem12Start.Location = New System.Drawing.Point(304, 344)
        Me.TextBoxDefaultFileItem12Start.MaxLength = 8
        Me.TextBoxDefaultFileItem12Start.Name = "TextBoxDefaultFileItem12Start"
        Me.TextBoxDefaultFileItem12Start.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxDefaultFileItem12Start.Size = New System.Drawing.Size(32, 19)
        Me.TextBoxDefaultFileItem12Start.TabIndex = 193
        Me.TextBoxDefaultFileItem12Start.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxDefaultFileItem11End
        '
        Me.TextBoxDefaultFileItem11End.AcceptsReturn = True
        Me.TextBoxDefaultFileItem11End.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxDefaultFileItem11End.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxDefaultFileItem11End.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxDefaultFileItem11End.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxDefaultFileItem11End.Location = New System.Drawing.Point(344, 320)
        Me.TextBoxDefaultFileItem11End.MaxLength = 0
        Me.TextBoxDefaultFileItem11End.Name = "TextBoxDefaultFileItem11End"
        Me.TextBoxDefaultFileItem11End.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxDefaultFileItem11End.Size = New System.Drawing.Size(32, 19)
        Me.TextBoxDefaultFileItem11End.TabIndex = 192
        Me.TextBoxDefaultFileItem11End.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxDefaultFileItem11Start
        '
        Me.TextBoxDefaultFileItem11Start.AcceptsReturn = True
        Me.TextBoxDefaultFileItem11Start.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxDefaultFileItem11Start.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxDefaultFileItem11Start.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxDefaultFileItem11Start.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxDefaultFileItem11Start.Location = New System.Drawing.Point(304, 320)
        Me.TextBoxDefaultFileItem11Start.MaxLength = 8
        Me.TextBoxDefaultFileItem11Start.Name = "TextBoxDefaultFileItem11Start"
        Me.TextBoxDefaultFileItem11Start.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxDefaultFileItem11Start.Size = New System.Drawing.Size(32, 19)
        Me.TextBoxDefaultFileItem11Start.TabIndex = 191
        Me.TextBoxDefaultFileItem11Start.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxDefaultFileItem10End
        '
        Me.TextBoxDefaultFileItem10End.AcceptsReturn = True
        Me.TextBoxDefaultFileItem10End.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxDefaultFileItem10End.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxDefaultFileItem10End.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxDefaultFileItem10End.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxDefaultFileItem10End.Location = New System.Drawing.Point(344, 296)
        Me.TextBoxDefaultFileItem10End.MaxLength = 0
        Me.TextBoxDefaultFileItem10End.Name = "TextBoxDefaultFileItem10End"
        Me.TextBoxDefaultFileItem10End.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxDefaultFileItem10End.Size = New System.Drawing.Size(32, 19)
        Me.TextBoxDefaultFileItem10End.TabIndex = 190
        Me.TextBoxDefaultFileItem10End.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxDefaultFileItem10Start
        '
        Me.TextBoxDefaultFileItem10Start.AcceptsReturn = True
        Me.TextBoxDefaultFileItem10Start.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxDefaultFileItem10Start.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxDefaultFileItem10Start.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxDefaultFileItem10Start.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxDefaultFileItem10Start.Location = New System.Drawing.Point(304, 296)
        Me.TextBoxDefaultFileItem10Start.MaxLength = 8
        Me.TextBoxDefaultFileItem10Start.Name = "TextBoxDefaultFileItem10Start"
        Me.TextBoxDefaultFileItem10Start.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxDefaultFileItem10Start.Size = New System.Drawing.Size(32, 19)
        Me.TextBoxDefaultFileItem10Start.TabIndex = 189
        Me.TextBoxDefaultFileItem10Start.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxDefaultFileItem9End
        '
        Me.TextBoxDefaultFileItem9End.AcceptsReturn = True
        Me.TextBoxDefaultFileItem9End.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxDefaultFileItem9End.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxDefaultFileItem9End.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxDefaultFileItem9End.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxDefaultFileItem9End.Location = New System.Drawing.Point(344, 272)
        Me.TextBoxDefaultFileItem9End.MaxLength = 0
        Me.TextBoxDefaultFileItem9End.Name = "TextBoxDefaultFileItem9End"
        Me.TextBoxDefaultFileItem9End.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxDefaultFileItem9End.Size = New System.Drawing.Size(32, 19)
        Me.TextBoxDefaultFileItem9End.TabIndex = 188
        Me.TextBoxDefaultFileItem9End.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxDefaultFileItem9Start
        '
        Me.TextBoxDefaultFileItem9Start.AcceptsReturn = True
        Me.TextBoxDefaultFileItem9Start.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxDefaultFileItem9Start.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxDefaultFileItem9Start.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxDefaultFileItem9Start.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxDefaultFileItem9Start.Location = New System.Drawing.Point(304, 272)
        Me.TextBoxDefaultFileItem9Start.MaxLength = 8
        Me.TextBoxDefaultFileItem9Start.Name = "TextBoxDefaultFileItem9Start"
        Me.TextBoxDefaultFileItem9Start.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxDefaultFileItem9Start.Size = New System.Drawing.Size(32, 19)
        Me.TextBoxDefaultFileItem9Start.TabIndex = 187
        Me.TextBoxDefaultFileItem9Start.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxDefaultFileItem8End
        '
        Me.TextBoxDefaultFileItem8End.AcceptsReturn = True
        Me.TextBoxDefaultFileItem8End.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxDefaultFileItem8End.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxDefaultFileItem8End.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxDefaultFileItem8End.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxDefaultFileItem8End.Location = New System.Drawing.Point(344, 248)
        Me.TextBoxDefaultFileItem8End.MaxLength = 0
        Me.TextBoxDefaultFileItem8End.Name = "TextBoxDefaultFileItem8End"
        Me.TextBoxDefaultFileItem8End.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxDefaultFileItem8End.Size = New System.Drawing.Size(32, 19)
        Me.TextBoxDefaultFileItem8End.TabIndex = 186
        Me.TextBoxDefaultFileItem8End.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxDefaultFileItem8Start
        '
        Me.TextBoxDefaultFileItem8Start.AcceptsReturn = True
        Me.TextBoxDefaultFileItem8Start.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxDefaultFileItem8Start.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxDefaultFileItem8Start.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxDefaultFileItem8Start.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxDefaultFileItem8Start.Location = New System.Drawing.Point(304, 248)
        Me.TextBoxDefaultFileItem8Start.MaxLength = 8
        Me.TextBoxDefaultFileItem8Start.Name = "TextBoxDefaultFileItem8Start"
        Me.TextBoxDefaultFileItem8Start.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxDefaultFileItem8Start.Size = New System.Drawing.Size(32, 19)
        Me.TextBoxDefaultFileItem8Start.TabIndex = 185
        Me.TextBoxDefaultFileItem8Start.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBoxDefaultFileItem12
        '
        Me.CheckBoxDefaultFileItem12.Location = New System.Drawing.Point(24, 344)
        Me.CheckBoxDefaultFileItem12.Name = "CheckBoxDefaultFileItem12"
        Me.CheckBoxDefaultFileItem12.Size = New System.Drawing.Size(16, 16)
        Me.CheckBoxDefaultFileItem12.TabIndex = 184
        '
        'CheckBoxDefaultFileItem11
        '
        Me.CheckBoxDefaultFileItem11.Location = New System.Drawing.Point(24, 320)
        Me.CheckBoxDefaultFileItem11.Name = "CheckBoxDefaultFileItem11"
        Me.CheckBoxDefaultFileItem11.Size = New System.Drawing.Size(16, 16)
        Me.CheckBoxDefaultFileItem11.TabIndex = 183
        '
        'CheckBoxDefaultFileItem10
        '
        Me.CheckBoxDefaultFileItem10.Location = New System.Drawing.Point(24, 296)
        Me.CheckBoxDefaultFileItem10.Name = "CheckBoxDefaultFileItem10"
        Me.CheckBoxDefaultFileItem10.Size = New System.Drawing.Size(16, 16)
        Me.CheckBoxDefaultFileItem10.TabIndex = 182
        '
        'CheckBoxDefaultFileItem9
        '
        Me.CheckBoxDefaultFileItem9.Location = New System.Drawing.Point(24, 272)
        Me.CheckBoxDefaultFileItem9.Name = "CheckBoxDefaultFileItem9"
        Me.CheckBoxDefaultFileItem9.Size = New System.Drawing.Size(16, 16)
        Me.CheckBoxDefaultFileItem9.TabIndex = 181
        '
        'CheckBoxDefaultFileItem8
        '
        Me.CheckBoxDefaultFileItem8.Location = New System.Drawing.Point(24, 248)
        Me.CheckBoxDefaultFileItem8.Name = "CheckBoxDefaultFileItem8"
        Me.CheckBoxDefaultFileItem8.Size = New System.Drawing.Size(16, 16)
        Me.CheckBoxDefaultFileItem8.TabIndex = 180
        '
        'CheckBoxDefaultFileItem7
        '
        Me.CheckBoxDefaultFileItem7.Location = New System.Drawing.Point(24, 224)
        Me.CheckBoxDefaultFileItem7.Name = "CheckBoxDefaultFileItem7"
        Me.CheckBoxDefaultFileItem7.Size = New System.Drawing.Size(16, 16)
        Me.CheckBoxDefaultFileItem7.TabIndex = 179
        '
        'TextBoxDefaultFileItem7End
        '
        Me.TextBoxDefaultFileItem7End.AcceptsReturn = True
        Me.TextBoxDefaultFileItem7End.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxDefaultFileItem7End.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxDefaultFileItem7End.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxDefaultFileItem7End.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxDefaultFileItem7End.Location = New System.Drawing.Point(344, 224)
        Me.TextBoxDefaultFileItem7End.MaxLength = 0
        Me.TextBoxDefaultFileItem7End.Name = "TextBoxDefaultFileItem7End"
        Me.TextBoxDefaultFileItem7End.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxDefaultFileItem7End.Size = New System.Drawing.Size(32, 19)
        Me.TextBoxDefaultFileItem7End.TabIndex = 178
        Me.TextBoxDefaultFileItem7End.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxDefaultFileItem7Start
        '
        Me.TextBoxDefaultFileItem7Start.AcceptsReturn = True
        Me.TextBoxDefaultFileItem7Start.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxDefaultFileItem7Start.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxDefaultFileItem7Start.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxDefaultFileItem7Start.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxDefaultFileItem7Start.Location = New System.Drawing.Point(304, 224)
        Me.TextBoxDefaultFileItem7Start.MaxLength = 8
        Me.TextBoxDefaultFileItem7Start.Name = "TextBoxDefaultFileItem7Start"
        Me.TextBoxDefaultFileItem7Start.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxDefaultFileItem7Start.Size = New System.Drawing.Size(32, 19)
        Me.TextBoxDefaultFileItem7Start.TabIndex = 177
        Me.TextBoxDefaultFileItem7Start.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxDefaultFileItem6Status
        '
        Me.TextBoxDefaultFileItem6Status.AcceptsReturn = True
        Me.TextBoxDefaultFileItem6Status.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxDefaultFileItem6Status.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxDefaultFileItem6Status.Enabled = False
        Me.TextBoxDefaultFileItem6Status.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxDefaultFileItem6Status.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxDefaultFileItem6Status.Location = New System.Drawing.Point(392, 200)
        Me.TextBoxDefaultFileItem6Status.MaxLength = 0
        Me.TextBoxDefaultFileItem6Status.Name = "TextBoxDefaultFileItem6Status"
        Me.TextBoxDefaultFileItem6Status.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxDefaultFileItem6Status.Size = New System.Drawing.Size(152, 19)
        Me.TextBoxDefaultFileItem6Status.TabIndex = 176
        '
        'TextBoxDefaultFileItem5Status
        '
        Me.TextBoxDefaultFileItem5Status.AcceptsReturn = True
        Me.TextBoxDefaultFileItem5Status.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxDefaultFileItem5Status.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxDefaultFileItem5Status.Enabled = False
        Me.TextBoxDefaultFileItem5Status.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxDefaultFileItem5Status.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxDefaultFileItem5Status.Location = New System.Drawing.Point(392, 176)
        Me.TextBoxDefaultFileItem5Status.MaxLength = 0
        Me.TextBoxDefaultFileItem5Status.Name = "TextBoxDefaultFileItem5Status"
        Me.TextBoxDefaultFileItem5Status.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxDefaultFileItem5Status.Size = New System.Drawing.Size(152, 19)
        Me.TextBoxDefaultFileItem5Status.TabIndex = 175
        '
        'TextBoxDefaultFileItem4Status
        '
        Me.TextBoxDefaultFileItem4Status.AcceptsReturn = True
        Me.TextBoxDefaultFileItem4Status.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxDefaultFileItem4Status.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxDefaultFileItem4Status.Enabled = False
        Me.TextBoxDefaultFileItem4Status.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxDefaultFileItem4Status.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxDefaultFileItem4Status.Location = New System.Drawing.Point(392, 152)
        Me.TextBoxDefaultFileItem4Status.MaxLength = 0
        Me.TextBoxDefaultFileItem4Status.Name = "TextBoxDefaultFileItem4Status"
        Me.TextBoxDefaultFileItem4Status.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxDefaultFileItem4Status.Size = New System.Drawing.Size(152, 19)
        Me.TextBoxDefaultFileItem4Status.TabIndex = 174
        '
        'TextBoxDefaultFileItem3Status
        '
        Me.TextBoxDefaultFileItem3Status.AcceptsReturn = True
        Me.TextBoxDefaultFileItem3Status.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxDefaultFileItem3Status.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxDefaultFileItem3Status.Enabled = False
        Me.TextBoxDefaultFileItem3Status.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxDefaultFileItem3Status.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxDefaultFileItem3Status.Location = New System.Drawing.Point(392, 128)
        Me.TextBoxDefaultFileItem3Status.MaxLength = 0
        Me.TextBoxDefaultFileItem3Status.Name = "TextBoxDefaultFileItem3Status"
        Me.TextBoxDefaultFileItem3Status.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxDefaultFileItem3Status.Size = New System.Drawing.Size(152, 19)
        Me.TextBoxDefaultFileItem3Status.TabIndex = 173
        '
        'TextBoxDefaultFileItem2Status
        '
        Me.TextBoxDefaultFileItem2Status.AcceptsReturn = True
        Me.TextBoxDefaultFileItem2Status.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxDefaultFileItem2Status.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxDefaultFileItem2Status.Enabled = False
        Me.TextBoxDefaultFileItem2Status.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxDefaultFileItem2Status.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxDefaultFileItem2Status.Location = New System.Drawing.Point(392, 104)
        Me.TextBoxDefaultFileItem2Status.MaxLength = 0
        Me.TextBoxDefaultFileItem2Status.Name = "TextBoxDefaultFileItem2Status"
        Me.TextBoxDefaultFileItem2Status.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxDefaultFileItem2Status.Size = New System.Drawing.Size(152, 19)
        Me.TextBoxDefaultFileItem2Status.TabIndex = 172
        '
        'LabelDefaultFileItemStatus
        '
        Me.LabelDefaultFileItemStatus.Location = New System.Drawing.Point(432, 56)
        Me.LabelDefaultFileItemStatus.Name = "LabelDefaultFileItemStatus"
        Me.LabelDefaultFileItemStatus.Size = New System.Drawing.Size(40, 16)
        Me.LabelDefaultFileItemStatus.TabIndex = 171
        Me.LabelDefaultFileItemStatus.Text = "Status"
        '
        'TextBoxDefaultFileItem1Status
        '
        Me.TextBoxDefaultFileItem1Status.AcceptsReturn = True
        Me.TextBoxDefaultFileItem1Status.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxDefaultFileItem1Status.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxDefaultFileItem1Status.Enabled = False
        Me.TextBoxDefaultFileItem1Status.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxDefaultFileItem1Status.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxDefaultFileItem1Status.Location = New System.Drawing.Point(392, 80)
        Me.TextBoxDefaultFileItem1Status.MaxLength = 0
        Me.TextBoxDefaultFileItem1Status.Name = "TextBoxDefaultFileItem1Status"
        Me.TextBoxDefaultFileItem1Status.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxDefaultFileItem1Status.Size = New System.Drawing.Size(152, 19)
        Me.TextBoxDefaultFileItem1Status.TabIndex = 170
        '
        'TextBoxDefaultFileItem6
        '
        Me.TextBoxDefaultFileItem6.AcceptsReturn = True
        Me.TextBoxDefaultFileItem6.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxDefaultFileItem6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxDefaultFileItem6.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxDefaultFileItem6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxDefaultFileItem6.Location = New System.Drawing.Point(48, 200)
        Me.TextBoxDefaultFileItem6.MaxLength = 8
        Me.TextBoxDefaultFileItem6.Name = "TextBoxDefaultFileItem6"
        Me.TextBoxDefaultFileItem6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxDefaultFileItem6.Size = New System.Drawing.Size(248, 19)
        Me.TextBoxDefaultFileItem6.TabIndex = 169
        Me.TextBoxDefaultFileItem6.Text = "SEEM_IQ_IMBALANCE (RDELEM-0022)"
        Me.TextBoxDefaultFileItem6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxDefaultFileItem5
        '
        Me.TextBoxDefaultFileItem5.AcceptsReturn = True
        Me.TextBoxDefaultFileItem5.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxDefaultFileItem5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxDefaultFileItem5.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxDefaultFileItem5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxDefaultFileItem5.Location = New System.Drawing.Point(48, 176)
        Me.TextBoxDefaultFileItem5.MaxLength = 8
        Me.TextBoxDefaultFileItem5.Name = "TextBoxDefaultFileItem5"
        Me.TextBoxDefaultFileItem5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxDefaultFileItem5.Size = New System.Drawing.Size(248, 19)
        Me.TextBoxDefaultFileItem5.TabIndex = 168
        Me.TextBoxDefaultFileItem5.Text = "SEEM_PA_EDGE (PHASE-007C)"
        Me.TextBoxDefaultFileItem5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxDefaultFileItem4
        '
        Me.TextBoxDefaultFileItem4.AcceptsReturn = True
        Me.TextBoxDefaultFileItem4.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxDefaultFileItem4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxDefaultFileItem4.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxDefaultFileItem4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxDefaultFileItem4.Location = New System.Drawing.Point(48, 152)
        Me.TextBoxDefaultFileItem4.MaxLength = 8
        Me.TextBoxDefaultFileItem4.Name = "TextBoxDefaultFileItem4"
        Me.TextBoxDefaultFileItem4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxDefaultFileItem4.Size = New System.Drawing.Size(248, 19)
        Me.TextBoxDefaultFileItem4.TabIndex = 167
        Me.TextBoxDefaultFileItem4.Text = "SEEM_RF_DEFAULT_SPI (PHASE-0078)"
        Me.TextBoxDefaultFileItem4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxDefaultFileItem3
        '
        Me.TextBoxDefaultFileItem3.AcceptsReturn = True
        Me.TextBoxDefaultFileItem3.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxDefaultFileItem3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxDefaultFileItem3.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxDefaultFileItem3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxDefaultFileItem3.Location = New System.Drawing.Point(48, 128)
        Me.TextBoxDefaultFileItem3.MaxLength = 8
        Me.TextBoxDefaultFileItem3.Name = "TextBoxDefaultFileItem3"
        Me.TextBoxDefaultFileItem3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxDefaultFileItem3.Size = New System.Drawing.Size(248, 19)
        Me.TextBoxDefaultFileItem3.TabIndex = 166
        Me.TextBoxDefaultFileItem3.Text = "SEEM_AFC_ADJUST (PHASE-0061)"
        Me.TextBoxDefaultFileItem3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxDefaultFileItem2
        '
        Me.TextBoxDefaultFileItem2.AcceptsReturn = True
        Me.TextBoxDefaultFileItem2.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxDefaultFileItem2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxDefaultFileItem2.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxDefaultFileItem2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxDefaultFileItem2.Location = New System.Drawing.Point(48, 104)
        Me.TextBoxDefaultFileItem2.MaxLength = 8
        Me.TextBoxDefaultFileItem2.Name = "TextBoxDefaultFileItem2"
        Me.TextBoxDefaultFileItem2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxDefaultFileItem2.Size = New System.Drawing.Size(248, 19)
        Me.TextBoxDefaultFileItem2.TabIndex = 165
        Me.TextBoxDefaultFileItem2.Text = "SEEM_AGC_TABLE (PHASE-005E)"
        Me.TextBoxDefaultFileItem2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxDefaultFileItem1
        '
        Me.TextBoxDefaultFileItem1.AcceptsReturn = True
        Me.TextBoxDefaultFileItem1.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxDefaultFileItem1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxDefaultFileItem1.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxDefaultFileItem1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxDefaultFileItem1.Location = New System.Drawing.Point(48, 80)
        Me.TextBoxDefaultFileItem1.MaxLength = 8
        Me.TextBoxDefaultFileItem1.Name = "TextBoxDefaultFileItem1"
        Me.TextBoxDefaultFileItem1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxDefaultFileItem1.Size = New System.Drawing.Size(248, 19)
        Me.TextBoxDefaultFileItem1.TabIndex = 164
        Me.TextBoxDefaultFileItem1.Text = "SEEM_PA_CAL (PHASE-005B)"
        Me.TextBoxDefaultFileItem1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxDefaultFileItem6End
        '
        Me.TextBoxDefaultFileItem6End.AcceptsReturn = True
        Me.TextBoxDefaultFileItem6End.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxDefaultFileItem6End.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxDefaultFileItem6End.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxDefaultFileItem6End.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxDefaultFileItem6End.Location = New System.Drawing.Point(344, 200)
        Me.TextBoxDefaultFileItem6End.MaxLength = 0
        Me.TextBoxDefaultFileItem6End.Name = "TextBoxDefaultFileItem6End"
        Me.TextBoxDefaultFileItem6End.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxDefaultFileItem6End.Size = New System.Drawing.Size(32, 19)
        Me.TextBoxDefaultFileItem6End.TabIndex = 163
        Me.TextBoxDefaultFileItem6End.Text = "8"
        Me.TextBoxDefaultFileItem6End.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxDefaultFileItem6Start
        '
        Me.TextBoxDefaultFileItem6Start.AcceptsReturn = True
        Me.TextBoxDefaultFileItem6Start.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxDefaultFileItem6Start.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxDefaultFileItem6Start.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxDefaultFileItem6Start.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxDefaultFileItem6Start.Location = New System.Drawing.Point(304, 200)
        Me.TextBoxDefaultFileItem6Start.MaxLength = 8
        Me.TextBoxDefaultFileItem6Start.Name = "TextBoxDefaultFileItem6Start"
        Me.TextBoxDefaultFileItem6Start.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxDefaultFileItem6Start.Size = New System.Drawing.Size(32, 19)
        Me.TextBoxDefaultFileItem6Start.TabIndex = 162
        Me.TextBoxDefaultFileItem6Start.Text = "1"
        Me.TextBoxDefaultFileItem6Start.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxDefaultFileItem5End
        '
        Me.TextBoxDefaultFileItem5End.AcceptsReturn = True
        Me.TextBoxDefaultFileItem5End.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxDefaultFileItem5End.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxDefaultFileItem5End.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxDefaultFileItem5End.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxDefaultFileItem5End.Location = New System.Drawing.Point(344, 176)
        Me.TextBoxDefaultFileItem5End.MaxLength = 0
        Me.TextBoxDefaultFileItem5End.Name = "TextBoxDefaultFileItem5End"
        Me.TextBoxDefaultFileItem5End.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxDefaultFileItem5End.Size = New System.Drawing.Size(32, 19)
        Me.TextBoxDefaultFileItem5End.TabIndex = 161
        Me.TextBoxDefaultFileItem5End.Text = "4"
        Me.TextBoxDefaultFileItem5End.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxDefaultFileItem5Start
        '
        Me.TextBoxDefaultFileItem5Start.AcceptsReturn = True
        Me.TextBoxDefaultFileItem5Start.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxDefaultFileItem5Start.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxDefaultFileItem5Start.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxDefaultFileItem5Start.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxDefaultFileItem5Start.Location = New System.Drawing.Point(304, 176)
        Me.TextBoxDefaultFileItem5Start.MaxLength = 8
        Me.TextBoxDefaultFileItem5Start.Name = "TextBoxDefaultFileItem5Start"
        Me.TextBoxDefaultFileItem5Start.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxDefaultFileItem5Start.Size = New System.Drawing.Size(32, 19)
        Me.TextBoxDefaultFileItem5Start.TabIndex = 160
        Me.TextBoxDefaultFileItem5Start.Text = "1"
        Me.TextBoxDefaultFileItem5Start.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxDefaultFileItem4End
        '
        Me.TextBoxDefaultFileItem4End.AcceptsReturn = True
        Me.TextBoxDefaultFileItem4End.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxDefaultFileItem4End.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxDefaultFileItem4End.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxDefaultFileItem4End.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxDefaultFileItem4End.Location = New System.Drawing.Point(344, 152)
        Me.TextBoxDefaultFileItem4End.MaxLength = 0
        Me.TextBoxDefaultFileItem4End.Name = "TextBoxDefaultFileItem4End"
        Me.TextBoxDefaultFileItem4End.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxDefaultFileItem4End.Size = New System.Drawing.Size(32, 19)
        Me.TextBoxDefaultFileItem4End.TabIndex = 159
        Me.TextBoxDefaultFileItem4End.Text = "8"
        Me.TextBoxDefaultFileItem4End.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxDefaultFileItem4Start
        '
        Me.TextBoxDefaultFileItem4Start.AcceptsReturn = True
        Me.TextBoxDefaultFileItem4Start.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxDefaultFileItem4Start.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxDefaultFileItem4Start.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxDefaultFileItem4Start.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxDefaultFileItem4Start.Location = New System.Drawing.Point(304, 152)
        Me.TextBoxDefaultFileItem4Start.MaxLength = 8
        Me.TextBoxDefaultFileItem4Start.Name = "TextBoxDefaultFileItem4Start"
        Me.TextBoxDefaultFileItem4Start.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxDefaultFileItem4Start.Size = New System.Drawing.Size(32, 19)
        Me.TextBoxDefaultFileItem4Start.TabIndex = 158
        Me.TextBoxDefaultFileItem4Start.Text = "1"
        Me.TextBoxDefaultFileItem4Start.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxDefaultFileItem3End
        '
        Me.TextBoxDefaultFileItem3End.AcceptsReturn = True
        Me.TextBoxDefaultFileItem3End.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxDefaultFileItem3End.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxDefaultFileItem3End.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxDefaultFileItem3End.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxDefaultFileItem3End.Location = New System.Drawing.Point(344, 128)
        Me.TextBoxDefaultFileItem3End.MaxLength = 0
        Me.TextBoxDefaultFileItem3End.Name = "TextBoxDefaultFileItem3End"
        Me.TextBoxDefaultFileItem3End.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxDefaultFileItem3End.Size = New System.Drawing.Size(32, 19)
        Me.TextBoxDefaultFileItem3End.TabIndex = 157
        Me.TextBoxDefaultFileItem3End.Text = "1"
        Me.TextBoxDefaultFileItem3End.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxDefaultFileItem3Start
        '
        Me.TextBoxDefaultFileItem3Start.AcceptsReturn = True
        Me.TextBoxDefaultFileItem3Start.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxDefaultFileItem3Start.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxDefaultFileItem3Start.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxDefaultFileItem3Start.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxDefaultFileItem3Start.Location = New System.Drawing.Point(304, 128)
        Me.TextBoxDefaultFileItem3Start.MaxLength = 8
        Me.TextBoxDefaultFileItem3Start.Name = "TextBoxDefaultFileItem3Start"
        Me.TextBoxDefaultFileItem3Start.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxDefaultFileItem3Start.Size = New System.Drawing.Size(32, 19)
        Me.TextBoxDefaultFileItem3Start.TabIndex = 156
        Me.TextBoxDefaultFileItem3Start.Text = "1"
        Me.TextBoxDefaultFileItem3Start.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxDefaultFileItem2End
        '
        Me.TextBoxDefaultFileItem2End.AcceptsReturn = True
        Me.TextBoxDefaultFileItem2End.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxDefaultFileItem2End.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxDefaultFileItem2End.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxDefaultFileItem2End.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxDefaultFileItem2End.Location = New System.Drawing.Point(344, 104)
        Me.TextBoxDefaultFileItem2End.MaxLength = 0
        Me.TextBoxDefaultFileItem2End.Name = "TextBoxDefaultFileItem2End"
        Me.TextBoxDefaultFileItem2End.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxDefaultFileItem2End.Size = New System.Drawing.Size(32, 19)
        Me.TextBoxDefaultFileItem2End.TabIndex = 155
        Me.TextBoxDefaultFileItem2End.Text = "4"
        Me.TextBoxDefaultFileItem2End.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxDefaultFileItem2Start
        '
        Me.TextBoxDefaultFileItem2Start.AcceptsReturn = True
        Me.TextBoxDefaultFileItem2Start.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxDefaultFileItem2Start.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxDefaultFileItem2Start.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxDefaultFileItem2Start.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxDefaultFileItem2Start.Location = New System.Drawing.Point(304, 104)
        Me.TextBoxDefaultFileItem2Start.MaxLength = 8
        Me.TextBoxDefaultFileItem2Start.Name = "TextBoxDefaultFileItem2Start"
        Me.TextBoxDefaultFileItem2Start.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxDefaultFileItem2Start.Size = New System.Drawing.Size(32, 19)
        Me.TextBoxDefaultFileItem2Start.TabIndex = 154
        Me.TextBoxDefaultFileItem2Start.Text = "1"
        Me.TextBoxDefaultFileItem2Start.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBoxDefaultFileItem6
        '
        Me.CheckBoxDefaultFileItem6.Checked = True
        Me.CheckBoxDefaultFileItem6.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxDefaultFileItem6.Location = New System.Drawing.Point(24, 200)
        Me.CheckBoxDefaultFileItem6.Name = "CheckBoxDefaultFileItem6"
        Me.CheckBoxDefaultFileItem6.Size = New System.Drawing.Size(16, 16)
        Me.CheckBoxDefaultFileItem6.TabIndex = 152
        '
        'CheckBoxDefaultFileItem5
        '
        Me.CheckBoxDefaultFileItem5.Checked = True
        Me.CheckBoxDefaultFileItem5.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxDefaultFileItem5.Location = New System.Drawing.Point(24, 176)
        Me.CheckBoxDefaultFileItem5.Name = "CheckBoxDefaultFileItem5"
        Me.CheckBoxDefaultFileItem5.Size = New System.Drawing.Size(16, 16)
        Me.CheckBoxDefaultFileItem5.TabIndex = 150
        '
        'CheckBoxDefaultFileItem4
        '
        Me.CheckBoxDefaultFileItem4.Checked = True
        Me.CheckBoxDefaultFileItem4.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxDefaultFileItem4.Location = New System.Drawing.Point(24, 152)
        Me.CheckBoxDefaultFileItem4.Name = "CheckBoxDefaultFileItem4"
        Me.CheckBoxDefaultFileItem4.Size = New System.Drawing.Size(16, 16)
        Me.CheckBoxDefaultFileItem4.TabIndex = 148
        '
        'CheckBoxDefaultFileItem3
        '
        Me.CheckBoxDefaultFileItem3.Checked = True
        Me.CheckBoxDefaultFileItem3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxDefaultFileItem3.Location = New System.Drawing.Point(24, 128)
        Me.CheckBoxDefaultFileItem3.Name = "CheckBoxDefaultFileItem3"
        Me.CheckBoxDefaultFileItem3.Size = New System.Drawing.Size(16, 16)
        Me.CheckBoxDefaultFileItem3.TabIndex = 146
        '
        'LabelDefaultFileStopRecord
        '
        Me.LabelDefaultFileStopRecord.Location = New System.Drawing.Point(344, 48)
        Me.LabelDefaultFileStopRecord.Name = "LabelDefaultFileStopRecord"
        Me.LabelDefaultFileStopRecord.Size = New System.Drawing.Size(40, 28)
        Me.LabelDefaultFileStopRecord.TabIndex = 144
        Me.LabelDefaultFileStopRecord.Text = "Stop Record"
        '
        'LabelDefaultFileStartRecord
        '
        Me.LabelDefaultFileStartRecord.Location = New System.Drawing.Point(304, 48)
        Me.LabelDefaultFileStartRecord.Name = "LabelDefaultFileStartRecord"
        Me.LabelDefaultFileStartRecord.Size = New System.Drawing.Size(40, 28)
        Me.LabelDefaultFileStartRecord.TabIndex = 143
        Me.LabelDefaultFileStartRecord.Text = "Start Record"
        '
        'CheckBoxDefaultFileItem2
        '
        Me.CheckBoxDefaultFileItem2.Checked = True
        Me.CheckBoxDefaultFileItem2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxDefaultFileItem2.Location = New System.Drawing.Point(24, 104)
        Me.CheckBoxDefaultFileItem2.Name = "CheckBoxDefaultFileItem2"
        Me.CheckBoxDefaultFileItem2.Size = New System.Drawing.Size(16, 16)
        Me.CheckBoxDefaultFileItem2.TabIndex = 124
        '
        'CheckBoxDefaultFileItem1
        '
        Me.CheckBoxDefaultFileItem1.Checked = True
        Me.CheckBoxDefaultFileItem1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxDefaultFileItem1.Location = New System.Drawing.Point(24, 80)
        Me.CheckBoxDefaultFileItem1.Name = "CheckBoxDefaultFileItem1"
        Me.CheckBoxDefaultFileItem1.Size = New System.Drawing.Size(16, 16)
        Me.CheckBoxDefaultFileItem1.TabIndex = 122
        '
        'ButtonDefaultFileReadandSave
        '
        Me.ButtonDefaultFileReadandSave.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonDefaultFileReadandSave.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonDefaultFileReadandSave.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonDefaultFileReadandSave.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonDefaultFileReadandSave.Location = New System.Drawing.Point(32, 48)
        Me.ButtonDefaultFileReadandSave.Name = "ButtonDefaultFileReadandSave"
        Me.ButtonDefaultFileReadandSave.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonDefaultFileReadandSave.Size = New System.Drawing.Size(208, 20)
        Me.ButtonDefaultFileReadandSave.TabIndex = 121
        Me.ButtonDefaultFileReadandSave.Text = "Read from Phone and create default file"
        Me.ButtonDefaultFileReadandSave.UseVisualStyleBackColor = False
        '
        'TextBoxDefaultFileItem1End
        '
        Me.TextBoxDefaultFileItem1End.AcceptsReturn = True
        Me.TextBoxDefaultFileItem1End.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxDefaultFileItem1End.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxDefaultFileItem1End.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxDefaultFileItem1End.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxDefaultFileItem1End.Location = New System.Drawing.Point(344, 80)
        Me.TextBoxDefaultFileItem1End.MaxLength = 0
        Me.TextBoxDefaultFileItem1End.Name = "TextBoxDefaultFileItem1End"
        Me.TextBoxDefaultFileItem1End.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxDefaultFileItem1End.Size = New System.Drawing.Size(32, 19)
        Me.TextBoxDefaultFileItem1End.TabIndex = 100
        Me.TextBoxDefaultFileItem1End.Text = "8"
        Me.TextBoxDefaultFileItem1End.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxDefaultFileItem1Start
        '
        Me.TextBoxDefaultFileItem1Start.AcceptsReturn = True
        Me.TextBoxDefaultFileItem1Start.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxDefaultFileItem1Start.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxDefaultFileItem1Start.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxDefaultFileItem1Start.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxDefaultFileItem1Start.Location = New System.Drawing.Point(304, 80)
        Me.TextBoxDefaultFileItem1Start.MaxLength = 8
        Me.TextBoxDefaultFileItem1Start.Name = "TextBoxDefaultFileItem1Start"
        Me.TextBoxDefaultFileItem1Start.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxDefaultFileItem1Start.Size = New System.Drawing.Size(32, 19)
        Me.TextBoxDefaultFileItem1Start.TabIndex = 55
        Me.TextBoxDefaultFileItem1Start.Text = "1"
        Me.TextBoxDefaultFileItem1Start.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBoxRDWR_REG
        '
        Me.GroupBoxRDWR_REG.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBoxRDWR_REG.Controls.Add(Me.ComboBoxRDWR_REGRegistryHandle)
        Me.GroupBoxRDWR_REG.Controls.Add(Me.TextBoxRDWR_REGData)
        Me.GroupBoxRDWR_REG.Controls.Add(Me.LabelRDWR_REGData)
        Me.GroupBoxRDWR_REG.Controls.Add(Me.TextBoxRDWR_REGKey)
        Me.GroupBoxRDWR_REG.Controls.Add(Me.LabelRDWR_REGKey)
        Me.GroupBoxRDWR_REG.Controls.Add(Me.TextBoxRDWR_REGPath)
        Me.GroupBoxRDWR_REG.Controls.Add(Me.LabelRDWR_REGPath)
        Me.GroupBoxRDWR_REG.Controls.Add(Me.ComboBoxRDWR_REGDataType)
        Me.GroupBoxRDWR_REG.Controls.Add(Me.GroupBoxRDWR_REGSubAction)
        Me.GroupBoxRDWR_REG.Controls.Add(Me.ButtonRDWR_REG)
        Me.GroupBoxRDWR_REG.Controls.Add(Me.GroupBoxRDWR_REGAction)
        Me.GroupBoxRDWR_REG.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxRDWR_REG.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBoxRDWR_REG.Location = New System.Drawing.Point(360, 374)
        Me.GroupBoxRDWR_REG.Name = "GroupBoxRDWR_REG"
        Me.GroupBoxRDWR_REG.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBoxRDWR_REG.Size = New System.Drawing.Size(452, 153)
        Me.GroupBoxRDWR_REG.TabIndex = 118
        Me.GroupBoxRDWR_REG.TabStop = False
        Me.GroupBoxRDWR_REG.Text = "RDWR_REG"
        '
        'ComboBoxRDWR_REGRegistryHandle
        '
        Me.ComboBoxRDWR_REGRegistryHandle.Items.AddRange(New Object() {"00 - HKEY_CLASSES_ROOT", "01 - HKEY_CURRENT_USER", "02 - HKEY_LOCAL_MACHINE", "03 - HKEY_USERS"})
        Me.ComboBoxRDWR_REGRegistryHandle.Location = New System.Drawing.Point(8, 87)
        Me.ComboBoxRDWR_REGRegistryHandle.Name = "ComboBoxRDWR_REGRegistryHandle"
        Me.ComboBoxRDWR_REGRegistryHandle.Size = New System.Drawing.Size(184, 21)
        Me.ComboBoxRDWR_REGRegistryHandle.TabIndex = 91
        Me.ComboBoxRDWR_REGRegistryHandle.Text = "Select Registry Handle"
        '
        'TextBoxRDWR_REGData
        '
        Me.TextBoxRDWR_REGData.AcceptsReturn = True
        Me.TextBoxRDWR_REGData.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxRDWR_REGData.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxRDWR_REGData.Enabled = False
        Me.TextBoxRDWR_REGData.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxRDWR_REGData.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxRDWR_REGData.Location = New System.Drawing.Point(271, 64)
        Me.TextBoxRDWR_REGData.MaxLength = 0
        Me.TextBoxRDWR_REGData.Name = "TextBoxRDWR_REGData"
        Me.TextBoxRDWR_REGData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxRDWR_REGData.Size = New System.Drawing.Size(168, 20)
        Me.TextBoxRDWR_REGData.TabIndex = 89
        '
        'LabelRDWR_REGData
        '
        Me.LabelRDWR_REGData.BackColor = System.Drawing.SystemColors.Control
        Me.LabelRDWR_REGData.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelRDWR_REGData.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRDWR_REGData.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelRDWR_REGData.Location = New System.Drawing.Point(223, 56)
        Me.LabelRDWR_REGData.Name = "LabelRDWR_REGData"
        Me.LabelRDWR_REGData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelRDWR_REGData.Size = New System.Drawing.Size(40, 32)
        Me.LabelRDWR_REGData.TabIndex = 90
        Me.LabelRDWR_REGData.Text = "Data:"
        Me.LabelRDWR_REGData.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBoxRDWR_REGKey
        '
        Me.TextBoxRDWR_REGKey.AcceptsReturn = True
        Me.TextBoxRDWR_REGKey.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxRDWR_REGKey.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxRDWR_REGKey.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxRDWR_REGKey.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxRDWR_REGKey.Location = New System.Drawing.Point(271, 40)
        Me.TextBoxRDWR_REGKey.MaxLength = 0
        Me.TextBoxRDWR_REGKey.Name = "TextBoxRDWR_REGKey"
        Me.TextBoxRDWR_REGKey.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxRDWR_REGKey.Size = New System.Drawing.Size(168, 20)
        Me.TextBoxRDWR_REGKey.TabIndex = 87
        Me.TextBoxRDWR_REGKey.Text = "REG_NAME"
        '
        'LabelRDWR_REGKey
        '
        Me.LabelRDWR_REGKey.BackColor = System.Drawing.SystemColors.Control
        Me.LabelRDWR_REGKey.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelRDWR_REGKey.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRDWR_REGKey.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelRDWR_REGKey.Location = New System.Drawing.Point(223, 40)
        Me.LabelRDWR_REGKey.Name = "LabelRDWR_REGKey"
        Me.LabelRDWR_REGKey.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelRDWR_REGKey.Size = New System.Drawing.Size(40, 16)
        Me.LabelRDWR_REGKey.TabIndex = 88
        Me.LabelRDWR_REGKey.Text = "Key:"
        Me.LabelRDWR_REGKey.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBoxRDWR_REGPath
        '
        Me.TextBoxRDWR_REGPath.AcceptsReturn = True
        Me.TextBoxRDWR_REGPath.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxRDWR_REGPath.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxRDWR_REGPath.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxRDWR_REGPath.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxRDWR_REGPath.Location = New System.Drawing.Point(271, 16)
        Me.TextBoxRDWR_REGPath.MaxLength = 0
        Me.TextBoxRDWR_REGPath.Name = "TextBoxRDWR_REGPath"
        Me.TextBoxRDWR_REGPath.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxRDWR_REGPath.Size = New System.Drawing.Size(168, 20)
        Me.TextBoxRDWR_REGPath.TabIndex = 85
        Me.TextBoxRDWR_REGPath.Text = "\SOFTWARE\Config\General"
        '
        'LabelRDWR_REGPath
        '
        Me.LabelRDWR_REGPath.BackColor = System.Drawing.SystemColors.Control
        Me.LabelRDWR_REGPath.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelRDWR_REGPath.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRDWR_REGPath.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelRDWR_REGPath.Location = New System.Drawing.Point(223, 16)
        Me.LabelRDWR_REGPath.Name = "LabelRDWR_REGPath"
        Me.LabelRDWR_REGPath.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelRDWR_REGPath.Size = New System.Drawing.Size(40, 16)
        Me.LabelRDWR_REGPath.TabIndex = 86
        Me.LabelRDWR_REGPath.Text = "Path:"
        Me.LabelRDWR_REGPath.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ComboBoxRDWR_REGDataType
        '
        Me.ComboBoxRDWR_REGDataType.Enabled = False
        Me.ComboBoxRDWR_REGDataType.Items.AddRange(New Object() {"00 - REG_BINARY", "01 - REG_DWORD", "02 - REG_DWORD_LITTLE_ENDIAN", "03 - REG_DWORD_BIG_ENDIAN", "04 - REG_EXPAND_SIZ", "05 - REG_LINK", "06 - REG_MULTI_SZ", "07 - REG_NONE", "08 - REG_RESOURCE_LIST", "09 - REG_SZ"})
        Me.ComboBoxRDWR_REGDataType.Location = New System.Drawing.Point(8, 111)
        Me.ComboBoxRDWR_REGDataType.Name = "ComboBoxRDWR_REGDataType"
        Me.ComboBoxRDWR_REGDataType.Size = New System.Drawing.Size(184, 21)
        Me.ComboBoxRDWR_REGDataType.TabIndex = 84
        Me.ComboBoxRDWR_REGDataType.Text = "Select Data Type"
        '
        'GroupBoxRDWR_REGSubAction
        '
        Me.GroupBoxRDWR_REGSubAction.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBoxRDWR_REGSubAction.Controls.Add(Me.RadioButtonRDWR_REGSubActionExisting)
        Me.GroupBoxRDWR_REGSubAction.Controls.Add(Me.RadioButtonRDWR_REGSubActionNew)
        Me.GroupBoxRDWR_REGSubAction.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxRDWR_REGSubAction.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBoxRDWR_REGSubAction.Location = New System.Drawing.Point(72, 16)
        Me.GroupBoxRDWR_REGSubAction.Name = "GroupBoxRDWR_REGSubAction"
        Me.GroupBoxRDWR_REGSubAction.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBoxRDWR_REGSubAction.Size = New System.Drawing.Size(80, 57)
        Me.GroupBoxRDWR_REGSubAction.TabIndex = 83
        Me.GroupBoxRDWR_REGSubAction.TabStop = False
        Me.GroupBoxRDWR_REGSubAction.Text = "Sub Action"
        '
        'RadioButtonRDWR_REGSubActionExisting
        '
        Me.RadioButtonRDWR_REGSubActionExisting.BackColor = System.Drawing.SystemColors.Control
        Me.RadioButtonRDWR_REGSubActionExisting.Checked = True
        Me.RadioButtonRDWR_REGSubActionExisting.Cursor = System.Windows.Forms.Cursors.Default
        Me.RadioButtonRDWR_REGSubActionExisting.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButtonRDWR_REGSubActionExisting.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButtonRDWR_REGSubActionExisting.Location = New System.Drawing.Point(8, 32)
        Me.RadioButtonRDWR_REGSubActionExisting.Name = "RadioButtonRDWR_REGSubActionExisting"
        Me.RadioButtonRDWR_REGSubActionExisting.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RadioButtonRDWR_REGSubActionExisting.Size = New System.Drawing.Size(64, 17)
        Me.RadioButtonRDWR_REGSubActionExisting.TabIndex = 85
        Me.RadioButtonRDWR_REGSubActionExisting.TabStop = True
        Me.RadioButtonRDWR_REGSubActionExisting.Text = "Existing"
        Me.RadioButtonRDWR_REGSubActionExisting.UseVisualStyleBackColor = False
        '
        'RadioButtonRDWR_REGSubActionNew
        '
        Me.RadioButtonRDWR_REGSubActionNew.BackColor = System.Drawing.SystemColors.Control
        Me.RadioButtonRDWR_REGSubActionNew.Cursor = System.Windows.Forms.Cursors.Default
        Me.RadioButtonRDWR_REGSubActionNew.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButtonRDWR_REGSubActionNew.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButtonRDWR_REGSubActionNew.Location = New System.Drawing.Point(8, 16)
        Me.RadioButtonRDWR_REGSubActionNew.Name = "RadioButtonRDWR_REGSubActionNew"
        Me.RadioButtonRDWR_REGSubActionNew.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RadioButtonRDWR_REGSubActionNew.Size = New System.Drawing.Size(49, 17)
        Me.RadioButtonRDWR_REGSubActionNew.TabIndex = 84
        Me.RadioButtonRDWR_REGSubActionNew.Text = "New"
        Me.RadioButtonRDWR_REGSubActionNew.UseVisualStyleBackColor = False
        '
        'ButtonRDWR_REG
        '
        Me.ButtonRDWR_REG.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonRDWR_REG.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonRDWR_REG.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonRDWR_REG.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonRDWR_REG.Location = New System.Drawing.Point(304, 111)
        Me.ButtonRDWR_REG.Name = "ButtonRDWR_REG"
        Me.ButtonRDWR_REG.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonRDWR_REG.Size = New System.Drawing.Size(57, 19)
        Me.ButtonRDWR_REG.TabIndex = 79
        Me.ButtonRDWR_REG.Text = "Execute"
        Me.ButtonRDWR_REG.UseVisualStyleBackColor = False
        '
        'GroupBoxRDWR_REGAction
        '
        Me.GroupBoxRDWR_REGAction.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBoxRDWR_REGAction.Controls.Add(Me.RadioButtonRDWR_REGActionWrite)
        Me.GroupBoxRDWR_REGAction.Controls.Add(Me.RadioButtonRDWR_REGActionRead)
        Me.GroupBoxRDWR_REGAction.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxRDWR_REGAction.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBoxRDWR_REGAction.Location = New System.Drawing.Point(8, 16)
        Me.GroupBoxRDWR_REGAction.Name = "GroupBoxRDWR_REGAction"
        Me.GroupBoxRDWR_REGAction.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBoxRDWR_REGAction.Size = New System.Drawing.Size(64, 57)
        Me.GroupBoxRDWR_REGAction.TabIndex = 76
        Me.GroupBoxRDWR_REGAction.TabStop = False
        Me.GroupBoxRDWR_REGAction.Text = "Action"
        '
        'RadioButtonRDWR_REGActionWrite
        '
        Me.RadioButtonRDWR_REGActionWrite.BackColor = System.Drawing.SystemColors.Control
        Me.RadioButtonRDWR_REGActionWrite.Cursor = System.Windows.Forms.Cursors.Default
        Me.RadioButtonRDWR_REGActionWrite.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButtonRDWR_REGActionWrite.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButtonRDWR_REGActionWrite.Location = New System.Drawing.Point(8, 32)
        Me.RadioButtonRDWR_REGActionWrite.Name = "RadioButtonRDWR_REGActionWrite"
        Me.RadioButtonRDWR_REGActionWrite.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RadioButtonRDWR_REGActionWrite.Size = New System.Drawing.Size(48, 17)
        Me.RadioButtonRDWR_REGActionWrite.TabIndex = 78
        Me.RadioButtonRDWR_REGActionWrite.TabStop = True
        Me.RadioButtonRDWR_REGActionWrite.Text = "Write"
        Me.RadioButtonRDWR_REGActionWrite.UseVisualStyleBackColor = False
        '
        'RadioButtonRDWR_REGActionRead
        '
        Me.RadioButtonRDWR_REGActionRead.BackColor = System.Drawing.SystemColors.Control
        Me.RadioButtonRDWR_REGActionRead.Checked = True
        Me.RadioButtonRDWR_REGActionRead.Cursor = System.Windows.Forms.Cursors.Default
        Me.RadioButtonRDWR_REGActionRead.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButtonRDWR_REGActionRead.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButtonRDWR_REGActionRead.Location = New System.Drawing.Point(8, 16)
        Me.RadioButtonRDWR_REGActionRead.Name = "RadioButtonRDWR_REGActionRead"
        Me.RadioButtonRDWR_REGActionRead.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RadioButtonRDWR_REGActionRead.Size = New System.Drawing.Size(50, 17)
        Me.RadioButtonRDWR_REGActionRead.TabIndex = 77
        Me.RadioButtonRDWR_REGActionRead.TabStop = True
        Me.RadioButtonRDWR_REGActionRead.Text = "Read"
        Me.RadioButtonRDWR_REGActionRead.UseVisualStyleBackColor = False
        '
        'FormGSM_4
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(913, 530)
        Me.Controls.Add(Me.GroupBoxRDWR_REG)
        Me.Controls.Add(Me.GroupBoxDefaultFileCreator)
        Me.Controls.Add(Me.frmLongStat)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Location = New System.Drawing.Point(3, 173)
        Me.Name = "FormGSM_4"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Form1"
        Me.frmLongStat.ResumeLayout(False)
        Me.GroupBoxDefaultFileCreator.ResumeLayout(False)
        Me.GroupBoxRDWR_REG.ResumeLayout(False)
        Me.GroupBoxRDWR_REG.PerformLayout()
        Me.GroupBoxRDWR_REGSubAction.ResumeLayout(False)
        Me.GroupBoxRDWR_REGAction.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
