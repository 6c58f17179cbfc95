''' <summary>
''' The UART tab, UxBRG, real baud rate and error for both BRGH rows, with UxMODE, UxSTA
''' and UxBRG as code.
''' </summary>
Public Class UartTests
    ''' <summary>
    ''' Opens the UART tab. Both BRGH rows are computed from Fp together.
    ''' </summary>
    Private Shared Function ShowUart() As FormMain
        Dim main As FormMain = ShowMain()
        main.TabControlTimers.SelectedTab = main.TabPageUART
        Return main
    End Function

    <Fact>
    Public Sub ComputesBothRowsAndWritesTheChosenOne()
        Dim main As FormMain = ShowUart()
        main.ComboBoxUARTSp.SelectedItem = "115200"
        ' BRGH=0 divides by 16: 70000000 / (16 × 115200) − 1 = 36.98 rounds to 37. That gives
        ' 70000000 / (16 × 38) = 115132 baud and an error of −68 / 115200 = −0.06%. BRGH=1 divides
        ' by 4 and gives 151 at the same rate.
        Assert.Equal("UxBRG= 37", main.LabelBRG0.Text)
        Assert.Equal("BAUD= 115132", main.LabelBaudR0.Text)
        Assert.Equal("Err= -0.06%", main.LabelBaudErr0.Text)
        Assert.Equal("UxBRG= 151", main.LabelBRG1.Text)
        Assert.Equal("BAUD= 115132", main.LabelBaudR1.Text)
        Assert.Equal("Err= -0.06%", main.LabelBaudErr1.Text)

        ' On UART2, mode index 1 sets 01 in bits 2-1, two stop bits set bit 0 and BRGH=1 sets bit
        ' 3. U2STA sets bit 10.
        main.RadioButtonUa2.Checked = True
        main.ComboBoxUMode.SelectedIndex = 1
        main.RadioButtonStop2.Checked = True
        main.RadioButtonBRGH1.Checked = True
        Dim code As String = main.TextBoxUART.Text
        Assert.Contains("'  BAUD 115200 -> 115132, Err= -0.06%", code)
        Assert.Contains("U2MODE = &b1000000000001011", code)
        Assert.Contains("U2STA = &b0000010000000000", code)
        Assert.Contains("U2BRG = 151", code)
        main.ButtonCopyUART.PerformClick()
        Assert.Equal(code, Clipboard.GetText())
    End Sub

    <Fact>
    Public Sub ARowOutOfRangeSaysSoAndIsNotWritten()
        Dim main As FormMain = ShowUart()
        ' At 200 baud, BRGH=1 needs 70000000 / 800 − 1 = 87499, which is too large for the 16-bit
        ' register. That row reads out of range, and choosing it replaces the U1BRG line with a
        ' message. BRGH=0 gives an exact 21874.
        main.TextBoxBaudIn.Text = "200"
        Assert.Equal("UxBRG= 87499", main.LabelBRG1.Text)
        Assert.Equal("BAUD= out of range", main.LabelBaudR1.Text)
        Assert.Equal("UxBRG= 21874", main.LabelBRG0.Text)
        Assert.Equal("Err= 0.00%", main.LabelBaudErr0.Text)
        Assert.Contains("U1BRG = 21874", main.TextBoxUART.Text)
        main.RadioButtonBRGH1.Checked = True
        Assert.Contains("can't be reached with BRGH=1", main.TextBoxUART.Text)
        Assert.DoesNotContain("U1BRG", main.TextBoxUART.Text)

        ' At 10000000 baud, 70000000 / 160000000 − 1 = −0.5625 rounds to −1, which is also out of
        ' range.
        main.TextBoxBaudIn.Text = "10000000"
        Assert.Equal("UxBRG= -1", main.LabelBRG0.Text)
        Assert.Equal("BAUD= out of range", main.LabelBaudR0.Text)
    End Sub

    <Fact>
    Public Sub BrghRadiosInTheirTwoGroupsExcludeEachOther()
        Dim main As FormMain = ShowUart()
        ' The BRGH radios sit in two groups, so the test checks that checking either one clears
        ' the other and moves bit 3.
        main.RadioButtonBRGH1.Checked = True
        Assert.False(main.RadioButtonBRGH0.Checked)
        Assert.Contains("U1MODE = &b1000000000001000", main.TextBoxUART.Text)
        main.RadioButtonBRGH0.Checked = True
        Assert.False(main.RadioButtonBRGH1.Checked)
        Assert.Contains("U1MODE = &b1000000000000000", main.TextBoxUART.Text)
    End Sub

    <Fact>
    Public Sub ModeStopBitsAndIdleLevelsSetTheirBits()
        Dim main As FormMain = ShowUart()
        ' Mode indexes 0 to 3 fill bits 2-1 with 00 to 11.
        Dim modes() As String = {"1000000000000000", "1000000000000010", "1000000000000100", "1000000000000110"}
        For i As Integer = 0 To 3
            main.ComboBoxUMode.SelectedIndex = i
            Assert.Contains("U1MODE = &b" & modes(i), main.TextBoxUART.Text)
        Next
        ' A low RX idle level sets bit 4 of UxMODE and a low TX idle level sets bit 14 of UxSTA.
        ' After TypeInto with "7-Bit", mode 11 is expected to stay, while one stop bit clears bit
        ' 0.
        main.RadioButtonRxL.Checked = True
        main.RadioButtonStop2.Checked = True
        main.RadioButtonTxL.Checked = True
        Assert.Contains("U1MODE = &b1000000000010111", main.TextBoxUART.Text)
        Assert.Contains("U1STA = &b0100010000000000", main.TextBoxUART.Text)
        TypeInto(main.ComboBoxUMode, "7-Bit")
        main.RadioButtonStop1.Checked = True
        Assert.Contains("U1MODE = &b1000000000010110", main.TextBoxUART.Text)
    End Sub

    <Fact>
    Public Sub ChosenRateGoesIntoTheBoxAndABadRateKeepsTheLastGoodOne()
        Dim main As FormMain = ShowUart()
        ' Choosing a list entry copies only its number into the box. At 9600 baud the BRGH=0 value
        ' is 70000000 / 153600 − 1 = 454.7, rounded to 455, and each bad entry is expected to keep
        ' it.
        main.ComboBoxUARTSp.SelectedItem = "250000 DMX512"
        Assert.Equal("250000", main.TextBoxBaudIn.Text)
        main.TextBoxBaudIn.Text = "9600"
        For Each bad As String In {"", "abc", "0"}
            main.TextBoxBaudIn.Text = bad
            Assert.Equal("UxBRG= 455", main.LabelBRG0.Text)
        Next
    End Sub

    <Fact>
    Public Sub ResetPutsTheTabBack()
        Dim main As FormMain = ShowUart()
        main.RadioButtonUa3.Checked = True
        main.TextBoxBaudIn.Text = "9600"
        main.RadioButtonBRGH1.Checked = True
        main.RadioButtonStop2.Checked = True
        main.RadioButtonRxL.Checked = True
        main.RadioButtonTxL.Checked = True
        main.ComboBoxUMode.SelectedIndex = 3
        ' Reset is expected to return to UART1, BRGH=0, one stop bit, high idle levels, the first
        ' mode and 115200 baud, which gives U1BRG 37.
        main.ButtonResetUART.PerformClick()
        Assert.True(main.RadioButtonUa1.Checked AndAlso main.RadioButtonBRGH0.Checked AndAlso Not main.RadioButtonBRGH1.Checked)
        Assert.True(main.RadioButtonStop1.Checked AndAlso main.RadioButtonRxH.Checked AndAlso main.RadioButtonTxH.Checked)
        Assert.Equal("115200", main.TextBoxBaudIn.Text)
        Assert.Contains("U1MODE = &b1000000000000000", main.TextBoxUART.Text)
        Assert.Contains("U1BRG = 37", main.TextBoxUART.Text)
    End Sub
End Class
