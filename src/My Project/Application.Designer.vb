Namespace My

    Partial Friend Class MyApplication

        ' The main window of the program.
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.DalveLin.Form1
        End Sub

    End Class

End Namespace
