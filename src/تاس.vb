''' <summary>
''' Rolls a die for four players in a fixed turn order: Button4, Button3, Button2, Button1, then
''' back to Button4, each click enabling only the next button. The first six names that player as
''' the starter, hides this form and shows Form1 with its turn buttons and Label6 set for that
''' colour.
''' </summary>
Public Class تاس

    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        ' Int(Rnd() * 6) is 0 to 5, so the label shows 1 to 6; the next line converts the text
        ' back to a number to compare it with 6.
        Label6.Text = Int(Rnd() * 6) + 1
        If Label6.Text = 6 Then
            MsgBox("نفر اول : آبی")
            Me.Hide()
            ' Blue is the first player, so this branch changes none of Form1's buttons or labels.
            Form1.Show()
        End If
        Button4.Enabled = False
        Button3.Enabled = True
    End Sub

    Private Sub تاس_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Seeds Rnd from the system timer so each run rolls a different sequence.
        Randomize()
    End Sub

    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        Label6.Text = Int(Rnd() * 6) + 1
        If Label6.Text = 6 Then
            MsgBox("نفر اول : سبز")
            Me.Hide()
            Form1.Show()
            Form1.Button8.Enabled = False
            Form1.Button6.Enabled = True
            Form1.Label6.Text = "سبز"
            Form1.Label6.ForeColor = System.Drawing.Color.ForestGreen
        End If
        Button3.Enabled = False
        Button2.Enabled = True

    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        Label6.Text = Int(Rnd() * 6) + 1
        If Label6.Text = 6 Then
            MsgBox("نفر اول : زرد")
            Me.Hide()
            Form1.Show()
            Form1.Button8.Enabled = False
            Form1.Button6.Enabled = False
            Form1.Button4.Enabled = True
            Form1.Label6.Text = "زرد"
            Form1.Label6.ForeColor = System.Drawing.Color.LightGoldenrodYellow
        End If
        Button2.Enabled = False
        Button1.Enabled = True

    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Label6.Text = Int(Rnd() * 6) + 1
        If Label6.Text = 6 Then
            MsgBox("نفر اول : قرمز")
            Me.Hide()
            Form1.Show()
            Form1.Button8.Enabled = False
            Form1.Button6.Enabled = False
            Form1.Button4.Enabled = False
            Form1.Button1.Enabled = True
            Form1.Label6.Text = "قرمز"
            Form1.Label6.ForeColor = System.Drawing.Color.Red
        End If
        Button1.Enabled = False
        ' Passes the turn back to the first button, so rolling goes round again until someone
        ' throws a six.
        Button4.Enabled = True

    End Sub
End Class
