Namespace My

    ' The start: My.Application opens Main as the program's main window.
    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.LannoRex.Main
        End Sub

    End Class

End Namespace
