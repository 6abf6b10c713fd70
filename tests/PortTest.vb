''' <summary>
''' Checks that the port toggle depends on an operator choice. With the combo boxes set, switching
''' on lights the LED, unchecks the three record boxes and leaves record lookup idle until it is
''' switched off again. With nothing chosen, a message box appears, the toggle and LED stay off, and
''' the master record box is still unchecked. Each test runs its steps inside Calistir and gets its
''' forms from Ac.
''' </summary>
Public Class PortTest

    Const Kutular As String = "110101001000101011"

    <Fact>
    Public Sub Operator_secilince_port_acilir_ve_kayitlar_kilitlenir()
        Calistir(Sub()
                     ' A record is saved first, so the lookup further down would have a serial
                     ' number to find if it were allowed to run.
                     Kaydet(Ac(), "a", Kutular, 0, "AB12")
                     Dim f As SoftWIREWinApp19.Form1 = Ac()
                     f.ComboBox1.SelectedIndex = 1
                     f.ComboBox3.SelectedIndex = 0
                     f.ComboBox4.SelectedIndex = 0
                     f.chkmasterkayit.Checked = True
                     f.chkslavekayit.Checked = True
                     f.CheckBox6.Checked = True

                     Tikla(f.ToggleSwitch2)
                     Assert.True(f.ToggleSwitch2.InputValue)
                     Assert.True(f.Led2.InputValue)
                     ' Or joins the three boxes, so any one still checked fails the test.
                     Assert.False(f.chkmasterkayit.Checked Or f.chkslavekayit.Checked Or f.CheckBox6.Checked)

                     ' KAYIT NO and KAYIT ARA do nothing while the port is open.
                     f.ComboBox5.SelectedIndex = 0
                     Assert.Equal("", f.TextBox1.Text)
                     f.TextBox1.Text = "AB12"
                     ' False here is read as no dialog having opened from the search button.
                     Assert.False(Diyalog(AddressOf f.Button6.PerformClick))

                     ' A second click switches the port back off.
                     Tikla(f.ToggleSwitch2)
                     Assert.False(f.ToggleSwitch2.InputValue)
                     Assert.False(f.Led2.InputValue)
                 End Sub)
    End Sub

    <Fact>
    Public Sub Operator_secilmeden_port_kapali_kalir()
        Calistir(Sub()
                     Dim f As SoftWIREWinApp19.Form1 = Ac()
                     f.chkmasterkayit.Checked = True
                     Dim yazi As String = Nothing
                     ' The message text can only be read inside the callback, while the box is
                     ' still showing.
                     Assert.True(Diyalog(Sub() Tikla(f.ToggleSwitch2), Sub(kutu) yazi = Mesaj(kutu)))
                     Assert.Equal("Ooops Operatör seçilmedi!", yazi)
                     Assert.False(f.ToggleSwitch2.InputValue)
                     Assert.False(f.Led2.InputValue)
                     Assert.False(f.chkmasterkayit.Checked)
                 End Sub)
    End Sub

End Class
