''' <summary>
''' Saves records through the main window and reads them back through the year, month and
''' record-number lists, each test in a fresh working folder. The first test checks that two saves
''' land in this year's folder and this month's file as records 1 and 2, and that choosing each
''' number restores every field, the operator and the serial. The second builds a month file by hand
''' to check that numbering stops at the first empty line and that an empty file lists no records.
''' </summary>
Public Class KayitTest

    <Fact>
    Public Sub Kaydedilen_kayitlar_klasor_dosya_ve_numarayla_geri_gelir()
        Calistir(Sub()
                     Dim f As SoftWIREWinApp19.Form1 = Ac()
                     Kaydet(f, "a", "110101001000101011", 0, "AB12")
                     Dim birinci As String = Durum(f)
                     Kaydet(f, "b", "001010110101010100", 2, "CD34")
                     Dim ikinci As String = Durum(f)
                     ' A second window is opened, so its lists and fields can only come from what
                     ' the first one wrote to disk.
                     f.Close()

                     Dim g As SoftWIREWinApp19.Form1 = Ac()
                     Dim yil As String = Format(Now, "yyyy"), ay As String = Format(Now, "MM")
                     Assert.Equal(New Object() {yil}, g.ComboBox3.Items.Cast(Of Object)().ToArray())
                     g.ComboBox3.SelectedIndex = 0
                     Assert.Equal(New Object() {ay}, g.ComboBox4.Items.Cast(Of Object)().ToArray())
                     g.ComboBox4.SelectedIndex = 0
                     Assert.Equal(New Object() {1, 2}, g.ComboBox5.Items.Cast(Of Object)().ToArray())
                     g.ComboBox5.SelectedIndex = 0
                     Assert.Equal(birinci, Durum(g))
                     g.ComboBox5.SelectedIndex = 1
                     Assert.Equal(ikinci, Durum(g))
                 End Sub)
    End Sub

    <Fact>
    Public Sub Kayit_numaralari_ilk_bos_satirda_biter()
        Calistir(Sub()
                     Directory.CreateDirectory("c:/data/1999")
                     ' Lines A, B and the foreign line come before the empty line and number 1 to
                     ' 3; C comes after it and is never numbered.
                     File.WriteAllText("c:/data/1999/01.txt", "x$A%Bt:" & vbLf & "x$B%Bt:" & vbLf & "yabancı satır" & vbLf & vbLf & "x$C%Bt:" & vbLf)
                     File.WriteAllText("c:/data/1999/02.txt", "")
                     Dim f As SoftWIREWinApp19.Form1 = Ac()
                     f.ComboBox3.SelectedIndex = 0
                     Assert.Equal(New String() {"01", "02"}, f.ComboBox4.Items.Cast(Of String)().OrderBy(Function(s) s).ToArray())
                     f.ComboBox4.SelectedItem = "01"
                     Assert.Equal(3, f.ComboBox5.Items.Count)
                     ' A line that is no record shows no serial.
                     f.ComboBox5.SelectedIndex = 2
                     Assert.Equal("", f.TextBox1.Text)
                     f.ComboBox4.SelectedItem = "02"
                     Assert.Equal(0, f.ComboBox5.Items.Count)
                 End Sub)
    End Sub

End Class
