Namespace My
    Partial Friend Class MyApplication
        'Names the form that the program starts with
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.SelraRel.FrmBagels
        End Sub
    End Class
End Namespace
