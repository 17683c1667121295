<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Uretec
    Inherits System.Windows.Forms.Form

    'Form, bileşen listesini temizlemek için silmeyi geçersiz kılar.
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

    'Windows Form Tasarımcısı tarafından gerekli
    Private components As System.ComponentModel.IContainer

    'NOT: Aşağıdaki yordam Windows Form Tasarımcısı için gereklidir.
    'Windows Form Tasarımcısı kullanılarak değiştirilebilir.  
    'Kod düzenleyicisini kullanarak değiştirmeyin.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Uretec))
        Me.TxtParola = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.ChkParolaGoster = New System.Windows.Forms.CheckBox()
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.RBtn60 = New System.Windows.Forms.RadioButton()
        Me.RBtn50 = New System.Windows.Forms.RadioButton()
        Me.RBtn40 = New System.Windows.Forms.RadioButton()
        Me.Rbtn30 = New System.Windows.Forms.RadioButton()
        Me.Rbtn20 = New System.Windows.Forms.RadioButton()
        Me.Rbtn10 = New System.Windows.Forms.RadioButton()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PanoyaAlBtn = New System.Windows.Forms.Button()
        Me.ParolaOlusturBtn = New System.Windows.Forms.Button()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TxtParola
        '
        Me.TxtParola.BackColor = System.Drawing.Color.White
        Me.TxtParola.Font = New System.Drawing.Font("Tahoma", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtParola.ForeColor = System.Drawing.Color.Blue
        Me.TxtParola.Location = New System.Drawing.Point(7, 294)
        Me.TxtParola.Margin = New System.Windows.Forms.Padding(2)
        Me.TxtParola.Name = "TxtParola"
        Me.TxtParola.ReadOnly = True
        Me.TxtParola.ShortcutsEnabled = False
        Me.TxtParola.Size = New System.Drawing.Size(207, 25)
        Me.TxtParola.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Blue
        Me.Label1.Location = New System.Drawing.Point(1, 26)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(70, 13)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Şifre gücü:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Blue
        Me.Label2.Location = New System.Drawing.Point(1, 4)
        Me.Label2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(138, 13)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "Parola uzunluğu (6-20)"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Red
        Me.Label3.Location = New System.Drawing.Point(79, 26)
        Me.Label3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(51, 14)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "Normal"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Blue
        Me.Label4.Location = New System.Drawing.Point(5, 279)
        Me.Label4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(43, 13)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "Parola :"
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.RadioButton1.ForeColor = System.Drawing.Color.Blue
        Me.RadioButton1.Location = New System.Drawing.Point(5, 67)
        Me.RadioButton1.Margin = New System.Windows.Forms.Padding(2)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(118, 17)
        Me.RadioButton1.TabIndex = 16
        Me.RadioButton1.Text = "Sadece sayılar (0-9)"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Checked = True
        Me.RadioButton2.ForeColor = System.Drawing.Color.Blue
        Me.RadioButton2.Location = New System.Drawing.Point(5, 1)
        Me.RadioButton2.Margin = New System.Windows.Forms.Padding(2)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(182, 17)
        Me.RadioButton2.TabIndex = 17
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "A-Z, a-z, 0-9, ( * $ - + ? ^ & =  !  % )"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton4
        '
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.Location = New System.Drawing.Point(5, 45)
        Me.RadioButton4.Margin = New System.Windows.Forms.Padding(2)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(62, 17)
        Me.RadioButton4.TabIndex = 19
        Me.RadioButton4.TabStop = True
        Me.RadioButton4.Text = "A-Z, a-z"
        Me.RadioButton4.UseVisualStyleBackColor = True
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Location = New System.Drawing.Point(5, 23)
        Me.RadioButton3.Margin = New System.Windows.Forms.Padding(2)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(83, 17)
        Me.RadioButton3.TabIndex = 19
        Me.RadioButton3.TabStop = True
        Me.RadioButton3.Text = "A-Z, a-z, 0-9"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 10000
        '
        'Timer2
        '
        Me.Timer2.Enabled = True
        Me.Timer2.Interval = 20000
        '
        'ChkParolaGoster
        '
        Me.ChkParolaGoster.AutoSize = True
        Me.ChkParolaGoster.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkParolaGoster.Location = New System.Drawing.Point(8, 338)
        Me.ChkParolaGoster.Margin = New System.Windows.Forms.Padding(2)
        Me.ChkParolaGoster.Name = "ChkParolaGoster"
        Me.ChkParolaGoster.Size = New System.Drawing.Size(97, 17)
        Me.ChkParolaGoster.TabIndex = 33
        Me.ChkParolaGoster.Text = "Parolayı Göster"
        Me.ChkParolaGoster.UseVisualStyleBackColor = True
        '
        'Timer3
        '
        Me.Timer3.Enabled = True
        Me.Timer3.Interval = 5000
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.RadioButton1)
        Me.Panel2.Controls.Add(Me.RadioButton4)
        Me.Panel2.Controls.Add(Me.RadioButton2)
        Me.Panel2.Controls.Add(Me.RadioButton3)
        Me.Panel2.Location = New System.Drawing.Point(7, 183)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(207, 91)
        Me.Panel2.TabIndex = 39
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(28, 164)
        Me.Label8.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(39, 13)
        Me.Label8.TabIndex = 40
        Me.Label8.Text = "Ayarlar"
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.RBtn60)
        Me.Panel3.Controls.Add(Me.RBtn50)
        Me.Panel3.Controls.Add(Me.RBtn40)
        Me.Panel3.Controls.Add(Me.Rbtn30)
        Me.Panel3.Controls.Add(Me.Rbtn20)
        Me.Panel3.Controls.Add(Me.Rbtn10)
        Me.Panel3.Location = New System.Drawing.Point(8, 91)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(206, 66)
        Me.Panel3.TabIndex = 40
        '
        'RBtn60
        '
        Me.RBtn60.AutoSize = True
        Me.RBtn60.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.RBtn60.Location = New System.Drawing.Point(117, 43)
        Me.RBtn60.Margin = New System.Windows.Forms.Padding(2)
        Me.RBtn60.Name = "RBtn60"
        Me.RBtn60.Size = New System.Drawing.Size(72, 17)
        Me.RBtn60.TabIndex = 38
        Me.RBtn60.TabStop = True
        Me.RBtn60.Text = "60 Saniye"
        Me.RBtn60.UseVisualStyleBackColor = True
        '
        'RBtn50
        '
        Me.RBtn50.AutoSize = True
        Me.RBtn50.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.RBtn50.Location = New System.Drawing.Point(117, 22)
        Me.RBtn50.Margin = New System.Windows.Forms.Padding(2)
        Me.RBtn50.Name = "RBtn50"
        Me.RBtn50.Size = New System.Drawing.Size(72, 17)
        Me.RBtn50.TabIndex = 37
        Me.RBtn50.TabStop = True
        Me.RBtn50.Text = "50 Saniye"
        Me.RBtn50.UseVisualStyleBackColor = True
        '
        'RBtn40
        '
        Me.RBtn40.AutoSize = True
        Me.RBtn40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.RBtn40.Location = New System.Drawing.Point(117, 1)
        Me.RBtn40.Margin = New System.Windows.Forms.Padding(2)
        Me.RBtn40.Name = "RBtn40"
        Me.RBtn40.Size = New System.Drawing.Size(72, 17)
        Me.RBtn40.TabIndex = 36
        Me.RBtn40.TabStop = True
        Me.RBtn40.Text = "40 Saniye"
        Me.RBtn40.UseVisualStyleBackColor = True
        '
        'Rbtn30
        '
        Me.Rbtn30.AutoSize = True
        Me.Rbtn30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Rbtn30.Location = New System.Drawing.Point(4, 43)
        Me.Rbtn30.Margin = New System.Windows.Forms.Padding(2)
        Me.Rbtn30.Name = "Rbtn30"
        Me.Rbtn30.Size = New System.Drawing.Size(72, 17)
        Me.Rbtn30.TabIndex = 35
        Me.Rbtn30.TabStop = True
        Me.Rbtn30.Text = "30 Saniye"
        Me.Rbtn30.UseVisualStyleBackColor = True
        '
        'Rbtn20
        '
        Me.Rbtn20.AutoSize = True
        Me.Rbtn20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Rbtn20.Location = New System.Drawing.Point(4, 22)
        Me.Rbtn20.Margin = New System.Windows.Forms.Padding(2)
        Me.Rbtn20.Name = "Rbtn20"
        Me.Rbtn20.Size = New System.Drawing.Size(72, 17)
        Me.Rbtn20.TabIndex = 34
        Me.Rbtn20.TabStop = True
        Me.Rbtn20.Text = "20 Saniye"
        Me.Rbtn20.UseVisualStyleBackColor = True
        '
        'Rbtn10
        '
        Me.Rbtn10.AutoSize = True
        Me.Rbtn10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Rbtn10.Location = New System.Drawing.Point(4, 1)
        Me.Rbtn10.Margin = New System.Windows.Forms.Padding(2)
        Me.Rbtn10.Name = "Rbtn10"
        Me.Rbtn10.Size = New System.Drawing.Size(72, 17)
        Me.Rbtn10.TabIndex = 33
        Me.Rbtn10.Text = "10 Saniye"
        Me.Rbtn10.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(28, 71)
        Me.Label9.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(150, 13)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "Parolayı Panodan Silme Süresi"
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.BackColor = System.Drawing.SystemColors.Info
        Me.NumericUpDown1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NumericUpDown1.ForeColor = System.Drawing.Color.Blue
        Me.NumericUpDown1.Location = New System.Drawing.Point(157, 4)
        Me.NumericUpDown1.Margin = New System.Windows.Forms.Padding(2)
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.ReadOnly = True
        Me.NumericUpDown1.Size = New System.Drawing.Size(32, 20)
        Me.NumericUpDown1.TabIndex = 2
        Me.NumericUpDown1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.Label2)
        Me.Panel4.Controls.Add(Me.Label3)
        Me.Panel4.Controls.Add(Me.Label1)
        Me.Panel4.Controls.Add(Me.NumericUpDown1)
        Me.Panel4.Location = New System.Drawing.Point(8, 10)
        Me.Panel4.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(206, 55)
        Me.Panel4.TabIndex = 41
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(8, 71)
        Me.PictureBox2.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox2.TabIndex = 35
        Me.PictureBox2.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(8, 161)
        Me.PictureBox3.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox3.TabIndex = 41
        Me.PictureBox3.TabStop = False
        '
        'PanoyaAlBtn
        '
        Me.PanoyaAlBtn.Image = CType(resources.GetObject("PanoyaAlBtn.Image"), System.Drawing.Image)
        Me.PanoyaAlBtn.Location = New System.Drawing.Point(185, 295)
        Me.PanoyaAlBtn.Margin = New System.Windows.Forms.Padding(2)
        Me.PanoyaAlBtn.Name = "PanoyaAlBtn"
        Me.PanoyaAlBtn.Size = New System.Drawing.Size(28, 25)
        Me.PanoyaAlBtn.TabIndex = 21
        Me.PanoyaAlBtn.UseVisualStyleBackColor = True
        '
        'ParolaOlusturBtn
        '
        Me.ParolaOlusturBtn.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.ParolaOlusturBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Cyan
        Me.ParolaOlusturBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ParolaOlusturBtn.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ParolaOlusturBtn.Location = New System.Drawing.Point(126, 333)
        Me.ParolaOlusturBtn.Margin = New System.Windows.Forms.Padding(2)
        Me.ParolaOlusturBtn.Name = "ParolaOlusturBtn"
        Me.ParolaOlusturBtn.Size = New System.Drawing.Size(87, 25)
        Me.ParolaOlusturBtn.TabIndex = 42
        Me.ParolaOlusturBtn.Text = "Parola Oluştur"
        Me.ParolaOlusturBtn.UseVisualStyleBackColor = False
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(-1, 391)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(44, 13)
        Me.LinkLabel1.TabIndex = 43
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "STEAM"
        '
        'Uretec
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.ClientSize = New System.Drawing.Size(217, 407)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.ParolaOlusturBtn)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.ChkParolaGoster)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.PanoyaAlBtn)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TxtParola)
        Me.ForeColor = System.Drawing.Color.Blue
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(233, 446)
        Me.MinimumSize = New System.Drawing.Size(233, 446)
        Me.Name = "Uretec"
        Me.Text = "Parola Oluştur X"
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TxtParola As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents PanoyaAlBtn As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents ChkParolaGoster As System.Windows.Forms.CheckBox
    Friend WithEvents Timer3 As System.Windows.Forms.Timer
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents NumericUpDown1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents RBtn60 As System.Windows.Forms.RadioButton
    Friend WithEvents RBtn50 As System.Windows.Forms.RadioButton
    Friend WithEvents RBtn40 As System.Windows.Forms.RadioButton
    Friend WithEvents Rbtn30 As System.Windows.Forms.RadioButton
    Friend WithEvents Rbtn20 As System.Windows.Forms.RadioButton
    Friend WithEvents Rbtn10 As System.Windows.Forms.RadioButton
    Friend WithEvents ParolaOlusturBtn As System.Windows.Forms.Button
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
End Class
