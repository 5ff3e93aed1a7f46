''' <summary>
''' Serves as a control panel whose link labels and button each answer with fixed French information
''' messages or open another form through the My.Forms default instances. No handler reads or
''' changes any field, so they can be clicked in any order and none depends on another. Only the
''' LinkLabel1 handler closes this form, and only after its message box is dismissed.
''' </summary>
Public Class Form2

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' MsgBox is modal, so Close runs only once the user has dismissed this message.
        MsgBox("Sauvegarde des joueurs en ligne...", MsgBoxStyle.Information)
        Close()
    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        ' The two messages appear one after the other: the second waits until the first is
        ' dismissed, and nothing else runs between them.
        MsgBox("Redémarrage du tchat...", MsgBoxStyle.Information)
        MsgBox("Tchat redémarré", MsgBoxStyle.Information)
    End Sub

    Private Sub LinkLabel4_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel4.LinkClicked
        MsgBox("Mode rescue activé", MsgBoxStyle.Information)
    End Sub

    Private Sub LinkLabel21_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel21.LinkClicked
        MsgBox("Les membres ne peuvent plus se déplacer", MsgBoxStyle.Information)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The counts in this text are part of the literal string; nothing here computes them.
        MsgBox("Le serveur est actif, il y a 0 membre(s) 0 visiteur(s) connectés sur le t'chat", MsgBoxStyle.Information)
    End Sub

    Private Sub LinkLabel26_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel26.LinkClicked
        ' My.Forms hands out one shared default instance per form, so a second click shows the
        ' same Form3 window rather than a new one; Show is modeless, so this form stays usable
        ' meanwhile.
        My.Forms.Form3.Show()
    End Sub

    Private Sub LinkLabel25_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel25.LinkClicked
        My.Forms.Form4.Show()
    End Sub

    Private Sub LinkLabel23_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel23.LinkClicked
        ' Show, not ShowDialog, is used, so this handler returns at once and no DialogResult from
        ' Dialog1 is read here.
        My.Forms.Dialog1.Show()
    End Sub

    Private Sub LinkLabel24_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel24.LinkClicked
        My.Forms.Dialog2.Show()
    End Sub

    Private Sub LinkLabel27_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel27.LinkClicked
        My.Forms.Dialog3.Show()
    End Sub

    Private Sub LinkLabel29_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel29.LinkClicked
        ' LinkLabel29 and LinkLabel30 both open the same Dialog4 default instance, so either link
        ' brings up that one window.
        My.Forms.Dialog4.Show()
    End Sub

    Private Sub LinkLabel30_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel30.LinkClicked
        My.Forms.Dialog4.Show()
    End Sub

    Private Sub LinkLabel14_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel14.LinkClicked
        ' The count and pseudonym shown are fixed in the string.
        MsgBox("1 membre est invisible, pseudo : Zorblax", MsgBoxStyle.Information)
    End Sub

    Private Sub LinkLabel15_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel15.LinkClicked
        My.Forms.Dialog5.Show()
    End Sub

    Private Sub LinkLabel16_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel16.LinkClicked
        MsgBox("Tous les visiteurs sont déconnecter", MsgBoxStyle.Information)
    End Sub

    Private Sub LinkLabel17_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel17.LinkClicked
        ' As with LinkLabel2, the second message appears only after the first is dismissed.
        MsgBox("Chargement en cours...", MsgBoxStyle.Information)
        MsgBox("Toutes les salles sont delock", MsgBoxStyle.Information)
    End Sub

    Private Sub LinkLabel3_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        MsgBox("Le serveur n'a pas bug", MsgBoxStyle.Information)
    End Sub

End Class
