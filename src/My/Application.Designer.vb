Namespace My

    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.EthClickController01.GUI
        End Sub
    End Class
End Namespace
