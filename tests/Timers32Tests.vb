''' <summary>
''' The TIMERS 32bit tab, timer pairs counting as one 32-bit timer.
''' </summary>
Public Class Timers32Tests
    ''' <summary>
    ''' Opens the 32-bit tab and picks the pair, source index, prescaler and both PR halves. PRY is
    ''' the upper 16 bits and PRX the lower, so the count is PRY × 65536 + PRX + 1.
    ''' </summary>
    Private Shared Function SetPair(ByVal radio As Func(Of FormMain, RadioButton), ByVal source As Integer, ByVal prescaler As String, ByVal prY As Integer, ByVal prX As Integer) As FormMain
        Dim main As FormMain = ShowMain()
        main.TabControlTimers.SelectedTab = main.TabPageT32
        radio(main).Checked = True
        main.ComboBoxSourceX.SelectedIndex = source
        main.ComboBoxPrescalerX.SelectedItem = prescaler
        main.TrackBarPRY.Value = prY
        main.TrackBarPRX.Value = prX
        Return main
    End Function

    <Fact>
    Public Sub ComputesThePairAndWritesItsRegisters()
        ' 1068 × 65536 + 7551 + 1 = 70000000 counts, so at Fp 70 MHz with 1:1 the frequency and
        ' the time are both 1. T2CON sets bit 15 and the 32-bit bit 3.
        Dim main As FormMain = SetPair(Function(f) f.RadioButtonT23, 0, "1:1", 1068, 7551)
        Assert.Equal("1", main.TextBoxCurFrXY.Text)
        Assert.Equal("1", main.TextBoxCurTXY.Text)
        Assert.Equal("PR2=07551", main.LabelCurPRX.Text)
        Assert.Equal("PR3=01068", main.LabelCurPRY.Text)
        Dim code As String = main.TextBoxOutXY.Text
        Assert.Contains("'  Frequency = 1 Hz", code)
        Assert.Contains("T2CON = &b1000000000001000", code)
        Assert.Contains("PR2 = 7551", code)
        Assert.Contains("PR3 = 1068", code)
        main.ButtonCopy32.PerformClick()
        Assert.Equal(code, Clipboard.GetText())
    End Sub

    <Fact>
    Public Sub PairNumbersNameTheRegisters()
        ' The X half is named by the pair's first timer and the Y half by its second, so T8/T9
        ' writes T8CON, PR8 and PR9.
        Dim main As FormMain = SetPair(Function(f) f.RadioButtonT89, 0, "1:1", 0, 1)
        Assert.Equal("PR8=00001", main.LabelCurPRX.Text)
        Assert.Equal("PR9=00000", main.LabelCurPRY.Text)
        Assert.Contains("T8CON = &b", main.TextBoxOutXY.Text)
        Assert.Contains("PR9 = 0", main.TextBoxOutXY.Text)
    End Sub

    <Fact>
    Public Sub ExternalClockAndPrescalerGoIntoTheControlRegister()
        ' An external 1000000 Hz with 1:8 and a count of 65536 + 59463 + 1 = 125000 gives 1 Hz.
        ' T4CON adds 01 in bits 5-4 and the clock-source bit 1. After TypeInto with "2" and a PR
        ' step, these bits are expected to stay.
        Dim main As FormMain = SetPair(Function(f) f.RadioButtonT45, 1, "1:8", 1, 59463)
        main.TextBoxFrT32IN.Text = "1000000"
        Assert.Equal("1", main.TextBoxCurFrXY.Text)
        Assert.Contains("T4CON = &b1000000000011010", main.TextBoxOutXY.Text)
        TypeInto(main.ComboBoxPrescalerX, "2")
        main.ButtonMi1X.PerformClick()
        Assert.Contains("T4CON = &b1000000000011010", main.TextBoxOutXY.Text)
    End Sub

    <Fact>
    Public Sub LimitsAreAtOneAndAtTheLargest32BitPeriod()
        ' The limits ignore the current PR. The maximum 35000000 Hz is Fp / 2 and the minimum
        ' 0.0162981 Hz is 70 MHz / 2^32. The times are their inverses: 1/35000000 S and 2^32 /
        ' 70000000 = 61.3567 S.
        Dim main As FormMain = SetPair(Function(f) f.RadioButtonT67, 0, "1:1", 5, 5)
        Assert.Equal("35000000", main.TextBoxMaxFrXY.Text)
        Assert.Equal("0.0162981", main.TextBoxMinFrXY.Text)
        Assert.Equal("0.0000000285714", main.TextBoxMinTXY.Text)
        Assert.Equal("61.3567", main.TextBoxMaxTXY.Text)
    End Sub

    <Fact>
    Public Sub UnitButtonsChangeEveryValuesUnit()
        Dim main As FormMain = SetPair(Function(f) f.RadioButtonT23, 0, "1:1", 1068, 7551)
        ' kHz shows 1 Hz as 0.001, and mS shows 1 S as 1000, both in the boxes and in the code
        ' comment.
        main.ButtonVidFrXY.PerformClick()
        Assert.Equal("kHz", main.ButtonVidFrXY.Text)
        Assert.Equal("0.001", main.TextBoxCurFrXY.Text)
        Assert.Equal("35000", main.TextBoxMaxFrXY.Text)
        main.ButtonVidTXY.PerformClick()
        Assert.Equal("mS", main.ButtonVidTXY.Text)
        Assert.Equal("1000", main.TextBoxCurTXY.Text)
        Assert.Equal("61356.7", main.TextBoxMaxTXY.Text)
        Assert.Contains("'  Time = 1000 mS", main.TextBoxOutXY.Text)
    End Sub

    <Fact>
    Public Sub PrButtonsStopAtEachTrackBarsEnds()
        ' Going down, PRY stops at 0 and PRX at 1; going up, PRY stops at 65535. From there −10
        ' gives 65525, and PRX 1 + 10 + 1 gives 12.
        Dim main As FormMain = SetPair(Function(f) f.RadioButtonT23, 0, "1:1", 0, 1)
        main.ButtonMi1Y.PerformClick()
        main.ButtonMi100X.PerformClick()
        Assert.Equal(0, main.TrackBarPRY.Value)
        Assert.Equal(1, main.TrackBarPRX.Value)
        main.TrackBarPRY.Value = 65500
        main.ButtonPl100Y.PerformClick()
        main.ButtonPl10X.PerformClick()
        main.ButtonPl1X.PerformClick()
        main.ButtonMi10Y.PerformClick()
        Assert.Equal("PR3=65525", main.LabelCurPRY.Text)
        Assert.Equal("PR2=00012", main.LabelCurPRX.Text)
    End Sub

    <Fact>
    Public Sub EmptyOrNonNumericExternalFrequencyKeepsTheLastGoodOne()
        Dim main As FormMain = SetPair(Function(f) f.RadioButtonT23, 1, "1:1", 0, 1)
        ' With an external 32768 Hz the maximum is half of it, 16384, and each bad entry is
        ' expected to keep that value.
        main.TextBoxFrT32IN.Text = "32768"
        For Each bad As String In {"", "abc", "0"}
            main.TextBoxFrT32IN.Text = bad
            Assert.Equal("16384", main.TextBoxMaxFrXY.Text)
        Next
    End Sub
End Class
