Namespace My
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.btEpochTimeConversion.frm_btEpochTimeConversion
        End Sub
    End Class
End Namespace
