Imports System.Reflection
Imports Xunit

''' <summary>
''' Each job through a shown Uretec, as the program opens it. All tests sit in this one class, so
''' xunit runs them one after another.
''' </summary>
Public Class UretecTests
    Implements IDisposable

    ''' <summary>
    ''' Forms from every Ac call gather here, so Dispose can release them all after the test,
    ''' whether or not a test closed them first.
    ''' </summary>
    Private ReadOnly formlar As New List(Of Uretec)

    ''' <summary>
    ''' Shows a new Uretec; with ayarlariSil, after wiping what earlier runs saved. Uretec keeps its
    ''' settings under Application.ProductName, which is the form's own ProductName both in the
    ''' program and here, where Mono names the calling assembly in place of the test host.
    ''' </summary>
    Private Function Ac(Optional ayarlariSil As Boolean = False) As Uretec
        Dim form As New Uretec()
        If ayarlariSil Then
            Try
                ' Deleting the whole section clears every key earlier runs saved; DeleteSetting
                ' raises ArgumentException when the section does not exist yet.
                DeleteSetting(form.ProductName, form.ProductName)
            Catch ex As ArgumentException
                ' Nothing was saved yet.
            End Try
        End If
        ' Show raises Load, so each test starts from the state the form reaches on opening.
        form.Show()
        formlar.Add(form)
        Return form
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        ' xunit builds a new instance for each test and calls Dispose after it, so each test frees
        ' only its own forms.
        For Each form In formlar
            form.Dispose()
        Next
    End Sub

    <Fact>
    Public Sub Start_ShowsDefaultsWhenNothingWasSaved()
        Dim form = Ac(True)
        Assert.Equal("Parola Oluştur X", form.Text)
        Assert.False(form.PanoyaAlBtn.Visible)
        Assert.True(form.Rbtn10.Checked)
        Assert.Equal(15D, form.NumericUpDown1.Value)
        ' The default length of 15 falls in the same band as 14 below, hence the same rating.
        Assert.Equal("Çok Güçlü", form.Label3.Text)
    End Sub

    <Fact>
    Public Sub Length_IsRatedByItsBand()
        Dim form = Ac(True)
        ' Each tuple is a length, the rating text and the colour expected for it; one value is
        ' tried in each of four bands.
        For Each bant In {(7D, "Zayıf", Color.Red), (10D, "Normal", Color.LimeGreen),
                          (14D, "Çok Güçlü", Color.Magenta), (19D, "Üst Sınır", Color.Orange)}
            form.NumericUpDown1.Value = bant.Item1
            Assert.Equal(bant.Item2, form.Label3.Text)
            Assert.Equal(bant.Item3, form.Label3.ForeColor)
        Next
    End Sub

    <Fact>
    Public Sub Generate_FillsTheChosenLengthFromTheCheckedSet()
        Dim form = Ac(True)
        Const Harfler = "ABCDEFGHIJKLMNOPQRSTUVWXYZabcdefghijklmnopqrstuvwxyz"
        For Each secenek In {(form.RadioButton1, 6D, "0123456789"),
                             (form.RadioButton2, 20D, Harfler & "0123456789*$-+?^&=!%"),
                             (form.RadioButton3, 12D, Harfler & "0123456789"),
                             (form.RadioButton4, 9D, Harfler)}
            secenek.Item1.Checked = True
            form.NumericUpDown1.Value = secenek.Item2
            form.ParolaOlusturBtn.PerformClick()
            Dim parola = form.TxtParola.Text
            Assert.Equal(CInt(secenek.Item2), parola.Length)
            ' Every character must occur in the set for the checked button; CStr is needed because
            ' Contains here takes a string.
            Assert.All(parola, Sub(c) Assert.Contains(CStr(c), secenek.Item3))
            Assert.True(form.PanoyaAlBtn.Visible)
        Next
        Dim onceki = form.TxtParola.Text
        form.ParolaOlusturBtn.PerformClick()
        ' The loop ends on 9 letters from 52, so two clicks give the same password with chance 1
        ' in 52^9.
        Assert.NotEqual(onceki, form.TxtParola.Text)
    End Sub

    <Fact>
    Public Sub ShowPassword_TogglesTheMask()
        Dim form = Ac(True)
        form.ParolaOlusturBtn.PerformClick()
        Assert.Equal("●"c, form.TxtParola.PasswordChar)
        form.ChkParolaGoster.Checked = True
        ' A PasswordChar of ChrW(0) means no mask, so the text shows as typed.
        Assert.Equal(ChrW(0), form.TxtParola.PasswordChar)
        form.ChkParolaGoster.Checked = False
        Assert.Equal("●"c, form.TxtParola.PasswordChar)
    End Sub

    <Fact>
    Public Sub Copy_PutsThePasswordOnTheClipboardUntilTheCountdownEnds()
        Dim form = Ac(True)
        form.ParolaOlusturBtn.PerformClick()
        form.PanoyaAlBtn.PerformClick()
        Assert.Equal(form.TxtParola.Text, Clipboard.GetText())
        Assert.False(form.ParolaOlusturBtn.Enabled)
        Assert.False(form.PanoyaAlBtn.Enabled)

        ' OnTick is protected, so reflection calls it to raise Tick at once instead of waiting out
        ' the interval.
        GetType(Timer).GetMethod("OnTick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(form.Timer2, {EventArgs.Empty})
        Assert.False(Clipboard.ContainsText())
        Assert.True(form.ParolaOlusturBtn.Enabled)
        Assert.True(form.PanoyaAlBtn.Enabled)
    End Sub

    <Fact>
    Public Sub ChoosingADelay_CopiesAtOnceAndIsRemembered()
        Dim form = Ac(True)
        form.Rbtn20.Checked = True
        form.ParolaOlusturBtn.PerformClick()
        ' Clearing first proves that checking RBtn50 alone puts the password on the clipboard.
        Clipboard.Clear()

        form.RBtn50.Checked = True
        Assert.Equal(form.TxtParola.Text, Clipboard.GetText())
        Assert.Equal(53000, form.Timer2.Interval)
        Assert.Equal("5", GetSetting(form.ProductName, form.ProductName, "Seçili Sime Option"))

        form.Close()
        ' A fresh form opened without wiping must read the choice saved above.
        Assert.True(Ac().RBtn50.Checked)
    End Sub

    <Fact>
    Public Sub Length_IsRememberedAfterClosing()
        Dim form = Ac(True)
        form.NumericUpDown1.Value = 8
        form.Close()
        ' Closing saves the length, and the next form restores 8 instead of the default 15.
        Assert.Equal(8D, Ac().NumericUpDown1.Value)
    End Sub
End Class
