''' <summary>
''' Runs a card game in which each dealt card must be placed on one of five hands without taking
''' that hand past 21. NieuweKaart deals a card, and SetStatus enables only the hands that can take
''' it. A click on a hand adds the card's value to that hand and to both scores, then deals again.
''' When no hand can take the card the round ends, and each hand at exactly 21 earns a credit. A
''' round costs one credit, so a game lasts until the credits run out, and its total score then goes
''' into the top-score list.
''' </summary>
Public Class cfrmMain

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    ''' <summary>
    ''' Deck for the current round; NieuwSpel replaces it with a new one each round.
    ''' </summary>
    Private objCards As LuckyCardDeck
    ''' <summary>
    ''' Value of the card on show, read by SetStatus and picSlot_Click; a value of 0 fills any hand
    ''' up to exactly 21.
    ''' </summary>
    Private shrValue As Short
    ''' <summary>
    ''' The Total Scores of the games played since the program started, for Top Scores.
    ''' </summary>
    Private objTopScores As New List(Of Double)

    ''' <summary>
    ''' Enables a hand only if its total plus the card stays at or below 21 and it holds fewer than
    ''' 7 cards (counted in Tag); e.g. a total of 15 can take a 6 but not a 7.
    ''' </summary>
    Private Sub SetStatus(ByVal Slot As System.Windows.Forms.Label, ByRef SlotPic As _
                        System.Windows.Forms.PictureBox)
        'DIT IS ER.. DAT DIE PICTUREBOX AL EENS FALSE IS,,WORDT ER EEN PAD TE VEEL OP VERIFIEERD
        'DAAROM OOK  	  minder dan alles te doen  :-(
        SlotPic.Enabled = (Val(Slot.Text) + shrValue <= 21 And SlotPic.Tag < 7)
    End Sub

    ''' <summary>
    ''' With no credits nothing changes. Total score is not reset here, so it builds up over every
    ''' round of a game.
    ''' </summary>
    Private Sub NieuwSpel()
        If Val(lblCredits.Text) = 0 Then
            MsgBox("No more credits")
            Exit Sub
        End If

        objCards = New LuckyCardDeck

        lblCardsUsed.Text = 0
        lblCurrentScore.Text = 0
        ' The credit is spent before dealing, so a round played with the last credit ends with the
        ' count at 0 unless a hand reaches 21.
        lblCredits.Text = Val(lblCredits.Text) - 1

        picHand1.Tag = 0
        picHand2.Tag = 0
        picHand3.Tag = 0
        PicHand4.Tag = 0
        PicHand5.Tag = 0

        picHand1.Enabled = True
        picHand2.Enabled = True
        picHand3.Enabled = True
        PicHand4.Enabled = True
        PicHand5.Enabled = True
        ' Slot totals must be zero before the first deal so that SetStatus tests the new round.
        Call ClearLabel()
        Call NieuweKaart()

    End Sub

    ''' <summary>
    ''' Deals the next card onto picCard and lets SetStatus decide which hands may take it.
    ''' </summary>
    Private Sub NieuweKaart()
        shrValue = objCards.DealCard()
        picCard.Image = objCards.CardFace
        lblCardsUsed.Text = Val(lblCardsUsed.Text) + 1

        Call SetStatus(lblSlot1, picHand1)
        Call SetStatus(lblSlot2, picHand2)
        Call SetStatus(lblSlot3, picHand3)
        Call SetStatus(lblSlot4, PicHand4)
        Call SetStatus(lblSlot5, PicHand5)

        ' The round is over when no hand can take the card; each hand at 21 earns a credit.
        Dim blnOver As Boolean = Not (picHand1.Enabled Or picHand2.Enabled Or picHand3.Enabled Or _
                                      PicHand4.Enabled Or PicHand5.Enabled)
        If blnOver Then
            For Each lblSlot As Label In New Label() {lblSlot1, lblSlot2, lblSlot3, lblSlot4, lblSlot5}
                ' For example, hands ending at 21, 21 and 18 after the last credit was spent leave
                ' 2 credits.
                If Val(lblSlot.Text) = 21 Then lblCredits.Text = Val(lblCredits.Text) + 1
            Next
            ' With no credits left the game is over and its total goes into Top Scores, best first.
            If Val(lblCredits.Text) = 0 Then
                Dim lblTopScores() As Label = {lblTopScore1, lblTopScore2, lblTopScore3, lblTopScore4, lblTopScore5}
                Call objTopScores.Add(Val(lblTotalScore.Text))
                Call objTopScores.Sort()
                ' Sort then Reverse puts the best first: {40, 63} plus 55 becomes {63, 55, 40}.
                Call objTopScores.Reverse()
                ' Fewer than five games fill only that many labels; scores past the fifth stay in
                ' the list but are not shown.
                For intRank As Integer = 1 To Math.Min(5, objTopScores.Count)
                    lblTopScores(intRank - 1).Text = intRank & ". " & objTopScores(intRank - 1)
                Next
            End If
        End If
        ' Both buttons work only between rounds; using a credit also needs one left.
        PicStart.Enabled = blnOver
        picUseCredit.Enabled = blnOver And Val(lblCredits.Text) > 0
    End Sub

    ''' <summary>
    ''' Hands start disabled and credits at 0, so play begins only through Start.
    ''' </summary>
    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lblCredits.Text = 0
        Me.picHand1.Enabled = False
        Me.picHand2.Enabled = False
        Me.picHand3.Enabled = False
        Me.PicHand4.Enabled = False
        Me.PicHand5.Enabled = False
        Me.picUseCredit.Enabled = False
        Call ClearLabel()
        Me.Text = Application.ProductName
        lblVersion.Text = Application.ProductName & " v" & Application.ProductVersion & _
                          " Copyright Pat Sample © 2002"

    End Sub

    Private Sub ClearLabel()
        lblSlot1.Text = 0
        lblSlot2.Text = 0
        lblSlot3.Text = 0
        lblSlot4.Text = 0
        lblSlot5.Text = 0


    End Sub

    Private Sub picSlot_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picHand1.Click, _
                                    picHand2.Click, _
                                    picHand3.Click, _
                                    PicHand4.Click, _
                                    PicHand5.Click
        Dim shrAddedValue As Short
        Select Case LCase(CType(sender, PictureBox).Name)
            Case "pichand1"
                ' A 0 card adds whatever brings the hand to 21: a hand at 13 gains 8.
                shrAddedValue = IIf(shrValue = 0, 21 - Val(lblSlot1.Text), shrValue)
                lblSlot1.Text = Val(lblSlot1.Text) + shrAddedValue
                picHand1.Tag = Val(picHand1.Tag) + 1
            Case "pichand2"
                shrAddedValue = IIf(shrValue = 0, 21 - Val(lblSlot2.Text), shrValue)
                lblSlot2.Text = Val(lblSlot2.Text) + shrAddedValue
                picHand2.Tag = Val(picHand2.Tag) + 1
            Case "pichand3"
                shrAddedValue = IIf(shrValue = 0, 21 - Val(lblSlot3.Text), shrValue)
                lblSlot3.Text = Val(lblSlot3.Text) + shrAddedValue
                picHand3.Tag = Val(picHand3.Tag) + 1
            Case "pichand4"
                shrAddedValue = IIf(shrValue = 0, 21 - Val(lblSlot4.Text), shrValue)
                lblSlot4.Text = Val(lblSlot4.Text) + shrAddedValue
                PicHand4.Tag = Val(PicHand4.Tag) + 1
            Case "pichand5"
                shrAddedValue = IIf(shrValue = 0, 21 - Val(lblSlot5.Text), shrValue)
                lblSlot5.Text = Val(lblSlot5.Text) + shrAddedValue
                PicHand5.Tag = Val(PicHand5.Tag) + 1
        End Select

        ' Current score restarts each round; total score restarts only in NewGame.
        lblCurrentScore.Text = Val(lblCurrentScore.Text) + shrAddedValue
        lblTotalScore.Text = Val(lblTotalScore.Text) + shrAddedValue
        ' The next deal re-checks every hand and may end the round.
        Call NieuweKaart()
    End Sub

    Private Sub picStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PicStart.Click
        ' Answering No spends a credit on another round instead of resetting the game.
        If CType(lblCredits.Text, Double) <> 0 Then
            Dim objAnswer As MsgBoxResult = MsgBox("You still have credits left " & vbNewLine & _
                  "Are you sure you want to start a new game", MsgBoxStyle.YesNo, "Credits Left")

            If objAnswer = MsgBoxResult.Yes Then
                Call NewGame()
            Else
                Call Credit()
            End If
        Else
            Call NewGame()

        End If
    End Sub

    ''' <summary>
    ''' The single credit set here is spent at once by NieuwSpel, so further rounds need hands that
    ''' reach 21.
    ''' </summary>
    Private Sub NewGame()

        lblCredits.Text = 1
        lblTotalScore.Text = 0
        lblUsedCredits.Text = 1
        Me.PicStart.Enabled = False

        Call NieuwSpel()
    End Sub

    ''' <summary>
    ''' Starts another round while keeping the total score; NieuwSpel does nothing if no credits
    ''' remain.
    ''' </summary>
    Private Sub Credit()

        lblUsedCredits.Text = CType(lblUsedCredits.Text, Double) + 1
        Call NieuwSpel()
    End Sub

    Private Sub picUseCredit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picUseCredit.Click
        Call Credit()
    End Sub
End Class
