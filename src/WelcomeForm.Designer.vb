<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class WelcomeForm
    Inherits System.Windows.Forms.Form

    'Форма переопределяет dispose для очистки списка компонентов.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
    Friend WithEvents OK As System.Windows.Forms.Button

    'Является обязательной для конструктора форм Windows Forms
    Private components As System.ComponentModel.IContainer

    'Примечание: следующая процедура является обязательной для конструктора форм Windows Forms
    'Для ее изменения используйте конструктор форм Windows Form.  
    'Не изменяйте ее в редакторе исходного кода.
    <System.Diagnostics.DebuggerStepThrough()> _
 Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(WelcomeForm))
        Me.OK = New System.Windows.Forms.Button
        Me.GroupCompiler = New System.Windows.Forms.GroupBox
        Me.RadioC = New System.Windows.Forms.RadioButton
        Me.RadioMikro = New System.Windows.Forms.RadioButton
        Me.RadioFire = New System.Windows.Forms.RadioButton
        Me.GroupLang = New System.Windows.Forms.GroupBox
        Me.RadioRUS = New System.Windows.Forms.RadioButton
        Me.RadioUKR = New System.Windows.Forms.RadioButton
        Me.RadioENG = New System.Windows.Forms.RadioButton
        Me.PictureENG = New System.Windows.Forms.PictureBox
        Me.PictureUKR = New System.Windows.Forms.PictureBox
        Me.PictureRUS = New System.Windows.Forms.PictureBox
        Me.GroupCompiler.SuspendLayout()
        Me.GroupLang.SuspendLayout()
        CType(Me.PictureENG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureUKR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureRUS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'OK
        '
        Me.OK.BackColor = System.Drawing.SystemColors.Control
        Me.OK.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.OK.Location = New System.Drawing.Point(127, 132)
        Me.OK.Name = "OK"
        Me.OK.Size = New System.Drawing.Size(168, 31)
        Me.OK.TabIndex = 4
        Me.OK.Text = "ОК"
        Me.OK.UseVisualStyleBackColor = False
        '
        'GroupCompiler
        '
        Me.GroupCompiler.Controls.Add(Me.RadioC)
        Me.GroupCompiler.Controls.Add(Me.RadioMikro)
        Me.GroupCompiler.Controls.Add(Me.RadioFire)
        Me.GroupCompiler.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GroupCompiler.Location = New System.Drawing.Point(220, 7)
        Me.GroupCompiler.Name = "GroupCompiler"
        Me.GroupCompiler.Size = New System.Drawing.Size(194, 119)
        Me.GroupCompiler.TabIndex = 7
        Me.GroupCompiler.TabStop = False
        Me.GroupCompiler.Text = "Выберите Компилятор"
        '
        'RadioC
        '
        Me.RadioC.AutoSize = True
        Me.RadioC.Location = New System.Drawing.Point(20, 81)
        Me.RadioC.Name = "RadioC"
        Me.RadioC.Size = New System.Drawing.Size(121, 20)
        Me.RadioC.TabIndex = 9
        Me.RadioC.TabStop = True
        Me.RadioC.Text = """C"" Language"
        Me.RadioC.UseVisualStyleBackColor = True
        '
        'RadioMikro
        '
        Me.RadioMikro.AutoSize = True
        Me.RadioMikro.Location = New System.Drawing.Point(20, 55)
        Me.RadioMikro.Name = "RadioMikro"
        Me.RadioMikro.Size = New System.Drawing.Size(103, 20)
        Me.RadioMikro.TabIndex = 8
        Me.RadioMikro.TabStop = True
        Me.RadioMikro.Text = "MikroBasic"
        Me.RadioMikro.UseVisualStyleBackColor = True
        '
        'RadioFire
        '
        Me.RadioFire.AutoSize = True
        Me.RadioFire.Location = New System.Drawing.Point(20, 29)
        Me.RadioFire.Name = "RadioFire"
        Me.RadioFire.Size = New System.Drawing.Size(127, 20)
        Me.RadioFire.TabIndex = 7
        Me.RadioFire.TabStop = True
        Me.RadioFire.Text = "Firewing Basic"
        Me.RadioFire.UseVisualStyleBackColor = True
        '
        'GroupLang
        '
        Me.GroupLang.Controls.Add(Me.PictureRUS)
        Me.GroupLang.Controls.Add(Me.PictureUKR)
        Me.GroupLang.Controls.Add(Me.PictureENG)
        Me.GroupLang.Controls.Add(Me.RadioRUS)
        Me.GroupLang.Controls.Add(Me.RadioUKR)
        Me.GroupLang.Controls.Add(Me.RadioENG)
        Me.GroupLang.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.GroupLang.Location = New System.Drawing.Point(12, 7)
        Me.GroupLang.Name = "GroupLang"
        Me.GroupLang.Size = New System.Drawing.Size(194, 119)
        Me.GroupLang.TabIndex = 10
        Me.GroupLang.TabStop = False
        Me.GroupLang.Text = "Select the Language"
        '
        'RadioRUS
        '
        Me.RadioRUS.AutoSize = True
        Me.RadioRUS.Location = New System.Drawing.Point(63, 81)
        Me.RadioRUS.Name = "RadioRUS"
        Me.RadioRUS.Size = New System.Drawing.Size(87, 20)
        Me.RadioRUS.TabIndex = 9
        Me.RadioRUS.TabStop = True
        Me.RadioRUS.Text = "Русский"
        Me.RadioRUS.UseVisualStyleBackColor = True
        '
        'RadioUKR
        '
        Me.RadioUKR.AutoSize = True
        Me.RadioUKR.Location = New System.Drawing.Point(63, 55)
        Me.RadioUKR.Name = "RadioUKR"
        Me.RadioUKR.Size = New System.Drawing.Size(108, 20)
        Me.RadioUKR.TabIndex = 8
        Me.RadioUKR.TabStop = True
        Me.RadioUKR.Text = "Українська"
        Me.RadioUKR.UseVisualStyleBackColor = True
        '
        'RadioENG
        '
        Me.RadioENG.AutoSize = True
        Me.RadioENG.Location = New System.Drawing.Point(63, 29)
        Me.RadioENG.Name = "RadioENG"
        Me.RadioENG.Size = New System.Drawing.Size(77, 20)
        Me.RadioENG.TabIndex = 7
        Me.RadioENG.TabStop = True
        Me.RadioENG.Text = "English"
        Me.RadioENG.UseVisualStyleBackColor = True
        '
        'PictureENG
        '
        Me.PictureENG.BackgroundImage = CType(resources.GetObject("PictureENG.BackgroundImage"), System.Drawing.Image)
        Me.PictureENG.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureENG.Location = New System.Drawing.Point(15, 29)
        Me.PictureENG.Name = "PictureENG"
        Me.PictureENG.Size = New System.Drawing.Size(35, 20)
        Me.PictureENG.TabIndex = 10
        Me.PictureENG.TabStop = False
        '
        'PictureUKR
        '
        Me.PictureUKR.BackgroundImage = CType(resources.GetObject("PictureUKR.BackgroundImage"), System.Drawing.Image)
        Me.PictureUKR.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureUKR.Location = New System.Drawing.Point(15, 55)
        Me.PictureUKR.Name = "PictureUKR"
        Me.PictureUKR.Size = New System.Drawing.Size(35, 20)
        Me.PictureUKR.TabIndex = 11
        Me.PictureUKR.TabStop = False
        '
        'PictureRUS
        '
        Me.PictureRUS.BackgroundImage = CType(resources.GetObject("PictureRUS.BackgroundImage"), System.Drawing.Image)
        Me.PictureRUS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureRUS.Location = New System.Drawing.Point(15, 81)
        Me.PictureRUS.Name = "PictureRUS"
        Me.PictureRUS.Size = New System.Drawing.Size(35, 20)
        Me.PictureRUS.TabIndex = 12
        Me.PictureRUS.TabStop = False
        '
        'WelcomeForm
        '
        Me.AcceptButton = Me.OK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(426, 171)
        Me.ControlBox = False
        Me.Controls.Add(Me.GroupLang)
        Me.Controls.Add(Me.GroupCompiler)
        Me.Controls.Add(Me.OK)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "WelcomeForm"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Welcome"
        Me.GroupCompiler.ResumeLayout(False)
        Me.GroupCompiler.PerformLayout()
        Me.GroupLang.ResumeLayout(False)
        Me.GroupLang.PerformLayout()
        CType(Me.PictureENG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureUKR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureRUS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupCompiler As System.Windows.Forms.GroupBox
    Friend WithEvents RadioC As System.Windows.Forms.RadioButton
    Friend WithEvents RadioMikro As System.Windows.Forms.RadioButton
    Friend WithEvents RadioFire As System.Windows.Forms.RadioButton
    Friend WithEvents GroupLang As System.Windows.Forms.GroupBox
    Friend WithEvents RadioRUS As System.Windows.Forms.RadioButton
    Friend WithEvents RadioUKR As System.Windows.Forms.RadioButton
    Friend WithEvents RadioENG As System.Windows.Forms.RadioButton
    Friend WithEvents PictureRUS As System.Windows.Forms.PictureBox
    Friend WithEvents PictureUKR As System.Windows.Forms.PictureBox
    Friend WithEvents PictureENG As System.Windows.Forms.PictureBox
End Class
