''' <summary>
''' Lets the user choose a compiler and an interface language, storing each choice directly in the
''' shared MyVar settings. On load it clears every radio button, treats a zero compiler or language
''' as unset and defaults it to Firewing or ENG, then checks the matching buttons and relabels the
''' form. Each radio group shares one CheckedChanged handler that writes the checked option back to
''' MyVar. OK only closes the form, since choices are already stored.
''' </summary>
Public Class WelcomeForm


    Private Sub OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' A MyVar.Lang value matching none of the cases leaves the current captions unchanged.
    ''' </summary>
    Private Sub RefreshLang()
        Select Case MyVar.Lang
            Case MyVar.ENG
                Me.Text = "Welcome"
                GroupCompiler.Text = "Select the Compiler"
                GroupLang.Text = "Interface Language"

            Case MyVar.UKR
                Me.Text = "Привіт"
                GroupCompiler.Text = "Виберіть Компілятор"
                GroupLang.Text = "Мова Інтерфейсу"

            Case MyVar.RUS
                Me.Text = "Привет"
                GroupCompiler.Text = "Выберите Компилятор"
                GroupLang.Text = "Язык Интерфейса"

        End Select
    End Sub

    Private Sub WelcomeForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        RadioFire.Checked = False
        RadioMikro.Checked = False
        RadioC.Checked = False

        RadioENG.Checked = False
        RadioUKR.Checked = False
        RadioRUS.Checked = False

        If MyVar.Compiler = 0 Then MyVar.Compiler = MyVar.Firewing

        ' Compiler codes do not follow the on-screen order: Firewing, C, then MikroBasic.
        Select Case MyVar.Compiler
            Case MyVar.Firewing
                RadioFire.Checked = True
            Case MyVar.MikroBas
                RadioMikro.Checked = True
            Case MyVar.Cc
                RadioC.Checked = True
        End Select
        If MyVar.Lang = 0 Then MyVar.Lang = MyVar.ENG
        Select Case MyVar.Lang
            Case MyVar.ENG
                RadioENG.Checked = True
            Case MyVar.UKR
                RadioUKR.Checked = True
            Case MyVar.RUS
                RadioRUS.Checked = True
        End Select

        RefreshLang()
    End Sub

    ''' <summary>
    ''' Runs for both the button being unchecked and the one being checked; reading each Checked
    ''' state instead of sender means either event stores the currently checked option, and when
    ''' none is checked, as during Load's clearing, MyVar.Compiler is left alone.
    ''' </summary>
    Private Sub RadioFire_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioFire.CheckedChanged, RadioMikro.CheckedChanged, RadioC.CheckedChanged
        If RadioFire.Checked Then
            MyVar.Compiler = MyVar.Firewing
        ElseIf RadioMikro.Checked Then
            MyVar.Compiler = MyVar.MikroBas
        ElseIf RadioC.Checked Then
            MyVar.Compiler = MyVar.Cc
        End If
    End Sub

    Private Sub RadioLang_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioENG.CheckedChanged, RadioUKR.CheckedChanged, RadioRUS.CheckedChanged
        If RadioENG.Checked Then
            MyVar.Lang = MyVar.ENG
        ElseIf RadioUKR.Checked Then
            MyVar.Lang = MyVar.UKR
        ElseIf RadioRUS.Checked Then
            MyVar.Lang = MyVar.RUS
        End If
        ' Runs on unchecking events too, so one click may relabel twice.
        RefreshLang()
    End Sub

End Class
