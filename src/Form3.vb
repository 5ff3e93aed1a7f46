Public Class Form3

    ''' <summary>
    ''' An empty field is refused and the form stays open.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If TextBox1.Text = "" Then
            MsgBox("Veuillez entrer le message", MsgBoxStyle.Exclamation)
            Return
        End If
        MsgBox("Message envoyé à tous les membres : " & TextBox1.Text, MsgBoxStyle.Information)
        Close()
    End Sub

End Class
