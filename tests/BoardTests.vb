''' <summary>
''' Tests Form1's dice, turn order, moves, ladders, snakes, leader label, win check and about link
''' by driving it through clicks and through reflection into its private fields and methods.
''' NewBoard sets the player count on the shared players-count form and shows a new board. Square
''' and SetSquare read and write a colour's square, Run calls a private method, and SquareAt and
''' LastLog read the board's own lists to check where a token stands and what was logged. Code that
''' opens a MsgBox runs inside Dialogs, which closes each box and keeps its text. The "forms"
''' collection keeps these tests from running alongside StartTests, which uses the same default form
''' instances.
''' </summary>
<Collection("forms")>
Public Class BoardTests

    ''' <summary>
    ''' Square, SetSquare and Run all use these flags, so they reach only private instance members
    ''' of Form1.
    ''' </summary>
    Private Shared ReadOnly flags As BindingFlags = BindingFlags.Instance Or BindingFlags.NonPublic

    ''' <summary>A board shown as the game shows it, for the given number of players.</summary>
    Private Shared Function NewBoard(players As Integer) As Form1
        ' The player count is set on the shared default instance before the board is built, so it
        ' is already in place whenever Form1 reads it.
        Game.MyProject.Forms.تعداد_نفرات.NumericUpDown1.Value = players
        Dim board As New Form1()
        board.Show()
        Return board
    End Function

    Private Shared Function Square(board As Form1, field As String) As Integer
        Return GetType(Form1).GetField(field, flags).GetValue(board)
    End Function

    Private Shared Sub SetSquare(board As Form1, field As String, value As Integer)
        GetType(Form1).GetField(field, flags).SetValue(board, value)
    End Sub

    Private Shared Sub Run(board As Form1, method As String, ParamArray args As Object())
        GetType(Form1).GetMethod(method, flags).Invoke(board, args)
    End Sub

    Private Shared Function SquareAt(board As Form1, n As Integer) As Point
        ' ListBox1 holds each square's x and ListBox2 its y, with square n at index n-1; for
        ' example, square 39 is item 38 of each list.
        Return New Point(board.ListBox1.Items(n - 1), board.ListBox2.Items(n - 1))
    End Function

    Private Shared Function LastLog(board As Form1) As String
        Return board.ListBox5.Items(board.ListBox5.Items.Count - 1)
    End Function

    ''' <summary>Each colour's move routine, square, token, die label and name.</summary>
    Private Shared Function Colours(board As Form1) As Object()()
        ' Each row is read by position: c(0) is the move routine, c(1) the square field, c(2) the
        ' token, c(3) the die label and c(4) the name used in the log.
        Return {New Object() {"harekatgh", "ghermez", board.PictureBox2, board.Label4, "قرمز"},
                New Object() {"harekatza", "zard", board.PictureBox3, board.Label3, "زرد"},
                New Object() {"harekatsa", "sabz", board.PictureBox4, board.Label2, "سبز"},
                New Object() {"harekatab", "abi", board.PictureBox5, board.Label1, "آبی"}}
    End Function

    <Fact>
    Public Sub RollingADieMovesTheTokenLogsAndPassesTheTurn()
        Dim board = NewBoard(4)
        Using New Dialogs()
            board.Button8.PerformClick()
        End Using
        Dim roll = CInt(board.Label1.Text)
        Assert.InRange(roll, 1, 6)
        Dim abi = Square(board, "abi")
        Assert.Equal(SquareAt(board, abi), board.PictureBox5.Location)
        ' Every token starts on square 1. StartsWith is used because a ladder or snake adds more
        ' text to the end of the log line.
        Assert.StartsWith("آبی : حرکت از خانه 1 به خانه " & abi, LastLog(board))
        Assert.False(board.Button8.Enabled)
        Assert.True(board.Button6.Enabled)
        ' With four players, the turn passes from blue to green.
        Assert.Equal("سبز", board.Label6.Text)
    End Sub

    <Fact>
    Public Sub TheTurnFollowsThePlayersCount()
        ' players, die rolled, die that gets the turn, name in the turn label
        For Each c In {New Object() {2, "Button6", "Button8", "آبی"},
                       New Object() {3, "Button6", "Button4", "زرد"},
                       New Object() {3, "Button4", "Button8", "آبی"},
                       New Object() {4, "Button4", "Button1", "قرمز"},
                       New Object() {4, "Button1", "Button8", "آبی"}}
            Dim board = NewBoard(c(0))
            ' The board starts with blue's die enabled. Disabling it first means that, in the rows
            ' that expect Button8, only the click can have enabled it again.
            board.Button8.Enabled = False
            Dim rolled = CType(board.Controls(c(1)), Button)
            rolled.Enabled = True
            Using New Dialogs()
                rolled.PerformClick()
            End Using
            Assert.False(rolled.Enabled)
            Assert.True(CType(board.Controls(c(2)), Button).Enabled)
            Assert.Equal(c(3), board.Label6.Text)
        Next
    End Sub

    ''' <summary>Lands each colour on a square that jumps; checks where it ends and what it shows.</summary>
    Private Shared Sub AssertEachColourJumps(landed As Integer, reached As Integer, message As String, log As String)
        Dim board = NewBoard(4)
        For Each c In Colours(board)
            SetSquare(board, c(1), landed)
            Using dialogs As New Dialogs()
                Run(board, c(0), landed)
                ' Exactly one box must open, and it must name the jump.
                Assert.Equal({message}, dialogs.Messages)
            End Using
            Assert.Equal(reached, Square(board, c(1)))
            Assert.Equal(SquareAt(board, reached), c(2).Location)
            Assert.Equal(c(4) & log, LastLog(board))
        Next
    End Sub

    <Fact>
    Public Sub ALadderFootClimbsToItsTop()
        AssertEachColourJumps(3, 39, "پله", " : حرکت از خانه 1 به خانه 39 (با پله) ")
    End Sub

    <Fact>
    Public Sub ASnakeHeadSlidesToItsTailAndGoesNoFurther()
        ' 96 slides to 78, the foot of a ladder, which is not climbed in the same move.
        AssertEachColourJumps(96, 78, "مار", " : سقوط از خانه 96 به خانه 78 (با مار) ")
    End Sub

    <Fact>
    Public Sub ARollPast100LeavesTheTokenWhereItWas()
        Dim board = NewBoard(4)
        For Each c In Colours(board)
            Dim before = c(2).Location
            ' The die shows 5 and the square is 104, which is past 100. The routine takes the 5
            ' back off (104 - 5 = 99), leaves the token where it was, and logs a failed roll.
            c(3).Text = "5"
            SetSquare(board, c(1), 104)
            Run(board, c(0), 104)
            Assert.Equal(99, Square(board, c(1)))
            Assert.Equal(before, c(2).Location)
            Assert.Equal(c(4) & " : تاس نا موفق", LastLog(board))
        Next
    End Sub

    <Fact>
    Public Sub TheLeaderLabelNamesTheColourFurthestAhead()
        Dim board = NewBoard(4)
        ' Timer1_Tick takes a sender and event args, so two Nothings are passed. At the start
        ' every colour is on the same square, and the label then names red.
        Run(board, "Timer1_Tick", Nothing, Nothing)
        Assert.Equal("قرمز", board.Label7.Text)
        ' Green on 50 is now ahead of yellow on 40 and of red and blue, which are still at the
        ' start.
        SetSquare(board, "sabz", 50)
        SetSquare(board, "zard", 40)
        Run(board, "Timer1_Tick", Nothing, Nothing)
        Assert.Equal("سبز", board.Label7.Text)
    End Sub

    <Fact>
    Public Sub ReachingExactly100WinsAndStopsEveryDie()
        Dim board = NewBoard(4)
        ' Only yellow is on exactly 100, so Timer2_Tick names yellow as the winner and disables
        ' all four board dice.
        SetSquare(board, "zard", 100)
        Using dialogs As New Dialogs()
            Run(board, "Timer2_Tick", Nothing, Nothing)
            Assert.Equal({"زرد برنده شد"}, dialogs.Messages)
        End Using
        For Each die In {board.Button1, board.Button4, board.Button6, board.Button8}
            Assert.False(die.Enabled)
        Next
    End Sub

    <Fact>
    Public Sub TheAboutLinkShowsLabel9AndOpensTheSite()
        Dim board = NewBoard(4)
        Using dialogs As New Dialogs()
            ' Shell throws when no explorer is on PATH; the README puts stubs/ there.
            Run(board, "LinkLabel1_LinkClicked", Nothing, Nothing)
            ' The about box shows Label9's text, and the link is marked as visited.
            Assert.Equal({board.Label9.Text}, dialogs.Messages)
        End Using
        Assert.True(board.LinkLabel1.LinkVisited)
    End Sub
End Class
