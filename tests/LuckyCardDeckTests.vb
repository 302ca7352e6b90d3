Public Class LuckyCardDeckTests

    ''' <summary>
    ''' 54 cards: four each of Ace (1) to 9, sixteen tens (10, Jack, Queen, King) and two Jokers (0),
    ''' in an order that differs from one deck to the next.
    ''' </summary>
    <Fact>
    Public Sub NewDeckHolds54ShuffledCardsWithTheirValues()
        Dim objDeck As New LuckyCardDeck
        Dim objOther As New LuckyCardDeck
        Dim intCounts(10) As Integer
        Dim blnSameOrder As Boolean = True
        For intCard As Integer = 1 To 54
            Dim shrValue As Short = objDeck.DealCard()
            intCounts(shrValue) += 1
            If objOther.DealCard() <> shrValue Then blnSameOrder = False
            Assert.NotNull(objDeck.CardFace)
        Next

        Assert.Equal(New Integer() {2, 4, 4, 4, 4, 4, 4, 4, 4, 4, 16}, intCounts)
        Assert.False(blnSameOrder)
    End Sub
End Class
