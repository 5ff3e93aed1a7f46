''' <summary>
''' The forms that Form2 opens, each started from a click on the real panel.
''' </summary>
Public Class FormsTests
    Inherits UiTest

    ''' <summary>
    ''' LinkLabel29 and LinkLabel30 both open Dialog4, so the same outcome is expected from each.
    ''' </summary>
    <Theory>
    <InlineData("LinkLabel23", "Dialog1", "Zorblax", "Zorblax a été kické")>
    <InlineData("LinkLabel24", "Dialog2", "Zorblax", "Zorblax a été banni")>
    <InlineData("LinkLabel27", "Dialog3", "Kopakabana", "Animation Kopakabana lancée")>
    <InlineData("LinkLabel29", "Dialog4", "Zorblax", "Zorblax a reçu un lachnou")>
    <InlineData("LinkLabel30", "Dialog4", "Zorblax", "Zorblax a reçu un lachnou")>
    <InlineData("LinkLabel15", "Dialog5", "Zorblax", "Vous contrôlez Zorblax")>
    <InlineData("LinkLabel26", "Form3", "Bonjour", "Message envoyé à tous les membres : Bonjour")>
    <InlineData("LinkLabel25", "Form4", "Zorblax", "Zorblax est antifloodé")>
    Sub Link_OpensItsForm_WhichConfirmsTheValueAndCloses(ByVal link As String, ByVal name As String, ByVal value As String, ByVal expected As String)
        Dim panel As New Form2()
        panel.Show()
        Click(panel, link)
        ' Opened fails unless exactly one open form has that name, which also checks that the
        ' click opened one.
        Dim form = Opened(name)
        Assert.True(form.Visible)
        form.Controls("TextBox1").Text = value
        ' Pressing the AcceptButton stands for the user confirming; the single expected text shows
        ' that no other box appeared.
        Assert.Equal({expected}, Messages(Sub() CType(form.AcceptButton, Button).PerformClick()))
        Assert.True(form.IsDisposed)
    End Sub

    ''' <summary>
    ''' Dialog1 and Form3 stand for the dialog and the form variants of the empty-field refusal.
    ''' </summary>
    <Theory>
    <InlineData("LinkLabel23", "Dialog1", "Veuillez entrer le pseudo du membre")>
    <InlineData("LinkLabel26", "Form3", "Veuillez entrer le message")>
    Sub EmptyField_IsAskedFor_AndTheFormStaysOpen(ByVal link As String, ByVal name As String, ByVal expected As String)
        Dim panel As New Form2()
        panel.Show()
        Click(panel, link)
        Dim form = Opened(name)
        Assert.Equal({expected}, Messages(Sub() CType(form.AcceptButton, Button).PerformClick()))
        ' Still visible means the early Return skipped Close.
        Assert.True(form.Visible)
    End Sub

    <Fact>
    Sub Annuler_ClosesTheDialog_WithNoMessage()
        Dim panel As New Form2()
        panel.Show()
        Click(panel, "LinkLabel24")
        Dim form = Opened("Dialog2")
        form.Controls("TextBox1").Text = "Zorblax"
        ' A value is typed first, so the empty result shows that Cancel closes without the OK
        ' path's message.
        Assert.Empty(Messages(Sub() Click(form, "Cancel_Button")))
        Assert.True(form.IsDisposed)
    End Sub

End Class
