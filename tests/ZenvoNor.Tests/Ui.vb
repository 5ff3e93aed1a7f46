<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the real forms under Xvfb. Under Mono a MsgBox is a MessageBoxForm in
''' Application.OpenForms, its text in the private field msgbox_text.
''' </summary>
Friend Module Ui

    ''' <summary>Runs the action and returns the text of each MsgBox that it shows, dismissing them.</summary>
    Function Messages(ByVal action As Action) As List(Of String)
        Dim texts As New List(Of String)
        Using timer As New Timer With {.Interval = 20}
            AddHandler timer.Tick, Sub()
                                       For Each box In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.GetType().Name = "MessageBoxForm").ToList()
                                           texts.Add(CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box)))
                                           box.Close()
                                       Next
                                   End Sub
            timer.Start()
            action()
        End Using
        Return texts
    End Function

    ''' <summary>Clicks a link or a button of the form, as a user does.</summary>
    Sub Click(ByVal form As Form, ByVal name As String)
        Dim control = form.Controls.Find(name, True).Single()
        If TypeOf control Is LinkLabel Then
            Dim link = CType(control, LinkLabel)
            GetType(LinkLabel).GetMethod("OnLinkClicked", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(link, {New LinkLabelLinkClickedEventArgs(link.Links(0))})
        Else
            CType(control, Button).PerformClick()
        End If
    End Sub

    ''' <summary>The one open form of that name.</summary>
    Function Opened(ByVal name As String) As Form
        Return Application.OpenForms.Cast(Of Form)().Single(Function(f) f.Name = name)
    End Function

End Module

''' <summary>
''' Closes what a failing test left open, so that the run still ends.
''' </summary>
Public MustInherit Class UiTest
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each form In Application.OpenForms.Cast(Of Form)().ToList()
            form.Close()
        Next
    End Sub

End Class
