''' <summary>
''' Opens the main window in a fresh working folder and checks its title, the three operators it
''' offers, that the switch and the LED start off, and that with no saved data the year list is
''' empty.
''' </summary>
Public Class BaslangicTest

    <Fact>
    Public Sub Ana_pencere_operatorlerle_acilir()
        Calistir(Sub()
                     Dim f As SoftWIREWinApp19.Form1 = Ac()
                     Assert.True(f.Visible)
                     Assert.Equal("Bralario Kontrol Sistemleri", f.Text)
                     Assert.Equal(New Object() {"OPERATÖR 1", "OPERATÖR 2", "OPERATÖR 3"}, f.ComboBox1.Items.Cast(Of Object)().ToArray())
                     Assert.False(f.ToggleSwitch2.InputValue)
                     Assert.False(f.Led2.InputValue)
                     Assert.Equal(0, f.ComboBox3.Items.Count)
                 End Sub)
    End Sub

End Class
