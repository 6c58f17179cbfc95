''' <summary>
''' The OC (PWM) tab, PWM frequency and period for each prescaler with the timer and OCx
''' registers as code.
''' </summary>
Public Class PwmTests
    ''' <summary>
    ''' Opens the PWM tab and sets PR. The table's frequency follows Fp / (prescaler × (PR + 1)).
    ''' </summary>
    Private Shared Function ShowPwm(ByVal pr As Integer) As FormMain
        Dim main As FormMain = ShowMain()
        main.TabControlTimers.SelectedTab = main.TabPagePWM
        main.TrackBarPwmPR.Value = pr
        Return main
    End Function

    <Fact>
    Public Sub ComputesTheTableAndWritesTheChosenRow()
        ' At Fp 70 MHz, PR 874 gives 70000000 / (8 × 875) = 10000 Hz with prescaler 8 and 80000 Hz
        ' with prescaler 1. The period 1/10000 S is 0.0001.
        Dim main As FormMain = ShowPwm(874)
        Assert.Equal("10000 Hz", main.LabelFr8.Text)
        Assert.Equal("80000 Hz", main.LabelFr1.Text)
        Assert.Equal("0.0001 S", main.LabelPer8.Text)
        Assert.Equal("PR2=00874", main.LabelPwmPR.Text)

        main.RadioPwm3.Checked = True
        main.ComboPwmTimer.SelectedItem = "TMR3"
        main.RadioPwmPre8.Checked = True
        Dim code As String = main.TextBoxPWM.Text
        Assert.Contains("'  PWM Frequency = 10000 Hz", code)
        Assert.Contains("'  PWM Period = 0.0001 S", code)
        ' TMR3 with prescaler 8 sets TON in bit 15 and 01 in bits 5-4. OC3R and OC3RS take half of
        ' PR, 437, and OC3CON carries 110 in bits 2-0 with bit 3 set for TMR3.
        Assert.Contains("T3CON = &b1000000000010000", code)
        Assert.Contains("PR3 = 874", code)
        Assert.Contains("OC3R = 437", code)
        Assert.Contains("OC3RS = 437", code)
        Assert.Contains("OC3CON = &b0000000000001110", code)
        main.ButtonCopyPWM.PerformClick()
        Assert.Equal(code, Clipboard.GetText())
    End Sub

    <Fact>
    Public Sub UnitButtonsChangeTheTablesUnits()
        Dim main As FormMain = ShowPwm(874)
        ' Frequency goes to kHz, and two period clicks reach uS, where 1/80000 S is 12.5 uS.
        main.ButtonVidFrPWM.PerformClick()
        Assert.Equal("10 kHz", main.LabelFr8.Text)
        Assert.Equal("80 kHz", main.LabelFr1.Text)
        Assert.Equal("1.06812 kHz", main.LabelMin1.Text)
        main.ButtonVidPerPWM.PerformClick()
        main.ButtonVidPerPWM.PerformClick()
        Assert.Equal("100 uS", main.LabelPer8.Text)
        Assert.Equal("12.5 uS", main.LabelPer1.Text)
    End Sub

    <Fact>
    Public Sub MinimumAndMaximumAreAtTheEndsOfPr()
        Dim main As FormMain = ShowPwm(100)
        ' The limits do not depend on the current PR. The minimum 1068.12 Hz is 70 MHz / 65536 at
        ' PR 65535, the maximum 23333333 Hz is 70 MHz / 3 at PR 2, and prescaler 256 divides both.
        Assert.Equal("1068.12 Hz", main.LabelMin1.Text)
        Assert.Equal("23333333 Hz", main.LabelMax1.Text)
        Assert.Equal("4.17233 Hz", main.LabelMin256.Text)
        Assert.Equal("91145.8 Hz", main.LabelMax256.Text)
    End Sub

    <Fact>
    Public Sub PrescalerAndTimerGoIntoTheRegisters()
        ' PR 99 gives a duty value of 50, half of 99 rounded. Prescalers 64 and 256 write 10 and
        ' 11 into bits 5-4, and TMR2 leaves bit 3 of OCxCON clear.
        Dim main As FormMain = ShowPwm(99)
        Assert.Contains("T2CON = &b1000000000000000", main.TextBoxPWM.Text)
        Assert.Contains("OC1CON = &b0000000000000110", main.TextBoxPWM.Text)
        Assert.Contains("OC1R = 50", main.TextBoxPWM.Text)
        main.RadioPwmPre64.Checked = True
        Assert.Contains("T2CON = &b1000000000100000", main.TextBoxPWM.Text)
        main.RadioPwmPre256.Checked = True
        Assert.Contains("T2CON = &b1000000000110000", main.TextBoxPWM.Text)
        main.RadioPwm16.Checked = True
        Assert.Contains("OC16RS = 50", main.TextBoxPWM.Text)
        ' TypeInto puts "1" into the timer combo. Stepping PR afterwards is expected to leave
        ' T2CON with its earlier prescaler 256 bits.
        TypeInto(main.ComboPwmTimer, "1")
        main.ButtonPwmPL1.PerformClick()
        Assert.Contains("T2CON = &b1000000000110000", main.TextBoxPWM.Text)
    End Sub

    <Fact>
    Public Sub PrButtonsStopAtTheEnds()
        ' PR stops at 2 going down and at 65535 going up. From 65535, −100 and then +10 land on
        ' 65445.
        Dim main As FormMain = ShowPwm(3)
        main.ButtonPwmMI1.PerformClick()
        main.ButtonPwmMI10.PerformClick()
        Assert.Equal(2, main.TrackBarPwmPR.Value)
        main.TrackBarPwmPR.Value = 65500
        main.ButtonPwmPL100.PerformClick()
        main.ButtonPwmPL1.PerformClick()
        Assert.Equal(65535, main.TrackBarPwmPR.Value)
        main.ButtonPwmMI100.PerformClick()
        main.ButtonPwmPL10.PerformClick()
        Assert.Equal("PR2=65445", main.LabelPwmPR.Text)
    End Sub

    <Fact>
    Public Sub ResetPutsTheTabBack()
        Dim main As FormMain = ShowPwm(874)
        main.RadioPwm9.Checked = True
        main.ComboPwmTimer.SelectedItem = "TMR3"
        main.RadioPwmPre256.Checked = True
        ' Reset is expected to return to OC1, prescaler 1, TMR2 and PR 2.
        main.ButtonResetPWM.PerformClick()
        Assert.True(main.RadioPwm1.Checked AndAlso main.RadioPwmPre1.Checked)
        Assert.Equal(2, main.TrackBarPwmPR.Value)
        Assert.Contains("T2CON = &b1000000000000000", main.TextBoxPWM.Text)
        Assert.Contains("OC1CON = &b0000000000000110", main.TextBoxPWM.Text)
    End Sub
End Class
