Namespace My

    Partial Friend Class MyApplication

        'the program starts on the test form
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.CalmeTro.globalfrm
        End Sub
    End Class
End Namespace
