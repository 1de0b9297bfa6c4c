Public Class تعداد_نفرات

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ' Form1 reads NumericUpDown1 for the turn order, so this form is hidden and not closed.
        Me.Hide()
        تاس.Show()
    End Sub
End Class
