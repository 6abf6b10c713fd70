' Prepares ToggleSwitch2's run by clearing three record checkboxes and refusing to go on without
' an operator chosen in ComboBox1, while Button2_Click alternates Timer1's interval and the
' switch's visibility.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub ToggleSwitch2_PostRunBlock(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToggleSwitch2.PostRunBlock

        chkmasterkayit.Checked = False
        chkslavekayit.Checked = False
        CheckBox6.Checked = False

        If ComboBox1.Text = "" Then
            ' Turns the switch back off before warning, so the run does not proceed.
            ToggleSwitch2.InputValue = False

            MsgBox("Ooops Operatör seçilmedi!")
            Exit Sub
        End If

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        If animas = 0 Then
            Timer1.Interval = 1000
            animas = 1
            ToggleSwitch2.Visible = False

        Else
            Timer1.Interval = 500
            ToggleSwitch2.Visible = True
            animas = 0
        End If
    End Sub

End Class
