Namespace My
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Dilna2015.frmHlavniMenu
        End Sub
    End Class
End Namespace
