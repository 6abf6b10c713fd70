Imports System.Reflection
Imports System.Runtime.ExceptionServices
Imports System.Threading

''' <summary>
''' Runs a test's screen work as the program runs it: on a thread of its own, in a working folder
''' of its own (c:/data lies under it), with any exception from the forms' handlers failing the test.
''' </summary>
Module Ekran

    Sub Calistir(ByVal govde As Action)
        Dim eski As String = Environment.CurrentDirectory
        Dim klasor As String = Path.Combine(Path.GetTempPath(), "bralario-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(klasor)
        Environment.CurrentDirectory = klasor
        Dim hata As Exception = Nothing
        Dim is_ As New Thread(Sub()
                                  Dim yakala As ThreadExceptionEventHandler = Sub(s, e) hata = e.Exception
                                  AddHandler Application.ThreadException, yakala
                                  Try
                                      govde()
                                  Catch ex As Exception
                                      hata = ex
                                  End Try
                                  RemoveHandler Application.ThreadException, yakala
                                  For Each f As Form In New ArrayList(Application.OpenForms)
                                      f.Close()
                                  Next
                              End Sub)
        is_.SetApartmentState(ApartmentState.STA)
        is_.Start()
        is_.Join()
        Environment.CurrentDirectory = eski
        Directory.Delete(klasor, True)
        If hata IsNot Nothing Then ExceptionDispatchInfo.Capture(hata).Throw()
    End Sub

    ''' <summary>Starts the program's main window.</summary>
    Function Ac() As SoftWIREWinApp19.Form1
        Dim f As New SoftWIREWinApp19.Form1
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    ''' <summary>A mouse click on a control that has no PerformClick.</summary>
    Sub Tikla(ByVal kontrol As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(kontrol, New Object() {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' Runs eylem; when it opens a modal window, hands it to ile and then closes it, as the user
    ''' would. Returns whether one opened.
    ''' </summary>
    Function Diyalog(ByVal eylem As Action, Optional ByVal ile As Action(Of Form) = Nothing) As Boolean
        Dim acildi As Boolean = False
        Dim saat As New System.Windows.Forms.Timer
        saat.Interval = 100
        AddHandler saat.Tick, Sub()
                                  For Each f As Form In Application.OpenForms
                                      If f.Modal And f.Visible Then
                                          saat.Stop()
                                          acildi = True
                                          If ile IsNot Nothing Then ile(f)
                                          If f.Visible Then f.Close()
                                          Exit For
                                      End If
                                  Next
                              End Sub
        saat.Start()
        eylem()
        saat.Stop()
        saat.Dispose()
        Return acildi
    End Function

    ''' <summary>The text a message box shows.</summary>
    Function Mesaj(ByVal kutu As Form) As String
        Return kutu.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(kutu)
    End Function

End Module

''' <summary>
''' Fills the screen's record fields as an operator would and reads them back.
''' </summary>
Module Kayitlar

    Function Yazilar(ByVal f As SoftWIREWinApp19.Form1) As TextBox()
        Return New TextBox() {f.TextBox14, f.TextBox15, f.TextBox16, f.TextBox17, f.TextBox18, f.TextBox19, f.TextBox20, f.TextBox35, f.TextBox37, _
            f.TextBox8, f.TextBox21, f.TextBox9, f.TextBox22, f.TextBox7, f.TextBox23, f.TextBox11, f.TextBox10}
    End Function

    Function Kutular(ByVal f As SoftWIREWinApp19.Form1) As CheckBox()
        Return New CheckBox() {f.chkhavaalma, f.chkmasterk, f.chkmasterr, f.chkmastercatlakv, f.chkmastercatlaky, f.chkmasterkayit, _
            f.slavehavaalma, f.chk15k, f.chk15r, f.chk86k, f.chk86r, f.chkslavecatlakv, f.chkslavecatlaky, f.chkslavekayit, _
            f.CheckBox1, f.CheckBox4, f.CheckBox5, f.CheckBox6}
    End Function

    ''' <summary>
    ''' Text box i gets ek and i; box i is checked where durumlar has "1" at i.
    ''' </summary>
    Sub Doldur(ByVal f As SoftWIREWinApp19.Form1, ByVal ek As String, ByVal durumlar As String, ByVal operatorNo As Integer, ByVal seri As String)
        For i As Integer = 0 To Yazilar(f).Length - 1
            Yazilar(f)(i).Text = ek & i
        Next
        For i As Integer = 0 To Kutular(f).Length - 1
            Kutular(f)(i).Checked = (durumlar.Chars(i) = "1"c)
        Next
        f.ComboBox1.SelectedIndex = operatorNo
        f.TextBox1.Text = seri
    End Sub

    ''' <summary>Fills the screen and presses KAYDET.</summary>
    Sub Kaydet(ByVal f As SoftWIREWinApp19.Form1, ByVal ek As String, ByVal durumlar As String, ByVal operatorNo As Integer, ByVal seri As String)
        Doldur(f, ek, durumlar, operatorNo, seri)
        f.Button1.PerformClick()
    End Sub

    ''' <summary>The record fields as the screen shows them, with the operator and the serial.</summary>
    Function Durum(ByVal f As SoftWIREWinApp19.Form1) As String
        Dim s As New List(Of String)
        For Each kutu As TextBox In Yazilar(f)
            s.Add(kutu.Text)
        Next
        For Each kutu As CheckBox In Kutular(f)
            s.Add(If(kutu.Checked, "1", "0"))
        Next
        s.Add(f.ComboBox1.SelectedIndex & "|" & f.TextBox1.Text)
        Return String.Join("|", s)
    End Function

End Module
