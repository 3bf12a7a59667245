Partial Public Class Form3GSM_GSM_3
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.GroupBoxSWT_RF = New System.Windows.Forms.GroupBox
        Me.ButtonSWT_RFOn = New System.Windows.Forms.Button
        Me.ButtonSWT_RFOff = New System.Windows.Forms.Button
        Me.GroupBoxBT = New System.Windows.Forms.GroupBox
        Me.TextBoxBTPollData = New System.Windows.Forms.TextBox
        Me.LabelBTPollData = New System.Windows.Forms.Label
        Me.ComboBoxBTParam = New System.Windows.Forms.ComboBox
        Me.TextBoxBTDataToRadio = New System.Windows.Forms.TextBox
        Me.TextBoxBTDataFromRadio = New System.Windows.Forms.TextBox
        Me.ButtonBT = New System.Windows.Forms.Button
        Me.CheckBoxBTPoll = New System.Windows.Forms.CheckBox
        Me.LabelBTDataFromRadio = New System.Windows.Forms.Label
        Me.LabelBTParam = New System.Windows.Forms.Label
        Me.LabelBTDataToRadio = New System.Windows.Forms.Label
        Me.GroupBoxTST_CAMERA = New System.Windows.Forms.GroupBox
        Me.ComboBoxTST_CAMERA = New System.Windows.Forms.ComboBox
        Me.TextBoxTST_CAMERAResponse = New System.Windows.Forms.TextBox
        Me.ButtonTST_CAMERA = New System.Windows.Forms.Button
        Me.TextBoxTST_CAMERASupportingData = New System.Windows.Forms.TextBox
        Me.LabelTST_CAMERAResponse = New System.Windows.Forms.Label
        Me.LabelTST_CAMERASupportingData = New System.Windows.Forms.Label
        Me.GroupBoxSBSDY_LCK = New System.Windows.Forms.GroupBox
        Me.TextBoxSBSDY_LCKCode = New System.Windows.Forms.TextBox
        Me.TextBoxSBSDY_LCKStatus = New System.Windows.Forms.TextBox
        Me.ButtonSBSDY_LCK = New System.Windows.Forms.Button
        Me.ComboBoxSBSDY_LCK = New System.Windows.Forms.ComboBox
        Me.LabelSBSDY_LCKCode = New System.Windows.Forms.Label
        Me.LabelSBSDY_LCKStatus = New System.Windows.Forms.Label
        Me.GroupBoxPRG_OTP = New System.Windows.Forms.GroupBox
        Me.TextBoxPRG_OTPResults = New System.Windows.Forms.TextBox
        Me.LabelPRG_OTPResults = New System.Windows.Forms.Label
        Me.TextBoxPRG_OTPKeyContents = New System.Windows.Forms.TextBox
        Me.ComboBoxPRG_OTPFieldParameter = New System.Windows.Forms.ComboBox
        Me.ButtonPRG_OTP = New System.Windows.Forms.Button
        Me.ComboBoxPRG_OTPAction = New System.Windows.Forms.ComboBox
        Me.LabelPRG_OTPKeyContents = New System.Windows.Forms.Label
        Me.GroupBoxWLAN = New System.Windows.Forms.GroupBox
        Me.TextBoxWLANPollData = New System.Windows.Forms.TextBox
        Me.LabelWLANPollData = New System.Windows.Forms.Label
        Me.CheckBoxWLANPollAfterCommand = New System.Windows.Forms.CheckBox
        Me.ComboBoxWLAN = New System.Windows.Forms.ComboBox
        Me.ButtonWLAN = New System.Windows.Forms.Button
        Me.TextBoxWLANDatafromRadio = New System.Windows.Forms.TextBox
        Me.TextBoxWLANDatatoRadio = New System.Windows.Forms.TextBox
        Me.LabelWLANDatatoRadio = New System.Windows.Forms.Label
        Me.LabelWLANDatafromRadio = New System.Windows.Forms.Label
        Me.GroupBoxRQBER = New System.Windows.Forms.GroupBox
        Me.TextBoxRQBERBitsInErrorPercent = New System.Windows.Forms.TextBox
        Me.TextBoxRQBERBitsCollected = New System.Windows.Forms.TextBox
        Me.TextBoxRQBERFramesInErrorPercent = New System.Windows.Forms.TextBox
        Me.ButtonRQBERPollOff = New System.Windows.Forms.Button
        Me.ButtonRQBERPollOn = New System.Windows.Forms.Button
        Me.ButtonRQBER = New System.Windows.Forms.Button
        Me.TextBoxRQBERBits = New System.Windows.Forms.TextBox
        Me.TextBoxRQBERFramesError = New System.Windows.Forms.TextBox
        Me.TextBoxRQBERFramesCollected = New System.Windows.Forms.TextBox
        Me.LabelRQBERBitsInErrorPercent = New System.Windows.Forms.Label
        Me.LabelRQBERBitsCollected = New System.Windows.Forms.Label
        Me.LabelRQBERFramesInErrorPercent = New System.Windows.Forms.Label
        Me.LabelRQBERBits = New System.Windows.Forms.Label
        Me.LabelRQBERFramesError = New System.Windows.Forms.Label
        Me.LabelRQBERFramesCollected = New System.Windows.Forms.Label
        Me.GroupBoxVERIFY_EFUSE = New System.Windows.Forms.GroupBox
        Me.ButtonVERIFY_EFUSEReady2Ship = New System.Windows.Forms.Button
        Me.ButtonVERIFY_EFUSEPartSecure = New System.Windows.Forms.Button
        Me.GroupBoxVERIFY_PHASE = New System.Windows.Forms.GroupBox
        Me.TextBoxVERIFY_PHASEStoredCRC = New System.Windows.Forms.TextBox
        Me.TextBoxVERIFY_PHASECalcCRC = New System.Windows.Forms.TextBox
        Me.LabelVERIFY_PHASEStoredCRC = New System.Windows.Forms.Label
        Me.LabelVERIFY_PHASECalcCRC = New System.Windows.Forms.Label
        Me.RadioButtonVERIFY_PHASECalc = New System.Windows.Forms.RadioButton
        Me.RadioButtonVERIFY_PHASEVerify = New System.Windows.Forms.RadioButton
        Me.ButtonVERIFY_PHASE = New System.Windows.Forms.Button
        Me.GroupBoxRD_ID_3G = New System.Windows.Forms.GroupBox
        Me.ButtonRD_ID_3G = New System.Windows.Forms.Button
        Me.frmRawTestCommand = New System.Windows.Forms.GroupBox
        Me.chkRawPortPolling = New System.Windows.Forms.CheckBox
        Me.cmdExecuteRawCommand = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.RadioButtonATCommand = New System.Windows.Forms.RadioButton
        Me.RadioButtonTestCommand = New System.Windows.Forms.RadioButton
        Me.txtRawOut = New System.Windows.Forms.TextBox
        Me.LblRawInput = New System.Windows.Forms.Label
        Me.frmPKI_DATA_PROVISION = New System.Windows.Forms.GroupBox
        Me.ComboBoxPKI_DATA_PROVISIONPKIDataType = New System.Windows.Forms.ComboBox
        Me.cmdInternalTestMode = New System.Windows.Forms.Button
        Me.cmdVerifyKeyPairsNormal = New System.Windows.Forms.Button
        Me.cmdVerifyKeyPairsInternal = New System.Windows.Forms.Button
        Me.txtPKIResponse = New System.Windows.Forms.TextBox
        Me.lblPKIResponse = New System.Windows.Forms.Label
        Me.GroupBoxSTACK_DEBUG = New System.Windows.Forms.GroupBox
        Me.TextBoxSTACK_DEBUGOutput = New System.Windows.Forms.TextBox
        Me.TextBoxSTACK_DEBUGInput = New System.Windows.Forms.TextBox
        Me.LabelSTACK_DEBUGOutput = New System.Windows.Forms.Label
        Me.LabelSTACK_DEBUGInput = New System.Windows.Forms.Label
        Me.ButtonSTACK_DEBUG = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.TextBoxETMOutput = New System.Windows.Forms.TextBox
        Me.TextBoxETMInput = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.ButtonETM = New System.Windows.Forms.Button
        Me.frmHOB = New System.Windows.Forms.GroupBox
        Me.ButtonRetrieveHOBList = New System.Windows.Forms.Button
        Me.txtVerifyHOBRestore = New System.Windows.Forms.TextBox
        Me.cmdVerifyHOBRestore = New System.Windows.Forms.Button
        Me.txtHOBState = New System.Windows.Forms.TextBox
        Me.txtValidateBarker = New System.Windows.Forms.TextBox
        Me.txtSaveHOBToRFResults = New System.Windows.Forms.TextBox
        Me.txtSaveRFToHOBResults = New System.Windows.Forms.TextBox
        Me.cmdHOBState = New System.Windows.Forms.Button
        Me.cmdValidateBarker = New System.Windows.Forms.Button
        Me.cmdRestoreRFFromHOB = New System.Windows.Forms.Button
        Me.cmdSaveRFToHOB = New System.Windows.Forms.Button
        Me.GroupBoxSWT_RF.SuspendLayout()
        Me.GroupBoxBT.SuspendLayout()
        Me.GroupBoxTST_CAMERA.SuspendLayout()
        Me.GroupBoxSBSDY_LCK.SuspendLayout()
        Me.GroupBoxPRG_OTP.SuspendLayout()
        Me.GroupBoxWLAN.SuspendLayout()
        Me.GroupBoxRQBER.SuspendLayout()
        Me.GroupBoxVERIFY_EFUSE.SuspendLayout()
        Me.GroupBoxVERIFY_PHASE.SuspendLayout()
        Me.GroupBoxRD_ID_3G.SuspendLayout()
        Me.frmRawTestCommand.SuspendLayout()
        Me.frmPKI_DATA_PROVISION.SuspendLayout()
        Me.GroupBoxSTACK_DEBUG.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.frmHOB.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBoxSWT_RF
        '
        Me.GroupBoxSWT_RF.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBoxSWT_RF.Controls.Add(Me.ButtonSWT_RFOn)
        Me.GroupBoxSWT_RF.Controls.Add(Me.ButtonSWT_RFOff)
        Me.GroupBoxSWT_RF.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxSWT_RF.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBoxSWT_RF.Location = New System.Drawing.Point(160, 0)
        Me.GroupBoxSWT_RF.Name = "GroupBoxSWT_RF"
        Me.GroupBoxSWT_RF.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBoxSWT_RF.Size = New System.Drawing.Size(81, 73)
        Me.GroupBoxSWT_RF.TabIndex = 125
        Me.GroupBoxSWT_RF.TabStop = False
        Me.GroupBoxSWT_RF.Text = "SWT_RF"
        '
        'ButtonSWT_RFOn
        '
        Me.ButtonSWT_RFOn.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonSWT_RFOn.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonSWT_RFOn.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSWT_RFOn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonSWT_RFOn.Location = New System.Drawing.Point(16, 40)
        Me.ButtonSWT_RFOn.Name = "ButtonSWT_RFOn"
        Me.ButtonSWT_RFOn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonSWT_RFOn.Size = New System.Drawing.Size(53, 25)
        Me.ButtonSWT_RFOn.TabIndex = 17
        Me.ButtonSWT_RFOn.Text = "RF On"
        Me.ButtonSWT_RFOn.UseVisualStyleBackColor = False
        '
        'ButtonSWT_RFOff
        '
        Me.ButtonSWT_RFOff.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonSWT_RFOff.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonSWT_RFOff.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSWT_RFOff.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonSWT_RFOff.Location = New System.Drawing.Point(16, 16)
        Me.ButtonSWT_RFOff.Name = "ButtonSWT_RFOff"
        Me.ButtonSWT_RFOff.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonSWT_RFOff.Size = New System.Drawing.Size(53, 25)
        Me.ButtonSWT_RFOff.TabIndex = 18
        Me.ButtonSWT_RFOff.Text = "RF Off"
        Me.ButtonSWT_RFOff.UseVisualStyleBackColor = False
        '
        'GroupBoxBT
        '
        Me.GroupBoxBT.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBoxBT.Controls.Add(Me.TextBoxBTPollData)
        Me.GroupBoxBT.Controls.Add(Me.LabelBTPollData)
        Me.GroupBoxBT.Controls.Add(Me.ComboBoxBTParam)
        Me.GroupBoxBT.Controls.Add(Me.TextBoxBTDataToRadio)
        Me.GroupBoxBT.Controls.Add(Me.TextBoxBTDataFromRadio)
        Me.GroupBoxBT.Controls.Add(Me.ButtonBT)
        Me.GroupBoxBT.Controls.Add(Me.CheckBoxBTPoll)
        Me.GroupBoxBT.Controls.Add(Me.LabelBTDataFromRadio)
        Me.GroupBoxBT.Controls.Add(Me.LabelBTParam)
        Me.GroupBoxBT.Controls.Add(Me.LabelBTDataToRadio)
        Me.GroupBoxBT.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxBT.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBoxBT.Location = New System.Drawing.Point(640, 148)
        Me.GroupBoxBT.Name = "GroupBoxBT"
        Me.GroupBoxBT.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBoxBT.Size = New System.Drawing.Size(264, 184)
        Me.GroupBoxBT.TabIndex = 148
        Me.GroupBoxBT.TabStop = False
        Me.GroupBoxBT.Text = "BT"
        '
        'TextBoxBTPollData
        '
        Me.TextBoxBTPollData.AcceptsReturn = True
        Me.TextBoxBTPollData.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxBTPollData.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxBTPollData.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxBTPollData.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxBTPollData.Location = New System.Drawing.Point(80, 144)
        Me.TextBoxBTPollData.MaxLength = 0
        Me.TextBoxBTPollData.Multiline = True
        Me.TextBoxBTPollData.Name = "TextBoxBTPollData"
        Me.TextBoxBTPollData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxBTPollData.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.TextBoxBTPollData.Size = New System.Drawing.Size(161, 37)
        Me.TextBoxBTPollData.TabIndex = 104
        Me.TextBoxBTPollData.WordWrap = False
        '
        'LabelBTPollData
        '
        Me.LabelBTPollData.BackColor = System.Drawing.SystemColors.Control
        Me.LabelBTPollData.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelBTPollData.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelBTPollData.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelBTPollData.Location = New System.Drawing.Point(8, 144)
        Me.LabelBTPollData.Name = "LabelBTPollData"
        Me.LabelBTPollData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelBTPollData.Size = New System.Drawing.Size(70, 17)
        Me.LabelBTPollData.TabIndex = 105
        Me.LabelBTPollData.Text = "Poll Data:"
        Me.LabelBTPollData.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ComboBoxBTParam
        '
        Me.ComboBoxBTParam.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBoxBTParam.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBoxBTParam.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxBTParam.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxBTParam.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBoxBTParam.Items.AddRange(New Object() {"01 - HCI Command", "02 - HCI ACL Data", "80 - No test mode", "81 - HCI test mode", "82 - L2CAP test mode", "83 - BT trans test mode", "84 - Start BT, Test Firmware", "85 - Start BT, Normal Firmware", "86 - Terminate BT", "87 - Set BT_WAKE pin Assert", "88 - Set BT_WAKE pin Disassert", "89 - Read BT_HT_WAKE pin", "11 - HCI Command", "12 - HCI ACL Data", "90 - No test mode", "91 - HCI test mode", "92 - L2CAP test mode", "93 - BT trans test mode", "94 - Start BT, Test Firmware", "95 - Start BT, Normal Firmware", "96 - Terminate BT", "97 - Set BT_WAKE pin Assert", "98 - Set BT_WAKE pin Disassert", "99 - Read BT_HT_WAKE pin", "FF - (Manual Entry)"})
        Me.ComboBoxBTParam.Location = New System.Drawing.Point(56, 14)
        Me.ComboBoxBTParam.Name = "ComboBoxBTParam"
        Me.ComboBoxBTParam.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBoxBTParam.Size = New System.Drawing.Size(145, 21)
        Me.ComboBoxBTParam.TabIndex = 26
        '
        'TextBoxBTDataToRadio
        '
        Me.TextBoxBTDataToRadio.AcceptsReturn = True
        Me.TextBoxBTDataToRadio.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxBTDataToRadio.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxBTDataToRadio.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxBTDataToRadio.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxBTDataToRadio.Location = New System.Drawing.Point(74, 39)
        Me.TextBoxBTDataToRadio.MaxLength = 0
        Me.TextBoxBTDataToRadio.Multiline = True
        Me.TextBoxBTDataToRadio.Name = "TextBoxBTDataToRadio"
        Me.TextBoxBTDataToRadio.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxBTDataToRadio.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.TextBoxBTDataToRadio.Size = New System.Drawing.Size(161, 37)
        Me.TextBoxBTDataToRadio.TabIndex = 25
        Me.TextBoxBTDataToRadio.WordWrap = False
        '
        'TextBoxBTDataFromRadio
        '
        Me.TextBoxBTDataFromRadio.AcceptsReturn = True
        Me.TextBoxBTDataFromRadio.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxBTDataFromRadio.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxBTDataFromRadio.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxBTDataFromRadio.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxBTDataFromRadio.Location = New System.Drawing.Point(74, 81)
        Me.TextBoxBTDataFromRadio.MaxLength = 0
        Me.TextBoxBTDataFromRadio.Multiline = True
        Me.TextBoxBTDataFromRadio.Name = "TextBoxBTDataFromRadio"
        Me.TextBoxBTDataFromRadio.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxBTDataFromRadio.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.TextBoxBTDataFromRadio.Size = New System.Drawing.Size(161, 37)
        Me.TextBoxBTDataFromRadio.TabIndex = 24
        Me.TextBoxBTDataFromRadio.WordWrap = False
        '
        'ButtonBT
        '
        Me.ButtonBT.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonBT.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonBT.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonBT.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonBT.Location = New System.Drawing.Point(204, 14)
        Me.ButtonBT.Name = "ButtonBT"
        Me.ButtonBT.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonBT.Size = New System.Drawing.Size(54, 21)
        Me.ButtonBT.TabIndex = 23
        Me.ButtonBT.Text = "Execute"
        Me.ButtonBT.UseVisualStyleBackColor = False
        '
        'CheckBoxBTPoll
        '
        Me.CheckBoxBTPoll.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBoxBTPoll.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckBoxBTPoll.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxBTPoll.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBoxBTPoll.Location = New System.Drawing.Point(80, 120)
        Me.CheckBoxBTPoll.Name = "CheckBoxBTPoll"
        Me.CheckBoxBTPoll.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBoxBTPoll.Size = New System.Drawing.Size(169, 17)
        Me.CheckBoxBTPoll.TabIndex = 22
        Me.CheckBoxBTPoll.Text = "Poll Port After Command"
        Me.CheckBoxBTPoll.UseVisualStyleBackColor = False
        '
        'LabelBTDataFromRadio
        '
        Me.LabelBTDataFromRadio.BackColor = System.Drawing.SystemColors.Control
        Me.LabelBTDataFromRadio.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelBTDataFromRadio.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelBTDataFromRadio.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelBTDataFromRadio.Location = New System.Drawing.Point(2, 84)
        Me.LabelBTDataFromRadio.Name = "LabelBTDataFromRadio"
        Me.LabelBTDataFromRadio.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelBTDataFromRadio.Size = New System.Drawing.Size(70, 17)
        Me.LabelBTDataFromRadio.TabIndex = 29
        Me.LabelBTDataFromRadio.Text = "FROM Radio: "
        Me.LabelBTDataFromRadio.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelBTParam
        '
        Me.LabelBTParam.BackColor = System.Drawing.SystemColors.Control
        Me.LabelBTParam.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelBTParam.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelBTParam.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelBTParam.Location = New System.Drawing.Point(8, 16)
        Me.LabelBTParam.Name = "LabelBTParam"
        Me.LabelBTParam.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelBTParam.Size = New System.Drawing.Size(40, 13)
        Me.LabelBTParam.TabIndex = 28
        Me.LabelBTParam.Text = "Param:  "
        Me.LabelBTParam.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelBTDataToRadio
        '
        Me.LabelBTDataToRadio.BackColor = System.Drawing.SystemColors.Control
        Me.LabelBTDataToRadio.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelBTDataToRadio.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelBTDataToRadio.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelBTDataToRadio.Location = New System.Drawing.Point(16, 42)
        Me.LabelBTDataToRadio.Name = "LabelBTDataToRadio"
        Me.LabelBTDataToRadio.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelBTDataToRadio.Size = New System.Drawing.Size(55, 17)
        Me.LabelBTDataToRadio.TabIndex = 27
        Me.LabelBTDataToRadio.Text = "TO Radio: "
        Me.LabelBTDataToRadio.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'GroupBoxTST_CAMERA
        '
        Me.GroupBoxTST_CAMERA.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBoxTST_CAMERA.Controls.Add(Me.ComboBoxTST_CAMERA)
        Me.GroupBoxTST_CAMERA.Controls.Add(Me.TextBoxTST_CAMERAResponse)
        Me.GroupBoxTST_CAMERA.Controls.Add(Me.ButtonTST_CAMERA)
        Me.GroupBoxTST_CAMERA.Controls.Add(Me.TextBoxTST_CAMERASupportingData)
        Me.GroupBoxTST_CAMERA.Controls.Add(Me.LabelTST_CAMERAResponse)
        Me.GroupBoxTST_CAMERA.Controls.Add(Me.LabelTST_CAMERASupportingData)
        Me.GroupBoxTST_CAMERA.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxTST_CAMERA.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBoxTST_CAMERA.Location = New System.Drawing.Point(0, 217)
        Me.GroupBoxTST_CAMERA.Name = "GroupBoxTST_CAMERA"
        Me.GroupBoxTST_CAMERA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBoxTST_CAMERA.Size = New System.Drawing.Size(240, 103)
        Me.GroupBoxTST_CAMERA.TabIndex = 149
        Me.GroupBoxTST_CAMERA.TabStop = False
        Me.GroupBoxTST_CAMERA.Text = "TST_CAMERA"
        '
        'ComboBoxTST_CAMERA
        '
        Me.ComboBoxTST_CAMERA.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBoxTST_CAMERA.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBoxTST_CAMERA.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxTST_CAMERA.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxTST_CAMERA.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBoxTST_CAMERA.Items.AddRange(New Object() {"Capture / Store JPEG to File", "Capture / Store BAYER10 to File", "Data Line Integrity", "Load Walking 1's Test Pattern", "Load Grayscale Test Pattern", "Load Blemish Test Pattern", "Load Focus Test Pattern", "Clear Test Pattern", "Get Viewfinder", "Stop Viewfinder", "Start External VF Min Resolution", "Start External VF Max Resolution", "Start External VF User Resolution", "Start Internal VF Min Resolution", "Start Internal VF Max Resolution", "Start Internal VF User Resolution", "Get Flash Mode", "Set Flash Mode Off", "Set Flash Mode On", "Set Flash Mode Auto", "Camera Read", "Camera Write", "Camera Detect", "Set JPEG Quality", "Disable Autofocus", "Enable Autofocus", "Camera AF Set Lens Position", "Query AF Score", "Query AF Lens Position", "Set Aperture/Shutter Settings", "Strobe Setting Timing", "Strobe Setting Quench Level", "Strobe Setting Set Charge Level", "Strobe Setting Disable Charge", "Strobe Setting Enable Charge", "Strobe Setting Charge Complete?", "Strobe Setting Disable Strobe", "Strobe Setting Enable Strobe", "Lens Cover Status", "User Defined"})
        Me.ComboBoxTST_CAMERA.Location = New System.Drawing.Point(8, 16)
        Me.ComboBoxTST_CAMERA.Name = "ComboBoxTST_CAMERA"
        Me.ComboBoxTST_CAMERA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBoxTST_CAMERA.Size = New System.Drawing.Size(224, 21)
        Me.ComboBoxTST_CAMERA.TabIndex = 103
        '
        'TextBoxTST_CAMERAResponse
        '
        Me.TextBoxTST_CAMERAResponse.AcceptsReturn = True
        Me.TextBoxTST_CAMERAResponse.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxTST_CAMERAResponse.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxTST_CAMERAResponse.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxTST_CAMERAResponse.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxTST_CAMERAResponse.Location = New System.Drawing.Point(64, 80)
        Me.TextBoxTST_CAMERAResponse.MaxLength = 0
        Me.TextBoxTST_CAMERAResponse.Name = "TextBoxTST_CAMERAResponse"
        Me.TextBoxTST_CAMERAResponse.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxTST_CAMERAResponse.Size = New System.Drawing.Size(128, 20)
        Me.TextBoxTST_CAMERAResponse.TabIndex = 82
        '
        'ButtonTST_CAMERA
        '
        Me.ButtonTST_CAMERA.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonTST_CAMERA.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonTST_CAMERA.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonTST_CAMERA.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonTST_CAMERA.Location = New System.Drawing.Point(200, 80)
        Me.ButtonTST_CAMERA.Name = "ButtonTST_CAMERA"
        Me.ButtonTST_CAMERA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonTST_CAMERA.Size = New System.Drawing.Size(32, 21)
        Me.ButtonTST_CAMERA.TabIndex = 81
        Me.ButtonTST_CAMERA.Text = "Set"
        Me.ButtonTST_CAMERA.UseVisualStyleBackColor = False
        '
        'TextBoxTST_CAMERASupportingData
        '
        Me.TextBoxTST_CAMERASupportingData.AcceptsReturn = True
        Me.TextBoxTST_CAMERASupportingData.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxTST_CAMERASupportingData.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxTST_CAMERASupportingData.Enabled = False
        Me.TextBoxTST_CAMERASupportingData.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxTST_CAMERASupportingData.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxTST_CAMERASupportingData.Location = New System.Drawing.Point(8, 56)
        Me.TextBoxTST_CAMERASupportingData.MaxLength = 0
        Me.TextBoxTST_CAMERASupportingData.Name = "TextBoxTST_CAMERASupportingData"
        Me.TextBoxTST_CAMERASupportingData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxTST_CAMERASupportingData.Size = New System.Drawing.Size(224, 20)
        Me.TextBoxTST_CAMERASupportingData.TabIndex = 80
        '
        'LabelTST_CAMERAResponse
        '
        Me.LabelTST_CAMERAResponse.BackColor = System.Drawing.SystemColors.Control
        Me.LabelTST_CAMERAResponse.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelTST_CAMERAResponse.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTST_CAMERAResponse.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelTST_CAMERAResponse.Location = New System.Drawing.Point(8, 80)
        Me.LabelTST_CAMERAResponse.Name = "LabelTST_CAMERAResponse"
        Me.LabelTST_CAMERAResponse.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelTST_CAMERAResponse.Size = New System.Drawing.Size(57, 17)
        Me.LabelTST_CAMERAResponse.TabIndex = 84
        Me.LabelTST_CAMERAResponse.Text = "Response:"
        '
        'LabelTST_CAMERASupportingData
        '
        Me.LabelTST_CAMERASupportingData.BackColor = System.Drawing.SystemColors.Control
        Me.LabelTST_CAMERASupportingData.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelTST_CAMERASupportingData.Enabled = False
        Me.LabelTST_CAMERASupportingData.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTST_CAMERASupportingData.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelTST_CAMERASupportingData.Location = New System.Drawing.Point(8, 40)
        Me.LabelTST_CAMERASupportingData.Name = "LabelTST_CAMERASupportingData"
        Me.LabelTST_CAMERASupportingData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelTST_CAMERASupportingData.Size = New System.Drawing.Size(152, 17)
        Me.LabelTST_CAMERASupportingData.TabIndex = 83
        Me.LabelTST_CAMERASupportingData.Text = "Supporting Data (Hex):"
        '
        'GroupBoxSBSDY_LCK
        '
        Me.GroupBoxSBSDY_LCK.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBoxSBSDY_LCK.Controls.Add(Me.TextBoxSBSDY_LCKCode)
        Me.GroupBoxSBSDY_LCK.Controls.Add(Me.TextBoxSBSDY_LCKStatus)
        Me.GroupBoxSBSDY_LCK.Controls.Add(Me.ButtonSBSDY_LCK)
        Me.GroupBoxSBSDY_LCK.Controls.Add(Me.ComboBoxSBSDY_LCK)
        Me.GroupBoxSBSDY_LCK.Controls.Add(Me.LabelSBSDY_LCKCode)
        Me.GroupBoxSBSDY_LCK.Controls.Add(Me.LabelSBSDY_LCKStatus)
        Me.GroupBoxSBSDY_LCK.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxSBSDY_LCK.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBoxSBSDY_LCK.Location = New System.Drawing.Point(0, 120)
        Me.GroupBoxSBSDY_LCK.Name = "GroupBoxSBSDY_LCK"
        Me.GroupBoxSBSDY_LCK.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBoxSBSDY_LCK.Size = New System.Drawing.Size(185, 97)
        Me.GroupBoxSBSDY_LCK.TabIndex = 150
        Me.GroupBoxSBSDY_LCK.TabStop = False
        Me.GroupBoxSBSDY_LCK.Text = "SBSDY_LCK"
        '
        'TextBoxSBSDY_LCKCode
        '
        Me.TextBoxSBSDY_LCKCode.AcceptsReturn = True
        Me.TextBoxSBSDY_LCKCode.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxSBSDY_LCKCode.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxSBSDY_LCKCode.Enabled = False
        Me.TextBoxSBSDY_LCKCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxSBSDY_LCKCode.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxSBSDY_LCKCode.Location = New System.Drawing.Point(112, 72)
        Me.TextBoxSBSDY_LCKCode.MaxLength = 16
        Me.TextBoxSBSDY_LCKCode.Multiline = True
        Me.TextBoxSBSDY_LCKCode.Name = "TextBoxSBSDY_LCKCode"
        Me.TextBoxSBSDY_LCKCode.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxSBSDY_LCKCode.Size = New System.Drawing.Size(65, 19)
        Me.TextBoxSBSDY_LCKCode.TabIndex = 5
        Me.TextBoxSBSDY_LCKCode.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxSBSDY_LCKStatus
        '
        Me.TextBoxSBSDY_LCKStatus.AcceptsReturn = True
        Me.TextBoxSBSDY_LCKStatus.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxSBSDY_LCKStatus.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxSBSDY_LCKStatus.Enabled = False
        Me.TextBoxSBSDY_LCKStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxSBSDY_LCKStatus.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxSBSDY_LCKStatus.Location = New System.Drawing.Point(72, 37)
        Me.TextBoxSBSDY_LCKStatus.MaxLength = 0
        Me.TextBoxSBSDY_LCKStatus.Name = "TextBoxSBSDY_LCKStatus"
        Me.TextBoxSBSDY_LCKStatus.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxSBSDY_LCKStatus.Size = New System.Drawing.Size(41, 20)
        Me.TextBoxSBSDY_LCKStatus.TabIndex = 3
        '
        'ButtonSBSDY_LCK
        '
        Me.ButtonSBSDY_LCK.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonSBSDY_LCK.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonSBSDY_LCK.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSBSDY_LCK.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonSBSDY_LCK.Location = New System.Drawing.Point(120, 15)
        Me.ButtonSBSDY_LCK.Name = "ButtonSBSDY_LCK"
        Me.ButtonSBSDY_LCK.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonSBSDY_LCK.Size = New System.Drawing.Size(57, 21)
        Me.ButtonSBSDY_LCK.TabIndex = 2
        Me.ButtonSBSDY_LCK.Text = "Execute"
        Me.ButtonSBSDY_LCK.UseVisualStyleBackColor = False
        '
        'ComboBoxSBSDY_LCK
        '
        Me.ComboBoxSBSDY_LCK.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBoxSBSDY_LCK.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBoxSBSDY_LCK.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxSBSDY_LCK.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxSBSDY_LCK.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBoxSBSDY_LCK.Items.AddRange(New Object() {"00 - Get Status", "01 - Unlock Phone", "04 - Service Password", "05 - Verify SIM code", "06 - Verify Service Password", "07 - Reflash Enabled"})
        Me.ComboBoxSBSDY_LCK.Location = New System.Drawing.Point(8, 15)
        Me.ComboBoxSBSDY_LCK.Name = "ComboBoxSBSDY_LCK"
        Me.ComboBoxSBSDY_LCK.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBoxSBSDY_LCK.Size = New System.Drawing.Size(105, 21)
        Me.ComboBoxSBSDY_LCK.TabIndex = 1
        '
        'LabelSBSDY_LCKCode
        '
        Me.LabelSBSDY_LCKCode.BackColor = System.Drawing.SystemColors.Control
        Me.LabelSBSDY_LCKCode.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelSBSDY_LCKCode.Enabled = False
        Me.LabelSBSDY_LCKCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSBSDY_LCKCode.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelSBSDY_LCKCode.Location = New System.Drawing.Point(16, 72)
        Me.LabelSBSDY_LCKCode.Name = "LabelSBSDY_LCKCode"
        Me.LabelSBSDY_LCKCode.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelSBSDY_LCKCode.Size = New System.Drawing.Size(89, 17)
        Me.LabelSBSDY_LCKCode.TabIndex = 6
        Me.LabelSBSDY_LCKCode.Text = "Code (Dec)"
        Me.LabelSBSDY_LCKCode.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelSBSDY_LCKStatus
        '
        Me.LabelSBSDY_LCKStatus.BackColor = System.Drawing.SystemColors.Control
        Me.LabelSBSDY_LCKStatus.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelSBSDY_LCKStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSBSDY_LCKStatus.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelSBSDY_LCKStatus.Location = New System.Drawing.Point(8, 40)
        Me.LabelSBSDY_LCKStatus.Name = "LabelSBSDY_LCKStatus"
        Me.LabelSBSDY_LCKStatus.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelSBSDY_LCKStatus.Size = New System.Drawing.Size(57, 17)
        Me.LabelSBSDY_LCKStatus.TabIndex = 4
        Me.LabelSBSDY_LCKStatus.Text = "Status:"
        Me.LabelSBSDY_LCKStatus.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'GroupBoxPRG_OTP
        '
        Me.GroupBoxPRG_OTP.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBoxPRG_OTP.Controls.Add(Me.TextBoxPRG_OTPResults)
        Me.GroupBoxPRG_OTP.Controls.Add(Me.LabelPRG_OTPResults)
        Me.GroupBoxPRG_OTP.Controls.Add(Me.TextBoxPRG_OTPKeyContents)
        Me.GroupBoxPRG_OTP.Controls.Add(Me.ComboBoxPRG_OTPFieldParameter)
        Me.GroupBoxPRG_OTP.Controls.Add(Me.ButtonPRG_OTP)
        Me.GroupBoxPRG_OTP.Controls.Add(Me.ComboBoxPRG_OTPAction)
        Me.GroupBoxPRG_OTP.Controls.Add(Me.LabelPRG_OTPKeyContents)
        Me.GroupBoxPRG_OTP.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxPRG_OTP.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBoxPRG_OTP.Location = New System.Drawing.Point(760, 336)
        Me.GroupBoxPRG_OTP.Name = "GroupBoxPRG_OTP"
        Me.GroupBoxPRG_OTP.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBoxPRG_OTP.Size = New System.Drawing.Size(152, 184)
        Me.GroupBoxPRG_OTP.TabIndex = 153
        Me.GroupBoxPRG_OTP.TabStop = False
        Me.GroupBoxPRG_OTP.Text = "PRG_OTP"
        '
        'TextBoxPRG_OTPResults
        '
        Me.TextBoxPRG_OTPResults.AcceptsReturn = True
        Me.TextBoxPRG_OTPResults.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxPRG_OTPResults.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxPRG_OTPResults.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxPRG_OTPResults.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxPRG_OTPResults.Location = New System.Drawing.Point(8, 160)
        Me.TextBoxPRG_OTPResults.MaxLength = 0
        Me.TextBoxPRG_OTPResults.Name = "TextBoxPRG_OTPResults"
        Me.TextBoxPRG_OTPResults.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxPRG_OTPResults.Size = New System.Drawing.Size(136, 20)
        Me.TextBoxPRG_OTPResults.TabIndex = 48
        '
        'LabelPRG_OTPResults
        '
        Me.LabelPRG_OTPResults.BackColor = System.Drawing.SystemColors.Control
        Me.LabelPRG_OTPResults.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelPRG_OTPResults.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPRG_OTPResults.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelPRG_OTPResults.Location = New System.Drawing.Point(8, 144)
        Me.LabelPRG_OTPResults.Name = "LabelPRG_OTPResults"
        Me.LabelPRG_OTPResults.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelPRG_OTPResults.Size = New System.Drawing.Size(48, 15)
        Me.LabelPRG_OTPResults.TabIndex = 47
        Me.LabelPRG_OTPResults.Text = "Results:"
        Me.LabelPRG_OTPResults.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TextBoxPRG_OTPKeyContents
        '
        Me.TextBoxPRG_OTPKeyContents.AcceptsReturn = True
        Me.TextBoxPRG_OTPKeyContents.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxPRG_OTPKeyContents.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxPRG_OTPKeyContents.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxPRG_OTPKeyContents.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxPRG_OTPKeyContents.Location = New System.Drawing.Point(8, 88)
        Me.TextBoxPRG_OTPKeyContents.MaxLength = 0
        Me.TextBoxPRG_OTPKeyContents.Name = "TextBoxPRG_OTPKeyContents"
        Me.TextBoxPRG_OTPKeyContents.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxPRG_OTPKeyContents.Size = New System.Drawing.Size(136, 20)
        Me.TextBoxPRG_OTPKeyContents.TabIndex = 46
        '
        'ComboBoxPRG_OTPFieldParameter
        '
        Me.ComboBoxPRG_OTPFieldParameter.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBoxPRG_OTPFieldParameter.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBoxPRG_OTPFieldParameter.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxPRG_OTPFieldParameter.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBoxPRG_OTPFieldParameter.Items.AddRange(New Object() {"00 - Read OTP", "01 - Write OTP", "02 - Lock OTP", "03 - Check Lock Status"})
        Me.ComboBoxPRG_OTPFieldParameter.Location = New System.Drawing.Point(8, 40)
        Me.ComboBoxPRG_OTPFieldParameter.Name = "ComboBoxPRG_OTPFieldParameter"
        Me.ComboBoxPRG_OTPFieldParameter.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBoxPRG_OTPFieldParameter.Size = New System.Drawing.Size(137, 21)
        Me.ComboBoxPRG_OTPFieldParameter.TabIndex = 45
        Me.ComboBoxPRG_OTPFieldParameter.Text = "Field Parameter"
        '
        'ButtonPRG_OTP
        '
        Me.ButtonPRG_OTP.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonPRG_OTP.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonPRG_OTP.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonPRG_OTP.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonPRG_OTP.Location = New System.Drawing.Point(56, 115)
        Me.ButtonPRG_OTP.Name = "ButtonPRG_OTP"
        Me.ButtonPRG_OTP.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonPRG_OTP.Size = New System.Drawing.Size(54, 21)
        Me.ButtonPRG_OTP.TabIndex = 42
        Me.ButtonPRG_OTP.Text = "Execute"
        Me.ButtonPRG_OTP.UseVisualStyleBackColor = False
        '
        'ComboBoxPRG_OTPAction
        '
        Me.ComboBoxPRG_OTPAction.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBoxPRG_OTPAction.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBoxPRG_OTPAction.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxPRG_OTPAction.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBoxPRG_OTPAction.Items.AddRange(New Object() {"00 - Read OTP", "01 - Write OTP", "02 - Lock OTP", "03 - Check Lock Status"})
        Me.ComboBoxPRG_OTPAction.Location = New System.Drawing.Point(8, 16)
        Me.ComboBoxPRG_OTPAction.Name = "ComboBoxPRG_OTPAction"
        Me.ComboBoxPRG_OTPAction.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBoxPRG_OTPAction.Size = New System.Drawing.Size(137, 21)
        Me.ComboBoxPRG_OTPAction.TabIndex = 41
        Me.ComboBoxPRG_OTPAction.Text = "Action"
        '
        'LabelPRG_OTPKeyContents
        '
        Me.LabelPRG_OTPKeyContents.BackColor = System.Drawing.SystemColors.Control
        Me.LabelPRG_OTPKeyContents.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelPRG_OTPKeyContents.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPRG_OTPKeyContents.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelPRG_OTPKeyContents.Location = New System.Drawing.Point(8, 72)
        Me.LabelPRG_OTPKeyContents.Name = "LabelPRG_OTPKeyContents"
        Me.LabelPRG_OTPKeyContents.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelPRG_OTPKeyContents.Size = New System.Drawing.Size(80, 15)
        Me.LabelPRG_OTPKeyContents.TabIndex = 44
        Me.LabelPRG_OTPKeyContents.Text = "Key Contents:"
        Me.LabelPRG_OTPKeyContents.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'GroupBoxWLAN
        '
        Me.GroupBoxWLAN.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBoxWLAN.Controls.Add(Me.TextBoxWLANPollData)
        Me.GroupBoxWLAN.Controls.Add(Me.LabelWLANPollData)
        Me.GroupBoxWLAN.Controls.Add(Me.CheckBoxWLANPollAfterCommand)
        Me.GroupBoxWLAN.Controls.Add(Me.ComboBoxWLAN)
        Me.GroupBoxWLAN.Controls.Add(Me.ButtonWLAN)
        Me.GroupBoxWLAN.Controls.Add(Me.TextBoxWLANDatafromRadio)
        Me.GroupBoxWLAN.Controls.Add(Me.TextBoxWLANDatatoRadio)
        Me.GroupBoxWLAN.Controls.Add(Me.LabelWLANDatatoRadio)
        Me.GroupBoxWLAN.Controls.Add(Me.LabelWLANDatafromRadio)
        Me.GroupBoxWLAN.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxWLAN.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBoxWLAN.Location = New System.Drawing.Point(0, 320)
        Me.GroupBoxWLAN.Name = "GroupBoxWLAN"
        Me.GroupBoxWLAN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBoxWLAN.Size = New System.Drawing.Size(281, 208)
        Me.GroupBoxWLAN.TabIndex = 155
        Me.GroupBoxWLAN.TabStop = False
        Me.GroupBoxWLAN.Text = "WLAN"
        '
        'TextBoxWLANPollData
        '
        Me.TextBoxWLANPollData.AcceptsReturn = True
        Me.TextBoxWLANPollData.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxWLANPollData.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxWLANPollData.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxWLANPollData.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxWLANPollData.Location = New System.Drawing.Point(104, 160)
        Me.TextBoxWLANPollData.MaxLength = 0
        Me.TextBoxWLANPollData.Multiline = True
        Me.TextBoxWLANPollData.Name = "TextBoxWLANPollData"
        Me.TextBoxWLANPollData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxWLANPollData.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.TextBoxWLANPollData.Size = New System.Drawing.Size(161, 37)
        Me.TextBoxWLANPollData.TabIndex = 107
        Me.TextBoxWLANPollData.WordWrap = False
        '
        'LabelWLANPollData
        '
        Me.LabelWLANPollData.BackColor = System.Drawing.SystemColors.Control
        Me.LabelWLANPollData.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelWLANPollData.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelWLANPollData.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelWLANPollData.Location = New System.Drawing.Point(32, 160)
        Me.LabelWLANPollData.Name = "LabelWLANPollData"
        Me.LabelWLANPollData.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelWLANPollData.Size = New System.Drawing.Size(70, 17)
        Me.LabelWLANPollData.TabIndex = 108
        Me.LabelWLANPollData.Text = "Poll Data:"
        Me.LabelWLANPollData.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'CheckBoxWLANPollAfterCommand
        '
        Me.CheckBoxWLANPollAfterCommand.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBoxWLANPollAfterCommand.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckBoxWLANPollAfterCommand.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxWLANPollAfterCommand.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBoxWLANPollAfterCommand.Location = New System.Drawing.Point(104, 136)
        Me.CheckBoxWLANPollAfterCommand.Name = "CheckBoxWLANPollAfterCommand"
        Me.CheckBoxWLANPollAfterCommand.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBoxWLANPollAfterCommand.Size = New System.Drawing.Size(169, 17)
        Me.CheckBoxWLANPollAfterCommand.TabIndex = 106
        Me.CheckBoxWLANPollAfterCommand.Text = "Poll Port After Command"
        Me.CheckBoxWLANPollAfterCommand.UseVisualStyleBackColor = False
        '
        'ComboBoxWLAN
        '
        Me.ComboBoxWLAN.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBoxWLAN.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBoxWLAN.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxWLAN.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBoxWLAN.Items.AddRange(New Object() {"Raw Data Mode", "Download Test Firmware", "Download Normal Firmware", "Download Test Firmware from file", "Download Normal Firmware from file", "Reset IC", "Read MAC Address", "Set Attributes and Start Continuous Tx", "Get Attributes", "Start Received Packet Counter", "Query Received Packet Counter", "Start RSSI Measurements", "Query RSSI Measurements", "Power Down", "Scan"})
        Me.ComboBoxWLAN.Location = New System.Drawing.Point(80, 19)
        Me.ComboBoxWLAN.Name = "ComboBoxWLAN"
        Me.ComboBoxWLAN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBoxWLAN.Size = New System.Drawing.Size(193, 21)
        Me.ComboBoxWLAN.TabIndex = 9
        Me.ComboBoxWLAN.Text = "Select a Parameter"
        '
        'ButtonWLAN
        '
        Me.ButtonWLAN.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonWLAN.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonWLAN.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonWLAN.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonWLAN.Location = New System.Drawing.Point(24, 120)
        Me.ButtonWLAN.Name = "ButtonWLAN"
        Me.ButtonWLAN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonWLAN.Size = New System.Drawing.Size(57, 21)
        Me.ButtonWLAN.TabIndex = 8
        Me.ButtonWLAN.Text = "Execute"
        Me.ButtonWLAN.UseVisualStyleBackColor = False
        '
        'TextBoxWLANDatafromRadio
        '
        Me.TextBoxWLANDatafromRadio.AcceptsReturn = True
        Me.TextBoxWLANDatafromRadio.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxWLANDatafromRadio.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxWLANDatafromRadio.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxWLANDatafromRadio.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxWLANDatafromRadio.Location = New System.Drawing.Point(96, 84)
        Me.TextBoxWLANDatafromRadio.MaxLength = 0
        Me.TextBoxWLANDatafromRadio.Multiline = True
        Me.TextBoxWLANDatafromRadio.Name = "TextBoxWLANDatafromRadio"
        Me.TextBoxWLANDatafromRadio.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxWLANDatafromRadio.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.TextBoxWLANDatafromRadio.Size = New System.Drawing.Size(161, 37)
        Me.TextBoxWLANDatafromRadio.TabIndex = 7
        Me.TextBoxWLANDatafromRadio.WordWrap = False
        '
        'TextBoxWLANDatatoRadio
        '
        Me.TextBoxWLANDatatoRadio.AcceptsReturn = True
        Me.TextBoxWLANDatatoRadio.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxWLANDatatoRadio.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxWLANDatatoRadio.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxWLANDatatoRadio.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxWLANDatatoRadio.Location = New System.Drawing.Point(96, 40)
        Me.TextBoxWLANDatatoRadio.MaxLength = 0
        Me.TextBoxWLANDatatoRadio.Multiline = True
        Me.TextBoxWLANDatatoRadio.Name = "TextBoxWLANDatatoRadio"
        Me.TextBoxWLANDatatoRadio.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxWLANDatatoRadio.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.TextBoxWLANDatatoRadio.Size = New System.Drawing.Size(161, 37)
        Me.TextBoxWLANDatatoRadio.TabIndex = 6
        Me.TextBoxWLANDatatoRadio.WordWrap = False
        '
        'LabelWLANDatatoRadio
        '
        Me.LabelWLANDatatoRadio.BackColor = System.Drawing.SystemColors.Control
        Me.LabelWLANDatatoRadio.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelWLANDatatoRadio.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelWLANDatatoRadio.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelWLANDatatoRadio.Location = New System.Drawing.Point(8, 48)
        Me.LabelWLANDatatoRadio.Name = "LabelWLANDatatoRadio"
        Me.LabelWLANDatatoRadio.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelWLANDatatoRadio.Size = New System.Drawing.Size(80, 12)
        Me.LabelWLANDatatoRadio.TabIndex = 11
        Me.LabelWLANDatatoRadio.Text = "Data TO Radio: "
        Me.LabelWLANDatatoRadio.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelWLANDatafromRadio
        '
        Me.LabelWLANDatafromRadio.BackColor = System.Drawing.SystemColors.Control
        Me.LabelWLANDatafromRadio.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelWLANDatafromRadio.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelWLANDatafromRadio.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelWLANDatafromRadio.Location = New System.Drawing.Point(3, 88)
        Me.LabelWLANDatafromRadio.Name = "LabelWLANDatafromRadio"
        Me.LabelWLANDatafromRadio.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelWLANDatafromRadio.Size = New System.Drawing.Size(87, 29)
        Me.LabelWLANDatafromRadio.TabIndex = 10
        Me.LabelWLANDatafromRadio.Text = "Data FROM Radio:  "
        Me.LabelWLANDatafromRadio.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'GroupBoxRQBER
        '
        Me.GroupBoxRQBER.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBoxRQBER.Controls.Add(Me.TextBoxRQBERBitsInErrorPercent)
        Me.GroupBoxRQBER.Controls.Add(Me.TextBoxRQBERBitsCollected)
        Me.GroupBoxRQBER.Controls.Add(Me.TextBoxRQBERFramesInErrorPercent)
        Me.GroupBoxRQBER.Controls.Add(Me.ButtonRQBERPollOff)
        Me.GroupBoxRQBER.Controls.Add(Me.ButtonRQBERPollOn)
        Me.GroupBoxRQBER.Controls.Add(Me.ButtonRQBER)
        Me.GroupBoxRQBER.Controls.Add(Me.TextBoxRQBERBits)
        Me.GroupBoxRQBER.Controls.Add(Me.TextBoxRQBERFramesError)
        Me.GroupBoxRQBER.Controls.Add(Me.TextBoxRQBERFramesCollected)
        Me.GroupBoxRQBER.Controls.Add(Me.LabelRQBERBitsInErrorPercent)
        Me.GroupBoxRQBER.Controls.Add(Me.LabelRQBERBitsCollected)
        Me.GroupBoxRQBER.Controls.Add(Me.LabelRQBERFramesInErrorPercent)
        Me.GroupBoxRQBER.Controls.Add(Me.LabelRQBERBits)
        Me.GroupBoxRQBER.Controls.Add(Me.LabelRQBERFramesError)
        Me.GroupBoxRQBER.Controls.Add(Me.LabelRQBERFramesCollected)
        Me.GroupBoxRQBER.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxRQBER.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBoxRQBER.Location = New System.Drawing.Point(320, 312)
        Me.GroupBoxRQBER.Name = "GroupBoxRQBER"
        Me.GroupBoxRQBER.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBoxRQBER.Size = New System.Drawing.Size(177, 216)
        Me.GroupBoxRQBER.TabIndex = 159
        Me.GroupBoxRQBER.TabStop = False
        Me.GroupBoxRQBER.Text = "RQBER"
        '
        'TextBoxRQBERBitsInErrorPercent
        '
        Me.TextBoxRQBERBitsInErrorPercent.AcceptsReturn = True
        Me.TextBoxRQBERBitsInErrorPercent.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxRQBERBitsInErrorPercent.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxRQBERBitsInErrorPercent.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxRQBERBitsInErrorPercent.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxRQBERBitsInErrorPercent.Location = New System.Drawing.Point(88, 136)
        Me.TextBoxRQBERBitsInErrorPercent.MaxLength = 0
        Me.TextBoxRQBERBitsInErrorPercent.Name = "TextBoxRQBERBitsInErrorPercent"
        Me.TextBoxRQBERBitsInErrorPercent.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxRQBERBitsInErrorPercent.Size = New System.Drawing.Size(57, 20)
        Me.TextBoxRQBERBitsInErrorPercent.TabIndex = 143
        Me.TextBoxRQBERBitsInErrorPercent.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxRQBERBitsCollected
        '
        Me.TextBoxRQBERBitsCollected.AcceptsReturn = True
        Me.TextBoxRQBERBitsCollected.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxRQBERBitsCollected.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxRQBERBitsCollected.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxRQBERBitsCollected.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxRQBERBitsCollected.Location = New System.Drawing.Point(8, 112)
        Me.TextBoxRQBERBitsCollected.MaxLength = 0
        Me.TextBoxRQBERBitsCollected.Name = "TextBoxRQBERBitsCollected"
        Me.TextBoxRQBERBitsCollected.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxRQBERBitsCollected.Size = New System.Drawing.Size(57, 20)
        Me.TextBoxRQBERBitsCollected.TabIndex = 141
        Me.TextBoxRQBERBitsCollected.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxRQBERFramesInErrorPercent
        '
        Me.TextBoxRQBERFramesInErrorPercent.AcceptsReturn = True
        Me.TextBoxRQBERFramesInErrorPercent.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxRQBERFramesInErrorPercent.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxRQBERFramesInErrorPercent.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxRQBERFramesInErrorPercent.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxRQBERFramesInErrorPercent.Location = New System.Drawing.Point(88, 56)
        Me.TextBoxRQBERFramesInErrorPercent.MaxLength = 0
        Me.TextBoxRQBERFramesInErrorPercent.Name = "TextBoxRQBERFramesInErrorPercent"
        Me.TextBoxRQBERFramesInErrorPercent.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxRQBERFramesInErrorPercent.Size = New System.Drawing.Size(57, 20)
        Me.TextBoxRQBERFramesInErrorPercent.TabIndex = 139
        Me.TextBoxRQBERFramesInErrorPercent.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ButtonRQBERPollOff
        '
        Me.ButtonRQBERPollOff.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonRQBERPollOff.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonRQBERPollOff.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonRQBERPollOff.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonRQBERPollOff.Location = New System.Drawing.Point(80, 192)
        Me.ButtonRQBERPollOff.Name = "ButtonRQBERPollOff"
        Me.ButtonRQBERPollOff.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonRQBERPollOff.Size = New System.Drawing.Size(57, 21)
        Me.ButtonRQBERPollOff.TabIndex = 138
        Me.ButtonRQBERPollOff.Text = "Stop Poll "
        Me.ButtonRQBERPollOff.UseVisualStyleBackColor = False
        '
        'ButtonRQBERPollOn
        '
        Me.ButtonRQBERPollOn.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonRQBERPollOn.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonRQBERPollOn.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonRQBERPollOn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonRQBERPollOn.Location = New System.Drawing.Point(80, 172)
        Me.ButtonRQBERPollOn.Name = "ButtonRQBERPollOn"
        Me.ButtonRQBERPollOn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonRQBERPollOn.Size = New System.Drawing.Size(57, 21)
        Me.ButtonRQBERPollOn.TabIndex = 137
        Me.ButtonRQBERPollOn.Text = "Start Poll "
        Me.ButtonRQBERPollOn.UseVisualStyleBackColor = False
        '
        'ButtonRQBER
        '
        Me.ButtonRQBER.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonRQBER.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonRQBER.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonRQBER.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonRQBER.Location = New System.Drawing.Point(8, 184)
        Me.ButtonRQBER.Name = "ButtonRQBER"
        Me.ButtonRQBER.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonRQBER.Size = New System.Drawing.Size(64, 21)
        Me.ButtonRQBER.TabIndex = 31
        Me.ButtonRQBER.Text = "Get Single "
        Me.ButtonRQBER.UseVisualStyleBackColor = False
        '
        'TextBoxRQBERBits
        '
        Me.TextBoxRQBERBits.AcceptsReturn = True
        Me.TextBoxRQBERBits.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxRQBERBits.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxRQBERBits.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxRQBERBits.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxRQBERBits.Location = New System.Drawing.Point(8, 149)
        Me.TextBoxRQBERBits.MaxLength = 0
        Me.TextBoxRQBERBits.Name = "TextBoxRQBERBits"
        Me.TextBoxRQBERBits.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxRQBERBits.Size = New System.Drawing.Size(57, 20)
        Me.TextBoxRQBERBits.TabIndex = 30
        Me.TextBoxRQBERBits.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxRQBERFramesError
        '
        Me.TextBoxRQBERFramesError.AcceptsReturn = True
        Me.TextBoxRQBERFramesError.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxRQBERFramesError.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxRQBERFramesError.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxRQBERFramesError.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxRQBERFramesError.Location = New System.Drawing.Point(8, 70)
        Me.TextBoxRQBERFramesError.MaxLength = 0
        Me.TextBoxRQBERFramesError.Name = "TextBoxRQBERFramesError"
        Me.TextBoxRQBERFramesError.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxRQBERFramesError.Size = New System.Drawing.Size(57, 20)
        Me.TextBoxRQBERFramesError.TabIndex = 29
        Me.TextBoxRQBERFramesError.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxRQBERFramesCollected
        '
        Me.TextBoxRQBERFramesCollected.AcceptsReturn = True
        Me.TextBoxRQBERFramesCollected.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxRQBERFramesCollected.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxRQBERFramesCollected.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxRQBERFramesCollected.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxRQBERFramesCollected.Location = New System.Drawing.Point(8, 32)
        Me.TextBoxRQBERFramesCollected.MaxLength = 0
        Me.TextBoxRQBERFramesCollected.Name = "TextBoxRQBERFramesCollected"
        Me.TextBoxRQBERFramesCollected.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxRQBERFramesCollected.Size = New System.Drawing.Size(57, 20)
        Me.TextBoxRQBERFramesCollected.TabIndex = 28
        Me.TextBoxRQBERFramesCollected.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelRQBERBitsInErrorPercent
        '
        Me.LabelRQBERBitsInErrorPercent.BackColor = System.Drawing.SystemColors.Control
        Me.LabelRQBERBitsInErrorPercent.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelRQBERBitsInErrorPercent.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRQBERBitsInErrorPercent.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelRQBERBitsInErrorPercent.Location = New System.Drawing.Point(88, 120)
        Me.LabelRQBERBitsInErrorPercent.Name = "LabelRQBERBitsInErrorPercent"
        Me.LabelRQBERBitsInErrorPercent.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelRQBERBitsInErrorPercent.Size = New System.Drawing.Size(72, 17)
        Me.LabelRQBERBitsInErrorPercent.TabIndex = 144
        Me.LabelRQBERBitsInErrorPercent.Text = "Bits in Error %"
        '
        'LabelRQBERBitsCollected
        '
        Me.LabelRQBERBitsCollected.BackColor = System.Drawing.SystemColors.Control
        Me.LabelRQBERBitsCollected.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelRQBERBitsCollected.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRQBERBitsCollected.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelRQBERBitsCollected.Location = New System.Drawing.Point(8, 96)
        Me.LabelRQBERBitsCollected.Name = "LabelRQBERBitsCollected"
        Me.LabelRQBERBitsCollected.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelRQBERBitsCollected.Size = New System.Drawing.Size(72, 17)
        Me.LabelRQBERBitsCollected.TabIndex = 142
        Me.LabelRQBERBitsCollected.Text = "Bits Collected"
        '
        'LabelRQBERFramesInErrorPercent
        '
        Me.LabelRQBERFramesInErrorPercent.BackColor = System.Drawing.SystemColors.Control
        Me.LabelRQBERFramesInErrorPercent.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelRQBERFramesInErrorPercent.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRQBERFramesInErrorPercent.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelRQBERFramesInErrorPercent.Location = New System.Drawing.Point(85, 40)
        Me.LabelRQBERFramesInErrorPercent.Name = "LabelRQBERFramesInErrorPercent"
        Me.LabelRQBERFramesInErrorPercent.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelRQBERFramesInErrorPercent.Size = New System.Drawing.Size(90, 17)
        Me.LabelRQBERFramesInErrorPercent.TabIndex = 140
        Me.LabelRQBERFramesInErrorPercent.Text = "Frames in Error %"
        '
        'LabelRQBERBits
        '
        Me.LabelRQBERBits.BackColor = System.Drawing.SystemColors.Control
        Me.LabelRQBERBits.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelRQBERBits.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRQBERBits.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelRQBERBits.Location = New System.Drawing.Point(8, 133)
        Me.LabelRQBERBits.Name = "LabelRQBERBits"
        Me.LabelRQBERBits.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelRQBERBits.Size = New System.Drawing.Size(64, 17)
        Me.LabelRQBERBits.TabIndex = 34
        Me.LabelRQBERBits.Text = "Bits in Error"
        '
        'LabelRQBERFramesError
        '
        Me.LabelRQBERFramesError.BackColor = System.Drawing.SystemColors.Control
        Me.LabelRQBERFramesError.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelRQBERFramesError.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRQBERFramesError.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelRQBERFramesError.Location = New System.Drawing.Point(8, 54)
        Me.LabelRQBERFramesError.Name = "LabelRQBERFramesError"
        Me.LabelRQBERFramesError.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelRQBERFramesError.Size = New System.Drawing.Size(80, 17)
        Me.LabelRQBERFramesError.TabIndex = 33
        Me.LabelRQBERFramesError.Text = "Frames in Error"
        '
        'LabelRQBERFramesCollected
        '
        Me.LabelRQBERFramesCollected.BackColor = System.Drawing.SystemColors.Control
        Me.LabelRQBERFramesCollected.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelRQBERFramesCollected.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRQBERFramesCollected.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelRQBERFramesCollected.Location = New System.Drawing.Point(8, 16)
        Me.LabelRQBERFramesCollected.Name = "LabelRQBERFramesCollected"
        Me.LabelRQBERFramesCollected.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelRQBERFramesCollected.Size = New System.Drawing.Size(88, 17)
        Me.LabelRQBERFramesCollected.TabIndex = 32
        Me.LabelRQBERFramesCollected.Text = "Frames Collected"
        '
        'GroupBoxVERIFY_EFUSE
        '
        Me.GroupBoxVERIFY_EFUSE.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBoxVERIFY_EFUSE.Controls.Add(Me.ButtonVERIFY_EFUSEReady2Ship)
        Me.GroupBoxVERIFY_EFUSE.Controls.Add(Me.ButtonVERIFY_EFUSEPartSecure)
        Me.GroupBoxVERIFY_EFUSE.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxVERIFY_EFUSE.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBoxVERIFY_EFUSE.Location = New System.Drawing.Point(242, 217)
        Me.GroupBoxVERIFY_EFUSE.Name = "GroupBoxVERIFY_EFUSE"
        Me.GroupBoxVERIFY_EFUSE.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBoxVERIFY_EFUSE.Size = New System.Drawing.Size(100, 80)
        Me.GroupBoxVERIFY_EFUSE.TabIndex = 160
        Me.GroupBoxVERIFY_EFUSE.TabStop = False
        Me.GroupBoxVERIFY_EFUSE.Text = "VERIFY_EFUSE"
        '
        'ButtonVERIFY_EFUSEReady2Ship
        '
        Me.ButtonVERIFY_EFUSEReady2Ship.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonVERIFY_EFUSEReady2Ship.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonVERIFY_EFUSEReady2Ship.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonVERIFY_EFUSEReady2Ship.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonVERIFY_EFUSEReady2Ship.Location = New System.Drawing.Point(6, 46)
        Me.ButtonVERIFY_EFUSEReady2Ship.Name = "ButtonVERIFY_EFUSEReady2Ship"
        Me.ButtonVERIFY_EFUSEReady2Ship.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonVERIFY_EFUSEReady2Ship.Size = New System.Drawing.Size(88, 25)
        Me.ButtonVERIFY_EFUSEReady2Ship.TabIndex = 21
        Me.ButtonVERIFY_EFUSEReady2Ship.Text = "Ready 2 Ship"
        Me.ButtonVERIFY_EFUSEReady2Ship.UseVisualStyleBackColor = False
        '
        'ButtonVERIFY_EFUSEPartSecure
        '
        Me.ButtonVERIFY_EFUSEPartSecure.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonVERIFY_EFUSEPartSecure.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonVERIFY_EFUSEPartSecure.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonVERIFY_EFUSEPartSecure.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonVERIFY_EFUSEPartSecure.Location = New System.Drawing.Point(6, 16)
        Me.ButtonVERIFY_EFUSEPartSecure.Name = "ButtonVERIFY_EFUSEPartSecure"
        Me.ButtonVERIFY_EFUSEPartSecure.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonVERIFY_EFUSEPartSecure.Size = New System.Drawing.Size(88, 25)
        Me.ButtonVERIFY_EFUSEPartSecure.TabIndex = 20
        Me.ButtonVERIFY_EFUSEPartSecure.Text = "Part Secure"
        Me.ButtonVERIFY_EFUSEPartSecure.UseVisualStyleBackColor = False
        '
        'GroupBoxVERIFY_PHASE
        '
        Me.GroupBoxVERIFY_PHASE.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBoxVERIFY_PHASE.Controls.Add(Me.TextBoxVERIFY_PHASEStoredCRC)
        Me.GroupBoxVERIFY_PHASE.Controls.Add(Me.TextBoxVERIFY_PHASECalcCRC)
        Me.GroupBoxVERIFY_PHASE.Controls.Add(Me.LabelVERIFY_PHASEStoredCRC)
        Me.GroupBoxVERIFY_PHASE.Controls.Add(Me.LabelVERIFY_PHASECalcCRC)
        Me.GroupBoxVERIFY_PHASE.Controls.Add(Me.RadioButtonVERIFY_PHASECalc)
        Me.GroupBoxVERIFY_PHASE.Controls.Add(Me.RadioButtonVERIFY_PHASEVerify)
        Me.GroupBoxVERIFY_PHASE.Controls.Add(Me.ButtonVERIFY_PHASE)
        Me.GroupBoxVERIFY_PHASE.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxVERIFY_PHASE.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBoxVERIFY_PHASE.Location = New System.Drawing.Point(344, 192)
        Me.GroupBoxVERIFY_PHASE.Name = "GroupBoxVERIFY_PHASE"
        Me.GroupBoxVERIFY_PHASE.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBoxVERIFY_PHASE.Size = New System.Drawing.Size(160, 112)
        Me.GroupBoxVERIFY_PHASE.TabIndex = 161
        Me.GroupBoxVERIFY_PHASE.TabStop = False
        Me.GroupBoxVERIFY_PHASE.Text = "VERIFY_PHASE"
        '
        'TextBoxVERIFY_PHASEStoredCRC
        '
        Me.TextBoxVERIFY_PHASEStoredCRC.Location = New System.Drawing.Point(80, 80)
        Me.TextBoxVERIFY_PHASEStoredCRC.Name = "TextBoxVERIFY_PHASEStoredCRC"
        Me.TextBoxVERIFY_PHASEStoredCRC.Size = New System.Drawing.Size(72, 18)
        Me.TextBoxVERIFY_PHASEStoredCRC.TabIndex = 26
        Me.TextBoxVERIFY_PHASEStoredCRC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxVERIFY_PHASECalcCRC
        '
        Me.TextBoxVERIFY_PHASECalcCRC.Location = New System.Drawing.Point(80, 56)
        Me.TextBoxVERIFY_PHASECalcCRC.Name = "TextBoxVERIFY_PHASECalcCRC"
        Me.TextBoxVERIFY_PHASECalcCRC.Size = New System.Drawing.Size(72, 18)
        Me.TextBoxVERIFY_PHASECalcCRC.TabIndex = 25
        Me.TextBoxVERIFY_PHASECalcCRC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelVERIFY_PHASEStoredCRC
        '
        Me.LabelVERIFY_PHASEStoredCRC.Location = New System.Drawing.Point(16, 80)
        Me.LabelVERIFY_PHASEStoredCRC.Name = "LabelVERIFY_PHASEStoredCRC"
        Me.LabelVERIFY_PHASEStoredCRC.Size = New System.Drawing.Size(68, 16)
        Me.LabelVERIFY_PHASEStoredCRC.TabIndex = 24
        Me.LabelVERIFY_PHASEStoredCRC.Text = "Stored CRC:"
        '
        'LabelVERIFY_PHASECalcCRC
        '
        Me.LabelVERIFY_PHASECalcCRC.Location = New System.Drawing.Point(16, 56)
        Me.LabelVERIFY_PHASECalcCRC.Name = "LabelVERIFY_PHASECalcCRC"
        Me.LabelVERIFY_PHASECalcCRC.Size = New System.Drawing.Size(56, 16)
        Me.LabelVERIFY_PHASECalcCRC.TabIndex = 23
        Me.LabelVERIFY_PHASECalcCRC.Text = "Calc CRC:"
        '
        'RadioButtonVERIFY_PHASECalc
        '
        Me.RadioButtonVERIFY_PHASECalc.Location = New System.Drawing.Point(72, 32)
        Me.RadioButtonVERIFY_PHASECalc.Name = "RadioButtonVERIFY_PHASECalc"
        Me.RadioButtonVERIFY_PHASECalc.Size = New System.Drawing.Size(72, 16)
        Me.RadioButtonVERIFY_PHASECalc.TabIndex = 22
        Me.RadioButtonVERIFY_PHASECalc.Text = "Calc CRC"
        '
        'RadioButtonVERIFY_PHASEVerify
        '
        Me.RadioButtonVERIFY_PHASEVerify.Checked = True
        Me.RadioButtonVERIFY_PHASEVerify.Location = New System.Drawing.Point(72, 16)
        Me.RadioButtonVERIFY_PHASEVerify.Name = "RadioButtonVERIFY_PHASEVerify"
        Me.RadioButtonVERIFY_PHASEVerify.Size = New System.Drawing.Size(75, 16)
        Me.RadioButtonVERIFY_PHASEVerify.TabIndex = 21
        Me.RadioButtonVERIFY_PHASEVerify.TabStop = True
        Me.RadioButtonVERIFY_PHASEVerify.Text = "Verify CRC"
        '
        'ButtonVERIFY_PHASE
        '
        Me.ButtonVERIFY_PHASE.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonVERIFY_PHASE.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonVERIFY_PHASE.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonVERIFY_PHASE.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonVERIFY_PHASE.Location = New System.Drawing.Point(8, 16)
        Me.ButtonVERIFY_PHASE.Name = "ButtonVERIFY_PHASE"
        Me.ButtonVERIFY_PHASE.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonVERIFY_PHASE.Size = New System.Drawing.Size(53, 24)
        Me.ButtonVERIFY_PHASE.TabIndex = 20
        Me.ButtonVERIFY_PHASE.Text = "Execute"
        Me.ButtonVERIFY_PHASE.UseVisualStyleBackColor = False
        '
        'GroupBoxRD_ID_3G
        '
        Me.GroupBoxRD_ID_3G.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBoxRD_ID_3G.Controls.Add(Me.ButtonRD_ID_3G)
        Me.GroupBoxRD_ID_3G.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxRD_ID_3G.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBoxRD_ID_3G.Location = New System.Drawing.Point(528, 176)
        Me.GroupBoxRD_ID_3G.Name = "GroupBoxRD_ID_3G"
        Me.GroupBoxRD_ID_3G.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBoxRD_ID_3G.Size = New System.Drawing.Size(81, 49)
        Me.GroupBoxRD_ID_3G.TabIndex = 162
        Me.GroupBoxRD_ID_3G.TabStop = False
        Me.GroupBoxRD_ID_3G.Text = "RD_IC"
        '
        'ButtonRD_ID_3G
        '
        Me.ButtonRD_ID_3G.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonRD_ID_3G.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonRD_ID_3G.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonRD_ID_3G.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonRD_ID_3G.Location = New System.Drawing.Point(16, 16)
        Me.ButtonRD_ID_3G.Name = "ButtonRD_ID_3G"
        Me.ButtonRD_ID_3G.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonRD_ID_3G.Size = New System.Drawing.Size(53, 25)
        Me.ButtonRD_ID_3G.TabIndex = 20
        Me.ButtonRD_ID_3G.Text = "Execute"
        Me.ButtonRD_ID_3G.UseVisualStyleBackColor = False
        '
        'frmRawTestCommand
        '
        Me.frmRawTestCommand.BackColor = System.Drawing.SystemColors.Control
        Me.frmRawTestCommand.Controls.Add(Me.chkRawPortPolling)
        Me.frmRawTestCommand.Controls.Add(Me.cmdExecuteRawCommand)
        Me.frmRawTestCommand.Controls.Add(Me.Label2)
        Me.frmRawTestCommand.Controls.Add(Me.RadioButtonATCommand)
        Me.frmRawTestCommand.Controls.Add(Me.RadioButtonTestCommand)
        Me.frmRawTestCommand.Controls.Add(Me.txtRawOut)
        Me.frmRawTestCommand.Controls.Add(Me.LblRawInput)
        Me.frmRawTestCommand.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmRawTestCommand.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmRawTestCommand.Location = New System.Drawing.Point(248, 0)
        Me.frmRawTestCommand.Name = "frmRawTestCommand"
        Me.frmRawTestCommand.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmRawTestCommand.Size = New System.Drawing.Size(413, 105)
        Me.frmRawTestCommand.TabIndex = 163
        Me.frmRawTestCommand.TabStop = False
        Me.frmRawTestCommand.Text = "Send Raw Test Command"
        '
        'chkRawPortPolling
        '
        Me.chkRawPortPolling.BackColor = System.Drawing.SystemColors.Control
        Me.chkRawPortPolling.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkRawPortPolling.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkRawPortPolling.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkRawPortPolling.Location = New System.Drawing.Point(100, 84)
        Me.chkRawPortPolling.Name = "chkRawPortPolling"
        Me.chkRawPortPolling.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkRawPortPolling.Size = New System.Drawing.Size(169, 17)
        Me.chkRawPortPolling.TabIndex = 111
        Me.chkRawPortPolling.Text = "Poll Port After Command"
        Me.chkRawPortPolling.UseVisualStyleBackColor = False
        '
        'cmdExecuteRawCommand
        '
        Me.cmdExecuteRawCommand.BackColor = System.Drawing.SystemColors.Control
        Me.cmdExecuteRawCommand.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdExecuteRawCommand.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdExecuteRawCommand.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdExecuteRawCommand.Location = New System.Drawing.Point(312, 63)
        Me.cmdExecuteRawCommand.Name = "cmdExecuteRawCommand"
        Me.cmdExecuteRawCommand.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdExecuteRawCommand.Size = New System.Drawing.Size(64, 25)
        Me.cmdExecuteRawCommand.TabIndex = 31
        Me.cmdExecuteRawCommand.Text = "Execute"
        Me.cmdExecuteRawCommand.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(6, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(401, 28)
        Me.Label2.TabIndex = 61
        Me.Label2.Text = "Note:  When done sending AT commands be sure to change back to Test Command select" & _
            "ion below or USB test commands will not function."
        '
        'RadioButtonATCommand
        '
        Me.RadioButtonATCommand.Location = New System.Drawing.Point(101, 67)
        Me.RadioButtonATCommand.Name = "RadioButtonATCommand"
        Me.RadioButtonATCommand.Size = New System.Drawing.Size(128, 16)
        Me.RadioButtonATCommand.TabIndex = 60
        Me.RadioButtonATCommand.Text = "AT Modem Command"
        '
        'RadioButtonTestCommand
        '
        Me.RadioButtonTestCommand.Checked = True
        Me.RadioButtonTestCommand.Location = New System.Drawing.Point(6, 67)
        Me.RadioButtonTestCommand.Name = "RadioButtonTestCommand"
        Me.RadioButtonTestCommand.Size = New System.Drawing.Size(96, 16)
        Me.RadioButtonTestCommand.TabIndex = 59
        Me.RadioButtonTestCommand.TabStop = True
        Me.RadioButtonTestCommand.Text = "Test Command"
        '
        'txtRawOut
        '
        Me.txtRawOut.AcceptsReturn = True
        Me.txtRawOut.BackColor = System.Drawing.SystemColors.Window
        Me.txtRawOut.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRawOut.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRawOut.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtRawOut.Location = New System.Drawing.Point(75, 17)
        Me.txtRawOut.MaxLength = 0
        Me.txtRawOut.Name = "txtRawOut"
        Me.txtRawOut.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtRawOut.Size = New System.Drawing.Size(322, 20)
        Me.txtRawOut.TabIndex = 32
        Me.txtRawOut.Text = "Enter Data Here"
        '
        'LblRawInput
        '
        Me.LblRawInput.BackColor = System.Drawing.SystemColors.Control
        Me.LblRawInput.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblRawInput.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblRawInput.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblRawInput.Location = New System.Drawing.Point(15, 17)
        Me.LblRawInput.Name = "LblRawInput"
        Me.LblRawInput.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblRawInput.Size = New System.Drawing.Size(59, 17)
        Me.LblRawInput.TabIndex = 33
        Me.LblRawInput.Text = "To Radio:"
        Me.LblRawInput.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'frmPKI_DATA_PROVISION
        '
        Me.frmPKI_DATA_PROVISION.BackColor = System.Drawing.SystemColors.Control
        Me.frmPKI_DATA_PROVISION.Controls.Add(Me.ComboBoxPKI_DATA_PROVISIONPKIDataType)
        Me.frmPKI_DATA_PROVISION.Controls.Add(Me.cmdInternalTestMode)
        Me.frmPKI_DATA_PROVISION.Controls.Add(Me.cmdVerifyKeyPairsNormal)
        Me.frmPKI_DATA_PROVISION.Controls.Add(Me.cmdVerifyKeyPairsInternal)
        Me.frmPKI_DATA_PROVISION.Controls.Add(Me.txtPKIResponse)
        Me.frmPKI_DATA_PROVISION.Controls.Add(Me.lblPKIResponse)
        Me.frmPKI_DATA_PROVISION.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frmPKI_DATA_PROVISION.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmPKI_DATA_PROVISION.Location = New System.Drawing.Point(512, 344)
        Me.frmPKI_DATA_PROVISION.Name = "frmPKI_DATA_PROVISION"
        Me.frmPKI_DATA_PROVISION.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmPKI_DATA_PROVISION.Size = New System.Drawing.Size(240, 136)
        Me.frmPKI_DATA_PROVISION.TabIndex = 164
        Me.frmPKI_DATA_PROVISION.TabStop = False
        Me.frmPKI_DATA_PROVISION.Text = "PKI_DATA_PROVISION"
        '
        'ComboBoxPKI_DATA_PROVISIONPKIDataType
        '
        Me.ComboBoxPKI_DATA_PROVISIONPKIDataType.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBoxPKI_DATA_PROVISIONPKIDataType.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBoxPKI_DATA_PROVISIONPKIDataType.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBoxPKI_DATA_PROVISIONPKIDataType.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBoxPKI_DATA_PROVISIONPKIDataType.Items.AddRange(New Object() {"0004 = Production iTunes", "0005 = Test iTunes", "0008 = Production CMLA-issued OMAv2", "0009 = Test CMLA-issued OMAv2", "0014 = Janus", "002A = France TCOM OMA", "002B = France TCOM OMA Test", "FFFF = Manual Entry"})
        Me.ComboBoxPKI_DATA_PROVISIONPKIDataType.Location = New System.Drawing.Point(48, 40)
        Me.ComboBoxPKI_DATA_PROVISIONPKIDataType.Name = "ComboBoxPKI_DATA_PROVISIONPKIDataType"
        Me.ComboBoxPKI_DATA_PROVISIONPKIDataType.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBoxPKI_DATA_PROVISIONPKIDataType.Size = New System.Drawing.Size(137, 21)
        Me.ComboBoxPKI_DATA_PROVISIONPKIDataType.TabIndex = 51
        Me.ComboBoxPKI_DATA_PROVISIONPKIDataType.Text = "PKI Data Type"
        '
        'cmdInternalTestMode
        '
        Me.cmdInternalTestMode.BackColor = System.Drawing.SystemColors.Control
        Me.cmdInternalTestMode.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdInternalTestMode.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdInternalTestMode.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdInternalTestMode.Location = New System.Drawing.Point(64, 16)
        Me.cmdInternalTestMode.Name = "cmdInternalTestMode"
        Me.cmdInternalTestMode.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdInternalTestMode.Size = New System.Drawing.Size(104, 21)
        Me.cmdInternalTestMode.TabIndex = 50
        Me.cmdInternalTestMode.Text = "Program - Internal"
        Me.cmdInternalTestMode.UseVisualStyleBackColor = False
        '
        'cmdVerifyKeyPairsNormal
        '
        Me.cmdVerifyKeyPairsNormal.BackColor = System.Drawing.SystemColors.Control
        Me.cmdVerifyKeyPairsNormal.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdVerifyKeyPairsNormal.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdVerifyKeyPairsNormal.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdVerifyKeyPairsNormal.Location = New System.Drawing.Point(120, 64)
        Me.cmdVerifyKeyPairsNormal.Name = "cmdVerifyKeyPairsNormal"
        Me.cmdVerifyKeyPairsNormal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdVerifyKeyPairsNormal.Size = New System.Drawing.Size(85, 21)
        Me.cmdVerifyKeyPairsNormal.TabIndex = 49
        Me.cmdVerifyKeyPairsNormal.Text = "Verify - Normal"
        Me.cmdVerifyKeyPairsNormal.UseVisualStyleBackColor = False
        '
        'cmdVerifyKeyPairsInternal
        '
        Me.cmdVerifyKeyPairsInternal.BackColor = System.Drawing.SystemColors.Control
        Me.cmdVerifyKeyPairsInternal.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdVerifyKeyPairsInternal.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdVerifyKeyPairsInternal.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdVerifyKeyPairsInternal.Location = New System.Drawing.Point(24, 64)
        Me.cmdVerifyKeyPairsInternal.Name = "cmdVerifyKeyPairsInternal"
        Me.cmdVerifyKeyPairsInternal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdVerifyKeyPairsInternal.Size = New System.Drawing.Size(85, 21)
        Me.cmdVerifyKeyPairsInternal.TabIndex = 48
        Me.cmdVerifyKeyPairsInternal.Text = "Verify - Internal"
        Me.cmdVerifyKeyPairsInternal.UseVisualStyleBackColor = False
        '
        'txtPKIResponse
        '
        Me.txtPKIResponse.AcceptsReturn = True
        Me.txtPKIResponse.BackColor = System.Drawing.SystemColors.Window
        Me.txtPKIResponse.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtPKIResponse.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPKIResponse.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPKIResponse.Location = New System.Drawing.Point(88, 96)
        Me.txtPKIResponse.MaxLength = 0
        Me.txtPKIResponse.Multiline = True
        Me.txtPKIResponse.Name = "txtPKIResponse"
        Me.txtPKIResponse.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtPKIResponse.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.txtPKIResponse.Size = New System.Drawing.Size(145, 37)
        Me.txtPKIResponse.TabIndex = 45
        Me.txtPKIResponse.WordWrap = False
        '
        'lblPKIResponse
        '
        Me.lblPKIResponse.BackColor = System.Drawing.SystemColors.Control
        Me.lblPKIResponse.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblPKIResponse.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPKIResponse.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblPKIResponse.Location = New System.Drawing.Point(16, 104)
        Me.lblPKIResponse.Name = "lblPKIResponse"
        Me.lblPKIResponse.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblPKIResponse.Size = New System.Drawing.Size(60, 15)
        Me.lblPKIResponse.TabIndex = 46
        Me.lblPKIResponse.Text = "Response:"
        Me.lblPKIResponse.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'GroupBoxSTACK_DEBUG
        '
        Me.GroupBoxSTACK_DEBUG.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBoxSTACK_DEBUG.Controls.Add(Me.TextBoxSTACK_DEBUGOutput)
        Me.GroupBoxSTACK_DEBUG.Controls.Add(Me.TextBoxSTACK_DEBUGInput)
        Me.GroupBoxSTACK_DEBUG.Controls.Add(Me.LabelSTACK_DEBUGOutput)
        Me.GroupBoxSTACK_DEBUG.Controls.Add(Me.LabelSTACK_DEBUGInput)
        Me.GroupBoxSTACK_DEBUG.Controls.Add(Me.ButtonSTACK_DEBUG)
        Me.GroupBoxSTACK_DEBUG.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxSTACK_DEBUG.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBoxSTACK_DEBUG.Location = New System.Drawing.Point(0, 2)
        Me.GroupBoxSTACK_DEBUG.Name = "GroupBoxSTACK_DEBUG"
        Me.GroupBoxSTACK_DEBUG.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBoxSTACK_DEBUG.Size = New System.Drawing.Size(160, 112)
        Me.GroupBoxSTACK_DEBUG.TabIndex = 165
        Me.GroupBoxSTACK_DEBUG.TabStop = False
        Me.GroupBoxSTACK_DEBUG.Text = "STACK_DEBUG"
        '
        'TextBoxSTACK_DEBUGOutput
        '
        Me.TextBoxSTACK_DEBUGOutput.Location = New System.Drawing.Point(55, 80)
        Me.TextBoxSTACK_DEBUGOutput.Name = "TextBoxSTACK_DEBUGOutput"
        Me.TextBoxSTACK_DEBUGOutput.Size = New System.Drawing.Size(97, 18)
        Me.TextBoxSTACK_DEBUGOutput.TabIndex = 26
        Me.TextBoxSTACK_DEBUGOutput.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxSTACK_DEBUGInput
        '
        Me.TextBoxSTACK_DEBUGInput.Location = New System.Drawing.Point(55, 56)
        Me.TextBoxSTACK_DEBUGInput.Name = "TextBoxSTACK_DEBUGInput"
        Me.TextBoxSTACK_DEBUGInput.Size = New System.Drawing.Size(97, 18)
        Me.TextBoxSTACK_DEBUGInput.TabIndex = 25
        Me.TextBoxSTACK_DEBUGInput.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelSTACK_DEBUGOutput
        '
        Me.LabelSTACK_DEBUGOutput.Location = New System.Drawing.Point(16, 80)
        Me.LabelSTACK_DEBUGOutput.Name = "LabelSTACK_DEBUGOutput"
        Me.LabelSTACK_DEBUGOutput.Size = New System.Drawing.Size(68, 16)
        Me.LabelSTACK_DEBUGOutput.TabIndex = 24
        Me.LabelSTACK_DEBUGOutput.Text = "Output:"
        '
        'LabelSTACK_DEBUGInput
        '
        Me.LabelSTACK_DEBUGInput.Location = New System.Drawing.Point(16, 56)
        Me.LabelSTACK_DEBUGInput.Name = "LabelSTACK_DEBUGInput"
        Me.LabelSTACK_DEBUGInput.Size = New System.Drawing.Size(56, 16)
        Me.LabelSTACK_DEBUGInput.TabIndex = 23
        Me.LabelSTACK_DEBUGInput.Text = "Input:"
        '
        'ButtonSTACK_DEBUG
        '
        Me.ButtonSTACK_DEBUG.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonSTACK_DEBUG.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonSTACK_DEBUG.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonSTACK_DEBUG.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonSTACK_DEBUG.Location = New System.Drawing.Point(8, 16)
        Me.ButtonSTACK_DEBUG.Name = "ButtonSTACK_DEBUG"
        Me.ButtonSTACK_DEBUG.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonSTACK_DEBUG.Size = New System.Drawing.Size(53, 24)
        Me.ButtonSTACK_DEBUG.TabIndex = 20
        Me.ButtonSTACK_DEBUG.Text = "Execute"
        Me.ButtonSTACK_DEBUG.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox1.Controls.Add(Me.TextBoxETMOutput)
        Me.GroupBox1.Controls.Add(Me.TextBoxETMInput)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.ButtonETM)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox1.Location = New System.Drawing.Point(186, 105)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox1.Size = New System.Drawing.Size(150, 112)
        Me.GroupBox1.TabIndex = 166
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "ETM"
        '
        'TextBoxETMOutput
        '
        Me.TextBoxETMOutput.Location = New System.Drawing.Point(55, 80)
        Me.TextBoxETMOutput.Name = "TextBoxETMOutput"
        Me.TextBoxETMOutput.Size = New System.Drawing.Size(81, 18)
        Me.TextBoxETMOutput.TabIndex = 26
        '
        'TextBoxETMInput
        '
        Me.TextBoxETMInput.Location = New System.Drawing.Point(55, 56)
        Me.TextBoxETMInput.Name = "TextBoxETMInput"
        Me.TextBoxETMInput.Size = New System.Drawing.Size(81, 18)
        Me.TextBoxETMInput.TabIndex = 25
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(16, 80)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(68, 16)
        Me.Label1.TabIndex = 24
        Me.Label1.Text = "Output:"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(16, 56)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(56, 16)
        Me.Label3.TabIndex = 23
        Me.Label3.Text = "Input:"
        '
        'ButtonETM
        '
        Me.ButtonETM.BackColor = System.Drawing.SystemColors.Control
        Me.ButtonETM.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonETM.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonETM.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ButtonETM.Location = New System.Drawing.Point(8, 16)
        Me.ButtonETM.Name = "ButtonETM"
        Me.ButtonETM.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonETM.Size = New System.Drawing.Size(53, 24)
        Me.ButtonETM.TabIndex = 20
        Me.ButtonETM.Text = "Execute"
        Me.ButtonETM.UseVisualStyleBackColor = False
        '
        'frmHOB
        '
        Me.frmHOB.Controls.Add(Me.ButtonRetrieveHOBList)
        Me.frmHOB.Controls.Add(Me.txtVerifyHOBRestore)
        Me.frmHOB.Controls.Add(Me.cmdVerifyHOBRestore)
        Me.frmHOB.Controls.Add(Me.txtHOBState)
        Me.frmHOB.Controls.Add(Me.txtValidateBarker)
        Me.frmHOB.Controls.Add(Me.txtSaveHOBToRFResults)
        Me.frmHOB.Controls.Add(Me.txtSaveRFToHOBResults)
        Me.frmHOB.Controls.Add(Me.cmdHOBState)
        Me.frmHOB.Controls.Add(Me.cmdValidateBarker)
        Me.frmHOB.Controls.Add(Me.cmdRestoreRFFromHOB)
        Me.frmHOB.Controls.Add(Me.cmdSaveRFToHOB)
        Me.frmHOB.Location = New System.Drawing.Point(667, 6)
        Me.frmHOB.Name = "frmHOB"
        Me.frmHOB.Size = New System.Drawing.Size(232, 136)
        Me.frmHOB.TabIndex = 167
        Me.frmHOB.TabStop = False
        Me.frmHOB.Text = "HOB"
        '
        'ButtonRetrieveHOBList
        '
        Me.ButtonRetrieveHOBList.Location = New System.Drawing.Point(16, 111)
        Me.ButtonRetrieveHOBList.Name = "ButtonRetrieveHOBList"
        Me.ButtonRetrieveHOBList.Size = New System.Drawing.Size(120, 20)
        Me.ButtonRetrieveHOBList.TabIndex = 10
        Me.ButtonRetrieveHOBList.Text = "Retrieve HOB List"
        '
        'txtVerifyHOBRestore
        '
        Me.txtVerifyHOBRestore.Enabled = False
        Me.txtVerifyHOBRestore.Location = New System.Drawing.Point(152, 92)
        Me.txtVerifyHOBRestore.Name = "txtVerifyHOBRestore"
        Me.txtVerifyHOBRestore.Size = New System.Drawing.Size(56, 20)
        Me.txtVerifyHOBRestore.TabIndex = 9
        Me.txtVerifyHOBRestore.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmdVerifyHOBRestore
        '
        Me.cmdVerifyHOBRestore.Location = New System.Drawing.Point(16, 92)
        Me.cmdVerifyHOBRestore.Name = "cmdVerifyHOBRestore"
        Me.cmdVerifyHOBRestore.Size = New System.Drawing.Size(120, 20)
        Me.cmdVerifyHOBRestore.TabIndex = 8
        Me.cmdVerifyHOBRestore.Text = "Verify HOB Restore"
        '
        'txtHOBState
        '
        Me.txtHOBState.Enabled = False
        Me.txtHOBState.Location = New System.Drawing.Point(152, 73)
        Me.txtHOBState.Name = "txtHOBState"
        Me.txtHOBState.Size = New System.Drawing.Size(56, 20)
        Me.txtHOBState.TabIndex = 6
        Me.txtHOBState.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtValidateBarker
        '
        Me.txtValidateBarker.Enabled = False
        Me.txtValidateBarker.Location = New System.Drawing.Point(152, 55)
        Me.txtValidateBarker.Name = "txtValidateBarker"
        Me.txtValidateBarker.Size = New System.Drawing.Size(56, 20)
        Me.txtValidateBarker.TabIndex = 4
        Me.txtValidateBarker.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSaveHOBToRFResults
        '
        Me.txtSaveHOBToRFResults.Enabled = False
        Me.txtSaveHOBToRFResults.Location = New System.Drawing.Point(152, 35)
        Me.txtSaveHOBToRFResults.Name = "txtSaveHOBToRFResults"
        Me.txtSaveHOBToRFResults.Size = New System.Drawing.Size(56, 20)
        Me.txtSaveHOBToRFResults.TabIndex = 7
        Me.txtSaveHOBToRFResults.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSaveRFToHOBResults
        '
        Me.txtSaveRFToHOBResults.Enabled = False
        Me.txtSaveRFToHOBResults.Location = New System.Drawing.Point(152, 16)
        Me.txtSaveRFToHOBResults.Name = "txtSaveRFToHOBResults"
        Me.txtSaveRFToHOBResults.Size = New System.Drawing.Size(56, 20)
        Me.txtSaveRFToHOBResults.TabIndex = 1
        Me.txtSaveRFToHOBResults.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmdHOBState
        '
        Me.cmdHOBState.Location = New System.Drawing.Point(16, 73)
        Me.cmdHOBState.Name = "cmdHOBState"
        Me.cmdHOBState.Size = New System.Drawing.Size(120, 20)
        Me.cmdHOBState.TabIndex = 5
        Me.cmdHOBState.Text = "HOB State"
        '
        'cmdValidateBarker
        '
        Me.cmdValidateBarker.Location = New System.Drawing.Point(16, 54)
        Me.cmdValidateBarker.Name = "cmdValidateBarker"
        Me.cmdValidateBarker.Size = New System.Drawing.Size(120, 20)
        Me.cmdValidateBarker.TabIndex = 3
        Me.cmdValidateBarker.Text = "Validate Barker"
        '
        'cmdRestoreRFFromHOB
        '
        Me.cmdRestoreRFFromHOB.Location = New System.Drawing.Point(16, 35)
        Me.cmdRestoreRFFromHOB.Name = "cmdRestoreRFFromHOB"
        Me.cmdRestoreRFFromHOB.Size = New System.Drawing.Size(120, 20)
        Me.cmdRestoreRFFromHOB.TabIndex = 2
        Me.cmdRestoreRFFromHOB.Text = "Restore RF from HOB"
        '
        'cmdSaveRFToHOB
        '
        Me.cmdSaveRFToHOB.Location = New System.Drawing.Point(16, 16)
        Me.cmdSaveRFToHOB.Name = "cmdSaveRFToHOB"
        Me.cmdSaveRFToHOB.Size = New System.Drawing.Size(120, 20)
        Me.cmdSaveRFToHOB.TabIndex = 0
        Me.cmdSaveRFToHOB.Text = "Save RF to HOB"
        '
        'Form3GSM_GSM_3
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(913, 530)
        Me.Controls.Add(Me.frmHOB)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBoxSTACK_DEBUG)
        Me.Controls.Add(Me.frmPKI_DATA_PROVISION)
        Me.Controls.Add(Me.frmRawTestCommand)
        Me.Controls.Add(Me.GroupBoxRD_ID_3G)
        Me.Controls.Add(Me.GroupBoxVERIFY_PHASE)
        Me.Controls.Add(Me.GroupBoxVERIFY_EFUSE)
        Me.Controls.Add(Me.GroupBoxRQBER)
        Me.Controls.Add(Me.GroupBoxWLAN)
        Me.Controls.Add(Me.GroupBoxPRG_OTP)
        Me.Controls.Add(Me.GroupBoxSBSDY_LCK)
        Me.Controls.Add(Me.GroupBoxTST_CAMERA)
        Me.Controls.Add(Me.GroupBoxBT)
        Me.Controls.Add(Me.GroupBoxSWT_RF)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Location = New System.Drawing.Point(0, 173)
        Me.Name = "Form3GSM_GSM_3"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Form1"
        Me.GroupBoxSWT_RF.ResumeLayout(False)
        Me.GroupBoxBT.ResumeLayout(False)
        Me.GroupBoxBT.PerformLayout()
        Me.GroupBoxTST_CAMERA.ResumeLayout(False)
        Me.GroupBoxTST_CAMERA.PerformLayout()
        Me.GroupBoxSBSDY_LCK.ResumeLayout(False)
        Me.GroupBoxSBSDY_LCK.PerformLayout()
        Me.GroupBoxPRG_OTP.ResumeLayout(False)
        Me.GroupBoxPRG_OTP.PerformLayout()
        Me.GroupBoxWLAN.ResumeLayout(False)
        Me.GroupBoxWLAN.PerformLayout()
        Me.GroupBoxRQBER.ResumeLayout(False)
        Me.GroupBoxRQBER.PerformLayout()
        Me.GroupBoxVERIFY_EFUSE.ResumeLayout(False)
        Me.GroupBoxVERIFY_PHASE.ResumeLayout(False)
        Me.GroupBoxVERIFY_PHASE.PerformLayout()
        Me.GroupBoxRD_ID_3G.ResumeLayout(False)
        Me.frmRawTestCommand.ResumeLayout(False)
        Me.frmRawTestCommand.PerformLayout()
        Me.frmPKI_DATA_PROVISION.ResumeLayout(False)
        Me.frmPKI_DATA_PROVISION.PerformLayout()
        Me.GroupBoxSTACK_DEBUG.ResumeLayout(False)
        Me.GroupBoxSTACK_DEBUG.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.frmHOB.ResumeLayout(False)
        Me.frmHOB.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
