''' <summary>
''' Plays a shown cfrmMain as a player would, by raising the Click events of its pictures.
''' </summary>
Public Class cfrmMainTests
    Implements IDisposable

    Private ReadOnly frmMain As New cfrmMain
    Private ReadOnly lblSlots() As Label
    Private ReadOnly picHands() As PictureBox

    Public Sub New()
        Call frmMain.Show()
        lblSlots = {frmMain.lblSlot1, frmMain.lblSlot2, frmMain.lblSlot3, frmMain.lblSlot4, frmMain.lblSlot5}
        picHands = {frmMain.picHand1, frmMain.picHand2, frmMain.picHand3, frmMain.PicHand4, frmMain.PicHand5}
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Call frmMain.Dispose()
    End Sub

    Private Shared Sub Click(ByVal picPicture As PictureBox)
        Assert.True(picPicture.Enabled, picPicture.Name & " can't be clicked")
        Call GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance) _
            .Invoke(picPicture, New Object() {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' The value of the card on offer, as cfrmMain keeps it.
    ''' </summary>
    Private Property shrValue As Short
        Get
            Return objValueField.GetValue(frmMain)
        End Get
        Set(ByVal value As Short)
            Call objValueField.SetValue(frmMain, value)
        End Set
    End Property
    Private Shared ReadOnly objValueField As FieldInfo = GetType(cfrmMain).GetField("shrValue", BindingFlags.NonPublic Or BindingFlags.Instance)

    ''' <summary>
    ''' Puts each card on the first hand that can take it without making 21, else on the first that
    ''' can take it at all, until none can: few hands reach 21, so games end.
    ''' </summary>
    Private Sub PlayRound()
        Do While Array.Exists(picHands, Function(picHand) picHand.Enabled)
            Dim intHand As Integer = Array.FindIndex(picHands, Function(picHand) picHand.Enabled)
            For intOther As Integer = 4 To 0 Step -1
                If picHands(intOther).Enabled And shrValue > 0 And Val(lblSlots(intOther).Text) + shrValue <> 21 Then
                    intHand = intOther
                End If
            Next
            Call Click(picHands(intHand))
        Loop
    End Sub

    ''' <summary>
    ''' Starts new games until a round ends with a hand at 21.
    ''' </summary>
    Private Sub PlayUntilARoundEndsAt21()
        For intGame As Integer = 1 To 200
            Call Click(frmMain.PicStart)
            Call PlayRound()
            If Array.Exists(lblSlots, Function(lblSlot) lblSlot.Text = "21") Then Exit Sub
        Next
    End Sub

    ''' <summary>
    ''' Plays rounds, using each credit earned, until the game is over; returns its Total Score.
    ''' </summary>
    Private Function PlayGame() As Double
        Call Click(frmMain.PicStart)
        Call PlayRound()
        Do While Val(frmMain.lblCredits.Text) > 0
            Call Click(frmMain.picUseCredit)
            Call PlayRound()
        Loop
        Return Val(frmMain.lblTotalScore.Text)
    End Function

    <Fact>
    Public Sub StartShowsTheWindowWithNothingToPlay()
        Assert.Equal("LuckyHands", frmMain.Text)
        Assert.Equal("LuckyHands v1.0.0.0 Copyright Pat Sample © 2002", frmMain.lblVersion.Text)
        Assert.All(lblSlots, Sub(lblSlot) Assert.Equal("0", lblSlot.Text))
        Assert.Equal("0", frmMain.lblCredits.Text)
        Assert.All(picHands, Sub(picHand) Assert.False(picHand.Enabled))
        Assert.False(frmMain.picUseCredit.Enabled)
    End Sub

    <Fact>
    Public Sub NewGameDealsTheFirstCard()
        Call Click(frmMain.PicStart)

        Assert.Equal("0", frmMain.lblCredits.Text)
        Assert.Equal("1", frmMain.lblUsedCredits.Text)
        Assert.Equal("0", frmMain.lblTotalScore.Text)
        Assert.False(frmMain.PicStart.Enabled)
        Assert.False(frmMain.picUseCredit.Enabled)
        Assert.NotNull(frmMain.picCard.Image)
        Assert.Equal("1", frmMain.lblCardsUsed.Text)
        Assert.All(picHands, Sub(picHand) Assert.True(picHand.Enabled))
    End Sub

    <Fact>
    Public Sub PlayingACardAddsItsValueAndDealsTheNext()
        Call Click(frmMain.PicStart)
        Dim shrPlayed As Short = shrValue
        Call Click(frmMain.picHand2)

        Dim shrAdded As Short = IIf(shrPlayed = 0, 21, shrPlayed)
        Assert.Equal(shrAdded.ToString, frmMain.lblSlot2.Text)
        Assert.Equal(shrAdded.ToString, frmMain.lblCurrentScore.Text)
        Assert.Equal(shrAdded.ToString, frmMain.lblTotalScore.Text)
        Assert.Equal("2", frmMain.lblCardsUsed.Text)
        Assert.Equal(shrAdded + shrValue <= 21, frmMain.picHand2.Enabled)
    End Sub

    <Fact>
    Public Sub JokerTopsTheSlotUpTo21()
        Call Click(frmMain.PicStart)
        frmMain.lblSlot3.Text = 14
        shrValue = 0
        Call Click(frmMain.picHand3)

        Assert.Equal("21", frmMain.lblSlot3.Text)
        Assert.Equal("7", frmMain.lblCurrentScore.Text)
    End Sub

    ''' <summary>
    ''' A hand takes the card up to exactly 21 and up to its 7th card; a Joker fits any hand
    ''' below 7 cards, so a round ends with one on offer only when every hand holds 7.
    ''' </summary>
    <Fact>
    Public Sub SetStatusRefusesAHandPast21OrPast7Cards()
        Dim objSetStatus As MethodInfo = GetType(cfrmMain).GetMethod("SetStatus", BindingFlags.NonPublic Or BindingFlags.Instance)
        Dim objCases(,) As Object = {{16, 6, 5, True}, {17, 6, 5, False}, {0, 7, 1, False}, {21, 6, 0, True}, {21, 7, 0, False}}
        For intCase As Integer = 0 To objCases.GetUpperBound(0)
            frmMain.lblSlot1.Text = objCases(intCase, 0)
            frmMain.picHand1.Tag = objCases(intCase, 1)
            shrValue = objCases(intCase, 2)
            Call objSetStatus.Invoke(frmMain, New Object() {frmMain.lblSlot1, frmMain.picHand1})
            Assert.Equal(objCases(intCase, 3), frmMain.picHand1.Enabled)
        Next
    End Sub

    <Fact>
    Public Sub RoundEndsWithACreditForEachHandAt21()
        Call PlayUntilARoundEndsAt21()

        Assert.Equal(Array.FindAll(lblSlots, Function(lblSlot) lblSlot.Text = "21").Length, Val(frmMain.lblCredits.Text))
        Assert.True(frmMain.PicStart.Enabled)
        Assert.True(frmMain.picUseCredit.Enabled)
    End Sub

    <Fact>
    Public Sub UseCreditStartsTheNextRoundKeepingTheTotal()
        Call PlayUntilARoundEndsAt21()
        Dim dblCredits As Double = Val(frmMain.lblCredits.Text)
        Dim strTotal As String = frmMain.lblTotalScore.Text
        Call Click(frmMain.picUseCredit)

        Assert.Equal("2", frmMain.lblUsedCredits.Text)
        Assert.Equal(dblCredits - 1, Val(frmMain.lblCredits.Text))
        Assert.All(lblSlots, Sub(lblSlot) Assert.Equal("0", lblSlot.Text))
        Assert.Equal("0", frmMain.lblCurrentScore.Text)
        Assert.Equal("1", frmMain.lblCardsUsed.Text)
        Assert.Equal(strTotal, frmMain.lblTotalScore.Text)
        Assert.False(frmMain.picUseCredit.Enabled)
    End Sub

    <Fact>
    Public Sub GameOverPutsItsTotalInTopScoresHighestFirst()
        Dim lblTopScores() As Label = {frmMain.lblTopScore1, frmMain.lblTopScore2, frmMain.lblTopScore3, _
                                       frmMain.lblTopScore4, frmMain.lblTopScore5}
        Dim objTotals As New List(Of Double)
        ' Over six games, totals come in both orders and one falls off the five ranks.
        For intGame As Integer = 1 To 6
            Call objTotals.Add(PlayGame())
            Call objTotals.Sort()
            Call objTotals.Reverse()
            For intRank As Integer = 1 To 5
                Dim strExpected As String = intRank & "."
                If intRank <= objTotals.Count Then strExpected &= " " & objTotals(intRank - 1)
                Assert.Equal(strExpected, lblTopScores(intRank - 1).Text)
            Next
        Next
    End Sub
End Class
