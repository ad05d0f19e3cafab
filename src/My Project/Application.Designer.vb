Namespace My
    'スタートアップフォーム
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.ColorCode.Form1
        End Sub
    End Class
End Namespace
