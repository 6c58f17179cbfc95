Partial Class FormMain
    Inherits System.Windows.Forms.Form

    'Wichtig: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'GroupBoxModeUART
        '
        Me.GroupBoxModeUART.Location = New System.Drawing.Point(19, 97)
        Me.GroupBoxModeUART.Name = "GroupBoxModeUART"
        Me.GroupBoxModeUART.Size = New System.Drawing.Size(355, 66)
        Me.GroupBoxModeUART.TabIndex = 17
        Me.GroupBoxModeUART.TabStop = False
        Me.GroupBoxModeUART.Text = "UART MODE"
        '
        'RadioButtonStop2
        '
        Me.RadioButtonStop2.AutoSize = True
        Me.RadioButtonStop2.Location = New System.Drawing.Point(247, 27)
        Me.RadioButtonStop2.Name = "RadioButtonStop2"
        Me.RadioButtonStop2.Size = New System.Drawing.Size(91, 19)
        Me.RadioButtonStop2.TabIndex = 0
        Me.RadioButtonStop2.TabStop = True
        Me.RadioButtonStop2.Text = "2-StopBits"
        Me.RadioButtonStop2.UseVisualStyleBackColor = True
        '
        'RadioButtonStop1
        '
        Me.RadioButtonStop1.AutoSize = True
        Me.RadioButtonStop1.Location = New System.Drawing.Point(157, 27)
        Me.RadioButtonStop1.Name = "RadioButtonStop1"
        Me.RadioButtonStop1.Size = New System.Drawing.Size(84, 19)
        Me.RadioButtonStop1.TabIndex = 1
        Me.RadioButtonStop1.TabStop = True
        Me.RadioButtonStop1.Text = "1-StopBit"
        Me.RadioButtonStop1.UseVisualStyleBackColor = True
        '
        'ComboBoxUMode
        '
        Me.ComboBoxUMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxUMode.FormattingEnabled = True
        Me.ComboBoxUMode.Location = New System.Drawing.Point(12, 26)
        Me.ComboBoxUMode.Name = "ComboBoxUMode"
        Me.ComboBoxUMode.Size = New System.Drawing.Size(139, 23)
        Me.ComboBoxUMode.TabIndex = 0
        Me.ComboBoxUMode.Text = "8-Bit, EVEN Party"
        '
        'ButtonCopyUART
        '
        Me.ButtonCopyUART.Location = New System.Drawing.Point(529, 247)
        Me.ButtonCopyUART.Name = "ButtonCopyUART"
        Me.ButtonCopyUART.Size = New System.Drawing.Size(235, 29)
        Me.ButtonCopyUART.TabIndex = 15
        Me.ButtonCopyUART.Text = "Копировать Результат в Буффер Обмена"
        Me.ButtonCopyUART.UseVisualStyleBackColor = True
        '
        'TextBoxUART
        '
        Me.TextBoxUART.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBoxUART.Location = New System.Drawing.Point(403, 169)
        Me.TextBoxUART.Multiline = True
        Me.TextBoxUART.Name = "TextBoxUART"
        Me.TextBoxUART.Size = New System.Drawing.Size(450, 70)
        Me.TextBoxUART.TabIndex = 14
        Me.TextBoxUART.Text = "'-------------------------------------------------------------" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    UxSTA =&b0000000000000000" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    UxMODE=&b0000000000000000" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    " & _
            "UxBRG =3456"
        Me.TextBoxUART.WordWrap = False
        '
        'GroupBoxNrUART
        '
        Me.GroupBoxNrUART.Controls.Add(Me.RadioButtonUa4)
        Me.GroupBoxNrUART.Controls.Add(Me.RadioButtonUa3)
        Me.GroupBoxNrUART.Controls.Add(Me.RadioButtonUa2)
        Me.GroupBoxNrUART.Controls.Add(Me.RadioButtonUa1)
        Me.GroupBoxNrUART.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GroupBoxNrUART.Location = New System.Drawing.Point(19, 15)
        Me.GroupBoxNrUART.Name = "GroupBoxNrUART"
        Me.GroupBoxNrUART.Size = New System.Drawing.Size(179, 76)
        Me.GroupBoxNrUART.TabIndex = 11
        Me.GroupBoxNrUART.TabStop = False
        Me.GroupBoxNrUART.Text = "UART Nr."
        '
        'RadioButtonUa4
        '
        Me.RadioButtonUa4.AutoSize = True
        Me.RadioButtonUa4.Location = New System.Drawing.Point(90, 43)
        Me.RadioButtonUa4.Name = "RadioButtonUa4"
        Me.RadioButtonUa4.Size = New System.Drawing.Size(69, 19)
        Me.RadioButtonUa4.TabIndex = 3
        Me.RadioButtonUa4.TabStop = True
        Me.RadioButtonUa4.Text = "UART4"
        Me.RadioButtonUa4.UseVisualStyleBackColor = True
        '
        'RadioButtonUa3
        '
        Me.RadioButtonUa3.AutoSize = True
        Me.RadioButtonUa3.Location = New System.Drawing.Point(15, 43)
        Me.RadioButtonUa3.Name = "RadioButtonUa3"
        Me.RadioButtonUa3.Size = New System.Drawing.Size(69, 19)
        Me.RadioButtonUa3.TabIndex = 2
        Me.RadioButtonUa3.TabStop = True
        Me.RadioButtonUa3.Text = "UART3"
        Me.RadioButtonUa3.UseVisualStyleBackColor = True
        '
        'RadioButtonUa2
        '
        Me.RadioButtonUa2.AutoSize = True
        Me.RadioButtonUa2.Location = New System.Drawing.Point(90, 20)
        Me.RadioButtonUa2.Name = "RadioButtonUa2"
        Me.RadioButtonUa2.Size = New System.Drawing.Size(69, 19)
        Me.RadioButtonUa2.TabIndex = 1
        Me.RadioButtonUa2.TabStop = True
        Me.RadioButtonUa2.Text = "UART2"
        Me.RadioButtonUa2.UseVisualStyleBackColor = True
        '
        'RadioButtonUa1
        '
        Me.RadioButtonUa1.AutoSize = True
        Me.RadioButtonUa1.Location = New System.Drawing.Point(15, 20)
        Me.RadioButtonUa1.Name = "RadioButtonUa1"
        Me.RadioButtonUa1.Size = New System.Drawing.Size(69, 19)
        Me.RadioButtonUa1.TabIndex = 0
        Me.RadioButtonUa1.TabStop = True
        Me.RadioButtonUa1.Text = "UART1"
        Me.RadioButtonUa1.UseVisualStyleBackColor = True
        '
        'TabPageSPI
        '
        Me.TabPageSPI.BackColor = System.Drawing.Color.MistyRose
        Me.TabPageSPI.Controls.Add(Me.GroupBoxSsSPI)
        Me.TabPageSPI.Controls.Add(Me.ButtonResetSPI)
        Me.TabPageSPI.Controls.Add(Me.ButtonCopySPI)
        Me.TabPageSPI.Controls.Add(Me.GroupBoxCkpSPI)
        Me.TabPageSPI.Controls.Add(Me.GroupBoxCkeSPI)
        Me.TabPageSPI.Controls.Add(Me.GroupBoxSmpSPI)
        Me.TabPageSPI.Controls.Add(Me.GroupBoxModeSPI)
        Me.TabPageSPI.Controls.Add(Me.GroupBoxNrSPI)
        Me.TabPageSPI.Controls.Add(Me.TextBoxSPI)
        Me.TabPageSPI.Controls.Add(Me.GroupBoxResultSPI)
        Me.TabPageSPI.Location = New System.Drawing.Point(4, 22)
        Me.TabPageSPI.Name = "TabPageSPI"
        Me.TabPageSPI.Size = New System.Drawing.Size(880, 289)
        Me.TabPageSPI.TabIndex = 4
        Me.TabPageSPI.Text = "SPI"
        '
        'GroupBoxSsSPI
        '
        Me.GroupBoxSsSPI.Controls.Add(Me.ComboBoxSPISS)
        Me.GroupBoxSsSPI.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GroupBoxSsSPI.Location = New System.Drawing.Point(410, 11)
        Me.GroupBoxSsSPI.Name = "GroupBoxSsSPI"
        Me.GroupBoxSsSPI.Size = New System.Drawing.Size(125, 51)
        Me.GroupBoxSsSPI.TabIndex = 10
        Me.GroupBoxSsSPI.TabStop = False
        Me.GroupBoxSsSPI.Text = "SS Pin"
        '
        'ComboBoxSPISS
        '
        Me.ComboBoxSPISS.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxSPISS.FormattingEnabled = True
        Me.ComboBoxSPISS.Location = New System.Drawing.Point(24, 18)
        Me.ComboBoxSPISS.Name = "ComboBoxSPISS"
        Me.ComboBoxSPISS.Size = New System.Drawing.Size(76, 23)
        Me.ComboBoxSPISS.TabIndex = 3
        Me.ComboBoxSPISS.Text = "Disable"
        '
        'ButtonResetSPI
        '
        Me.ButtonResetSPI.Location = New System.Drawing.Point(291, 227)
        Me.ButtonResetSPI.Name = "ButtonResetSPI"
        Me.ButtonResetSPI.Size = New System.Drawing.Size(159, 36)
        Me.ButtonResetSPI.TabIndex = 9
        Me.ButtonResetSPI.Text = "Обнулить Значения"
        Me.ButtonResetSPI.UseVisualStyleBackColor = True
        '
        'ButtonCopySPI
        '
        Me.ButtonCopySPI.Location = New System.Drawing.Point(86, 227)
        Me.ButtonCopySPI.Name = "ButtonCopySPI"
        Me.ButtonCopySPI.Size = New System.Drawing.Size(159, 36)
        Me.ButtonCopySPI.TabIndex = 8
        Me.ButtonCopySPI.Text = "Копировать Результат в Буффер Обмена"
        Me.ButtonCopySPI.UseVisualStyleBackColor = True
        '
        'GroupBoxCkpSPI
        '
        Me.GroupBoxCkpSPI.Controls.Add(Me.RadioCKP1)
        Me.GroupBoxCkpSPI.Controls.Add(Me.RadioCKP0)
        Me.GroupBoxCkpSPI.Controls.Add(Me.Label22)
        Me.GroupBoxCkpSPI.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GroupBoxCkpSPI.Location = New System.Drawing.Point(377, 68)
        Me.GroupBoxCkpSPI.Name = "GroupBoxCkpSPI"
        Me.GroupBoxCkpSPI.Size = New System.Drawing.Size(159, 51)
        Me.GroupBoxCkpSPI.TabIndex = 7
        Me.GroupBoxCkpSPI.TabStop = False
        Me.GroupBoxCkpSPI.Text = "Clock Polarity Select"
        '
        'RadioCKP1
        '
        Me.RadioCKP1.AutoSize = True
        Me.RadioCKP1.Location = New System.Drawing.Point(116, 20)
        Me.RadioCKP1.Name = "RadioCKP1"
        Me.RadioCKP1.Size = New System.Drawing.Size(33, 19)
        Me.RadioCKP1.TabIndex = 7
        Me.RadioCKP1.TabStop = True
        Me.RadioCKP1.Text = "1"
        Me.RadioCKP1.UseVisualStyleBackColor = True
        '
        'RadioCKP0
        '
        Me.RadioCKP0.AutoSize = True
        Me.RadioCKP0.Location = New System.Drawing.Point(72, 20)
        Me.RadioCKP0.Name = "RadioCKP0"
        Me.RadioCKP0.Size = New System.Drawing.Size(33, 19)
        Me.RadioCKP0.TabIndex = 7
        Me.RadioCKP0.TabStop = True
        Me.RadioCKP0.Text = "0"
        Me.RadioCKP0.UseVisualStyleBackColor = True
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(21, 22)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(42, 15)
        Me.Label22.TabIndex = 0
        Me.Label22.Text = "CKP="
        '
        'GroupBoxCkeSPI
        '
        Me.GroupBoxCkeSPI.Controls.Add(Me.RadioCKE1)
        Me.GroupBoxCkeSPI.Controls.Add(Me.RadioCKE0)
        Me.GroupBoxCkeSPI.Controls.Add(Me.Label21)
        Me.GroupBoxCkeSPI.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GroupBoxCkeSPI.Location = New System.Drawing.Point(210, 68)
        Me.GroupBoxCkeSPI.Name = "GroupBoxCkeSPI"
        Me.GroupBoxCkeSPI.Size = New System.Drawing.Size(153, 51)
        Me.GroupBoxCkeSPI.TabIndex = 6
        Me.GroupBoxCkeSPI.TabStop = False
        Me.GroupBoxCkeSPI.Text = "Clock Edge Select"
        '
        'RadioCKE1
        '
        Me.RadioCKE1.AutoSize = True
        Me.RadioCKE1.Location = New System.Drawing.Point(116, 18)
        Me.RadioCKE1.Name = "RadioCKE1"
        Me.RadioCKE1.Size = New System.Drawing.Size(33, 19)
        Me.RadioCKE1.TabIndex = 6
        Me.RadioCKE1.TabStop = True
        Me.RadioCKE1.Text = "1"
        Me.RadioCKE1.UseVisualStyleBackColor = True
        '
        'RadioCKE0
        '
        Me.RadioCKE0.AutoSize = True
        Me.RadioCKE0.Location = New System.Drawing.Point(72, 18)
        Me.RadioCKE0.Name = "RadioCKE0"
        Me.RadioCKE0.Size = New System.Drawing.Size(33, 19)
        Me.RadioCKE0.TabIndex = 6
        Me.RadioCKE0.TabStop = True
        Me.RadioCKE0.Text = "0"
        Me.RadioCKE0.UseVisualStyleBackColor = True
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(21, 20)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(42, 15)
        Me.Label21.TabIndex = 0
        Me.Label21.Text = "CKE="
        '
        'GroupBoxSmpSPI
        '
        Me.GroupBoxSmpSPI.Controls.Add(Me.RadioSMP1)
        Me.GroupBoxSmpSPI.Controls.Add(Me.RadioSMP0)
        Me.GroupBoxSmpSPI.Controls.Add(Me.Label20)
        Me.GroupBoxSmpSPI.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GroupBoxSmpSPI.Location = New System.Drawing.Point(14, 68)
        Me.GroupBoxSmpSPI.Name = "GroupBoxSmpSPI"
        Me.GroupBoxSmpSPI.Size = New System.Drawing.Size(184, 51)
        Me.GroupBoxSmpSPI.TabIndex = 5
        Me.GroupBoxSmpSPI.TabStop = False
        Me.GroupBoxSmpSPI.Text = "Data Input Sample Phase"
        '
        'RadioSMP1
        '
        Me.RadioSMP1.AutoSize = True
        Me.RadioSMP1.Location = New System.Drawing.Point(116, 21)
        Me.RadioSMP1.Name = "RadioSMP1"
        Me.RadioSMP1.Size = New System.Drawing.Size(33, 19)
        Me.RadioSMP1.TabIndex = 5
        Me.RadioSMP1.TabStop = True
        Me.RadioSMP1.Text = "1"
        Me.RadioSMP1.UseVisualStyleBackColor = True
        '
        'RadioSMP0
        '
        Me.RadioSMP0.AutoSize = True
        Me.RadioSMP0.Location = New System.Drawing.Point(72, 21)
        Me.RadioSMP0.Name = "RadioSMP0"
        Me.RadioSMP0.Size = New System.Drawing.Size(33, 19)
        Me.RadioSMP0.TabIndex = 4
        Me.RadioSMP0.TabStop = True
        Me.RadioSMP0.Text = "0"
        Me.RadioSMP0.UseVisualStyleBackColor = True
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(21, 23)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(45, 15)
        Me.Label20.TabIndex = 0
        Me.Label20.Text = "SMP="
        '
        'GroupBoxModeSPI
        '
        Me.GroupBoxModeSPI.Controls.Add(Me.ComboBoxSPIMode)
        Me.GroupBoxModeSPI.Controls.Add(Me.RadioSPI16b)
        Me.GroupBoxModeSPI.Controls.Add(Me.RadioSPI8b)
        Me.GroupBoxModeSPI.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GroupBoxModeSPI.Location = New System.Drawing.Point(182, 11)
        Me.GroupBoxModeSPI.Name = "GroupBoxModeSPI"
        Me.GroupBoxModeSPI.Size = New System.Drawing.Size(222, 51)
        Me.GroupBoxModeSPI.TabIndex = 4
        Me.GroupBoxModeSPI.TabStop = False
        Me.GroupBoxModeSPI.Text = "SPI Mode"
        '
        'ComboBoxSPIMode
        '
        Me.ComboBoxSPIMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxSPIMode.FormattingEnabled = True
        Me.ComboBoxSPIMode.Location = New System.Drawing.Point(12, 18)
        Me.ComboBoxSPIMode.Name = "ComboBoxSPIMode"
        Me.ComboBoxSPIMode.Size = New System.Drawing.Size(68, 23)
        Me.ComboBoxSPIMode.TabIndex = 2
        Me.ComboBoxSPIMode.Text = "Master"
        '
        'RadioSPI16b
        '
        Me.RadioSPI16b.AutoSize = True
        Me.RadioSPI16b.Location = New System.Drawing.Point(153, 19)
        Me.RadioSPI16b.Name = "RadioSPI16b"
        Me.RadioSPI16b.Size = New System.Drawing.Size(63, 19)
        Me.RadioSPI16b.TabIndex = 1
        Me.RadioSPI16b.TabStop = True
        Me.RadioSPI16b.Text = "16-Bit"
        Me.RadioSPI16b.UseVisualStyleBackColor = True
        '
        'RadioSPI8b
        '
        Me.RadioSPI8b.AutoSize = True
        Me.RadioSPI8b.Location = New System.Drawing.Point(92, 19)
        Me.RadioSPI8b.Name = "RadioSPI8b"
        Me.RadioSPI8b.Size = New System.Drawing.Size(55, 19)
        Me.RadioSPI8b.TabIndex = 0
        Me.RadioSPI8b.TabStop = True
        Me.RadioSPI8b.Text = "8-Bit"
        Me.RadioSPI8b.UseVisualStyleBackColor = True
        '
        'GroupBoxNrSPI
        '
        Me.GroupBoxNrSPI.Controls.Add(Me.RadioSpiN4)
        Me.GroupBoxNrSPI.Controls.Add(Me.RadioSpiN3)
        Me.GroupBoxNrSPI.Controls.Add(Me.RadioSpiN2)
        Me.GroupBoxNrSPI.Controls.Add(Me.RadioSpiN1)
        Me.GroupBoxNrSPI.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GroupBoxNrSPI.Location = New System.Drawing.Point(14, 11)
        Me.GroupBoxNrSPI.Name = "GroupBoxNrSPI"
        Me.GroupBoxNrSPI.Size = New System.Drawing.Size(162, 51)
        Me.GroupBoxNrSPI.TabIndex = 2
        Me.GroupBoxNrSPI.TabStop = False
        Me.GroupBoxNrSPI.Text = "SPI Nr."
        '
        'RadioSpiN4
        '
        Me.RadioSpiN4.AutoSize = True
        Me.RadioSpiN4.Location = New System.Drawing.Point(123, 19)
        Me.RadioSpiN4.Name = "RadioSpiN4"
        Me.RadioSpiN4.Size = New System.Drawing.Size(33, 19)
        Me.RadioSpiN4.TabIndex = 3
        Me.RadioSpiN4.TabStop = True
        Me.RadioSpiN4.Text = "4"
        Me.RadioSpiN4.UseVisualStyleBackColor = True
        '
        'RadioSpiN3
        '
        Me.RadioSpiN3.AutoSize = True
        Me.RadioSpiN3.Location = New System.Drawing.Point(84, 19)
        Me.RadioSpiN3.Name = "RadioSpiN3"
        Me.RadioSpiN3.Size = New System.Drawing.Size(33, 19)
        Me.RadioSpiN3.TabIndex = 2
        Me.RadioSpiN3.TabStop = True
        Me.RadioSpiN3.Text = "3"
        Me.RadioSpiN3.UseVisualStyleBackColor = True
        '
        'RadioSpiN2
        '
        Me.RadioSpiN2.AutoSize = True
        Me.RadioSpiN2.Location = New System.Drawing.Point(45, 19)
        Me.RadioSpiN2.Name = "RadioSpiN2"
        Me.RadioSpiN2.Size = New System.Drawing.Size(33, 19)
        Me.RadioSpiN2.TabIndex = 1
        Me.RadioSpiN2.TabStop = True
        Me.RadioSpiN2.Text = "2"
        Me.RadioSpiN2.UseVisualStyleBackColor = True
        '
        'RadioSpiN1
        '
        Me.RadioSpiN1.AutoSize = True
        Me.RadioSpiN1.Location = New System.Drawing.Point(6, 19)
        Me.RadioSpiN1.Name = "RadioSpiN1"
        Me.RadioSpiN1.Size = New System.Drawing.Size(33, 19)
        Me.RadioSpiN1.TabIndex = 0
        Me.RadioSpiN1.TabStop = True
        Me.RadioSpiN1.Text = "1"
        Me.RadioSpiN1.UseVisualStyleBackColor = True
        '
        'TextBoxSPI
        '
        Me.TextBoxSPI.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBoxSPI.Location = New System.Drawing.Point(65, 136)
        Me.TextBoxSPI.Multiline = True
        Me.TextBoxSPI.Name = "TextBoxSPI"
        Me.TextBoxSPI.Size = New System.Drawing.Size(417, 77)
        Me.TextBoxSPI.TabIndex = 1
        Me.TextBoxSPI.Text = "'---------------------------------------------------------" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    SPIxSTAT = &b0000000000000000" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    SPIxSTAT = &b0000000000000000" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "    SPIxSTAT = &b0000000000000000"
        Me.TextBoxSPI.WordWrap = False
        '
        'GroupBoxResultSPI
        '
        Me.GroupBoxResultSPI.Controls.Add(Me.ButtonVidFrSPI)
        Me.GroupBoxResultSPI.Controls.Add(Me.RadioSPI1)
        Me.GroupBoxResultSPI.Controls.Add(Me.RadioSPI2)
        Me.GroupBoxResultSPI.Controls.Add(Me.RadioSPI3)
        Me.GroupBoxResultSPI.Controls.Add(Me.RadioSPI4)
        Me.GroupBoxResultSPI.Controls.Add(Me.RadioSPI5)
        Me.GroupBoxResultSPI.Controls.Add(Me.RadioSPI6)
        Me.GroupBoxResultSPI.Controls.Add(Me.RadioSPI7)
        Me.GroupBoxResultSPI.Controls.Add(Me.RadioSPI8)
        Me.GroupBoxResultSPI.Controls.Add(Me.RadioSPI12)
        Me.GroupBoxResultSPI.Controls.Add(Me.RadioSPI16)
        Me.GroupBoxResultSPI.Controls.Add(Me.RadioSPI20)
        Me.GroupBoxResultSPI.Controls.Add(Me.RadioSPI24)
        Me.GroupBoxResultSPI.Controls.Add(Me.RadioSPI28)
        Me.GroupBoxResultSPI.Controls.Add(Me.RadioSPI32)
        Me.GroupBoxResultSPI.Controls.Add(Me.RadioSPI48)
        Me.GroupBoxResultSPI.Controls.Add(Me.RadioSPI64)
        Me.GroupBoxResultSPI.Controls.Add(Me.RadioSPI80)
        Me.GroupBoxResultSPI.Controls.Add(Me.RadioSPI96)
        Me.GroupBoxResultSPI.Controls.Add(Me.RadioSPI112)
        Me.GroupBoxResultSPI.Controls.Add(Me.RadioSPI128)
        Me.GroupBoxResultSPI.Controls.Add(Me.RadioSPI192)
        Me.GroupBoxResultSPI.Controls.Add(Me.RadioSPI256)
        Me.GroupBoxResultSPI.Controls.Add(Me.RadioSPI320)
        Me.GroupBoxResultSPI.Controls.Add(Me.RadioSPI384)
        Me.GroupBoxResultSPI.Controls.Add(Me.RadioSPI448)
        Me.GroupBoxResultSPI.Controls.Add(Me.RadioSPI512)
        Me.GroupBoxResultSPI.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GroupBoxResultSPI.Location = New System.Drawing.Point(546, 11)
        Me.GroupBoxResultSPI.Name = "GroupBoxResultSPI"
        Me.GroupBoxResultSPI.Size = New System.Drawing.Size(321, 256)
        Me.GroupBoxResultSPI.TabIndex = 0
        Me.GroupBoxResultSPI.TabStop = False
        Me.GroupBoxResultSPI.Text = "Possible options of working frequency"
        '
        'ButtonVidFrSPI
        '
        Me.ButtonVidFrSPI.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.ButtonVidFrSPI.Location = New System.Drawing.Point(231, 218)
        Me.ButtonVidFrSPI.Name = "ButtonVidFrSPI"
        Me.ButtonVidFrSPI.Size = New System.Drawing.Size(69, 24)
        Me.ButtonVidFrSPI.TabIndex = 26
        Me.ButtonVidFrSPI.Text = "MHz"
        Me.ButtonVidFrSPI.UseVisualStyleBackColor = True
        '
        'RadioSPI1
        '
        Me.RadioSPI1.AutoSize = True
        Me.RadioSPI1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.RadioSPI1.ForeColor = System.Drawing.Color.Red
        Me.RadioSPI1.Location = New System.Drawing.Point(231, 194)
        Me.RadioSPI1.Name = "RadioSPI1"
        Me.RadioSPI1.Size = New System.Drawing.Size(69, 19)
        Me.RadioSPI1.TabIndex = 25
        Me.RadioSPI1.TabStop = True
        Me.RadioSPI1.Text = "10.123"
        Me.RadioSPI1.UseVisualStyleBackColor = True
        '
        'RadioSPI2
        '
        Me.RadioSPI2.AutoSize = True
        Me.RadioSPI2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.RadioSPI2.Location = New System.Drawing.Point(231, 169)
        Me.RadioSPI2.Name = "RadioSPI2"
        Me.RadioSPI2.Size = New System.Drawing.Size(69, 19)
        Me.RadioSPI2.TabIndex = 24
        Me.RadioSPI2.TabStop = True
        Me.RadioSPI2.Text = "10.123"
        Me.RadioSPI2.UseVisualStyleBackColor = True
        '
        'RadioSPI3
        '
        Me.RadioSPI3.AutoSize = True
        Me.RadioSPI3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.RadioSPI3.Location = New System.Drawing.Point(231, 144)
        Me.RadioSPI3.Name = "RadioSPI3"
        Me.RadioSPI3.Size = New System.Drawing.Size(69, 19)
        Me.RadioSPI3.TabIndex = 23
        Me.RadioSPI3.TabStop = True
        Me.RadioSPI3.Text = "10.123"
        Me.RadioSPI3.UseVisualStyleBackColor = True
        '
        'RadioSPI4
        '
        Me.RadioSPI4.AutoSize = True
        Me.RadioSPI4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.RadioSPI4.Location = New System.Drawing.Point(231, 119)
        Me.RadioSPI4.Name = "RadioSPI4"
        Me.RadioSPI4.Size = New System.Drawing.Size(69, 19)
        Me.RadioSPI4.TabIndex = 22
        Me.RadioSPI4.TabStop = True
        Me.RadioSPI4.Text = "10.123"
        Me.RadioSPI4.UseVisualStyleBackColor = True
        '
        'RadioSPI5
        '
        Me.RadioSPI5.AutoSize = True
        Me.RadioSPI5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.RadioSPI5.Location = New System.Drawing.Point(231, 94)
        Me.RadioSPI5.Name = "RadioSPI5"
        Me.RadioSPI5.Size = New System.Drawing.Size(69, 19)
        Me.RadioSPI5.TabIndex = 21
        Me.RadioSPI5.TabStop = True
        Me.RadioSPI5.Text = "10.123"
        Me.RadioSPI5.UseVisualStyleBackColor = True
        '
        'RadioSPI6
        '
        Me.RadioSPI6.AutoSize = True
        Me.RadioSPI6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.RadioSPI6.Location = New System.Drawing.Point(231, 69)
        Me.RadioSPI6.Name = "RadioSPI6"
        Me.RadioSPI6.Size = New System.Drawing.Size(69, 19)
        Me.RadioSPI6.TabIndex = 20
        Me.RadioSPI6.TabStop = True
        Me.RadioSPI6.Text = "10.123"
        Me.RadioSPI6.UseVisualStyleBackColor = True
        '
        'RadioSPI7
        '
        Me.RadioSPI7.AutoSize = True
        Me.RadioSPI7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.RadioSPI7.Location = New System.Drawing.Point(231, 44)
        Me.RadioSPI7.Name = "RadioSPI7"
        Me.RadioSPI7.Size = New System.Drawing.Size(69, 19)
        Me.RadioSPI7.TabIndex = 19
        Me.RadioSPI7.TabStop = True
        Me.RadioSPI7.Text = "10.123"
        Me.RadioSPI7.UseVisualStyleBackColor = True
        '
        'RadioSPI8
        '
        Me.RadioSPI8.AutoSize = True
        Me.RadioSPI8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.RadioSPI8.Location = New System.Drawing.Point(231, 19)
        Me.RadioSPI8.Name = "RadioSPI8"
        Me.RadioSPI8.Size = New System.Drawing.Size(69, 19)
        Me.RadioSPI8.TabIndex = 18
        Me.RadioSPI8.TabStop = True
        Me.RadioSPI8.Text = "10.123"
        Me.RadioSPI8.UseVisualStyleBackColor = True
        '
        'RadioSPI12
        '
        Me.RadioSPI12.AutoSize = True
        Me.RadioSPI12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.RadioSPI12.Location = New System.Drawing.Point(127, 219)
        Me.RadioSPI12.Name = "RadioSPI12"
        Me.RadioSPI12.Size = New System.Drawing.Size(69, 19)
        Me.RadioSPI12.TabIndex = 17
        Me.RadioSPI12.TabStop = True
        Me.RadioSPI12.Text = "10.123"
        Me.RadioSPI12.UseVisualStyleBackColor = True
        '
        'RadioSPI16
        '
        Me.RadioSPI16.AutoSize = True
        Me.RadioSPI16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.RadioSPI16.Location = New System.Drawing.Point(127, 194)
        Me.RadioSPI16.Name = "RadioSPI16"
        Me.RadioSPI16.Size = New System.Drawing.Size(69, 19)
        Me.RadioSPI16.TabIndex = 16
        Me.RadioSPI16.TabStop = True
        Me.RadioSPI16.Text = "10.123"
        Me.RadioSPI16.UseVisualStyleBackColor = True
        '
        'RadioSPI20
        '
        Me.RadioSPI20.AutoSize = True
        Me.RadioSPI20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.RadioSPI20.Location = New System.Drawing.Point(127, 169)
        Me.RadioSPI20.Name = "RadioSPI20"
        Me.RadioSPI20.Size = New System.Drawing.Size(69, 19)
        Me.RadioSPI20.TabIndex = 15
        Me.RadioSPI20.TabStop = True
        Me.RadioSPI20.Text = "10.123"
        Me.RadioSPI20.UseVisualStyleBackColor = True
        '
        'RadioSPI24
        '
        Me.RadioSPI24.AutoSize = True
        Me.RadioSPI24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.RadioSPI24.Location = New System.Drawing.Point(127, 144)
        Me.RadioSPI24.Name = "RadioSPI24"
        Me.RadioSPI24.Size = New System.Drawing.Size(69, 19)
        Me.RadioSPI24.TabIndex = 14
        Me.RadioSPI24.TabStop = True
        Me.RadioSPI24.Text = "10.123"
        Me.RadioSPI24.UseVisualStyleBackColor = True
        '
        'RadioSPI28
        '
        Me.RadioSPI28.AutoSize = True
        Me.RadioSPI28.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.RadioSPI28.Location = New System.Drawing.Point(127, 119)
        Me.RadioSPI28.Name = "RadioSPI28"
        Me.RadioSPI28.Size = New System.Drawing.Size(69, 19)
        Me.RadioSPI28.TabIndex = 13
        Me.RadioSPI28.TabStop = True
        Me.RadioSPI28.Text = "10.123"
        Me.RadioSPI28.UseVisualStyleBackColor = True
        '
        'RadioSPI32
        '
        Me.RadioSPI32.AutoSize = True
        Me.RadioSPI32.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.RadioSPI32.Location = New System.Drawing.Point(127, 94)
        Me.RadioSPI32.Name = "RadioSPI32"
        Me.RadioSPI32.Size = New System.Drawing.Size(69, 19)
        Me.RadioSPI32.TabIndex = 12
        Me.RadioSPI32.TabStop = True
        Me.RadioSPI32.Text = "10.123"
        Me.RadioSPI32.UseVisualStyleBackColor = True
        '
        'RadioSPI48
        '
        Me.RadioSPI48.AutoSize = True
        Me.RadioSPI48.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.RadioSPI48.Location = New System.Drawing.Point(127, 69)
        Me.RadioSPI48.Name = "RadioSPI48"
        Me.RadioSPI48.Size = New System.Drawing.Size(69, 19)
        Me.RadioSPI48.TabIndex = 11
        Me.RadioSPI48.TabStop = True
        Me.RadioSPI48.Text = "10.123"
        Me.RadioSPI48.UseVisualStyleBackColor = True
        '
        'RadioSPI64
        '
        Me.RadioSPI64.AutoSize = True
        Me.RadioSPI64.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.RadioSPI64.Location = New System.Drawing.Point(127, 44)
        Me.RadioSPI64.Name = "RadioSPI64"
        Me.RadioSPI64.Size = New System.Drawing.Size(69, 19)
        Me.RadioSPI64.TabIndex = 10
        Me.RadioSPI64.TabStop = True
        Me.RadioSPI64.Text = "10.123"
        Me.RadioSPI64.UseVisualStyleBackColor = True
        '
        'RadioSPI80
        '
        Me.RadioSPI80.AutoSize = True
        Me.RadioSPI80.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.RadioSPI80.Location = New System.Drawing.Point(127, 19)
        Me.RadioSPI80.Name = "RadioSPI80"
        Me.RadioSPI80.Size = New System.Drawing.Size(69, 19)
        Me.RadioSPI80.TabIndex = 9
        Me.RadioSPI80.TabStop = True
        Me.RadioSPI80.Text = "10.123"
        Me.RadioSPI80.UseVisualStyleBackColor = True
        '
        'RadioSPI96
        '
        Me.RadioSPI96.AutoSize = True
        Me.RadioSPI96.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.RadioSPI96.Location = New System.Drawing.Point(19, 219)
        Me.RadioSPI96.Name = "RadioSPI96"
        Me.RadioSPI96.Size = New System.Drawing.Size(69, 19)
        Me.RadioSPI96.TabIndex = 8
        Me.RadioSPI96.TabStop = True
        Me.RadioSPI96.Text = "10.123"
        Me.RadioSPI96.UseVisualStyleBackColor = True
        '
        'RadioSPI112
        '
        Me.RadioSPI112.AutoSize = True
        Me.RadioSPI112.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.RadioSPI112.Location = New System.Drawing.Point(19, 194)
        Me.RadioSPI112.Name = "RadioSPI112"
        Me.RadioSPI112.Size = New System.Drawing.Size(69, 19)
        Me.RadioSPI112.TabIndex = 7
        Me.RadioSPI112.TabStop = True
        Me.RadioSPI112.Text = "10.123"
        Me.RadioSPI112.UseVisualStyleBackColor = True
        '
        'RadioSPI128
        '
        Me.RadioSPI128.AutoSize = True
        Me.RadioSPI128.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.RadioSPI128.Location = New System.Drawing.Point(19, 169)
        Me.RadioSPI128.Name = "RadioSPI128"
        Me.RadioSPI128.Size = New System.Drawing.Size(69, 19)
        Me.RadioSPI128.TabIndex = 6
        Me.RadioSPI128.TabStop = True
        Me.RadioSPI128.Text = "10.123"
        Me.RadioSPI128.UseVisualStyleBackColor = True
        '
        'RadioSPI192
        '
        Me.RadioSPI192.AutoSize = True
        Me.RadioSPI192.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.RadioSPI192.Location = New System.Drawing.Point(19, 144)
        Me.RadioSPI192.Name = "RadioSPI192"
        Me.RadioSPI192.Size = New System.Drawing.Size(69, 19)
        Me.RadioSPI192.TabIndex = 5
        Me.RadioSPI192.TabStop = True
        Me.RadioSPI192.Text = "10.123"
        Me.RadioSPI192.UseVisualStyleBackColor = True
        '
        'RadioSPI256
        '
        Me.RadioSPI256.AutoSize = True
        Me.RadioSPI256.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.RadioSPI256.Location = New System.Drawing.Point(19, 119)
        Me.RadioSPI256.Name = "RadioSPI256"
        Me.RadioSPI256.Size = New System.Drawing.Size(69, 19)
        Me.RadioSPI256.TabIndex = 4
        Me.RadioSPI256.TabStop = True
        Me.RadioSPI256.Text = "10.123"
        Me.RadioSPI256.UseVisualStyleBackColor = True
        '
        'RadioSPI320
        '
        Me.RadioSPI320.AutoSize = True
        Me.RadioSPI320.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.RadioSPI320.Location = New System.Drawing.Point(19, 94)
        Me.RadioSPI320.Name = "RadioSPI320"
        Me.RadioSPI320.Size = New System.Drawing.Size(69, 19)
        Me.RadioSPI320.TabIndex = 3
        Me.RadioSPI320.TabStop = True
        Me.RadioSPI320.Text = "10.123"
        Me.RadioSPI320.UseVisualStyleBackColor = True
        '
        'RadioSPI384
        '
        Me.RadioSPI384.AutoSize = True
        Me.RadioSPI384.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.RadioSPI384.Location = New System.Drawing.Point(19, 69)
        Me.RadioSPI384.Name = "RadioSPI384"
        Me.RadioSPI384.Size = New System.Drawing.Size(69, 19)
        Me.RadioSPI384.TabIndex = 2
        Me.RadioSPI384.TabStop = True
        Me.RadioSPI384.Text = "10.123"
        Me.RadioSPI384.UseVisualStyleBackColor = True
        '
        'RadioSPI448
        '
        Me.RadioSPI448.AutoSize = True
        Me.RadioSPI448.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.RadioSPI448.Location = New System.Drawing.Point(19, 44)
        Me.RadioSPI448.Name = "RadioSPI448"
        Me.RadioSPI448.Size = New System.Drawing.Size(69, 19)
        Me.RadioSPI448.TabIndex = 1
        Me.RadioSPI448.TabStop = True
        Me.RadioSPI448.Text = "10.123"
        Me.RadioSPI448.UseVisualStyleBackColor = True
        '
        'RadioSPI512
        '
        Me.RadioSPI512.AutoSize = True
        Me.RadioSPI512.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.RadioSPI512.Location = New System.Drawing.Point(19, 19)
        Me.RadioSPI512.Name = "RadioSPI512"
        Me.RadioSPI512.Size = New System.Drawing.Size(69, 19)
        Me.RadioSPI512.TabIndex = 0
        Me.RadioSPI512.TabStop = True
        Me.RadioSPI512.Text = "10.123"
        Me.RadioSPI512.UseVisualStyleBackColor = True
        '
        'TabPagePWM
        '
        Me.TabPagePWM.BackColor = System.Drawing.Color.MintCream
        Me.TabPagePWM.Controls.Add(Me.TableLayoutPanel1)
        Me.TabPagePWM.Controls.Add(Me.ButtonResetPWM)
        Me.TabPagePWM.Controls.Add(Me.ButtonCopyPWM)
        Me.TabPagePWM.Controls.Add(Me.TextBoxPWM)
        Me.TabPagePWM.Controls.Add(Me.ButtonPwmMI100)
        Me.TabPagePWM.Controls.Add(Me.ButtonPwmPL100)
        Me.TabPagePWM.Controls.Add(Me.ButtonVidPerPWM)
        Me.TabPagePWM.Controls.Add(Me.ButtonVidFrPWM)
        Me.TabPagePWM.Controls.Add(Me.ButtonPwmMI10)
        Me.TabPagePWM.Controls.Add(Me.ButtonPwmMI1)
        Me.TabPagePWM.Controls.Add(Me.ButtonPwmPL10)
        Me.TabPagePWM.Controls.Add(Me.ButtonPwmPL1)
        Me.TabPagePWM.Controls.Add(Me.LabelPwmPR)
        Me.TabPagePWM.Controls.Add(Me.Label6)
        Me.TabPagePWM.Controls.Add(Me.Label25)
        Me.TabPagePWM.Controls.Add(Me.TrackBarPwmPR)
        Me.TabPagePWM.Controls.Add(Me.GroupPwmTimer)
        Me.TabPagePWM.Controls.Add(Me.GroupNrPWM)
        Me.TabPagePWM.Location = New System.Drawing.Point(4, 22)
        Me.TabPagePWM.Name = "TabPagePWM"
        Me.TabPagePWM.Size = New System.Drawing.Size(880, 289)
        Me.TabPagePWM.TabIndex = 5
        Me.TabPagePWM.Text = "OC (PWM)"
        '
        'RadioPwmPre256
        '
        Me.RadioPwmPre256.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RadioPwmPre256.AutoSize = True
        Me.RadioPwmPre256.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.RadioPwmPre256.Location = New System.Drawing.Point(4, 100)
        Me.RadioPwmPre256.Name = "RadioPwmPre256"
        Me.RadioPwmPre256.Size = New System.Drawing.Size(67, 18)
        Me.RadioPwmPre256.TabIndex = 3
        Me.RadioPwmPre256.TabStop = True
        Me.RadioPwmPre256.Text = "1:256"
        Me.RadioPwmPre256.UseVisualStyleBackColor = True
        '
        'RadioPwmPre64
        '
        Me.RadioPwmPre64.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RadioPwmPre64.AutoSize = True
        Me.RadioPwmPre64.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.RadioPwmPre64.Location = New System.Drawing.Point(4, 76)
        Me.RadioPwmPre64.Name = "RadioPwmPre64"
        Me.RadioPwmPre64.Size = New System.Drawing.Size(67, 17)
        Me.RadioPwmPre64.TabIndex = 2
        Me.RadioPwmPre64.TabStop = True
        Me.RadioPwmPre64.Text = "1:64"
        Me.RadioPwmPre64.UseVisualStyleBackColor = True
        '
        'RadioPwmPre8
        '
        Me.RadioPwmPre8.AutoSize = True
        Me.RadioPwmPre8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.RadioPwmPre8.Location = New System.Drawing.Point(4, 52)
        Me.RadioPwmPre8.Name = "RadioPwmPre8"
        Me.RadioPwmPre8.Size = New System.Drawing.Size(45, 17)
        Me.RadioPwmPre8.TabIndex = 1
        Me.RadioPwmPre8.TabStop = True
        Me.RadioPwmPre8.Text = "1:8"
        Me.RadioPwmPre8.UseVisualStyleBackColor = True
        '
        'RadioPwmPre1
        '
        Me.RadioPwmPre1.AutoSize = True
        Me.RadioPwmPre1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.RadioPwmPre1.Location = New System.Drawing.Point(4, 28)
        Me.RadioPwmPre1.Name = "RadioPwmPre1"
        Me.RadioPwmPre1.Size = New System.Drawing.Size(45, 17)
        Me.RadioPwmPre1.TabIndex = 0
        Me.RadioPwmPre1.TabStop = True
        Me.RadioPwmPre1.Text = "1:1"
        Me.RadioPwmPre1.UseVisualStyleBackColor = True
        '
        'LabelFr256
        '
        Me.LabelFr256.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.LabelFr256.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.LabelFr256.Location = New System.Drawing.Point(88, 97)
        Me.LabelFr256.Name = "LabelFr256"
        Me.LabelFr256.Size = New System.Drawing.Size(103, 23)
        Me.LabelFr256.TabIndex = 98
        Me.LabelFr256.Text = "Label28"
        Me.LabelFr256.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelFr1
        '
        Me.LabelFr1.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.LabelFr1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.LabelFr1.Location = New System.Drawing.Point(88, 25)
        Me.LabelFr1.Name = "LabelFr1"
        Me.LabelFr1.Size = New System.Drawing.Size(103, 23)
        Me.LabelFr1.TabIndex = 95
        Me.LabelFr1.Text = "####### Hz"
        Me.LabelFr1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelFr64
        '
        Me.LabelFr64.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.LabelFr64.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.LabelFr64.Location = New System.Drawing.Point(88, 73)
        Me.LabelFr64.Name = "LabelFr64"
        Me.LabelFr64.Size = New System.Drawing.Size(103, 23)
        Me.LabelFr64.TabIndex = 97
        Me.LabelFr64.Text = "Label27"
        Me.LabelFr64.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelFr8
        '
        Me.LabelFr8.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.LabelFr8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.LabelFr8.Location = New System.Drawing.Point(88, 49)
        Me.LabelFr8.Name = "LabelFr8"
        Me.LabelFr8.Size = New System.Drawing.Size(103, 23)
        Me.LabelFr8.TabIndex = 96
        Me.LabelFr8.Text = "0.000000 MHz"
        Me.LabelFr8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelMin256
        '
        Me.LabelMin256.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.LabelMin256.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.LabelMin256.Location = New System.Drawing.Point(343, 97)
        Me.LabelMin256.Name = "LabelMin256"
        Me.LabelMin256.Size = New System.Drawing.Size(103, 23)
        Me.LabelMin256.TabIndex = 102
        Me.LabelMin256.Text = "Label28"
        Me.LabelMin256.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelMin1
        '
        Me.LabelMin1.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.LabelMin1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.LabelMin1.Location = New System.Drawing.Point(343, 25)
        Me.LabelMin1.Name = "LabelMin1"
        Me.LabelMin1.Size = New System.Drawing.Size(103, 23)
        Me.LabelMin1.TabIndex = 99
        Me.LabelMin1.Text = "####### Hz"
        Me.LabelMin1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelMin8
        '
        Me.LabelMin8.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.LabelMin8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.LabelMin8.Location = New System.Drawing.Point(343, 49)
        Me.LabelMin8.Name = "LabelMin8"
        Me.LabelMin8.Size = New System.Drawing.Size(103, 23)
        Me.LabelMin8.TabIndex = 100
        Me.LabelMin8.Text = "0.000000 MHz"
        Me.LabelMin8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelMin64
        '
        Me.LabelMin64.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.LabelMin64.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.LabelMin64.Location = New System.Drawing.Point(343, 73)
        Me.LabelMin64.Name = "LabelMin64"
        Me.LabelMin64.Size = New System.Drawing.Size(103, 23)
        Me.LabelMin64.TabIndex = 101
        Me.LabelMin64.Text = "Label27"
        Me.LabelMin64.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelMax256
        '
        Me.LabelMax256.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.LabelMax256.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.LabelMax256.Location = New System.Drawing.Point(453, 97)
        Me.LabelMax256.Name = "LabelMax256"
        Me.LabelMax256.Size = New System.Drawing.Size(114, 23)
        Me.LabelMax256.TabIndex = 106
        Me.LabelMax256.Text = "Label28"
        Me.LabelMax256.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelMax1
        '
        Me.LabelMax1.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.LabelMax1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.LabelMax1.Location = New System.Drawing.Point(453, 25)
        Me.LabelMax1.Name = "LabelMax1"
        Me.LabelMax1.Size = New System.Drawing.Size(114, 23)
        Me.LabelMax1.TabIndex = 103
        Me.LabelMax1.Text = "#######.### Hz"
        Me.LabelMax1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelMax8
        '
        Me.LabelMax8.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.LabelMax8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.LabelMax8.Location = New System.Drawing.Point(453, 49)
        Me.LabelMax8.Name = "LabelMax8"
        Me.LabelMax8.Size = New System.Drawing.Size(114, 23)
        Me.LabelMax8.TabIndex = 104
        Me.LabelMax8.Text = "0.000000 MHz"
        Me.LabelMax8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelMax64
        '
        Me.LabelMax64.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.LabelMax64.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.LabelMax64.Location = New System.Drawing.Point(453, 73)
        Me.LabelMax64.Name = "LabelMax64"
        Me.LabelMax64.Size = New System.Drawing.Size(114, 23)
        Me.LabelMax64.TabIndex = 105
        Me.LabelMax64.Text = "Label27"
        Me.LabelMax64.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelPer256
        '
        Me.LabelPer256.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.LabelPer256.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.LabelPer256.Location = New System.Drawing.Point(204, 97)
        Me.LabelPer256.Name = "LabelPer256"
        Me.LabelPer256.Size = New System.Drawing.Size(116, 23)
        Me.LabelPer256.TabIndex = 102
        Me.LabelPer256.Text = "########.# uS"
        Me.LabelPer256.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelPer1
        '
        Me.LabelPer1.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.LabelPer1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.LabelPer1.Location = New System.Drawing.Point(204, 25)
        Me.LabelPer1.Name = "LabelPer1"
        Me.LabelPer1.Size = New System.Drawing.Size(116, 23)
        Me.LabelPer1.TabIndex = 99
        Me.LabelPer1.Text = "123#.##### mS"
        Me.LabelPer1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelPer8
        '
        Me.LabelPer8.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.LabelPer8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.LabelPer8.Location = New System.Drawing.Point(204, 49)
        Me.LabelPer8.Name = "LabelPer8"
        Me.LabelPer8.Size = New System.Drawing.Size(116, 23)
        Me.LabelPer8.TabIndex = 100
        Me.LabelPer8.Text = "##.######## S"
        Me.LabelPer8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelPer64
        '
        Me.LabelPer64.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.LabelPer64.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.LabelPer64.Location = New System.Drawing.Point(204, 73)
        Me.LabelPer64.Name = "LabelPer64"
        Me.LabelPer64.Size = New System.Drawing.Size(116, 23)
        Me.LabelPer64.TabIndex = 101
        Me.LabelPer64.Text = "########.# uS"
        Me.LabelPer64.TextAlign = System.Drawing.ContentAlignment.MiddleRight

    End Sub


End Class
