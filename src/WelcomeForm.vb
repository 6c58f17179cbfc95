Public Class WelcomeForm


    ''' <summary>
    ''' Choices are already stored as each button changes, so closing is all that remains.
    ''' </summary>
    Private Sub OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK.Click
        Me.Close()
    End Sub
    Private Sub RefreshLang()
        Select Case MyVar.Lang
            Case 1 'ENG
                Me.Text = "Welcome"
                GroupCompiler.Text = "Select the Compiler"
                GroupLang.Text = "Interface Language"

            Case 2 'UKR
                Me.Text = "Привіт"
                GroupCompiler.Text = "Виберіть Компілятор"
                GroupLang.Text = "Мова Інтерфейсу"

            Case 3 'RUS
                Me.Text = "Привет"
                GroupCompiler.Text = "Выберите Компилятор"
                GroupLang.Text = "Язык Интерфейса"

        End Select
    End Sub

    ''' <summary>
    ''' Setting Checked to True here raises the CheckedChanged handlers, which write the same value
    ''' back and refresh the captions.
    ''' </summary>
    Private Sub WelcomeForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        RadioFire.Checked = False
        RadioMikro.Checked = False
        RadioC.Checked = False

        RadioENG.Checked = False
        RadioUKR.Checked = False
        RadioRUS.Checked = False

        ' Zero means unset and falls back to Firewing. Any value outside 1 to 3 leaves no button
        ' checked.
        If MyVar.Compiler = 0 Then MyVar.Compiler = 1

        ' Compiler codes do not follow the on-screen order: 1 is Firewing, 2 is C, 3 is
        ' MikroBasic.
        Select Case MyVar.Compiler
            Case 1
                RadioFire.Checked = True
            Case 3
                RadioMikro.Checked = True
            Case 2
                RadioC.Checked = True
        End Select
        If MyVar.Lang = 0 Then MyVar.Lang = 1
        Select Case MyVar.Lang
            Case 1
                RadioENG.Checked = True
            Case 2
                RadioUKR.Checked = True
            Case 3
                RadioRUS.Checked = True
        End Select

        RefreshLang()
    End Sub

    Private Sub RadioFire_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioFire.CheckedChanged, RadioMikro.CheckedChanged, RadioC.CheckedChanged
        ' Reads whichever button is checked, not the sender. If none is checked, the stored value
        ' stays unchanged.
        If RadioFire.Checked Then
            MyVar.Compiler = 1
        ElseIf RadioMikro.Checked Then
            MyVar.Compiler = 3
        ElseIf RadioC.Checked Then
            MyVar.Compiler = 2
        End If
    End Sub

    Private Sub RadioLang_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioENG.CheckedChanged, RadioUKR.CheckedChanged, RadioRUS.CheckedChanged
        If RadioENG.Checked Then
            MyVar.Lang = 1
        ElseIf RadioUKR.Checked Then
            MyVar.Lang = 2
        ElseIf RadioRUS.Checked Then
            MyVar.Lang = 3
        End If
        RefreshLang()
    End Sub

End Class
