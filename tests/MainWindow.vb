<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The program's main window and the dialogs it opens, driven as a user drives them. The tests run
''' one after another on one thread, where Controller_mod reads the same default Form1.
''' </summary>
Friend Module MainWindow

    ''' <summary>
    ''' A new main window, shown, as the program starts it.
    ''' </summary>
    Friend Function StartMainWindow() As Global.DalveLin.Form1
        Global.DalveLin.My.MyProject.Forms.Form1 = Nothing
        Global.DalveLin.My.MyProject.Forms.Form1.Show()
        Return Global.DalveLin.My.MyProject.Forms.Form1
    End Function

    ''' <summary>
    ''' Answers the next dialog that the program opens: fileName into a file dialog's name box,
    ''' then its Open, Save or OK button. The function returned gives the dialog's title.
    ''' </summary>
    Friend Function AnswerNextDialog(Optional ByVal fileName As String = "") As Func(Of String)
        Dim title As String = Nothing
        Dim waiting As New Timer With {.Interval = 50}
        AddHandler waiting.Tick,
            Sub()
                Dim dialog = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(form) form.Modal)
                If dialog Is Nothing Then Return
                waiting.Stop()
                title = dialog.Text
                For Each nameBox In dialog.Controls.OfType(Of ComboBox)().Where(Function(box) box.DropDownStyle = ComboBoxStyle.DropDown)
                    nameBox.Text = fileName
                Next
                dialog.Controls.OfType(Of Button)().First(Function(button) {"Open", "Save", "OK"}.Contains(button.Text)).PerformClick()
            End Sub
        waiting.Start()
        Return Function() title
    End Function

    Friend Function AnglePoint(ByVal window As Global.DalveLin.Form1, ByVal point As Integer, ByVal map As Integer) As NumericUpDown
        Return window.Controls.Find("IgnAnglePoint" & point & "Map" & map, True)(0)
    End Function

End Module
