''' <summary>
''' Runs a four-piece board game on one form. Each of Button1, Button8, Button6 and Button4 rolls a
''' six-sided die for one piece, then passes the turn by enabling the next button. After each roll a
''' position field is updated, and a harekat method moves the matching PictureBox using the
''' coordinate lists ListBox1 and ListBox2, applies the square-to-square tables in ListBox3/ListBox4
''' and ListBox6/ListBox7, and logs to ListBox5. Timer1 polls the positions to show the leader in
''' Label7. Timer2 polls for a piece on exactly square 100 to end the game, and the player count
''' comes from تعداد_نفرات.NumericUpDown1.
''' </summary>
Public Class Form1
    ''' <summary>
    ''' Current square of each piece: ghermez drives PictureBox2, abi drives PictureBox5, sabz
    ''' drives PictureBox4 and zard drives PictureBox3. All start at 1, and both timers read them.
    ''' </summary>
    Dim ghermez As Integer = 1, zard As Integer = 1, sabz As Integer = 1, abi As Integer = 1
    ''' <summary>
    ''' Square each piece stood on before its latest roll. It is saved at the start of its button
    ''' handler and used only in the log text.
    ''' </summary>
    Dim a1 As Integer = 1, gh1 As Integer = 1, sa1 As Integer = 1, za1 As Integer = 1
    ''' <summary>
    ''' End shuts down the whole application, so other open forms such as the default instance of
    ''' تعداد_نفرات close with this one.
    ''' </summary>
    Private Sub Form1_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        End
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Making the pieces children of PictureBox1 puts their Left/Top in PictureBox1's
        ' coordinates, so the values in ListBox1 and ListBox2 must be in that frame.
        PictureBox2.Parent = PictureBox1
        PictureBox3.Parent = PictureBox1
        PictureBox4.Parent = PictureBox1
        PictureBox5.Parent = PictureBox1
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Save the start square before the roll changes ghermez, for use in the log line.
        gh1 = ghermez
        Randomize()
        ' Rnd is in [0,1), so Int(Rnd()*6) is 0 to 5 and the roll is 1 to 6. It is stored as text
        ' in Label4, and harekatgh later reads it back with Val to undo an overshoot.
        Label4.Text = Int(Rnd() * 6) + 1
        ' Each case adds exactly the rolled value; the label text is matched against the integer
        ' cases by implicit conversion.
        Select Case Label4.Text
            Case 1
                ghermez += 1
            Case 2
                ghermez += 2
            Case 3
                ghermez += 3
            Case 4
                ghermez += 4
            Case 5
                ghermez += 5
            Case 6
                ghermez += 6
        End Select
        ' The move runs after the position is updated, and harekatgh may rewrite ghermez again on
        ' a jump or an overshoot.
        harekatgh(ghermez)
        ' Hand the turn to Button8. The order is Button1, Button8, Button6, then Button4 or back
        ' to Button8, depending on the player count.
        Button1.Enabled = False
        Button8.Enabled = True
        Label6.Text = "آبی"
        Label6.ForeColor = Color.Blue

    End Sub
    Private Sub harekatgh(ByVal mah1 As Integer)
        ' Overshoot example: at 97, a roll of 5 gives 102, so the roll is subtracted back to 97,
        ' the piece does not move and only a failure line is logged. A piece must land exactly on
        ' 100.
        If mah1 > 100 Then
            ghermez -= Val(Label4.Text)
            ListBox5.Items.Add("قرمز : تاس نا موفق")
        Else
            ' Only the iteration where i equals mah1 matches, so this places the piece at index
            ' mah1-1 of both coordinate lists, which therefore need 100 entries each.
            For i = 1 To 100
                Select Case mah1
                    Case i
                        PictureBox2.Left = ListBox1.Items.Item(i - 1)
                        PictureBox2.Top = ListBox2.Items.Item(i - 1)
                End Select

            Next
            ' Walks 11 parallel pairs: square ListBox3(k) sends the piece to ListBox4(k), and
            ' ListBox6(k) sends it to ListBox7(k). All four lists need at least 11 items, and the
            ' lowest matching k wins.
            For k = 0 To 10
                If mah1 = ListBox3.Items.Item(k) Then
                    MsgBox("پله")
                    PictureBox2.Left = ListBox1.Items.Item(ListBox4.Items.Item(k) - 1)
                    PictureBox2.Top = ListBox2.Items.Item(ListBox4.Items.Item(k) - 1)
                    ' The destination is not checked against the tables again, so at most one jump
                    ' happens per roll.
                    ghermez = ListBox4.Items.Item(k)

                    ListBox5.Items.Add("قرمز : حرکت از خانه " & gh1 & " به خانه " & ghermez & " (با پله) ")

                    ' Exit keeps the plain move line at the end from also being logged.
                    Exit Sub
                ElseIf mah1 = ListBox6.Items.Item(k) Then
                    MsgBox("مار")
                    PictureBox2.Left = ListBox1.Items.Item(ListBox7.Items.Item(k) - 1)
                    PictureBox2.Top = ListBox2.Items.Item(ListBox7.Items.Item(k) - 1)
                    ghermez = ListBox7.Items.Item(k)

                    ' This log line uses the landing square mah1 as its origin, while the other
                    ' table's line uses the pre-roll square gh1.
                    ListBox5.Items.Add("قرمز : سقوط از خانه " & mah1 & " به خانه " & ghermez & " (با مار) ")

                    Exit Sub
                End If
            Next
            ListBox5.Items.Add("قرمز : حرکت از خانه " & gh1 & " به خانه " & ghermez)
        End If
    End Sub
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        za1 = zard
        Randomize()
        Label3.Text = Int(Rnd() * 6) + 1
        Select Case Label3.Text
            Case 1
                zard += 1
            Case 2
                zard += 2
            Case 3
                zard += 3
            Case 4
                zard += 4
            Case 5
                zard += 5
            Case 6
                zard += 6
        End Select
        harekatza(zard)
        ' With four players zard is last and returns the turn to Button1. Otherwise play goes to
        ' Button8, and Button1 is skipped.
        If تعداد_نفرات.NumericUpDown1.Value = 4 Then
            Button4.Enabled = False
            Button1.Enabled = True
            Label6.Text = "قرمز"
            Label6.ForeColor = Color.Red

        Else
            Button4.Enabled = False
            Button8.Enabled = True
            Label6.Text = "آبی"
            Label6.ForeColor = Color.Blue
        End If
    End Sub
    Private Sub harekatza(ByVal mah2 As Integer)
        ' Tests the field zard, which equals mah2 because the caller passes it in; otherwise the
        ' same steps as harekatgh, for PictureBox3 with the roll in Label3.
        If zard > 100 Then
            zard -= Val(Label3.Text)
            ListBox5.Items.Add("زرد : تاس نا موفق")
        Else
            For i = 1 To 100
                Select Case mah2
                    Case i
                        PictureBox3.Left = ListBox1.Items.Item(i - 1)
                        PictureBox3.Top = ListBox2.Items.Item(i - 1)
                End Select
            Next
            For k = 0 To 10
                If mah2 = ListBox3.Items.Item(k) Then
                    MsgBox("پله")
                    PictureBox3.Left = ListBox1.Items.Item(ListBox4.Items.Item(k) - 1)
                    PictureBox3.Top = ListBox2.Items.Item(ListBox4.Items.Item(k) - 1)
                    zard = ListBox4.Items.Item(k)

                    ListBox5.Items.Add("زرد : حرکت از خانه " & za1 & " به خانه " & zard & " (با پله) ")

                    Exit Sub
                ElseIf mah2 = ListBox6.Items.Item(k) Then
                    MsgBox("مار")
                    PictureBox3.Left = ListBox1.Items.Item(ListBox7.Items.Item(k) - 1)
                    PictureBox3.Top = ListBox2.Items.Item(ListBox7.Items.Item(k) - 1)
                    zard = ListBox7.Items.Item(k)

                    ListBox5.Items.Add("زرد : سقوط از خانه " & mah2 & " به خانه " & zard & " (با مار) ")

                    Exit Sub
                End If
            Next
            ListBox5.Items.Add("زرد : حرکت از خانه " & za1 & " به خانه " & zard)
        End If
    End Sub
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        sa1 = sabz
        Randomize()
        Label2.Text = Int(Rnd() * 6) + 1
        Select Case Label2.Text
            Case 1
                sabz += 1
            Case 2
                sabz += 2
            Case 3
                sabz += 3
            Case 4
                sabz += 4
            Case 5
                sabz += 5
            Case 6
                sabz += 6
        End Select
        harekatsa(sabz)
        ' With three or four players the turn moves on to Button4. With two, it goes straight back
        ' to Button8, so only Button8 and Button6 alternate.
        If تعداد_نفرات.NumericUpDown1.Value = 4 Or تعداد_نفرات.NumericUpDown1.Value = 3 Then
            Button6.Enabled = False
            Button4.Enabled = True
            Label6.Text = "زرد"
            Label6.ForeColor = Color.YellowGreen


        ElseIf تعداد_نفرات.NumericUpDown1.Value = 2 Then
            Button6.Enabled = False
            Button8.Enabled = True
            Label6.Text = "آبی"
            Label6.ForeColor = Color.Blue
        End If

    End Sub
    Private Sub harekatsa(ByVal mah3 As Integer)
        ' Same steps as harekatgh for sabz and PictureBox4, undoing an overshoot with the roll
        ' kept in Label2.
        If sabz > 100 Then
            sabz -= Val(Label2.Text)
            ListBox5.Items.Add("سبز : تاس نا موفق")
        Else
            For i = 1 To 100
                Select Case mah3
                    Case i
                        PictureBox4.Left = ListBox1.Items.Item(i - 1)
                        PictureBox4.Top = ListBox2.Items.Item(i - 1)
                End Select
            Next
            For k = 0 To 10
                If mah3 = ListBox3.Items.Item(k) Then
                    MsgBox("پله")
                    PictureBox4.Left = ListBox1.Items.Item(ListBox4.Items.Item(k) - 1)
                    PictureBox4.Top = ListBox2.Items.Item(ListBox4.Items.Item(k) - 1)
                    sabz = ListBox4.Items.Item(k)

                    ListBox5.Items.Add("سبز : حرکت از خانه " & sa1 & " به خانه " & sabz & " (با پله) ")

                    Exit Sub
                ElseIf mah3 = ListBox6.Items.Item(k) Then
                    MsgBox("مار")
                    PictureBox4.Left = ListBox1.Items.Item(ListBox7.Items.Item(k) - 1)
                    PictureBox4.Top = ListBox2.Items.Item(ListBox7.Items.Item(k) - 1)
                    sabz = ListBox7.Items.Item(k)

                    ListBox5.Items.Add("سبز : سقوط از خانه " & mah3 & " به خانه " & sabz & " (با مار) ")

                    Exit Sub
                End If

            Next
            ListBox5.Items.Add("سبز : حرکت از خانه " & sa1 & " به خانه " & sabz)
        End If
    End Sub
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        a1 = abi
        Randomize()
        Label1.Text = Int(Rnd() * 6) + 1
        Select Case Label1.Text
            Case 1
                abi += 1
            Case 2
                abi += 2
            Case 3
                abi += 3
            Case 4
                abi += 4
            Case 5
                abi += 5
            Case 6
                abi += 6
        End Select
        harekatab(abi)
        Button8.Enabled = False
        ' abi always passes the turn to Button6, whatever the player count.
        Button6.Enabled = True
        Label6.Text = "سبز"
        Label6.ForeColor = Color.ForestGreen
    End Sub
    Private Sub harekatab(ByVal mah4 As Integer)
        ' Same steps as harekatgh for abi and PictureBox5, undoing an overshoot with the roll kept
        ' in Label1.
        If abi > 100 Then
            abi -= Val(Label1.Text)
            ListBox5.Items.Add("آبی : تاس نا موفق")
        Else
            For i = 1 To 100
                Select Case mah4
                    Case i
                        PictureBox5.Left = ListBox1.Items.Item(i - 1)
                        PictureBox5.Top = ListBox2.Items.Item(i - 1)
                End Select
            Next
            For k = 0 To 10
                If mah4 = ListBox3.Items.Item(k) Then
                    MsgBox("پله")
                    PictureBox5.Left = ListBox1.Items.Item(ListBox4.Items.Item(k) - 1)
                    PictureBox5.Top = ListBox2.Items.Item(ListBox4.Items.Item(k) - 1)
                    abi = ListBox4.Items.Item(k)

                    ListBox5.Items.Add("آبی : حرکت از خانه " & a1 & " به خانه " & abi & " (با پله) ")

                    Exit Sub
                ElseIf mah4 = ListBox6.Items.Item(k) Then
                    MsgBox("مار")
                    PictureBox5.Left = ListBox1.Items.Item(ListBox7.Items.Item(k) - 1)
                    PictureBox5.Top = ListBox2.Items.Item(ListBox7.Items.Item(k) - 1)
                    abi = ListBox7.Items.Item(k)

                    ListBox5.Items.Add("آبی : سقوط از خانه " & mah4 & " به خانه " & abi & " (با مار) ")

                    Exit Sub
                End If
            Next
            ListBox5.Items.Add("آبی : حرکت از خانه " & a1 & " به خانه " & abi)
        End If
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' On a tie, the first test that passes wins, in the order ghermez, abi, zard, sabz. For
        ' example, if abi and sabz are both on 40 and ahead of the others, Label7 shows abi.
        If ghermez >= abi And ghermez >= zard And ghermez >= sabz Then
            Label7.Text = "قرمز"
            Label7.ForeColor = Color.Red
        ElseIf abi >= ghermez And abi >= zard And abi >= sabz Then
            Label7.Text = "آبی"
            Label7.ForeColor = Color.Blue
        ElseIf zard >= ghermez And zard >= abi And zard >= sabz Then
            Label7.Text = "زرد"
            Label7.ForeColor = Color.YellowGreen
        ElseIf sabz >= ghermez And sabz >= abi And sabz >= zard Then
            Label7.Text = "سبز"
            Label7.ForeColor = Color.ForestGreen
        End If

    End Sub

    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        ' Only an exact 100 counts, because overshoots are undone in the harekat methods. Checks
        ' run in the order zard, ghermez, abi, sabz. Stopping the timer before the modal MsgBox
        ' keeps later ticks from announcing again while the box is open.
        If zard = 100 Then
            Timer2.Stop()
            MsgBox("زرد برنده شد", MsgBoxStyle.Exclamation, "زرد برنده")
            ' Disabling all four roll buttons ends play; nothing here resets the positions.
            Button1.Enabled = False
            Button4.Enabled = False
            Button6.Enabled = False
            Button8.Enabled = False
        ElseIf ghermez = 100 Then
            Timer2.Stop()
            MsgBox("قرمز برنده شد", MsgBoxStyle.Exclamation, "قرمز برنده")
            Button1.Enabled = False
            Button4.Enabled = False
            Button6.Enabled = False
            Button8.Enabled = False
        ElseIf abi = 100 Then
            Timer2.Stop()
            MsgBox("آبی برنده شد", MsgBoxStyle.Exclamation, "آبی برنده")
            Button1.Enabled = False
            Button4.Enabled = False
            Button6.Enabled = False
            Button8.Enabled = False
        ElseIf sabz = 100 Then
            Timer2.Stop()
            MsgBox("سبز برنده شد", MsgBoxStyle.Exclamation, "سبز برنده")
            Button1.Enabled = False
            Button4.Enabled = False
            Button6.Enabled = False
            Button8.Enabled = False
        End If
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' Shows Label9's text first, then starts explorer with a web address through Shell, which
        ' runs it as a separate process without waiting.
        MsgBox(Label9.Text, MsgBoxStyle.Information, "درباره ما")
        Shell("explorer http://www.snakeladder.example")
        LinkLabel1.LinkVisited = True
    End Sub
End Class
