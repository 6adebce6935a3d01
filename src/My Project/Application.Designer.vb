Namespace My
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.太平洋の嵐３エディターver004.MainForm
        End Sub
    End Class
End Namespace
