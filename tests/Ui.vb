''' <summary>
''' Drives the program's own forms the way a user does.
''' </summary>
Friend Module Ui
    ''' <summary>
    ''' Shows a new main window, as the program does once the welcome dialog has set the compiler and
    ''' the language.
    ''' </summary>
    Function ShowMain(Optional ByVal compiler As Integer = MyVar.Firewing, Optional ByVal lang As Integer = MyVar.ENG) As FormMain
        Forms.FormMain = Nothing
        MyVar.Init = False
        MyVar.Compiler = CByte(compiler)
        MyVar.Lang = CByte(lang)
        System.Threading.Thread.CurrentThread.CurrentCulture = System.Globalization.CultureInfo.InvariantCulture
        Forms.FormMain.Show()
        Return Forms.FormMain
    End Function

    ''' <summary>
    ''' Raises Click on a control that has no PerformClick, such as a label or a picture.
    ''' </summary>
    Sub Click(ByVal control As Control)
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(control, New Object() {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' Types into a combo box as the keyboard does: each character goes as WM_CHAR to the combo's
    ''' edit box, or to the combo itself when it has none.
    ''' </summary>
    Sub TypeInto(ByVal combo As ComboBox, ByVal text As String)
        Dim flags As Reflection.BindingFlags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
        Dim target As Control = If(CType(GetType(ComboBox).GetField("textbox_ctrl", flags).GetValue(combo), Control), combo)
        For Each key As Char In text
            GetType(Control).GetMethod("WndProc", flags).Invoke(target, New Object() {Message.Create(target.Handle, &H102, New IntPtr(AscW(key)), IntPtr.Zero)})
        Next
    End Sub

    ''' <summary>
    ''' Answers the next welcome dialog: checks the radios that pick gives and presses OK.
    ''' </summary>
    Sub AnswerWelcome(ByVal pick As Func(Of WelcomeForm, RadioButton()))
        Dim welcome As WelcomeForm = Forms.WelcomeForm
        Dim handler As EventHandler = Nothing
        handler = Sub()
                      If Not welcome.Visible Then Return
                      RemoveHandler welcome.VisibleChanged, handler
                      For Each radio As RadioButton In pick(welcome)
                          radio.Checked = True
                      Next
                      welcome.OK.PerformClick()
                  End Sub
        AddHandler welcome.VisibleChanged, handler
    End Sub

End Module
