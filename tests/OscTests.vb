''' <summary>
''' The INT. OSC. tab, FRC tuning, PLL and DOZE with CLKDIV, PLLFBD and OSCTUN as code.
''' </summary>
Public Class OscTests
    ''' <summary>
    ''' Sets the tab's five inputs in a fixed order: tuning, N1, M, the POST index and the DOZE
    ''' index. It returns Forms.FormMain so a test can apply several settings in turn to the same
    ''' form.
    ''' </summary>
    Private Shared Function SetOsc(ByVal tun As Integer, ByVal n1 As Integer, ByVal m As Integer, ByVal post As Integer, ByVal doze As Integer) As FormMain
        Dim main As FormMain = Forms.FormMain
        main.NumericUpDownFIN.Value = tun
        main.NumericUpDownPRE.Value = n1
        main.TrackBarDIV.Value = m
        main.ComboBoxPOST.SelectedIndex = post
        main.ComboBoxDOZE.SelectedIndex = doze
        Return main
    End Function

    <Fact>
    Public Sub ComputesThePllChainAndWritesItsRegisters()
        ShowMain()
        ' With the FRC at 7.37 MHz, N1=2 gives FREF 3.685 and M=76 gives FVCO 280.06. The first
        ' POST entry halves that to Fosc 140.03, Fp is Fosc / 2, and DOZE 1:1 keeps Fcy equal to
        ' Fp. PLLFBD holds M − 2 = 74 = 1001010b, and CLKDIV is zero because N1 − 2 and both
        ' indexes are zero.
        Dim main As FormMain = SetOsc(0, 2, 76, 0, 0)
        Assert.Equal("7.3700 MHz", main.LabelFIN.Text)
        Assert.Equal("3.6850 MHz", main.LabelFREF.Text)
        Assert.Equal("280.0600 MHz", main.LabelFVCO.Text)
        Assert.Equal("140.030000 MHz", main.LabelFOSC.Text)
        Assert.Equal("70.0150 MHz", main.LabelFP.Text)
        Assert.Equal("70.0150 MHz", main.LabelFCY.Text)
        Assert.Equal("76", main.LabelPllDiv.Text)
        Dim code As String = main.TextBoxOscilator.Text
        Assert.Contains("'  Fosc = 140.030000 MHz", code)
        Assert.Contains("'  Fcy = 70.0150 MHz", code)
        Assert.Contains("CLKDIV = &b0000000000000000", code)
        Assert.Contains("PLLFBD = &b0000000001001010", code)
        Assert.Contains("OSCTUN = &b0000000000000000", code)
        main.ButtonCopyOsc.PerformClick()
        Assert.Equal(code, Clipboard.GetText())
    End Sub

    <Fact>
    Public Sub TunMovesTheFrcByTheFamilysStepAndIsWrittenInSixBits()
        ShowMain()
        ' TUN −1 is expected to lower the FRC to 7.3665 MHz. OSCTUN keeps the low six bits of the
        ' two's complement value, so −1 is 111111, −32 is 100000 and 31 is 011111.
        Dim main As FormMain = SetOsc(-1, 2, 76, 0, 0)
        Assert.Equal("7.3665 MHz", main.LabelFIN.Text)
        Assert.Contains("OSCTUN = &b0000000000111111", main.TextBoxOscilator.Text)
        SetOsc(-32, 2, 76, 0, 0)
        Assert.Contains("OSCTUN = &b0000000000100000", main.TextBoxOscilator.Text)
        SetOsc(31, 2, 76, 0, 0)
        Assert.Contains("OSCTUN = &b0000000000011111", main.TextBoxOscilator.Text)

        ' The combo index is the family constant minus one. In the MIPS40 family TUN +1 gives
        ' 7.3976 MHz, and the MIPS16 family starts from 8.0000 MHz at TUN 0.
        main.ComboBoxType.SelectedIndex = MyVar.MIPS40 - 1
        SetOsc(1, 2, 76, 0, 0)
        Assert.Equal("7.3976 MHz", main.LabelFIN.Text)
        main.ComboBoxType.SelectedIndex = MyVar.MIPS16 - 1
        SetOsc(0, 2, 76, 0, 0)
        Assert.Equal("8.0000 MHz", main.LabelFIN.Text)
    End Sub

    <Fact>
    Public Sub ClkdivHoldsPllpreOfN1PllpostOfN2AndDoze()
        ShowMain()
        ' N1 − 2 fills bits 4-0, so N1=3 gives 00001 and N1=33 gives 11111. The POST index goes
        ' into bits 7-6. A DOZE index above zero sets bit 11 and goes into bits 14-12, so index 1
        ' gives 0001 1000 in the upper byte and index 7 gives 0111 1000.
        Dim main As FormMain = SetOsc(0, 3, 76, 0, 0)
        Assert.Contains("CLKDIV = &b0000000000000001", main.TextBoxOscilator.Text)
        SetOsc(0, 33, 76, 1, 0)
        Assert.Contains("CLKDIV = &b0000000001011111", main.TextBoxOscilator.Text)
        SetOsc(0, 3, 76, 2, 1)
        Assert.Contains("CLKDIV = &b0001100011000001", main.TextBoxOscilator.Text)
        ' M=2 writes PLLFBD 0. With the third POST entry, Fp = 7.37 / 3 × 2 / 8 / 2 = 0.3071 MHz,
        ' and DOZE index 7 brings Fcy down to 0.3071 / 128 = 0.0024 MHz.
        SetOsc(0, 3, 2, 2, 7)
        Assert.Contains("CLKDIV = &b0111100011000001", main.TextBoxOscilator.Text)
        Assert.Contains("PLLFBD = &b0000000000000000", main.TextBoxOscilator.Text)
        Assert.Equal("0.3071 MHz", main.LabelFP.Text)
        Assert.Equal("0.0024 MHz", main.LabelFCY.Text)

        ' After TypeInto puts "16" and "3" into the combos and M is stepped, CLKDIV is expected to
        ' keep the earlier POST and DOZE choices.
        TypeInto(main.ComboBoxPOST, "16")
        TypeInto(main.ComboBoxDOZE, "3")
        main.ButtonDivPL.PerformClick()
        Assert.Contains("CLKDIV = &b0111100011000001", main.TextBoxOscilator.Text)
    End Sub

    <Fact>
    Public Sub MultiplierButtonsStopAtTheEnds()
        ShowMain()
        ' The multiplier stops at 513 going up and at 2 going down. At 513, PLLFBD is 511, with
        ' all nine bits set.
        Dim main As FormMain = SetOsc(0, 2, 512, 0, 0)
        main.ButtonDivPL.PerformClick()
        main.ButtonDivPL.PerformClick()
        Assert.Equal("513", main.LabelPllDiv.Text)
        Assert.Contains("PLLFBD = &b0000000111111111", main.TextBoxOscilator.Text)
        main.TrackBarDIV.Value = 3
        main.ButtonDivMIN.PerformClick()
        main.ButtonDivMIN.PerformClick()
        Assert.Equal("2", main.LabelPllDiv.Text)
    End Sub

    <Fact>
    Public Sub RangesFollowTheFamily()
        Dim main As FormMain = ShowMain()
        ' The default family shows a 120-340 MHz FVCO range. MIPS40 narrows it to 100-200 MHz,
        ' with an FREF range of 0.8-8 MHz.
        Assert.Equal("(120-340MHz)", main.LabelMaxFvco.Text)
        main.ComboBoxType.SelectedIndex = MyVar.MIPS40 - 1
        Assert.Equal("(100-200MHz)", main.LabelMaxFvco.Text)
        Assert.Equal("(0.8-8MHz)", main.LabelMaxFref.Text)
    End Sub

    <Fact>
    Public Sub WithInternalCheckedTheTabsFoscIsTheProgramsFosc()
        Dim main As FormMain = ShowMain()
        ' With RadioInt checked, the Fp of the Fosc area follows this tab: 140.03 MHz gives
        ' 70.015, and M=40 gives Fosc 73.7 and Fp 36.85, which the SPI list also uses. Choosing a
        ' preset afterwards detaches it, so moving M no longer changes Fp.
        main.RadioInt.Checked = True
        Assert.Equal("Fp=70.0150MHz", main.LabelFrFP.Text)
        Assert.Equal("140.03", main.TextBoxFrIN.Text)
        main.TrackBarDIV.Value = 40
        Assert.Equal("Fp=36.8500MHz", main.LabelFrFP.Text)
        Assert.Equal("36.85", main.RadioSPI1.Text)

        main.Radio135m.Checked = True
        main.TrackBarDIV.Value = 50
        Assert.Equal("Fp=70.0000MHz", main.LabelFrFP.Text)
    End Sub

    <Fact>
    Public Sub ResetPutsTheTabBack()
        ShowMain()
        ' Reset is expected to restore TUN 0, N1 2, M 76, the first POST entry "2" and DOZE 1:1,
        ' which brings Fosc back to 140.03 MHz.
        Dim main As FormMain = SetOsc(5, 4, 100, 2, 3)
        main.ButtonResetOsc.PerformClick()
        Assert.Equal(0D, main.NumericUpDownFIN.Value)
        Assert.Equal(2D, main.NumericUpDownPRE.Value)
        Assert.Equal(76, main.TrackBarDIV.Value)
        Assert.Equal("2", main.ComboBoxPOST.Text)
        Assert.Equal("1:1", main.ComboBoxDOZE.Text)
        Assert.Equal("140.030000 MHz", main.LabelFOSC.Text)
    End Sub
End Class
