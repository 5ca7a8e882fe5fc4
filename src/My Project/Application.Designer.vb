Namespace My
    Partial Friend Class MyApplication
        'Form1 is the main form; closing it ends the program.
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.DodgeBlocks_2._0.Form1
        End Sub
    End Class
End Namespace
