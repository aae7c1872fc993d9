''' <summary>
''' Disables the default Form1 instance while this window loads and re-enables it on closing, so the
''' main form cannot be used meanwhile.
''' </summary>
Public Class FormAbout
    '********************************************
    Private Sub FormAbout_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        Form1.Enabled = False
    End Sub
    '********************************************
    Private Sub FormAbout_Closing(sender As System.Object, e As System.EventArgs) Handles Me.Closing
        Form1.Enabled = True
    End Sub
    '********************************************
End Class
