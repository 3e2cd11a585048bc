Option Explicit On 

Imports System
Imports VB = Microsoft.VisualBasic
Imports System.Data.SqlClient
Imports System.Drawing
Imports System.IO.Directory
Imports System.IO.Path
Imports System.Text.StringBuilder
Imports System.Text.ASCIIEncoding
Imports System.IO.File
Imports System.Runtime.InteropServices
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.lblTitle = New System.Windows.Forms.Label
        Me.grpHome = New System.Windows.Forms.GroupBox
        Me.txtSep4 = New System.Windows.Forms.TextBox
        Me.txtHome2 = New System.Windows.Forms.TextBox
        Me.txtHome1 = New System.Windows.Forms.TextBox
        Me.btnNextHome = New System.Windows.Forms.Button
        Me.grpCopy = New System.Windows.Forms.GroupBox
        Me.btnNextCopy = New System.Windows.Forms.Button
        Me.txtSep2 = New System.Windows.Forms.TextBox
        Me.txtCopySrc2 = New System.Windows.Forms.TextBox
        Me.txtCopySrc1 = New System.Windows.Forms.TextBox
        Me.txtCopyInput = New System.Windows.Forms.TextBox
        Me.grpAudio = New System.Windows.Forms.GroupBox
        Me.btnNextAudio = New System.Windows.Forms.Button
        Me.btnPhrase10 = New System.Windows.Forms.Button
        Me.btnPhrase9 = New System.Windows.Forms.Button
        Me.btnPhrase8 = New System.Windows.Forms.Button
        Me.btnPhrase7 = New System.Windows.Forms.Button
        Me.btnPhrase6 = New System.Windows.Forms.Button
        Me.btnPhrase5 = New System.Windows.Forms.Button
        Me.btnPhrase4 = New System.Windows.Forms.Button
        Me.btnPhrase3 = New System.Windows.Forms.Button
        Me.btnPhrase2 = New System.Windows.Forms.Button
        Me.btnPhrase1 = New System.Windows.Forms.Button
        Me.txtPlaying = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtAudioInput = New System.Windows.Forms.TextBox
        Me.grpDetails = New System.Windows.Forms.GroupBox
        Me.btnNextDetails = New System.Windows.Forms.Button
        Me.lblDetails = New System.Windows.Forms.Label
        Me.cmbGender = New System.Windows.Forms.ComboBox
        Me.cmbAge = New System.Windows.Forms.ComboBox
        Me.cmbDyslexic = New System.Windows.Forms.ComboBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtEmail = New System.Windows.Forms.TextBox
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.grpFreeForm = New System.Windows.Forms.GroupBox
        Me.btnNextFreeForm = New System.Windows.Forms.Button
        Me.txtFFInput = New System.Windows.Forms.TextBox
        Me.grpThanks = New System.Windows.Forms.GroupBox
        Me.txtSep3 = New System.Windows.Forms.TextBox
        Me.txtThanks2 = New System.Windows.Forms.TextBox
        Me.btnDone = New System.Windows.Forms.Button
        Me.txtThanks1 = New System.Windows.Forms.TextBox
        Me.txtInstr1 = New System.Windows.Forms.TextBox
        Me.grpHCI = New System.Windows.Forms.GroupBox
        Me.Button10 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.Label9 = New System.Windows.Forms.Label
        Me.txtSample = New System.Windows.Forms.TextBox
        Me.Button9 = New System.Windows.Forms.Button
        Me.Button8 = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.Button6 = New System.Windows.Forms.Button
        Me.Button7 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Label7 = New System.Windows.Forms.Label
        Me.Button2 = New System.Windows.Forms.Button
        Me.btnNextHCI = New System.Windows.Forms.Button
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.txtInstr2 = New System.Windows.Forms.TextBox
        Me.txtSep1 = New System.Windows.Forms.TextBox
        Me.grpHome.SuspendLayout()
        Me.grpCopy.SuspendLayout()
        Me.grpAudio.SuspendLayout()
        Me.grpDetails.SuspendLayout()
        Me.grpFreeForm.SuspendLayout()
        Me.grpThanks.SuspendLayout()
        Me.grpHCI.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblTitle
        '
        Me.lblTitle.BackColor = System.Drawing.Color.Yellow
        Me.lblTitle.Font = New System.Drawing.Font("Verdana", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(200, 8)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(632, 56)
        Me.lblTitle.TabIndex = 0
        Me.lblTitle.Text = "MSc Project - Alex Sample - 2006 Researching Visual and Auditory process" & _
            "es used in Language Processing"
        Me.lblTitle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'grpHome
        '
        Me.grpHome.Controls.Add(Me.txtSep4)
        Me.grpHome.Controls.Add(Me.txtHome2)
        Me.grpHome.Controls.Add(Me.txtHome1)
        Me.grpHome.Controls.Add(Me.btnNextHome)
        Me.grpHome.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.grpHome.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpHome.Location = New System.Drawing.Point(56, 240)
        Me.grpHome.Name = "grpHome"
        Me.grpHome.Size = New System.Drawing.Size(920, 480)
        Me.grpHome.TabIndex = 7
        Me.grpHome.TabStop = False
        Me.grpHome.Text = "Introduction     -     Stage 2 of 7"
        '
        'txtSep4
        '
        Me.txtSep4.BackColor = System.Drawing.Color.Yellow
        Me.txtSep4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtSep4.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSep4.Location = New System.Drawing.Point(440, 32)
        Me.txtSep4.Multiline = True
        Me.txtSep4.Name = "txtSep4"
        Me.txtSep4.ReadOnly = True
        Me.txtSep4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSep4.Size = New System.Drawing.Size(42, 240)
        Me.txtSep4.TabIndex = 9
        Me.txtSep4.TabStop = False
        Me.txtSep4.Text = ""
        '
        'txtHome2
        '
        Me.txtHome2.BackColor = System.Drawing.Color.Yellow
        Me.txtHome2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtHome2.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHome2.Location = New System.Drawing.Point(480, 32)
        Me.txtHome2.Multiline = True
        Me.txtHome2.Name = "txtHome2"
        Me.txtHome2.ReadOnly = True
        Me.txtHome2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtHome2.Size = New System.Drawing.Size(375, 240)
        Me.txtHome2.TabIndex = 8
        Me.txtHome2.TabStop = False
        Me.txtHome2.Text = ""
        '
        'txtHome1
        '
        Me.txtHome1.BackColor = System.Drawing.Color.Yellow
        Me.txtHome1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtHome1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHome1.Location = New System.Drawing.Point(64, 32)
        Me.txtHome1.Multiline = True
        Me.txtHome1.Name = "txtHome1"
        Me.txtHome1.ReadOnly = True
        Me.txtHome1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtHome1.Size = New System.Drawing.Size(376, 240)
        Me.txtHome1.TabIndex = 0
        Me.txtHome1.TabStop = False
        Me.txtHome1.Text = ""
        '
        'btnNextHome
        '
        Me.btnNextHome.BackColor = System.Drawing.Color.Yellow
        Me.btnNextHome.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNextHome.Location = New System.Drawing.Point(375, 392)
        Me.btnNextHome.Name = "btnNextHome"
        Me.btnNextHome.Size = New System.Drawing.Size(104, 56)
        Me.btnNextHome.TabIndex = 7
        Me.btnNextHome.Text = "Continue to Stage 3"
        Me.ToolTip1.SetToolTip(Me.btnNextHome, "Click to continue to next stage")
        '
        'grpCopy
        '
        Me.grpCopy.Controls.Add(Me.btnNextCopy)
        Me.grpCopy.Controls.Add(Me.txtSep2)
        Me.grpCopy.Controls.Add(Me.txtCopySrc2)
        Me.grpCopy.Controls.Add(Me.txtCopySrc1)
        Me.grpCopy.Controls.Add(Me.txtCopyInput)
        Me.grpCopy.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.grpCopy.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpCopy.Location = New System.Drawing.Point(56, 240)
        Me.grpCopy.Name = "grpCopy"
        Me.grpCopy.Size = New System.Drawing.Size(920, 504)
        Me.grpCopy.TabIndex = 10
        Me.grpCopy.TabStop = False
        Me.grpCopy.Text = "Copy Typing Exercise     -     Stage 5 of 7"
        Me.grpCopy.Visible = False
        '
        'btnNextCopy
        '
        Me.btnNextCopy.BackColor = System.Drawing.Color.Yellow
        Me.btnNextCopy.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNextCopy.Location = New System.Drawing.Point(416, 416)
        Me.btnNextCopy.Name = "btnNextCopy"
        Me.btnNextCopy.Size = New System.Drawing.Size(104, 56)
        Me.btnNextCopy.TabIndex = 8
        Me.btnNextCopy.Text = "Continue to Stage 6"
        Me.ToolTip1.SetToolTip(Me.btnNextCopy, "Click to continue to next stage")
        '
        'txtSep2
        '
        Me.txtSep2.BackColor = System.Drawing.Color.Yellow
        Me.txtSep2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtSep2.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSep2.Location = New System.Drawing.Point(456, 24)
        Me.txtSep2.Multiline = True
        Me.txtSep2.Name = "txtSep2"
        Me.txtSep2.ReadOnly = True
        Me.txtSep2.Size = New System.Drawing.Size(16, 176)
        Me.txtSep2.TabIndex = 18
        Me.txtSep2.TabStop = False
        Me.txtSep2.Text = ""
        '
        'txtCopySrc2
        '
        Me.txtCopySrc2.BackColor = System.Drawing.Color.Yellow
        Me.txtCopySrc2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtCopySrc2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCopySrc2.Location = New System.Drawing.Point(472, 24)
        Me.txtCopySrc2.Multiline = True
        Me.txtCopySrc2.Name = "txtCopySrc2"
        Me.txtCopySrc2.ReadOnly = True
        Me.txtCopySrc2.Size = New System.Drawing.Size(384, 176)
        Me.txtCopySrc2.TabIndex = 9
        Me.txtCopySrc2.Text = ""
        '
        'txtCopySrc1
        '
        Me.txtCopySrc1.BackColor = System.Drawing.Color.Yellow
        Me.txtCopySrc1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtCopySrc1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCopySrc1.Location = New System.Drawing.Point(72, 24)
        Me.txtCopySrc1.Multiline = True
        Me.txtCopySrc1.Name = "txtCopySrc1"
        Me.txtCopySrc1.ReadOnly = True
        Me.txtCopySrc1.Size = New System.Drawing.Size(384, 176)
        Me.txtCopySrc1.TabIndex = 0
        Me.txtCopySrc1.Text = ""
        '
        'txtCopyInput
        '
        Me.txtCopyInput.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCopyInput.Location = New System.Drawing.Point(96, 216)
        Me.txtCopyInput.MaxLength = 1000
        Me.txtCopyInput.Multiline = True
        Me.txtCopyInput.Name = "txtCopyInput"
        Me.txtCopyInput.Size = New System.Drawing.Size(736, 184)
        Me.txtCopyInput.TabIndex = 1
        Me.txtCopyInput.Text = ""
        '
        'grpAudio
        '
        Me.grpAudio.Controls.Add(Me.btnNextAudio)
        Me.grpAudio.Controls.Add(Me.btnPhrase10)
        Me.grpAudio.Controls.Add(Me.btnPhrase9)
        Me.grpAudio.Controls.Add(Me.btnPhrase8)
        Me.grpAudio.Controls.Add(Me.btnPhrase7)
        Me.grpAudio.Controls.Add(Me.btnPhrase6)
        Me.grpAudio.Controls.Add(Me.btnPhrase5)
        Me.grpAudio.Controls.Add(Me.btnPhrase4)
        Me.grpAudio.Controls.Add(Me.btnPhrase3)
        Me.grpAudio.Controls.Add(Me.btnPhrase2)
        Me.grpAudio.Controls.Add(Me.btnPhrase1)
        Me.grpAudio.Controls.Add(Me.txtPlaying)
        Me.grpAudio.Controls.Add(Me.Label4)
        Me.grpAudio.Controls.Add(Me.txtAudioInput)
        Me.grpAudio.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.grpAudio.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpAudio.Location = New System.Drawing.Point(56, 240)
        Me.grpAudio.Name = "grpAudio"
        Me.grpAudio.Size = New System.Drawing.Size(920, 480)
        Me.grpAudio.TabIndex = 11
        Me.grpAudio.TabStop = False
        Me.grpAudio.Text = "Audio Typing Exercise     -     Stage 6 of 7"
        Me.grpAudio.Visible = False
        '
        'btnNextAudio
        '
        Me.btnNextAudio.BackColor = System.Drawing.Color.Yellow
        Me.btnNextAudio.Enabled = False
        Me.btnNextAudio.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNextAudio.Location = New System.Drawing.Point(375, 392)
        Me.btnNextAudio.Name = "btnNextAudio"
        Me.btnNextAudio.Size = New System.Drawing.Size(104, 56)
        Me.btnNextAudio.TabIndex = 8
        Me.btnNextAudio.Text = "Continue to Stage 7"
        Me.ToolTip1.SetToolTip(Me.btnNextAudio, "Click to continue to next stage")
        Me.btnNextAudio.Visible = False
        '
        'btnPhrase10
        '
        Me.btnPhrase10.AccessibleDescription = ""
        Me.btnPhrase10.BackColor = System.Drawing.Color.Yellow
        Me.btnPhrase10.Enabled = False
        Me.btnPhrase10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPhrase10.Location = New System.Drawing.Point(736, 56)
        Me.btnPhrase10.Name = "btnPhrase10"
        Me.btnPhrase10.Size = New System.Drawing.Size(72, 48)
        Me.btnPhrase10.TabIndex = 10
        Me.btnPhrase10.Tag = ""
        Me.btnPhrase10.Text = "Play 10"
        Me.ToolTip1.SetToolTip(Me.btnPhrase10, "Play Phrase 10")
        Me.btnPhrase10.Visible = False
        '
        'btnPhrase9
        '
        Me.btnPhrase9.AccessibleDescription = ""
        Me.btnPhrase9.BackColor = System.Drawing.Color.Yellow
        Me.btnPhrase9.Enabled = False
        Me.btnPhrase9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPhrase9.Location = New System.Drawing.Point(664, 56)
        Me.btnPhrase9.Name = "btnPhrase9"
        Me.btnPhrase9.Size = New System.Drawing.Size(72, 48)
        Me.btnPhrase9.TabIndex = 9
        Me.btnPhrase9.Tag = ""
        Me.btnPhrase9.Text = "Play 9"
        Me.ToolTip1.SetToolTip(Me.btnPhrase9, "Play Phrase 9")
        Me.btnPhrase9.Visible = False
        '
        'btnPhrase8
        '
        Me.btnPhrase8.AccessibleDescription = ""
        Me.btnPhrase8.BackColor = System.Drawing.Color.Yellow
        Me.btnPhrase8.Enabled = False
        Me.btnPhrase8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPhrase8.Location = New System.Drawing.Point(592, 56)
        Me.btnPhrase8.Name = "btnPhrase8"
        Me.btnPhrase8.Size = New System.Drawing.Size(72, 48)
        Me.btnPhrase8.TabIndex = 8
        Me.btnPhrase8.Tag = ""
        Me.btnPhrase8.Text = "Play 8"
        Me.ToolTip1.SetToolTip(Me.btnPhrase8, "Play Phrase 8")
        Me.btnPhrase8.Visible = False
        '
        'btnPhrase7
        '
        Me.btnPhrase7.AccessibleDescription = ""
        Me.btnPhrase7.BackColor = System.Drawing.Color.Yellow
        Me.btnPhrase7.Enabled = False
        Me.btnPhrase7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPhrase7.Location = New System.Drawing.Point(520, 56)
        Me.btnPhrase7.Name = "btnPhrase7"
        Me.btnPhrase7.Size = New System.Drawing.Size(72, 48)
        Me.btnPhrase7.TabIndex = 7
        Me.btnPhrase7.Tag = ""
        Me.btnPhrase7.Text = "Play 7"
        Me.ToolTip1.SetToolTip(Me.btnPhrase7, "Play Phrase 7")
        Me.btnPhrase7.Visible = False
        '
        'btnPhrase6
        '
        Me.btnPhrase6.AccessibleDescription = ""
        Me.btnPhrase6.BackColor = System.Drawing.Color.Yellow
        Me.btnPhrase6.Enabled = False
        Me.btnPhrase6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPhrase6.Location = New System.Drawing.Point(448, 56)
        Me.btnPhrase6.Name = "btnPhrase6"
        Me.btnPhrase6.Size = New System.Drawing.Size(72, 48)
        Me.btnPhrase6.TabIndex = 6
        Me.btnPhrase6.Tag = ""
        Me.btnPhrase6.Text = "Play 6"
        Me.ToolTip1.SetToolTip(Me.btnPhrase6, "Play Phrase 6")
        Me.btnPhrase6.Visible = False
        '
        'btnPhrase5
        '
        Me.btnPhrase5.AccessibleDescription = ""
        Me.btnPhrase5.BackColor = System.Drawing.Color.Yellow
        Me.btnPhrase5.Enabled = False
        Me.btnPhrase5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPhrase5.Location = New System.Drawing.Point(376, 56)
        Me.btnPhrase5.Name = "btnPhrase5"
        Me.btnPhrase5.Size = New System.Drawing.Size(72, 48)
        Me.btnPhrase5.TabIndex = 5
        Me.btnPhrase5.Tag = ""
        Me.btnPhrase5.Text = "Play 5"
        Me.ToolTip1.SetToolTip(Me.btnPhrase5, "Play Phrase 5")
        Me.btnPhrase5.Visible = False
        '
        'btnPhrase4
        '
        Me.btnPhrase4.AccessibleDescription = ""
        Me.btnPhrase4.BackColor = System.Drawing.Color.Yellow
        Me.btnPhrase4.Enabled = False
        Me.btnPhrase4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPhrase4.Location = New System.Drawing.Point(304, 56)
        Me.btnPhrase4.Name = "btnPhrase4"
        Me.btnPhrase4.Size = New System.Drawing.Size(72, 48)
        Me.btnPhrase4.TabIndex = 4
        Me.btnPhrase4.Tag = ""
        Me.btnPhrase4.Text = "Play 4"
        Me.ToolTip1.SetToolTip(Me.btnPhrase4, "Play Phrase 4")
        Me.btnPhrase4.Visible = False
        '
        'btnPhrase3
        '
        Me.btnPhrase3.AccessibleDescription = ""
        Me.btnPhrase3.BackColor = System.Drawing.Color.Yellow
        Me.btnPhrase3.Enabled = False
        Me.btnPhrase3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPhrase3.Location = New System.Drawing.Point(232, 56)
        Me.btnPhrase3.Name = "btnPhrase3"
        Me.btnPhrase3.Size = New System.Drawing.Size(72, 48)
        Me.btnPhrase3.TabIndex = 3
        Me.btnPhrase3.Tag = ""
        Me.btnPhrase3.Text = "Play 3"
        Me.ToolTip1.SetToolTip(Me.btnPhrase3, "Play Phrase 3")
        Me.btnPhrase3.Visible = False
        '
        'btnPhrase2
        '
        Me.btnPhrase2.AccessibleDescription = ""
        Me.btnPhrase2.BackColor = System.Drawing.Color.Yellow
        Me.btnPhrase2.Enabled = False
        Me.btnPhrase2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPhrase2.Location = New System.Drawing.Point(160, 56)
        Me.btnPhrase2.Name = "btnPhrase2"
        Me.btnPhrase2.Size = New System.Drawing.Size(72, 48)
        Me.btnPhrase2.TabIndex = 2
        Me.btnPhrase2.Tag = ""
        Me.btnPhrase2.Text = "Play 2"
        Me.ToolTip1.SetToolTip(Me.btnPhrase2, "Play Phrase 2")
        Me.btnPhrase2.Visible = False
        '
        'btnPhrase1
        '
        Me.btnPhrase1.AccessibleDescription = ""
        Me.btnPhrase1.BackColor = System.Drawing.Color.Yellow
        Me.btnPhrase1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPhrase1.Location = New System.Drawing.Point(88, 56)
        Me.btnPhrase1.Name = "btnPhrase1"
        Me.btnPhrase1.Size = New System.Drawing.Size(72, 48)
        Me.btnPhrase1.TabIndex = 1
        Me.btnPhrase1.Tag = ""
        Me.btnPhrase1.Text = "Play 1"
        Me.ToolTip1.SetToolTip(Me.btnPhrase1, "Play Phrase 1")
        '
        'txtPlaying
        '
        Me.txtPlaying.Location = New System.Drawing.Point(456, 24)
        Me.txtPlaying.Name = "txtPlaying"
        Me.txtPlaying.Size = New System.Drawing.Size(96, 24)
        Me.txtPlaying.TabIndex = 11
        Me.txtPlaying.Text = ""
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(344, 24)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(104, 24)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "Now Playing:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtAudioInput
        '
        Me.txtAudioInput.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAudioInput.Location = New System.Drawing.Point(88, 112)
        Me.txtAudioInput.Multiline = True
        Me.txtAudioInput.Name = "txtAudioInput"
        Me.txtAudioInput.Size = New System.Drawing.Size(704, 216)
        Me.txtAudioInput.TabIndex = 3
        Me.txtAudioInput.Text = ""
        '
        'grpDetails
        '
        Me.grpDetails.Controls.Add(Me.btnNextDetails)
        Me.grpDetails.Controls.Add(Me.lblDetails)
        Me.grpDetails.Controls.Add(Me.cmbGender)
        Me.grpDetails.Controls.Add(Me.cmbAge)
        Me.grpDetails.Controls.Add(Me.cmbDyslexic)
        Me.grpDetails.Controls.Add(Me.Label5)
        Me.grpDetails.Controls.Add(Me.Label3)
        Me.grpDetails.Controls.Add(Me.Label2)
        Me.grpDetails.Controls.Add(Me.Label1)
        Me.grpDetails.Controls.Add(Me.txtEmail)
        Me.grpDetails.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpDetails.Location = New System.Drawing.Point(56, 240)
        Me.grpDetails.Name = "grpDetails"
        Me.grpDetails.Size = New System.Drawing.Size(920, 480)
        Me.grpDetails.TabIndex = 12
        Me.grpDetails.TabStop = False
        Me.grpDetails.Text = "Details     -     Stage 3 of 7"
        Me.grpDetails.Visible = False
        '
        'btnNextDetails
        '
        Me.btnNextDetails.BackColor = System.Drawing.Color.Yellow
        Me.btnNextDetails.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNextDetails.Location = New System.Drawing.Point(375, 392)
        Me.btnNextDetails.Name = "btnNextDetails"
        Me.btnNextDetails.Size = New System.Drawing.Size(104, 56)
        Me.btnNextDetails.TabIndex = 16
        Me.btnNextDetails.Text = "Continue to Stage 4"
        Me.ToolTip1.SetToolTip(Me.btnNextDetails, "Click to continue to next stage")
        '
        'lblDetails
        '
        Me.lblDetails.BackColor = System.Drawing.Color.Yellow
        Me.lblDetails.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDetails.Location = New System.Drawing.Point(184, 16)
        Me.lblDetails.Name = "lblDetails"
        Me.lblDetails.Size = New System.Drawing.Size(464, 32)
        Me.lblDetails.TabIndex = 15
        Me.lblDetails.Text = "Details"
        Me.lblDetails.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmbGender
        '
        Me.cmbGender.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbGender.Items.AddRange(New Object() {"Male", "Female"})
        Me.cmbGender.Location = New System.Drawing.Point(312, 204)
        Me.cmbGender.Name = "cmbGender"
        Me.cmbGender.Size = New System.Drawing.Size(96, 26)
        Me.cmbGender.TabIndex = 3
        Me.cmbGender.Text = "Select"
        '
        'cmbAge
        '
        Me.cmbAge.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbAge.Items.AddRange(New Object() {"15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59", "60", "61", "62", "63", "64", "65"})
        Me.cmbAge.Location = New System.Drawing.Point(312, 138)
        Me.cmbAge.Name = "cmbAge"
        Me.cmbAge.Size = New System.Drawing.Size(96, 26)
        Me.cmbAge.TabIndex = 2
        Me.cmbAge.Text = "Select"
        '
        'cmbDyslexic
        '
        Me.cmbDyslexic.BackColor = System.Drawing.SystemColors.Window
        Me.cmbDyslexic.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbDyslexic.Items.AddRange(New Object() {"Yes", "No", "Don't Know"})
        Me.cmbDyslexic.Location = New System.Drawing.Point(312, 270)
        Me.cmbDyslexic.Name = "cmbDyslexic"
        Me.cmbDyslexic.Size = New System.Drawing.Size(96, 26)
        Me.cmbDyslexic.TabIndex = 4
        Me.cmbDyslexic.Text = "Select"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Yellow
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(136, 271)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(152, 24)
        Me.Label5.TabIndex = 10
        Me.Label5.Text = "Are You dyslexic?:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Yellow
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(152, 205)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(136, 24)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Gender:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Yellow
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(152, 139)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(136, 24)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Age:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Yellow
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(152, 73)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(136, 24)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Email Address:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtEmail
        '
        Me.txtEmail.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEmail.Location = New System.Drawing.Point(312, 72)
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.Size = New System.Drawing.Size(304, 26)
        Me.txtEmail.TabIndex = 1
        Me.txtEmail.Text = ""
        '
        'grpFreeForm
        '
        Me.grpFreeForm.Controls.Add(Me.btnNextFreeForm)
        Me.grpFreeForm.Controls.Add(Me.txtFFInput)
        Me.grpFreeForm.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpFreeForm.Location = New System.Drawing.Point(56, 240)
        Me.grpFreeForm.Name = "grpFreeForm"
        Me.grpFreeForm.Size = New System.Drawing.Size(920, 480)
        Me.grpFreeForm.TabIndex = 13
        Me.grpFreeForm.TabStop = False
        Me.grpFreeForm.Text = "Free Form Typing      -     Stage 4 of 7"
        Me.grpFreeForm.Visible = False
        '
        'btnNextFreeForm
        '
        Me.btnNextFreeForm.BackColor = System.Drawing.Color.Yellow
        Me.btnNextFreeForm.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNextFreeForm.Location = New System.Drawing.Point(375, 376)
        Me.btnNextFreeForm.Name = "btnNextFreeForm"
        Me.btnNextFreeForm.Size = New System.Drawing.Size(104, 56)
        Me.btnNextFreeForm.TabIndex = 9
        Me.btnNextFreeForm.Text = "Continue to Stage 5"
        Me.ToolTip1.SetToolTip(Me.btnNextFreeForm, "Click to continue to next stage")
        '
        'txtFFInput
        '
        Me.txtFFInput.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFFInput.Location = New System.Drawing.Point(152, 32)
        Me.txtFFInput.MaxLength = 999
        Me.txtFFInput.Multiline = True
        Me.txtFFInput.Name = "txtFFInput"
        Me.txtFFInput.Size = New System.Drawing.Size(616, 208)
        Me.txtFFInput.TabIndex = 3
        Me.txtFFInput.Text = ""
        '
        'grpThanks
        '
        Me.grpThanks.Controls.Add(Me.txtSep3)
        Me.grpThanks.Controls.Add(Me.txtThanks2)
        Me.grpThanks.Controls.Add(Me.btnDone)
        Me.grpThanks.Controls.Add(Me.txtThanks1)
        Me.grpThanks.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpThanks.Location = New System.Drawing.Point(56, 240)
        Me.grpThanks.Name = "grpThanks"
        Me.grpThanks.Size = New System.Drawing.Size(920, 480)
        Me.grpThanks.TabIndex = 15
        Me.grpThanks.TabStop = False
        Me.grpThanks.Text = "Thank You     -     Stage 7 of 7"
        '
        'txtSep3
        '
        Me.txtSep3.BackColor = System.Drawing.Color.Yellow
        Me.txtSep3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtSep3.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSep3.Location = New System.Drawing.Point(448, 32)
        Me.txtSep3.Multiline = True
        Me.txtSep3.Name = "txtSep3"
        Me.txtSep3.ReadOnly = True
        Me.txtSep3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSep3.Size = New System.Drawing.Size(24, 224)
        Me.txtSep3.TabIndex = 1
        Me.txtSep3.Text = ""
        Me.txtSep3.Visible = False
        '
        'txtThanks2
        '
        Me.txtThanks2.BackColor = System.Drawing.Color.Yellow
        Me.txtThanks2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtThanks2.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtThanks2.Location = New System.Drawing.Point(472, 32)
        Me.txtThanks2.Multiline = True
        Me.txtThanks2.Name = "txtThanks2"
        Me.txtThanks2.ReadOnly = True
        Me.txtThanks2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtThanks2.Size = New System.Drawing.Size(384, 224)
        Me.txtThanks2.TabIndex = 0
        Me.txtThanks2.Text = ""
        Me.txtThanks2.Visible = False
        '
        'btnDone
        '
        Me.btnDone.BackColor = System.Drawing.Color.Yellow
        Me.btnDone.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDone.Location = New System.Drawing.Point(368, 392)
        Me.btnDone.Name = "btnDone"
        Me.btnDone.Size = New System.Drawing.Size(136, 56)
        Me.btnDone.TabIndex = 0
        Me.btnDone.Text = "Finish and Close Program"
        Me.ToolTip1.SetToolTip(Me.btnDone, "Click to finish and close Program")
        '
        'txtThanks1
        '
        Me.txtThanks1.BackColor = System.Drawing.Color.Yellow
        Me.txtThanks1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtThanks1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtThanks1.Location = New System.Drawing.Point(56, 32)
        Me.txtThanks1.Multiline = True
        Me.txtThanks1.Name = "txtThanks1"
        Me.txtThanks1.ReadOnly = True
        Me.txtThanks1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtThanks1.Size = New System.Drawing.Size(392, 224)
        Me.txtThanks1.TabIndex = 0
        Me.txtThanks1.Text = ""
        Me.txtThanks1.Visible = False
        '
        'txtInstr1
        '
        Me.txtInstr1.BackColor = System.Drawing.Color.Yellow
        Me.txtInstr1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtInstr1.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInstr1.Location = New System.Drawing.Point(136, 88)
        Me.txtInstr1.Multiline = True
        Me.txtInstr1.Name = "txtInstr1"
        Me.txtInstr1.ReadOnly = True
        Me.txtInstr1.Size = New System.Drawing.Size(360, 136)
        Me.txtInstr1.TabIndex = 0
        Me.txtInstr1.TabStop = False
        Me.txtInstr1.Text = ""
        '
        'grpHCI
        '
        Me.grpHCI.Controls.Add(Me.Button10)
        Me.grpHCI.Controls.Add(Me.Button1)
        Me.grpHCI.Controls.Add(Me.Label9)
        Me.grpHCI.Controls.Add(Me.txtSample)
        Me.grpHCI.Controls.Add(Me.Button9)
        Me.grpHCI.Controls.Add(Me.Button8)
        Me.grpHCI.Controls.Add(Me.Button5)
        Me.grpHCI.Controls.Add(Me.Button6)
        Me.grpHCI.Controls.Add(Me.Button7)
        Me.grpHCI.Controls.Add(Me.Button4)
        Me.grpHCI.Controls.Add(Me.Button3)
        Me.grpHCI.Controls.Add(Me.Label7)
        Me.grpHCI.Controls.Add(Me.Button2)
        Me.grpHCI.Controls.Add(Me.btnNextHCI)
        Me.grpHCI.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.grpHCI.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpHCI.Location = New System.Drawing.Point(56, 240)
        Me.grpHCI.Name = "grpHCI"
        Me.grpHCI.Size = New System.Drawing.Size(920, 480)
        Me.grpHCI.TabIndex = 16
        Me.grpHCI.TabStop = False
        Me.grpHCI.Text = "Preferences     -     Stage 1 of 7"
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.Blue
        Me.Button10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button10.Location = New System.Drawing.Point(208, 312)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(136, 32)
        Me.Button10.TabIndex = 22
        Me.Button10.Text = "Example"
        Me.Button10.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Yellow
        Me.Button1.Location = New System.Drawing.Point(48, 184)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(136, 32)
        Me.Button1.TabIndex = 21
        Me.Button1.Text = "Example"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Yellow
        Me.Label9.Location = New System.Drawing.Point(520, 104)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(136, 32)
        Me.Label9.TabIndex = 20
        Me.Label9.Text = "Example"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtSample
        '
        Me.txtSample.BackColor = System.Drawing.Color.Yellow
        Me.txtSample.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSample.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSample.Location = New System.Drawing.Point(472, 168)
        Me.txtSample.Multiline = True
        Me.txtSample.Name = "txtSample"
        Me.txtSample.ReadOnly = True
        Me.txtSample.Size = New System.Drawing.Size(272, 128)
        Me.txtSample.TabIndex = 19
        Me.txtSample.Text = "This is a sample of how your selected text and background colours will appear. Ple" & _
            "ase press the Continue button when you are happy with your choices."
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.Yellow
        Me.Button9.ForeColor = System.Drawing.Color.Green
        Me.Button9.Location = New System.Drawing.Point(208, 280)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(136, 32)
        Me.Button9.TabIndex = 18
        Me.Button9.Text = "Example"
        Me.Button9.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.Black
        Me.Button8.ForeColor = System.Drawing.Color.Red
        Me.Button8.Location = New System.Drawing.Point(208, 248)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(136, 32)
        Me.Button8.TabIndex = 17
        Me.Button8.Text = "Example"
        Me.Button8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button5.ForeColor = System.Drawing.Color.Blue
        Me.Button5.Location = New System.Drawing.Point(48, 312)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(136, 32)
        Me.Button5.TabIndex = 16
        Me.Button5.Text = "Example"
        Me.Button5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.Black
        Me.Button6.ForeColor = System.Drawing.Color.Yellow
        Me.Button6.Location = New System.Drawing.Point(208, 184)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(136, 32)
        Me.Button6.TabIndex = 15
        Me.Button6.Text = "Example"
        Me.Button6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.Yellow
        Me.Button7.ForeColor = System.Drawing.Color.Blue
        Me.Button7.Location = New System.Drawing.Point(208, 216)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(136, 32)
        Me.Button7.TabIndex = 13
        Me.Button7.Text = "Example"
        Me.Button7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.Green
        Me.Button4.ForeColor = System.Drawing.Color.Yellow
        Me.Button4.Location = New System.Drawing.Point(48, 280)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(136, 32)
        Me.Button4.TabIndex = 12
        Me.Button4.Text = "Example"
        Me.Button4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.Red
        Me.Button3.Location = New System.Drawing.Point(48, 248)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(136, 32)
        Me.Button3.TabIndex = 11
        Me.Button3.Text = "Example"
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Yellow
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(72, 96)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(208, 48)
        Me.Label7.TabIndex = 10
        Me.Label7.Text = "Click on your preferred Colour Combination"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Blue
        Me.Button2.ForeColor = System.Drawing.Color.Yellow
        Me.Button2.Location = New System.Drawing.Point(48, 216)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(136, 32)
        Me.Button2.TabIndex = 9
        Me.Button2.Text = "Example"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'btnNextHCI
        '
        Me.btnNextHCI.BackColor = System.Drawing.Color.Yellow
        Me.btnNextHCI.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNextHCI.Location = New System.Drawing.Point(375, 392)
        Me.btnNextHCI.Name = "btnNextHCI"
        Me.btnNextHCI.Size = New System.Drawing.Size(104, 56)
        Me.btnNextHCI.TabIndex = 0
        Me.btnNextHCI.Text = "Continue to Stage 2"
        Me.ToolTip1.SetToolTip(Me.btnNextHCI, "Click to continue to next stage")
        '
        'txtInstr2
        '
        Me.txtInstr2.BackColor = System.Drawing.Color.Yellow
        Me.txtInstr2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtInstr2.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInstr2.Location = New System.Drawing.Point(528, 88)
        Me.txtInstr2.Multiline = True
        Me.txtInstr2.Name = "txtInstr2"
        Me.txtInstr2.ReadOnly = True
        Me.txtInstr2.Size = New System.Drawing.Size(368, 136)
        Me.txtInstr2.TabIndex = 0
        Me.txtInstr2.TabStop = False
        Me.txtInstr2.Text = ""
        '
        'txtSep1
        '
        Me.txtSep1.BackColor = System.Drawing.Color.Yellow
        Me.txtSep1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtSep1.Font = New System.Drawing.Font("Tahoma", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSep1.Location = New System.Drawing.Point(496, 88)
        Me.txtSep1.Multiline = True
        Me.txtSep1.Name = "txtSep1"
        Me.txtSep1.ReadOnly = True
        Me.txtSep1.Size = New System.Drawing.Size(32, 136)
        Me.txtSep1.TabIndex = 17
        Me.txtSep1.TabStop = False
        Me.txtSep1.Text = ""
        '
        'Form1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1028, 726)
        Me.Controls.Add(Me.grpDetails)
        Me.Controls.Add(Me.grpAudio)
        Me.Controls.Add(Me.grpHome)
        Me.Controls.Add(Me.grpHCI)
        Me.Controls.Add(Me.grpFreeForm)
        Me.Controls.Add(Me.grpCopy)
        Me.Controls.Add(Me.grpThanks)
        Me.Controls.Add(Me.txtInstr2)
        Me.Controls.Add(Me.txtInstr1)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.txtSep1)
        Me.MaximumSize = New System.Drawing.Size(1036, 760)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "MSc Research Project"
        Me.TopMost = True
        Me.grpHome.ResumeLayout(False)
        Me.grpCopy.ResumeLayout(False)
        Me.grpAudio.ResumeLayout(False)
        Me.grpDetails.ResumeLayout(False)
        Me.grpFreeForm.ResumeLayout(False)
        Me.grpThanks.ResumeLayout(False)
        Me.grpHCI.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region


End Class
