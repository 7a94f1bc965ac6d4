Namespace My

    'The start: the compiler writes Sub Main for MyType WindowsForms, and it opens this main form.
    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.BraraTix.Form1
        End Sub
    End Class
End Namespace
