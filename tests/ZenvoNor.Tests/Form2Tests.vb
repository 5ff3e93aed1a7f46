''' <summary>
''' Checks Form2, the server panel, by clicking its real controls and reading the MsgBox texts they
''' show. The first test starts the application itself and acts from timer ticks, since Run blocks
''' until no form is open. The theory clicks each link on a fresh, directly shown Form2.
''' </summary>
Public Class Form2Tests
    Inherits UiTest

    ''' <summary>
    ''' The program's own start shows Form2. "Eteindre le Serveur" closes that panel alone: a form
    ''' opened from it stays open and the program runs on until it is closed too.
    ''' </summary>
    <Fact>
    Sub Start_ShowsThePanel_AndEteindreClosesItAlone()
        ' Panel stays Nothing until the first tick, which is how the handler tells its first run
        ' from its second.
        Dim panel As Form = Nothing, texts As List(Of String) = Nothing, form3Open As Boolean
        Using timer As New Timer With {.Interval = 100}
            AddHandler timer.Tick, Sub()
                                       ' Stopping first keeps the timer from firing again while
                                       ' Messages runs; the first branch restarts it to get
                                       ' exactly one more tick.
                                       timer.Stop()
                                       If panel Is Nothing Then
                                           panel = Opened("Form2")
                                           Click(panel, "LinkLabel26")
                                           texts = Messages(Sub() Click(panel, "LinkLabel1"))
                                           timer.Start()
                                       Else
                                           ' Read before Form3 is closed, because closing it as
                                           ' the last open form is what lets Run return.
                                           form3Open = Application.OpenForms.OfType(Of Form3)().Any()
                                           Opened("Form3").Close()
                                       End If
                                   End Sub
            timer.Start()
            Call New My.MyApplication().Run(New String() {})
        End Using
        Assert.Equal("Serveur ~ Gestion", panel.Text)
        Assert.Equal({"Sauvegarde des joueurs en ligne..."}, texts)
        Assert.True(panel.IsDisposed)
        Assert.True(form3Open)
    End Sub

    <Theory>
    <InlineData("LinkLabel2", "Redémarrage du tchat...", "Tchat redémarré")>
    <InlineData("LinkLabel3", "Le serveur n'a pas bug")>
    <InlineData("LinkLabel4", "Mode rescue activé")>
    <InlineData("LinkLabel14", "1 membre est invisible, pseudo : Zorblax")>
    <InlineData("LinkLabel16", "Tous les visiteurs sont déconnecter")>
    <InlineData("LinkLabel17", "Chargement en cours...", "Toutes les salles sont delock")>
    <InlineData("LinkLabel21", "Les membres ne peuvent plus se déplacer")>
    <InlineData("Button1", "Le serveur est actif, il y a 0 membre(s) 0 visiteur(s) connectés sur le t'chat")>
    Sub Link_ShowsItsMessages_AndThePanelStaysOpen(ByVal name As String, ByVal ParamArray expected As String())
        ' Shown directly here, without the application's own start.
        Dim panel As New Form2()
        panel.Show()
        Assert.Equal(expected, Messages(Sub() Click(panel, name)))
        Assert.False(panel.IsDisposed)
    End Sub

End Class
