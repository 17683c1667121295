''' <summary>
''' Generates a random password of a chosen length and kind, shows a strength label for that length,
''' and copies the password to the clipboard for a limited time before clearing it. The generate
''' button reads a length of 6 to 20 from NumericUpDown1 and one of four generator classes from
''' RadioButton1 to RadioButton4, and writes the result into TxtParola. The copy button, which also
''' runs whenever the delay choice changes, puts the text on the clipboard and starts Timer1 and
''' Timer2 with intervals derived from the chosen delay. Timer1 copies again when the delay ends,
''' and Timer2 clears the clipboard three seconds later and unlocks the buttons. The delay choice
''' (seciliRbtn) and the length are saved with SaveSetting and read back with GetSetting when the
''' form loads.
''' </summary>
Public Class Uretec
    ''' <summary>
    ''' Index of the selected delay button, 1 for Rbtn10 through 6 for RBtn60. Uretec_Load reads it
    ''' from settings, and SilmeSuresi_CheckedChanged updates it and saves it under the key "Seçili
    ''' Sime Option".
    ''' </summary>
    Dim seciliRbtn As Integer

    Private Sub Uretec_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

        ' Saves the length box text under the key "Seçili Silme Option", which Uretec_Load reads
        ' back into NumericUpDown1.Text. SaveSetting and GetSetting keep the value in the per-user
        ' Visual Basic settings area of the registry. The product name is used as both the
        ' application name and the section.
        SaveSetting(Application.ProductName, Me.ProductName, "Seçili Silme Option", NumericUpDown1.Text)

    End Sub

    ''' <summary>
    ''' Resets the controls first and restores the saved delay and length afterwards, so the reset
    ''' cannot overwrite the restored values.
    ''' </summary>
    Private Sub Uretec_Load(sender As Object, e As EventArgs) Handles Me.Load

        ' Start state: the password is masked, all three timers are off, the field is empty, and
        ' the copy button stays hidden until a password has been generated.
        ChkParolaGoster.Checked = False
        Timer1.Enabled = False
        Timer2.Enabled = False
        Timer3.Enabled = False
        TxtParola.Text = ""
        PanoyaAlBtn.Hide()

        ToolTip1.SetToolTip(NumericUpDown1, "Parola uzunluğunu belirle")
        ToolTip1.IsBalloon = True
        ToolTip1.SetToolTip(PanoyaAlBtn, "Panoya Kopyala")
        ToolTip1.IsBalloon = True


        ' A minimum of 6 matches the shortest length that any branch of ParolaOlusturBtn_Click
        ' handles. Label3 starts at "Zayıf", the label NumericUpDown1_ValueChanged gives to
        ' lengths 6 to 8.
        NumericUpDown1.Minimum = 6
        Label3.Text = "Zayıf"
        Label1.Show()
        Label3.Show()

        ' The default of 1 selects Rbtn10 when nothing has been saved yet. GetSetting returns a
        ' string, which is converted implicitly to Integer here. A saved value outside 1 to 6
        ' matches no Case and leaves the delay buttons as the designer set them.
        seciliRbtn = GetSetting(Application.ProductName, Me.ProductName, "Seçili Sime Option", 1)
        Select Case seciliRbtn
            Case 1
                ' Checking Rbtn10 here raises SilmeSuresi_CheckedChanged. That handler calls
                ' PanoyaAlBtn.PerformClick and saves the choice again.
                Rbtn10.Checked = True
            Case 2
                Rbtn20.Checked = True
            Case 3
                Rbtn30.Checked = True
            Case 4
                RBtn40.Checked = True
            Case 5
                RBtn50.Checked = True
            Case 6
                RBtn60.Checked = True
        End Select

        ' Restores the length saved when the form closed, or 15 when no value was saved.
        NumericUpDown1.Text = GetSetting(Application.ProductName, Me.ProductName, "Seçili Silme Option", 15)

    End Sub
    ''' <summary>
    ''' Builds a password of NumericUpDown1.Value characters. Each length branch first fills
    ''' TxtParola from KarmaStr.RastgeleParola, then overwrites it with the generator of whichever
    ''' of RadioButton1 to RadioButton4 is checked; with none checked, the first result stays.
    ''' Example: length 12 with RadioButton3 checked ends with the result of
    ''' HarfVeSayi.HarfVeNumara.ParolaUret(12) in the box. A value with no matching branch leaves
    ''' the box as it was.
    ''' </summary>
    Private Sub ParolaOlusturBtn_Click(sender As Object, e As EventArgs) Handles ParolaOlusturBtn.Click

        ' Masks the new password with a bullet unless the show checkbox is ticked, in which case
        ' the text stays readable.
        If Not ChkParolaGoster.Checked Then
            TxtParola.PasswordChar = "●"
        Else
            ChkParolaGoster.Checked = True
        End If

        NumericUpDown1.Minimum = 6


        ' Value is a Decimal, so each test is an exact match on one whole length. The branches for
        ' 7 to 20 repeat this pattern with only the length argument changed.
        If NumericUpDown1.Value = 6 Then
            Dim parola As String = KarmaStr.RastgeleParola.ParolaUret(6)
            TxtParola.Text = parola

            If RadioButton1.Checked = True Then
                Dim parolaSayısal1 As String = Sayisal.SayisalDegerler.ParolaUret(6)
                TxtParola.Text = parolaSayısal1
            ElseIf RadioButton2.Checked = True Then
                Dim parolaKarmaStr1 As String = KarmaStr.RastgeleParola.ParolaUret(6)
                TxtParola.Text = parolaKarmaStr1
            ElseIf RadioButton3.Checked = True Then
                Dim parolaHarfVeNumara1 As String = HarfVeSayi.HarfVeNumara.ParolaUret(6)
                TxtParola.Text = parolaHarfVeNumara1
            ElseIf RadioButton4.Checked = True Then
                Dim parolaSıralaAZ1 As String = SiralaAZ.ParolaSiralaAZ.ParolaUret(6)
                TxtParola.Text = parolaSıralaAZ1
            End If
        ElseIf NumericUpDown1.Value = 7 Then
            Dim parola As String = KarmaStr.RastgeleParola.ParolaUret(7)
            TxtParola.Text = parola

            If RadioButton1.Checked = True Then
                Dim parolaSayısal1 As String = Sayisal.SayisalDegerler.ParolaUret(7)
                TxtParola.Text = parolaSayısal1
            ElseIf RadioButton2.Checked = True Then
                Dim parolaKarmaStr1 As String = KarmaStr.RastgeleParola.ParolaUret(7)
                TxtParola.Text = parolaKarmaStr1
            ElseIf RadioButton3.Checked = True Then
                Dim parolaHarfVeNumara1 As String = HarfVeSayi.HarfVeNumara.ParolaUret(7)
                TxtParola.Text = parolaHarfVeNumara1
            ElseIf RadioButton4.Checked = True Then
                Dim parolaSıralaAZ1 As String = SiralaAZ.ParolaSiralaAZ.ParolaUret(7)
                TxtParola.Text = parolaSıralaAZ1
            End If

        ElseIf NumericUpDown1.Value = 8 Then
            Dim parola As String = KarmaStr.RastgeleParola.ParolaUret(8)
            TxtParola.Text = parola

            If RadioButton1.Checked = True Then
                Dim parolaSayısal1 As String = Sayisal.SayisalDegerler.ParolaUret(8)
                TxtParola.Text = parolaSayısal1
            ElseIf RadioButton2.Checked = True Then
                Dim parolaKarmaStr1 As String = KarmaStr.RastgeleParola.ParolaUret(8)
                TxtParola.Text = parolaKarmaStr1
            ElseIf RadioButton3.Checked = True Then
                Dim parolaHarfVeNumara1 As String = HarfVeSayi.HarfVeNumara.ParolaUret(8)
                TxtParola.Text = parolaHarfVeNumara1
            ElseIf RadioButton4.Checked = True Then
                Dim parolaSıralaAZ1 As String = SiralaAZ.ParolaSiralaAZ.ParolaUret(8)
                TxtParola.Text = parolaSıralaAZ1
            End If

        ElseIf NumericUpDown1.Value = 9 Then
            Dim parola As String = KarmaStr.RastgeleParola.ParolaUret(9)
            TxtParola.Text = parola

            If RadioButton1.Checked = True Then
                Dim parolaSayısal1 As String = Sayisal.SayisalDegerler.ParolaUret(9)
                TxtParola.Text = parolaSayısal1
            ElseIf RadioButton2.Checked = True Then
                Dim parolaKarmaStr1 As String = KarmaStr.RastgeleParola.ParolaUret(9)
                TxtParola.Text = parolaKarmaStr1
            ElseIf RadioButton3.Checked = True Then
                Dim parolaHarfVeNumara1 As String = HarfVeSayi.HarfVeNumara.ParolaUret(9)
                TxtParola.Text = parolaHarfVeNumara1
            ElseIf RadioButton4.Checked = True Then
                Dim parolaSıralaAZ1 As String = SiralaAZ.ParolaSiralaAZ.ParolaUret(9)
                TxtParola.Text = parolaSıralaAZ1
            End If

        ElseIf NumericUpDown1.Value = 10 Then
            Dim parola As String = KarmaStr.RastgeleParola.ParolaUret(10)
            TxtParola.Text = parola

            If RadioButton1.Checked = True Then
                Dim parolaSayısal1 As String = Sayisal.SayisalDegerler.ParolaUret(10)
                TxtParola.Text = parolaSayısal1
            ElseIf RadioButton2.Checked = True Then
                Dim parolaKarmaStr1 As String = KarmaStr.RastgeleParola.ParolaUret(10)
                TxtParola.Text = parolaKarmaStr1
            ElseIf RadioButton3.Checked = True Then
                Dim parolaHarfVeNumara1 As String = HarfVeSayi.HarfVeNumara.ParolaUret(10)
                TxtParola.Text = parolaHarfVeNumara1
            ElseIf RadioButton4.Checked = True Then
                Dim parolaSıralaAZ1 As String = SiralaAZ.ParolaSiralaAZ.ParolaUret(10)
                TxtParola.Text = parolaSıralaAZ1
            End If

        ElseIf NumericUpDown1.Value = 11 Then
            Dim parola As String = KarmaStr.RastgeleParola.ParolaUret(11)
            TxtParola.Text = parola

            If RadioButton1.Checked = True Then
                Dim parolaSayısal1 As String = Sayisal.SayisalDegerler.ParolaUret(11)
                TxtParola.Text = parolaSayısal1
            ElseIf RadioButton2.Checked = True Then
                Dim parolaKarmaStr1 As String = KarmaStr.RastgeleParola.ParolaUret(11)
                TxtParola.Text = parolaKarmaStr1
            ElseIf RadioButton3.Checked = True Then
                Dim parolaHarfVeNumara1 As String = HarfVeSayi.HarfVeNumara.ParolaUret(11)
                TxtParola.Text = parolaHarfVeNumara1
            ElseIf RadioButton4.Checked = True Then
                Dim parolaSıralaAZ1 As String = SiralaAZ.ParolaSiralaAZ.ParolaUret(11)
                TxtParola.Text = parolaSıralaAZ1
            End If

        ElseIf NumericUpDown1.Value = 12 Then
            Dim parola As String = KarmaStr.RastgeleParola.ParolaUret(12)
            TxtParola.Text = parola

            If RadioButton1.Checked = True Then
                Dim parolaSayısal1 As String = Sayisal.SayisalDegerler.ParolaUret(12)
                TxtParola.Text = parolaSayısal1
            ElseIf RadioButton2.Checked = True Then
                Dim parolaKarmaStr1 As String = KarmaStr.RastgeleParola.ParolaUret(12)
                TxtParola.Text = parolaKarmaStr1
            ElseIf RadioButton3.Checked = True Then
                Dim parolaHarfVeNumara1 As String = HarfVeSayi.HarfVeNumara.ParolaUret(12)
                TxtParola.Text = parolaHarfVeNumara1
            ElseIf RadioButton4.Checked = True Then
                Dim parolaSıralaAZ1 As String = SiralaAZ.ParolaSiralaAZ.ParolaUret(12)
                TxtParola.Text = parolaSıralaAZ1
            End If

        ElseIf NumericUpDown1.Value = 13 Then
            Dim parola As String = KarmaStr.RastgeleParola.ParolaUret(13)
            TxtParola.Text = parola

            If RadioButton1.Checked = True Then
                Dim parolaSayısal1 As String = Sayisal.SayisalDegerler.ParolaUret(13)
                TxtParola.Text = parolaSayısal1
            ElseIf RadioButton2.Checked = True Then
                Dim parolaKarmaStr1 As String = KarmaStr.RastgeleParola.ParolaUret(13)
                TxtParola.Text = parolaKarmaStr1
            ElseIf RadioButton3.Checked = True Then
                Dim parolaHarfVeNumara1 As String = HarfVeSayi.HarfVeNumara.ParolaUret(13)
                TxtParola.Text = parolaHarfVeNumara1
            ElseIf RadioButton4.Checked = True Then
                Dim parolaSıralaAZ1 As String = SiralaAZ.ParolaSiralaAZ.ParolaUret(13)
                TxtParola.Text = parolaSıralaAZ1
            End If

        ElseIf NumericUpDown1.Value = 14 Then
            Dim parola As String = KarmaStr.RastgeleParola.ParolaUret(14)
            TxtParola.Text = parola

            If RadioButton1.Checked = True Then
                Dim parolaSayısal1 As String = Sayisal.SayisalDegerler.ParolaUret(14)
                TxtParola.Text = parolaSayısal1
            ElseIf RadioButton2.Checked = True Then
                Dim parolaKarmaStr1 As String = KarmaStr.RastgeleParola.ParolaUret(14)
                TxtParola.Text = parolaKarmaStr1
            ElseIf RadioButton3.Checked = True Then
                Dim parolaHarfVeNumara1 As String = HarfVeSayi.HarfVeNumara.ParolaUret(14)
                TxtParola.Text = parolaHarfVeNumara1
            ElseIf RadioButton4.Checked = True Then
                Dim parolaSıralaAZ1 As String = SiralaAZ.ParolaSiralaAZ.ParolaUret(14)
                TxtParola.Text = parolaSıralaAZ1
            End If

        ElseIf NumericUpDown1.Value = 15 Then
            Dim parola As String = KarmaStr.RastgeleParola.ParolaUret(15)
            TxtParola.Text = parola

            If RadioButton1.Checked = True Then
                Dim parolaSayısal1 As String = Sayisal.SayisalDegerler.ParolaUret(15)
                TxtParola.Text = parolaSayısal1
            ElseIf RadioButton2.Checked = True Then
                Dim parolaKarmaStr1 As String = KarmaStr.RastgeleParola.ParolaUret(15)
                TxtParola.Text = parolaKarmaStr1
            ElseIf RadioButton3.Checked = True Then
                Dim parolaHarfVeNumara1 As String = HarfVeSayi.HarfVeNumara.ParolaUret(15)
                TxtParola.Text = parolaHarfVeNumara1
            ElseIf RadioButton4.Checked = True Then
                Dim parolaSıralaAZ1 As String = SiralaAZ.ParolaSiralaAZ.ParolaUret(15)
                TxtParola.Text = parolaSıralaAZ1
            End If

        ElseIf NumericUpDown1.Value = 16 Then
            Dim parola As String = KarmaStr.RastgeleParola.ParolaUret(16)
            TxtParola.Text = parola

            If RadioButton1.Checked = True Then
                Dim parolaSayısal1 As String = Sayisal.SayisalDegerler.ParolaUret(16)
                TxtParola.Text = parolaSayısal1
            ElseIf RadioButton2.Checked = True Then
                Dim parolaKarmaStr1 As String = KarmaStr.RastgeleParola.ParolaUret(16)
                TxtParola.Text = parolaKarmaStr1
            ElseIf RadioButton3.Checked = True Then
                Dim parolaHarfVeNumara1 As String = HarfVeSayi.HarfVeNumara.ParolaUret(16)
                TxtParola.Text = parolaHarfVeNumara1
            ElseIf RadioButton4.Checked = True Then
                Dim parolaSıralaAZ1 As String = SiralaAZ.ParolaSiralaAZ.ParolaUret(16)
                TxtParola.Text = parolaSıralaAZ1
            End If

        ElseIf NumericUpDown1.Value = 17 Then
            Dim parola As String = KarmaStr.RastgeleParola.ParolaUret(17)
            TxtParola.Text = parola

            If RadioButton1.Checked = True Then
                Dim parolaSayısal1 As String = Sayisal.SayisalDegerler.ParolaUret(17)
                TxtParola.Text = parolaSayısal1
            ElseIf RadioButton2.Checked = True Then
                Dim parolaKarmaStr1 As String = KarmaStr.RastgeleParola.ParolaUret(17)
                TxtParola.Text = parolaKarmaStr1
            ElseIf RadioButton3.Checked = True Then
                Dim parolaHarfVeNumara1 As String = HarfVeSayi.HarfVeNumara.ParolaUret(17)
                TxtParola.Text = parolaHarfVeNumara1
            ElseIf RadioButton4.Checked = True Then
                Dim parolaSıralaAZ1 As String = SiralaAZ.ParolaSiralaAZ.ParolaUret(17)
                TxtParola.Text = parolaSıralaAZ1
            End If

        ElseIf NumericUpDown1.Value = 18 Then
            Dim parola As String = KarmaStr.RastgeleParola.ParolaUret(18)
            TxtParola.Text = parola

            If RadioButton1.Checked = True Then
                Dim parolaSayısal1 As String = Sayisal.SayisalDegerler.ParolaUret(18)
                TxtParola.Text = parolaSayısal1
            ElseIf RadioButton2.Checked = True Then
                Dim parolaKarmaStr1 As String = KarmaStr.RastgeleParola.ParolaUret(18)
                TxtParola.Text = parolaKarmaStr1
            ElseIf RadioButton3.Checked = True Then
                Dim parolaHarfVeNumara1 As String = HarfVeSayi.HarfVeNumara.ParolaUret(18)
                TxtParola.Text = parolaHarfVeNumara1
            ElseIf RadioButton4.Checked = True Then
                Dim parolaSıralaAZ1 As String = SiralaAZ.ParolaSiralaAZ.ParolaUret(18)
                TxtParola.Text = parolaSıralaAZ1
            End If


        ElseIf NumericUpDown1.Value = 19 Then
            Dim parola As String = KarmaStr.RastgeleParola.ParolaUret(19)
            TxtParola.Text = parola

            If RadioButton1.Checked = True Then
                Dim parolaSayısal1 As String = Sayisal.SayisalDegerler.ParolaUret(19)
                TxtParola.Text = parolaSayısal1
            ElseIf RadioButton2.Checked = True Then
                Dim parolaKarmaStr1 As String = KarmaStr.RastgeleParola.ParolaUret(19)
                TxtParola.Text = parolaKarmaStr1
            ElseIf RadioButton3.Checked = True Then
                Dim parolaHarfVeNumara1 As String = HarfVeSayi.HarfVeNumara.ParolaUret(19)
                TxtParola.Text = parolaHarfVeNumara1
            ElseIf RadioButton4.Checked = True Then
                Dim parolaSıralaAZ1 As String = SiralaAZ.ParolaSiralaAZ.ParolaUret(19)
                TxtParola.Text = parolaSıralaAZ1
            End If

        ElseIf NumericUpDown1.Value = 20 Then
            Dim parola As String = KarmaStr.RastgeleParola.ParolaUret(20)
            TxtParola.Text = parola

            If RadioButton1.Checked = True Then
                Dim parolaSayısal1 As String = Sayisal.SayisalDegerler.ParolaUret(20)
                TxtParola.Text = parolaSayısal1
            ElseIf RadioButton2.Checked = True Then
                Dim parolaKarmaStr1 As String = KarmaStr.RastgeleParola.ParolaUret(20)
                TxtParola.Text = parolaKarmaStr1
            ElseIf RadioButton3.Checked = True Then
                Dim parolaHarfVeNumara1 As String = HarfVeSayi.HarfVeNumara.ParolaUret(20)
                TxtParola.Text = parolaHarfVeNumara1
            ElseIf RadioButton4.Checked = True Then
                Dim parolaSıralaAZ1 As String = SiralaAZ.ParolaSiralaAZ.ParolaUret(20)
                TxtParola.Text = parolaSıralaAZ1
            End If
        End If

        ' The cap of 20 matches the last length branch. If the value is above 20, NumericUpDown
        ' lowers it to the new Maximum, which raises ValueChanged.
        NumericUpDown1.Maximum = 20
        ' The copy button becomes visible only after a generation. ChkParolaGoster_CheckedChanged
        ' hides it again if the field is empty.
        PanoyaAlBtn.Show()

    End Sub
    Private Sub Button2_Click(sender As Object, e As EventArgs)
        Me.Close()
    End Sub
    ''' <summary>
    ''' Copies TxtParola to the clipboard and arms the two timers for the delay chosen with the six
    ''' delay buttons. For a delay of d seconds, Timer1 gets d*1000 ms and Timer2 gets d*1000 + 3000
    ''' ms; for example, Rbtn30 gives 30000 and 33000. Both buttons stay disabled and grey until
    ''' Timer2_Tick re-enables them, so the user cannot start another copy cycle meanwhile.
    ''' </summary>
    Private Sub PanoyaAlBtn_Click(sender As Object, e As EventArgs) Handles PanoyaAlBtn.Click

        If TxtParola.Text = "" Then

            TxtParola.Clear()

        End If

        ' Brings the mask in line with the show checkbox before copying, since the generate button
        ' may have changed PasswordChar.
        If ChkParolaGoster.Checked Then
            TxtParola.PasswordChar = String.Empty
        Else
            ChkParolaGoster.Checked = False
            TxtParola.PasswordChar = "●"

        End If


        If Rbtn10.Checked Then
            ' Passing True asks the clipboard to keep the data after this program exits, so the
            ' password stays there unless Timer2_Tick clears it first.
            Clipboard.SetDataObject(TxtParola.Text, True)
            Timer3.Start()
            Timer1.Enabled = True
            Timer1.Start()
            ' Timer1_Tick stops the timer only when Interval is at most 60000, so a larger delay
            ' here would leave it copying again on every tick.
            Timer1.Interval = 10000
            ParolaOlusturBtn.Enabled = False
            PanoyaAlBtn.Enabled = False
            PanoyaAlBtn.BackColor = Color.DarkGray

            Timer2.Enabled = True
            Timer2.Start()
            ' Timer2_Tick acts only on the six exact values 13000, 23000, 33000, 43000, 53000 and
            ' 63000. Any new delay needs a matching branch there, or the clipboard is never
            ' cleared and the buttons stay disabled.
            Timer2.Interval = 13000

        ElseIf Rbtn20.Checked Then
            Clipboard.SetDataObject(TxtParola.Text, True)
            Timer3.Start()
            Timer1.Enabled = True
            Timer1.Start()
            Timer1.Interval = 20000
            ParolaOlusturBtn.Enabled = False
            PanoyaAlBtn.Enabled = False
            PanoyaAlBtn.BackColor = Color.DarkGray

            Timer2.Enabled = True
            Timer2.Start()
            Timer2.Interval = 23000

        ElseIf Rbtn30.Checked Then
            Clipboard.SetDataObject(TxtParola.Text, True)
            Timer3.Start()
            Timer1.Enabled = True
            Timer1.Start()
            Timer1.Interval = 30000
            ParolaOlusturBtn.Enabled = False
            PanoyaAlBtn.Enabled = False
            PanoyaAlBtn.BackColor = Color.DarkGray

            Timer2.Enabled = True
            Timer2.Start()
            Timer2.Interval = 33000

        ElseIf RBtn40.Checked Then
            Clipboard.SetDataObject(TxtParola.Text, True)
            Timer3.Start()
            Timer1.Enabled = True
            Timer1.Start()
            Timer1.Interval = 40000
            ParolaOlusturBtn.Enabled = False
            PanoyaAlBtn.Enabled = False
            PanoyaAlBtn.BackColor = Color.DarkGray
            Timer2.Enabled = True
            Timer2.Start()
            Timer2.Interval = 43000
        ElseIf RBtn50.Checked Then
            Clipboard.SetDataObject(TxtParola.Text, True)
            Timer3.Start()
            Timer1.Enabled = True
            Timer1.Start()
            Timer1.Interval = 50000
            ParolaOlusturBtn.Enabled = False
            PanoyaAlBtn.Enabled = False
            PanoyaAlBtn.BackColor = Color.DarkGray
            Timer2.Enabled = True
            Timer2.Start()
            Timer2.Interval = 53000
        ElseIf RBtn60.Checked Then
            Clipboard.SetDataObject(TxtParola.Text, True)

            Timer3.Start()
            Timer1.Start()
            Timer1.Interval = 60000
            ParolaOlusturBtn.Enabled = False
            PanoyaAlBtn.Enabled = False
            PanoyaAlBtn.BackColor = Color.DarkGray
            Timer2.Enabled = True
            Timer2.Start()
            Timer2.Interval = 63000
            ParolaOlusturBtn.Enabled = False
        Else
            ' Reached only when no delay button is checked, for example after a saved choice
            ' outside 1 to 6. The clipboard is emptied instead of holding a password that no timer
            ' would clear.
            If Rbtn10.Checked = False And Rbtn20.Checked = False And Rbtn30.Checked = False And RBtn40.Checked = False And RBtn50.Checked = False And RBtn60.Checked = False Then
                MessageBox.Show("Parolayı silmek için bir süre aralığı seçin.", "Parola Oluştur", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

                My.Computer.Clipboard.Clear()
            End If

        End If


    End Sub

    ''' <summary>
    ''' Maps the length to a strength label: 6 to 8 is red "Zayıf", 9 to 11 lime green "Normal", 12
    ''' to 17 magenta "Çok Güçlü", and 18 to 20 orange "Üst Sınır". Example: going from 11 to 12
    ''' switches the label from "Normal" to "Çok Güçlü". Values outside 6 to 20 leave the label
    ''' unchanged.
    ''' </summary>
    Private Sub NumericUpDown1_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown1.ValueChanged

        NumericUpDown1.Minimum = 6

        If NumericUpDown1.Value = 6 Then

            TxtParola.Visible = True
            Label3.ForeColor = Color.Red
            Label3.Text = "Zayıf"
            Label1.Show()
            Label3.Show()

        ElseIf NumericUpDown1.Value = 7 Then

            TxtParola.Visible = True
            Label3.ForeColor = Color.Red
            Label3.Text = "Zayıf"
            Label1.Show()
            Label3.Show()

        ElseIf NumericUpDown1.Value = 8 Then

            TxtParola.Visible = True
            Label3.ForeColor = Color.Red
            Label3.Text = "Zayıf"
            Label1.Show()
            Label3.Show()

        ElseIf NumericUpDown1.Value = 9 Then

            TxtParola.Visible = True
            Label3.ForeColor = Color.LimeGreen
            Label3.Text = "Normal"
            Label1.Show()
            Label3.Show()

        ElseIf NumericUpDown1.Value = 10 Then

            TxtParola.Visible = True
            Label3.ForeColor = Color.LimeGreen
            Label3.Text = "Normal"
            Label1.Show()
            Label3.Show()

        ElseIf NumericUpDown1.Value = 11 Then

            TxtParola.Visible = True
            Label3.ForeColor = Color.LimeGreen
            Label3.Text = "Normal"
            Label1.Show()
            Label3.Show()

        ElseIf NumericUpDown1.Value = 12 Then

            TxtParola.Visible = True
            Label3.ForeColor = Color.Magenta
            Label3.Text = "Çok Güçlü"
            Label1.Show()
            Label3.Show()

        ElseIf NumericUpDown1.Value = 13 Then

            TxtParola.Visible = True
            Label3.ForeColor = Color.Magenta
            Label3.Text = "Çok Güçlü"
            Label1.Show()
            Label3.Show()

        ElseIf NumericUpDown1.Value = 14 Then

            TxtParola.Visible = True
            Label3.ForeColor = Color.Magenta
            Label3.Text = "Çok Güçlü"
            Label1.Show()
            Label3.Show()

        ElseIf NumericUpDown1.Value = 15 Then

            TxtParola.Visible = True
            Label3.ForeColor = Color.Magenta
            Label3.Text = "Çok Güçlü"
            Label1.Show()
            Label3.Show()

        ElseIf NumericUpDown1.Value = 16 Then

            TxtParola.Visible = True
            Label3.ForeColor = Color.Magenta
            Label3.Text = "Çok Güçlü"
            Label1.Show()
            Label3.Show()

        ElseIf NumericUpDown1.Value = 17 Then

            TxtParola.Visible = True
            Label3.ForeColor = Color.Magenta
            Label3.Text = "Çok Güçlü"
            Label1.Show()
            Label3.Show()

        ElseIf NumericUpDown1.Value = 18 Then

            TxtParola.Visible = True
            Label3.ForeColor = Color.Orange
            Label3.Text = "Üst Sınır"
            Label1.Show()
            Label3.Show()

        ElseIf NumericUpDown1.Value = 19 Then

            TxtParola.Visible = True
            Label3.ForeColor = Color.Orange
            Label3.Text = "Üst Sınır"
            Label1.Show()
            Label3.Show()

        ElseIf NumericUpDown1.Value = 20 Then

            TxtParola.Visible = True
            Label3.ForeColor = Color.Orange
            Label3.Text = "Üst Sınır"
            Label1.Show()
            Label3.Show()

        End If

        ' Once this has run, the box cannot go past 20, the last length the generate button
        ' handles.
        NumericUpDown1.Maximum = 20

    End Sub

    ''' <summary>
    ''' Choosing a generator kind only makes the field visible. The kind is read when
    ''' ParolaOlusturBtn_Click runs, so switching it does not regenerate the current password.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton1.CheckedChanged

        TxtParola.Visible = True

    End Sub
    Private Sub RadioButton2_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton2.CheckedChanged
        TxtParola.Visible = True

    End Sub
    Private Sub RadioButton3_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton3.CheckedChanged

        TxtParola.Visible = True

    End Sub

    Private Sub RadioButton4_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton4.CheckedChanged

        TxtParola.Visible = True

    End Sub


    ''' <summary>
    ''' Toggles the mask live. Clearing PasswordChar shows the password as plain text, and the
    ''' bullet hides it again.
    ''' </summary>
    Private Sub ChkParolaGoster_CheckedChanged(sender As Object, e As EventArgs) Handles ChkParolaGoster.CheckedChanged

        If ChkParolaGoster.Checked Then
            TxtParola.PasswordChar = String.Empty
        Else
            ChkParolaGoster.Checked = False
            TxtParola.PasswordChar = "●"

        End If

        ' Keeps the copy button hidden while there is nothing to copy.
        If TxtParola.Text = "" Then

            PanoyaAlBtn.Hide()

        End If
    End Sub

    ''' <summary>
    ''' Fires when the chosen delay has passed. It puts the TxtParola text as it is at that moment
    ''' on the clipboard again, then stops. All six branches do the same thing; the first upper
    ''' bound the interval fits picks the branch. For example, 40000 fails the tests for 10000,
    ''' 20000 and 30000 and matches at most 40000.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick

        If Timer1.Interval <= 10000 Then

            ' Copy puts the selection on the clipboard. SetDataObject then replaces it with the
            ' full text and asks the clipboard to keep it after exit.
            TxtParola.SelectAll()
            TxtParola.Copy()

            Clipboard.SetDataObject(TxtParola.Text, True)

            Timer1.Stop()
        ElseIf Timer1.Interval <= 20000 Then

            TxtParola.SelectAll()
            TxtParola.Copy()

            Clipboard.SetDataObject(TxtParola.Text, True)

            Timer1.Stop()
        ElseIf Timer1.Interval <= 30000 Then

            TxtParola.SelectAll()
            TxtParola.Copy()

            Clipboard.SetDataObject(TxtParola.Text, True)

            Timer1.Stop()
        ElseIf Timer1.Interval <= 40000 Then

            TxtParola.SelectAll()
            TxtParola.Copy()

            Clipboard.SetDataObject(TxtParola.Text, True)

            Timer1.Stop()
        ElseIf Timer1.Interval <= 50000 Then

            TxtParola.SelectAll()
            TxtParola.Copy()

            Clipboard.SetDataObject(TxtParola.Text, True)

            Timer1.Stop()
        ElseIf Timer1.Interval <= 60000 Then

            TxtParola.SelectAll()
            TxtParola.Copy()

            Clipboard.SetDataObject(TxtParola.Text, True)

            Timer1.Stop()
        End If

    End Sub

    ''' <summary>
    ''' Runs three seconds after Timer1 and ends the cycle that PanoyaAlBtn_Click started: it
    ''' empties the clipboard and restores both buttons. Example: with Rbtn20, the password is
    ''' copied at 0 s, copied again at 20 s and removed at 23 s.
    ''' </summary>
    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick

        If Timer2.Interval = 13000 Then
            Timer2.Stop()
            ' Clear removes whatever the clipboard holds at this moment, including anything copied
            ' after the password.
            My.Computer.Clipboard.Clear()
            ParolaOlusturBtn.Enabled = True
            PanoyaAlBtn.Enabled = True
            PanoyaAlBtn.BackColor = Color.Bisque
        ElseIf Timer2.Interval = 23000 Then
            Timer2.Stop()
            My.Computer.Clipboard.Clear()
            ParolaOlusturBtn.Enabled = True
            PanoyaAlBtn.Enabled = True
            PanoyaAlBtn.BackColor = Color.Bisque

        ElseIf Timer2.Interval = 33000 Then
            Timer2.Stop()
            My.Computer.Clipboard.Clear()
            ParolaOlusturBtn.Enabled = True
            PanoyaAlBtn.Enabled = True
            PanoyaAlBtn.BackColor = Color.Bisque
        ElseIf Timer2.Interval = 43000 Then
            Timer2.Stop()
            My.Computer.Clipboard.Clear()
            ParolaOlusturBtn.Enabled = True
            PanoyaAlBtn.Enabled = True
            PanoyaAlBtn.BackColor = Color.Bisque
        ElseIf Timer2.Interval = 53000 Then

            Timer2.Stop()
            My.Computer.Clipboard.Clear()
            ParolaOlusturBtn.Enabled = True
            PanoyaAlBtn.Enabled = True
            PanoyaAlBtn.BackColor = Color.Bisque

        ElseIf Timer2.Interval = 63000 Then

            Timer2.Stop()
            My.Computer.Clipboard.Clear()
            ParolaOlusturBtn.Enabled = True
            PanoyaAlBtn.Enabled = True
            PanoyaAlBtn.BackColor = Color.Bisque
        End If

    End Sub

    ''' <summary>
    ''' Timer3 is started on each copy, and this handler stops it only when its Interval equals
    ''' 5000. The tick has no other effect, and this class never assigns Timer3.Interval.
    ''' </summary>
    Private Sub Timer3_Tick(sender As Object, e As EventArgs) Handles Timer3.Tick


        If Timer3.Interval = 5000 Then

            Timer3.Stop()

        End If

    End Sub

    ''' <summary>
    ''' All six delay buttons share this handler. A radio button raises CheckedChanged both when it
    ''' loses the check and when it gains it, so a single change of delay can run this handler
    ''' twice. The index follows the first checked button in the order 10 to 60; if none is checked,
    ''' seciliRbtn keeps its previous value.
    ''' </summary>
    Private Sub SilmeSuresi_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Rbtn10.CheckedChanged, Rbtn20.CheckedChanged, Rbtn30.CheckedChanged, RBtn40.CheckedChanged, RBtn50.CheckedChanged, RBtn60.CheckedChanged

        If Rbtn10.Checked = True Then
            seciliRbtn = 1
        ElseIf Rbtn20.Checked = True Then
            seciliRbtn = 2
        ElseIf Rbtn30.Checked = True Then
            seciliRbtn = 3
        ElseIf RBtn40.Checked = True Then
            seciliRbtn = 4
        ElseIf RBtn50.Checked = True Then
            seciliRbtn = 5
        ElseIf RBtn60.Checked = True Then
            seciliRbtn = 6
        End If
        ' Asks the copy button to click itself, so a delay change runs PanoyaAlBtn_Click with the
        ' new choice whenever that button can take a click.
        PanoyaAlBtn.PerformClick()
        ' All six delay buttons share this handler, so every change of the delay is saved.
        SaveSetting(Application.ProductName, Me.ProductName, "Seçili Sime Option", seciliRbtn)

    End Sub


    ''' <summary>
    ''' Opens the fixed web address with Process.Start, which leaves the choice of program to the
    ''' system.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        System.Diagnostics.Process.Start("https://steamcommunity.com/id/ornek-kullanici")


    End Sub
End Class
