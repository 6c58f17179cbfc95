''' <summary>
''' Chip type and the clock Fosc that every tab computes from.
''' </summary>
Public Class FoscTests
    ''' <summary>
    ''' Each family index is expected to show its own maximum. After TypeInto puts "33F" into the
    ''' type box and the welcome dialog opened from LabelLang is answered, the label should still
    ''' show the 140 MHz maximum of the last selected index.
    ''' </summary>
    <Fact>
    Public Sub FamilySetsMaximumAndPresetSetsFp()
        Dim main As FormMain = ShowMain()
        Dim maxima() As String = {"Max Frequency 32MHz", "Max Frequency 80MHz", "Max Frequency 140MHz"}
        For i As Integer = 0 To 2
            main.ComboBoxType.SelectedIndex = i
            Assert.Equal(maxima(i), main.LabelFrMax.Text)
        Next
        TypeInto(main.ComboBoxType, "33F")
        AnswerWelcome(Function(w) {w.RadioENG})
        Click(main.LabelLang)
        Assert.Equal(maxima(2), main.LabelFrMax.Text)
        ' The first three presets halve Fosc into Fp, so 80 MHz gives 40 MHz and 120 MHz gives 60
        ' MHz. Radio135m is expected to give an Fp of 70 MHz.
        Dim presets() As RadioButton = {main.Radio80m, main.Radio100m, main.Radio120m, main.Radio135m}
        Dim fps() As String = {"Fp=40.0000MHz", "Fp=50.0000MHz", "Fp=60.0000MHz", "Fp=70.0000MHz"}
        For i As Integer = 0 To 3
            presets(i).Checked = True
            Assert.Equal(fps(i), main.LabelFrFP.Text)
        Next
    End Sub

    <Fact>
    Public Sub ManualFoscIsReadInTheUnitOnTheButton()
        Dim main As FormMain = ShowMain()
        main.RadioMan.Checked = True
        Assert.Equal("MHz", main.ButtonVidMainFr.Text)
        main.TextBoxFrIN.Text = "64"
        Assert.Equal("Fp=32.0000MHz", main.LabelFrFP.Text)

        ' In Hz the unchanged text "64" means 64 Hz, so Fp is 32 Hz and rounds to 0.0000 at four
        ' decimals of MHz. The value must be re-entered as 64000000 to get back to 32 MHz.
        main.ButtonVidMainFr.PerformClick()
        Assert.Equal("Hz", main.ButtonVidMainFr.Text)
        Assert.Equal("Fp=0.0000MHz", main.LabelFrFP.Text)
        main.TextBoxFrIN.Text = "64000000"
        Assert.Equal("Fp=32.0000MHz", main.LabelFrFP.Text)

        main.ButtonVidMainFr.PerformClick()
        Assert.Equal("kHz", main.ButtonVidMainFr.Text)
        main.TextBoxFrIN.Text = "64000"
        Assert.Equal("Fp=32.0000MHz", main.LabelFrFP.Text)
    End Sub

    ''' <summary>
    ''' Each click converts the shown preset into the next unit of the cycle MHz, Hz, kHz. The third
    ''' click returns to MHz and to the original text.
    ''' </summary>
    <Fact>
    Public Sub PresetFoscIsShownInTheUnitOnTheButton()
        Dim main As FormMain = ShowMain()
        main.Radio100m.Checked = True
        Assert.Equal("100", main.TextBoxFrIN.Text)
        main.ButtonVidMainFr.PerformClick()
        Assert.Equal("100000000", main.TextBoxFrIN.Text)
        main.ButtonVidMainFr.PerformClick()
        Assert.Equal("100000", main.TextBoxFrIN.Text)
        main.ButtonVidMainFr.PerformClick()
        Assert.Equal("MHz", main.ButtonVidMainFr.Text)
        Assert.Equal("100", main.TextBoxFrIN.Text)
    End Sub

    <Fact>
    Public Sub EmptyZeroOrNonNumericManualFoscKeepsTheLastGoodOne()
        Dim main As FormMain = ShowMain()
        main.RadioMan.Checked = True
        main.TextBoxFrIN.Text = "64"
        ' Empty, non-numeric, zero and negative text are each expected to leave both the Fp label
        ' and MyVar.FreqIN, which holds Hz, at the last good 64 MHz.
        For Each bad As String In {"", "abc", "0", "-5"}
            main.TextBoxFrIN.Text = bad
            Assert.Equal("Fp=32.0000MHz", main.LabelFrFP.Text)
            Assert.Equal(64000000UI, MyVar.FreqIN)
        Next
    End Sub

    <Fact>
    Public Sub EveryTabRecomputesFromTheNewFp()
        Dim main As FormMain = ShowMain()
        main.Radio80m.Checked = True
        Assert.Equal("40000000", main.TextBoxFrT16IN.Text)
        Assert.Equal("40000000", main.TextBoxFrT32IN.Text)
        ' UxBRG 21 comes from the default 115200 baud with BRGH=0: 40000000 / (16 × 115200) − 1 =
        ' 20.70, rounded to 21.
        Assert.Equal("UxBRG= 21", main.LabelBRG0.Text)
        Assert.Equal("40", main.RadioSPI1.Text)
        ' 610.352 Hz is 40 MHz over the 65536 counts of the largest PR with prescaler 1.
        Assert.Equal("610.352 Hz", main.LabelMin1.Text)
    End Sub
End Class
