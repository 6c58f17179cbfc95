''' <summary>
''' The start, the welcome dialog's choice of language and compiler, and the status bar.
''' </summary>
Public Class StartTests
    <Fact>
    Public Sub StartAsksWelcomeThenOpensMainInChosenLanguageAndCompiler()
        ' Clears the default form and the shared settings so Main starts with a new form and with
        ' language and compiler indexes 0. The welcome answer is arranged before Main.
        Forms.FormMain = Nothing
        MyVar.Init = False
        MyVar.Lang = 0
        MyVar.Compiler = 0
        AnswerWelcome(Function(w) {w.RadioUKR, w.RadioC})
        Dim title As String = "", compiler As String = "", copy As String = "", code As String = "", flag As Boolean
        ' Values are captured inside Shown and the form is closed there, because the assertions
        ' run only after Main returns.
        AddHandler Forms.FormMain.Shown, Sub(sender, e)
                                             Dim main As FormMain = CType(sender, FormMain)
                                             title = main.Text
                                             compiler = main.LabelLang.Text
                                             copy = main.ButtonCopy.Text
                                             code = main.TextBoxOut.Text
                                             flag = main.PictureUKR.Visible AndAlso Not main.PictureENG.Visible AndAlso Not main.PictureRUS.Visible
                                             main.Close()
                                         End Sub

        Pic24Calc.My.MyApplication.Main(New String() {})

        ' The Ukrainian choice sets the title, the button text and only the UKR flag, while the
        ' compiler name stays in English. C output uses // comments and 0b literals ending in a
        ' semicolon.
        Assert.Equal("PIC24 Калькулятор      ", title)
        Assert.Equal("""C"" Language", compiler)
        Assert.Equal("Копіювати Результат в Буфер Обміну", copy)
        Assert.True(flag)
        Assert.Contains("//  Frequency = ", code)
        Assert.Contains("T1CON = 0b1000000000110000;", code)
    End Sub

    <Fact>
    Public Sub FlagOrCompilerNameOpensWelcomeAgainAndEverythingFollows()
        ' Firewing writes &b literals. Clicking the ENG flag opens the welcome dialog, and
        ' choosing Russian and MikroBasic is expected to change the title, the exit label, the
        ' flag, the compiler name and the literal prefix on every tab to %.
        Dim main As FormMain = ShowMain(MyVar.Firewing, MyVar.ENG)
        Assert.Contains("T1CON = &b1000000000110000", main.TextBoxOut.Text)

        AnswerWelcome(Function(w) {w.RadioRUS, w.RadioMikro})
        Click(main.PictureENG)

        Assert.Equal("PIC24 Калькулятор      ", main.Text)
        Assert.Equal("ВЫХОД", main.ToolStripStatusLabel6.Text)
        Assert.True(main.PictureRUS.Visible AndAlso Not main.PictureENG.Visible)
        Assert.Equal("MikroBasic", main.LabelLang.Text)
        Assert.Contains("T1CON = %1000000000110000", main.TextBoxOut.Text)
        Assert.Contains("SPI1CON1 = %", main.TextBoxSPI.Text)

        AnswerWelcome(Function(w) {w.RadioENG, w.RadioFire})
        ' Clicking the compiler name opens the dialog again, and choosing English with Firewing
        ' reaches the UART tab as well.
        Click(main.LabelLang)
        Assert.Equal("Firewing Basic", main.LabelLang.Text)
        Assert.Equal("Copy Result To Clipboard", main.ButtonCopyUART.Text)
        Assert.Contains("U1MODE = &b", main.TextBoxUART.Text)
    End Sub

    <Fact>
    Public Sub StatusBarShowsVersionAboutAndExits()
        Dim main As FormMain = ShowMain()
        Dim version As String = GetType(FormMain).Assembly.GetName().Version.ToString()
        Assert.Equal("Version " & version, main.ToolStripStatusLabelVers.Text)

        Dim caption As String = "", message As String = ""
        ' The About box is handled from a timer tick. Every 100 ms the tick looks for a visible
        ' form other than main, stops the timer, reads the form's caption and its private
        ' msgbox_text field by reflection, and closes it so PerformClick can return.
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   For Each box As Form In System.Windows.Forms.Application.OpenForms
                                       If box.Visible AndAlso box IsNot main Then
                                           timer.Stop()
                                           caption = box.Text
                                           message = CStr(box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box))
                                           box.Close()
                                           Exit For
                                       End If
                                   Next
                               End Sub
        timer.Start()
        main.ToolStripStatusLabel3.PerformClick()
        Assert.Equal("About", caption)
        Assert.Contains("PIC24 Calculator", message)
        Assert.Contains(version, message)

        ' The exit label disposes main. Reading Forms.FormMain afterwards is expected to give a
        ' working form with the default Fp of 70 MHz.
        main.ToolStripStatusLabel6.PerformClick()
        Assert.True(main.IsDisposed)
        Forms.FormMain.Show()
        Assert.Equal("Fp=70.0000MHz", Forms.FormMain.LabelFrFP.Text)
    End Sub
End Class
