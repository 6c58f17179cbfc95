''' <summary>
''' The TIMERS 16bit tab, period and frequency of Timer1..Timer9 with TxCON and PRx as code.
''' </summary>
Public Class TimersTests
    ''' <summary>
    ''' Opens the 16-bit tab and sets the timer, source index, prescaler and PR. Frequency is Fp /
    ''' (prescaler × (PR + 1)).
    ''' </summary>
    Private Shared Function SetTimer(ByVal radio As Func(Of FormMain, RadioButton), ByVal source As Integer, ByVal prescaler As String, ByVal pr As Integer) As FormMain
        Dim main As FormMain = ShowMain()
        main.TabControlTimers.SelectedTab = main.TabPageT16
        radio(main).Checked = True
        main.ComboBoxSource.SelectedIndex = source
        main.ComboBoxPrescaler.SelectedItem = prescaler
        main.TrackBarPR.Value = pr
        Return main
    End Function

    <Fact>
    Public Sub ComputesFrequencyAndTimeAndWritesTheRegisters()
        ' 70000000 / (256 × 27344) = 9.99991 Hz, and its inverse is 0.100001 S. Prescaler 1:256
        ' writes 11 into bits 5-4 of T2CON next to TON in bit 15.
        Dim main As FormMain = SetTimer(Function(f) f.RadioButtonT2, 0, "1:256", 27343)
        Assert.Equal("9.99991", main.TextBoxCurFr.Text)
        Assert.Equal("0.100001", main.TextBoxCurT.Text)
        Assert.Equal("PR2=27343", main.LabelCurPR.Text)
        Dim code As String = main.TextBoxOut.Text
        Assert.Contains("'  Frequency = 9.99991 Hz", code)
        Assert.Contains("'  Time = 0.100001 S", code)
        Assert.Contains("T2CON = &b1000000000110000", code)
        Assert.Contains("PR2 = 27343", code)
        main.ButtonCopy.PerformClick()
        Assert.Equal(code, Clipboard.GetText())
    End Sub

    <Fact>
    Public Sub ExternalClockSetsTcsAndOnTimer1Tsync()
        ' An external 32768 Hz with PR 32767 gives 1 Hz. Timer1 sets both bit 2 and bit 1, while
        ' Timer3 with the same source sets only bit 1.
        Dim main As FormMain = SetTimer(Function(f) f.RadioButtonT1, 1, "1:1", 32767)
        main.TextBoxFrT16IN.Text = "32768"
        Assert.Equal("1", main.TextBoxCurFr.Text)
        Assert.Equal("1", main.TextBoxCurT.Text)
        Assert.Contains("T1CON = &b1000000000000110", main.TextBoxOut.Text)
        main.RadioButtonT3.Checked = True
        Assert.Contains("T3CON = &b1000000000000010", main.TextBoxOut.Text)
    End Sub

    <Fact>
    Public Sub PrescalerGoesIntoTckps()
        ' Prescalers 1:64, 1:8 and 1:1 write 10, 01 and 00 into bits 5-4. After TypeInto with "2",
        ' the +1 step is expected to keep 1:1 and give 70000000 / 102 = 686275 Hz at PR 101.
        Dim main As FormMain = SetTimer(Function(f) f.RadioButtonT9, 0, "1:64", 100)
        Assert.Contains("T9CON = &b1000000000100000", main.TextBoxOut.Text)
        main.ComboBoxPrescaler.SelectedItem = "1:8"
        Assert.Contains("T9CON = &b1000000000010000", main.TextBoxOut.Text)
        main.ComboBoxPrescaler.SelectedItem = "1:1"
        Assert.Contains("T9CON = &b1000000000000000", main.TextBoxOut.Text)
        TypeInto(main.ComboBoxPrescaler, "2")
        main.ButtonPl1.PerformClick()
        Assert.Contains("T9CON = &b1000000000000000", main.TextBoxOut.Text)
        Assert.Equal("686275", main.TextBoxCurFr.Text)
    End Sub

    <Fact>
    Public Sub LimitsAreAtPrOneAndPrMax()
        ' The limits ignore the current PR 1000. PR 1 gives the maximum 35000000 Hz and the
        ' minimum time 1/35000000 S. PR 65535 gives 70 MHz / 65536 = 1068.12 Hz and 65536 / 70 MHz
        ' = 0.000936229 S.
        Dim main As FormMain = SetTimer(Function(f) f.RadioButtonT4, 0, "1:1", 1000)
        Assert.Equal("35000000", main.TextBoxMaxFr.Text)
        Assert.Equal("1068.12", main.TextBoxMinFR.Text)
        Assert.Equal("0.0000000285714", main.TextBoxMinT.Text)
        Assert.Equal("0.000936229", main.TextBoxMaxT.Text)
    End Sub

    <Fact>
    Public Sub UnitButtonsChangeEveryValuesUnit()
        Dim main As FormMain = SetTimer(Function(f) f.RadioButtonT2, 0, "1:256", 27343)
        ' The frequency unit takes three clicks to come back to Hz. The maximum 136.719 kHz is 70
        ' MHz / 256 / 2.
        main.ButtonVidFr.PerformClick()
        Assert.Equal("kHz", main.ButtonVidFr.Text)
        Assert.Equal("0.00999991", main.TextBoxCurFr.Text)
        Assert.Equal("136.719", main.TextBoxMaxFr.Text)
        Assert.Contains("'  Frequency = 0.00999991 kHz", main.TextBoxOut.Text)
        main.ButtonVidFr.PerformClick()
        main.ButtonVidFr.PerformClick()
        Assert.Equal("Hz", main.ButtonVidFr.Text)
        Assert.Equal("9.99991", main.TextBoxCurFr.Text)

        ' Time cycles S, mS, uS, nS and back to S. The minimum time at 1:256 is 2 × 256 / 70 MHz =
        ' 7314.29 nS.
        main.ButtonVidT.PerformClick()
        Assert.Equal("mS", main.ButtonVidT.Text)
        Assert.Equal("100.001", main.TextBoxCurT.Text)
        main.ButtonVidT.PerformClick()
        Assert.Equal("100001", main.TextBoxCurT.Text)
        main.ButtonVidT.PerformClick()
        Assert.Equal("nS", main.ButtonVidT.Text)
        Assert.Equal("7314.29", main.TextBoxMinT.Text)
        main.ButtonVidT.PerformClick()
        Assert.Equal("S", main.ButtonVidT.Text)
    End Sub

    <Fact>
    Public Sub PrButtonsStepAndStopAtTheEnds()
        ' PR stops at 65535 and at 1. From 1, the steps +10, −1, +100 and −100 end on 10.
        Dim main As FormMain = SetTimer(Function(f) f.RadioButtonT2, 0, "1:1", 65500)
        main.ButtonPl100.PerformClick()
        main.ButtonPl1.PerformClick()
        Assert.Equal(65535, main.TrackBarPR.Value)
        main.TrackBarPR.Value = 5
        main.ButtonMi10.PerformClick()
        main.ButtonMi1.PerformClick()
        Assert.Equal(1, main.TrackBarPR.Value)
        main.ButtonPl10.PerformClick()
        main.ButtonMi1.PerformClick()
        main.ButtonPl100.PerformClick()
        main.ButtonMi100.PerformClick()
        Assert.Equal("PR2=00010", main.LabelCurPR.Text)
    End Sub

    <Fact>
    Public Sub EmptyOrNonNumericExternalFrequencyKeepsTheLastGoodOne()
        Dim main As FormMain = SetTimer(Function(f) f.RadioButtonT2, 1, "1:1", 1)
        ' An external 32768 Hz gives a maximum of 16384 Hz at PR 1, and each bad entry is expected
        ' to keep it.
        main.TextBoxFrT16IN.Text = "32768"
        For Each bad As String In {"", "abc", "0"}
            main.TextBoxFrT16IN.Text = bad
            Assert.Equal("16384", main.TextBoxMaxFr.Text)
        Next
    End Sub
End Class
