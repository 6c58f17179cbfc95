''' <summary>
''' Holds the program's shared state as public module fields, so forms and modules read and write
''' the same values directly instead of passing them around. This includes the input frequency, the
''' language and compiler selections, and the inputs and results for the timer, paired-timer,
''' oscillator, UART, SPI and PWM calculations. Named constants supply the numeric codes stored in
''' the Byte selector fields.
''' </summary>
Module MyVar
    Public TypePic As Byte
    Public FreqIN As UInteger
    Public VidMainFr As Byte
    ''' <summary>
    ''' Lang starts at 0, which matches none of ENG, UKR or RUS, so RefreshLanguage leaves every
    ''' caption unchanged until one of those codes is stored.
    ''' </summary>
    Public Lang As Byte = 0
    ''' <summary>
    ''' Compiler also starts at 0, outside the codes 1 to 3 that Firewing, Cc and MikroBas define
    ''' below.
    ''' </summary>
    Public Compiler As Byte = 0
    Public Init As Boolean = False

    'Compilers
    Public Const Firewing As Integer = 1
    Public Const Cc As Integer = 2
    Public Const MikroBas As Integer = 3

    'Languages
    Public Const ENG As Integer = 1
    Public Const UKR As Integer = 2
    Public Const RUS As Integer = 3

    'Timers
    Public FreqTimers As Double
    Public TimerNomer As Byte
    Public Prescaler As UShort
    Public PRValue As UShort
    Public MinTimeSec As Double
    Public MaxTimeSec As Double
    Public CurTimeSec As Double
    Public MaxFreq As Double
    Public MinFreq As Double
    Public CurFreq As Double
    Public VidF As Byte
    Public VidT As Byte
    ''' <summary>
    ''' The time unit codes Sec to NS (1 to 4) and the frequency unit codes Hz to mHz (1 to 3)
    ''' overlap numerically; Sec and Hz are both 1. A stored unit code is therefore meaningful only
    ''' together with the set it was chosen from.
    ''' </summary>
    Public Const Sec As Integer = 1
    Public Const MS As Integer = 2
    Public Const US As Integer = 3
    Public Const NS As Integer = 4
    Public Const Hz As Integer = 1
    Public Const kHz As Integer = 2
    Public Const mHz As Integer = 3

    'Timers32
    Public TimerNomerXY As Byte
    Public PrescalerX As UInteger
    Public PRValueX As UInteger
    Public PRValueY As UInteger
    ''' <summary>
    ''' PRValueXY is a ULong while PRValueX and PRValueY are UInteger, so it can hold values wider
    ''' than 32 bits that neither of them can.
    ''' </summary>
    Public PRValueXY As ULong
    Public MinTimeSecXY As Double
    Public MaxTimeSecXY As Double
    Public CurTimeSecX As Double
    Public MaxFreqXY As Double
    Public MinFreqXY As Double
    Public CurFreqX As Double
    Public VidFXY As Byte
    Public VidTXY As Byte
    Public FreqTimersX As Double

    'OscTune
    Public Fin As Single
    Public Fref As Single
    Public Fvco As Single
    Public Fosc As Single
    Public Fcy As Single
    Public Fp As Single
    Public ValuePRE As Byte
    Public ValueDIV As UShort
    Public ValuePOST As Byte
    Public ValueDOZE As Byte
    Public DOZEN As Byte
    Public DOZE As Byte
    Public Const MIPS16 As Integer = 1
    Public Const MIPS40 As Integer = 2
    Public Const MIPS70 As Integer = 3
    Public CLKDIV As UShort
    Public OSCTUN As UShort

    'UART
    Public UARTNr As Byte
    Public BaudIN As UInteger
    Public BaudROZR0 As Integer
    Public BaudROZR1 As Integer
    Public BRG0 As UInteger
    Public BRG1 As UInteger
    Public BaudErr0 As Double
    Public BaudErr1 As Double
    Public BRGH As Byte
    Public URXINV As Byte
    Public UTXINV As Byte
    Public PDSEL As Byte
    Public STSEL As Byte

    'SPI
    Public SPINr As Byte
    Public MODE16 As Byte
    Public SMP As Byte
    Public CKE As Byte
    Public CKP As Byte
    Public MASTER As Byte
    Public SSEN As Byte
    Public SPIPodilnik As Byte
    Public FrSpiPrint As Double
    Public VidFrSPI As Byte

    'PWM
    Public PwmNr As Byte
    Public PwmTimer As Byte
    Public VidFrePwm As Byte
    Public VidPerPWM As Byte
    Public KilkPWM As Byte
    Public PwmFreq As UInteger
    Public PwmFreq1 As Double
    Public PwmFreq8 As Double
    Public PwmFreq64 As Double
    Public PwmFreq256 As Double
    Public PwmPeriod As UInteger
    Public PwmPR As UInteger
    Public PwmPre As Byte

End Module
