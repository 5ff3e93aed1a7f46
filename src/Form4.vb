Public Class Form4

    ''' <summary>
    ''' An empty field is refused and the form stays open.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If TextBox1.Text = "" Then
            MsgBox("Veuillez entrer le pseudo du membre", MsgBoxStyle.Exclamation)
            Return
        End If
        MsgBox(TextBox1.Text & " est antifloodé", MsgBoxStyle.Information)
        Close()
    End Sub

End Class
