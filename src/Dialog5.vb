Public Class Dialog5

    ''' <summary>
    ''' An empty field is refused and the dialog stays open.
    ''' </summary>
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        If TextBox1.Text = "" Then
            MsgBox("Veuillez entrer le pseudo du membre", MsgBoxStyle.Exclamation)
            Return
        End If
        MsgBox("Vous contrôlez " & TextBox1.Text, MsgBoxStyle.Information)
        Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Close()
    End Sub

End Class
