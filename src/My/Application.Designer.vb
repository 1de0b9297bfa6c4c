Namespace My

    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Mar_o_pelle.تعداد_نفرات
        End Sub
    End Class
End Namespace
