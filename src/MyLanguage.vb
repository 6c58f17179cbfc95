''' <summary>
''' Localizes the main window's text at run time. RefreshLanguage reads the shared MyVar.Lang code
''' and rewrites the title, the status bar text and the captions of the group boxes, buttons and
''' labels grouped under the Osc, Timers, Timer32, UART, SPI and PWM headings. It also shows only
''' the flag picture that matches the chosen language. Nothing is cached, so the routine has to be
''' called again after MyVar.Lang changes. Each language branch assigns the same controls in the
''' same order, so a control added to one branch needs matching lines in the other two.
''' </summary>
Module MyLanguage
    ''' <summary>
    ''' When MyVar.Lang holds a value other than ENG (1), UKR (2) or RUS (3), such as its default of
    ''' 0, no Case matches. Then no caption or flag is touched, and the form keeps whatever text it
    ''' already had.
    ''' </summary>
    Public Sub RefreshLanguage()

        ' Every leading-dot member below is resolved against FormMain, so each control name here
        ' must match a member of that form exactly, and renaming a control on the form means
        ' renaming it in all three branches.
        With FormMain
            ' Lang is a Byte and the constants are Integer, so Lang is widened for the comparison.
            ' The order of the Case branches does not matter because the three constants are
            ' distinct.
            Select Case MyVar.Lang
                Case MyVar.ENG
                    ' Each branch makes exactly one of the three flag pictures visible and hides
                    ' the other two, so after any matching call the visible flag always reflects
                    ' the active language.
                    .PictureENG.Visible = True
                    .PictureUKR.Visible = False
                    .PictureRUS.Visible = False
                    .Text = "PIC24 Calculator       "
                    .ToolStripStatusLabelVers.Text = String.Format("Version {0}", My.Application.Info.Version.ToString)
                    .ToolStripStatusLabel6.Text = "EXIT"

                    ' The compiler group's caption is set here along with the rest, even though
                    ' the compiler choice itself is stored separately in MyVar.Compiler.
                    .GroupCompiler.Text = "Compiler"

                    'Osc
                    .ButtonCopyOsc.Text = "Copy Result To Clipboard"
                    .ButtonResetOsc.Text = "Reset Value"

                    'Timers
                    .ButtonCopy.Text = "Copy Result To Clipboard"
                    ' These captions belong to the single-timer controls. The Timer32 block below
                    ' uses its own 32-suffixed controls, so a wording change to the timer captions
                    ' has to be repeated there.
                    .GroupBoxTimers.Text = "Timer Nr."
                    .GroupBoxMode.Text = "Timer Source"
                    .GroupBoxPres.Text = "Prescaler"
                    .GroupBoxMaxFr.Text = "MAX Frequency"
                    .GroupBoxCurFr.Text = "Current Frequency"
                    .GroupBoxMinFr.Text = "MIN Frequency"
                    .GroupBoxMinTime.Text = "MIN Time"
                    .GroupBoxCurTime.Text = "Current Time"
                    .GroupBoxMaxTime.Text = "MAX Time"

                    'Timer32
                    .ButtonCopy32.Text = "Copy Result To Clipboard"
                    ' X/Y is literal caption text, not a format placeholder; only the version line
                    ' goes through String.Format.
                    .GroupBoxNomer32.Text = "Group Timers  X/Y"
                    .GroupBoxSource32.Text = "TimerX Source"
                    .GroupBoxPresc32.Text = "TimerX Prescaler"
                    .GroupBoxMaxF32.Text = "MAX Frequency"
                    .GroupBoxCurF32.Text = "Current Frequency"
                    .GroupBoxMinF32.Text = "MIN Frequency"
                    .GroupBoxMinT32.Text = "MIN Time"
                    .GroupBoxCurT32.Text = "Current Time"
                    .GroupBoxMaxT32.Text = "MAX Time"

                    'UART
                    .ButtonCopyUART.Text = "Copy Result To Clipboard"
                    .ButtonResetUART.Text = "Reset Value"
                    ' The UART and SPI blocks each set a reset button caption, while the Timers
                    ' and Timer32 blocks set only a copy button, so the button lists differ per
                    ' section.
                    .GroupBoxNrUART.Text = "UART Nr."
                    .GroupBoxBaud.Text = "BAUDRATE"
                    .GroupBoxResUART.Text = "RESULT"
                    .GroupBoxModeUART.Text = "UART MODE"
                    ' The RX and TX idle-state captions are identical English text in all three
                    ' branches. So are BAUDRATE, SS Pin, OC Timer and TMR Presc., so changing one
                    ' of them means editing it in each branch separately.
                    .GroupBoxRX.Text = "RX Idle State"
                    .GroupBoxTX.Text = "TX Idle State"

                    'SPI
                    .ButtonCopySPI.Text = "Copy Result To Clipboard"
                    .ButtonResetSPI.Text = "Reset Value"
                    .GroupBoxNrSPI.Text = "SPI Nr."
                    .GroupBoxModeSPI.Text = "SPI Mode"
                    .GroupBoxSsSPI.Text = "SS Pin"
                    .GroupBoxSmpSPI.Text = "Data Input Sample Phase"
                    .GroupBoxCkeSPI.Text = "Clock Edge Select"
                    .GroupBoxCkpSPI.Text = "Clock Polarity Select"
                    ' The SPI result caption differs in meaning between branches: the English one
                    ' speaks of working frequency options and the other two of SPI frequency
                    ' options. Keep this in mind when aligning translations.
                    .GroupBoxResultSPI.Text = "Possible options of working frequency"

                    'PWM
                    .ButtonCopyPWM.Text = "Copy Result To Clipboard"
                    .ButtonResetPWM.Text = "Reset Value"
                    ' The PWM heading mixes fixed English text with a translated part in the other
                    ' branches, so only the parenthesized part changes per language.
                    .GroupNrPWM.Text = "Output Compare Nr. (Single PWM)"
                    .GroupPwmTimer.Text = "OC Timer"
                    ' The PWM section sets Label captions rather than group box captions for its
                    ' prescaler, frequency and period fields, unlike the other sections.
                    .LabelPwmPres.Text = "TMR Presc."
                    .LabelPwmCurr.Text = "Current Frequency"
                    .LabelPwmPeriod.Text = "Current Period"
                    .LabelPwmMin.Text = "MIN Frequency"
                    .LabelPwmMax.Text = "MAX Frequency"

                ' The Russian branch assigns the same controls as the English one. Only the flag
                ' visibility and the text values differ.
                Case MyVar.RUS
                    .PictureENG.Visible = False
                    .PictureUKR.Visible = False
                    .PictureRUS.Visible = True
                    ' The Russian and Ukrainian titles are the same string, so the two languages
                    ' are told apart in the window only by the flag, the version prefix and the
                    ' other captions.
                    .Text = "PIC24 Калькулятор      "
                    .ToolStripStatusLabelVers.Text = String.Format("Версия {0}", My.Application.Info.Version.ToString)
                    .ToolStripStatusLabel6.Text = "ВЫХОД"

                    .GroupCompiler.Text = "Компилятор"

                    'Osc
                    .ButtonCopyOsc.Text = "Копировать Результат в Буффер Обмена"
                    .ButtonResetOsc.Text = "Обнулить Значения"

                    'Timers
                    .ButtonCopy.Text = "Копировать Результат в Буффер Обмена"
                    .GroupBoxTimers.Text = "Таймер Номер"
                    .GroupBoxMode.Text = "Источник Тктирования"
                    .GroupBoxPres.Text = "Пределитель"
                    .GroupBoxMaxFr.Text = "MAX Частота"
                    .GroupBoxCurFr.Text = "Текущая Частота"
                    .GroupBoxMinFr.Text = "MIN Частота"
                    .GroupBoxMinTime.Text = "MIN Время"
                    .GroupBoxCurTime.Text = "Текущее Время"
                    .GroupBoxMaxTime.Text = "MAX Время"

                    'Timer32
                    .ButtonCopy32.Text = "Копировать Результат в Буффер Обмена"
                    .GroupBoxNomer32.Text = "Группа Таймеров  X/Y"
                    .GroupBoxSource32.Text = "Источник ТаймераX"
                    .GroupBoxPresc32.Text = "Пределитель ТаймераX"
                    .GroupBoxMaxF32.Text = "MAX Частота"
                    .GroupBoxCurF32.Text = "Текущая Частота"
                    .GroupBoxMinF32.Text = "MIN Частота"
                    .GroupBoxMinT32.Text = "MIN Время"
                    .GroupBoxCurT32.Text = "Текущее Время"
                    .GroupBoxMaxT32.Text = "MAX Время"

                    'UART
                    .ButtonCopyUART.Text = "Копировать Результат в Буффер Обмена"
                    .ButtonResetUART.Text = "Обнулить Значения"
                    .GroupBoxNrUART.Text = "Номер UART"
                    .GroupBoxBaud.Text = "BAUDRATE"
                    .GroupBoxResUART.Text = "РЕЗУЛЬТАТ"
                    .GroupBoxModeUART.Text = "Режим UART"
                    .GroupBoxRX.Text = "RX Idle State"
                    .GroupBoxTX.Text = "TX Idle State"

                    'SPI
                    .ButtonCopySPI.Text = "Копировать Результат в Буффер Обмена"
                    .ButtonResetSPI.Text = "Обнулить Значения"
                    .GroupBoxNrSPI.Text = "Номер SPI"
                    .GroupBoxModeSPI.Text = "Режим SPI"
                    .GroupBoxSsSPI.Text = "SS Pin"
                    .GroupBoxSmpSPI.Text = "Фаза Выборки Бита"
                    .GroupBoxCkeSPI.Text = "Фронт Тактов"
                    .GroupBoxCkpSPI.Text = "Полярность Тактов"
                    .GroupBoxResultSPI.Text = "Возможные варианты частоты SPI"

                    'PWM
                    .ButtonCopyPWM.Text = "Копировать Результат в Буффер Обмена"
                    .ButtonResetPWM.Text = "Обнулить Значения"
                    .GroupNrPWM.Text = "Output Compare Nr. (Одинарный ШИМ)"
                    .GroupPwmTimer.Text = "OC Timer"
                    .LabelPwmPres.Text = "TMR Presc."
                    .LabelPwmCurr.Text = "Текущая Частота"
                    .LabelPwmPeriod.Text = "Текущий Период"
                    .LabelPwmMin.Text = "MIN Частота"
                    .LabelPwmMax.Text = "MAX Частота"

                ' The Ukrainian branch mirrors the other two control by control. A caption missing
                ' here would simply keep its previous language's text after switching.
                Case MyVar.UKR
                    .PictureENG.Visible = False
                    .PictureUKR.Visible = True
                    .PictureRUS.Visible = False
                    .Text = "PIC24 Калькулятор      "
                    ' The version prefix is the only part that changes between branches; the
                    ' version number itself always comes from the same assembly information.
                    .ToolStripStatusLabelVers.Text = String.Format("Версія {0}", My.Application.Info.Version.ToString)
                    .ToolStripStatusLabel6.Text = "ВИХІД"

                    .GroupCompiler.Text = "Компілятор"

                    'Osc
                    .ButtonCopyOsc.Text = "Копіювати Результат в Буфер Обміну"
                    .ButtonResetOsc.Text = "Обнулити Значення"

                    'Timers
                    .ButtonCopy.Text = "Копіювати Результат в Буфер Обміну"
                    .GroupBoxTimers.Text = "Таймер Номер"
                    .GroupBoxMode.Text = "Джерело Тактування"
                    .GroupBoxPres.Text = "Предільник"
                    .GroupBoxMaxFr.Text = "MAX Частота"
                    .GroupBoxCurFr.Text = "Текуча Частота"
                    .GroupBoxMinFr.Text = "MIN Частота"
                    .GroupBoxMinTime.Text = "MIN Час"
                    .GroupBoxCurTime.Text = "Текучий Час"
                    .GroupBoxMaxTime.Text = "MAX Час"

                    'Timer32
                    .ButtonCopy32.Text = "Копіювати Результат в Буфер Обміну"
                    .GroupBoxNomer32.Text = "Група Таймерів  X/Y"
                    .GroupBoxSource32.Text = "Джерело ТаймераX"
                    .GroupBoxPresc32.Text = "Предільник ТаймераX"
                    .GroupBoxMaxF32.Text = "MAX Частота"
                    .GroupBoxCurF32.Text = "Текуча Частота"
                    .GroupBoxMinF32.Text = "MIN Частота"
                    .GroupBoxMinT32.Text = "MIN Час"
                    .GroupBoxCurT32.Text = "Текучий Час"
                    .GroupBoxMaxT32.Text = "MAX Час"

                    'UART
                    .ButtonCopyUART.Text = "Копіювати Результат в Буфер Обміну"
                    .ButtonResetUART.Text = "Обнулити Значення"
                    .GroupBoxNrUART.Text = "Номер UART"
                    .GroupBoxBaud.Text = "BAUDRATE"
                    .GroupBoxResUART.Text = "РЕЗУЛЬТАТ"
                    .GroupBoxModeUART.Text = "Режим UART"
                    .GroupBoxRX.Text = "RX Idle State"
                    .GroupBoxTX.Text = "TX Idle State"

                    'SPI
                    .ButtonCopySPI.Text = "Копіювати Результат в Буфер Обміну"
                    .ButtonResetSPI.Text = "Обнулити Значення"
                    .GroupBoxNrSPI.Text = "Номер SPI"
                    .GroupBoxModeSPI.Text = "Режим SPI"
                    .GroupBoxSsSPI.Text = "SS Pin"
                    .GroupBoxSmpSPI.Text = "Фаза Виборки Біта"
                    .GroupBoxCkeSPI.Text = "Фронт Тактів"
                    .GroupBoxCkpSPI.Text = "Полярність Тактів"
                    .GroupBoxResultSPI.Text = "Можливі варіанти частоти SPI"

                    'PWM
                    .ButtonCopyPWM.Text = "Копіювати Результат в Буфер Обміну"
                    .ButtonResetPWM.Text = "Обнулити Значення"
                    .GroupNrPWM.Text = "Output Compare Nr. (Одинарний ШИМ)"
                    .GroupPwmTimer.Text = "OC Timer"
                    .LabelPwmPres.Text = "TMR Presc."
                    .LabelPwmCurr.Text = "Текуча Частота"
                    .LabelPwmPeriod.Text = "Текучий Період"
                    .LabelPwmMin.Text = "MIN Частота"
                    .LabelPwmMax.Text = "MAX Частота"
            End Select
        End With
    End Sub
End Module
