Imports System.Text.RegularExpressions

''' <summary>
''' Prints a saved record's report through Form2 and checks the PDF that appears in the PDF folder
''' under HOME. YeniDosya looks for a PDF written after a start time, YeniSayfa polls for one and
''' reads its text with pdftotext, and Say counts whole-word matches in that text. A second round
''' reopens Form2, checks that it shows the saved heading, and confirms that closing it writes no
''' new file.
''' </summary>
Public Class YazdirTest

    ReadOnly Sayfalar As String = Path.Combine(Environment.GetEnvironmentVariable("HOME"), "PDF")

    ''' <summary>The text of the first PDF that lands after basla, waiting up to a minute for it.</summary>
    Function YeniSayfa(ByVal basla As Date) As String
        ' 120 tries with 500 ms pauses give the one-minute limit.
        For i As Integer = 1 To 120
            Dim sayfa As String = YeniDosya(basla)
            If sayfa IsNot Nothing Then
                ' A file is found by its timestamp before it may be fully written, so the read
                ' waits a moment.
                Threading.Thread.Sleep(500)
                ' The path is quoted so spaces survive, and "-" sends the text to standard output,
                ' which is read to the end before WaitForExit.
                Dim p As Process = Process.Start(New ProcessStartInfo("pdftotext", """" & sayfa & """ -") With {.UseShellExecute = False, .RedirectStandardOutput = True})
                Dim metin As String = p.StandardOutput.ReadToEnd()
                p.WaitForExit()
                Return metin
            End If
            Threading.Thread.Sleep(500)
        Next
        ' Nothing is returned after a minute with no file, which fails the NotNull check below.
        Return Nothing
    End Function

    Function YeniDosya(ByVal basla As Date) As String
        If Not Directory.Exists(Sayfalar) Then Return Nothing
        ' FirstOrDefault takes the first newer file in GetFiles order, not the newest one.
        Return Directory.GetFiles(Sayfalar, "*.pdf").FirstOrDefault(Function(d) File.GetLastWriteTime(d) > basla)
    End Function

    Shared Function Say(ByVal metin As String, ByVal kelime As String) As Integer
        ' The lookarounds use \w, so "YOK" does not count as an "OK", because Y is a word
        ' character; kelime goes into the pattern unescaped.
        Return Regex.Matches(metin, "(?<!\w)" & kelime & "(?!\w)").Count
    End Function

    <Fact>
    Public Sub Rapor_basliklarla_yaziciya_gider()
        Calistir(Sub()
                     Kaydet(Ac(), "p", "110101001000101011", 1, "PR77")
                     Dim f As SoftWIREWinApp19.Form1 = Ac()
                     f.ComboBox3.SelectedIndex = 0
                     f.ComboBox4.SelectedIndex = 0
                     f.ComboBox5.SelectedIndex = 0

                     ' Starting one second early keeps a file written straight away from being
                     ' missed by a coarse timestamp.
                     Dim basla As Date = Now.AddSeconds(-1)
                     Assert.True(Diyalog(AddressOf f.Button17.PerformClick, Sub(d)
                                                                              Dim yaz As SoftWIREWinApp19.Form2 = d
                                                                              yaz.TextBox1.Text = "BİRİNCİ BAŞLIK"
                                                                              yaz.TextBox2.Text = "ikinci başlık"
                                                                              yaz.Button17.PerformClick()
                                                                          End Sub))
                     Dim metin As String = YeniSayfa(basla)
                     Assert.NotNull(metin)
                     Assert.Contains("BİRİNCİ BAŞLIK", metin)
                     Assert.Contains("ikinci başlık", metin)
                     Assert.Contains("SERİ NO: PR77", metin)
                     Assert.Contains("KAYIT: 1", metin)
                     Assert.Matches("Tarih / Saat : " & Format(Now, "dd\.MM\.yyyy") & " \d\d:\d\d:\d\d", metin)
                     Assert.Contains("OPERATÖR: OPERATÖR 2", metin)
                     Assert.Matches("Min: p7\s+Max: p8", metin)
                     ' The boxes as saved: three OK, two RED, two YOK, one VAR and one BELİRSİZ.
                     Assert.Equal({3, 2, 2, 1, 1}, {Say(metin, "OK"), Say(metin, "RED"), Say(metin, "YOK"), Say(metin, "VAR"), Say(metin, "BELİRSİZ")})

                     ' Opened again, Form2 shows the saved headings; closed by its close box, nothing prints.
                     Dim baslik As String = Nothing
                     ' Resetting basla keeps the PDF from the first print from counting.
                     basla = Now
                     Assert.True(Diyalog(AddressOf f.Button17.PerformClick, Sub(d) baslik = CType(d, SoftWIREWinApp19.Form2).TextBox1.Text))
                     Assert.Equal("BİRİNCİ BAŞLIK", baslik)
                     ' Five seconds gives a stray print time to appear before checking that no new
                     ' file exists.
                     Threading.Thread.Sleep(5000)
                     Assert.Null(YeniDosya(basla))
                 End Sub)
    End Sub

End Class
