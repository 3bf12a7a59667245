#Region " Namespaces "
Option Strict On
Imports System
Imports System.Drawing
Imports System.Diagnostics
Imports System.Windows.Forms
Imports System.Drawing.Printing
#End Region

Partial Public Class FormCDMA1X_P2K5
    Inherits System.Windows.Forms.Form
#Region " Windows Form Menu Item - Library "

    <DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()

        '
        'TextBoxTSBSignalLevelS23
        '
        Me.TextBoxTSBSignalLevelS23.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxTSBSignalLevelS23.Location = New System.Drawing.Point(32, 415)
        Me.TextBoxTSBSignalLevelS23.MaxLength = 4
        Me.TextBoxTSBSignalLevelS23.Name = "TextBoxTSBSignalLevelS23"
        Me.TextBoxTSBSignalLevelS23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxTSBSignalLevelS23.Size = New System.Drawing.Size(49, 20)
        Me.TextBoxTSBSignalLevelS23.TabIndex = 104
        Me.TextBoxTSBSignalLevelS23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelTSBSignalLevelS23
        '
        Me.LabelTSBSignalLevelS23.BackColor = System.Drawing.SystemColors.Control
        Me.LabelTSBSignalLevelS23.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelTSBSignalLevelS23.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTSBSignalLevelS23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelTSBSignalLevelS23.Location = New System.Drawing.Point(4, 415)
        Me.LabelTSBSignalLevelS23.Name = "LabelTSBSignalLevelS23"
        Me.LabelTSBSignalLevelS23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelTSBSignalLevelS23.Size = New System.Drawing.Size(29, 17)
        Me.LabelTSBSignalLevelS23.TabIndex = 105
        Me.LabelTSBSignalLevelS23.Text = "S23:"
        Me.LabelTSBSignalLevelS23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBoxTSBSignalLevelS22
        '
        Me.TextBoxTSBSignalLevelS22.AcceptsReturn = True
        Me.TextBoxTSBSignalLevelS22.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxTSBSignalLevelS22.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxTSBSignalLevelS22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxTSBSignalLevelS22.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxTSBSignalLevelS22.Location = New System.Drawing.Point(32, 399)
        Me.TextBoxTSBSignalLevelS22.MaxLength = 4
        Me.TextBoxTSBSignalLevelS22.Name = "TextBoxTSBSignalLevelS22"
        Me.TextBoxTSBSignalLevelS22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxTSBSignalLevelS22.Size = New System.Drawing.Size(49, 20)
        Me.TextBoxTSBSignalLevelS22.TabIndex = 102
        Me.TextBoxTSBSignalLevelS22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelTSBSignalLevelS22
        '
        Me.LabelTSBSignalLevelS22.BackColor = System.Drawing.SystemColors.Control
        Me.LabelTSBSignalLevelS22.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelTSBSignalLevelS22.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTSBSignalLevelS22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelTSBSignalLevelS22.Location = New System.Drawing.Point(4, 399)
        Me.LabelTSBSignalLevelS22.Name = "LabelTSBSignalLevelS22"
        Me.LabelTSBSignalLevelS22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelTSBSignalLevelS22.Size = New System.Drawing.Size(29, 17)
        Me.LabelTSBSignalLevelS22.TabIndex = 103
        Me.LabelTSBSignalLevelS22.Text = "S22:"
        Me.LabelTSBSignalLevelS22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBoxTSBSignalLevelS21
        '
        Me.TextBoxTSBSignalLevelS21.AcceptsReturn = True
        Me.TextBoxTSBSignalLevelS21.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxTSBSignalLevelS21.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxTSBSignalLevelS21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxTSBSignalLevelS21.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxTSBSignalLevelS21.Location = New System.Drawing.Point(32, 383)
        Me.TextBoxTSBSignalLevelS21.MaxLength = 4
        Me.TextBoxTSBSignalLevelS21.Name = "TextBoxTSBSignalLevelS21"
        Me.TextBoxTSBSignalLevelS21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxTSBSignalLevelS21.Size = New System.Drawing.Size(49, 20)
        Me.TextBoxTSBSignalLevelS21.TabIndex = 100
        Me.TextBoxTSBSignalLevelS21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelTSBSignalLevelS21
        '
        Me.LabelTSBSignalLevelS21.BackColor = System.Drawing.SystemColors.Control
        Me.LabelTSBSignalLevelS21.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelTSBSignalLevelS21.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTSBSignalLevelS21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelTSBSignalLevelS21.Location = New System.Drawing.Point(4, 383)
        Me.LabelTSBSignalLevelS21.Name = "LabelTSBSignalLevelS21"
        Me.LabelTSBSignalLevelS21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelTSBSignalLevelS21.Size = New System.Drawing.Size(29, 17)
        Me.LabelTSBSignalLevelS21.TabIndex = 101
        Me.LabelTSBSignalLevelS21.Text = "S21:"
        Me.LabelTSBSignalLevelS21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBoxTSBSignalLevelD20
        '
        Me.TextBoxTSBSignalLevelD20.AcceptsReturn = True
        Me.TextBoxTSBSignalLevelD20.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxTSBSignalLevelD20.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxTSBSignalLevelD20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxTSBSignalLevelD20.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxTSBSignalLevelD20.Location = New System.Drawing.Point(112, 364)
        Me.TextBoxTSBSignalLevelD20.MaxLength = 4
        Me.TextBoxTSBSignalLevelD20.Name = "TextBoxTSBSignalLevelD20"
        Me.TextBoxTSBSignalLevelD20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxTSBSignalLevelD20.Size = New System.Drawing.Size(49, 20)
        Me.TextBoxTSBSignalLevelD20.TabIndex = 98
        Me.TextBoxTSBSignalLevelD20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelTSBSignalLevelD20
        '
        Me.LabelTSBSignalLevelD20.BackColor = System.Drawing.SystemColors.Control
        Me.LabelTSBSignalLevelD20.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelTSBSignalLevelD20.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTSBSignalLevelD20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelTSBSignalLevelD20.Location = New System.Drawing.Point(84, 364)
        Me.LabelTSBSignalLevelD20.Name = "LabelTSBSignalLevelD20"
        Me.LabelTSBSignalLevelD20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelTSBSignalLevelD20.Size = New System.Drawing.Size(30, 17)
        Me.LabelTSBSignalLevelD20.TabIndex = 99
        Me.LabelTSBSignalLevelD20.Text = "D20:"
        Me.LabelTSBSignalLevelD20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBoxTSBSignalLevelS20
        '
        Me.TextBoxTSBSignalLevelS20.AcceptsReturn = True
        Me.TextBoxTSBSignalLevelS20.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxTSBSignalLevelS20.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxTSBSignalLevelS20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxTSBSignalLevelS20.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxTSBSignalLevelS20.Location = New System.Drawing.Point(32, 364)
        Me.TextBoxTSBSignalLevelS20.MaxLength = 4
        Me.TextBoxTSBSignalLevelS20.Name = "TextBoxTSBSignalLevelS20"
        Me.TextBoxTSBSignalLevelS20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxTSBSignalLevelS20.Size = New System.Drawing.Size(49, 20)
        Me.TextBoxTSBSignalLevelS20.TabIndex = 96
        Me.TextBoxTSBSignalLevelS20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelTSBSignalLevelS20
        '
        Me.LabelTSBSignalLevelS20.BackColor = System.Drawing.SystemColors.Control
        Me.LabelTSBSignalLevelS20.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelTSBSignalLevelS20.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTSBSignalLevelS20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelTSBSignalLevelS20.Location = New System.Drawing.Point(4, 364)
        Me.LabelTSBSignalLevelS20.Name = "LabelTSBSignalLevelS20"
        Me.LabelTSBSignalLevelS20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelTSBSignalLevelS20.Size = New System.Drawing.Size(29, 17)
        Me.LabelTSBSignalLevelS20.TabIndex = 97
        Me.LabelTSBSignalLevelS20.Text = "S20:"
        Me.LabelTSBSignalLevelS20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBoxTSBSignalLevelD19
        '
        Me.TextBoxTSBSignalLevelD19.AcceptsReturn = True
        Me.TextBoxTSBSignalLevelD19.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxTSBSignalLevelD19.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxTSBSignalLevelD19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxTSBSignalLevelD19.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxTSBSignalLevelD19.Location = New System.Drawing.Point(112, 345)
        Me.TextBoxTSBSignalLevelD19.MaxLength = 4
        Me.TextBoxTSBSignalLevelD19.Name = "TextBoxTSBSignalLevelD19"
        Me.TextBoxTSBSignalLevelD19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxTSBSignalLevelD19.Size = New System.Drawing.Size(49, 20)
        Me.TextBoxTSBSignalLevelD19.TabIndex = 94
        Me.TextBoxTSBSignalLevelD19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelTSBSignalLevelD19
        '
        Me.LabelTSBSignalLevelD19.BackColor = System.Drawing.SystemColors.Control
        Me.LabelTSBSignalLevelD19.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelTSBSignalLevelD19.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTSBSignalLevelD19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelTSBSignalLevelD19.Location = New System.Drawing.Point(84, 345)
        Me.LabelTSBSignalLevelD19.Name = "LabelTSBSignalLevelD19"
        Me.LabelTSBSignalLevelD19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelTSBSignalLevelD19.Size = New System.Drawing.Size(30, 17)
        Me.LabelTSBSignalLevelD19.TabIndex = 95
        Me.LabelTSBSignalLevelD19.Text = "D19:"
        Me.LabelTSBSignalLevelD19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBoxTSBSignalLevelD18
        '
        Me.TextBoxTSBSignalLevelD18.AcceptsReturn = True
        Me.TextBoxTSBSignalLevelD18.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxTSBSignalLevelD18.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxTSBSignalLevelD18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxTSBSignalLevelD18.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxTSBSignalLevelD18.Location = New System.Drawing.Point(112, 329)
        Me.TextBoxTSBSignalLevelD18.MaxLength = 4
        Me.TextBoxTSBSignalLevelD18.Name = "TextBoxTSBSignalLevelD18"
        Me.TextBoxTSBSignalLevelD18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxTSBSignalLevelD18.Size = New System.Drawing.Size(49, 20)
        Me.TextBoxTSBSignalLevelD18.TabIndex = 92
        Me.TextBoxTSBSignalLevelD18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelTSBSignalLevelD18
        '
        Me.LabelTSBSignalLevelD18.BackColor = System.Drawing.SystemColors.Control
        Me.LabelTSBSignalLevelD18.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelTSBSignalLevelD18.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTSBSignalLevelD18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelTSBSignalLevelD18.Location = New System.Drawing.Point(84, 329)
        Me.LabelTSBSignalLevelD18.Name = "LabelTSBSignalLevelD18"
        Me.LabelTSBSignalLevelD18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelTSBSignalLevelD18.Size = New System.Drawing.Size(30, 17)
        Me.LabelTSBSignalLevelD18.TabIndex = 93
        Me.LabelTSBSignalLevelD18.Text = "D18:"
        Me.LabelTSBSignalLevelD18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBoxTSBSignalLevelD17
        '
        Me.TextBoxTSBSignalLevelD17.AcceptsReturn = True
        Me.TextBoxTSBSignalLevelD17.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxTSBSignalLevelD17.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxTSBSignalLevelD17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxTSBSignalLevelD17.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxTSBSignalLevelD17.Location = New System.Drawing.Point(112, 313)
        Me.TextBoxTSBSignalLevelD17.MaxLength = 4
        Me.TextBoxTSBSignalLevelD17.Name = "TextBoxTSBSignalLevelD17"
        Me.TextBoxTSBSignalLevelD17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxTSBSignalLevelD17.Size = New System.Drawing.Size(49, 20)
        Me.TextBoxTSBSignalLevelD17.TabIndex = 90
        Me.TextBoxTSBSignalLevelD17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelTSBSignalLevelD17
        '
        Me.LabelTSBSignalLevelD17.BackColor = System.Drawing.SystemColors.Control
        Me.LabelTSBSignalLevelD17.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelTSBSignalLevelD17.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTSBSignalLevelD17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelTSBSignalLevelD17.Location = New System.Drawing.Point(84, 313)
        Me.LabelTSBSignalLevelD17.Name = "LabelTSBSignalLevelD17"
        Me.LabelTSBSignalLevelD17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelTSBSignalLevelD17.Size = New System.Drawing.Size(30, 17)
        Me.LabelTSBSignalLevelD17.TabIndex = 91
        Me.LabelTSBSignalLevelD17.Text = "D17:"
        Me.LabelTSBSignalLevelD17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBoxTSBSignalLevelD16
        '
        Me.TextBoxTSBSignalLevelD16.AcceptsReturn = True
        Me.TextBoxTSBSignalLevelD16.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxTSBSignalLevelD16.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxTSBSignalLevelD16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxTSBSignalLevelD16.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxTSBSignalLevelD16.Location = New System.Drawing.Point(112, 297)
        Me.TextBoxTSBSignalLevelD16.MaxLength = 4
        Me.TextBoxTSBSignalLevelD16.Name = "TextBoxTSBSignalLevelD16"
        Me.TextBoxTSBSignalLevelD16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxTSBSignalLevelD16.Size = New System.Drawing.Size(49, 20)
        Me.TextBoxTSBSignalLevelD16.TabIndex = 88
        Me.TextBoxTSBSignalLevelD16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelTSBSignalLevelD16
        '
        Me.LabelTSBSignalLevelD16.BackColor = System.Drawing.SystemColors.Control
        Me.LabelTSBSignalLevelD16.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelTSBSignalLevelD16.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTSBSignalLevelD16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelTSBSignalLevelD16.Location = New System.Drawing.Point(84, 297)
        Me.LabelTSBSignalLevelD16.Name = "LabelTSBSignalLevelD16"
        Me.LabelTSBSignalLevelD16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelTSBSignalLevelD16.Size = New System.Drawing.Size(30, 17)
        Me.LabelTSBSignalLevelD16.TabIndex = 89
        Me.LabelTSBSignalLevelD16.Text = "D16:"
        Me.LabelTSBSignalLevelD16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBoxTSBSignalLevelS19
        '
        Me.TextBoxTSBSignalLevelS19.AcceptsReturn = True
        Me.TextBoxTSBSignalLevelS19.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxTSBSignalLevelS19.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxTSBSignalLevelS19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxTSBSignalLevelS19.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxTSBSignalLevelS19.Location = New System.Drawing.Point(32, 345)
        Me.TextBoxTSBSignalLevelS19.MaxLength = 4
        Me.TextBoxTSBSignalLevelS19.Name = "TextBoxTSBSignalLevelS19"
        Me.TextBoxTSBSignalLevelS19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxTSBSignalLevelS19.Size = New System.Drawing.Size(49, 20)
        Me.TextBoxTSBSignalLevelS19.TabIndex = 86
        Me.TextBoxTSBSignalLevelS19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelTSBSignalLevelS19
        '
        Me.LabelTSBSignalLevelS19.BackColor = System.Drawing.SystemColors.Control
        Me.LabelTSBSignalLevelS19.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelTSBSignalLevelS19.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTSBSignalLevelS19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelTSBSignalLevelS19.Location = New System.Drawing.Point(4, 345)
        Me.LabelTSBSignalLevelS19.Name = "LabelTSBSignalLevelS19"
        Me.LabelTSBSignalLevelS19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelTSBSignalLevelS19.Size = New System.Drawing.Size(29, 17)
        Me.LabelTSBSignalLevelS19.TabIndex = 87
        Me.LabelTSBSignalLevelS19.Text = "S19:"
        Me.LabelTSBSignalLevelS19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBoxTSBSignalLevelS18
        '
        Me.TextBoxTSBSignalLevelS18.AcceptsReturn = True
        Me.TextBoxTSBSignalLevelS18.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxTSBSignalLevelS18.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxTSBSignalLevelS18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxTSBSignalLevelS18.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxTSBSignalLevelS18.Location = New System.Drawing.Point(32, 329)
        Me.TextBoxTSBSignalLevelS18.MaxLength = 4
        Me.TextBoxTSBSignalLevelS18.Name = "TextBoxTSBSignalLevelS18"
        Me.TextBoxTSBSignalLevelS18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxTSBSignalLevelS18.Size = New System.Drawing.Size(49, 20)
        Me.TextBoxTSBSignalLevelS18.TabIndex = 84
        Me.TextBoxTSBSignalLevelS18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelTSBSignalLevelS18
        '
        Me.LabelTSBSignalLevelS18.BackColor = System.Drawing.SystemColors.Control
        Me.LabelTSBSignalLevelS18.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelTSBSignalLevelS18.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTSBSignalLevelS18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelTSBSignalLevelS18.Location = New System.Drawing.Point(4, 329)
        Me.LabelTSBSignalLevelS18.Name = "LabelTSBSignalLevelS18"
        Me.LabelTSBSignalLevelS18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelTSBSignalLevelS18.Size = New System.Drawing.Size(29, 17)
        Me.LabelTSBSignalLevelS18.TabIndex = 85
        Me.LabelTSBSignalLevelS18.Text = "S18:"
        Me.LabelTSBSignalLevelS18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBoxTSBSignalLevelS17
        '
        Me.TextBoxTSBSignalLevelS17.AcceptsReturn = True
        Me.TextBoxTSBSignalLevelS17.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxTSBSignalLevelS17.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxTSBSignalLevelS17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxTSBSignalLevelS17.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxTSBSignalLevelS17.Location = New System.Drawing.Point(32, 313)
        Me.TextBoxTSBSignalLevelS17.MaxLength = 4
        Me.TextBoxTSBSignalLevelS17.Name = "TextBoxTSBSignalLevelS17"
        Me.TextBoxTSBSignalLevelS17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxTSBSignalLevelS17.Size = New System.Drawing.Size(49, 20)
        Me.TextBoxTSBSignalLevelS17.TabIndex = 82
        Me.TextBoxTSBSignalLevelS17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelTSBSignalLevelS17
        '
        Me.LabelTSBSignalLevelS17.BackColor = System.Drawing.SystemColors.Control
        Me.LabelTSBSignalLevelS17.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelTSBSignalLevelS17.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTSBSignalLevelS17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelTSBSignalLevelS17.Location = New System.Drawing.Point(4, 313)
        Me.LabelTSBSignalLevelS17.Name = "LabelTSBSignalLevelS17"
        Me.LabelTSBSignalLevelS17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelTSBSignalLevelS17.Size = New System.Drawing.Size(29, 17)
        Me.LabelTSBSignalLevelS17.TabIndex = 83
        Me.LabelTSBSignalLevelS17.Text = "S17:"
        Me.LabelTSBSignalLevelS17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBoxTSBSignalLevelS16
        '
        Me.TextBoxTSBSignalLevelS16.AcceptsReturn = True
        Me.TextBoxTSBSignalLevelS16.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxTSBSignalLevelS16.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxTSBSignalLevelS16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxTSBSignalLevelS16.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxTSBSignalLevelS16.Location = New System.Drawing.Point(32, 297)
        Me.TextBoxTSBSignalLevelS16.MaxLength = 4
        Me.TextBoxTSBSignalLevelS16.Name = "TextBoxTSBSignalLevelS16"
        Me.TextBoxTSBSignalLevelS16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxTSBSignalLevelS16.Size = New System.Drawing.Size(49, 20)
        Me.TextBoxTSBSignalLevelS16.TabIndex = 80
        Me.TextBoxTSBSignalLevelS16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelTSBSignalLevelS16
        '
        Me.LabelTSBSignalLevelS16.BackColor = System.Drawing.SystemColors.Control
        Me.LabelTSBSignalLevelS16.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelTSBSignalLevelS16.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTSBSignalLevelS16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelTSBSignalLevelS16.Location = New System.Drawing.Point(4, 297)
        Me.LabelTSBSignalLevelS16.Name = "LabelTSBSignalLevelS16"
        Me.LabelTSBSignalLevelS16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelTSBSignalLevelS16.Size = New System.Drawing.Size(29, 17)
        Me.LabelTSBSignalLevelS16.TabIndex = 81
        Me.LabelTSBSignalLevelS16.Text = "S16:"
        Me.LabelTSBSignalLevelS16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBoxTSBSignalLevelD15
        '
        Me.TextBoxTSBSignalLevelD15.AcceptsReturn = True
        Me.TextBoxTSBSignalLevelD15.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxTSBSignalLevelD15.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxTSBSignalLevelD15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxTSBSignalLevelD15.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxTSBSignalLevelD15.Location = New System.Drawing.Point(112, 278)
        Me.TextBoxTSBSignalLevelD15.MaxLength = 4
        Me.TextBoxTSBSignalLevelD15.Name = "TextBoxTSBSignalLevelD15"
        Me.TextBoxTSBSignalLevelD15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxTSBSignalLevelD15.Size = New System.Drawing.Size(49, 20)
        Me.TextBoxTSBSignalLevelD15.TabIndex = 78
        Me.TextBoxTSBSignalLevelD15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelTSBSignalLevelD15
        '
        Me.LabelTSBSignalLevelD15.BackColor = System.Drawing.SystemColors.Control
        Me.LabelTSBSignalLevelD15.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelTSBSignalLevelD15.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTSBSignalLevelD15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelTSBSignalLevelD15.Location = New System.Drawing.Point(84, 278)
        Me.LabelTSBSignalLevelD15.Name = "LabelTSBSignalLevelD15"
        Me.LabelTSBSignalLevelD15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelTSBSignalLevelD15.Size = New System.Drawing.Size(30, 17)
        Me.LabelTSBSignalLevelD15.TabIndex = 79
        Me.LabelTSBSignalLevelD15.Text = "D15:"
        Me.LabelTSBSignalLevelD15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBoxTSBSignalLevelS15
        '
        Me.TextBoxTSBSignalLevelS15.AcceptsReturn = True
        Me.TextBoxTSBSignalLevelS15.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxTSBSignalLevelS15.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxTSBSignalLevelS15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxTSBSignalLevelS15.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxTSBSignalLevelS15.Location = New System.Drawing.Point(32, 278)
        Me.TextBoxTSBSignalLevelS15.MaxLength = 4
        Me.TextBoxTSBSignalLevelS15.Name = "TextBoxTSBSignalLevelS15"
        Me.TextBoxTSBSignalLevelS15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxTSBSignalLevelS15.Size = New System.Drawing.Size(49, 20)
        Me.TextBoxTSBSignalLevelS15.TabIndex = 76
        Me.TextBoxTSBSignalLevelS15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelTSBSignalLevelS15
        '
        Me.LabelTSBSignalLevelS15.BackColor = System.Drawing.SystemColors.Control
        Me.LabelTSBSignalLevelS15.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelTSBSignalLevelS15.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTSBSignalLevelS15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelTSBSignalLevelS15.Location = New System.Drawing.Point(4, 278)
        Me.LabelTSBSignalLevelS15.Name = "LabelTSBSignalLevelS15"
        Me.LabelTSBSignalLevelS15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelTSBSignalLevelS15.Size = New System.Drawing.Size(29, 17)
        Me.LabelTSBSignalLevelS15.TabIndex = 77
        Me.LabelTSBSignalLevelS15.Text = "S15:"
        Me.LabelTSBSignalLevelS15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBoxTSBSignalLevelD14
        '
        Me.TextBoxTSBSignalLevelD14.AcceptsReturn = True
        Me.TextBoxTSBSignalLevelD14.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxTSBSignalLevelD14.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxTSBSignalLevelD14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxTSBSignalLevelD14.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxTSBSignalLevelD14.Location = New System.Drawing.Point(112, 259)
        Me.TextBoxTSBSignalLevelD14.MaxLength = 4
        Me.TextBoxTSBSignalLevelD14.Name = "TextBoxTSBSignalLevelD14"
        Me.TextBoxTSBSignalLevelD14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxTSBSignalLevelD14.Size = New System.Drawing.Size(49, 20)
        Me.TextBoxTSBSignalLevelD14.TabIndex = 74
        Me.TextBoxTSBSignalLevelD14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelTSBSignalLevelD14
        '
        Me.LabelTSBSignalLevelD14.BackColor = System.Drawing.SystemColors.Control
        Me.LabelTSBSignalLevelD14.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelTSBSignalLevelD14.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTSBSignalLevelD14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelTSBSignalLevelD14.Location = New System.Drawing.Point(84, 259)
        Me.LabelTSBSignalLevelD14.Name = "LabelTSBSignalLevelD14"
        Me.LabelTSBSignalLevelD14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelTSBSignalLevelD14.Size = New System.Drawing.Size(30, 17)
        Me.LabelTSBSignalLevelD14.TabIndex = 75
        Me.LabelTSBSignalLevelD14.Text = "D14:"
        Me.LabelTSBSignalLevelD14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBoxTSBSignalLevelD13
        '
        Me.TextBoxTSBSignalLevelD13.AcceptsReturn = True
        Me.TextBoxTSBSignalLevelD13.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxTSBSignalLevelD13.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxTSBSignalLevelD13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxTSBSignalLevelD13.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxTSBSignalLevelD13.Location = New System.Drawing.Point(112, 243)
        Me.TextBoxTSBSignalLevelD13.MaxLength = 4
        Me.TextBoxTSBSignalLevelD13.Name = "TextBoxTSBSignalLevelD13"
        Me.TextBoxTSBSignalLevelD13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxTSBSignalLevelD13.Size = New System.Drawing.Size(49, 20)
        Me.TextBoxTSBSignalLevelD13.TabIndex = 72
        Me.TextBoxTSBSignalLevelD13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelTSBSignalLevelD13
        '
        Me.LabelTSBSignalLevelD13.BackColor = System.Drawing.SystemColors.Control
        Me.LabelTSBSignalLevelD13.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelTSBSignalLevelD13.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTSBSignalLevelD13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelTSBSignalLevelD13.Location = New System.Drawing.Point(84, 243)
        Me.LabelTSBSignalLevelD13.Name = "LabelTSBSignalLevelD13"
        Me.LabelTSBSignalLevelD13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelTSBSignalLevelD13.Size = New System.Drawing.Size(30, 17)
        Me.LabelTSBSignalLevelD13.TabIndex = 73
        Me.LabelTSBSignalLevelD13.Text = "D13:"
        Me.LabelTSBSignalLevelD13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBoxTSBSignalLevelD12
        '
        Me.TextBoxTSBSignalLevelD12.AcceptsReturn = True
        Me.TextBoxTSBSignalLevelD12.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxTSBSignalLevelD12.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxTSBSignalLevelD12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxTSBSignalLevelD12.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxTSBSignalLevelD12.Location = New System.Drawing.Point(112, 227)
        Me.TextBoxTSBSignalLevelD12.MaxLength = 4
        Me.TextBoxTSBSignalLevelD12.Name = "TextBoxTSBSignalLevelD12"
        Me.TextBoxTSBSignalLevelD12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxTSBSignalLevelD12.Size = New System.Drawing.Size(49, 20)
        Me.TextBoxTSBSignalLevelD12.TabIndex = 70
        Me.TextBoxTSBSignalLevelD12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelTSBSignalLevelD12
        '
        Me.LabelTSBSignalLevelD12.BackColor = System.Drawing.SystemColors.Control
        Me.LabelTSBSignalLevelD12.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelTSBSignalLevelD12.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTSBSignalLevelD12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelTSBSignalLevelD12.Location = New System.Drawing.Point(84, 227)
        Me.LabelTSBSignalLevelD12.Name = "LabelTSBSignalLevelD12"
        Me.LabelTSBSignalLevelD12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelTSBSignalLevelD12.Size = New System.Drawing.Size(30, 17)
        Me.LabelTSBSignalLevelD12.TabIndex = 71
        Me.LabelTSBSignalLevelD12.Text = "D12:"
        Me.LabelTSBSignalLevelD12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBoxTSBSignalLevelD11
        '
        Me.TextBoxTSBSignalLevelD11.AcceptsReturn = True
        Me.TextBoxTSBSignalLevelD11.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxTSBSignalLevelD11.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxTSBSignalLevelD11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxTSBSignalLevelD11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxTSBSignalLevelD11.Location = New System.Drawing.Point(112, 211)
        Me.TextBoxTSBSignalLevelD11.MaxLength = 4
        Me.TextBoxTSBSignalLevelD11.Name = "TextBoxTSBSignalLevelD11"
        Me.TextBoxTSBSignalLevelD11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxTSBSignalLevelD11.Size = New System.Drawing.Size(49, 20)
        Me.TextBoxTSBSignalLevelD11.TabIndex = 68
        Me.TextBoxTSBSignalLevelD11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelTSBSignalLevelD11
        '
        Me.LabelTSBSignalLevelD11.BackColor = System.Drawing.SystemColors.Control
        Me.LabelTSBSignalLevelD11.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelTSBSignalLevelD11.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTSBSignalLevelD11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelTSBSignalLevelD11.Location = New System.Drawing.Point(84, 211)
        Me.LabelTSBSignalLevelD11.Name = "LabelTSBSignalLevelD11"
        Me.LabelTSBSignalLevelD11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelTSBSignalLevelD11.Size = New System.Drawing.Size(30, 17)
        Me.LabelTSBSignalLevelD11.TabIndex = 69
        Me.LabelTSBSignalLevelD11.Text = "D11:"
        Me.LabelTSBSignalLevelD11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBoxTSBSignalLevelS14
        '
        Me.TextBoxTSBSignalLevelS14.AcceptsReturn = True
        Me.TextBoxTSBSignalLevelS14.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxTSBSignalLevelS14.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxTSBSignalLevelS14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxTSBSignalLevelS14.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxTSBSignalLevelS14.Location = New System.Drawing.Point(32, 259)
        Me.TextBoxTSBSignalLevelS14.MaxLength = 4
        Me.TextBoxTSBSignalLevelS14.Name = "TextBoxTSBSignalLevelS14"
        Me.TextBoxTSBSignalLevelS14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxTSBSignalLevelS14.Size = New System.Drawing.Size(49, 20)
        Me.TextBoxTSBSignalLevelS14.TabIndex = 66
        Me.TextBoxTSBSignalLevelS14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelTSBSignalLevelS14
        '
        Me.LabelTSBSignalLevelS14.BackColor = System.Drawing.SystemColors.Control
        Me.LabelTSBSignalLevelS14.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelTSBSignalLevelS14.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTSBSignalLevelS14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelTSBSignalLevelS14.Location = New System.Drawing.Point(4, 259)
        Me.LabelTSBSignalLevelS14.Name = "LabelTSBSignalLevelS14"
        Me.LabelTSBSignalLevelS14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelTSBSignalLevelS14.Size = New System.Drawing.Size(29, 17)
        Me.LabelTSBSignalLevelS14.TabIndex = 67
        Me.LabelTSBSignalLevelS14.Text = "S14:"
        Me.LabelTSBSignalLevelS14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBoxTSBSignalLevelS13
        '
        Me.TextBoxTSBSignalLevelS13.AcceptsReturn = True
        Me.TextBoxTSBSignalLevelS13.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxTSBSignalLevelS13.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxTSBSignalLevelS13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxTSBSignalLevelS13.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxTSBSignalLevelS13.Location = New System.Drawing.Point(32, 243)
        Me.TextBoxTSBSignalLevelS13.MaxLength = 4
        Me.TextBoxTSBSignalLevelS13.Name = "TextBoxTSBSignalLevelS13"
        Me.TextBoxTSBSignalLevelS13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxTSBSignalLevelS13.Size = New System.Drawing.Size(49, 20)
        Me.TextBoxTSBSignalLevelS13.TabIndex = 64
        Me.TextBoxTSBSignalLevelS13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelTSBSignalLevelS13
        '
        Me.LabelTSBSignalLevelS13.BackColor = System.Drawing.SystemColors.Control
        Me.LabelTSBSignalLevelS13.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelTSBSignalLevelS13.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTSBSignalLevelS13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelTSBSignalLevelS13.Location = New System.Drawing.Point(4, 243)
        Me.LabelTSBSignalLevelS13.Name = "LabelTSBSignalLevelS13"
        Me.LabelTSBSignalLevelS13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelTSBSignalLevelS13.Size = New System.Drawing.Size(29, 17)
        Me.LabelTSBSignalLevelS13.TabIndex = 65
        Me.LabelTSBSignalLevelS13.Text = "S13:"
        Me.LabelTSBSignalLevelS13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBoxTSBSignalLevelS12
        '
        Me.TextBoxTSBSignalLevelS12.AcceptsReturn = True
        Me.TextBoxTSBSignalLevelS12.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxTSBSignalLevelS12.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxTSBSignalLevelS12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxTSBSignalLevelS12.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxTSBSignalLevelS12.Location = New System.Drawing.Point(32, 227)
        Me.TextBoxTSBSignalLevelS12.MaxLength = 4
        Me.TextBoxTSBSignalLevelS12.Name = "TextBoxTSBSignalLevelS12"
        Me.TextBoxTSBSignalLevelS12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxTSBSignalLevelS12.Size = New System.Drawing.Size(49, 20)
        Me.TextBoxTSBSignalLevelS12.TabIndex = 62
        Me.TextBoxTSBSignalLevelS12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelTSBSignalLevelS12
        '
        Me.LabelTSBSignalLevelS12.BackColor = System.Drawing.SystemColors.Control
        Me.LabelTSBSignalLevelS12.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelTSBSignalLevelS12.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTSBSignalLevelS12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelTSBSignalLevelS12.Location = New System.Drawing.Point(4, 227)
        Me.LabelTSBSignalLevelS12.Name = "LabelTSBSignalLevelS12"
        Me.LabelTSBSignalLevelS12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelTSBSignalLevelS12.Size = New System.Drawing.Size(29, 17)
        Me.LabelTSBSignalLevelS12.TabIndex = 63
        Me.LabelTSBSignalLevelS12.Text = "S12:"
        Me.LabelTSBSignalLevelS12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBoxTSBSignalLevelS11
        '
        Me.TextBoxTSBSignalLevelS11.AcceptsReturn = True
        Me.TextBoxTSBSignalLevelS11.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxTSBSignalLevelS11.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxTSBSignalLevelS11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxTSBSignalLevelS11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxTSBSignalLevelS11.Location = New System.Drawing.Point(32, 211)
        Me.TextBoxTSBSignalLevelS11.MaxLength = 4
        Me.TextBoxTSBSignalLevelS11.Name = "TextBoxTSBSignalLevelS11"
        Me.TextBoxTSBSignalLevelS11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxTSBSignalLevelS11.Size = New System.Drawing.Size(49, 20)
        Me.TextBoxTSBSignalLevelS11.TabIndex = 60
        Me.TextBoxTSBSignalLevelS11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelTSBSignalLevelS11
        '
        Me.LabelTSBSignalLevelS11.BackColor = System.Drawing.SystemColors.Control
        Me.LabelTSBSignalLevelS11.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelTSBSignalLevelS11.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTSBSignalLevelS11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelTSBSignalLevelS11.Location = New System.Drawing.Point(4, 211)
        Me.LabelTSBSignalLevelS11.Name = "LabelTSBSignalLevelS11"
        Me.LabelTSBSignalLevelS11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelTSBSignalLevelS11.Size = New System.Drawing.Size(29, 17)
        Me.LabelTSBSignalLevelS11.TabIndex = 61
        Me.LabelTSBSignalLevelS11.Text = "S11:"
        Me.LabelTSBSignalLevelS11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBoxTSBSignalLevelD10
        '
        Me.TextBoxTSBSignalLevelD10.AcceptsReturn = True
        Me.TextBoxTSBSignalLevelD10.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxTSBSignalLevelD10.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxTSBSignalLevelD10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxTSBSignalLevelD10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxTSBSignalLevelD10.Location = New System.Drawing.Point(112, 193)
        Me.TextBoxTSBSignalLevelD10.MaxLength = 4
        Me.TextBoxTSBSignalLevelD10.Name = "TextBoxTSBSignalLevelD10"
        Me.TextBoxTSBSignalLevelD10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxTSBSignalLevelD10.Size = New System.Drawing.Size(49, 20)
        Me.TextBoxTSBSignalLevelD10.TabIndex = 58
        Me.TextBoxTSBSignalLevelD10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelTSBSignalLevelD10
        '
        Me.LabelTSBSignalLevelD10.BackColor = System.Drawing.SystemColors.Control
        Me.LabelTSBSignalLevelD10.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelTSBSignalLevelD10.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTSBSignalLevelD10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelTSBSignalLevelD10.Location = New System.Drawing.Point(84, 193)
        Me.LabelTSBSignalLevelD10.Name = "LabelTSBSignalLevelD10"
        Me.LabelTSBSignalLevelD10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelTSBSignalLevelD10.Size = New System.Drawing.Size(30, 17)
        Me.LabelTSBSignalLevelD10.TabIndex = 59
        Me.LabelTSBSignalLevelD10.Text = "D10:"
        Me.LabelTSBSignalLevelD10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBoxTSBSignalLevelS10
        '
        Me.TextBoxTSBSignalLevelS10.AcceptsReturn = True
        Me.TextBoxTSBSignalLevelS10.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxTSBSignalLevelS10.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxTSBSignalLevelS10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxTSBSignalLevelS10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxTSBSignalLevelS10.Location = New System.Drawing.Point(32, 193)
        Me.TextBoxTSBSignalLevelS10.MaxLength = 4
        Me.TextBoxTSBSignalLevelS10.Name = "TextBoxTSBSignalLevelS10"
        Me.TextBoxTSBSignalLevelS10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxTSBSignalLevelS10.Size = New System.Drawing.Size(49, 20)
        Me.TextBoxTSBSignalLevelS10.TabIndex = 56
        Me.TextBoxTSBSignalLevelS10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelTSBSignalLevelS10
        '
        Me.LabelTSBSignalLevelS10.BackColor = System.Drawing.SystemColors.Control
        Me.LabelTSBSignalLevelS10.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelTSBSignalLevelS10.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTSBSignalLevelS10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelTSBSignalLevelS10.Location = New System.Drawing.Point(4, 193)
        Me.LabelTSBSignalLevelS10.Name = "LabelTSBSignalLevelS10"
        Me.LabelTSBSignalLevelS10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelTSBSignalLevelS10.Size = New System.Drawing.Size(29, 17)
        Me.LabelTSBSignalLevelS10.TabIndex = 57
        Me.LabelTSBSignalLevelS10.Text = "S10:"
        Me.LabelTSBSignalLevelS10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBoxTSBSignalLevelD9
        '
        Me.TextBoxTSBSignalLevelD9.AcceptsReturn = True
        Me.TextBoxTSBSignalLevelD9.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxTSBSignalLevelD9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxTSBSignalLevelD9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxTSBSignalLevelD9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxTSBSignalLevelD9.Location = New System.Drawing.Point(112, 174)
        Me.TextBoxTSBSignalLevelD9.MaxLength = 4
        Me.TextBoxTSBSignalLevelD9.Name = "TextBoxTSBSignalLevelD9"
        Me.TextBoxTSBSignalLevelD9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBoxTSBSignalLevelD9.Size = New System.Drawing.Size(49, 20)
        Me.TextBoxTSBSignalLevelD9.TabIndex = 54
        Me.TextBoxTSBSignalLevelD9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelTSBSignalLevelD9
        '
        Me.LabelTSBSignalLevelD9.BackColor = System.Drawing.SystemColors.Control
        Me.LabelTSBSignalLevelD9.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelTSBSignalLevelD9.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelTSBSignalLevelD9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelTSBSignalLevelD9.Location = New System.Drawing.Point(88, 174)
        Me.LabelTSBSignalLevelD9.Name = "LabelTSBSignalLevelD9"
        Me.LabelTSBSignalLevelD9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelTSBSignalLevelD9.Size = New System.Drawing.Size(24, 17)
        Me.LabelTSBSignalLevelD9.TabIndex = 55
        Me.LabelTSBSignalLevelD9.Text = "D9:"
        Me.LabelTSBSignalLevelD9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBoxTSBSignalLevelD8
        '
        Me.TextBoxTSBSignalLevelD8.AcceptsReturn = True
        Me.TextBoxTSBSignalLevelD8.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxTSBSignalLevelD8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxTSBSignalLevelD8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxTSBSignalLevelD8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBoxTSBSignalLevelD8.Location = New System.Drawing.Point(112, 158)
        Me.TextBoxTSBSignalLevelD8.MaxLength = 4
        Me.TextBoxTSBSignalLevelD8.Name = "TextBoxTSBSignalLevelD8"
        Me.TextBoxTSBSignalLevelD8.RightToLeft = System.Windows.Forms.RightToLeft.No
    End Sub
#End Region 'Windows Form Menu Item - Library
End Class
