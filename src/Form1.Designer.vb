<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Red = New System.Windows.Forms.TrackBar()
        Me.Green = New System.Windows.Forms.TrackBar()
        Me.Blue = New System.Windows.Forms.TrackBar()
        Me.Rspeed = New System.Windows.Forms.Label()
        Me.Gspeed = New System.Windows.Forms.Label()
        Me.BSpeed = New System.Windows.Forms.Label()
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.TrackBar1 = New System.Windows.Forms.TrackBar()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ChkApplyToForm = New System.Windows.Forms.CheckBox()
        Me.BtnHideControls = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.BtnExit = New System.Windows.Forms.Button()
        Me.ChkBlue = New System.Windows.Forms.CheckBox()
        Me.ChkGreen = New System.Windows.Forms.CheckBox()
        Me.ChkRed = New System.Windows.Forms.CheckBox()
        Me.Rvalue = New System.Windows.Forms.Label()
        Me.Gvalue = New System.Windows.Forms.Label()
        Me.Bvalue = New System.Windows.Forms.Label()
        Me.RDirection = New System.Windows.Forms.Label()
        Me.gDirection = New System.Windows.Forms.Label()
        Me.bDirection = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.ChkRandomColours = New System.Windows.Forms.CheckBox()
        Me.BtnGenColour = New System.Windows.Forms.Button()
        Me.BtnStop = New System.Windows.Forms.Button()
        Me.BtnPause = New System.Windows.Forms.Button()
        Me.BtnPlay = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TrackBar2 = New System.Windows.Forms.TrackBar()
        Me.BtnFullScreen = New System.Windows.Forms.Button()
        Me.LinkLabel3 = New System.Windows.Forms.LinkLabel()
        CType(Me.Red, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Green, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Blue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.TrackBar2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Timer1
        '
        Me.Timer1.Interval = 1
        '
        'Red
        '
        Me.Red.Location = New System.Drawing.Point(24, 80)
        Me.Red.Maximum = 255
        Me.Red.Name = "Red"
        Me.Red.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.Red.Size = New System.Drawing.Size(45, 168)
        Me.Red.TabIndex = 0
        Me.Red.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Green
        '
        Me.Green.Location = New System.Drawing.Point(91, 80)
        Me.Green.Maximum = 255
        Me.Green.Name = "Green"
        Me.Green.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.Green.Size = New System.Drawing.Size(45, 168)
        Me.Green.TabIndex = 1
        Me.Green.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Blue
        '
        Me.Blue.Location = New System.Drawing.Point(161, 80)
        Me.Blue.Maximum = 255
        Me.Blue.Name = "Blue"
        Me.Blue.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.Blue.Size = New System.Drawing.Size(45, 168)
        Me.Blue.TabIndex = 2
        Me.Blue.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Rspeed
        '
        Me.Rspeed.AutoSize = True
        Me.Rspeed.ForeColor = System.Drawing.Color.Red
        Me.Rspeed.Location = New System.Drawing.Point(492, 96)
        Me.Rspeed.Name = "Rspeed"
        Me.Rspeed.Size = New System.Drawing.Size(27, 13)
        Me.Rspeed.TabIndex = 3
        Me.Rspeed.Text = "Red"
        '
        'Gspeed
        '
        Me.Gspeed.AutoSize = True
        Me.Gspeed.ForeColor = System.Drawing.Color.GreenYellow
        Me.Gspeed.Location = New System.Drawing.Point(492, 131)
        Me.Gspeed.Name = "Gspeed"
        Me.Gspeed.Size = New System.Drawing.Size(36, 13)
        Me.Gspeed.TabIndex = 4
        Me.Gspeed.Text = "Green"
        '
        'BSpeed
        '
        Me.BSpeed.AutoSize = True
        Me.BSpeed.ForeColor = System.Drawing.Color.Cyan
        Me.BSpeed.Location = New System.Drawing.Point(492, 169)
        Me.BSpeed.Name = "BSpeed"
        Me.BSpeed.Size = New System.Drawing.Size(28, 13)
        Me.BSpeed.TabIndex = 5
        Me.BSpeed.Text = "Blue"
        '
        'Timer2
        '
        Me.Timer2.Enabled = True
        Me.Timer2.Interval = 1
        '
        'Panel1
        '
        Me.Panel1.Location = New System.Drawing.Point(237, 62)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(212, 186)
        Me.Panel1.TabIndex = 6
        '
        'TrackBar1
        '
        Me.TrackBar1.Location = New System.Drawing.Point(257, 300)
        Me.TrackBar1.Maximum = 100
        Me.TrackBar1.Minimum = 1
        Me.TrackBar1.Name = "TrackBar1"
        Me.TrackBar1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TrackBar1.Size = New System.Drawing.Size(220, 45)
        Me.TrackBar1.TabIndex = 7
        Me.TrackBar1.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TrackBar1.Value = 1
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(219, 303)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(38, 13)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "Speed"
        '
        'ChkApplyToForm
        '
        Me.ChkApplyToForm.AutoSize = True
        Me.ChkApplyToForm.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ChkApplyToForm.ForeColor = System.Drawing.Color.White
        Me.ChkApplyToForm.Location = New System.Drawing.Point(217, 333)
        Me.ChkApplyToForm.Name = "ChkApplyToForm"
        Me.ChkApplyToForm.Size = New System.Drawing.Size(90, 17)
        Me.ChkApplyToForm.TabIndex = 9
        Me.ChkApplyToForm.Text = "Apply to Form"
        Me.ChkApplyToForm.UseVisualStyleBackColor = True
        '
        'BtnHideControls
        '
        Me.BtnHideControls.Location = New System.Drawing.Point(572, 300)
        Me.BtnHideControls.Name = "BtnHideControls"
        Me.BtnHideControls.Size = New System.Drawing.Size(92, 23)
        Me.BtnHideControls.TabIndex = 10
        Me.BtnHideControls.Text = "Hide Controls"
        Me.BtnHideControls.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Controls.Add(Me.RadioButton2)
        Me.Panel2.Controls.Add(Me.RadioButton1)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.LinkLabel2)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Controls.Add(Me.LinkLabel1)
        Me.Panel2.Controls.Add(Me.BtnExit)
        Me.Panel2.Controls.Add(Me.ChkBlue)
        Me.Panel2.Controls.Add(Me.ChkGreen)
        Me.Panel2.Controls.Add(Me.ChkRed)
        Me.Panel2.Controls.Add(Me.Rvalue)
        Me.Panel2.Controls.Add(Me.Gvalue)
        Me.Panel2.Controls.Add(Me.Bvalue)
        Me.Panel2.Controls.Add(Me.RDirection)
        Me.Panel2.Controls.Add(Me.gDirection)
        Me.Panel2.Controls.Add(Me.bDirection)
        Me.Panel2.Controls.Add(Me.Label12)
        Me.Panel2.Controls.Add(Me.Label11)
        Me.Panel2.Controls.Add(Me.Label10)
        Me.Panel2.Controls.Add(Me.Label7)
        Me.Panel2.Controls.Add(Me.Label8)
        Me.Panel2.Controls.Add(Me.Label9)
        Me.Panel2.Controls.Add(Me.ChkRandomColours)
        Me.Panel2.Controls.Add(Me.BtnGenColour)
        Me.Panel2.Controls.Add(Me.BtnStop)
        Me.Panel2.Controls.Add(Me.BtnPause)
        Me.Panel2.Controls.Add(Me.BtnPlay)
        Me.Panel2.Controls.Add(Me.Label6)
        Me.Panel2.Controls.Add(Me.ChkApplyToForm)
        Me.Panel2.Controls.Add(Me.TrackBar1)
        Me.Panel2.Controls.Add(Me.TrackBar2)
        Me.Panel2.Controls.Add(Me.BtnFullScreen)
        Me.Panel2.Controls.Add(Me.Panel1)
        Me.Panel2.Controls.Add(Me.BtnHideControls)
        Me.Panel2.Controls.Add(Me.Red)
        Me.Panel2.Controls.Add(Me.Green)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Controls.Add(Me.Blue)
        Me.Panel2.Controls.Add(Me.Rspeed)
        Me.Panel2.Controls.Add(Me.Gspeed)
        Me.Panel2.Controls.Add(Me.BSpeed)
        Me.Panel2.Location = New System.Drawing.Point(60, 3)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(688, 427)
        Me.Panel2.TabIndex = 11
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Segoe Script", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(170, 2)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(334, 57)
        Me.Label3.TabIndex = 13
        Me.Label3.Text = "Room Ambience"
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.ForeColor = System.Drawing.Color.White
        Me.RadioButton2.Location = New System.Drawing.Point(132, 373)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(91, 17)
        Me.RadioButton2.TabIndex = 36
        Me.RadioButton2.Text = "Single Screen"
        Me.RadioButton2.UseVisualStyleBackColor = True
        Me.RadioButton2.Visible = False
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Checked = True
        Me.RadioButton1.ForeColor = System.Drawing.Color.White
        Me.RadioButton1.Location = New System.Drawing.Point(31, 373)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(84, 17)
        Me.RadioButton1.TabIndex = 35
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "Dual Screen"
        Me.RadioButton1.UseVisualStyleBackColor = True
        Me.RadioButton1.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(496, 232)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(60, 13)
        Me.Label2.TabIndex = 34
        Me.Label2.Text = "RGB Color:"
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.LinkColor = System.Drawing.Color.White
        Me.LinkLabel2.Location = New System.Drawing.Point(556, 232)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(59, 13)
        Me.LinkLabel2.TabIndex = 33
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "LinkLabel2"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(489, 212)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(67, 13)
        Me.Label1.TabIndex = 32
        Me.Label1.Text = "HTML Color:"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.LinkColor = System.Drawing.Color.White
        Me.LinkLabel1.Location = New System.Drawing.Point(556, 212)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(59, 13)
        Me.LinkLabel1.TabIndex = 31
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "LinkLabel1"
        '
        'BtnExit
        '
        Me.BtnExit.Location = New System.Drawing.Point(572, 330)
        Me.BtnExit.Name = "BtnExit"
        Me.BtnExit.Size = New System.Drawing.Size(92, 23)
        Me.BtnExit.TabIndex = 30
        Me.BtnExit.Text = "Exit"
        Me.BtnExit.UseVisualStyleBackColor = True
        '
        'ChkBlue
        '
        Me.ChkBlue.AutoSize = True
        Me.ChkBlue.CheckAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.ChkBlue.Checked = True
        Me.ChkBlue.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChkBlue.ForeColor = System.Drawing.Color.White
        Me.ChkBlue.Location = New System.Drawing.Point(166, 247)
        Me.ChkBlue.Name = "ChkBlue"
        Me.ChkBlue.Size = New System.Drawing.Size(15, 14)
        Me.ChkBlue.TabIndex = 29
        Me.ChkBlue.UseVisualStyleBackColor = True
        '
        'ChkGreen
        '
        Me.ChkGreen.AutoSize = True
        Me.ChkGreen.CheckAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.ChkGreen.Checked = True
        Me.ChkGreen.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChkGreen.ForeColor = System.Drawing.Color.White
        Me.ChkGreen.Location = New System.Drawing.Point(96, 247)
        Me.ChkGreen.Name = "ChkGreen"
        Me.ChkGreen.Size = New System.Drawing.Size(15, 14)
        Me.ChkGreen.TabIndex = 29
        Me.ChkGreen.UseVisualStyleBackColor = True
        '
        'ChkRed
        '
        Me.ChkRed.AutoSize = True
        Me.ChkRed.CheckAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.ChkRed.Checked = True
        Me.ChkRed.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChkRed.ForeColor = System.Drawing.Color.White
        Me.ChkRed.Location = New System.Drawing.Point(29, 246)
        Me.ChkRed.Name = "ChkRed"
        Me.ChkRed.Size = New System.Drawing.Size(15, 14)
        Me.ChkRed.TabIndex = 29
        Me.ChkRed.UseVisualStyleBackColor = True
        '
        'Rvalue
        '
        Me.Rvalue.AutoSize = True
        Me.Rvalue.ForeColor = System.Drawing.Color.Red
        Me.Rvalue.Location = New System.Drawing.Point(630, 96)
        Me.Rvalue.Name = "Rvalue"
        Me.Rvalue.Size = New System.Drawing.Size(27, 13)
        Me.Rvalue.TabIndex = 26
        Me.Rvalue.Text = "Red"
        '
        'Gvalue
        '
        Me.Gvalue.AutoSize = True
        Me.Gvalue.ForeColor = System.Drawing.Color.GreenYellow
        Me.Gvalue.Location = New System.Drawing.Point(630, 131)
        Me.Gvalue.Name = "Gvalue"
        Me.Gvalue.Size = New System.Drawing.Size(36, 13)
        Me.Gvalue.TabIndex = 27
        Me.Gvalue.Text = "Green"
        '
        'Bvalue
        '
        Me.Bvalue.AutoSize = True
        Me.Bvalue.ForeColor = System.Drawing.Color.Cyan
        Me.Bvalue.Location = New System.Drawing.Point(630, 169)
        Me.Bvalue.Name = "Bvalue"
        Me.Bvalue.Size = New System.Drawing.Size(28, 13)
        Me.Bvalue.TabIndex = 28
        Me.Bvalue.Text = "Blue"
        '
        'RDirection
        '
        Me.RDirection.AutoSize = True
        Me.RDirection.ForeColor = System.Drawing.Color.Red
        Me.RDirection.Location = New System.Drawing.Point(556, 96)
        Me.RDirection.Name = "RDirection"
        Me.RDirection.Size = New System.Drawing.Size(27, 13)
        Me.RDirection.TabIndex = 23
        Me.RDirection.Text = "Red"
        '
        'gDirection
        '
        Me.gDirection.AutoSize = True
        Me.gDirection.ForeColor = System.Drawing.Color.GreenYellow
        Me.gDirection.Location = New System.Drawing.Point(556, 131)
        Me.gDirection.Name = "gDirection"
        Me.gDirection.Size = New System.Drawing.Size(36, 13)
        Me.gDirection.TabIndex = 24
        Me.gDirection.Text = "Green"
        '
        'bDirection
        '
        Me.bDirection.AutoSize = True
        Me.bDirection.ForeColor = System.Drawing.Color.Cyan
        Me.bDirection.Location = New System.Drawing.Point(556, 169)
        Me.bDirection.Name = "bDirection"
        Me.bDirection.Size = New System.Drawing.Size(28, 13)
        Me.bDirection.TabIndex = 25
        Me.bDirection.Text = "Blue"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.ForeColor = System.Drawing.Color.White
        Me.Label12.Location = New System.Drawing.Point(630, 64)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(34, 13)
        Me.Label12.TabIndex = 22
        Me.Label12.Text = "Value"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.ForeColor = System.Drawing.Color.White
        Me.Label11.Location = New System.Drawing.Point(556, 64)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(49, 13)
        Me.Label11.TabIndex = 22
        Me.Label11.Text = "Direction"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(489, 64)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(38, 13)
        Me.Label10.TabIndex = 22
        Me.Label10.Text = "Speed"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.ForeColor = System.Drawing.Color.Red
        Me.Label7.Location = New System.Drawing.Point(20, 64)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(27, 13)
        Me.Label7.TabIndex = 19
        Me.Label7.Text = "Red"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.ForeColor = System.Drawing.Color.GreenYellow
        Me.Label8.Location = New System.Drawing.Point(82, 64)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(36, 13)
        Me.Label8.TabIndex = 20
        Me.Label8.Text = "Green"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.ForeColor = System.Drawing.Color.Cyan
        Me.Label9.Location = New System.Drawing.Point(156, 64)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(28, 13)
        Me.Label9.TabIndex = 21
        Me.Label9.Text = "Blue"
        '
        'ChkRandomColours
        '
        Me.ChkRandomColours.AutoSize = True
        Me.ChkRandomColours.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ChkRandomColours.ForeColor = System.Drawing.Color.White
        Me.ChkRandomColours.Location = New System.Drawing.Point(317, 333)
        Me.ChkRandomColours.Name = "ChkRandomColours"
        Me.ChkRandomColours.Size = New System.Drawing.Size(153, 17)
        Me.ChkRandomColours.TabIndex = 18
        Me.ChkRandomColours.Text = "Randomly Generate Colour"
        Me.ChkRandomColours.UseVisualStyleBackColor = True
        '
        'BtnGenColour
        '
        Me.BtnGenColour.Location = New System.Drawing.Point(29, 300)
        Me.BtnGenColour.Name = "BtnGenColour"
        Me.BtnGenColour.Size = New System.Drawing.Size(92, 23)
        Me.BtnGenColour.TabIndex = 17
        Me.BtnGenColour.Text = "Generate Colour"
        Me.BtnGenColour.UseVisualStyleBackColor = True
        '
        'BtnStop
        '
        Me.BtnStop.Font = New System.Drawing.Font("Webdings", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.BtnStop.Location = New System.Drawing.Point(376, 391)
        Me.BtnStop.Name = "BtnStop"
        Me.BtnStop.Size = New System.Drawing.Size(40, 33)
        Me.BtnStop.TabIndex = 16
        Me.BtnStop.Text = "<"
        Me.BtnStop.UseVisualStyleBackColor = True
        '
        'BtnPause
        '
        Me.BtnPause.Font = New System.Drawing.Font("Webdings", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.BtnPause.Location = New System.Drawing.Point(330, 391)
        Me.BtnPause.Name = "BtnPause"
        Me.BtnPause.Size = New System.Drawing.Size(40, 33)
        Me.BtnPause.TabIndex = 15
        Me.BtnPause.Text = ";"
        Me.BtnPause.UseVisualStyleBackColor = True
        '
        'BtnPlay
        '
        Me.BtnPlay.Font = New System.Drawing.Font("Webdings", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.BtnPlay.Location = New System.Drawing.Point(284, 391)
        Me.BtnPlay.Name = "BtnPlay"
        Me.BtnPlay.Size = New System.Drawing.Size(40, 33)
        Me.BtnPlay.TabIndex = 14
        Me.BtnPlay.Text = "4"
        Me.BtnPlay.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(214, 274)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(43, 13)
        Me.Label6.TabIndex = 13
        Me.Label6.Text = "Opacity"
        '
        'TrackBar2
        '
        Me.TrackBar2.Location = New System.Drawing.Point(257, 271)
        Me.TrackBar2.Maximum = 100
        Me.TrackBar2.Minimum = 1
        Me.TrackBar2.Name = "TrackBar2"
        Me.TrackBar2.Size = New System.Drawing.Size(220, 45)
        Me.TrackBar2.TabIndex = 12
        Me.TrackBar2.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TrackBar2.Value = 100
        '
        'BtnFullScreen
        '
        Me.BtnFullScreen.Location = New System.Drawing.Point(29, 330)
        Me.BtnFullScreen.Name = "BtnFullScreen"
        Me.BtnFullScreen.Size = New System.Drawing.Size(92, 23)
        Me.BtnFullScreen.TabIndex = 11
        Me.BtnFullScreen.Text = "Full Screen"
        Me.BtnFullScreen.UseVisualStyleBackColor = True
        '
        'LinkLabel3
        '
        Me.LinkLabel3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LinkLabel3.AutoSize = True
        Me.LinkLabel3.LinkColor = System.Drawing.Color.White
        Me.LinkLabel3.Location = New System.Drawing.Point(677, 445)
        Me.LinkLabel3.Name = "LinkLabel3"
        Me.LinkLabel3.Size = New System.Drawing.Size(119, 13)
        Me.LinkLabel3.TabIndex = 12
        Me.LinkLabel3.TabStop = True
        Me.LinkLabel3.Text = "Written by Jordan Lee"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(809, 467)
        Me.ControlBox = False
        Me.Controls.Add(Me.LinkLabel3)
        Me.Controls.Add(Me.Panel2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Room Ambiance"
        CType(Me.Red, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Green, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Blue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.TrackBar2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Red As System.Windows.Forms.TrackBar
    Friend WithEvents Green As System.Windows.Forms.TrackBar
    Friend WithEvents Blue As System.Windows.Forms.TrackBar
    Friend WithEvents Rspeed As System.Windows.Forms.Label
    Friend WithEvents Gspeed As System.Windows.Forms.Label
    Friend WithEvents BSpeed As System.Windows.Forms.Label
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents TrackBar1 As System.Windows.Forms.TrackBar
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ChkApplyToForm As System.Windows.Forms.CheckBox
    Friend WithEvents BtnHideControls As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents BtnFullScreen As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TrackBar2 As System.Windows.Forms.TrackBar
    Friend WithEvents BtnPlay As System.Windows.Forms.Button
    Friend WithEvents BtnPause As System.Windows.Forms.Button
    Friend WithEvents BtnStop As System.Windows.Forms.Button
    Friend WithEvents BtnGenColour As System.Windows.Forms.Button
    Friend WithEvents ChkRandomColours As System.Windows.Forms.CheckBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Rvalue As System.Windows.Forms.Label
    Friend WithEvents Gvalue As System.Windows.Forms.Label
    Friend WithEvents Bvalue As System.Windows.Forms.Label
    Friend WithEvents RDirection As System.Windows.Forms.Label
    Friend WithEvents gDirection As System.Windows.Forms.Label
    Friend WithEvents bDirection As System.Windows.Forms.Label
    Friend WithEvents ChkBlue As System.Windows.Forms.CheckBox
    Friend WithEvents ChkGreen As System.Windows.Forms.CheckBox
    Friend WithEvents ChkRed As System.Windows.Forms.CheckBox
    Friend WithEvents BtnExit As System.Windows.Forms.Button
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel3 As System.Windows.Forms.LinkLabel

End Class
