''' <summary>
''' Plays QuizBee as a user does, from the menu on Form1's default instance. The rounds write into
''' the program's default form instances, so these tests share one collection and never run in
''' parallel.
''' </summary>
<Collection("Forms")>
Public Class RoundTests

    ''' <summary>
    ''' Disposes the default instances, so each test starts from a new menu and new rounds, as a new
    ''' start of the program does, and shows the menu.
    ''' </summary>
    Public Sub New()
        QuizBee.My.Forms.Form1 = Nothing
        QuizBee.My.Forms.QuizForm = Nothing
        QuizBee.My.Forms.average = Nothing
        QuizBee.My.Forms.Hard = Nothing
        Menu.Show()
    End Sub

    Private Shared ReadOnly Property Menu As QuizBee.Form1
        Get
            Return QuizBee.My.Forms.Form1
        End Get
    End Property

    ''' <summary>
    ''' Clicks each button in order, as a user does: a menu button, then the round's buttons.
    ''' </summary>
    Private Shared Sub Play(ParamArray clicks As Button())
        For Each button In clicks
            button.PerformClick()
        Next
    End Sub

    ''' <summary>
    ''' Checks what a round's DONE leaves: the round hidden, the menu shown again, the round's menu
    ''' button disabled and its score under that button.
    ''' </summary>
    Private Shared Sub AssertBackOnMenu(round As Form, menuButton As Button, scoreLabel As Label, score As String)
        Assert.False(round.Visible)
        Assert.True(Menu.Visible)
        Assert.False(menuButton.Enabled)
        Assert.Equal(score, scoreLabel.Text)
    End Sub

    <Fact>
    Public Sub EasyRoundScoresOnePointPerRightAnswerUnderEasy()
        Dim easy = QuizBee.My.Forms.QuizForm
        ' Right on questions 1 to 3, wrong on 4 and 5.
        Play(Menu.Button1, easy.ButtonA, easy.ButtonB, easy.ButtonC, easy.ButtonA, easy.ButtonB, easy.DoneButton)
        AssertBackOnMenu(easy, Menu.Button1, Menu.ScoreLabel1, "3")
    End Sub

    <Fact>
    Public Sub MediumRoundScoresThreePointsPerRightAnswerUnderMedium()
        Dim medium = QuizBee.My.Forms.average
        ' Right on questions 1, 3 and 5, wrong on 2 and 4.
        Play(Menu.Button2, medium.ButtonA, medium.ButtonA, medium.ButtonC, medium.ButtonA, medium.ButtonA, medium.DoneButton)
        AssertBackOnMenu(medium, Menu.Button2, Menu.ScoreLabel2, "9")
    End Sub

    <Fact>
    Public Sub HardRoundScoresFivePointsPerRightAnswerUnderHard()
        Dim hard = QuizBee.My.Forms.Hard
        ' Right on questions 1, 2 and 4, wrong on 3 and 5.
        Play(Menu.Button3, hard.ButtonA, hard.ButtonB, hard.ButtonA, hard.ButtonD, hard.ButtonB, hard.DoneButton)
        AssertBackOnMenu(hard, Menu.Button3, Menu.ScoreLabel3, "15")
    End Sub

    <Fact>
    Public Sub TotalScoreAppendsTheSumOfTheThreeRounds()
        Dim easy = QuizBee.My.Forms.QuizForm
        Dim medium = QuizBee.My.Forms.average
        Dim hard = QuizBee.My.Forms.Hard
        Play(Menu.Button1, easy.ButtonA, easy.ButtonB, easy.ButtonC, easy.ButtonD, easy.ButtonA, easy.DoneButton)
        ' MEDIUM and HARD not played yet: their labels still read "SCORE" and count 0.
        Play(Menu.Button4)
        Play(Menu.Button2, medium.ButtonB, medium.ButtonB, medium.ButtonB, medium.ButtonB, medium.ButtonB, medium.DoneButton)
        Play(Menu.Button3, hard.ButtonD, hard.ButtonD, hard.ButtonD, hard.ButtonD, hard.ButtonD, hard.DoneButton)
        Play(Menu.Button4)
        ' 5, then 5 + 3 + 5, appended once per click.
        Assert.Equal({5, 13}, Menu.ListBox1.Items.Cast(Of Integer)())
    End Sub

    ''' <summary>
    ''' Once a round reads "Finished", DONE shows and every answer button leaves the score alone.
    ''' </summary>
    <Fact>
    Public Sub AnswersAfterFinishedChangeNothing()
        Dim easy = QuizBee.My.Forms.QuizForm
        Dim medium = QuizBee.My.Forms.average
        Dim hard = QuizBee.My.Forms.Hard
        Play(Menu.Button1, easy.ButtonA, easy.ButtonB, easy.ButtonC, easy.ButtonD)
        Assert.False(easy.DoneButton.Visible)
        Play(easy.ButtonA, easy.ButtonA, easy.ButtonB, easy.ButtonC, easy.ButtonD)
        Assert.Equal("Finished", easy.Label1.Text)
        Play(easy.DoneButton)
        Play(Menu.Button2, medium.ButtonA, medium.ButtonB, medium.ButtonC, medium.ButtonD, medium.ButtonA,
             medium.ButtonA, medium.ButtonB, medium.ButtonC, medium.ButtonD, medium.DoneButton)
        Play(Menu.Button3, hard.ButtonA, hard.ButtonB, hard.ButtonC, hard.ButtonD, hard.ButtonA,
             hard.ButtonA, hard.ButtonB, hard.ButtonC, hard.ButtonD, hard.DoneButton)
        Assert.Equal({"5", "15", "25"}, {Menu.ScoreLabel1.Text, Menu.ScoreLabel2.Text, Menu.ScoreLabel3.Text})
    End Sub
End Class
