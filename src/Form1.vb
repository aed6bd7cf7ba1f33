Public Class Form1
    ''' <summary>
    ''' Each hand array keeps one unused slot at its end: deal fills that slot and then grows the
    ''' array, so the real cards sit at indexes 0 to Length-2.
    ''' </summary>
    Dim cpuCards() As Integer
    Dim playerCards() As Integer
    ''' <summary>
    ''' Form1_Load puts the seven picture boxes of each side at indexes 0 to 6, one box per dealt
    ''' card position.
    ''' </summary>
    Dim cpuImage(7) As PictureBox
    Dim playerImage(7) As PictureBox
    ''' <summary>
    ''' Holds the card numbers still in the deck. Nothing here means no round is in progress, which
    ''' the Hit and Pass handlers check before doing anything.
    ''' </summary>
    Dim cardsLeft() As Integer
    ''' <summary>
    ''' startNewGame, btnHit_Click, computerMove and showCpuImages refresh these cached totals, and
    ''' btnPass_Click compares them.
    ''' </summary>
    Dim playerTotal As Integer
    Dim cpuTotal As Integer


    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The win counters are kept as text and parsed with CInt each time a round is decided.
        txtCpuWon.Text = 0
        txtPlayerWon.Text = 0
        playerImage(0) = pctYou1
        playerImage(1) = pctYou2
        playerImage(2) = pctYou3
        playerImage(3) = pctYou4
        playerImage(4) = pctYou5
        playerImage(5) = pctYou6
        playerImage(6) = pctYou7
        cpuImage(0) = pctAI1
        cpuImage(1) = pctAI2
        cpuImage(2) = pctAI3
        cpuImage(3) = pctAI4
        cpuImage(4) = pctAI5
        cpuImage(5) = pctAI6
        cpuImage(6) = pctAI7
    End Sub

    Private Sub btnDeal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeal.Click
        gbxComputer.Visible = True
        gbxPlayer.Visible = True
        startNewGame(cardsLeft, cpuCards, playerCards)
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub

    Private Sub btnPass_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPass.Click
        ' cardsLeft is Nothing before the first New Game and after a round has ended.
        If cardsLeft Is Nothing Then Exit Sub
        Dim cpuDone As Boolean = False
        ' computerMove sets cpuDone once the computer stands on 15 or more, or when it goes over
        ' 21.
        While cpuDone = False
            computerMove(cpuDone)
        End While
        showCpuImages()
        ' A computer total over 21 was already counted as a player win inside computerMove, so
        ' only totals of 21 or less are compared here.
        If cpuTotal <= 21 Then
            If cpuTotal < playerTotal Then
                MsgBox("Congrats, you won!")
                txtPlayerWon.Text = CInt(txtPlayerWon.Text) + 1
            ElseIf playerTotal < cpuTotal Then
                MsgBox("Haha you lose!")
                txtCpuWon.Text = CInt(txtCpuWon.Text) + 1
            Else
                MsgBox("Oh wow we tied!")
            End If
        End If

    End Sub

    Private Sub btnHit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHit.Click
        If cardsLeft Is Nothing Then Exit Sub
        deal(cardsLeft, playerCards, True)

        playerTotal = getTotal(playerCards)
        txtYourScore.Text = playerTotal
        ' Going over ends the round at once, because showCpuImages reveals the computer's hand and
        ' clears cardsLeft.
        If playerTotal > 21 Then
            MsgBox("You went over!")
            txtCpuWon.Text = CInt(txtCpuWon.Text) + 1
            showCpuImages()
        Else
            ' After each player hit that stays at 21 or less, the computer gets one chance to
            ' draw.
            computerMove(False)
        End If
    End Sub

    Private Sub startNewGame(ByRef cardsLeft() As Integer, ByRef cpuCards() As Integer, ByRef playerCards() As Integer)
        ' The deck is filled with ascending card numbers starting at 1, and ReDim (0) leaves each
        ' hand with only its single empty slot.
        ReDim cardsLeft(52)
        ReDim playerCards(0)
        ReDim cpuCards(0)
        txtYourScore.Text = ""
        txtAIScore.Text = ""
        For i = 0 To cardsLeft.Length - 1
            cardsLeft(i) = i + 1
        Next
        ' All computer boxes are reset to the card back, so the computer's hand stays hidden until
        ' showCpuImages runs.
        cpuImage(0).Image = My.Resources.b1fv
        cpuImage(1).Image = My.Resources.b1fv
        For i = 2 To 6
            playerImage(i).Visible = False
            cpuImage(i).Visible = False
            cpuImage(i).Image = My.Resources.b1fv
        Next
        cpuTotal = 0
        playerTotal = 0
        ' The alternating deal gives each side two cards. Only the player's total is displayed.
        deal(cardsLeft, playerCards, True)
        deal(cardsLeft, cpuCards, False)
        deal(cardsLeft, playerCards, True)
        deal(cardsLeft, cpuCards, False)
        playerTotal = getTotal(playerCards)
        txtYourScore.Text = playerTotal
    End Sub

    Private Sub deal(ByRef cardsLeft() As Integer, ByRef hand() As Integer, ByVal showCard As Boolean)
        Dim newCardPosition As Integer
        Dim myCard As Integer
        Dim generator As New Random()

        ' A random index is chosen and its card is copied into the hand's spare slot. The later
        ' cards then shift down one place, and the trim removes the duplicate at the end.
        newCardPosition = generator.Next(0, cardsLeft.Length - 1)
        hand(hand.Length - 1) = cardsLeft(newCardPosition)
        For i = newCardPosition To cardsLeft.Length - 2
            cardsLeft(i) = cardsLeft(i + 1)
        Next
        ReDim Preserve cardsLeft(cardsLeft.Length - 2)
        myCard = hand(hand.Length - 1)
        ' hand.Length - 1 is the index of the card just dealt, so it selects the matching picture
        ' box. Computer cards are only made visible and keep the back image.
        If hand.Length > 7 Then
            ' There are seven picture boxes a hand, so a later card counts but is not shown.
        ElseIf showCard = True Then
            ' The resource is looked up by using the card's number as its name.
            playerImage(hand.Length - 1).Image = My.Resources.ResourceManager.GetObject(myCard)
            playerImage(hand.Length - 1).Visible = True
        Else
            cpuImage(hand.Length - 1).Visible = True
        End If
        ' The hand grows here, which makes a new empty slot for the next card.
        ReDim Preserve hand(hand.Length)
        'This is just to show cards being dealt
        System.Threading.Thread.Sleep(20)
    End Sub

    Private Function getTotal(ByRef hand() As Integer)
        Dim foundAce As Boolean
        Dim cardNumber As Integer
        Dim total As Integer
        foundAce = False
        total = 0
        ' The loop stops at Length-2 so the empty slot is skipped. For example, card 30 gives
        ' Ceiling(7.5) = 8, which is worth 15 - 8 = 7, and card 7 gives 2, which is worth 10.
        For i = 0 To hand.Length - 2
            cardNumber = Math.Ceiling(hand(i) / 4)
            'cardNumber goes from 1-13: 1 is the ace, 2-5 are king, queen, jack and 10, 6-13 are 9 down to 2
            Select Case cardNumber
                Case 1
                    If Not foundAce Then
                        foundAce = True
                    Else 'In Blackjack only one ace can count as 11 in final calculation
                        total = total + 1
                    End If
                Case 2 To 5 'Its the king, queen, jack, or 10
                    total = total + 10
                Case Else
                    total = total + (15 - cardNumber)
            End Select
        Next
        ' For ace and 9, the total is 9, which is 10 or less, so it becomes 20. For ace, king and
        ' 5, the total is 15, so it becomes 16.
        If foundAce Then 'If an Ace appears in the total cards, add 11 if it fits, otherwise add 1
            If total <= 10 Then
                total = total + 11
            Else
                total = total + 1
            End If
        End If
        Return total
    End Function

    Private Sub showCpuImages()
        ' This reveals the real cards only and never goes past the seventh box.
        For i = 0 To Math.Min(cpuCards.Length - 2, 6)
            cpuImage(i).Image = My.Resources.ResourceManager.GetObject(cpuCards(i))
        Next
        cpuTotal = getTotal(cpuCards)
        txtAIScore.Text = cpuTotal
        ' Showing the computer's cards ends the round: Hit Me! and I Pass wait for a New Game.
        cardsLeft = Nothing
    End Sub

    Private Sub computerMove(ByRef cpuDone As Boolean)

        cpuTotal = getTotal(cpuCards)

        ' The computer draws when its total is 14 or less and stands on 15 or more.
        If cpuTotal <= 14 Then
            deal(cardsLeft, cpuCards, False)
            cpuTotal = getTotal(cpuCards)
            If cpuTotal > 21 Then
                showCpuImages()
                MsgBox("Oh no, I'm over!!!")
                txtPlayerWon.Text = CInt(txtPlayerWon.Text) + 1
                cpuDone = True
            End If
        Else
            cpuDone = True
        End If

    End Sub

End Class
