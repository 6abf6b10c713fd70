Partial Public Class Form2
    Inherits System.Windows.Forms.Form
    Friend yazmi As Boolean = False

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        Dim DosyaYolu As String = "c:/data"
        Dim DosyaAdi As String = DosyaYolu & "/yazdir.txt"
        If Dir(DosyaYolu, FileAttribute.Directory) = "" Then
            MkDir(DosyaYolu)
        End If
        FileOpen(1, DosyaAdi, OpenMode.Output)
        ' Both headings go on one line joined by ';', so the second heading must not contain ';'.
        Dim yaz As String = TextBox1.Text & ";" & TextBox2.Text
        PrintLine(1, yaz)
        FileClose(1)
        ' Set only after the file is written.
        yazmi = True
        Me.Close()
    End Sub

    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim yaz As String
        Dim sorg As Integer
        Dim alan As String = "c:/data/yazdir.txt"
        If System.IO.File.Exists(alan) Then
            FileOpen(1, alan, OpenMode.Input)
            yaz = LineInput(1)
            FileClose(1)
        Else : Exit Sub
        End If
        For sorg = yaz.Length To 1 Step -1
            ' Splits at the last ';', so the first heading may hold ';': "A;B;CD" gives sorg 4,
            ' and the boxes get "A;B" and "CD".
            ' Without a ';', both boxes stay empty.
            If Mid(yaz, sorg, 1) = ";" Then
                TextBox1.Text = Mid(yaz, 1, sorg - 1)
                TextBox2.Text = Mid(yaz, sorg + 1, yaz.Length - sorg)
                Exit For
            End If
        Next
    End Sub


End Class
