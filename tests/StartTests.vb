''' <summary>
''' Checks the start of the game. OnCreateMainForm makes the players-count form the main form.
''' Confirming a count hides that form and shows the dice form. Players then roll on the dice form
''' in turn until one rolls a six, which opens the board with only that colour's die enabled. These
''' tests use the shared default form instances, so they are in the same collection as BoardTests.
''' </summary>
<Collection("forms")>
Public Class StartTests

    <Fact>
    Public Sub StartMakesPlayersCountTheMainForm()
        Dim app As New Game.MyApplication()
        Dim flags = BindingFlags.Instance Or BindingFlags.NonPublic
        ' OnCreateMainForm and MainForm are not public, so they are reached through reflection.
        GetType(Game.MyApplication).GetMethod("OnCreateMainForm", flags).Invoke(app, Nothing)
        Dim main = GetType(Game.MyApplication).GetProperty("MainForm", flags).GetValue(app)
        Assert.Same(Game.MyProject.Forms.تعداد_نفرات, main)
    End Sub

    <Fact>
    Public Sub ConfirmingThePlayersCountShowsTheDice()
        Dim count = Game.MyProject.Forms.تعداد_نفرات
        count.Show()
        count.NumericUpDown1.Value = 3
        count.Button1.PerformClick()
        Assert.False(count.Visible)
        Assert.True(Game.MyProject.Forms.تاس.Visible)
    End Sub

    <Fact>
    Public Sub RollingASixOpensTheBoardForThatColour()
        Dim dice = Game.MyProject.Forms.تاس
        Dim board = Game.MyProject.Forms.Form1
        dice.Show()
        ' Turn order blue, green, yellow, red; each colour's die on the board.
        Dim turns = {dice.Button4, dice.Button3, dice.Button2, dice.Button1}
        Dim names = {"آبی", "سبز", "زرد", "قرمز"}
        Dim boardDice = {board.Button8, board.Button6, board.Button4, board.Button1}
        Dim turn = 0
        Using dialogs As New Dialogs()
            Do
                ' turn goes 1, 2, 3, 0 and so on, and who = (turn + 3) Mod 4 maps this to 0, 1, 2,
                ' 3. For example, turn = 1 gives who = 0, so blue rolls first.
                turn = (turn + 1) Mod 4
                Dim who = (turn + 3) Mod 4
                Assert.True(turns(who).Enabled)
                turns(who).PerformClick()
                ' The loop ends only on a six. Until then, the board must stay hidden.
                If dice.Label6.Text = "6" Then Exit Do
                Assert.False(board.Visible)
            Loop
            ' turn still holds the value from the round that rolled the six, so the same formula
            ' gives the index of the colour that starts.
            Dim first = (turn + 3) Mod 4
            Assert.Equal({"نفر اول : " & names(first)}, dialogs.Messages)
            Assert.False(dice.Visible)
            Assert.True(board.Visible)
            Assert.Equal(names(first), board.Label6.Text)
            For i = 0 To 3
                Assert.Equal(i = first, boardDice(i).Enabled)
            Next
        End Using
    End Sub
End Class
