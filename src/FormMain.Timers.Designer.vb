Partial Public Class FormMain
    Inherits System.Windows.Forms.Form
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        '
        'GroupBoxMinTime
        '
        Me.GroupBoxMinTime.Location = New System.Drawing.Point(230, 203)
        Me.GroupBoxMinTime.Name = "GroupBoxMinTime"
        Me.GroupBoxMinTime.Size = New System.Drawing.Size(154, 49)
        Me.GroupBoxMinTime.TabIndex = 74
        Me.GroupBoxMinTime.TabStop = False
        Me.GroupBoxMinTime.Text = "MIN Time"
        '
        'TextBoxMinT
        '
        Me.TextBoxMinT.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBoxMinT.Location = New System.Drawing.Point(19, 17)
        Me.TextBoxMinT.Name = "TextBoxMinT"
        Me.TextBoxMinT.Size = New System.Drawing.Size(110, 21)
        Me.TextBoxMinT.TabIndex = 37
        Me.TextBoxMinT.Text = "#0.##########"
        Me.TextBoxMinT.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ButtonCopy
        '
        Me.ButtonCopy.Location = New System.Drawing.Point(6, 239)
        Me.ButtonCopy.Name = "ButtonCopy"
        Me.ButtonCopy.Size = New System.Drawing.Size(180, 36)
        Me.ButtonCopy.TabIndex = 73
        Me.ButtonCopy.Text = "Копировать Результат в Буффер Обмена"
        Me.ButtonCopy.UseVisualStyleBackColor = True
        '
        'ButtonMi100
        '
        Me.ButtonMi100.Location = New System.Drawing.Point(278, 90)
        Me.ButtonMi100.Name = "ButtonMi100"
        Me.ButtonMi100.Size = New System.Drawing.Size(62, 20)
        Me.ButtonMi100.TabIndex = 41
        Me.ButtonMi100.Text = "<-100"
        Me.ButtonMi100.UseVisualStyleBackColor = True
        '
        'ButtonPl100
        '
        Me.ButtonPl100.Location = New System.Drawing.Point(719, 90)
        Me.ButtonPl100.Name = "ButtonPl100"
        Me.ButtonPl100.Size = New System.Drawing.Size(62, 20)
        Me.ButtonPl100.TabIndex = 40
        Me.ButtonPl100.Text = "100->"
        Me.ButtonPl100.UseVisualStyleBackColor = True
        '
        'ButtonVidT
        '
        Me.ButtonVidT.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.ButtonVidT.Location = New System.Drawing.Point(769, 221)
        Me.ButtonVidT.Name = "ButtonVidT"
        Me.ButtonVidT.Size = New System.Drawing.Size(54, 20)
        Me.ButtonVidT.TabIndex = 36
        Me.ButtonVidT.Text = "S"
        Me.ButtonVidT.UseVisualStyleBackColor = True
        '
        'ButtonVidFr
        '
        Me.ButtonVidFr.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.ButtonVidFr.Location = New System.Drawing.Point(769, 168)
        Me.ButtonVidFr.Name = "ButtonVidFr"
        Me.ButtonVidFr.Size = New System.Drawing.Size(54, 20)
        Me.ButtonVidFr.TabIndex = 33
        Me.ButtonVidFr.Text = "Hz"
        Me.ButtonVidFr.UseVisualStyleBackColor = True
        '
        'TextBoxOut
        '
        Me.TextBoxOut.Location = New System.Drawing.Point(6, 6)
        Me.TextBoxOut.MaxLength = 327670000
        Me.TextBoxOut.Multiline = True
        Me.TextBoxOut.Name = "TextBoxOut"
        Me.TextBoxOut.Size = New System.Drawing.Size(180, 227)
        Me.TextBoxOut.TabIndex = 31
        Me.TextBoxOut.Text = "'  TIMER0 = 40000000 Hz" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "'  TIMER0 = &b0000000000000001"
        Me.TextBoxOut.WordWrap = False
        '
        'ButtonMi10
        '
        Me.ButtonMi10.Location = New System.Drawing.Point(346, 90)
        Me.ButtonMi10.Name = "ButtonMi10"
        Me.ButtonMi10.Size = New System.Drawing.Size(62, 20)
        Me.ButtonMi10.TabIndex = 30
        Me.ButtonMi10.Text = "<-10"
        Me.ButtonMi10.UseVisualStyleBackColor = True
        '
        'ButtonMi1
        '
        Me.ButtonMi1.Location = New System.Drawing.Point(414, 90)
        Me.ButtonMi1.Name = "ButtonMi1"
        Me.ButtonMi1.Size = New System.Drawing.Size(62, 20)
        Me.ButtonMi1.TabIndex = 29
        Me.ButtonMi1.Text = "<-1"
        Me.ButtonMi1.UseVisualStyleBackColor = True
        '
        'ButtonPl10
        '
        Me.ButtonPl10.Location = New System.Drawing.Point(651, 90)
        Me.ButtonPl10.Name = "ButtonPl10"
        Me.ButtonPl10.Size = New System.Drawing.Size(62, 20)
        Me.ButtonPl10.TabIndex = 28
        Me.ButtonPl10.Text = "10->"
        Me.ButtonPl10.UseVisualStyleBackColor = True
        '
        'ButtonPl1
        '
        Me.ButtonPl1.Location = New System.Drawing.Point(583, 90)
        Me.ButtonPl1.Name = "ButtonPl1"
        Me.ButtonPl1.Size = New System.Drawing.Size(62, 20)
        Me.ButtonPl1.TabIndex = 27
        Me.ButtonPl1.Text = "1->"
        Me.ButtonPl1.UseVisualStyleBackColor = True
        '
        'LabelCurPR
        '
        Me.LabelCurPR.AutoSize = True
        Me.LabelCurPR.Location = New System.Drawing.Point(495, 94)
        Me.LabelCurPR.Name = "LabelCurPR"
        Me.LabelCurPR.Size = New System.Drawing.Size(64, 13)
        Me.LabelCurPR.TabIndex = 21
        Me.LabelCurPR.Text = "PR2=00000"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(196, 114)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(13, 13)
        Me.Label2.TabIndex = 20
        Me.Label2.Text = "1"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(837, 114)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(37, 13)
        Me.Label1.TabIndex = 19
        Me.Label1.Text = "65535"
        '
        'TrackBarPR
        '
        Me.TrackBarPR.LargeChange = 10
        Me.TrackBarPR.Location = New System.Drawing.Point(204, 110)
        Me.TrackBarPR.Maximum = 65535
        Me.TrackBarPR.Minimum = 1
        Me.TrackBarPR.Name = "TrackBarPR"
        Me.TrackBarPR.Size = New System.Drawing.Size(640, 45)
        Me.TrackBarPR.TabIndex = 8
        Me.TrackBarPR.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TrackBarPR.Value = 1
        '
        'GroupBoxPres
        '
        Me.GroupBoxPres.Controls.Add(Me.ComboBoxPrescaler)
        Me.GroupBoxPres.Location = New System.Drawing.Point(778, 6)
        Me.GroupBoxPres.Name = "GroupBoxPres"
        Me.GroupBoxPres.Size = New System.Drawing.Size(91, 49)
        Me.GroupBoxPres.TabIndex = 2
        Me.GroupBoxPres.TabStop = False
        Me.GroupBoxPres.Text = "Пределитель"
        '
        'ComboBoxPrescaler
        '
        Me.ComboBoxPrescaler.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxPrescaler.FormattingEnabled = True
        Me.ComboBoxPrescaler.Items.AddRange(New Object() {"1:256", "1:64", "1:8", "1:1"})
        Me.ComboBoxPrescaler.Location = New System.Drawing.Point(17, 18)
        Me.ComboBoxPrescaler.Name = "ComboBoxPrescaler"
        Me.ComboBoxPrescaler.Size = New System.Drawing.Size(54, 21)
        Me.ComboBoxPrescaler.TabIndex = 0
        Me.ComboBoxPrescaler.Text = "1:256"
        '
        'GroupBoxMode
        '
        Me.GroupBoxMode.Controls.Add(Me.Label18)
        Me.GroupBoxMode.Controls.Add(Me.TextBoxFrT16IN)
        Me.GroupBoxMode.Controls.Add(Me.ComboBoxSource)
        Me.GroupBoxMode.Location = New System.Drawing.Point(611, 6)
        Me.GroupBoxMode.Name = "GroupBoxMode"
        Me.GroupBoxMode.Size = New System.Drawing.Size(161, 49)
        Me.GroupBoxMode.TabIndex = 1
        Me.GroupBoxMode.TabStop = False
        Me.GroupBoxMode.Text = "Timer Source"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(135, 21)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(20, 13)
        Me.Label18.TabIndex = 4
        Me.Label18.Text = "Hz"
        '
        'TextBoxFrT16IN
        '
        Me.TextBoxFrT16IN.Location = New System.Drawing.Point(75, 18)
        Me.TextBoxFrT16IN.Name = "TextBoxFrT16IN"
        Me.TextBoxFrT16IN.Size = New System.Drawing.Size(56, 20)
        Me.TextBoxFrT16IN.TabIndex = 3
        Me.TextBoxFrT16IN.Text = "70000000"
        Me.TextBoxFrT16IN.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ComboBoxSource
        '
        Me.ComboBoxSource.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxSource.FormattingEnabled = True
        Me.ComboBoxSource.Location = New System.Drawing.Point(12, 18)
        Me.ComboBoxSource.Name = "ComboBoxSource"
        Me.ComboBoxSource.Size = New System.Drawing.Size(54, 21)
        Me.ComboBoxSource.TabIndex = 2
        Me.ComboBoxSource.Text = "TxCK"
        '
        'GroupBoxTimers
        '
        Me.GroupBoxTimers.Controls.Add(Me.RadioButtonT9)
        Me.GroupBoxTimers.Controls.Add(Me.RadioButtonT8)
        Me.GroupBoxTimers.Controls.Add(Me.RadioButtonT7)
        Me.GroupBoxTimers.Controls.Add(Me.RadioButtonT6)
        Me.GroupBoxTimers.Controls.Add(Me.RadioButtonT5)
        Me.GroupBoxTimers.Controls.Add(Me.RadioButtonT4)
        Me.GroupBoxTimers.Controls.Add(Me.RadioButtonT3)
        Me.GroupBoxTimers.Controls.Add(Me.RadioButtonT2)
        Me.GroupBoxTimers.Controls.Add(Me.RadioButtonT1)
        Me.GroupBoxTimers.Location = New System.Drawing.Point(197, 6)
        Me.GroupBoxTimers.Name = "GroupBoxTimers"
        Me.GroupBoxTimers.Size = New System.Drawing.Size(409, 49)
        Me.GroupBoxTimers.TabIndex = 0
        Me.GroupBoxTimers.TabStop = False
        Me.GroupBoxTimers.Text = "Timer Nr."
        '
        'RadioButtonT9
        '
        Me.RadioButtonT9.AutoSize = True
        Me.RadioButtonT9.Location = New System.Drawing.Point(362, 19)
        Me.RadioButtonT9.Name = "RadioButtonT9"
        Me.RadioButtonT9.Size = New System.Drawing.Size(38, 17)
        Me.RadioButtonT9.TabIndex = 12
        Me.RadioButtonT9.Text = "T9"
        Me.RadioButtonT9.UseVisualStyleBackColor = True
        '
        'RadioButtonT8
        '
        Me.RadioButtonT8.AutoSize = True
        Me.RadioButtonT8.Location = New System.Drawing.Point(318, 19)
        Me.RadioButtonT8.Name = "RadioButtonT8"
        Me.RadioButtonT8.Size = New System.Drawing.Size(38, 17)
        Me.RadioButtonT8.TabIndex = 8
        Me.RadioButtonT8.Text = "T8"
        Me.RadioButtonT8.UseVisualStyleBackColor = True
        '
        'RadioButtonT7
        '
        Me.RadioButtonT7.AutoSize = True
        Me.RadioButtonT7.Location = New System.Drawing.Point(274, 19)
        Me.RadioButtonT7.Name = "RadioButtonT7"
        Me.RadioButtonT7.Size = New System.Drawing.Size(38, 17)
        Me.RadioButtonT7.TabIndex = 7
        Me.RadioButtonT7.Text = "T7"
        Me.RadioButtonT7.UseVisualStyleBackColor = True
        '
        'RadioButtonT6
        '
        Me.RadioButtonT6.AutoSize = True
        Me.RadioButtonT6.Location = New System.Drawing.Point(230, 19)
        Me.RadioButtonT6.Name = "RadioButtonT6"
        Me.RadioButtonT6.Size = New System.Drawing.Size(38, 17)
        Me.RadioButtonT6.TabIndex = 6
        Me.RadioButtonT6.Text = "T6"
        Me.RadioButtonT6.UseVisualStyleBackColor = True
        '
        'RadioButtonT5
        '
        Me.RadioButtonT5.AutoSize = True
        Me.RadioButtonT5.Location = New System.Drawing.Point(186, 19)
        Me.RadioButtonT5.Name = "RadioButtonT5"
        Me.RadioButtonT5.Size = New System.Drawing.Size(38, 17)
        Me.RadioButtonT5.TabIndex = 5
        Me.RadioButtonT5.Text = "T5"
        Me.RadioButtonT5.UseVisualStyleBackColor = True
        '
        'RadioButtonT4
        '
        Me.RadioButtonT4.AutoSize = True
        Me.RadioButtonT4.Location = New System.Drawing.Point(142, 19)
        Me.RadioButtonT4.Name = "RadioButtonT4"
        Me.RadioButtonT4.Size = New System.Drawing.Size(38, 17)
        Me.RadioButtonT4.TabIndex = 4
        Me.RadioButtonT4.Text = "T4"
        Me.RadioButtonT4.UseVisualStyleBackColor = True
        '
        'RadioButtonT3
        '
        Me.RadioButtonT3.AutoSize = True
        Me.RadioButtonT3.Location = New System.Drawing.Point(98, 19)
        Me.RadioButtonT3.Name = "RadioButtonT3"
        Me.RadioButtonT3.Size = New System.Drawing.Size(38, 17)
        Me.RadioButtonT3.TabIndex = 3
        Me.RadioButtonT3.Text = "T3"
        Me.RadioButtonT3.UseVisualStyleBackColor = True
        '
        'RadioButtonT2
        '
        Me.RadioButtonT2.AutoSize = True
        Me.RadioButtonT2.Location = New System.Drawing.Point(54, 19)
        Me.RadioButtonT2.Name = "RadioButtonT2"
        Me.RadioButtonT2.Size = New System.Drawing.Size(38, 17)
        Me.RadioButtonT2.TabIndex = 2
        Me.RadioButtonT2.Text = "T2"
        Me.RadioButtonT2.UseVisualStyleBackColor = True
        '
        'RadioButtonT1
        '
        Me.RadioButtonT1.AutoSize = True
        Me.RadioButtonT1.Location = New System.Drawing.Point(10, 19)
        Me.RadioButtonT1.Name = "RadioButtonT1"
        Me.RadioButtonT1.Size = New System.Drawing.Size(38, 17)
        Me.RadioButtonT1.TabIndex = 1
        Me.RadioButtonT1.Text = "T1"
        Me.RadioButtonT1.UseVisualStyleBackColor = True
        '
        'TabPageT32
        '
        Me.TabPageT32.BackColor = System.Drawing.Color.LightSteelBlue
        Me.TabPageT32.Controls.Add(Me.GroupBoxCurF32)
        Me.TabPageT32.Controls.Add(Me.GroupBoxMaxF32)
        Me.TabPageT32.Controls.Add(Me.GroupBoxCurT32)
        Me.TabPageT32.Controls.Add(Me.GroupBoxMinF32)
        Me.TabPageT32.Controls.Add(Me.GroupBoxMaxT32)
        Me.TabPageT32.Controls.Add(Me.GroupBoxMinT32)
        Me.TabPageT32.Controls.Add(Me.ButtonCopy32)
        Me.TabPageT32.Controls.Add(Me.ButtonVidTXY)
        Me.TabPageT32.Controls.Add(Me.ButtonVidFrXY)
        Me.TabPageT32.Controls.Add(Me.ButtonMi100Y)
        Me.TabPageT32.Controls.Add(Me.ButtonMi100X)
        Me.TabPageT32.Controls.Add(Me.ButtonPl100Y)
        Me.TabPageT32.Controls.Add(Me.ButtonPl100X)
        Me.TabPageT32.Controls.Add(Me.ButtonMi10Y)
        Me.TabPageT32.Controls.Add(Me.ButtonMi1Y)
        Me.TabPageT32.Controls.Add(Me.ButtonPl10Y)
        Me.TabPageT32.Controls.Add(Me.ButtonPl1Y)
        Me.TabPageT32.Controls.Add(Me.LabelCurPRY)
        Me.TabPageT32.Controls.Add(Me.Label8)
        Me.TabPageT32.Controls.Add(Me.Label9)
        Me.TabPageT32.Controls.Add(Me.ButtonMi10X)
        Me.TabPageT32.Controls.Add(Me.ButtonMi1X)
        Me.TabPageT32.Controls.Add(Me.ButtonPl10X)
        Me.TabPageT32.Controls.Add(Me.ButtonPl1X)
        Me.TabPageT32.Controls.Add(Me.LabelCurPRX)
        Me.TabPageT32.Controls.Add(Me.Label4)
        Me.TabPageT32.Controls.Add(Me.Label5)
        Me.TabPageT32.Controls.Add(Me.GroupBoxPresc32)
        Me.TabPageT32.Controls.Add(Me.GroupBoxSource32)
        Me.TabPageT32.Controls.Add(Me.GroupBoxNomer32)
        Me.TabPageT32.Controls.Add(Me.TextBoxOutXY)
        Me.TabPageT32.Controls.Add(Me.TrackBarPRY)
        Me.TabPageT32.Controls.Add(Me.TrackBarPRX)
        Me.TabPageT32.Location = New System.Drawing.Point(4, 22)
        Me.TabPageT32.Name = "TabPageT32"
        Me.TabPageT32.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageT32.Size = New System.Drawing.Size(880, 289)
        Me.TabPageT32.TabIndex = 1
        Me.TabPageT32.Text = "TIMERS 32bit"
        '
        'GroupBoxCurF32
        '
        Me.GroupBoxCurF32.Controls.Add(Me.TextBoxCurFrXY)
        Me.GroupBoxCurF32.Location = New System.Drawing.Point(411, 171)
        Me.GroupBoxCurF32.Name = "GroupBoxCurF32"
        Me.GroupBoxCurF32.Size = New System.Drawing.Size(179, 49)
        Me.GroupBoxCurF32.TabIndex = 76
        Me.GroupBoxCurF32.TabStop = False
        Me.GroupBoxCurF32.Text = "Current Frequency"
        '
        'TextBoxCurFrXY
        '
        Me.TextBoxCurFrXY.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBoxCurFrXY.Location = New System.Drawing.Point(15, 18)
        Me.TextBoxCurFrXY.Name = "TextBoxCurFrXY"
        Me.TextBoxCurFrXY.Size = New System.Drawing.Size(151, 21)
        Me.TextBoxCurFrXY.TabIndex = 52
        Me.TextBoxCurFrXY.Text = "#0.##############"
        Me.TextBoxCurFrXY.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBoxMaxF32
        '
        Me.GroupBoxMaxF32.Controls.Add(Me.TextBoxMaxFrXY)
        Me.GroupBoxMaxF32.Location = New System.Drawing.Point(236, 171)
        Me.GroupBoxMaxF32.Name = "GroupBoxMaxF32"
        Me.GroupBoxMaxF32.Size = New System.Drawing.Size(154, 49)
        Me.GroupBoxMaxF32.TabIndex = 77
        Me.GroupBoxMaxF32.TabStop = False
        Me.GroupBoxMaxF32.Text = "MAX Frequency"
        '
        'TextBoxMaxFrXY
        '
        Me.TextBoxMaxFrXY.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBoxMaxFrXY.Location = New System.Drawing.Point(23, 18)
        Me.TextBoxMaxFrXY.Name = "TextBoxMaxFrXY"
        Me.TextBoxMaxFrXY.Size = New System.Drawing.Size(110, 21)
        Me.TextBoxMaxFrXY.TabIndex = 54
        Me.TextBoxMaxFrXY.Text = "#0.##########"
        Me.TextBoxMaxFrXY.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBoxCurT32
        '
        Me.GroupBoxCurT32.Controls.Add(Me.TextBoxCurTXY)
        Me.GroupBoxCurT32.Location = New System.Drawing.Point(412, 226)
        Me.GroupBoxCurT32.Name = "GroupBoxCurT32"
        Me.GroupBoxCurT32.Size = New System.Drawing.Size(179, 49)
        Me.GroupBoxCurT32.TabIndex = 74
        Me.GroupBoxCurT32.TabStop = False
        Me.GroupBoxCurT32.Text = "Current Time"
        '
        'TextBoxCurTXY
        '
        Me.TextBoxCurTXY.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBoxCurTXY.Location = New System.Drawing.Point(15, 19)
        Me.TextBoxCurTXY.Name = "TextBoxCurTXY"
        Me.TextBoxCurTXY.Size = New System.Drawing.Size(151, 21)
        Me.TextBoxCurTXY.TabIndex = 58
        Me.TextBoxCurTXY.Text = "#0.##########"
        Me.TextBoxCurTXY.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBoxMinF32
        '
        Me.GroupBoxMinF32.Controls.Add(Me.TextBoxMinFrXY)
        Me.GroupBoxMinF32.Location = New System.Drawing.Point(611, 171)
        Me.GroupBoxMinF32.Name = "GroupBoxMinF32"
        Me.GroupBoxMinF32.Size = New System.Drawing.Size(179, 49)
        Me.GroupBoxMinF32.TabIndex = 75
        Me.GroupBoxMinF32.TabStop = False
        Me.GroupBoxMinF32.Text = "MIN Frequency"
        '
        'TextBoxMinFrXY
        '
        Me.TextBoxMinFrXY.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBoxMinFrXY.Location = New System.Drawing.Point(15, 18)
        Me.TextBoxMinFrXY.Name = "TextBoxMinFrXY"
        Me.TextBoxMinFrXY.Size = New System.Drawing.Size(151, 21)
        Me.TextBoxMinFrXY.TabIndex = 55
        Me.TextBoxMinFrXY.Text = "#0.##############"
        Me.TextBoxMinFrXY.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBoxMaxT32
        '
        Me.GroupBoxMaxT32.Controls.Add(Me.TextBoxMaxTXY)
        Me.GroupBoxMaxT32.Location = New System.Drawing.Point(611, 226)
        Me.GroupBoxMaxT32.Name = "GroupBoxMaxT32"
        Me.GroupBoxMaxT32.Size = New System.Drawing.Size(179, 49)
        Me.GroupBoxMaxT32.TabIndex = 74
        Me.GroupBoxMaxT32.TabStop = False
        Me.GroupBoxMaxT32.Text = "MAX Time"
        '
        'TextBoxMaxTXY
        '
        Me.TextBoxMaxTXY.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBoxMaxTXY.Location = New System.Drawing.Point(15, 19)
        Me.TextBoxMaxTXY.Name = "TextBoxMaxTXY"
        Me.TextBoxMaxTXY.Size = New System.Drawing.Size(151, 21)
        Me.TextBoxMaxTXY.TabIndex = 59
        Me.TextBoxMaxTXY.Text = "#0.##########"
        Me.TextBoxMaxTXY.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBoxMinT32
        '
        Me.GroupBoxMinT32.Controls.Add(Me.TextBoxMinTXY)
        Me.GroupBoxMinT32.Location = New System.Drawing.Point(236, 226)
        Me.GroupBoxMinT32.Name = "GroupBoxMinT32"
        Me.GroupBoxMinT32.Size = New System.Drawing.Size(154, 49)
        Me.GroupBoxMinT32.TabIndex = 73
        Me.GroupBoxMinT32.TabStop = False
        Me.GroupBoxMinT32.Text = "MIN Time"
        '
        'TextBoxMinTXY
        '
        Me.TextBoxMinTXY.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBoxMinTXY.Location = New System.Drawing.Point(23, 19)
        Me.TextBoxMinTXY.Name = "TextBoxMinTXY"
        Me.TextBoxMinTXY.Size = New System.Drawing.Size(110, 21)
        Me.TextBoxMinTXY.TabIndex = 57
        Me.TextBoxMinTXY.Text = "#0.##########"
        Me.TextBoxMinTXY.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ButtonCopy32
        '
        Me.ButtonCopy32.Location = New System.Drawing.Point(6, 239)
        Me.ButtonCopy32.Name = "ButtonCopy32"
        Me.ButtonCopy32.Size = New System.Drawing.Size(180, 36)
        Me.ButtonCopy32.TabIndex = 72
        Me.ButtonCopy32.Text = "Копировать Результат в Буффер Обмена"
        Me.ButtonCopy32.UseVisualStyleBackColor = True
        '
        'ButtonVidTXY
        '
        Me.ButtonVidTXY.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.ButtonVidTXY.Location = New System.Drawing.Point(804, 245)
        Me.ButtonVidTXY.Name = "ButtonVidTXY"
        Me.ButtonVidTXY.Size = New System.Drawing.Size(54, 20)
        Me.ButtonVidTXY.TabIndex = 56
        Me.ButtonVidTXY.Text = "S"
        Me.ButtonVidTXY.UseVisualStyleBackColor = True
        '
        'ButtonVidFrXY
        '
        Me.ButtonVidFrXY.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.ButtonVidFrXY.Location = New System.Drawing.Point(804, 190)
        Me.ButtonVidFrXY.Name = "ButtonVidFrXY"
        Me.ButtonVidFrXY.Size = New System.Drawing.Size(54, 20)
        Me.ButtonVidFrXY.TabIndex = 53
        Me.ButtonVidFrXY.Text = "Hz"
        Me.ButtonVidFrXY.UseVisualStyleBackColor = True
        '
        'ButtonMi100Y
        '
        Me.ButtonMi100Y.Location = New System.Drawing.Point(276, 118)
        Me.ButtonMi100Y.Name = "ButtonMi100Y"
        Me.ButtonMi100Y.Size = New System.Drawing.Size(62, 20)
        Me.ButtonMi100Y.TabIndex = 71
        Me.ButtonMi100Y.Text = "<-100"
        Me.ButtonMi100Y.UseVisualStyleBackColor = True
        '
        'ButtonMi100X
        '
        Me.ButtonMi100X.Location = New System.Drawing.Point(276, 65)
        Me.ButtonMi100X.Name = "ButtonMi100X"
        Me.ButtonMi100X.Size = New System.Drawing.Size(62, 20)
        Me.ButtonMi100X.TabIndex = 70
        Me.ButtonMi100X.Text = "<-100"
        Me.ButtonMi100X.UseVisualStyleBackColor = True
        '
        'ButtonPl100Y
        '
        Me.ButtonPl100Y.Location = New System.Drawing.Point(716, 118)
        Me.ButtonPl100Y.Name = "ButtonPl100Y"
        Me.ButtonPl100Y.Size = New System.Drawing.Size(62, 20)
        Me.ButtonPl100Y.TabIndex = 69
        Me.ButtonPl100Y.Text = "100->"
        Me.ButtonPl100Y.UseVisualStyleBackColor = True
        '
        'ButtonPl100X
        '
        Me.ButtonPl100X.Location = New System.Drawing.Point(716, 65)
        Me.ButtonPl100X.Name = "ButtonPl100X"
        Me.ButtonPl100X.Size = New System.Drawing.Size(62, 20)
        Me.ButtonPl100X.TabIndex = 68
        Me.ButtonPl100X.Text = "100->"
        Me.ButtonPl100X.UseVisualStyleBackColor = True
        '
        'ButtonMi10Y
        '
        Me.ButtonMi10Y.Location = New System.Drawing.Point(344, 118)
        Me.ButtonMi10Y.Name = "ButtonMi10Y"
        Me.ButtonMi10Y.Size = New System.Drawing.Size(62, 20)
        Me.ButtonMi10Y.TabIndex = 67
        Me.ButtonMi10Y.Text = "<-10"
        Me.ButtonMi10Y.UseVisualStyleBackColor = True
        '
        'ButtonMi1Y
        '
        Me.ButtonMi1Y.Location = New System.Drawing.Point(412, 118)
        Me.ButtonMi1Y.Name = "ButtonMi1Y"
        Me.ButtonMi1Y.Size = New System.Drawing.Size(62, 20)
        Me.ButtonMi1Y.TabIndex = 66
        Me.ButtonMi1Y.Text = "<-1"
        Me.ButtonMi1Y.UseVisualStyleBackColor = True
        '
        'ButtonPl10Y
        '
        Me.ButtonPl10Y.Location = New System.Drawing.Point(648, 118)
        Me.ButtonPl10Y.Name = "ButtonPl10Y"
        Me.ButtonPl10Y.Size = New System.Drawing.Size(62, 20)
        Me.ButtonPl10Y.TabIndex = 65
        Me.ButtonPl10Y.Text = "10->"
        Me.ButtonPl10Y.UseVisualStyleBackColor = True
        '
        'ButtonPl1Y
        '
        Me.ButtonPl1Y.Location = New System.Drawing.Point(580, 118)
        Me.ButtonPl1Y.Name = "ButtonPl1Y"
        Me.ButtonPl1Y.Size = New System.Drawing.Size(62, 20)
        Me.ButtonPl1Y.TabIndex = 64
        Me.ButtonPl1Y.Text = "1->"
        Me.ButtonPl1Y.UseVisualStyleBackColor = True
        '
        'LabelCurPRY
        '
        Me.LabelCurPRY.AutoSize = True
        Me.LabelCurPRY.Location = New System.Drawing.Point(496, 122)
        Me.LabelCurPRY.Name = "LabelCurPRY"
        Me.LabelCurPRY.Size = New System.Drawing.Size(65, 13)
        Me.LabelCurPRY.TabIndex = 63
        Me.LabelCurPRY.Text = "PRY=00000"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(192, 142)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(13, 13)
        Me.Label8.TabIndex = 62
        Me.Label8.Text = "0"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(837, 142)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(37, 13)
        Me.Label9.TabIndex = 61
        Me.Label9.Text = "65535"
        '
        'ButtonMi10X
        '
        Me.ButtonMi10X.Location = New System.Drawing.Point(344, 65)
        Me.ButtonMi10X.Name = "ButtonMi10X"
        Me.ButtonMi10X.Size = New System.Drawing.Size(62, 20)
        Me.ButtonMi10X.TabIndex = 51
        Me.ButtonMi10X.Text = "<-10"
        Me.ButtonMi10X.UseVisualStyleBackColor = True
        '
        'ButtonMi1X
        '
        Me.ButtonMi1X.Location = New System.Drawing.Point(412, 65)
        Me.ButtonMi1X.Name = "ButtonMi1X"
        Me.ButtonMi1X.Size = New System.Drawing.Size(62, 20)
        Me.ButtonMi1X.TabIndex = 50
        Me.ButtonMi1X.Text = "<-1"
        Me.ButtonMi1X.UseVisualStyleBackColor = True
        '
        'ButtonPl10X
        '
        Me.ButtonPl10X.Location = New System.Drawing.Point(648, 65)
        Me.ButtonPl10X.Name = "ButtonPl10X"
        Me.ButtonPl10X.Size = New System.Drawing.Size(62, 20)
        Me.ButtonPl10X.TabIndex = 49
        Me.ButtonPl10X.Text = "10->"
        Me.ButtonPl10X.UseVisualStyleBackColor = True
        '
        'ButtonPl1X
        '
        Me.ButtonPl1X.Location = New System.Drawing.Point(580, 65)
        Me.ButtonPl1X.Name = "ButtonPl1X"
        Me.ButtonPl1X.Size = New System.Drawing.Size(62, 20)
        Me.ButtonPl1X.TabIndex = 48
        Me.ButtonPl1X.Text = "1->"
        Me.ButtonPl1X.UseVisualStyleBackColor = True
        '
        'LabelCurPRX
        '
        Me.LabelCurPRX.AutoSize = True
        Me.LabelCurPRX.Location = New System.Drawing.Point(496, 69)
        Me.LabelCurPRX.Name = "LabelCurPRX"
        Me.LabelCurPRX.Size = New System.Drawing.Size(65, 13)
        Me.LabelCurPRX.TabIndex = 47
        Me.LabelCurPRX.Text = "PRX=00000"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(192, 88)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(13, 13)
        Me.Label4.TabIndex = 46
        Me.Label4.Text = "1"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(837, 88)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(37, 13)
        Me.Label5.TabIndex = 45
        Me.Label5.Text = "65535"
        '
        'GroupBoxPresc32
        '
        Me.GroupBoxPresc32.Controls.Add(Me.ComboBoxPrescalerX)
        Me.GroupBoxPresc32.Location = New System.Drawing.Point(716, 6)
        Me.GroupBoxPresc32.Name = "GroupBoxPresc32"
        Me.GroupBoxPresc32.Size = New System.Drawing.Size(147, 49)
        Me.GroupBoxPresc32.TabIndex = 42
        Me.GroupBoxPresc32.TabStop = False
        Me.GroupBoxPresc32.Text = "Пределитель ТаймераX"
        '
        'ComboBoxPrescalerX
        '
        Me.ComboBoxPrescalerX.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxPrescalerX.FormattingEnabled = True
        Me.ComboBoxPrescalerX.Items.AddRange(New Object() {"1:256", "1:64", "1:8", "1:1"})
        Me.ComboBoxPrescalerX.Location = New System.Drawing.Point(46, 19)
        Me.ComboBoxPrescalerX.Name = "ComboBoxPrescalerX"
        Me.ComboBoxPrescalerX.Size = New System.Drawing.Size(54, 21)
        Me.ComboBoxPrescalerX.TabIndex = 0
        Me.ComboBoxPrescalerX.Text = "1:256"
        '
        'GroupBoxSource32
        '
        Me.GroupBoxSource32.Controls.Add(Me.ComboBoxSourceX)
        Me.GroupBoxSource32.Controls.Add(Me.Label19)
        Me.GroupBoxSource32.Controls.Add(Me.TextBoxFrT32IN)
        Me.GroupBoxSource32.Location = New System.Drawing.Point(506, 6)
        Me.GroupBoxSource32.Name = "GroupBoxSource32"
        Me.GroupBoxSource32.Size = New System.Drawing.Size(190, 49)
        Me.GroupBoxSource32.TabIndex = 41
        Me.GroupBoxSource32.TabStop = False
        Me.GroupBoxSource32.Text = "TimerX Source"
        '
        'ComboBoxSourceX
        '
        Me.ComboBoxSourceX.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxSourceX.FormattingEnabled = True
        Me.ComboBoxSourceX.Location = New System.Drawing.Point(21, 19)
        Me.ComboBoxSourceX.Name = "ComboBoxSourceX"
        Me.ComboBoxSourceX.Size = New System.Drawing.Size(54, 21)
        Me.ComboBoxSourceX.TabIndex = 2
        Me.ComboBoxSourceX.Text = "T1CK"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(151, 22)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(20, 13)
        Me.Label19.TabIndex = 79
        Me.Label19.Text = "Hz"
        '
        'TextBoxFrT32IN
        '
        Me.TextBoxFrT32IN.Location = New System.Drawing.Point(91, 19)
        Me.TextBoxFrT32IN.Name = "TextBoxFrT32IN"
        Me.TextBoxFrT32IN.Size = New System.Drawing.Size(56, 20)
        Me.TextBoxFrT32IN.TabIndex = 78
        Me.TextBoxFrT32IN.Text = "70000000"
        Me.TextBoxFrT32IN.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBoxNomer32
        '
        Me.GroupBoxNomer32.Controls.Add(Me.RadioButtonT89)
        Me.GroupBoxNomer32.Controls.Add(Me.RadioButtonT67)
        Me.GroupBoxNomer32.Controls.Add(Me.RadioButtonT45)
        Me.GroupBoxNomer32.Controls.Add(Me.RadioButtonT23)
        Me.GroupBoxNomer32.Location = New System.Drawing.Point(206, 5)
        Me.GroupBoxNomer32.Name = "GroupBoxNomer32"
        Me.GroupBoxNomer32.Size = New System.Drawing.Size(280, 50)
        Me.GroupBoxNomer32.TabIndex = 40
        Me.GroupBoxNomer32.TabStop = False
        Me.GroupBoxNomer32.Text = "Timer Nr."
        '
        'RadioButtonT89
        '
        Me.RadioButtonT89.AutoSize = True
        Me.RadioButtonT89.Location = New System.Drawing.Point(204, 21)
        Me.RadioButtonT89.Name = "RadioButtonT89"
        Me.RadioButtonT89.Size = New System.Drawing.Size(56, 17)
        Me.RadioButtonT89.TabIndex = 8
        Me.RadioButtonT89.Text = "T8/T9"
        Me.RadioButtonT89.UseVisualStyleBackColor = True
        '
        'RadioButtonT67
        '
        Me.RadioButtonT67.AutoSize = True
        Me.RadioButtonT67.Location = New System.Drawing.Point(142, 21)
        Me.RadioButtonT67.Name = "RadioButtonT67"
        Me.RadioButtonT67.Size = New System.Drawing.Size(56, 17)
        Me.RadioButtonT67.TabIndex = 6
        Me.RadioButtonT67.Text = "T6/T7"
        Me.RadioButtonT67.UseVisualStyleBackColor = True
        '
        'RadioButtonT45
        '
        Me.RadioButtonT45.AutoSize = True
        Me.RadioButtonT45.Location = New System.Drawing.Point(80, 21)
        Me.RadioButtonT45.Name = "RadioButtonT45"
        Me.RadioButtonT45.Size = New System.Drawing.Size(56, 17)
        Me.RadioButtonT45.TabIndex = 4
        Me.RadioButtonT45.Text = "T4/T5"
        Me.RadioButtonT45.UseVisualStyleBackColor = True
        '
        'RadioButtonT23
        '
        Me.RadioButtonT23.AutoSize = True
        Me.RadioButtonT23.Location = New System.Drawing.Point(18, 21)
        Me.RadioButtonT23.Name = "RadioButtonT23"
        Me.RadioButtonT23.Size = New System.Drawing.Size(56, 17)
        Me.RadioButtonT23.TabIndex = 2
        Me.RadioButtonT23.Text = "T2/T3"
        Me.RadioButtonT23.UseVisualStyleBackColor = True
        '
        'TextBoxOutXY
        '
        Me.TextBoxOutXY.Location = New System.Drawing.Point(6, 6)
        Me.TextBoxOutXY.MaxLength = 327670000
        Me.TextBoxOutXY.Multiline = True
        Me.TextBoxOutXY.Name = "TextBoxOutXY"
        Me.TextBoxOutXY.Size = New System.Drawing.Size(180, 227)
        Me.TextBoxOutXY.TabIndex = 32
        Me.TextBoxOutXY.Text = "'  TIMER0 = 40000000 Hz" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "'  TIMER0 = &b0000000000000001"
        Me.TextBoxOutXY.WordWrap = False
        '
        'TrackBarPRY
        '
        Me.TrackBarPRY.LargeChange = 10
        Me.TrackBarPRY.Location = New System.Drawing.Point(204, 138)
        Me.TrackBarPRY.Maximum = 65535
        Me.TrackBarPRY.Name = "TrackBarPRY"
        Me.TrackBarPRY.Size = New System.Drawing.Size(640, 45)
        Me.TrackBarPRY.TabIndex = 60
        Me.TrackBarPRY.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TrackBarPRY.Value = 1
        '
        'TrackBarPRX
        '
        Me.TrackBarPRX.LargeChange = 10
        Me.TrackBarPRX.Location = New System.Drawing.Point(204, 84)
        Me.TrackBarPRX.Maximum = 65535
        Me.TrackBarPRX.Minimum = 1
        Me.TrackBarPRX.Name = "TrackBarPRX"
        Me.TrackBarPRX.Size = New System.Drawing.Size(640, 45)
        Me.TrackBarPRX.TabIndex = 44
        Me.TrackBarPRX.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TrackBarPRX.Value = 1
        '
        'TabPageUART
        '
        Me.TabPageUART.BackColor = System.Drawing.Color.Beige
        Me.TabPageUART.Controls.Add(Me.GroupBoxTX)
        Me.TabPageUART.Controls.Add(Me.GroupBoxRX)
        Me.TabPageUART.Controls.Add(Me.ButtonResetUART)
        Me.TabPageUART.Controls.Add(Me.GroupBoxResUART)
        Me.TabPageUART.Controls.Add(Me.GroupBoxBaud)
        Me.TabPageUART.Controls.Add(Me.GroupBoxModeUART)
        Me.TabPageUART.Controls.Add(Me.ButtonCopyUART)
        Me.TabPageUART.Controls.Add(Me.TextBoxUART)
        Me.TabPageUART.Controls.Add(Me.GroupBoxNrUART)
        Me.TabPageUART.Location = New System.Drawing.Point(4, 22)
        Me.TabPageUART.Name = "TabPageUART"
        Me.TabPageUART.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageUART.Size = New System.Drawing.Size(880, 289)
        Me.TabPageUART.TabIndex = 3
        Me.TabPageUART.Text = "UART"
        '
        'GroupBoxTX
        '
        Me.GroupBoxTX.Controls.Add(Me.RadioButtonTxL)
        Me.GroupBoxTX.Controls.Add(Me.RadioButtonTxH)
        Me.GroupBoxTX.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GroupBoxTX.Location = New System.Drawing.Point(214, 169)
        Me.GroupBoxTX.Name = "GroupBoxTX"
        Me.GroupBoxTX.Size = New System.Drawing.Size(160, 66)
        Me.GroupBoxTX.TabIndex = 22
        Me.GroupBoxTX.TabStop = False
        Me.GroupBoxTX.Text = "TX Idle State"
        '
        'RadioButtonTxL
        '
        Me.RadioButtonTxL.AutoSize = True
        Me.RadioButtonTxL.Location = New System.Drawing.Point(78, 28)
        Me.RadioButtonTxL.Name = "RadioButtonTxL"
        Me.RadioButtonTxL.Size = New System.Drawing.Size(55, 19)
        Me.RadioButtonTxL.TabIndex = 1
        Me.RadioButtonTxL.TabStop = True
        Me.RadioButtonTxL.Text = "LOW"
        Me.RadioButtonTxL.UseVisualStyleBackColor = True
        '
        'RadioButtonTxH
        '
        Me.RadioButtonTxH.AutoSize = True
        Me.RadioButtonTxH.Location = New System.Drawing.Point(13, 28)
        Me.RadioButtonTxH.Name = "RadioButtonTxH"
        Me.RadioButtonTxH.Size = New System.Drawing.Size(59, 19)
        Me.RadioButtonTxH.TabIndex = 0
        Me.RadioButtonTxH.TabStop = True
        Me.RadioButtonTxH.Text = "HIGH"
        Me.RadioButtonTxH.UseVisualStyleBackColor = True
        '
        'GroupBoxRX
        '
        Me.GroupBoxRX.Controls.Add(Me.RadioButtonRxL)
        Me.GroupBoxRX.Controls.Add(Me.RadioButtonRxH)
        Me.GroupBoxRX.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GroupBoxRX.Location = New System.Drawing.Point(18, 169)
        Me.GroupBoxRX.Name = "GroupBoxRX"
        Me.GroupBoxRX.Size = New System.Drawing.Size(160, 66)
        Me.GroupBoxRX.TabIndex = 21
        Me.GroupBoxRX.TabStop = False
        Me.GroupBoxRX.Text = "RX Idle State"
        '
        'RadioButtonRxL
        '
        Me.RadioButtonRxL.AutoSize = True
        Me.RadioButtonRxL.Location = New System.Drawing.Point(78, 28)
        Me.RadioButtonRxL.Name = "RadioButtonRxL"
        Me.RadioButtonRxL.Size = New System.Drawing.Size(55, 19)
        Me.RadioButtonRxL.TabIndex = 1
        Me.RadioButtonRxL.TabStop = True
        Me.RadioButtonRxL.Text = "LOW"
        Me.RadioButtonRxL.UseVisualStyleBackColor = True
        '
        'RadioButtonRxH
        '
        Me.RadioButtonRxH.AutoSize = True
        Me.RadioButtonRxH.Location = New System.Drawing.Point(13, 28)
        Me.RadioButtonRxH.Name = "RadioButtonRxH"
        Me.RadioButtonRxH.Size = New System.Drawing.Size(59, 19)
        Me.RadioButtonRxH.TabIndex = 0
        Me.RadioButtonRxH.TabStop = True
        Me.RadioButtonRxH.Text = "HIGH"
        Me.RadioButtonRxH.UseVisualStyleBackColor = True
        '
        'ButtonResetUART
        '
        Me.ButtonResetUART.Location = New System.Drawing.Point(125, 247)
        Me.ButtonResetUART.Name = "ButtonResetUART"
        Me.ButtonResetUART.Size = New System.Drawing.Size(135, 29)
        Me.ButtonResetUART.TabIndex = 20
        Me.ButtonResetUART.Text = "Обнулить Значения"
        Me.ButtonResetUART.UseVisualStyleBackColor = True
        '
        'GroupBoxResUART
        '
        Me.GroupBoxResUART.Controls.Add(Me.GroupBox17)
        Me.GroupBoxResUART.Controls.Add(Me.GroupBox16)
        Me.GroupBoxResUART.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GroupBoxResUART.Location = New System.Drawing.Point(403, 15)
        Me.GroupBoxResUART.Name = "GroupBoxResUART"
        Me.GroupBoxResUART.Size = New System.Drawing.Size(450, 148)
        Me.GroupBoxResUART.TabIndex = 19
        Me.GroupBoxResUART.TabStop = False
        Me.GroupBoxResUART.Text = "RESULT"
        '
        'GroupBox17
        '
        Me.GroupBox17.Controls.Add(Me.LabelBRG1)
        Me.GroupBox17.Controls.Add(Me.LabelBaudR1)
        Me.GroupBox17.Controls.Add(Me.LabelBaudErr1)
        Me.GroupBox17.Controls.Add(Me.RadioButtonBRGH1)
        Me.GroupBox17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GroupBox17.Location = New System.Drawing.Point(16, 79)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(420, 54)
        Me.GroupBox17.TabIndex = 10
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Text = "BRGH=1"
        '
        'LabelBRG1
        '
        Me.LabelBRG1.AutoSize = True
        Me.LabelBRG1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.LabelBRG1.Location = New System.Drawing.Point(37, 23)
        Me.LabelBRG1.Name = "LabelBRG1"
        Me.LabelBRG1.Size = New System.Drawing.Size(113, 15)
        Me.LabelBRG1.TabIndex = 4
        Me.LabelBRG1.Text = "UxBRG= 000000"
        '
        'LabelBaudR1
        '
        Me.LabelBaudR1.AutoSize = True
        Me.LabelBaudR1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.LabelBaudR1.Location = New System.Drawing.Point(179, 23)
        Me.LabelBaudR1.Name = "LabelBaudR1"
        Me.LabelBaudR1.Size = New System.Drawing.Size(112, 15)
        Me.LabelBaudR1.TabIndex = 6
        Me.LabelBaudR1.Text = "BAUD= 0000000"
        '
        'LabelBaudErr1
        '
        Me.LabelBaudErr1.AutoSize = True
        Me.LabelBaudErr1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.LabelBaudErr1.Location = New System.Drawing.Point(326, 23)
        Me.LabelBaudErr1.Name = "LabelBaudErr1"
        Me.LabelBaudErr1.Size = New System.Drawing.Size(78, 15)
        Me.LabelBaudErr1.TabIndex = 8
        Me.LabelBaudErr1.Text = "Err= 0.00%"
        '
        'RadioButtonBRGH1
        '
        Me.RadioButtonBRGH1.AutoSize = True
        Me.RadioButtonBRGH1.BackColor = System.Drawing.Color.Transparent
        Me.RadioButtonBRGH1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.RadioButtonBRGH1.Location = New System.Drawing.Point(17, 25)
        Me.RadioButtonBRGH1.Name = "RadioButtonBRGH1"
        Me.RadioButtonBRGH1.Size = New System.Drawing.Size(14, 13)
        Me.RadioButtonBRGH1.TabIndex = 13
        Me.RadioButtonBRGH1.TabStop = True
        Me.RadioButtonBRGH1.UseVisualStyleBackColor = False
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.LabelBRG0)
        Me.GroupBox16.Controls.Add(Me.LabelBaudR0)
        Me.GroupBox16.Controls.Add(Me.LabelBaudErr0)
        Me.GroupBox16.Controls.Add(Me.RadioButtonBRGH0)
        Me.GroupBox16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GroupBox16.Location = New System.Drawing.Point(16, 19)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(420, 54)
        Me.GroupBox16.TabIndex = 9
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "BRGH=0"
        '
        'LabelBRG0
        '
        Me.LabelBRG0.AutoSize = True
        Me.LabelBRG0.Location = New System.Drawing.Point(37, 25)
        Me.LabelBRG0.Name = "LabelBRG0"
        Me.LabelBRG0.Size = New System.Drawing.Size(113, 15)
        Me.LabelBRG0.TabIndex = 3
        Me.LabelBRG0.Text = "UxBRG= 000000"
        '
        'LabelBaudR0
        '
        Me.LabelBaudR0.AutoSize = True
        Me.LabelBaudR0.Location = New System.Drawing.Point(179, 25)
        Me.LabelBaudR0.Name = "LabelBaudR0"
        Me.LabelBaudR0.Size = New System.Drawing.Size(112, 15)
        Me.LabelBaudR0.TabIndex = 5
        Me.LabelBaudR0.Text = "BAUD= 0000000"
        '
        'LabelBaudErr0
        '
        Me.LabelBaudErr0.AutoSize = True
        Me.LabelBaudErr0.Location = New System.Drawing.Point(326, 25)
        Me.LabelBaudErr0.Name = "LabelBaudErr0"
        Me.LabelBaudErr0.Size = New System.Drawing.Size(78, 15)
        Me.LabelBaudErr0.TabIndex = 7
        Me.LabelBaudErr0.Text = "Err= 0.00%"
        '
        'RadioButtonBRGH0
        '
        Me.RadioButtonBRGH0.AutoSize = True
        Me.RadioButtonBRGH0.BackColor = System.Drawing.Color.Transparent
        Me.RadioButtonBRGH0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.RadioButtonBRGH0.Location = New System.Drawing.Point(17, 27)
        Me.RadioButtonBRGH0.Name = "RadioButtonBRGH0"
        Me.RadioButtonBRGH0.Size = New System.Drawing.Size(14, 13)
        Me.RadioButtonBRGH0.TabIndex = 12
        Me.RadioButtonBRGH0.TabStop = True
        Me.RadioButtonBRGH0.UseVisualStyleBackColor = False
        '
        'GroupBoxBaud
        '
        Me.GroupBoxBaud.Controls.Add(Me.ComboBoxUARTSp)
        Me.GroupBoxBaud.Controls.Add(Me.LabelBaudrate)
        Me.GroupBoxBaud.Controls.Add(Me.TextBoxBaudIn)
        Me.GroupBoxBaud.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GroupBoxBaud.Location = New System.Drawing.Point(204, 15)
        Me.GroupBoxBaud.Name = "GroupBoxBaud"
        Me.GroupBoxBaud.Size = New System.Drawing.Size(170, 76)
        Me.GroupBoxBaud.TabIndex = 18
        Me.GroupBoxBaud.TabStop = False
        Me.GroupBoxBaud.Text = "BAUDRATE"
        '
        'ComboBoxUARTSp
        '
        Me.ComboBoxUARTSp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.ComboBoxUARTSp.FormattingEnabled = True
        Me.ComboBoxUARTSp.Location = New System.Drawing.Point(12, 20)
        Me.ComboBoxUARTSp.Name = "ComboBoxUARTSp"
        Me.ComboBoxUARTSp.Size = New System.Drawing.Size(144, 23)
        Me.ComboBoxUARTSp.TabIndex = 0
        Me.ComboBoxUARTSp.Text = "250000 DMX512"
        '
        'LabelBaudrate
        '
        Me.LabelBaudrate.AutoSize = True
        Me.LabelBaudrate.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.LabelBaudrate.Location = New System.Drawing.Point(11, 48)
        Me.LabelBaudrate.Name = "LabelBaudrate"
        Me.LabelBaudrate.Size = New System.Drawing.Size(78, 15)
        Me.LabelBaudrate.TabIndex = 16
        Me.LabelBaudrate.Text = "BAUDRATE="
        '
        'TextBoxBaudIn
        '
        Me.TextBoxBaudIn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBoxBaudIn.Location = New System.Drawing.Point(87, 45)
        Me.TextBoxBaudIn.Name = "TextBoxBaudIn"
        Me.TextBoxBaudIn.Size = New System.Drawing.Size(69, 21)
        Me.TextBoxBaudIn.TabIndex = 1
        Me.TextBoxBaudIn.Text = "0000000"
        '
        'GroupBoxModeUART
        '
        Me.GroupBoxModeUART.Controls.Add(Me.RadioButtonStop2)
        Me.GroupBoxModeUART.Controls.Add(Me.RadioButtonStop1)
        Me.GroupBoxModeUART.Controls.Add(Me.ComboBoxUMode)
        Me.GroupBoxModeUART.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
    End Sub
End Class
