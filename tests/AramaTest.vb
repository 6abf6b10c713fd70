Imports System.Text.RegularExpressions

Public Class AramaTest

    <Fact>
    Public Sub Seri_no_iki_dosyadaki_kayitlarini_bulur()
        Calistir(Sub()
                     Dim f As SoftWIREWinApp19.Form1 = Ac()
                     Dim yil As String = Format(Now, "yyyy"), ay As String = Format(Now, "MM")
                     ' Record a is saved to this year's folder as record 1. Moving that folder to
                     ' 1999 leaves the record there, under this month's file, so the search has to
                     ' look across year folders.
                     Kaydet(f, "a", "110101001000101011", 0, "AB12")
                     Directory.Move("c:/data/" & yil, "c:/data/1999")
                     ' Records b, c and d start a fresh folder for this year. Only c carries
                     ' exactly AB12, as record 2, so ZZ9 and the longer AB123 must not match.
                     Kaydet(f, "b", "110101001000101011", 1, "ZZ9")
                     Kaydet(f, "c", "110101001000101011", 1, "AB12")
                     Kaydet(f, "d", "110101001000101011", 1, "AB123")
                     ' Lines without "$", or without a "%" after it, match nothing.
                     File.WriteAllText("c:/data/1999/notlar.txt", "yabancı satır" & vbLf & "x$AB12" & vbLf)

                     f.TextBox1.Text = "AB12"
                     Dim bulunan As String() = Nothing
                     ' Sorting the hits puts the 1999 one first, because "1999" sorts before this
                     ' year's four digits.
                     Assert.True(Diyalog(AddressOf f.Button6.PerformClick, Sub(d) bulunan = CType(d, SoftWIREWinApp19.Form3).ListBox1.Items.Cast(Of String)().OrderBy(Function(s) s).ToArray()))
                     ' The save time is not known, so each hit's trailing date and time are
                     ' checked only for their shape.
                     Dim tarih As String = " - \d\d\.\d\d\.\d{4} \d\d:\d\d:\d\d$"
                     Assert.Equal(2, bulunan.Length)
                     Assert.Matches("^1999 -- " & ay & " Kayıt No: 1" & tarih, bulunan(0))
                     Assert.Matches("^" & yil & " -- " & ay & " Kayıt No: 2" & tarih, bulunan(1))

                     ' With an empty serial, the search opens no result window at all.
                     f.TextBox1.Text = ""
                     Assert.False(Diyalog(AddressOf f.Button6.PerformClick))
                 End Sub)
    End Sub

End Class
