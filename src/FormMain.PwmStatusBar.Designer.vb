Partial Public Class FormMain
    Inherits System.Windows.Forms.Form

#Region "Component Designer Generated Code"
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormMain))
        Me.ButtonPwmMI100.Location = New System.Drawing.Point(279, 71)
        Me.ButtonPwmMI100.Name = "ButtonPwmMI100"
        Me.ButtonPwmMI100.Size = New System.Drawing.Size(62, 20)
        Me.ButtonPwmMI100.TabIndex = 88
        Me.ButtonPwmMI100.Text = "<-100"
        Me.ButtonPwmMI100.UseVisualStyleBackColor = True
        '
        'ButtonPwmPL100
        '
        Me.ButtonPwmPL100.Location = New System.Drawing.Point(720, 71)
        Me.ButtonPwmPL100.Name = "ButtonPwmPL100"
        Me.ButtonPwmPL100.Size = New System.Drawing.Size(62, 20)
        Me.ButtonPwmPL100.TabIndex = 87
        Me.ButtonPwmPL100.Text = "100->"
        Me.ButtonPwmPL100.UseVisualStyleBackColor = True
        '
        'ButtonVidPerPWM
        '
        Me.ButtonVidPerPWM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.ButtonVidPerPWM.Location = New System.Drawing.Point(816, 255)
        Me.ButtonVidPerPWM.Name = "ButtonVidPerPWM"
        Me.ButtonVidPerPWM.Size = New System.Drawing.Size(54, 25)
        Me.ButtonVidPerPWM.TabIndex = 86
        Me.ButtonVidPerPWM.Text = "S"
        Me.ButtonVidPerPWM.UseVisualStyleBackColor = True
        '
        'ButtonVidFrPWM
        '
        Me.ButtonVidFrPWM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.ButtonVidFrPWM.Location = New System.Drawing.Point(745, 255)
        Me.ButtonVidFrPWM.Name = "ButtonVidFrPWM"
        Me.ButtonVidFrPWM.Size = New System.Drawing.Size(54, 25)
        Me.ButtonVidFrPWM.TabIndex = 85
        Me.ButtonVidFrPWM.Text = "Hz"
        Me.ButtonVidFrPWM.UseVisualStyleBackColor = True
        '
        'ButtonPwmMI10
        '
        Me.ButtonPwmMI10.Location = New System.Drawing.Point(347, 71)
        Me.ButtonPwmMI10.Name = "ButtonPwmMI10"
        Me.ButtonPwmMI10.Size = New System.Drawing.Size(62, 20)
        Me.ButtonPwmMI10.TabIndex = 84
        Me.ButtonPwmMI10.Text = "<-10"
        Me.ButtonPwmMI10.UseVisualStyleBackColor = True
        '
        'ButtonPwmMI1
        '
        Me.ButtonPwmMI1.Location = New System.Drawing.Point(415, 71)
        Me.ButtonPwmMI1.Name = "ButtonPwmMI1"
        Me.ButtonPwmMI1.Size = New System.Drawing.Size(62, 20)
        Me.ButtonPwmMI1.TabIndex = 83
        Me.ButtonPwmMI1.Text = "<-1"
        Me.ButtonPwmMI1.UseVisualStyleBackColor = True
        '
        'ButtonPwmPL10
        '
        Me.ButtonPwmPL10.Location = New System.Drawing.Point(652, 71)
        Me.ButtonPwmPL10.Name = "ButtonPwmPL10"
        Me.ButtonPwmPL10.Size = New System.Drawing.Size(62, 20)
        Me.ButtonPwmPL10.TabIndex = 82
        Me.ButtonPwmPL10.Text = "10->"
        Me.ButtonPwmPL10.UseVisualStyleBackColor = True
        '
        'ButtonPwmPL1
        '
        Me.ButtonPwmPL1.Location = New System.Drawing.Point(584, 71)
        Me.ButtonPwmPL1.Name = "ButtonPwmPL1"
        Me.ButtonPwmPL1.Size = New System.Drawing.Size(62, 20)
        Me.ButtonPwmPL1.TabIndex = 81
        Me.ButtonPwmPL1.Text = "1->"
        Me.ButtonPwmPL1.UseVisualStyleBackColor = True
        '
        'LabelPwmPR
        '
        Me.LabelPwmPR.AutoSize = True
        Me.LabelPwmPR.Location = New System.Drawing.Point(496, 75)
        Me.LabelPwmPR.Name = "LabelPwmPR"
        Me.LabelPwmPR.Size = New System.Drawing.Size(64, 13)
        Me.LabelPwmPR.TabIndex = 80
        Me.LabelPwmPR.Text = "PR2=00000"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(197, 95)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(13, 13)
        Me.Label6.TabIndex = 79
        Me.Label6.Text = "2"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(838, 95)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(37, 13)
        Me.Label25.TabIndex = 78
        Me.Label25.Text = "65535"
        '
        'TrackBarPwmPR
        '
        Me.TrackBarPwmPR.LargeChange = 10
        Me.TrackBarPwmPR.Location = New System.Drawing.Point(205, 91)
        Me.TrackBarPwmPR.Maximum = 65535
        Me.TrackBarPwmPR.Minimum = 2
        Me.TrackBarPwmPR.Name = "TrackBarPwmPR"
        Me.TrackBarPwmPR.Size = New System.Drawing.Size(640, 45)
        Me.TrackBarPwmPR.TabIndex = 77
        Me.TrackBarPwmPR.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TrackBarPwmPR.Value = 2
        '
        'GroupPwmTimer
        '
        Me.GroupPwmTimer.Controls.Add(Me.ComboPwmTimer)
        Me.GroupPwmTimer.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GroupPwmTimer.Location = New System.Drawing.Point(9, 63)
        Me.GroupPwmTimer.Name = "GroupPwmTimer"
        Me.GroupPwmTimer.Size = New System.Drawing.Size(99, 51)
        Me.GroupPwmTimer.TabIndex = 5
        Me.GroupPwmTimer.TabStop = False
        Me.GroupPwmTimer.Text = "OC Timer"
        '
        'ComboPwmTimer
        '
        Me.ComboPwmTimer.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboPwmTimer.FormattingEnabled = True
        Me.ComboPwmTimer.Location = New System.Drawing.Point(12, 18)
        Me.ComboPwmTimer.Name = "ComboPwmTimer"
        Me.ComboPwmTimer.Size = New System.Drawing.Size(68, 23)
        Me.ComboPwmTimer.TabIndex = 2
        Me.ComboPwmTimer.Text = "TMR2"
        '
        'GroupNrPWM
        '
        Me.GroupNrPWM.Controls.Add(Me.RadioPwm15)
        Me.GroupNrPWM.Controls.Add(Me.RadioPwm13)
        Me.GroupNrPWM.Controls.Add(Me.RadioPwm12)
        Me.GroupNrPWM.Controls.Add(Me.RadioPwm9)
        Me.GroupNrPWM.Controls.Add(Me.RadioPwm7)
        Me.GroupNrPWM.Controls.Add(Me.RadioPwm6)
        Me.GroupNrPWM.Controls.Add(Me.RadioPwm4)
        Me.GroupNrPWM.Controls.Add(Me.RadioPwm2)
        Me.GroupNrPWM.Controls.Add(Me.RadioPwm16)
        Me.GroupNrPWM.Controls.Add(Me.RadioPwm14)
        Me.GroupNrPWM.Controls.Add(Me.RadioPwm11)
        Me.GroupNrPWM.Controls.Add(Me.RadioPwm10)
        Me.GroupNrPWM.Controls.Add(Me.RadioPwm8)
        Me.GroupNrPWM.Controls.Add(Me.RadioPwm5)
        Me.GroupNrPWM.Controls.Add(Me.RadioPwm3)
        Me.GroupNrPWM.Controls.Add(Me.RadioPwm1)
        Me.GroupNrPWM.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GroupNrPWM.Location = New System.Drawing.Point(9, 9)
        Me.GroupNrPWM.Name = "GroupNrPWM"
        Me.GroupNrPWM.Size = New System.Drawing.Size(861, 48)
        Me.GroupNrPWM.TabIndex = 1
        Me.GroupNrPWM.TabStop = False
        Me.GroupNrPWM.Text = "Output Compare Nr. (Single PWM)"
        '
        'RadioPwm15
        '
        Me.RadioPwm15.AutoSize = True
        Me.RadioPwm15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.RadioPwm15.Location = New System.Drawing.Point(740, 19)
        Me.RadioPwm15.Name = "RadioPwm15"
        Me.RadioPwm15.Size = New System.Drawing.Size(52, 17)
        Me.RadioPwm15.TabIndex = 20
        Me.RadioPwm15.Text = "OC15"
        Me.RadioPwm15.UseVisualStyleBackColor = True
        '
        'RadioPwm13
        '
        Me.RadioPwm13.AutoSize = True
        Me.RadioPwm13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.RadioPwm13.Location = New System.Drawing.Point(628, 19)
        Me.RadioPwm13.Name = "RadioPwm13"
        Me.RadioPwm13.Size = New System.Drawing.Size(52, 17)
        Me.RadioPwm13.TabIndex = 19
        Me.RadioPwm13.Text = "OC13"
        Me.RadioPwm13.UseVisualStyleBackColor = True
        '
        'RadioPwm12
        '
        Me.RadioPwm12.AutoSize = True
        Me.RadioPwm12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.RadioPwm12.Location = New System.Drawing.Point(572, 19)
        Me.RadioPwm12.Name = "RadioPwm12"
        Me.RadioPwm12.Size = New System.Drawing.Size(52, 17)
        Me.RadioPwm12.TabIndex = 18
        Me.RadioPwm12.Text = "OC12"
        Me.RadioPwm12.UseVisualStyleBackColor = True
        '
        'RadioPwm9
        '
        Me.RadioPwm9.AutoSize = True
        Me.RadioPwm9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.RadioPwm9.Location = New System.Drawing.Point(410, 19)
        Me.RadioPwm9.Name = "RadioPwm9"
        Me.RadioPwm9.Size = New System.Drawing.Size(46, 17)
        Me.RadioPwm9.TabIndex = 17
        Me.RadioPwm9.Text = "OC9"
        Me.RadioPwm9.UseVisualStyleBackColor = True
        '
        'RadioPwm7
        '
        Me.RadioPwm7.AutoSize = True
        Me.RadioPwm7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.RadioPwm7.Location = New System.Drawing.Point(310, 19)
        Me.RadioPwm7.Name = "RadioPwm7"
        Me.RadioPwm7.Size = New System.Drawing.Size(46, 17)
        Me.RadioPwm7.TabIndex = 16
        Me.RadioPwm7.Text = "OC7"
        Me.RadioPwm7.UseVisualStyleBackColor = True
        '
        'RadioPwm6
        '
        Me.RadioPwm6.AutoSize = True
        Me.RadioPwm6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.RadioPwm6.Location = New System.Drawing.Point(260, 19)
        Me.RadioPwm6.Name = "RadioPwm6"
        Me.RadioPwm6.Size = New System.Drawing.Size(46, 17)
        Me.RadioPwm6.TabIndex = 15
        Me.RadioPwm6.Text = "OC6"
        Me.RadioPwm6.UseVisualStyleBackColor = True
        '
        'RadioPwm4
        '
        Me.RadioPwm4.AutoSize = True
        Me.RadioPwm4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.RadioPwm4.Location = New System.Drawing.Point(160, 19)
        Me.RadioPwm4.Name = "RadioPwm4"
        Me.RadioPwm4.Size = New System.Drawing.Size(46, 17)
        Me.RadioPwm4.TabIndex = 14
        Me.RadioPwm4.Text = "OC4"
        Me.RadioPwm4.UseVisualStyleBackColor = True
        '
        'RadioPwm2
        '
        Me.RadioPwm2.AutoSize = True
        Me.RadioPwm2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.RadioPwm2.Location = New System.Drawing.Point(60, 19)
        Me.RadioPwm2.Name = "RadioPwm2"
        Me.RadioPwm2.Size = New System.Drawing.Size(46, 17)
        Me.RadioPwm2.TabIndex = 13
        Me.RadioPwm2.Text = "OC2"
        Me.RadioPwm2.UseVisualStyleBackColor = True
        '
        'RadioPwm16
        '
        Me.RadioPwm16.AutoSize = True
        Me.RadioPwm16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.RadioPwm16.Location = New System.Drawing.Point(796, 19)
        Me.RadioPwm16.Name = "RadioPwm16"
        Me.RadioPwm16.Size = New System.Drawing.Size(52, 17)
        Me.RadioPwm16.TabIndex = 8
        Me.RadioPwm16.Text = "OC16"
        Me.RadioPwm16.UseVisualStyleBackColor = True
        '
        'RadioPwm14
        '
        Me.RadioPwm14.AutoSize = True
        Me.RadioPwm14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.RadioPwm14.Location = New System.Drawing.Point(684, 19)
        Me.RadioPwm14.Name = "RadioPwm14"
        Me.RadioPwm14.Size = New System.Drawing.Size(52, 17)
        Me.RadioPwm14.TabIndex = 7
        Me.RadioPwm14.Text = "OC14"
        Me.RadioPwm14.UseVisualStyleBackColor = True
        '
        'RadioPwm11
        '
        Me.RadioPwm11.AutoSize = True
        Me.RadioPwm11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.RadioPwm11.Location = New System.Drawing.Point(516, 19)
        Me.RadioPwm11.Name = "RadioPwm11"
        Me.RadioPwm11.Size = New System.Drawing.Size(52, 17)
        Me.RadioPwm11.TabIndex = 6
        Me.RadioPwm11.Text = "OC11"
        Me.RadioPwm11.UseVisualStyleBackColor = True
        '
        'RadioPwm10
        '
        Me.RadioPwm10.AutoSize = True
        Me.RadioPwm10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.RadioPwm10.Location = New System.Drawing.Point(460, 19)
        Me.RadioPwm10.Name = "RadioPwm10"
        Me.RadioPwm10.Size = New System.Drawing.Size(52, 17)
        Me.RadioPwm10.TabIndex = 5
        Me.RadioPwm10.Text = "OC10"
        Me.RadioPwm10.UseVisualStyleBackColor = True
        '
        'RadioPwm8
        '
        Me.RadioPwm8.AutoSize = True
        Me.RadioPwm8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.RadioPwm8.Location = New System.Drawing.Point(360, 19)
        Me.RadioPwm8.Name = "RadioPwm8"
        Me.RadioPwm8.Size = New System.Drawing.Size(46, 17)
        Me.RadioPwm8.TabIndex = 4
        Me.RadioPwm8.Text = "OC8"
        Me.RadioPwm8.UseVisualStyleBackColor = True
        '
        'RadioPwm5
        '
        Me.RadioPwm5.AutoSize = True
        Me.RadioPwm5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.RadioPwm5.Location = New System.Drawing.Point(210, 19)
        Me.RadioPwm5.Name = "RadioPwm5"
        Me.RadioPwm5.Size = New System.Drawing.Size(46, 17)
        Me.RadioPwm5.TabIndex = 3
        Me.RadioPwm5.Text = "OC5"
        Me.RadioPwm5.UseVisualStyleBackColor = True
        '
        'RadioPwm3
        '
        Me.RadioPwm3.AutoSize = True
        Me.RadioPwm3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.RadioPwm3.Location = New System.Drawing.Point(110, 19)
        Me.RadioPwm3.Name = "RadioPwm3"
        Me.RadioPwm3.Size = New System.Drawing.Size(46, 17)
        Me.RadioPwm3.TabIndex = 2
        Me.RadioPwm3.Text = "OC3"
        Me.RadioPwm3.UseVisualStyleBackColor = True
        '
        'RadioPwm1
        '
        Me.RadioPwm1.AutoSize = True
        Me.RadioPwm1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.RadioPwm1.Location = New System.Drawing.Point(10, 19)
        Me.RadioPwm1.Name = "RadioPwm1"
        Me.RadioPwm1.Size = New System.Drawing.Size(46, 17)
        Me.RadioPwm1.TabIndex = 1
        Me.RadioPwm1.Text = "OC1"
        Me.RadioPwm1.UseVisualStyleBackColor = True
        '
        'StatusStrip1
        '
        Me.StatusStrip1.BackColor = System.Drawing.Color.Gainsboro
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.ToolStripStatusLabelVers, Me.ToolStripStatusLabel5, Me.ToolStripStatusLabel4, Me.ToolStripStatusLabel6, Me.ToolStripStatusLabel2, Me.ToolStripStatusLabel3})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 425)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(916, 22)
        Me.StatusStrip1.TabIndex = 3
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(16, 17)
        Me.ToolStripStatusLabel1.Text = "   "
        '
        'ToolStripStatusLabelVers
        '
        Me.ToolStripStatusLabelVers.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.ToolStripStatusLabelVers.Name = "ToolStripStatusLabelVers"
        Me.ToolStripStatusLabelVers.Size = New System.Drawing.Size(71, 17)
        Me.ToolStripStatusLabelVers.Text = "Vers 0.0.0"
        '
        'ToolStripStatusLabel5
        '
        Me.ToolStripStatusLabel5.AutoSize = False
        Me.ToolStripStatusLabel5.Name = "ToolStripStatusLabel5"
        Me.ToolStripStatusLabel5.Size = New System.Drawing.Size(0, 17)
        '
        'ToolStripStatusLabel4
        '
        Me.ToolStripStatusLabel4.AutoSize = False
        Me.ToolStripStatusLabel4.Name = "ToolStripStatusLabel4"
        Me.ToolStripStatusLabel4.Size = New System.Drawing.Size(310, 17)
        '
        'ToolStripStatusLabel6
        '
        Me.ToolStripStatusLabel6.AutoSize = False
        Me.ToolStripStatusLabel6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.ToolStripStatusLabel6.Name = "ToolStripStatusLabel6"
        Me.ToolStripStatusLabel6.Size = New System.Drawing.Size(90, 17)
        Me.ToolStripStatusLabel6.Text = "EXIT"
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.AutoSize = False
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Size = New System.Drawing.Size(330, 17)
        Me.ToolStripStatusLabel2.Text = " "
        '
        'ToolStripStatusLabel3
        '
        Me.ToolStripStatusLabel3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.ToolStripStatusLabel3.Name = "ToolStripStatusLabel3"
        Me.ToolStripStatusLabel3.Size = New System.Drawing.Size(43, 17)
        Me.ToolStripStatusLabel3.Text = "About"
        '
        'ComboBoxType
        '
        Me.ComboBoxType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxType.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.ComboBoxType.FormattingEnabled = True
        Me.ComboBoxType.Location = New System.Drawing.Point(326, 35)
        Me.ComboBoxType.Name = "ComboBoxType"
        Me.ComboBoxType.Size = New System.Drawing.Size(167, 23)
        Me.ComboBoxType.TabIndex = 15
        Me.ComboBoxType.Text = "PIC24H 70MIPS"
        '
        'LabelFrMax
        '
        Me.LabelFrMax.AutoSize = True
        Me.LabelFrMax.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.LabelFrMax.Location = New System.Drawing.Point(327, 17)
        Me.LabelFrMax.Name = "LabelFrMax"
        Me.LabelFrMax.Size = New System.Drawing.Size(161, 15)
        Me.LabelFrMax.TabIndex = 16
        Me.LabelFrMax.Text = "Max Frequency 140MHz"
        '
        'PictureBox3
        '
        Me.PictureBox3.BackgroundImage = CType(resources.GetObject("PictureBox3.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox3.Location = New System.Drawing.Point(504, 16)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(274, 97)
        Me.PictureBox3.TabIndex = 17
        Me.PictureBox3.TabStop = False
        '
        'GroupCompiler
        '
        Me.GroupCompiler.Controls.Add(Me.LabelLang)
        Me.GroupCompiler.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GroupCompiler.Location = New System.Drawing.Point(326, 61)
        Me.GroupCompiler.Name = "GroupCompiler"
        Me.GroupCompiler.Size = New System.Drawing.Size(111, 40)
        Me.GroupCompiler.TabIndex = 18
        Me.GroupCompiler.TabStop = False
        Me.GroupCompiler.Text = "Compiler"
        '
        'LabelLang
        '
        Me.LabelLang.AutoSize = True
        Me.LabelLang.Location = New System.Drawing.Point(11, 17)
        Me.LabelLang.Name = "LabelLang"
        Me.LabelLang.Size = New System.Drawing.Size(94, 15)
        Me.LabelLang.TabIndex = 0
        Me.LabelLang.Text = """C"" Language"
        '
        'PictureENG
        '
        Me.PictureENG.BackgroundImage = CType(resources.GetObject("PictureENG.BackgroundImage"), System.Drawing.Image)
        Me.PictureENG.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureENG.Location = New System.Drawing.Point(444, 71)
        Me.PictureENG.Name = "PictureENG"
        Me.PictureENG.Size = New System.Drawing.Size(50, 28)
        Me.PictureENG.TabIndex = 19
        Me.PictureENG.TabStop = False
        '
        'PictureUKR
        '
        Me.PictureUKR.BackgroundImage = CType(resources.GetObject("PictureUKR.BackgroundImage"), System.Drawing.Image)
        Me.PictureUKR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureUKR.Location = New System.Drawing.Point(444, 71)
        Me.PictureUKR.Name = "PictureUKR"
        Me.PictureUKR.Size = New System.Drawing.Size(50, 28)
        Me.PictureUKR.TabIndex = 20
        Me.PictureUKR.TabStop = False
        '
        'PictureRUS
        '
        Me.PictureRUS.BackgroundImage = CType(resources.GetObject("PictureRUS.BackgroundImage"), System.Drawing.Image)
        Me.PictureRUS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureRUS.Location = New System.Drawing.Point(444, 71)
        Me.PictureRUS.Name = "PictureRUS"
        Me.PictureRUS.Size = New System.Drawing.Size(50, 28)
        Me.PictureRUS.TabIndex = 21
        Me.PictureRUS.TabStop = False
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Location = New System.Drawing.Point(362, 19)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(38, 17)
        Me.RadioButton1.TabIndex = 12
        Me.RadioButton1.Text = "T9"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(318, 19)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(38, 17)
        Me.RadioButton2.TabIndex = 8
        Me.RadioButton2.Text = "T8"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Location = New System.Drawing.Point(274, 19)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(38, 17)
        Me.RadioButton3.TabIndex = 7
        Me.RadioButton3.Text = "T7"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'RadioButton4
        '
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.Location = New System.Drawing.Point(230, 19)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(38, 17)
        Me.RadioButton4.TabIndex = 6
        Me.RadioButton4.Text = "T6"
        Me.RadioButton4.UseVisualStyleBackColor = True
        '
        'RadioButton5
        '
        Me.RadioButton5.AutoSize = True
        Me.RadioButton5.Location = New System.Drawing.Point(186, 19)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(38, 17)
        Me.RadioButton5.TabIndex = 5
        Me.RadioButton5.Text = "T5"
        Me.RadioButton5.UseVisualStyleBackColor = True
        '
        'RadioButton6
        '
        Me.RadioButton6.AutoSize = True
        Me.RadioButton6.Location = New System.Drawing.Point(142, 19)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Size = New System.Drawing.Size(38, 17)
        Me.RadioButton6.TabIndex = 4
        Me.RadioButton6.Text = "T4"
        Me.RadioButton6.UseVisualStyleBackColor = True
        '
        'RadioButton7
        '
        Me.RadioButton7.AutoSize = True
        Me.RadioButton7.Location = New System.Drawing.Point(98, 19)
        Me.RadioButton7.Name = "RadioButton7"
        Me.RadioButton7.Size = New System.Drawing.Size(38, 17)
        Me.RadioButton7.TabIndex = 3
        Me.RadioButton7.Text = "T3"
        Me.RadioButton7.UseVisualStyleBackColor = True
        '
        'RadioButton8
        '
        Me.RadioButton8.AutoSize = True
        Me.RadioButton8.Location = New System.Drawing.Point(54, 19)
        Me.RadioButton8.Name = "RadioButton8"
        Me.RadioButton8.Size = New System.Drawing.Size(38, 17)
        Me.RadioButton8.TabIndex = 2
        Me.RadioButton8.Text = "T2"
        Me.RadioButton8.UseVisualStyleBackColor = True
        '
        'RadioButton9
        '
        Me.RadioButton9.AutoSize = True
        Me.RadioButton9.Location = New System.Drawing.Point(10, 19)
        Me.RadioButton9.Name = "RadioButton9"
        Me.RadioButton9.Size = New System.Drawing.Size(38, 17)
        Me.RadioButton9.TabIndex = 1
        Me.RadioButton9.Text = "T1"
        Me.RadioButton9.UseVisualStyleBackColor = True
        '
        'ButtonResetPWM
        '
        Me.ButtonResetPWM.Location = New System.Drawing.Point(546, 255)
        Me.ButtonResetPWM.Name = "ButtonResetPWM"
        Me.ButtonResetPWM.Size = New System.Drawing.Size(159, 25)
        Me.ButtonResetPWM.TabIndex = 105
        Me.ButtonResetPWM.Text = "Обнулить Значения"
        Me.ButtonResetPWM.UseVisualStyleBackColor = True
        '
        'ButtonCopyPWM
        '
        Me.ButtonCopyPWM.Location = New System.Drawing.Point(299, 255)
        Me.ButtonCopyPWM.Name = "ButtonCopyPWM"
        Me.ButtonCopyPWM.Size = New System.Drawing.Size(234, 25)
        Me.ButtonCopyPWM.TabIndex = 104
        Me.ButtonCopyPWM.Text = "Копировать Результат в Буффер Обмена"
        Me.ButtonCopyPWM.UseVisualStyleBackColor = True
        '
        'TextBoxPWM
        '
        Me.TextBoxPWM.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBoxPWM.Location = New System.Drawing.Point(9, 126)
        Me.TextBoxPWM.Multiline = True
        Me.TextBoxPWM.Name = "TextBoxPWM"
        Me.TextBoxPWM.Size = New System.Drawing.Size(284, 154)
        Me.TextBoxPWM.TabIndex = 103
        Me.TextBoxPWM.Text = resources.GetString("TextBoxPWM.Text")
        Me.TextBoxPWM.WordWrap = False
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel1.ColumnCount = 5
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 38.11881!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 61.88119!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 128.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 125.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 119.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.LabelMax256, 4, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelMin256, 3, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelMax64, 4, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelMax8, 4, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelMax1, 4, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelPer256, 2, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelMin64, 3, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelMin8, 3, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelMin1, 3, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelFr256, 1, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelPer64, 2, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelPer8, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelPer1, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.RadioPwmPre1, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelFr64, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.RadioPwmPre8, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelFr8, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.RadioPwmPre256, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.RadioPwmPre64, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelPwmPres, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelFr1, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelPwmCurr, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelPwmPeriod, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelPwmMin, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelPwmMax, 4, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(299, 126)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 5
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(571, 122)
        Me.TableLayoutPanel1.TabIndex = 106
        '
        'LabelPwmPres
        '
        Me.LabelPwmPres.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelPwmPres.AutoSize = True
        Me.LabelPwmPres.Location = New System.Drawing.Point(4, 1)
        Me.LabelPwmPres.Name = "LabelPwmPres"
        Me.LabelPwmPres.Size = New System.Drawing.Size(67, 23)
        Me.LabelPwmPres.TabIndex = 4
        Me.LabelPwmPres.Text = "TMR Presc."
        Me.LabelPwmPres.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelPwmCurr
        '
        Me.LabelPwmCurr.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelPwmCurr.AutoSize = True
        Me.LabelPwmCurr.Location = New System.Drawing.Point(78, 1)
        Me.LabelPwmCurr.Name = "LabelPwmCurr"
        Me.LabelPwmCurr.Size = New System.Drawing.Size(113, 23)
        Me.LabelPwmCurr.TabIndex = 107
        Me.LabelPwmCurr.Text = "Current Frequency"
        Me.LabelPwmCurr.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelPwmPeriod
        '
        Me.LabelPwmPeriod.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelPwmPeriod.AutoSize = True
        Me.LabelPwmPeriod.Location = New System.Drawing.Point(198, 1)
        Me.LabelPwmPeriod.Name = "LabelPwmPeriod"
        Me.LabelPwmPeriod.Size = New System.Drawing.Size(122, 23)
        Me.LabelPwmPeriod.TabIndex = 108
        Me.LabelPwmPeriod.Text = "Current Period"
        Me.LabelPwmPeriod.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelPwmMin
        '
        Me.LabelPwmMin.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelPwmMin.AutoSize = True
        Me.LabelPwmMin.Location = New System.Drawing.Point(327, 1)
        Me.LabelPwmMin.Name = "LabelPwmMin"
        Me.LabelPwmMin.Size = New System.Drawing.Size(119, 23)
        Me.LabelPwmMin.TabIndex = 109
        Me.LabelPwmMin.Text = "MIN Frequency"
        Me.LabelPwmMin.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelPwmMax
        '
        Me.LabelPwmMax.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelPwmMax.AutoSize = True
        Me.LabelPwmMax.Location = New System.Drawing.Point(453, 1)
        Me.LabelPwmMax.Name = "LabelPwmMax"
        Me.LabelPwmMax.Size = New System.Drawing.Size(114, 23)
        Me.LabelPwmMax.TabIndex = 110
        Me.LabelPwmMax.Text = "MAX Frequency"
        Me.LabelPwmMax.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FormMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Gainsboro
        Me.ClientSize = New System.Drawing.Size(916, 447)
        Me.Controls.Add(Me.PictureRUS)
        Me.Controls.Add(Me.PictureUKR)
        Me.Controls.Add(Me.PictureENG)
        Me.Controls.Add(Me.GroupCompiler)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.LabelFrMax)
        Me.Controls.Add(Me.ComboBoxType)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.TabControlTimers)
        Me.Controls.Add(Me.GroupBoxFreq)
        Me.Controls.Add(Me.PictureBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "FormMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "PIC24 Calculator"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxFreq.ResumeLayout(False)
        Me.GroupBoxFreq.PerformLayout()
        Me.TabControlTimers.ResumeLayout(False)
        Me.TabPageOsc.ResumeLayout(False)
        Me.TabPageOsc.PerformLayout()
        CType(Me.NumericUpDownFIN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBarDIV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownPRE, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageT16.ResumeLayout(False)
        Me.TabPageT16.PerformLayout()
        Me.GroupBoxCurFr.ResumeLayout(False)
        Me.GroupBoxCurFr.PerformLayout()
        Me.GroupBoxMinFr.ResumeLayout(False)
        Me.GroupBoxMinFr.PerformLayout()
        Me.GroupBoxMaxFr.ResumeLayout(False)
        Me.GroupBoxMaxFr.PerformLayout()
        Me.GroupBoxMaxTime.ResumeLayout(False)
        Me.GroupBoxMaxTime.PerformLayout()
        Me.GroupBoxCurTime.ResumeLayout(False)
        Me.GroupBoxCurTime.PerformLayout()
        Me.GroupBoxMinTime.ResumeLayout(False)
        Me.GroupBoxMinTime.PerformLayout()
        CType(Me.TrackBarPR, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxPres.ResumeLayout(False)
        Me.GroupBoxMode.ResumeLayout(False)
        Me.GroupBoxMode.PerformLayout()
        Me.GroupBoxTimers.ResumeLayout(False)
        Me.GroupBoxTimers.PerformLayout()
        Me.TabPageT32.ResumeLayout(False)
        Me.TabPageT32.PerformLayout()
        Me.GroupBoxCurF32.ResumeLayout(False)
        Me.GroupBoxCurF32.PerformLayout()
        Me.GroupBoxMaxF32.ResumeLayout(False)
        Me.GroupBoxMaxF32.PerformLayout()
        Me.GroupBoxCurT32.ResumeLayout(False)
        Me.GroupBoxCurT32.PerformLayout()
        Me.GroupBoxMinF32.ResumeLayout(False)
        Me.GroupBoxMinF32.PerformLayout()
        Me.GroupBoxMaxT32.ResumeLayout(False)
        Me.GroupBoxMaxT32.PerformLayout()
        Me.GroupBoxMinT32.ResumeLayout(False)
        Me.GroupBoxMinT32.PerformLayout()
        Me.GroupBoxPresc32.ResumeLayout(False)
        Me.GroupBoxSource32.ResumeLayout(False)
        Me.GroupBoxSource32.PerformLayout()
        Me.GroupBoxNomer32.ResumeLayout(False)
        Me.GroupBoxNomer32.PerformLayout()
        CType(Me.TrackBarPRY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBarPRX, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageUART.ResumeLayout(False)
        Me.TabPageUART.PerformLayout()
        Me.GroupBoxTX.ResumeLayout(False)
        Me.GroupBoxTX.PerformLayout()
        Me.GroupBoxRX.ResumeLayout(False)
        Me.GroupBoxRX.PerformLayout()
        Me.GroupBoxResUART.ResumeLayout(False)
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox17.PerformLayout()
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
        Me.GroupBoxBaud.ResumeLayout(False)
        Me.GroupBoxBaud.PerformLayout()
        Me.GroupBoxModeUART.ResumeLayout(False)
        Me.GroupBoxModeUART.PerformLayout()
        Me.GroupBoxNrUART.ResumeLayout(False)
        Me.GroupBoxNrUART.PerformLayout()
        Me.TabPageSPI.ResumeLayout(False)
        Me.TabPageSPI.PerformLayout()
        Me.GroupBoxSsSPI.ResumeLayout(False)
        Me.GroupBoxCkpSPI.ResumeLayout(False)
        Me.GroupBoxCkpSPI.PerformLayout()
        Me.GroupBoxCkeSPI.ResumeLayout(False)
        Me.GroupBoxCkeSPI.PerformLayout()
        Me.GroupBoxSmpSPI.ResumeLayout(False)
        Me.GroupBoxSmpSPI.PerformLayout()
        Me.GroupBoxModeSPI.ResumeLayout(False)
        Me.GroupBoxModeSPI.PerformLayout()
        Me.GroupBoxNrSPI.ResumeLayout(False)
        Me.GroupBoxNrSPI.PerformLayout()
        Me.GroupBoxResultSPI.ResumeLayout(False)
        Me.GroupBoxResultSPI.PerformLayout()
        Me.TabPagePWM.ResumeLayout(False)
        Me.TabPagePWM.PerformLayout()
        CType(Me.TrackBarPwmPR, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupPwmTimer.ResumeLayout(False)
        Me.GroupNrPWM.ResumeLayout(False)
        Me.GroupNrPWM.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupCompiler.ResumeLayout(False)
        Me.GroupCompiler.PerformLayout()
        CType(Me.PictureENG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureUKR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureRUS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#End Region

End Class
