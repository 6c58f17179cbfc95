''' <summary>
''' The SPI tab, the 26 SPI clocks from Fp with SPIxSTAT, SPIxCON1 and SPIxCON2 as code.
''' </summary>
Public Class SpiTests
    ''' <summary>
    ''' Opens the SPI tab. Every clock in its list is Fp divided by that radio's divider.
    ''' </summary>
    Private Shared Function ShowSpi() As FormMain
        Dim main As FormMain = ShowMain()
        main.TabControlTimers.SelectedTab = main.TabPageSPI
        Return main
    End Function

    <Fact>
    Public Sub ListsTheClocksAndWritesTheCheckedOne()
        Dim main As FormMain = ShowSpi()
        ' At Fp 70 MHz, dividers 1, 2, 3 and 512 give 70, 35, 23.333 and 0.137 MHz, shown to at
        ' most three decimals.
        Assert.Equal("70", main.RadioSPI1.Text)
        Assert.Equal("35", main.RadioSPI2.Text)
        Assert.Equal("23.333", main.RadioSPI3.Text)
        Assert.Equal("0.137", main.RadioSPI512.Text)
        ' Divider 7 gives 10 MHz. SPI1CON1 sets the master bit 5, with 001 in bits 4-2 and 11 in
        ' bits 1-0 for this divider, and SPI1STAT sets only bit 15.
        main.RadioSPI7.Checked = True
        Dim code As String = main.TextBoxSPI.Text
        Assert.Contains("'  SPI Clock = 10 MHz", code)
        Assert.Contains("SPI1STAT = &b1000000000000000", code)
        Assert.Contains("SPI1CON1 = &b0000000000100111", code)
        Assert.Contains("SPI1CON2 = &b0000000000000000", code)
        main.ButtonCopySPI.PerformClick()
        Assert.Equal(code, Clipboard.GetText())
    End Sub

    <Fact>
    Public Sub ModeAndClockChoicesSetTheirBits()
        Dim main As FormMain = ShowSpi()
        main.RadioSPI7.Checked = True
        ' On SPI3, 16-bit words add bit 10, SMP and CKE add bits 9 and 8, SS Enable and CKP add
        ' bits 7 and 6, and Slave clears bit 5. TypeInto with "M" is expected to bring bit 5 back,
        ' while "Off" leaves bit 7 set.
        main.RadioSpiN3.Checked = True
        main.RadioSPI16b.Checked = True
        Assert.Contains("SPI3CON1 = &b0000010000100111", main.TextBoxSPI.Text)
        main.RadioSMP1.Checked = True
        main.RadioCKE1.Checked = True
        Assert.Contains("SPI3CON1 = &b0000011100100111", main.TextBoxSPI.Text)
        main.ComboBoxSPISS.SelectedItem = "Enable"
        main.RadioCKP1.Checked = True
        Assert.Contains("SPI3CON1 = &b0000011111100111", main.TextBoxSPI.Text)
        main.ComboBoxSPIMode.SelectedItem = "Slave"
        Assert.Contains("SPI3CON1 = &b0000011111000111", main.TextBoxSPI.Text)
        TypeInto(main.ComboBoxSPIMode, "M")
        TypeInto(main.ComboBoxSPISS, "Off")
        main.RadioSMP0.Checked = True
        Assert.Contains("SPI3CON1 = &b0000010111100111", main.TextBoxSPI.Text)
    End Sub

    <Fact>
    Public Sub EachDividerSplitsIntoPrimaryAndSecondaryPrescalers()
        Dim main As FormMain = ShowSpi()
        ' Each divider is written as two codes, one in bits 4-2 and one in bits 1-0: 1 as 111 and
        ' 11, 12 as 101 and 10, 48 as 101 and 01, 256 as 100 and 00, and 512 as 000 and 00.
        Dim cases As New Dictionary(Of RadioButton, String) From {
            {main.RadioSPI1, "0000000000111111"}, {main.RadioSPI12, "0000000000110110"},
            {main.RadioSPI48, "0000000000110101"}, {main.RadioSPI256, "0000000000110000"}, {main.RadioSPI512, "0000000000100000"}}
        For Each pair As KeyValuePair(Of RadioButton, String) In cases
            pair.Key.Checked = True
            Assert.Contains("SPI1CON1 = &b" & pair.Value, main.TextBoxSPI.Text)
        Next
    End Sub

    <Fact>
    Public Sub UnitButtonChangesEveryClocksUnit()
        Dim main As FormMain = ShowSpi()
        ' The button cycles MHz, Hz, kHz. In Hz the clocks keep three decimals, and 70 MHz / 512
        ' is 136.719 kHz.
        main.ButtonVidFrSPI.PerformClick()
        Assert.Equal("Hz", main.ButtonVidFrSPI.Text)
        Assert.Equal("70000000", main.RadioSPI1.Text)
        Assert.Equal("23333333.333", main.RadioSPI3.Text)
        Assert.Contains("'  SPI Clock = 70000000 Hz", main.TextBoxSPI.Text)
        main.ButtonVidFrSPI.PerformClick()
        Assert.Equal("kHz", main.ButtonVidFrSPI.Text)
        Assert.Equal("136.719", main.RadioSPI512.Text)
    End Sub

    <Fact>
    Public Sub ResetPutsTheTabBack()
        Dim main As FormMain = ShowSpi()
        main.RadioSpiN2.Checked = True
        main.RadioSPI16b.Checked = True
        main.RadioSMP1.Checked = True
        main.RadioCKE1.Checked = True
        main.RadioCKP1.Checked = True
        main.ComboBoxSPIMode.SelectedItem = "Slave"
        main.ComboBoxSPISS.SelectedItem = "Enable"
        main.RadioSPI64.Checked = True
        ' Reset is expected to return to SPI1, 8-bit words, divider 1 and Master, which gives
        ' SPI1CON1 111111 in its low bits.
        main.ButtonResetSPI.PerformClick()
        Assert.True(main.RadioSpiN1.Checked AndAlso main.RadioSPI8b.Checked AndAlso main.RadioSPI1.Checked)
        Assert.Equal("Master", main.ComboBoxSPIMode.Text)
        Assert.Contains("SPI1CON1 = &b0000000000111111", main.TextBoxSPI.Text)
    End Sub
End Class
