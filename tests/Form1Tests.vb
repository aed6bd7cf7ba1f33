'Plays the real Form1 through its buttons; a timer closes each message box and keeps its text.
'Cards: n has rank Ceiling(n / 4), so 1 is an ace, 5 a king, 13 a jack, 21 a 9, 25 an 8, 29 a 7,
'33 a 6, 37 a 5, 41 a 4, 45 a 3 and 49 a 2. A hand ends in an empty slot, 0 here.
Public Class Form1Tests
    Implements IDisposable

    ''' <summary>
    ''' The expected message-box texts; each test compares the texts collected by the timer against
    ''' these.
    ''' </summary>
    Private Const Won = "Congrats, you won!", Lost = "Haha you lose!", Tied = "Oh wow we tied!"
    Private Const PlayerOver = "You went over!", CpuOver = "Oh no, I'm over!!!"
    Private ReadOnly game As New Form1()
    Private ReadOnly messages As New List(Of String)
    ''' <summary>
    ''' WithEvents lets closer_Tick handle Tick. Every 50 ms the timer looks for an open message
    ''' box, so a button that shows a modal box returns on its own.
    ''' </summary>
    Private WithEvents closer As New Timer() With {.Interval = 50}

    Public Sub New()
        game.Show()
        closer.Start()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        closer.Dispose()
        game.Dispose()
    End Sub

    ''' <summary>
    ''' Ticks still arrive while a modal box runs its own message loop. That is how a box opened
    ''' inside PerformClick gets closed.
    ''' </summary>
    Private Sub closer_Tick(sender As Object, e As EventArgs) Handles closer.Tick
        For Each box As Form In Application.OpenForms
            If box.GetType().Name = "MessageBoxForm" Then
                ' Reads the box's private msgbox_text field through reflection before closing it,
                ' so the test sees what would have been shown.
                messages.Add(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box))
                box.Close()
                ' Closing a form removes it from OpenForms. Leaving the loop avoids enumerating
                ' the changed collection, so each tick handles one box.
                Exit For
            End If
        Next
    End Sub

    Private Sub Press(name As String)
        ' Searching with True also finds controls nested in group boxes. Indexing (0) throws if no
        ' control has that name.
        CType(game.Controls.Find(name, True)(0), Button).PerformClick()
    End Sub

    Private Function Shown(name As String) As String
        Return game.Controls.Find(name, True)(0).Text
    End Function

    Private Function Visible(name As String) As Boolean
        Return game.Controls.Find(name, True)(0).Visible
    End Function

    Private Property Field(name As String) As Object
        Get
            Return GetType(Form1).GetField(name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(game)
        End Get
        Set(value As Object)
            GetType(Form1).GetField(name, BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(game, value)
        End Set
    End Property

    Private Function Total(hand As Integer()) As Integer
        ' Calls the form's private getTotal, so the expected values come from the game's own
        ' scoring.
        Return GetType(Form1).GetMethod("getTotal", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(game, {hand})
    End Function

    'Lays the hands after a New Game, and a deck whose every card is the same.
    Private Sub Lay(player As Integer(), cpu As Integer(), deckCard As Integer)
        Field("playerCards") = player
        Field("cpuCards") = cpu
        ' The stored total is recomputed because the hand it came from has just been replaced.
        Field("playerTotal") = Total(player)
        ' With ten identical cards, every Hit or computer draw deals deckCard, whatever the deck
        ' order.
        Field("cardsLeft") = Enumerable.Repeat(deckCard, 10).ToArray()
    End Sub

    <Fact>
    Public Sub StartShowsNoGamesWonAndHidesTheCards()
        Assert.Equal({"0", "0"}, {Shown("txtCpuWon"), Shown("txtPlayerWon")})
        Assert.False(Visible("gbxComputer") Or Visible("gbxPlayer"))
    End Sub

    <Fact>
    Public Sub NewGameDealsTwoCardsEachAndHidesTheLastGamesExtraCards()
        Press("btnDeal")
        ' Both hands are a 2 and a 3, worth 5. Hit and Pass each add a 2, which shows the third
        ' card slots before the next deal.
        Lay({49, 45, 0}, {49, 45, 0}, 49)
        Press("btnHit")
        Press("btnPass")
        Assert.True(Visible("pctYou3") And Visible("pctAI3") And Shown("txtAIScore") <> "")
        Press("btnDeal")
        ' Two dealt cards plus the trailing 0 slot.
        Assert.Equal(3, Field("playerCards").Length)
        Assert.Equal(3, Field("cpuCards").Length)
        Assert.Equal(49, Field("cardsLeft").Length)
        ' Two cards score between 4 (two 2s) and 21 (an ace and a ten).
        Assert.InRange(CInt(Shown("txtYourScore")), 4, 21)
        Assert.Equal("", Shown("txtAIScore"))
        Assert.True(Visible("gbxComputer") And Visible("gbxPlayer") And Visible("pctYou2") And Visible("pctAI2"))
        Assert.False(Visible("pctYou3") Or Visible("pctAI3"))
    End Sub

    <Fact>
    Public Sub HitMeAddsTheCardAndTheComputerTakesAtMostOne()
        Press("btnDeal")
        ' Four aces and three 2s. The dealt 5 makes 15, and no ace can be 11 without going over.
        ' The computer holds 5, so it draws.
        Lay({1, 2, 3, 4, 49, 50, 51, 0}, {49, 45, 0}, 37)
        Press("btnHit")
        Assert.Equal("15", Shown("txtYourScore"))
        Assert.Equal(4, Field("cpuCards").Length)
        Assert.Empty(messages)
    End Sub

    <Fact>
    Public Sub IPassLetsTheComputerDrawAndCountsTheResult()
        Press("btnDeal")
        Press("btnPass")
        Dim message = Assert.Single(messages)
        Assert.Contains(message, {Won, Lost, Tied, CpuOver})
        Assert.True(CInt(Shown("txtAIScore")) > 14)
        ' A tie adds to neither count. Every other result adds exactly one.
        Assert.Equal(If(message = Tied, 0, 1), CInt(Shown("txtCpuWon")) + CInt(Shown("txtPlayerWon")))
    End Sub

    <Fact>
    Public Sub ExitClosesTheWindow()
        Press("btnExit")
        Assert.True(game.IsDisposed)
    End Sub

    <Fact>
    Public Sub HitMeAndIPassBeforeANewGameDoNothing()
        Press("btnHit")
        Press("btnPass")
        ' Gives the timer a chance to tick in case a box had been opened.
        Application.DoEvents()
        Assert.Empty(messages)
        Assert.Equal({"", "", "0", "0"}, {Shown("txtYourScore"), Shown("txtAIScore"), Shown("txtCpuWon"), Shown("txtPlayerWon")})
    End Sub

    <Fact>
    Public Sub CardValuesCountOneAceAsElevenWhereItFits()
        Assert.Equal(21, Total({2, 8, 0}))
        Assert.Equal(21, Total({3, 4, 21, 0}))
        Assert.Equal(21, Total({1, 5, 9, 0}))
        ' King, queen and jack count 10 each. Card 20 has rank 5, a ten, so the total is 40.
        Assert.Equal(40, Total({5, 9, 13, 20, 0}))
        Assert.Equal(11, Total({21, 52, 0}))
    End Sub

    <Fact>
    Public Sub PlayerOverTwentyOneLosesAndSeesTheComputersCards()
        Press("btnDeal")
        ' King plus queen makes 20. The first Hit adds a jack, giving 30. The computer holds 20
        ' and never draws.
        Lay({5, 9, 0}, {5, 9, 0}, 13)
        Press("btnHit")
        Press("btnHit")
        Press("btnPass")
        ' The second Hit and the Pass add no further message.
        Assert.Equal({PlayerOver}, messages)
        Assert.Equal({"1", "0", "20"}, {Shown("txtCpuWon"), Shown("txtPlayerWon"), Shown("txtAIScore")})
        Assert.Equal(3, Field("cpuCards").Length)
    End Sub

    <Fact>
    Public Sub ComputerBustIsCountedOnceForThePlayer()
        Press("btnDeal")
        ' The Hit gives each side a jack: the player 15, the computer 7 + 6 + 10 = 23.
        Lay({49, 45, 0}, {29, 33, 0}, 13)
        Press("btnHit")
        Press("btnPass")
        Assert.Equal({CpuOver}, messages)
        Assert.Equal({"0", "1", "23"}, {Shown("txtCpuWon"), Shown("txtPlayerWon"), Shown("txtAIScore")})
    End Sub

    <Fact>
    Public Sub IPassComparesTheTotals()
        ' Against the computer's 19 (king and 9): 20 wins, 18 loses, 19 ties. The second Pass must
        ' add nothing.
        For Each player As Integer() In {({5, 9, 0}), ({5, 25, 0}), ({5, 21, 0})}
            Press("btnDeal")
            Lay(player, {5, 21, 0}, 49)
            Press("btnPass")
            Press("btnPass")
        Next
        Assert.Equal({Won, Lost, Tied}, messages)
        Assert.Equal({"1", "1"}, {Shown("txtCpuWon"), Shown("txtPlayerWon")})
    End Sub

    <Fact>
    Public Sub ComputerDrawsAtFourteenOrLessAndStandsAbove()
        Press("btnDeal")
        ' Four 2s, two aces and a 4 make 14, since either ace as 11 would go over. One more 2
        ' gives 16, and the computer stops there.
        Lay({5, 9, 0}, {49, 50, 51, 52, 1, 2, 41, 0}, 49)
        Press("btnPass")
        Assert.Equal({"16", "9"}, {Shown("txtAIScore"), CStr(Field("cpuCards").Length)})
        Press("btnDeal")
        ' An 8 and a 7 make 15, above 14, so the computer takes no card.
        Lay({5, 9, 0}, {25, 29, 0}, 49)
        Press("btnPass")
        Assert.Equal({"15", "3"}, {Shown("txtAIScore"), CStr(Field("cpuCards").Length)})
    End Sub
End Class
