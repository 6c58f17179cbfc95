Partial Public Class FormMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormMain))
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.GroupBoxFreq = New System.Windows.Forms.GroupBox
        Me.RadioInt = New System.Windows.Forms.RadioButton
        Me.ButtonVidMainFr = New System.Windows.Forms.Button
        Me.TextBoxFrIN = New System.Windows.Forms.TextBox
        Me.RadioMan = New System.Windows.Forms.RadioButton
        Me.LabelFrFP = New System.Windows.Forms.Label
        Me.Radio120m = New System.Windows.Forms.RadioButton
        Me.Radio100m = New System.Windows.Forms.RadioButton
        Me.Radio80m = New System.Windows.Forms.RadioButton
        Me.Radio135m = New System.Windows.Forms.RadioButton
        Me.TabControlTimers = New System.Windows.Forms.TabControl
        Me.TabPageOsc = New System.Windows.Forms.TabPage
        Me.Label24 = New System.Windows.Forms.Label
        Me.LabelFCY = New System.Windows.Forms.Label
        Me.ComboBoxDOZE = New System.Windows.Forms.ComboBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.ButtonResetOsc = New System.Windows.Forms.Button
        Me.ButtonCopyOsc = New System.Windows.Forms.Button
        Me.ButtonDivMIN = New System.Windows.Forms.Button
        Me.ButtonDivPL = New System.Windows.Forms.Button
        Me.NumericUpDownFIN = New System.Windows.Forms.NumericUpDown
        Me.LabelMaxFvco = New System.Windows.Forms.Label
        Me.LabelMaxFref = New System.Windows.Forms.Label
        Me.TextBoxOscilator = New System.Windows.Forms.TextBox
        Me.LabelFREF = New System.Windows.Forms.Label
        Me.LabelFVCO = New System.Windows.Forms.Label
        Me.LabelFOSC = New System.Windows.Forms.Label
        Me.LabelFP = New System.Windows.Forms.Label
        Me.LabelFIN = New System.Windows.Forms.Label
        Me.LabelPllDiv = New System.Windows.Forms.Label
        Me.TrackBarDIV = New System.Windows.Forms.TrackBar
        Me.NumericUpDownPRE = New System.Windows.Forms.NumericUpDown
        Me.ComboBoxPOST = New System.Windows.Forms.ComboBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.TabPageT16 = New System.Windows.Forms.TabPage
        Me.GroupBoxCurFr = New System.Windows.Forms.GroupBox
        Me.TextBoxCurFr = New System.Windows.Forms.TextBox
        Me.GroupBoxMinFr = New System.Windows.Forms.GroupBox
        Me.TextBoxMinFR = New System.Windows.Forms.TextBox
        Me.GroupBoxMaxFr = New System.Windows.Forms.GroupBox
        Me.TextBoxMaxFr = New System.Windows.Forms.TextBox
        Me.GroupBoxMaxTime = New System.Windows.Forms.GroupBox
        Me.TextBoxMaxT = New System.Windows.Forms.TextBox
        Me.GroupBoxCurTime = New System.Windows.Forms.GroupBox
        Me.TextBoxCurT = New System.Windows.Forms.TextBox
        Me.GroupBoxMinTime = New System.Windows.Forms.GroupBox
        Me.TextBoxMinT = New System.Windows.Forms.TextBox
        Me.ButtonCopy = New System.Windows.Forms.Button
        Me.ButtonMi100 = New System.Windows.Forms.Button
        Me.ButtonPl100 = New System.Windows.Forms.Button
        Me.ButtonVidT = New System.Windows.Forms.Button
        Me.ButtonVidFr = New System.Windows.Forms.Button
        Me.TextBoxOut = New System.Windows.Forms.TextBox
        Me.ButtonMi10 = New System.Windows.Forms.Button
        Me.ButtonMi1 = New System.Windows.Forms.Button
        Me.ButtonPl10 = New System.Windows.Forms.Button
        Me.ButtonPl1 = New System.Windows.Forms.Button
        Me.LabelCurPR = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.TrackBarPR = New System.Windows.Forms.TrackBar
        Me.GroupBoxPres = New System.Windows.Forms.GroupBox
        Me.ComboBoxPrescaler = New System.Windows.Forms.ComboBox
        Me.GroupBoxMode = New System.Windows.Forms.GroupBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.TextBoxFrT16IN = New System.Windows.Forms.TextBox
        Me.ComboBoxSource = New System.Windows.Forms.ComboBox
        Me.GroupBoxTimers = New System.Windows.Forms.GroupBox
        Me.RadioButtonT9 = New System.Windows.Forms.RadioButton
        Me.RadioButtonT8 = New System.Windows.Forms.RadioButton
        Me.RadioButtonT7 = New System.Windows.Forms.RadioButton
        Me.RadioButtonT6 = New System.Windows.Forms.RadioButton
        Me.RadioButtonT5 = New System.Windows.Forms.RadioButton
        Me.RadioButtonT4 = New System.Windows.Forms.RadioButton
        Me.RadioButtonT3 = New System.Windows.Forms.RadioButton
        Me.RadioButtonT2 = New System.Windows.Forms.RadioButton
        Me.RadioButtonT1 = New System.Windows.Forms.RadioButton
        Me.TabPageT32 = New System.Windows.Forms.TabPage
        Me.GroupBoxCurF32 = New System.Windows.Forms.GroupBox
        Me.TextBoxCurFrXY = New System.Windows.Forms.TextBox
        Me.GroupBoxMaxF32 = New System.Windows.Forms.GroupBox
        Me.TextBoxMaxFrXY = New System.Windows.Forms.TextBox
        Me.GroupBoxCurT32 = New System.Windows.Forms.GroupBox
        Me.TextBoxCurTXY = New System.Windows.Forms.TextBox
        Me.GroupBoxMinF32 = New System.Windows.Forms.GroupBox
        Me.TextBoxMinFrXY = New System.Windows.Forms.TextBox
        Me.GroupBoxMaxT32 = New System.Windows.Forms.GroupBox
        Me.TextBoxMaxTXY = New System.Windows.Forms.TextBox
        Me.GroupBoxMinT32 = New System.Windows.Forms.GroupBox
        Me.TextBoxMinTXY = New System.Windows.Forms.TextBox
        Me.ButtonCopy32 = New System.Windows.Forms.Button
        Me.ButtonVidTXY = New System.Windows.Forms.Button
        Me.ButtonVidFrXY = New System.Windows.Forms.Button
        Me.ButtonMi100Y = New System.Windows.Forms.Button
        Me.ButtonMi100X = New System.Windows.Forms.Button
        Me.ButtonPl100Y = New System.Windows.Forms.Button
        Me.ButtonPl100X = New System.Windows.Forms.Button
        Me.ButtonMi10Y = New System.Windows.Forms.Button
        Me.ButtonMi1Y = New System.Windows.Forms.Button
        Me.ButtonPl10Y = New System.Windows.Forms.Button
        Me.ButtonPl1Y = New System.Windows.Forms.Button
        Me.LabelCurPRY = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.ButtonMi10X = New System.Windows.Forms.Button
        Me.ButtonMi1X = New System.Windows.Forms.Button
        Me.ButtonPl10X = New System.Windows.Forms.Button
        Me.ButtonPl1X = New System.Windows.Forms.Button
        Me.LabelCurPRX = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.GroupBoxPresc32 = New System.Windows.Forms.GroupBox
        Me.ComboBoxPrescalerX = New System.Windows.Forms.ComboBox
        Me.GroupBoxSource32 = New System.Windows.Forms.GroupBox
        Me.ComboBoxSourceX = New System.Windows.Forms.ComboBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.TextBoxFrT32IN = New System.Windows.Forms.TextBox
        Me.GroupBoxNomer32 = New System.Windows.Forms.GroupBox
        Me.RadioButtonT89 = New System.Windows.Forms.RadioButton
        Me.RadioButtonT67 = New System.Windows.Forms.RadioButton
        Me.RadioButtonT45 = New System.Windows.Forms.RadioButton
        Me.RadioButtonT23 = New System.Windows.Forms.RadioButton
        Me.TextBoxOutXY = New System.Windows.Forms.TextBox
        Me.TrackBarPRY = New System.Windows.Forms.TrackBar
        Me.TrackBarPRX = New System.Windows.Forms.TrackBar
        Me.TabPageUART = New System.Windows.Forms.TabPage
        Me.GroupBoxTX = New System.Windows.Forms.GroupBox
        Me.RadioButtonTxL = New System.Windows.Forms.RadioButton
        Me.RadioButtonTxH = New System.Windows.Forms.RadioButton
        Me.GroupBoxRX = New System.Windows.Forms.GroupBox
        Me.RadioButtonRxL = New System.Windows.Forms.RadioButton
        Me.RadioButtonRxH = New System.Windows.Forms.RadioButton
        Me.ButtonResetUART = New System.Windows.Forms.Button
        Me.GroupBoxResUART = New System.Windows.Forms.GroupBox
        Me.GroupBox17 = New System.Windows.Forms.GroupBox
        Me.LabelBRG1 = New System.Windows.Forms.Label
        Me.LabelBaurR1 = New System.Windows.Forms.Label
        Me.LabelBaudErr1 = New System.Windows.Forms.Label
        Me.RadioButtonBRGH1 = New System.Windows.Forms.RadioButton
        Me.GroupBox16 = New System.Windows.Forms.GroupBox
        Me.LabelBRG0 = New System.Windows.Forms.Label
        Me.LabelBaurR0 = New System.Windows.Forms.Label
        Me.LabelBaudErr0 = New System.Windows.Forms.Label
        Me.RadioButtonBRGH0 = New System.Windows.Forms.RadioButton
        Me.GroupBoxBaud = New System.Windows.Forms.GroupBox
        Me.ComboBoxUARTSp = New System.Windows.Forms.ComboBox
        Me.LabelBaudrate = New System.Windows.Forms.Label
        Me.TextBoxBaudIn = New System.Windows.Forms.TextBox
        Me.GroupBoxModeUART = New System.Windows.Forms.GroupBox
        Me.RadioButtonStop2 = New System.Windows.Forms.RadioButton
        Me.RadioButtonStop1 = New System.Windows.Forms.RadioButton
        Me.ComboBoxUMode = New System.Windows.Forms.ComboBox
        Me.ButtonCopyUART = New System.Windows.Forms.Button
        Me.TextBoxUART = New System.Windows.Forms.TextBox
        Me.GroupBoxNrUART = New System.Windows.Forms.GroupBox
        Me.RadioButtonUa4 = New System.Windows.Forms.RadioButton
        Me.RadioButtonUa3 = New System.Windows.Forms.RadioButton
        Me.RadioButtonUa2 = New System.Windows.Forms.RadioButton
        Me.RadioButtonUa1 = New System.Windows.Forms.RadioButton
        Me.TabPageSPI = New System.Windows.Forms.TabPage
        Me.GroupBoxSsSPI = New System.Windows.Forms.GroupBox
        Me.ComboBoxSPISS = New System.Windows.Forms.ComboBox
        Me.ButtonResetSPI = New System.Windows.Forms.Button
        Me.ButtonCopySPI = New System.Windows.Forms.Button
        Me.GroupBoxCkpSPI = New System.Windows.Forms.GroupBox
        Me.RadioCKP1 = New System.Windows.Forms.RadioButton
        Me.RadioCKP0 = New System.Windows.Forms.RadioButton
        Me.Label22 = New System.Windows.Forms.Label
        Me.GroupBoxCkeSPI = New System.Windows.Forms.GroupBox
        Me.RadioCKE1 = New System.Windows.Forms.RadioButton
        Me.RadioCKE0 = New System.Windows.Forms.RadioButton
        Me.Label21 = New System.Windows.Forms.Label
        Me.GroupBoxSmpSPI = New System.Windows.Forms.GroupBox
        Me.RadioSMP1 = New System.Windows.Forms.RadioButton
        Me.RadioSMP0 = New System.Windows.Forms.RadioButton
        Me.Label20 = New System.Windows.Forms.Label
        Me.GroupBoxModeSPI = New System.Windows.Forms.GroupBox
        Me.ComboBoxSPIMode = New System.Windows.Forms.ComboBox
        Me.RadioSPI16b = New System.Windows.Forms.RadioButton
        Me.RadioSPI8b = New System.Windows.Forms.RadioButton
        Me.GroupBoxNrSPI = New System.Windows.Forms.GroupBox
        Me.RadioSpiN4 = New System.Windows.Forms.RadioButton
        Me.RadioSpiN3 = New System.Windows.Forms.RadioButton
        Me.RadioSpiN2 = New System.Windows.Forms.RadioButton
        Me.RadioSpiN1 = New System.Windows.Forms.RadioButton
        Me.TextBoxSPI = New System.Windows.Forms.TextBox
        Me.GroupBoxResultSPI = New System.Windows.Forms.GroupBox
        Me.ButtonVidFrSPI = New System.Windows.Forms.Button
        Me.RadioSPI1 = New System.Windows.Forms.RadioButton
        Me.RadioSPI2 = New System.Windows.Forms.RadioButton
        Me.RadioSPI3 = New System.Windows.Forms.RadioButton
        Me.RadioSPI4 = New System.Windows.Forms.RadioButton
        Me.RadioSPI5 = New System.Windows.Forms.RadioButton
        Me.RadioSPI6 = New System.Windows.Forms.RadioButton
        Me.RadioSPI7 = New System.Windows.Forms.RadioButton
        Me.RadioSPI8 = New System.Windows.Forms.RadioButton
        Me.RadioSPI12 = New System.Windows.Forms.RadioButton
        Me.RadioSPI16 = New System.Windows.Forms.RadioButton
        Me.RadioSPI20 = New System.Windows.Forms.RadioButton
        Me.RadioSPI24 = New System.Windows.Forms.RadioButton
        Me.RadioSPI28 = New System.Windows.Forms.RadioButton
        Me.RadioSPI32 = New System.Windows.Forms.RadioButton
        Me.RadioSPI48 = New System.Windows.Forms.RadioButton
        Me.RadioSPI64 = New System.Windows.Forms.RadioButton
        Me.RadioSPI80 = New System.Windows.Forms.RadioButton
        Me.RadioSPI96 = New System.Windows.Forms.RadioButton
        Me.RadioSPI112 = New System.Windows.Forms.RadioButton
        Me.RadioSPI128 = New System.Windows.Forms.RadioButton
        Me.RadioSPI192 = New System.Windows.Forms.RadioButton
        Me.RadioSPI256 = New System.Windows.Forms.RadioButton
        Me.RadioSPI320 = New System.Windows.Forms.RadioButton
        Me.RadioSPI384 = New System.Windows.Forms.RadioButton
        Me.RadioSPI448 = New System.Windows.Forms.RadioButton
        Me.RadioSPI512 = New System.Windows.Forms.RadioButton
        Me.TabPagePWM = New System.Windows.Forms.TabPage
        Me.RadioPwmPre256 = New System.Windows.Forms.RadioButton
        Me.RadioPwmPre64 = New System.Windows.Forms.RadioButton
        Me.RadioPwmPre8 = New System.Windows.Forms.RadioButton
        Me.RadioPwmPre1 = New System.Windows.Forms.RadioButton
        Me.LabelFr256 = New System.Windows.Forms.Label
        Me.LabelFr1 = New System.Windows.Forms.Label
        Me.LabelFr64 = New System.Windows.Forms.Label
        Me.LabelFr8 = New System.Windows.Forms.Label
        Me.LabelMin256 = New System.Windows.Forms.Label
        Me.LabelMin1 = New System.Windows.Forms.Label
        Me.LabelMin8 = New System.Windows.Forms.Label
        Me.LabelMin64 = New System.Windows.Forms.Label
        Me.LabelMax256 = New System.Windows.Forms.Label
        Me.LabelMax1 = New System.Windows.Forms.Label
        Me.LabelMax8 = New System.Windows.Forms.Label
        Me.LabelMax64 = New System.Windows.Forms.Label
        Me.LabelPer256 = New System.Windows.Forms.Label
        Me.LabelPer1 = New System.Windows.Forms.Label
        Me.LabelPer8 = New System.Windows.Forms.Label
        Me.LabelPer64 = New System.Windows.Forms.Label
        Me.ButtonPwmMI100 = New System.Windows.Forms.Button
        Me.ButtonPwmPL100 = New System.Windows.Forms.Button
        Me.ButtonVidPerPWM = New System.Windows.Forms.Button
        Me.ButtonVidFrPWM = New System.Windows.Forms.Button
        Me.ButtonPwmMI10 = New System.Windows.Forms.Button
        Me.ButtonPwmMI1 = New System.Windows.Forms.Button
        Me.ButtonPwmPL10 = New System.Windows.Forms.Button
        Me.ButtonPwmPL1 = New System.Windows.Forms.Button
        Me.LabelPwmPR = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.TrackBarPwmPR = New System.Windows.Forms.TrackBar
        Me.GroupPwmTimer = New System.Windows.Forms.GroupBox
        Me.ComboPwmTimer = New System.Windows.Forms.ComboBox
        Me.GroupNrPWM = New System.Windows.Forms.GroupBox
        Me.RadioPwm15 = New System.Windows.Forms.RadioButton
        Me.RadioPwm13 = New System.Windows.Forms.RadioButton
        Me.RadioPwm12 = New System.Windows.Forms.RadioButton
        Me.RadioPwm9 = New System.Windows.Forms.RadioButton
        Me.RadioPwm7 = New System.Windows.Forms.RadioButton
        Me.RadioPwm6 = New System.Windows.Forms.RadioButton
        Me.RadioPwm4 = New System.Windows.Forms.RadioButton
        Me.RadioPwm2 = New System.Windows.Forms.RadioButton
        Me.RadioPwm16 = New System.Windows.Forms.RadioButton
        Me.RadioPwm14 = New System.Windows.Forms.RadioButton
        Me.RadioPwm11 = New System.Windows.Forms.RadioButton
        Me.RadioPwm10 = New System.Windows.Forms.RadioButton
        Me.RadioPwm8 = New System.Windows.Forms.RadioButton
        Me.RadioPwm5 = New System.Windows.Forms.RadioButton
        Me.RadioPwm3 = New System.Windows.Forms.RadioButton
        Me.RadioPwm1 = New System.Windows.Forms.RadioButton
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabelVers = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel5 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel4 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel6 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel3 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ComboBoxType = New System.Windows.Forms.ComboBox
        Me.LabelFrMax = New System.Windows.Forms.Label
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.GroupCompiler = New System.Windows.Forms.GroupBox
        Me.LabelLang = New System.Windows.Forms.Label
        Me.PictureENG = New System.Windows.Forms.PictureBox
        Me.PictureUKR = New System.Windows.Forms.PictureBox
        Me.PictureRUS = New System.Windows.Forms.PictureBox
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.RadioButton3 = New System.Windows.Forms.RadioButton
        Me.RadioButton4 = New System.Windows.Forms.RadioButton
        Me.RadioButton5 = New System.Windows.Forms.RadioButton
        Me.RadioButton6 = New System.Windows.Forms.RadioButton
        Me.RadioButton7 = New System.Windows.Forms.RadioButton
        Me.RadioButton8 = New System.Windows.Forms.RadioButton
        Me.RadioButton9 = New System.Windows.Forms.RadioButton
        Me.ButtonResetPWM = New System.Windows.Forms.Button
        Me.ButtonCopyPWM = New System.Windows.Forms.Button
        Me.TextBoxPWM = New System.Windows.Forms.TextBox
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.LabelPwmPres = New System.Windows.Forms.Label
        Me.LabelPwmCurr = New System.Windows.Forms.Label
        Me.LabelPwmPeriod = New System.Windows.Forms.Label
        Me.LabelPwmMin = New System.Windows.Forms.Label
        Me.LabelPwmMax = New System.Windows.Forms.Label
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxFreq.SuspendLayout()
        Me.TabControlTimers.SuspendLayout()
        Me.TabPageOsc.SuspendLayout()
        CType(Me.NumericUpDownFIN, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBarDIV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownPRE, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageT16.SuspendLayout()
        Me.GroupBoxCurFr.SuspendLayout()
        Me.GroupBoxMinFr.SuspendLayout()
        Me.GroupBoxMaxFr.SuspendLayout()
        Me.GroupBoxMaxTime.SuspendLayout()
        Me.GroupBoxCurTime.SuspendLayout()
        Me.GroupBoxMinTime.SuspendLayout()
        CType(Me.TrackBarPR, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxPres.SuspendLayout()
        Me.GroupBoxMode.SuspendLayout()
        Me.GroupBoxTimers.SuspendLayout()
        Me.TabPageT32.SuspendLayout()
        Me.GroupBoxCurF32.SuspendLayout()
        Me.GroupBoxMaxF32.SuspendLayout()
        Me.GroupBoxCurT32.SuspendLayout()
        Me.GroupBoxMinF32.SuspendLayout()
        Me.GroupBoxMaxT32.SuspendLayout()
        Me.GroupBoxMinT32.SuspendLayout()
        Me.GroupBoxPresc32.SuspendLayout()
        Me.GroupBoxSource32.SuspendLayout()
        Me.GroupBoxNomer32.SuspendLayout()
        CType(Me.TrackBarPRY, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBarPRX, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageUART.SuspendLayout()
        Me.GroupBoxTX.SuspendLayout()
        Me.GroupBoxRX.SuspendLayout()
        Me.GroupBoxResUART.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        Me.GroupBoxBaud.SuspendLayout()
        Me.GroupBoxModeUART.SuspendLayout()
        Me.GroupBoxNrUART.SuspendLayout()
        Me.TabPageSPI.SuspendLayout()
        Me.GroupBoxSsSPI.SuspendLayout()
        Me.GroupBoxCkpSPI.SuspendLayout()
        Me.GroupBoxCkeSPI.SuspendLayout()
        Me.GroupBoxSmpSPI.SuspendLayout()
        Me.GroupBoxModeSPI.SuspendLayout()
        Me.GroupBoxNrSPI.SuspendLayout()
        Me.GroupBoxResultSPI.SuspendLayout()
        Me.TabPagePWM.SuspendLayout()
        CType(Me.TrackBarPwmPR, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupPwmTimer.SuspendLayout()
        Me.GroupNrPWM.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupCompiler.SuspendLayout()
        CType(Me.PictureENG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureUKR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureRUS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = CType(resources.GetObject("PictureBox1.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox1.Location = New System.Drawing.Point(788, 12)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(109, 102)
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'GroupBoxFreq
        '
        Me.GroupBoxFreq.Controls.Add(Me.RadioInt)
        Me.GroupBoxFreq.Controls.Add(Me.ButtonVidMainFr)
        Me.GroupBoxFreq.Controls.Add(Me.TextBoxFrIN)
        Me.GroupBoxFreq.Controls.Add(Me.RadioMan)
        Me.GroupBoxFreq.Controls.Add(Me.LabelFrFP)
        Me.GroupBoxFreq.Controls.Add(Me.Radio120m)
        Me.GroupBoxFreq.Controls.Add(Me.Radio100m)
        Me.GroupBoxFreq.Controls.Add(Me.Radio80m)
        Me.GroupBoxFreq.Controls.Add(Me.Radio135m)
        Me.GroupBoxFreq.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GroupBoxFreq.Location = New System.Drawing.Point(18, 6)
        Me.GroupBoxFreq.Name = "GroupBoxFreq"
        Me.GroupBoxFreq.Size = New System.Drawing.Size(294, 95)
        Me.GroupBoxFreq.TabIndex = 1
        Me.GroupBoxFreq.TabStop = False
        Me.GroupBoxFreq.Text = "Fosc"
        '
        'RadioInt
        '
        Me.RadioInt.AutoSize = True
        Me.RadioInt.Location = New System.Drawing.Point(107, 46)
        Me.RadioInt.Name = "RadioInt"
        Me.RadioInt.Size = New System.Drawing.Size(74, 19)
        Me.RadioInt.TabIndex = 15
        Me.RadioInt.Text = "Internal"
        Me.RadioInt.UseVisualStyleBackColor = True
        '
        'ButtonVidMainFr
        '
        Me.ButtonVidMainFr.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.ButtonVidMainFr.Location = New System.Drawing.Point(105, 68)
        Me.ButtonVidMainFr.Name = "ButtonVidMainFr"
        Me.ButtonVidMainFr.Size = New System.Drawing.Size(46, 20)
        Me.ButtonVidMainFr.TabIndex = 14
        Me.ButtonVidMainFr.Text = "MHz"
        Me.ButtonVidMainFr.UseVisualStyleBackColor = True
        '
        'TextBoxFrIN
        '
        Me.TextBoxFrIN.Location = New System.Drawing.Point(18, 67)
        Me.TextBoxFrIN.MaxLength = 12
        Me.TextBoxFrIN.Name = "TextBoxFrIN"
        Me.TextBoxFrIN.Size = New System.Drawing.Size(86, 21)
        Me.TextBoxFrIN.TabIndex = 10
        Me.TextBoxFrIN.Text = "64000000.0"
        Me.TextBoxFrIN.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBoxFrIN.WordWrap = False
        '
        'RadioMan
        '
        Me.RadioMan.AutoSize = True
        Me.RadioMan.Location = New System.Drawing.Point(195, 46)
        Me.RadioMan.Name = "RadioMan"
        Me.RadioMan.Size = New System.Drawing.Size(73, 19)
        Me.RadioMan.TabIndex = 9
        Me.RadioMan.Text = "Manual"
        Me.RadioMan.UseVisualStyleBackColor = True
        '
        'LabelFrFP
        '
        Me.LabelFrFP.Location = New System.Drawing.Point(153, 70)
        Me.LabelFrFP.Name = "LabelFrFP"
        Me.LabelFrFP.Size = New System.Drawing.Size(120, 19)
        Me.LabelFrFP.TabIndex = 13
        Me.LabelFrFP.Text = "Fp=32.0000MHz"
        Me.LabelFrFP.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Radio120m
        '
        Me.Radio120m.AutoSize = True
        Me.Radio120m.Location = New System.Drawing.Point(195, 21)
        Me.Radio120m.Name = "Radio120m"
        Me.Radio120m.Size = New System.Drawing.Size(82, 19)
        Me.Radio120m.TabIndex = 7
        Me.Radio120m.Text = "120 MHz"
        Me.Radio120m.UseVisualStyleBackColor = True
        '
        'Radio100m
        '
        Me.Radio100m.AutoSize = True
        Me.Radio100m.Location = New System.Drawing.Point(107, 21)
        Me.Radio100m.Name = "Radio100m"
        Me.Radio100m.Size = New System.Drawing.Size(82, 19)
        Me.Radio100m.TabIndex = 6
        Me.Radio100m.Text = "100 MHz"
        Me.Radio100m.UseVisualStyleBackColor = True
        '
        'Radio80m
        '
        Me.Radio80m.AutoSize = True
        Me.Radio80m.Location = New System.Drawing.Point(19, 21)
        Me.Radio80m.Name = "Radio80m"
        Me.Radio80m.Size = New System.Drawing.Size(74, 19)
        Me.Radio80m.TabIndex = 5
        Me.Radio80m.Text = "80 MHz"
        Me.Radio80m.UseVisualStyleBackColor = True
        '
        'Radio135m
        '
        Me.Radio135m.AutoSize = True
        Me.Radio135m.Checked = True
        Me.Radio135m.Location = New System.Drawing.Point(19, 46)
        Me.Radio135m.Name = "Radio135m"
        Me.Radio135m.Size = New System.Drawing.Size(82, 19)
        Me.Radio135m.TabIndex = 4
        Me.Radio135m.TabStop = True
        Me.Radio135m.Text = "140 MHz"
        Me.Radio135m.UseVisualStyleBackColor = True
        '
        'TabControlTimers
        '
        Me.TabControlTimers.Controls.Add(Me.TabPageOsc)
        Me.TabControlTimers.Controls.Add(Me.TabPageT16)
        Me.TabControlTimers.Controls.Add(Me.TabPageT32)
        Me.TabControlTimers.Controls.Add(Me.TabPageUART)
        Me.TabControlTimers.Controls.Add(Me.TabPageSPI)
        Me.TabControlTimers.Controls.Add(Me.TabPagePWM)
        Me.TabControlTimers.Location = New System.Drawing.Point(15, 110)
        Me.TabControlTimers.Name = "TabControlTimers"
        Me.TabControlTimers.SelectedIndex = 0
        Me.TabControlTimers.Size = New System.Drawing.Size(888, 315)
        Me.TabControlTimers.TabIndex = 2
        '
        'TabPageOsc
        '
        Me.TabPageOsc.BackColor = System.Drawing.Color.AntiqueWhite
        Me.TabPageOsc.Controls.Add(Me.Label24)
        Me.TabPageOsc.Controls.Add(Me.LabelFCY)
        Me.TabPageOsc.Controls.Add(Me.ComboBoxDOZE)
        Me.TabPageOsc.Controls.Add(Me.Label17)
        Me.TabPageOsc.Controls.Add(Me.Label23)
        Me.TabPageOsc.Controls.Add(Me.ButtonResetOsc)
        Me.TabPageOsc.Controls.Add(Me.ButtonCopyOsc)
        Me.TabPageOsc.Controls.Add(Me.ButtonDivMIN)
        Me.TabPageOsc.Controls.Add(Me.ButtonDivPL)
        Me.TabPageOsc.Controls.Add(Me.NumericUpDownFIN)
        Me.TabPageOsc.Controls.Add(Me.LabelMaxFvco)
        Me.TabPageOsc.Controls.Add(Me.LabelMaxFref)
        Me.TabPageOsc.Controls.Add(Me.TextBoxOscilator)
        Me.TabPageOsc.Controls.Add(Me.LabelFREF)
        Me.TabPageOsc.Controls.Add(Me.LabelFVCO)
        Me.TabPageOsc.Controls.Add(Me.LabelFOSC)
        Me.TabPageOsc.Controls.Add(Me.LabelFP)
        Me.TabPageOsc.Controls.Add(Me.LabelFIN)
        Me.TabPageOsc.Controls.Add(Me.LabelPllDiv)
        Me.TabPageOsc.Controls.Add(Me.TrackBarDIV)
        Me.TabPageOsc.Controls.Add(Me.NumericUpDownPRE)
        Me.TabPageOsc.Controls.Add(Me.ComboBoxPOST)
        Me.TabPageOsc.Controls.Add(Me.Label7)
        Me.TabPageOsc.Controls.Add(Me.Label15)
        Me.TabPageOsc.Controls.Add(Me.Label11)
        Me.TabPageOsc.Controls.Add(Me.Label10)
        Me.TabPageOsc.Controls.Add(Me.Label14)
        Me.TabPageOsc.Controls.Add(Me.Label13)
        Me.TabPageOsc.Controls.Add(Me.Label12)
        Me.TabPageOsc.Controls.Add(Me.Label16)
        Me.TabPageOsc.Controls.Add(Me.PictureBox2)
        Me.TabPageOsc.Location = New System.Drawing.Point(4, 22)
        Me.TabPageOsc.Name = "TabPageOsc"
        Me.TabPageOsc.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageOsc.Size = New System.Drawing.Size(880, 289)
        Me.TabPageOsc.TabIndex = 2
        Me.TabPageOsc.Text = "INT. OSC."
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label24.Location = New System.Drawing.Point(581, 16)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(40, 15)
        Me.Label24.TabIndex = 37
        Me.Label24.Text = "DOZE"
        '
        'LabelFCY
        '
        Me.LabelFCY.AutoSize = True
        Me.LabelFCY.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.LabelFCY.Location = New System.Drawing.Point(753, 29)
        Me.LabelFCY.Name = "LabelFCY"
        Me.LabelFCY.Size = New System.Drawing.Size(31, 15)
        Me.LabelFCY.TabIndex = 36
        Me.LabelFCY.Text = "150"
        '
        'ComboBoxDOZE
        '
        Me.ComboBoxDOZE.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.ComboBoxDOZE.FormattingEnabled = True
        Me.ComboBoxDOZE.Location = New System.Drawing.Point(639, 25)
        Me.ComboBoxDOZE.Name = "ComboBoxDOZE"
        Me.ComboBoxDOZE.Size = New System.Drawing.Size(59, 23)
        Me.ComboBoxDOZE.TabIndex = 35
        Me.ComboBoxDOZE.Text = "1:128"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label17.Location = New System.Drawing.Point(719, 13)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(28, 15)
        Me.Label17.TabIndex = 34
        Me.Label17.Text = "Fcy"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label23.Location = New System.Drawing.Point(8, 34)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(71, 15)
        Me.Label23.TabIndex = 32
        Me.Label23.Text = "OSCTUN="
        '
        'ButtonResetOsc
        '
        Me.ButtonResetOsc.Location = New System.Drawing.Point(580, 233)
        Me.ButtonResetOsc.Name = "ButtonResetOsc"
        Me.ButtonResetOsc.Size = New System.Drawing.Size(157, 37)
        Me.ButtonResetOsc.TabIndex = 30
        Me.ButtonResetOsc.Text = "Reset Value"
        Me.ButtonResetOsc.UseVisualStyleBackColor = True
        '
        'ButtonCopyOsc
        '
        Me.ButtonCopyOsc.Location = New System.Drawing.Point(580, 183)
        Me.ButtonCopyOsc.Name = "ButtonCopyOsc"
        Me.ButtonCopyOsc.Size = New System.Drawing.Size(157, 37)
        Me.ButtonCopyOsc.TabIndex = 29
        Me.ButtonCopyOsc.Text = "Копировать Результат в Буффер Обмена"
        Me.ButtonCopyOsc.UseVisualStyleBackColor = True
        '
        'ButtonDivMIN
        '
        Me.ButtonDivMIN.Location = New System.Drawing.Point(68, 130)
        Me.ButtonDivMIN.Name = "ButtonDivMIN"
        Me.ButtonDivMIN.Size = New System.Drawing.Size(34, 28)
        Me.ButtonDivMIN.TabIndex = 28
        Me.ButtonDivMIN.Text = "-1"
        Me.ButtonDivMIN.UseVisualStyleBackColor = True
        '
        'ButtonDivPL
        '
        Me.ButtonDivPL.Location = New System.Drawing.Point(765, 130)
        Me.ButtonDivPL.Name = "ButtonDivPL"
        Me.ButtonDivPL.Size = New System.Drawing.Size(34, 28)
        Me.ButtonDivPL.TabIndex = 27
        Me.ButtonDivPL.Text = "+1"
        Me.ButtonDivPL.UseVisualStyleBackColor = True
        '
        'NumericUpDownFIN
        '
        Me.NumericUpDownFIN.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.NumericUpDownFIN.Location = New System.Drawing.Point(83, 32)
        Me.NumericUpDownFIN.Maximum = New Decimal(New Integer() {31, 0, 0, 0})
        Me.NumericUpDownFIN.Minimum = New Decimal(New Integer() {32, 0, 0, -2147483648})
        Me.NumericUpDownFIN.Name = "NumericUpDownFIN"
        Me.NumericUpDownFIN.Size = New System.Drawing.Size(52, 22)
        Me.NumericUpDownFIN.TabIndex = 26
        Me.NumericUpDownFIN.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelMaxFvco
        '
        Me.LabelMaxFvco.AutoSize = True
        Me.LabelMaxFvco.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.LabelMaxFvco.Location = New System.Drawing.Point(410, 28)
        Me.LabelMaxFvco.Name = "LabelMaxFvco"
        Me.LabelMaxFvco.Size = New System.Drawing.Size(99, 15)
        Me.LabelMaxFvco.TabIndex = 25
        Me.LabelMaxFvco.Text = "(120-340MHz)"
        '
        'LabelMaxFref
        '
        Me.LabelMaxFref.AutoSize = True
        Me.LabelMaxFref.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.LabelMaxFref.Location = New System.Drawing.Point(262, 28)
        Me.LabelMaxFref.Name = "LabelMaxFref"
        Me.LabelMaxFref.Size = New System.Drawing.Size(79, 15)
        Me.LabelMaxFref.TabIndex = 24
        Me.LabelMaxFref.Text = "(0.8-8MHz)"
        '
        'TextBoxOscilator
        '
        Me.TextBoxOscilator.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBoxOscilator.Location = New System.Drawing.Point(130, 183)
        Me.TextBoxOscilator.Multiline = True
        Me.TextBoxOscilator.Name = "TextBoxOscilator"
        Me.TextBoxOscilator.Size = New System.Drawing.Size(414, 87)
        Me.TextBoxOscilator.TabIndex = 23
        Me.TextBoxOscilator.Text = """    OSCTUN = 0000000000000000""" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & """    OSCTUN = 0000000000000000""" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & """    OSCTUN = 000000" & _
            "0000000000""" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & """    OSCTUN = 0000000000000000""" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & """    OSCTUN = 0000000" & _
            "000000000""" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.TextBoxOscilator.WordWrap = False
        '
        'LabelFREF
        '
        Me.LabelFREF.AutoSize = True
        Me.LabelFREF.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.LabelFREF.Location = New System.Drawing.Point(257, 45)
        Me.LabelFREF.Name = "LabelFREF"
        Me.LabelFREF.Size = New System.Drawing.Size(84, 15)
        Me.LabelFREF.TabIndex = 22
        Me.LabelFREF.Text = "3.5500 MHz"
        '
        'LabelFVCO
        '
        Me.LabelFVCO.AutoSize = True
        Me.LabelFVCO.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.LabelFVCO.Location = New System.Drawing.Point(409, 45)
        Me.LabelFVCO.Name = "LabelFVCO"
        Me.LabelFVCO.Size = New System.Drawing.Size(100, 15)
        Me.LabelFVCO.TabIndex = 21
        Me.LabelFVCO.Text = "150.0000 MHz"
        '
        'LabelFOSC
        '
        Me.LabelFOSC.AutoSize = True
        Me.LabelFOSC.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.LabelFOSC.Location = New System.Drawing.Point(753, 82)
        Me.LabelFOSC.Name = "LabelFOSC"
        Me.LabelFOSC.Size = New System.Drawing.Size(108, 15)
        Me.LabelFOSC.TabIndex = 20
        Me.LabelFOSC.Text = "50.000000 MHz"
        '
        'LabelFP
        '
        Me.LabelFP.AutoSize = True
        Me.LabelFP.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.LabelFP.Location = New System.Drawing.Point(753, 54)
        Me.LabelFP.Name = "LabelFP"
        Me.LabelFP.Size = New System.Drawing.Size(31, 15)
        Me.LabelFP.TabIndex = 19
        Me.LabelFP.Text = "150"
        '
        'LabelFIN
        '
        Me.LabelFIN.AutoSize = True
        Me.LabelFIN.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.LabelFIN.Location = New System.Drawing.Point(22, 78)
        Me.LabelFIN.Name = "LabelFIN"
        Me.LabelFIN.Size = New System.Drawing.Size(84, 15)
        Me.LabelFIN.TabIndex = 18
        Me.LabelFIN.Text = "2.2200 MHz"
        '
        'LabelPllDiv
        '
        Me.LabelPllDiv.AutoSize = True
        Me.LabelPllDiv.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.LabelPllDiv.Location = New System.Drawing.Point(392, 79)
        Me.LabelPllDiv.Name = "LabelPllDiv"
        Me.LabelPllDiv.Size = New System.Drawing.Size(31, 15)
        Me.LabelPllDiv.TabIndex = 16
        Me.LabelPllDiv.Text = "512"
        '
        'TrackBarDIV
        '
        Me.TrackBarDIV.Location = New System.Drawing.Point(102, 134)
        Me.TrackBarDIV.Maximum = 513
        Me.TrackBarDIV.Minimum = 2
        Me.TrackBarDIV.Name = "TrackBarDIV"
        Me.TrackBarDIV.Size = New System.Drawing.Size(659, 45)
        Me.TrackBarDIV.TabIndex = 14
        Me.TrackBarDIV.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TrackBarDIV.Value = 50
        '
        'NumericUpDownPRE
        '
        Me.NumericUpDownPRE.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.NumericUpDownPRE.Location = New System.Drawing.Point(227, 77)
        Me.NumericUpDownPRE.Maximum = New Decimal(New Integer() {33, 0, 0, 0})
        Me.NumericUpDownPRE.Minimum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.NumericUpDownPRE.Name = "NumericUpDownPRE"
        Me.NumericUpDownPRE.Size = New System.Drawing.Size(45, 22)
        Me.NumericUpDownPRE.TabIndex = 13
        Me.NumericUpDownPRE.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDownPRE.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'ComboBoxPOST
        '
        Me.ComboBoxPOST.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.ComboBoxPOST.FormattingEnabled = True
        Me.ComboBoxPOST.Location = New System.Drawing.Point(554, 76)
        Me.ComboBoxPOST.Name = "ComboBoxPOST"
        Me.ComboBoxPOST.Size = New System.Drawing.Size(32, 24)
        Me.ComboBoxPOST.TabIndex = 10
        Me.ComboBoxPOST.Text = "8"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label7.Location = New System.Drawing.Point(160, 79)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(68, 15)
        Me.Label7.TabIndex = 1
        Me.Label7.Text = "PLLPRE :"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label15.Location = New System.Drawing.Point(724, 42)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(23, 15)
        Me.Label15.TabIndex = 7
        Me.Label15.Text = "Fp"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label11.Location = New System.Drawing.Point(478, 79)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(76, 15)
        Me.Label11.TabIndex = 3
        Me.Label11.Text = "PLLPOST :"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label10.Location = New System.Drawing.Point(326, 79)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(64, 15)
        Me.Label10.TabIndex = 2
        Me.Label10.Text = "PLLDIV *"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label14.Location = New System.Drawing.Point(434, 62)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(36, 15)
        Me.Label14.TabIndex = 6
        Me.Label14.Text = "Fvco"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label13.Location = New System.Drawing.Point(279, 62)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(32, 15)
        Me.Label13.TabIndex = 5
        Me.Label13.Text = "Fref"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label12.Location = New System.Drawing.Point(123, 62)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(27, 15)
        Me.Label12.TabIndex = 4
        Me.Label12.Text = "Fin"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label16.Location = New System.Drawing.Point(710, 70)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(37, 15)
        Me.Label16.TabIndex = 8
        Me.Label16.Text = "Fosc"
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.BackgroundImage = CType(resources.GetObject("PictureBox2.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox2.Location = New System.Drawing.Point(112, 21)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(638, 109)
        Me.PictureBox2.TabIndex = 33
        Me.PictureBox2.TabStop = False
        '
        'TabPageT16
        '
        Me.TabPageT16.BackColor = System.Drawing.Color.Thistle
        Me.TabPageT16.Controls.Add(Me.GroupBoxCurFr)
        Me.TabPageT16.Controls.Add(Me.GroupBoxMinFr)
        Me.TabPageT16.Controls.Add(Me.GroupBoxMaxFr)
        Me.TabPageT16.Controls.Add(Me.GroupBoxMaxTime)
        Me.TabPageT16.Controls.Add(Me.GroupBoxCurTime)
        Me.TabPageT16.Controls.Add(Me.GroupBoxMinTime)
        Me.TabPageT16.Controls.Add(Me.ButtonCopy)
        Me.TabPageT16.Controls.Add(Me.ButtonMi100)
        Me.TabPageT16.Controls.Add(Me.ButtonPl100)
        Me.TabPageT16.Controls.Add(Me.ButtonVidT)
        Me.TabPageT16.Controls.Add(Me.ButtonVidFr)
        Me.TabPageT16.Controls.Add(Me.TextBoxOut)
        Me.TabPageT16.Controls.Add(Me.ButtonMi10)
        Me.TabPageT16.Controls.Add(Me.ButtonMi1)
        Me.TabPageT16.Controls.Add(Me.ButtonPl10)
        Me.TabPageT16.Controls.Add(Me.ButtonPl1)
        Me.TabPageT16.Controls.Add(Me.LabelCurPR)
        Me.TabPageT16.Controls.Add(Me.Label2)
        Me.TabPageT16.Controls.Add(Me.Label1)
        Me.TabPageT16.Controls.Add(Me.TrackBarPR)
        Me.TabPageT16.Controls.Add(Me.GroupBoxPres)
        Me.TabPageT16.Controls.Add(Me.GroupBoxMode)
        Me.TabPageT16.Controls.Add(Me.GroupBoxTimers)
        Me.TabPageT16.Location = New System.Drawing.Point(4, 22)
        Me.TabPageT16.Name = "TabPageT16"
        Me.TabPageT16.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageT16.Size = New System.Drawing.Size(880, 289)
        Me.TabPageT16.TabIndex = 0
        Me.TabPageT16.Text = "TIMERS 16bit"
        '
        'GroupBoxCurFr
        '
        Me.GroupBoxCurFr.Controls.Add(Me.TextBoxCurFr)
        Me.GroupBoxCurFr.Location = New System.Drawing.Point(415, 148)
        Me.GroupBoxCurFr.Name = "GroupBoxCurFr"
        Me.GroupBoxCurFr.Size = New System.Drawing.Size(154, 49)
        Me.GroupBoxCurFr.TabIndex = 76
        Me.GroupBoxCurFr.TabStop = False
        Me.GroupBoxCurFr.Text = "Current Frequency"
        '
        'TextBoxCurFr
        '
        Me.TextBoxCurFr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBoxCurFr.Location = New System.Drawing.Point(20, 19)
        Me.TextBoxCurFr.Name = "TextBoxCurFr"
        Me.TextBoxCurFr.Size = New System.Drawing.Size(110, 21)
        Me.TextBoxCurFr.TabIndex = 32
        Me.TextBoxCurFr.Text = "#0.##########"
        Me.TextBoxCurFr.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBoxMinFr
        '
        Me.GroupBoxMinFr.Controls.Add(Me.TextBoxMinFR)
        Me.GroupBoxMinFr.Location = New System.Drawing.Point(603, 148)
        Me.GroupBoxMinFr.Name = "GroupBoxMinFr"
        Me.GroupBoxMinFr.Size = New System.Drawing.Size(154, 49)
        Me.GroupBoxMinFr.TabIndex = 76
        Me.GroupBoxMinFr.TabStop = False
        Me.GroupBoxMinFr.Text = "MIN Frequency"
        '
        'TextBoxMinFR
        '
        Me.TextBoxMinFR.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBoxMinFR.Location = New System.Drawing.Point(21, 18)
        Me.TextBoxMinFR.Name = "TextBoxMinFR"
        Me.TextBoxMinFR.Size = New System.Drawing.Size(115, 21)
        Me.TextBoxMinFR.TabIndex = 35
        Me.TextBoxMinFR.Text = "#0.##########"
        Me.TextBoxMinFR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBoxMaxFr
        '
        Me.GroupBoxMaxFr.Controls.Add(Me.TextBoxMaxFr)
        Me.GroupBoxMaxFr.Location = New System.Drawing.Point(230, 148)
        Me.GroupBoxMaxFr.Name = "GroupBoxMaxFr"
        Me.GroupBoxMaxFr.Size = New System.Drawing.Size(154, 49)
        Me.GroupBoxMaxFr.TabIndex = 75
        Me.GroupBoxMaxFr.TabStop = False
        Me.GroupBoxMaxFr.Text = "MAX Frequency"
        '
        'TextBoxMaxFr
        '
        Me.TextBoxMaxFr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBoxMaxFr.Location = New System.Drawing.Point(19, 18)
        Me.TextBoxMaxFr.Name = "TextBoxMaxFr"
        Me.TextBoxMaxFr.Size = New System.Drawing.Size(110, 21)
        Me.TextBoxMaxFr.TabIndex = 34
        Me.TextBoxMaxFr.Text = "#0.##########"
        Me.TextBoxMaxFr.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBoxMaxTime
        '
        Me.GroupBoxMaxTime.Controls.Add(Me.TextBoxMaxT)
        Me.GroupBoxMaxTime.Location = New System.Drawing.Point(603, 203)
        Me.GroupBoxMaxTime.Name = "GroupBoxMaxTime"
        Me.GroupBoxMaxTime.Size = New System.Drawing.Size(154, 49)
        Me.GroupBoxMaxTime.TabIndex = 75
        Me.GroupBoxMaxTime.TabStop = False
        Me.GroupBoxMaxTime.Text = "MAX Time"
        '
        'TextBoxMaxT
        '
        Me.TextBoxMaxT.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBoxMaxT.Location = New System.Drawing.Point(21, 17)
        Me.TextBoxMaxT.Name = "TextBoxMaxT"
        Me.TextBoxMaxT.Size = New System.Drawing.Size(115, 21)
        Me.TextBoxMaxT.TabIndex = 39
        Me.TextBoxMaxT.Text = "#0.##########"
        Me.TextBoxMaxT.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBoxCurTime
        '
        Me.GroupBoxCurTime.Controls.Add(Me.TextBoxCurT)
        Me.GroupBoxCurTime.Location = New System.Drawing.Point(415, 203)
        Me.GroupBoxCurTime.Name = "GroupBoxCurTime"
        Me.GroupBoxCurTime.Size = New System.Drawing.Size(154, 49)
        Me.GroupBoxCurTime.TabIndex = 75
        Me.GroupBoxCurTime.TabStop = False
        Me.GroupBoxCurTime.Text = "Current Time"
        '
        'TextBoxCurT
        '
        Me.TextBoxCurT.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TextBoxCurT.Location = New System.Drawing.Point(20, 17)
        Me.TextBoxCurT.Name = "TextBoxCurT"
        Me.TextBoxCurT.Size = New System.Drawing.Size(110, 21)
        Me.TextBoxCurT.TabIndex = 38
        Me.TextBoxCurT.Text = "#0.##########"
        Me.TextBoxCurT.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBoxMinTime
        '
        Me.GroupBoxMinTime.Controls.Add(Me.TextBoxMinT)
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
    End Sub

End Class
