''' <summary>
''' The character sets of the four generators below, and the draw they share. One Random serves
''' every call, since a new Random made on each call repeats itself within one clock tick.
''' </summary>
Friend Module Karakterler
    Friend Const Harfler As String = "ABCDEFGHIJKLMNOPQRSTUVWXYZabcdefghijklmnopqrstuvwxyz"
    Friend Const Rakamlar As String = "0123456789"
    Private ReadOnly rastgele As New Random()

    ''' <summary>Draws uzunluk characters, each one at random from kume.</summary>
    Friend Function Sec(kume As String, uzunluk As Integer) As String
        Dim parola(uzunluk - 1) As Char
        For i = 0 To uzunluk - 1
            parola(i) = kume(rastgele.Next(kume.Length))
        Next
        Return New String(parola)
    End Function
End Module

Namespace Sayisal
    ''' <summary>RadioButton1: digits only.</summary>
    Public Class SayisalDegerler
        Public Shared Function ParolaUret(uzunluk As Integer) As String
            Return Sec(Rakamlar, uzunluk)
        End Function
    End Class
End Namespace

Namespace KarmaStr
    ''' <summary>RadioButton2: letters, digits and the symbols * $ - + ? ^ &amp; = ! %.</summary>
    Public Class RastgeleParola
        Public Shared Function ParolaUret(uzunluk As Integer) As String
            Return Sec(Harfler & Rakamlar & "*$-+?^&=!%", uzunluk)
        End Function
    End Class
End Namespace

Namespace HarfVeSayi
    ''' <summary>RadioButton3: letters and digits.</summary>
    Public Class HarfVeNumara
        Public Shared Function ParolaUret(uzunluk As Integer) As String
            Return Sec(Harfler & Rakamlar, uzunluk)
        End Function
    End Class
End Namespace

Namespace SiralaAZ
    ''' <summary>RadioButton4: letters only.</summary>
    Public Class ParolaSiralaAZ
        Public Shared Function ParolaUret(uzunluk As Integer) As String
            Return Sec(Harfler, uzunluk)
        End Function
    End Class
End Namespace
