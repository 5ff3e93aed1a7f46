Namespace My

    ''' <summary>
    ''' The start: Form2 is the main form. The program ends once every form is closed, so closing
    ''' the panel leaves the forms opened from it open.
    ''' </summary>
    Partial Friend Class MyApplication

        Public Sub New()
            MyBase.New(Global.Microsoft.VisualBasic.ApplicationServices.AuthenticationMode.Windows)
            Me.ShutdownStyle = Global.Microsoft.VisualBasic.ApplicationServices.ShutdownMode.AfterAllFormsClose
        End Sub

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.ZenvoNor.Form2
        End Sub

    End Class

End Namespace
