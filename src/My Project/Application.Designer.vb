Namespace My
    Partial Friend Class MyApplication
        ' The window that offers the demo choice is the one the program starts with.
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Form1
        End Sub
    End Class
End Namespace
