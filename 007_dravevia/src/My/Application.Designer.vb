Namespace My
    ' The start form: My.MyApplication (made by the compiler for MyType WindowsForms) shows Form1.
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.dravevia.Form1
        End Sub
    End Class
End Namespace
