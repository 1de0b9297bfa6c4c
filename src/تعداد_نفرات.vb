Public Class تعداد_نفرات

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ' Form1 reads NumericUpDown1 for the turn order, so this form is hidden and not closed.
        Me.Hide()
        تاس.Show()
    End Sub

    Private Sub تعداد_نفرات_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' This form lives until End, and Mono then finalizes it after GDI+ has shut down, where its
        ' NumericUpDown cannot lay itself out.
        GC.SuppressFinalize(Me)
    End Sub
End Class
