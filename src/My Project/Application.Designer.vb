Namespace My

    ' The program starts through the My application framework, which opens Form1 as its main form.
    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.WindowsApplication4.Form1
        End Sub
    End Class
End Namespace
