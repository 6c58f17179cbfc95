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
        Me.LabelBaudR1 = New System.Windows.Forms.Label
        Me.LabelBaudErr1 = New System.Windows.Forms.Label
        Me.RadioButtonBRGH1 = New System.Windows.Forms.RadioButton
        Me.GroupBox16 = New System.Windows.Forms.GroupBox
        Me.LabelBRG0 = New System.Windows.Forms.Label
        Me.LabelBaudR0 = New System.Windows.Forms.Label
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
        Me.ComboBoxDOZE.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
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
        Me.ComboBoxPOST.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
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

    ' Frequency units run Hz, kHz, MHz and time units S, mS, uS, nS, each from 1 as in MyVar.
    Private ReadOnly FreqNames() As String = {"", "Hz", "kHz", "MHz"}
    ''' <summary>
    ''' Index 0 of each unit list is an empty placeholder, so a unit code from MyVar indexes its
    ''' caption directly and NextUnit's cycle skips index 0.
    ''' </summary>
    Private ReadOnly TimeNames() As String = {"", "S", "mS", "uS", "nS"}
    ''' <summary>
    ''' Each of the 26 dividers is a primary prescaler (1, 4, 16 or 64) times a secondary one (1 to
    ''' 8): 12 is 4 × 3, 448 is 64 × 7. They pair by position with the radios SpiRadios returns, so
    ''' the two lists must keep the same order and length.
    ''' </summary>
    Private ReadOnly SpiDividers() As Integer = {1, 2, 3, 4, 5, 6, 7, 8, 12, 16, 20, 24, 28, 32, 48, 64, 80, 96, 112, 128, 192, 256, 320, 384, 448, 512}
    ' The last good frequency typed for each timer tab's external pin, in Hz.
    Private ExtFreqT16 As Double = 70000000
    Private ExtFreqT32 As Double = 70000000

    ''' <summary>
    ''' The combo lists are filled before any SelectedIndex is set, because setting an index on an
    ''' empty list throws. Everything here runs while MyVar.Init is still False, so the change
    ''' handlers fired by these assignments and by the Reset calls compute nothing. Setting Init and
    ''' then calling ShowChoice does one full computation with every control already in place.
    ''' </summary>
    Private Sub FormMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ComboBoxType.Items.AddRange(New Object() {"PIC24F 16MIPS", "PIC24H 40MIPS", "PIC24E 70MIPS"})
        ComboBoxPOST.Items.AddRange(New Object() {"2", "4", "8"})
        ComboBoxDOZE.Items.AddRange(New Object() {"1:1", "1:2", "1:4", "1:8", "1:16", "1:32", "1:64", "1:128"})
        ComboBoxSource.Items.AddRange(New Object() {"Fp", "TxCK"})
        ComboBoxSourceX.Items.AddRange(New Object() {"Fp", "TxCK"})
        ComboBoxUARTSp.Items.AddRange(New Object() {"1200", "2400", "4800", "9600", "19200", "38400", "57600", "115200", "230400", "250000 DMX512", "460800", "921600"})
        ComboBoxUMode.Items.AddRange(New Object() {"8-Bit, NO Parity", "8-Bit, EVEN Parity", "8-Bit, ODD Parity", "9-Bit, NO Parity"})
        ComboBoxSPIMode.Items.AddRange(New Object() {"Master", "Slave"})
        ComboBoxSPISS.Items.AddRange(New Object() {"Disable", "Enable"})
        ComboPwmTimer.Items.AddRange(New Object() {"TMR2", "TMR3"})

        ' CalcAll maps the family back as SelectedIndex + 1, so the family codes in MyVar are
        ' taken to run from 1 in the same order as these three items.
        ComboBoxType.SelectedIndex = MyVar.MIPS70 - 1
        MyVar.VidMainFr = MyVar.mHz
        MyVar.VidF = MyVar.Hz
        MyVar.VidT = MyVar.Sec
        MyVar.VidFXY = MyVar.Hz
        MyVar.VidTXY = MyVar.Sec
        MyVar.VidFrSPI = MyVar.mHz
        MyVar.VidFrePwm = MyVar.Hz
        MyVar.VidPerPWM = MyVar.Sec
        RadioButtonT1.Checked = True
        ComboBoxSource.SelectedIndex = 0
        ComboBoxPrescaler.SelectedIndex = 0
        RadioButtonT23.Checked = True
        ComboBoxSourceX.SelectedIndex = 0
        ComboBoxPrescalerX.SelectedIndex = 0
        ' The Reset calls only set controls. Their change events are ignored until Init is set, so
        ' they must run before ShowChoice.
        ResetOsc()
        ResetUART()
        ResetSPI()
        ResetPWM()
        MyVar.Init = True
        ShowChoice()
    End Sub

    Private Sub FormMain_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles Me.FormClosed
        ' A form made anew after this one must be built before its handlers work again.
        MyVar.Init = False
    End Sub

#Region "Shared helpers"
    ''' <summary>
    ''' Shows a frequency in Hz, or a time in seconds, in the unit given: to six significant digits,
    ''' or in the format given.
    ''' </summary>
    Private Function InUnit(ByVal value As Double, ByVal unit As Byte, ByVal isTime As Boolean, Optional ByVal format As String = Nothing) As String
        ' The unit's distance from the base unit sets the power of 1000. With Hz numbered 1 and
        ' kHz 2, a frequency of 2500 Hz in kHz becomes 2500 / 1000 = 2.5. With S numbered 1 and mS
        ' 2, a time of 0.002 S in mS becomes 0.002 × 1000 = 2.
        value = If(isTime, value * 1000 ^ (unit - MyVar.Sec), value / 1000 ^ (unit - MyVar.Hz))
        If format IsNot Nothing Then Return value.ToString(format)
        ' Zero, infinity and NaN are printed as they stand, because Log10 of them gives no finite
        ' exponent and CInt would fail on the next line.
        If value = 0 OrElse Double.IsInfinity(value) OrElse Double.IsNaN(value) Then Return value.ToString()
        ' The decimals are chosen so that six significant digits remain. For 1234.5678 the
        ' exponent is 3, which leaves 2 decimals and gives 1234.57. For 0.000123456 the exponent
        ' is -4, which leaves 9 decimals. For 1234567 the count would be -1; it is clamped to 0,
        ' so whole digits are never cut. The upper bound of 15 is the most Math.Round accepts.
        Dim digits As Integer = 5 - CInt(Math.Floor(Math.Log10(Math.Abs(value))))
        Return Math.Round(value, Math.Max(0, Math.Min(15, digits))).ToString("0.###############")
    End Function

    ''' <summary>
    ''' Steps a unit button to its next unit, Hz, kHz, MHz or S, mS, uS, nS, and from the last back to the first.
    ''' </summary>
    Private Sub NextUnit(ByRef unit As Byte, ByVal button As Button, ByVal isTime As Boolean)
        Dim names() As String = If(isTime, TimeNames, FreqNames)
        ' The number of units is names.Length - 1, which is 3 for frequency and 4 for time.
        ' Stepping with Mod wraps the last unit to the first: MHz (3) gives 3 Mod 3 + 1 = 1, which
        ' is Hz. This relies on unit codes starting at 1.
        unit = CByte(unit Mod (names.Length - 1) + 1)
        button.Text = names(unit)
    End Sub

    ''' <summary>
    ''' One register line in the chosen compiler's syntax: a 16-bit binary value, or a plain number.
    ''' </summary>
    Private Function RegLine(ByVal name As String, ByVal value As Integer, Optional ByVal binary As Boolean = True) As String
        Dim text As String = value.ToString()
        ' The binary prefix is picked by MyVar.Compiler (1, 2 or 3 gives "&b", "0b" or "%"), and
        ' the digits are left-padded to 16. For example, 5 becomes 0000000000000101 after the
        ' prefix. The code order matches the compiler names shown in ShowChoice.
        If binary Then text = New String() {"", "&b", "0b", "%"}(MyVar.Compiler) & Convert.ToString(value, 2).PadLeft(16, "0"c)
        ' Only the compiler coded Cc gets a trailing semicolon. Every line ends with CR LF, so the
        ' pieces can simply be joined into a multi-line text box.
        Return "    " & name & " = " & text & If(MyVar.Compiler = MyVar.Cc, ";", "") & vbCrLf
    End Function

    Private Function Comment(ByVal text As String) As String
        ' Gives a comment line in the same compiler's syntax as RegLine, so it can lead a block of
        ' register lines.
        Return If(MyVar.Compiler = MyVar.Cc, "//", "'") & "  " & text & vbCrLf
    End Function

    ''' <summary>
    ''' Reads a positive number; an empty, zero or non-numeric text returns False and leaves value as
    ''' it was.
    ''' </summary>
    Private Function ReadNumber(ByVal text As String, ByRef value As Double) As Boolean
        Dim number As Double
        ' "Not (number > 0)" also rejects NaN, because NaN fails every comparison. Parsing follows
        ' the current culture's number format.
        If Not Double.TryParse(text, number) OrElse Not (number > 0) OrElse Double.IsInfinity(number) Then Return False
        value = number
        Return True
    End Function

    ''' <summary>
    ''' The number, from 1, of the checked radio among those given; 0 when none is.
    ''' </summary>
    Private Function CheckedNr(ByVal ParamArray radios() As RadioButton) As Integer
        ' FindIndex returns -1 when no radio is checked, which gives 0. Otherwise the result is
        ' the position from 1, so the third radio gives 3.
        Return Array.FindIndex(radios, Function(r) r.Checked) + 1
    End Function

    ''' <summary>
    ''' Moves a track bar by the step on the button's caption ("&lt;-10", "10-&gt;", "-1", "+1"),
    ''' stopping at its ends.
    ''' </summary>
    Private Sub MoveTrack(ByVal track As TrackBar, ByVal button As Object)
        ' The caption is reduced to a signed number: "<-10" becomes "-10", "10->" becomes "10" and
        ' "+1" becomes "1". Val then reads it.
        Dim delta As Integer = CInt(Val(CType(button, Button).Text.Replace("<-", "-").Replace("->", "").Replace("+", "")))
        ' The value is clamped to the bar's range, because TrackBar.Value throws outside
        ' Minimum..Maximum. Changing it raises ValueChanged, so the owning tab recomputes through
        ' its own handler.
        track.Value = Math.Max(track.Minimum, Math.Min(track.Maximum, track.Value + delta))
    End Sub
#End Region

#Region "Compiler, language and status bar"
    ''' <summary>
    ''' Shows the choice of the welcome dialog: captions, flag, compiler name and every tab's code.
    ''' </summary>
    Private Sub ShowChoice()
        ' Captions are refreshed first, then CalcAll rebuilds every tab's code with the
        ' MyVar.Compiler value that the dialog may have changed.
        MyLanguage.RefreshLanguage()
        ' Compiler code 0 has no name, so only codes 1 to 3 give a label.
        LabelLang.Text = New String() {"", "Firewing Basic", """C"" Language", "MikroBasic"}(MyVar.Compiler)
        CalcAll()
    End Sub

    Private Sub LabelLang_Click(ByVal sender As Object, ByVal e As EventArgs) Handles LabelLang.Click, PictureENG.Click, PictureUKR.Click, PictureRUS.Click
        ' ShowDialog blocks until the welcome dialog closes, so ShowChoice sees the language and
        ' compiler chosen there.
        WelcomeForm.ShowDialog()
        ShowChoice()
    End Sub

    Private Sub ToolStripStatusLabel3_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripStatusLabel3.Click
        MsgBox("PIC24 Calculator" & vbCrLf & ToolStripStatusLabelVers.Text, MsgBoxStyle.Information, ToolStripStatusLabel3.Text)
    End Sub

    Private Sub ToolStripStatusLabel6_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripStatusLabel6.Click
        Me.Close()
    End Sub

    Private Sub ButtonCopy_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonCopy.Click, ButtonCopy32.Click, ButtonCopyOsc.Click, ButtonCopyUART.Click, ButtonCopySPI.Click, ButtonCopyPWM.Click
        ' The two arrays pair by position: the sender's index among the buttons picks the text box
        ' with the same index. A new tab's copy button needs its box added at the same place.
        Dim buttons() As Button = {ButtonCopy, ButtonCopy32, ButtonCopyOsc, ButtonCopyUART, ButtonCopySPI, ButtonCopyPWM}
        Dim boxes() As TextBox = {TextBoxOut, TextBoxOutXY, TextBoxOscilator, TextBoxUART, TextBoxSPI, TextBoxPWM}
        Clipboard.SetText(boxes(Array.IndexOf(buttons, sender)).Text)
    End Sub
#End Region

#Region "Chip type and Fosc"
    ''' <summary>
    ''' Takes the chip family, then recomputes the oscillator tab, Fosc and every tab from it.
    ''' </summary>
    Private Sub CalcAll()
        ' TypePic must be set before CalcOsc, which reads it for the nominal FRC frequency, the
        ' tuning step and the Fvco range.
        MyVar.TypePic = CByte(ComboBoxType.SelectedIndex + 1)
        LabelFrMax.Text = "Max Frequency " & New Integer() {32, 80, 140}(ComboBoxType.SelectedIndex) & "MHz"
        ' CalcOsc runs before ReadFosc so that the "Internal" choice reads a freshly computed
        ' MyVar.Fosc.
        CalcOsc()
        ReadFosc()
    End Sub

    ''' <summary>
    ''' Fosc from the checked radio: a preset, the oscillator tab's Fosc, or the typed number in the
    ''' unit on ButtonVidMainFr. A typed number that isn't one keeps the last good Fosc.
    ''' </summary>
    Private Sub ReadFosc()
        Dim hz As Double
        If RadioMan.Checked Then
            ' A manual entry that ReadNumber rejects leaves FreqIN and every tab as they were.
            If Not ReadNumber(TextBoxFrIN.Text, hz) Then Exit Sub
            ' The typed number is scaled from its unit to Hz: 64 with the unit at MHz gives 64 ×
            ' 1000² = 64,000,000.
            hz *= 1000 ^ (MyVar.VidMainFr - MyVar.Hz)
        ElseIf RadioInt.Checked Then
            hz = MyVar.Fosc
        Else
            For Each preset As RadioButton In New RadioButton() {Radio80m, Radio100m, Radio120m, Radio135m}
                ' Val reads the leading number of the caption, so "140 MHz" gives 140,000,000. If
                ' no preset is checked, hz stays 0 and the range test below exits.
                If preset.Checked Then hz = Val(preset.Text) * 1000000
            Next
        End If
        ' FreqIN is a UInteger, so anything below 1 Hz or beyond its range is dropped, and the
        ' last good Fosc stays. CUInt rounds a fraction to the nearest whole Hz.
        If hz < 1 OrElse hz > UInteger.MaxValue Then Exit Sub
        MyVar.FreqIN = CUInt(hz)
        ' For preset and internal sources the box shows the Fosc in use. Writing it raises
        ' TextChanged, but that handler acts only in manual mode, so this cannot loop back.
        If Not RadioMan.Checked Then TextBoxFrIN.Text = InUnit(MyVar.FreqIN, MyVar.VidMainFr, False)
        ' Fp is half of Fosc: 64,000,000 Hz shows as "Fp=32.0000MHz".
        LabelFrFP.Text = "Fp=" & (MyVar.FreqIN / 2000000).ToString("0.0000") & "MHz"
        CalcTabs()
    End Sub

    ''' <summary>
    ''' Every tab derives its clock from MyVar.FreqIN / 2, so all of them are rebuilt whenever Fosc
    ''' changes.
    ''' </summary>
    Private Sub CalcTabs()
        CalcTimers()
        CalcTimers32()
        CalcUART()
        CalcSPI()
        CalcPWM()
    End Sub

    Private Sub ComboBoxType_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ComboBoxType.SelectedIndexChanged
        ' During Load the index is set before Init, so this stays quiet until the form is built.
        If MyVar.Init Then CalcAll()
    End Sub

    Private Sub Fosc_Changed(ByVal sender As Object, ByVal e As EventArgs) Handles Radio80m.CheckedChanged, Radio100m.CheckedChanged, Radio120m.CheckedChanged, Radio135m.CheckedChanged, RadioInt.CheckedChanged, RadioMan.CheckedChanged
        ' CheckedChanged fires for the radio being unchecked as well as the one being checked.
        ' Acting only on the checked one reads Fosc once per switch.
        If MyVar.Init AndAlso CType(sender, RadioButton).Checked Then ReadFosc()
    End Sub

    Private Sub TextBoxFrIN_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TextBoxFrIN.TextChanged
        If MyVar.Init AndAlso RadioMan.Checked Then ReadFosc()
    End Sub

    ''' <summary>
    ''' Each tab's unit button steps its own unit; the tabs are then written again in the units in force.
    ''' </summary>
    Private Sub ButtonUnit_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonVidFr.Click, ButtonVidT.Click, ButtonVidFrXY.Click, ButtonVidTXY.Click, ButtonVidFrSPI.Click, ButtonVidFrPWM.Click, ButtonVidPerPWM.Click
        ' The unit codes live in MyVar and are passed ByRef, so the new unit is in force before
        ' CalcTabs writes the values. Only the clicked button's unit moves.
        If sender Is ButtonVidFr Then NextUnit(MyVar.VidF, ButtonVidFr, False)
        If sender Is ButtonVidT Then NextUnit(MyVar.VidT, ButtonVidT, True)
        If sender Is ButtonVidFrXY Then NextUnit(MyVar.VidFXY, ButtonVidFrXY, False)
        If sender Is ButtonVidTXY Then NextUnit(MyVar.VidTXY, ButtonVidTXY, True)
        If sender Is ButtonVidFrSPI Then NextUnit(MyVar.VidFrSPI, ButtonVidFrSPI, False)
        If sender Is ButtonVidFrPWM Then NextUnit(MyVar.VidFrePwm, ButtonVidFrPWM, False)
        If sender Is ButtonVidPerPWM Then NextUnit(MyVar.VidPerPWM, ButtonVidPerPWM, True)
        ' All tabs are rewritten, not just the sender's, which keeps the code text in step with
        ' every unit caption.
        CalcTabs()
    End Sub

    Private Sub ButtonVidMainFr_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonVidMainFr.Click
        NextUnit(MyVar.VidMainFr, ButtonVidMainFr, False)
        ' In manual mode the typed number is reread in the new unit, so "64" at MHz becomes 64 Hz
        ' after the step to Hz. For the other sources the box is rewritten in the new unit and
        ' Fosc itself does not change.
        ReadFosc()
    End Sub
#End Region

#Region "INT. OSC."
    ''' <summary>
    ''' FRC tuned by TUN, then PLLPRE (N1), PLLDIV (M), PLLPOST (N2) and DOZE, with CLKDIV, PLLFBD and
    ''' OSCTUN as code.
    ''' </summary>
    Private Sub CalcOsc()
        ' The tuning control runs from -32 to 31, and each step moves the FRC by a fixed fraction
        ' of its nominal value.
        Dim tun As Integer = CInt(NumericUpDownFIN.Value)
        Dim nominal As Single = If(MyVar.TypePic = MyVar.MIPS16, 8000000, 7370000)
        Dim tunStep As Single = If(MyVar.TypePic = MyVar.MIPS40, 0.00375!, 0.00047!)
        ' With the defaults (FRC 7,370,000 Hz, tuning 0, PLLPRE 2, PLLDIV 76, PLLPOST 2), the
        ' chain gives Fin 7.37 MHz, Fref 3.685 MHz, Fvco 280.06 MHz, Fosc 140.03 MHz and Fp 70.015
        ' MHz.
        MyVar.Fin = nominal * (1 + tun * tunStep)
        MyVar.ValuePRE = CByte(NumericUpDownPRE.Value)
        MyVar.Fref = MyVar.Fin / MyVar.ValuePRE
        MyVar.ValueDIV = CUShort(TrackBarDIV.Value)
        MyVar.Fvco = MyVar.Fref * MyVar.ValueDIV
        ' The post-divider items 2, 4 and 8 are powers of two, so 2 shifted by the index gives
        ' them directly.
        MyVar.ValuePOST = CByte(2 << ComboBoxPOST.SelectedIndex)
        MyVar.Fosc = MyVar.Fvco / MyVar.ValuePOST
        MyVar.Fp = MyVar.Fosc / 2
        MyVar.DOZE = CByte(ComboBoxDOZE.SelectedIndex)
        ' The DOZE ratio is 2 to the power of the item index: index 7 ("1:128") gives 128. DOZEN
        ' is set only for ratios above 1:1.
        MyVar.ValueDOZE = CByte(1 << MyVar.DOZE)
        MyVar.DOZEN = If(MyVar.DOZE > 0, 1, 0)
        MyVar.Fcy = MyVar.Fp / MyVar.ValueDOZE
        ' The PLLPOST field codes for ÷2, ÷4 and ÷8 are 0, 1 and 3, so code 2 is never produced.
        Dim pllPost As Integer = New Integer() {0, 1, 3}(ComboBoxPOST.SelectedIndex)
        ' CLKDIV packs DOZE into bits 12-14, DOZEN into bit 11, the PLLPOST code into bits 6-7 and
        ' PLLPRE - 2 into the low bits. For example, DOZE 1:4, ÷8 and PLLPRE 3 give &H2000 | &H800
        ' | &HC0 | 1 = &H28C1.
        MyVar.CLKDIV = CUShort(CInt(MyVar.DOZE) << 12 Or CInt(MyVar.DOZEN) << 11 Or pllPost << 6 Or (MyVar.ValuePRE - 2))
        ' The low 6 bits keep the two's-complement form of a negative tuning: -1 becomes &H3F, and
        ' 5 stays 5.
        MyVar.OSCTUN = CUShort(tun And &H3F)

        LabelMaxFref.Text = "(0.8-8MHz)"
        LabelMaxFvco.Text = If(MyVar.TypePic = MyVar.MIPS40, "(100-200MHz)", "(120-340MHz)")
        LabelPllDiv.Text = MyVar.ValueDIV.ToString()
        LabelFIN.Text = (MyVar.Fin / 1000000).ToString("0.0000") & " MHz"
        LabelFREF.Text = (MyVar.Fref / 1000000).ToString("0.0000") & " MHz"
        LabelFVCO.Text = (MyVar.Fvco / 1000000).ToString("0.0000") & " MHz"
        LabelFOSC.Text = (MyVar.Fosc / 1000000).ToString("0.000000") & " MHz"
        LabelFP.Text = (MyVar.Fp / 1000000).ToString("0.0000") & " MHz"
        LabelFCY.Text = (MyVar.Fcy / 1000000).ToString("0.0000") & " MHz"
        ' PLLFBD holds the multiplier minus 2, so the track bar's minimum of 2 writes 0.
        TextBoxOscilator.Text = Comment("Fosc = " & LabelFOSC.Text) & Comment("Fcy = " & LabelFCY.Text) &
            RegLine("CLKDIV", MyVar.CLKDIV) & RegLine("PLLFBD", MyVar.ValueDIV - 2) & RegLine("OSCTUN", MyVar.OSCTUN)
    End Sub

    Private Sub ResetOsc()
        ' Each assignment raises a change event. Once Init is set, Osc_Changed recomputes, and a
        ' control that already holds the reset value raises nothing.
        NumericUpDownFIN.Value = 0
        NumericUpDownPRE.Value = 2
        TrackBarDIV.Value = 76
        ComboBoxPOST.SelectedIndex = 0
        ComboBoxDOZE.SelectedIndex = 0
    End Sub

    Private Sub Osc_Changed(ByVal sender As Object, ByVal e As EventArgs) Handles NumericUpDownFIN.ValueChanged, NumericUpDownPRE.ValueChanged, TrackBarDIV.ValueChanged, ComboBoxPOST.SelectedIndexChanged, ComboBoxDOZE.SelectedIndexChanged
        ' CalcOsc always runs. Fosc and the other tabs follow only when Fosc comes from the
        ' internal oscillator, because ReadFosc reads MyVar.Fosc in that case.
        If Not MyVar.Init Then Exit Sub
        CalcOsc()
        If RadioInt.Checked Then ReadFosc()
    End Sub

    Private Sub ButtonDiv_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonDivMIN.Click, ButtonDivPL.Click
        MoveTrack(TrackBarDIV, sender)
    End Sub

    Private Sub ButtonResetOsc_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonResetOsc.Click
        ResetOsc()
    End Sub
#End Region

#Region "TIMERS 16bit"
    ''' <summary>
    ''' Timer n counts 0..PR at clock / prescaler, so it repeats every (PR + 1) / FreqTimers.
    ''' </summary>
    Private Sub CalcTimers()
        ' The result is the timer number from 1 to 9, and it names the registers written below.
        Dim n As Integer = CheckedNr(RadioButtonT1, RadioButtonT2, RadioButtonT3, RadioButtonT4, RadioButtonT5, RadioButtonT6, RadioButtonT7, RadioButtonT8, RadioButtonT9)
        Dim external As Boolean = ComboBoxSource.SelectedIndex = 1
        ' The prescaler list runs opposite to the register code: list index 0 gives code 3.
        Dim code As Integer = 3 - ComboBoxPrescaler.SelectedIndex
        ' With an external clock, a rejected entry keeps the last good ExtFreqT16. Otherwise the
        ' box shows Fp in Hz. Writing that text raises TextChanged, which calls this method again
        ' once Init is set.
        If external Then ReadNumber(TextBoxFrT16IN.Text, ExtFreqT16) Else TextBoxFrT16IN.Text = (MyVar.FreqIN / 2).ToString()
        MyVar.TimerNomer = CByte(n)
        ' The ratio is read from the text after its first two characters, so "1:64" gives 64.
        MyVar.Prescaler = CUShort(Val(Mid(ComboBoxPrescaler.Text, 3)))
        MyVar.FreqTimers = If(external, ExtFreqT16, MyVar.FreqIN / 2) / MyVar.Prescaler
        MyVar.PRValue = CUShort(TrackBarPR.Value)
        ' The count runs over PR + 1 values. For example, Fp 70,000,000 Hz with a prescaler of 64
        ' gives 1,093,750 Hz, and PR 10937 then gives 1,093,750 / 10938 ≈ 99.995 Hz.
        MyVar.CurFreq = MyVar.FreqTimers / (MyVar.PRValue + 1)
        MyVar.CurTimeSec = 1 / MyVar.CurFreq
        ' The maximum frequency corresponds to PR = 1 (two counts) and the minimum to PR = 65535
        ' (65536 counts). The times are their reciprocals, so the shortest time comes from the
        ' highest frequency.
        MyVar.MaxFreq = MyVar.FreqTimers / 2
        MyVar.MinFreq = MyVar.FreqTimers / 65536
        MyVar.MinTimeSec = 1 / MyVar.MaxFreq
        MyVar.MaxTimeSec = 1 / MyVar.MinFreq

        LabelCurPR.Text = "PR" & n & "=" & MyVar.PRValue.ToString("00000")
        TextBoxMaxFr.Text = InUnit(MyVar.MaxFreq, MyVar.VidF, False)
        TextBoxCurFr.Text = InUnit(MyVar.CurFreq, MyVar.VidF, False)
        TextBoxMinFR.Text = InUnit(MyVar.MinFreq, MyVar.VidF, False)
        TextBoxMinT.Text = InUnit(MyVar.MinTimeSec, MyVar.VidT, True)
        TextBoxCurT.Text = InUnit(MyVar.CurTimeSec, MyVar.VidT, True)
        TextBoxMaxT.Text = InUnit(MyVar.MaxTimeSec, MyVar.VidT, True)
        ' Bit 15 is set and the prescaler code goes into bits 4-5, so code 2 gives &H8020.
        Dim con As Integer = &H8000 Or code << 4
        ' An external clock sets bit 1, and for timer 1 alone bit 2 as well.
        If external Then con = con Or 2 Or If(n = 1, 4, 0)
        TextBoxOut.Text = Comment("Frequency = " & TextBoxCurFr.Text & " " & ButtonVidFr.Text) & Comment("Time = " & TextBoxCurT.Text & " " & ButtonVidT.Text) &
            RegLine("T" & n & "CON", con) & RegLine("PR" & n, MyVar.PRValue, False)
    End Sub

    Private Sub Timers_Changed(ByVal sender As Object, ByVal e As EventArgs) Handles RadioButtonT1.CheckedChanged, RadioButtonT2.CheckedChanged, RadioButtonT3.CheckedChanged, RadioButtonT4.CheckedChanged, RadioButtonT5.CheckedChanged,
        RadioButtonT6.CheckedChanged, RadioButtonT7.CheckedChanged, RadioButtonT8.CheckedChanged, RadioButtonT9.CheckedChanged,
        ComboBoxSource.SelectedIndexChanged, ComboBoxPrescaler.SelectedIndexChanged, TrackBarPR.ValueChanged, TextBoxFrT16IN.TextChanged
        If MyVar.Init Then CalcTimers()
    End Sub

    Private Sub ButtonPR_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonMi1.Click, ButtonMi10.Click, ButtonMi100.Click, ButtonPl1.Click, ButtonPl10.Click, ButtonPl100.Click
        MoveTrack(TrackBarPR, sender)
    End Sub
#End Region

#Region "TIMERS 32bit"
    ''' <summary>
    ''' Timers x/y count as one 32-bit timer, PRy:PRx, at the clock and prescaler of master x.
    ''' </summary>
    Private Sub CalcTimers32()
        ' The master timer is even (2, 4, 6 or 8), and its partner is x + 1, whose period register
        ' holds the upper word.
        Dim x As Integer = 2 * CheckedNr(RadioButtonT23, RadioButtonT45, RadioButtonT67, RadioButtonT89)
        Dim external As Boolean = ComboBoxSourceX.SelectedIndex = 1
        Dim code As Integer = 3 - ComboBoxPrescalerX.SelectedIndex
        If external Then ReadNumber(TextBoxFrT32IN.Text, ExtFreqT32) Else TextBoxFrT32IN.Text = (MyVar.FreqIN / 2).ToString()
        MyVar.TimerNomerXY = CByte(x)
        MyVar.PrescalerX = CUInt(Val(Mid(ComboBoxPrescalerX.Text, 3)))
        MyVar.FreqTimersX = If(external, ExtFreqT32, MyVar.FreqIN / 2) / MyVar.PrescalerX
        MyVar.PRValueX = CUInt(TrackBarPRX.Value)
        MyVar.PRValueY = CUInt(TrackBarPRY.Value)
        ' The 32-bit period joins the two words, PRy × 65536 + PRx, and is held in a ULong so the
        ' product cannot overflow. PRy 1 with PRx 0 gives 65536, which is a count of 65537.
        MyVar.PRValueXY = CULng(MyVar.PRValueY) * 65536 + MyVar.PRValueX
        MyVar.CurFreqX = MyVar.FreqTimersX / (MyVar.PRValueXY + 1)
        MyVar.CurTimeSecX = 1 / MyVar.CurFreqX
        MyVar.MaxFreqXY = MyVar.FreqTimersX / 2
        ' 4294967296 is 2^32, the longest count a 32-bit period allows.
        MyVar.MinFreqXY = MyVar.FreqTimersX / 4294967296.0
        MyVar.MinTimeSecXY = 1 / MyVar.MaxFreqXY
        MyVar.MaxTimeSecXY = 1 / MyVar.MinFreqXY

        LabelCurPRX.Text = "PR" & x & "=" & MyVar.PRValueX.ToString("00000")
        LabelCurPRY.Text = "PR" & x + 1 & "=" & MyVar.PRValueY.ToString("00000")
        TextBoxMaxFrXY.Text = InUnit(MyVar.MaxFreqXY, MyVar.VidFXY, False)
        TextBoxCurFrXY.Text = InUnit(MyVar.CurFreqX, MyVar.VidFXY, False)
        TextBoxMinFrXY.Text = InUnit(MyVar.MinFreqXY, MyVar.VidFXY, False)
        TextBoxMinTXY.Text = InUnit(MyVar.MinTimeSecXY, MyVar.VidTXY, True)
        TextBoxCurTXY.Text = InUnit(MyVar.CurTimeSecX, MyVar.VidTXY, True)
        TextBoxMaxTXY.Text = InUnit(MyVar.MaxTimeSecXY, MyVar.VidTXY, True)
        ' Bit 3 is set in addition to the 16-bit timer's fields, and the clock-source bit is set
        ' without the timer-1 exception.
        Dim con As Integer = &H8000 Or code << 4 Or 8 Or If(external, 2, 0)
        TextBoxOutXY.Text = Comment("Frequency = " & TextBoxCurFrXY.Text & " " & ButtonVidFrXY.Text) & Comment("Time = " & TextBoxCurTXY.Text & " " & ButtonVidTXY.Text) &
            RegLine("T" & x & "CON", con) & RegLine("PR" & x, MyVar.PRValueX, False) & RegLine("PR" & x + 1, MyVar.PRValueY, False)
    End Sub

    Private Sub Timers32_Changed(ByVal sender As Object, ByVal e As EventArgs) Handles RadioButtonT23.CheckedChanged, RadioButtonT45.CheckedChanged, RadioButtonT67.CheckedChanged, RadioButtonT89.CheckedChanged,
        ComboBoxSourceX.SelectedIndexChanged, ComboBoxPrescalerX.SelectedIndexChanged, TrackBarPRX.ValueChanged, TrackBarPRY.ValueChanged, TextBoxFrT32IN.TextChanged
        If MyVar.Init Then CalcTimers32()
    End Sub

    Private Sub ButtonPRX_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonMi1X.Click, ButtonMi10X.Click, ButtonMi100X.Click, ButtonPl1X.Click, ButtonPl10X.Click, ButtonPl100X.Click
        MoveTrack(TrackBarPRX, sender)
    End Sub

    Private Sub ButtonPRY_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonMi1Y.Click, ButtonMi10Y.Click, ButtonMi100Y.Click, ButtonPl1Y.Click, ButtonPl10Y.Click, ButtonPl100Y.Click
        MoveTrack(TrackBarPRY, sender)
    End Sub
#End Region

#Region "UART"
    ''' <summary>
    ''' One BRGH row from Fp: UxBRG = round(Fp / (divisor * rate)) - 1, the real rate and its error.
    ''' Returns False, and says so, when UxBRG falls outside 0..65535.
    ''' </summary>
    Private Function BaudRow(ByVal divisor As Integer, ByRef brg As UInteger, ByRef real As Integer, ByRef err As Double, ByVal labelBRG As Label, ByVal labelBaud As Label, ByVal labelErr As Label) As Boolean
        ' With Fp 70,000,000 Hz, 115200 baud and divisor 16: 70e6 / 1,843,200 = 37.98, which
        ' rounds to 38, so UxBRG is 37.
        Dim value As Double = Math.Round(MyVar.FreqIN / 2 / (divisor * CDbl(MyVar.BaudIN))) - 1
        labelBRG.Text = "UxBRG= " & value
        ' A negative value means the rate exceeds what UxBRG = 0 gives, and a value above 65535
        ' means the rate is too slow. The ByRef results are then left as they were, and the caller
        ' must check the return value.
        If value < 0 OrElse value > 65535 Then
            labelBaud.Text = "BAUD= out of range"
            labelErr.Text = "Err= ---"
            Return False
        End If
        brg = CUInt(value)
        ' The real rate is worked back from the whole UxBRG: 70e6 / (16 × 38) = 115,131.58 baud,
        ' which is shown as 115132 with an error of -0.06 %.
        Dim exact As Double = MyVar.FreqIN / 2 / (divisor * (brg + 1.0))
        real = CInt(exact)
        err = (exact - MyVar.BaudIN) / MyVar.BaudIN * 100
        labelBaud.Text = "BAUD= " & real
        labelErr.Text = "Err= " & err.ToString("0.00") & "%"
        Return True
    End Function

    Private Sub CalcUART()
        Dim rate As Double
        ' A rate outside 1..UInteger.MaxValue, or text that isn't a number, keeps the previous
        ' MyVar.BaudIN.
        If ReadNumber(TextBoxBaudIn.Text, rate) AndAlso rate >= 1 AndAlso rate <= UInteger.MaxValue Then MyVar.BaudIN = CUInt(rate)
        Dim x As Integer = CheckedNr(RadioButtonUa1, RadioButtonUa2, RadioButtonUa3, RadioButtonUa4)
        MyVar.UARTNr = CByte(x)
        ' Both BRGH rows are computed every time so they can be compared side by side. The checked
        ' row only decides which one goes into the code.
        Dim ok0 As Boolean = BaudRow(16, MyVar.BRG0, MyVar.BaudROZR0, MyVar.BaudErr0, LabelBRG0, LabelBaudR0, LabelBaudErr0)
        Dim ok1 As Boolean = BaudRow(4, MyVar.BRG1, MyVar.BaudROZR1, MyVar.BaudErr1, LabelBRG1, LabelBaudR1, LabelBaudErr1)
        MyVar.BRGH = If(RadioButtonBRGH1.Checked, 1, 0)
        MyVar.STSEL = If(RadioButtonStop2.Checked, 1, 0)
        MyVar.URXINV = If(RadioButtonRxL.Checked, 1, 0)
        MyVar.UTXINV = If(RadioButtonTxL.Checked, 1, 0)
        MyVar.PDSEL = CByte(ComboBoxUMode.SelectedIndex)

        ' UxMODE takes bit 15, the receive-invert flag in bit 4, BRGH in bit 3, the data/parity
        ' choice in bits 1-2 and the stop-bit choice in bit 0.
        Dim mode As Integer = &H8000 Or CInt(MyVar.URXINV) << 4 Or CInt(MyVar.BRGH) << 3 Or CInt(MyVar.PDSEL) << 1 Or MyVar.STSEL
        ' UxSTA takes the transmit-invert flag in bit 14 and bit 10 (&H400) set.
        Dim sta As Integer = CInt(MyVar.UTXINV) << 14 Or &H400
        ' A BRG line is written only when the chosen row's value fits 16 bits. Otherwise the
        ' comment says the rate cannot be reached.
        Dim reached As Boolean = If(MyVar.BRGH = 1, ok1, ok0)
        Dim text As String
        If reached Then
            text = Comment("BAUD " & MyVar.BaudIN & " -> " & If(MyVar.BRGH = 1, MyVar.BaudROZR1, MyVar.BaudROZR0) & ", Err= " & If(MyVar.BRGH = 1, MyVar.BaudErr1, MyVar.BaudErr0).ToString("0.00") & "%")
        Else
            text = Comment("BAUD " & MyVar.BaudIN & " can't be reached with BRGH=" & MyVar.BRGH)
        End If
        text &= RegLine("U" & x & "MODE", mode) & RegLine("U" & x & "STA", sta)
        If reached Then text &= RegLine("U" & x & "BRG", CInt(If(MyVar.BRGH = 1, MyVar.BRG1, MyVar.BRG0)), False)
        TextBoxUART.Text = text
    End Sub

    Private Sub ResetUART()
        RadioButtonUa1.Checked = True
        ' Selecting the item copies it into the baud box through its handler. The box is also set
        ' directly, because no event fires when 115200 is already selected.
        ComboBoxUARTSp.SelectedItem = "115200"
        TextBoxBaudIn.Text = "115200"
        RadioButtonBRGH0.Checked = True
        RadioButtonStop1.Checked = True
        RadioButtonRxH.Checked = True
        RadioButtonTxH.Checked = True
        ComboBoxUMode.SelectedIndex = 0
    End Sub

    Private Sub UART_Changed(ByVal sender As Object, ByVal e As EventArgs) Handles RadioButtonUa1.CheckedChanged, RadioButtonUa2.CheckedChanged, RadioButtonUa3.CheckedChanged, RadioButtonUa4.CheckedChanged,
        RadioButtonStop1.CheckedChanged, RadioButtonStop2.CheckedChanged, RadioButtonRxH.CheckedChanged, RadioButtonRxL.CheckedChanged, RadioButtonTxH.CheckedChanged, RadioButtonTxL.CheckedChanged,
        TextBoxBaudIn.TextChanged, ComboBoxUMode.SelectedIndexChanged
        If MyVar.Init Then CalcUART()
    End Sub

    Private Sub RadioButtonBRGH_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles RadioButtonBRGH0.CheckedChanged, RadioButtonBRGH1.CheckedChanged
        ' The two rows sit in separate group boxes, so checking one unchecks the other here.
        If CType(sender, RadioButton).Checked Then
            ' Setting the other radio to False raises its CheckedChanged with Checked False, and
            ' the If above ignores it.
            RadioButtonBRGH0.Checked = sender Is RadioButtonBRGH0
            RadioButtonBRGH1.Checked = sender Is RadioButtonBRGH1
            If MyVar.Init Then CalcUART()
        End If
    End Sub

    Private Sub ComboBoxUARTSp_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ComboBoxUARTSp.SelectedIndexChanged
        ' Only the number before the first space is kept, so "250000 DMX512" becomes 250000. The
        ' box's TextChanged then recomputes the UART tab.
        TextBoxBaudIn.Text = ComboBoxUARTSp.Text.Split(" "c)(0)
    End Sub

    Private Sub ButtonResetUART_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonResetUART.Click
        ResetUART()
    End Sub
#End Region

#Region "SPI"
    Private Function SpiRadios() As RadioButton()
        ' The position of each radio must match its divider in SpiDividers, because CalcSPI pairs
        ' them by index.
        Return New RadioButton() {RadioSPI1, RadioSPI2, RadioSPI3, RadioSPI4, RadioSPI5, RadioSPI6, RadioSPI7, RadioSPI8, RadioSPI12, RadioSPI16, RadioSPI20, RadioSPI24, RadioSPI28,
            RadioSPI32, RadioSPI48, RadioSPI64, RadioSPI80, RadioSPI96, RadioSPI112, RadioSPI128, RadioSPI192, RadioSPI256, RadioSPI320, RadioSPI384, RadioSPI448, RadioSPI512}
    End Function

    ''' <summary>
    ''' The 26 SPI clocks Fp / divider, each divider a primary (1, 4, 16, 64) times a secondary (1..8)
    ''' prescaler; the checked one goes into SPIxCON1.
    ''' </summary>
    Private Sub CalcSPI()
        Dim x As Integer = CheckedNr(RadioSpiN1, RadioSpiN2, RadioSpiN3, RadioSpiN4)
        MyVar.SPINr = CByte(x)
        MyVar.MODE16 = If(RadioSPI16b.Checked, 1, 0)
        MyVar.SMP = If(RadioSMP1.Checked, 1, 0)
        MyVar.CKE = If(RadioCKE1.Checked, 1, 0)
        MyVar.CKP = If(RadioCKP1.Checked, 1, 0)
        MyVar.MASTER = If(ComboBoxSPIMode.SelectedIndex = 0, 1, 0)
        MyVar.SSEN = If(ComboBoxSPISS.SelectedIndex = 1, 1, 0)
        Dim radios() As RadioButton = SpiRadios()
        For i As Integer = 0 To radios.Length - 1
            ' Each radio's caption shows its clock Fp / divider in the SPI unit, with at most
            ' three decimals.
            radios(i).Text = InUnit(MyVar.FreqIN / 2 / SpiDividers(i), MyVar.VidFrSPI, False, "0.###")
        Next
        MyVar.SPIPodilnik = CByte(CheckedNr(radios) - 1)
        Dim divider As Integer = SpiDividers(MyVar.SPIPodilnik)
        Dim primaries() As Integer = {1, 4, 16, 64}
        ' The first primary that divides the divider and leaves a secondary of 8 or less is taken.
        ' 12 gives 4 × 3, 8 gives 1 × 8, and 64 gives 16 × 4, because 4 would leave 16.
        Dim primary As Integer = Array.Find(primaries, Function(p) divider Mod p = 0 AndAlso divider \ p <= 8)
        MyVar.FrSpiPrint = MyVar.FreqIN / 2 / divider

        ' The secondary goes into bits 2-4 as 8 - secondary, and the primary into bits 0-1 as 3 -
        ' its index (1 gives 3, 64 gives 0). Divider 12 thus gives (5 << 2) | 2 = 22. The mode
        ' flags sit in bits 5-10.
        Dim con1 As Integer = CInt(MyVar.MODE16) << 10 Or CInt(MyVar.SMP) << 9 Or CInt(MyVar.CKE) << 8 Or CInt(MyVar.SSEN) << 7 Or CInt(MyVar.CKP) << 6 Or CInt(MyVar.MASTER) << 5 Or
            (8 - divider \ primary) << 2 Or (3 - Array.IndexOf(primaries, primary))
        ' SPIxSTAT is written with only bit 15 set, and SPIxCON2 is written as 0.
        TextBoxSPI.Text = Comment("SPI Clock = " & InUnit(MyVar.FrSpiPrint, MyVar.VidFrSPI, False) & " " & ButtonVidFrSPI.Text) &
            RegLine("SPI" & x & "STAT", &H8000) & RegLine("SPI" & x & "CON1", con1) & RegLine("SPI" & x & "CON2", 0)
    End Sub

    Private Sub ResetSPI()
        RadioSpiN1.Checked = True
        RadioSPI8b.Checked = True
        RadioSMP0.Checked = True
        RadioCKE0.Checked = True
        RadioCKP0.Checked = True
        ComboBoxSPIMode.SelectedIndex = 0
        ComboBoxSPISS.SelectedIndex = 0
        RadioSPI1.Checked = True
    End Sub

    Private Sub SPI_Changed(ByVal sender As Object, ByVal e As EventArgs) Handles RadioSpiN1.CheckedChanged, RadioSpiN2.CheckedChanged, RadioSpiN3.CheckedChanged, RadioSpiN4.CheckedChanged,
        RadioSPI8b.CheckedChanged, RadioSPI16b.CheckedChanged, RadioSMP0.CheckedChanged, RadioSMP1.CheckedChanged, RadioCKE0.CheckedChanged, RadioCKE1.CheckedChanged, RadioCKP0.CheckedChanged, RadioCKP1.CheckedChanged,
        RadioSPI1.CheckedChanged, RadioSPI2.CheckedChanged, RadioSPI3.CheckedChanged, RadioSPI4.CheckedChanged, RadioSPI5.CheckedChanged, RadioSPI6.CheckedChanged, RadioSPI7.CheckedChanged, RadioSPI8.CheckedChanged,
        RadioSPI12.CheckedChanged, RadioSPI16.CheckedChanged, RadioSPI20.CheckedChanged, RadioSPI24.CheckedChanged, RadioSPI28.CheckedChanged, RadioSPI32.CheckedChanged, RadioSPI48.CheckedChanged, RadioSPI64.CheckedChanged,
        RadioSPI80.CheckedChanged, RadioSPI96.CheckedChanged, RadioSPI112.CheckedChanged, RadioSPI128.CheckedChanged, RadioSPI192.CheckedChanged, RadioSPI256.CheckedChanged, RadioSPI320.CheckedChanged, RadioSPI384.CheckedChanged,
        RadioSPI448.CheckedChanged, RadioSPI512.CheckedChanged, ComboBoxSPIMode.SelectedIndexChanged, ComboBoxSPISS.SelectedIndexChanged
        If MyVar.Init Then CalcSPI()
    End Sub

    Private Sub ButtonResetSPI_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonResetSPI.Click
        ResetSPI()
    End Sub
#End Region

#Region "OC (PWM)"
    ''' <summary>
    ''' PWM on output compare x from timer t: the table for each prescaler, and the checked
    ''' prescaler's row as code with a 50 % duty cycle.
    ''' </summary>
    Private Sub CalcPWM()
        Dim x As Integer = CheckedNr(RadioPwm1, RadioPwm2, RadioPwm3, RadioPwm4, RadioPwm5, RadioPwm6, RadioPwm7, RadioPwm8, RadioPwm9, RadioPwm10, RadioPwm11, RadioPwm12, RadioPwm13, RadioPwm14, RadioPwm15, RadioPwm16)
        MyVar.PwmNr = CByte(x)
        ' The two timer choices map to timers 2 and 3, which name the T and PR registers in the
        ' code.
        MyVar.PwmTimer = CByte(ComboPwmTimer.SelectedIndex + 2)
        MyVar.PwmPR = CUInt(TrackBarPwmPR.Value)
        LabelPwmPR.Text = "PR" & MyVar.PwmTimer & "=" & MyVar.PwmPR.ToString("00000")

        Dim prescalers() As Integer = {1, 8, 64, 256}
        Dim labels()() As Label = {
            New Label() {LabelFr1, LabelFr8, LabelFr64, LabelFr256}, New Label() {LabelPer1, LabelPer8, LabelPer64, LabelPer256},
            New Label() {LabelMin1, LabelMin8, LabelMin64, LabelMin256}, New Label() {LabelMax1, LabelMax8, LabelMax64, LabelMax256}}
        Dim freqs(3) As Double
        Dim fp As Double = MyVar.FreqIN / 2
        Dim hz As String = " " & ButtonVidFrPWM.Text
        For i As Integer = 0 To 3
            ' The PWM frequency is Fp / (prescaler × (PR + 1)): Fp 70,000,000 Hz, prescaler 1 and
            ' PR 999 give 70 kHz.
            freqs(i) = fp / (prescalers(i) * (MyVar.PwmPR + 1.0))
            labels(0)(i).Text = InUnit(freqs(i), MyVar.VidFrePwm, False) & hz
            labels(1)(i).Text = InUnit(1 / freqs(i), MyVar.VidPerPWM, True) & " " & ButtonVidPerPWM.Text
            ' The minimum frequency uses PR = 65535, and the maximum uses a divisor of 3, which is
            ' PR = 2.
            labels(2)(i).Text = InUnit(fp / (prescalers(i) * 65536.0), MyVar.VidFrePwm, False) & hz
            labels(3)(i).Text = InUnit(fp / (prescalers(i) * 3.0), MyVar.VidFrePwm, False) & hz
        Next
        MyVar.PwmFreq1 = freqs(0)
        MyVar.PwmFreq8 = freqs(1)
        MyVar.PwmFreq64 = freqs(2)
        MyVar.PwmFreq256 = freqs(3)
        ' The prescaler radios run 1, 8, 64, 256, so their index 0..3 is both the table column and
        ' the value shifted into the timer control's bits 4-5.
        MyVar.PwmPre = CByte(CheckedNr(RadioPwmPre1, RadioPwmPre8, RadioPwmPre64, RadioPwmPre256) - 1)

        Dim t As Integer = MyVar.PwmTimer
        ' The compare values are half the period, rounded down, which gives a 50 % duty: PR 999
        ' gives 500.
        Dim duty As Integer = CInt((MyVar.PwmPR + 1) \ 2)
        ' The output-compare control gets 6 in its low bits, plus bit 3 when the PWM runs from
        ' timer 3.
        TextBoxPWM.Text = Comment("PWM Frequency = " & labels(0)(MyVar.PwmPre).Text) & Comment("PWM Period = " & labels(1)(MyVar.PwmPre).Text) &
            RegLine("T" & t & "CON", &H8000 Or CInt(MyVar.PwmPre) << 4) & RegLine("PR" & t, CInt(MyVar.PwmPR), False) &
            RegLine("OC" & x & "R", duty, False) & RegLine("OC" & x & "RS", duty, False) & RegLine("OC" & x & "CON", 6 Or If(t = 3, 8, 0))
    End Sub

    Private Sub ResetPWM()
        RadioPwm1.Checked = True
        ComboPwmTimer.SelectedIndex = 0
        ' PR is returned to the track bar's lowest value, whatever that has been set to.
        TrackBarPwmPR.Value = TrackBarPwmPR.Minimum
        RadioPwmPre1.Checked = True
    End Sub

    Private Sub PWM_Changed(ByVal sender As Object, ByVal e As EventArgs) Handles RadioPwm1.CheckedChanged, RadioPwm2.CheckedChanged, RadioPwm3.CheckedChanged, RadioPwm4.CheckedChanged, RadioPwm5.CheckedChanged,
        RadioPwm6.CheckedChanged, RadioPwm7.CheckedChanged, RadioPwm8.CheckedChanged, RadioPwm9.CheckedChanged, RadioPwm10.CheckedChanged, RadioPwm11.CheckedChanged, RadioPwm12.CheckedChanged, RadioPwm13.CheckedChanged,
        RadioPwm14.CheckedChanged, RadioPwm15.CheckedChanged, RadioPwm16.CheckedChanged, RadioPwmPre1.CheckedChanged, RadioPwmPre8.CheckedChanged, RadioPwmPre64.CheckedChanged, RadioPwmPre256.CheckedChanged,
        ComboPwmTimer.SelectedIndexChanged, TrackBarPwmPR.ValueChanged
        If MyVar.Init Then CalcPWM()
    End Sub

    Private Sub ButtonPwmPR_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonPwmMI1.Click, ButtonPwmMI10.Click, ButtonPwmMI100.Click, ButtonPwmPL1.Click, ButtonPwmPL10.Click, ButtonPwmPL100.Click
        MoveTrack(TrackBarPwmPR, sender)
    End Sub

    Private Sub ButtonResetPWM_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonResetPWM.Click
        ResetPWM()
    End Sub
#End Region

End Class
