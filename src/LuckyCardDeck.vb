''' <summary>
''' A deck of 54 cards in random order: four suits of Ace to King and two Jokers.
''' </summary>
Public Class LuckyCardDeck

    Private ReadOnly strRanks() As String = {"A", "2", "3", "4", "5", "6", "7", "8", "9", "10", "J", "Q", "K"}
    Private ReadOnly strSuits() As String = {"Spades", "Hearts", "Diamonds", "Clubs"}
    ''' <summary>
    ''' The cards still to deal: 0 to 51 are the suits' cards in turn, 52 and 53 the Jokers.
    ''' </summary>
    Private objCards As New List(Of Integer)
    Private intCard As Integer

    Public Sub New()
        Dim objRandom As New Random
        ' Each card goes in at a random place among those already in, which shuffles the deck.
        For intNumber As Integer = 0 To 53
            Call objCards.Insert(objRandom.Next(objCards.Count + 1), intNumber)
        Next
    End Sub

    ''' <summary>
    ''' Takes the next card off the deck and returns its value: Ace 1, Jack to King 10, Joker 0.
    ''' </summary>
    Public Function DealCard() As Short
        intCard = objCards(0)
        Call objCards.RemoveAt(0)
        If intCard >= 52 Then Return 0
        Return Math.Min(intCard Mod 13 + 1, 10)
    End Function

    ''' <summary>
    ''' A plain white face of the card last dealt that shows its rank and suit, or "Joker".
    ''' </summary>
    Public ReadOnly Property CardFace() As Image
        Get
            Dim picFace As New Bitmap(145, 210)
            Dim objGraphics As Graphics = Graphics.FromImage(picFace)
            Dim objFormat As New StringFormat With {.Alignment = StringAlignment.Center, _
                                                    .LineAlignment = StringAlignment.Center}
            Dim strRank As String = "Joker"
            Dim strSuit As String = ""
            If intCard < 52 Then
                strRank = strRanks(intCard Mod 13)
                strSuit = strSuits(intCard \ 13)
            End If
            ' Hearts and Diamonds are red.
            Dim objBrush As Brush = IIf(strSuit = "Hearts" Or strSuit = "Diamonds", Brushes.Red, Brushes.Black)

            Call objGraphics.Clear(Color.White)
            Call objGraphics.DrawRectangle(Pens.Black, 0, 0, 144, 209)
            Call objGraphics.DrawString(strRank, New Font("Microsoft Sans Serif", 28), objBrush, _
                                        New RectangleF(0, 0, 145, 140), objFormat)
            Call objGraphics.DrawString(strSuit, New Font("Microsoft Sans Serif", 14), objBrush, _
                                        New RectangleF(0, 120, 145, 60), objFormat)
            Call objGraphics.Dispose()
            Return picFace
        End Get
    End Property
End Class
