' Randomly places 44 picture boxes at four fixed spots on one row each time Button8 is clicked.
' The handler works in two passes: a loop first draws a number from 1 to 4 for every card into a
' local array, then a fixed chain of If blocks reads each slot and moves that slot's picture box
' to the matching point. Between clicks nothing is kept except the boxes' Location values and the
' state of the Visual Basic random generator, so the button can be clicked any number of times, in
' any order relative to other actions.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Redraws every card on each click. Each of the 44 picture boxes gets one of four x positions
    ''' on the row at y 351, and each draw is independent of the others. A position may therefore
    ''' receive no cards, several, or all of them. Earlier positions are overwritten and have no
    ''' effect on the new draw.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        ' The upper bound 43 gives 44 slots, indices 0 to 43, one per card below. The array is
        ' local, so the drawn numbers are gone when the handler returns, and only the picture box
        ' positions keep the result.
        Dim pile(43) As Integer
        ' The counter is declared outside the For so it stays in scope for the whole handler,
        ' though only the loop reads it; after the loop ends it holds 44.
        Dim i As Integer
        ' Randomize with no argument reseeds Rnd from the system timer, so each click starts from
        ' a new point in the sequence; without a Randomize call before it, Rnd gives the same
        ' sequence on every run of the program, and each run's first click would produce the same
        ' layout.
        Randomize()
        ' Every slot is filled before any box moves, so the blocks below can read the array in any
        ' order. Int matters for the range: it truncates, so 3.96 becomes 3 and then 4, where
        ' rounding would give 4 and then 5. A slot the loop skipped would keep its default 0 and
        ' fall through to the Else arm.
        For i = 0 To 43
            ' Rnd returns a value in [0, 1), so Rnd() * 4 lies in [0, 4). Int drops the fraction
            ' to give 0 to 3, and +1 gives 1 to 4. For example, 0.73 becomes 2.92, then 2, then 3,
            ' which picks x 501. Each of the four positions has about a one-in-four chance per
            ' card.
            pile(i) = Int(Rnd() * 4) + 1
        Next
        ' Values 1 to 4 map to x 300, 402, 501 and 596 from left to right, and y stays 351, so
        ' every card stays on the same row. Cards that draw the same value get the same point
        ' and sit on top of each other. Each block below repeats this mapping, so moving a
        ' position means changing it in all 44 blocks.
        If pile(0) = 1 Then
            ' Worked case for the first card: Rnd 0.1 gives 0.4, Int gives 0, plus one gives 1, so
            ' PictureBox17 goes to (300, 351). Location sets the top-left corner relative to the
            ' box's container, so the four spots are 102, 99 and 95 pixels apart.
            PictureBox17.Location = New Point(300, 351)
        ElseIf pile(0) = 2 Then
            ' Each ElseIf is tested only when the earlier tests fail, so exactly one Location
            ' assignment runs per card; for example, Rnd 0.3 gives 1.2, then 1, then 2, which
            ' places the card at x 402.
            PictureBox17.Location = New Point(402, 351)
        ElseIf pile(0) = 3 Then
            ' Draws map to spots by range: Rnd in [0, 0.25) gives 1, [0.25, 0.5) gives 2, [0.5,
            ' 0.75) gives this value 3, and [0.75, 1) gives 4.
            PictureBox17.Location = New Point(501, 351)
        Else
            ' The Else arm receives the only value left after 1 to 3, which is 4, so the card
            ' goes to the rightmost position.
            pile(0) = 4
            ' Setting Location does not change a box's z-order among its sibling controls, so when
            ' several cards share a spot, the one on top depends on the controls' z-order, not on
            ' which block ran last.
            PictureBox17.Location = New Point(596, 351)
        End If
        ' Every block below has this same shape and differs only in the array index it reads and
        ' the box it moves; for the first four slots, slot n moves PictureBox 17 + n.
        If pile(1) = 1 Then
            PictureBox18.Location = New Point(300, 351)
        ElseIf pile(1) = 2 Then
            PictureBox18.Location = New Point(402, 351)
        ElseIf pile(1) = 3 Then
            PictureBox18.Location = New Point(501, 351)
        Else
            pile(1) = 4
            PictureBox18.Location = New Point(596, 351)
        End If
        If pile(2) = 1 Then
            PictureBox19.Location = New Point(300, 351)
        ElseIf pile(2) = 2 Then
            PictureBox19.Location = New Point(402, 351)
        ElseIf pile(2) = 3 Then
            PictureBox19.Location = New Point(501, 351)
        Else
            pile(2) = 4
            PictureBox19.Location = New Point(596, 351)
        End If
        If pile(3) = 1 Then
            PictureBox20.Location = New Point(300, 351)
        ElseIf pile(3) = 2 Then
            PictureBox20.Location = New Point(402, 351)
        ElseIf pile(3) = 3 Then
            PictureBox20.Location = New Point(501, 351)
        Else
            pile(3) = 4
            PictureBox20.Location = New Point(596, 351)
        End If
        ' The box numbers jump here: slot 4 moves PictureBox23, and this handler never moves
        ' PictureBox21 or PictureBox22, so their positions are left as they are.
        If pile(4) = 1 Then
            PictureBox23.Location = New Point(300, 351)
        ElseIf pile(4) = 2 Then
            PictureBox23.Location = New Point(402, 351)
        ElseIf pile(4) = 3 Then
            PictureBox23.Location = New Point(501, 351)
        Else
            pile(4) = 4
            PictureBox23.Location = New Point(596, 351)
        End If
        If pile(5) = 1 Then
            PictureBox24.Location = New Point(300, 351)
        ElseIf pile(5) = 2 Then
            PictureBox24.Location = New Point(402, 351)
        ElseIf pile(5) = 3 Then
            PictureBox24.Location = New Point(501, 351)
        Else
            pile(5) = 4
            PictureBox24.Location = New Point(596, 351)
        End If
        If pile(6) = 1 Then
            PictureBox25.Location = New Point(300, 351)
        ElseIf pile(6) = 2 Then
            PictureBox25.Location = New Point(402, 351)
        ElseIf pile(6) = 3 Then
            PictureBox25.Location = New Point(501, 351)
        Else
            pile(6) = 4
            PictureBox25.Location = New Point(596, 351)
        End If
        If pile(7) = 1 Then
            PictureBox26.Location = New Point(300, 351)
        ElseIf pile(7) = 2 Then
            PictureBox26.Location = New Point(402, 351)
        ElseIf pile(7) = 3 Then
            PictureBox26.Location = New Point(501, 351)
        Else
            pile(7) = 4
            PictureBox26.Location = New Point(596, 351)
        End If
        If pile(8) = 1 Then
            PictureBox27.Location = New Point(300, 351)
        ElseIf pile(8) = 2 Then
            PictureBox27.Location = New Point(402, 351)
        ElseIf pile(8) = 3 Then
            PictureBox27.Location = New Point(501, 351)
        Else
            pile(8) = 4
            PictureBox27.Location = New Point(596, 351)
        End If
        If pile(9) = 1 Then
            PictureBox28.Location = New Point(300, 351)
        ElseIf pile(9) = 2 Then
            PictureBox28.Location = New Point(402, 351)
        ElseIf pile(9) = 3 Then
            PictureBox28.Location = New Point(501, 351)
        Else
            pile(9) = 4
            PictureBox28.Location = New Point(596, 351)
        End If
        If pile(10) = 1 Then
            PictureBox29.Location = New Point(300, 351)
        ElseIf pile(10) = 2 Then
            PictureBox29.Location = New Point(402, 351)
        ElseIf pile(10) = 3 Then
            PictureBox29.Location = New Point(501, 351)
        Else
            pile(10) = 4
            PictureBox29.Location = New Point(596, 351)
        End If
        If pile(11) = 1 Then
            PictureBox30.Location = New Point(300, 351)
        ElseIf pile(11) = 2 Then
            PictureBox30.Location = New Point(402, 351)
        ElseIf pile(11) = 3 Then
            PictureBox30.Location = New Point(501, 351)
        Else
            pile(11) = 4
            PictureBox30.Location = New Point(596, 351)
        End If
        ' Slots 4 to 11 move PictureBox n + 19, but slots 12, 13 and 14 move PictureBox32,
        ' PictureBox33 and PictureBox31, so to find the box for a slot, read its block rather than
        ' working it out from the index.
        If pile(12) = 1 Then
            PictureBox32.Location = New Point(300, 351)
        ElseIf pile(12) = 2 Then
            PictureBox32.Location = New Point(402, 351)
        ElseIf pile(12) = 3 Then
            PictureBox32.Location = New Point(501, 351)
        Else
            pile(12) = 4
            PictureBox32.Location = New Point(596, 351)
        End If
        If pile(13) = 1 Then
            PictureBox33.Location = New Point(300, 351)
        ElseIf pile(13) = 2 Then
            PictureBox33.Location = New Point(402, 351)
        ElseIf pile(13) = 3 Then
            PictureBox33.Location = New Point(501, 351)
        Else
            pile(13) = 4
            PictureBox33.Location = New Point(596, 351)
        End If
        If pile(14) = 1 Then
            PictureBox31.Location = New Point(300, 351)
        ElseIf pile(14) = 2 Then
            PictureBox31.Location = New Point(402, 351)
        ElseIf pile(14) = 3 Then
            PictureBox31.Location = New Point(501, 351)
        Else
            pile(14) = 4
            PictureBox31.Location = New Point(596, 351)
        End If
        ' From slot 15 the n + 19 pairing holds again, up to slot 43 and PictureBox62.
        If pile(15) = 1 Then
            PictureBox34.Location = New Point(300, 351)
        ElseIf pile(15) = 2 Then
            PictureBox34.Location = New Point(402, 351)
        ElseIf pile(15) = 3 Then
            PictureBox34.Location = New Point(501, 351)
        Else
            pile(15) = 4
            PictureBox34.Location = New Point(596, 351)
        End If
        If pile(16) = 1 Then
            PictureBox35.Location = New Point(300, 351)
        ElseIf pile(16) = 2 Then
            PictureBox35.Location = New Point(402, 351)
        ElseIf pile(16) = 3 Then
            PictureBox35.Location = New Point(501, 351)
        Else
            pile(16) = 4
            PictureBox35.Location = New Point(596, 351)
        End If
        If pile(17) = 1 Then
            PictureBox36.Location = New Point(300, 351)
        ElseIf pile(17) = 2 Then
            PictureBox36.Location = New Point(402, 351)
        ElseIf pile(17) = 3 Then
            PictureBox36.Location = New Point(501, 351)
        Else
            pile(17) = 4
            PictureBox36.Location = New Point(596, 351)
        End If
        If pile(18) = 1 Then
            PictureBox37.Location = New Point(300, 351)
        ElseIf pile(18) = 2 Then
            PictureBox37.Location = New Point(402, 351)
        ElseIf pile(18) = 3 Then
            PictureBox37.Location = New Point(501, 351)
        Else
            pile(18) = 4
            PictureBox37.Location = New Point(596, 351)
        End If
        If pile(19) = 1 Then
            PictureBox38.Location = New Point(300, 351)
        ElseIf pile(19) = 2 Then
            PictureBox38.Location = New Point(402, 351)
        ElseIf pile(19) = 3 Then
            PictureBox38.Location = New Point(501, 351)
        Else
            pile(19) = 4
            PictureBox38.Location = New Point(596, 351)
        End If
        ' With four equally likely values, each spot gets 44 / 4 = 11 cards on average, and the
        ' chance that a given spot gets none is (3/4)^44, about 0.000003.
        If pile(20) = 1 Then
            PictureBox39.Location = New Point(300, 351)
        ElseIf pile(20) = 2 Then
            PictureBox39.Location = New Point(402, 351)
        ElseIf pile(20) = 3 Then
            PictureBox39.Location = New Point(501, 351)
        Else
            pile(20) = 4
            PictureBox39.Location = New Point(596, 351)
        End If
        If pile(21) = 1 Then
            PictureBox40.Location = New Point(300, 351)
        ElseIf pile(21) = 2 Then
            PictureBox40.Location = New Point(402, 351)
        ElseIf pile(21) = 3 Then
            PictureBox40.Location = New Point(501, 351)
        Else
            pile(21) = 4
            PictureBox40.Location = New Point(596, 351)
        End If
        If pile(22) = 1 Then
            PictureBox41.Location = New Point(300, 351)
        ElseIf pile(22) = 2 Then
            PictureBox41.Location = New Point(402, 351)
        ElseIf pile(22) = 3 Then
            PictureBox41.Location = New Point(501, 351)
        Else
            pile(22) = 4
            PictureBox41.Location = New Point(596, 351)
        End If
        ' A second click repeats the whole draw from scratch; a card that lands on its previous
        ' spot is just given the same Location again, with no visible change.
        If pile(23) = 1 Then
            PictureBox42.Location = New Point(300, 351)
        ElseIf pile(23) = 2 Then
            PictureBox42.Location = New Point(402, 351)
        ElseIf pile(23) = 3 Then
            PictureBox42.Location = New Point(501, 351)
        Else
            pile(23) = 4
            PictureBox42.Location = New Point(596, 351)
        End If
        If pile(24) = 1 Then
            PictureBox43.Location = New Point(300, 351)
        ElseIf pile(24) = 2 Then
            PictureBox43.Location = New Point(402, 351)
        ElseIf pile(24) = 3 Then
            PictureBox43.Location = New Point(501, 351)
        Else
            pile(24) = 4
            PictureBox43.Location = New Point(596, 351)
        End If
        If pile(25) = 1 Then
            PictureBox44.Location = New Point(300, 351)
        ElseIf pile(25) = 2 Then
            PictureBox44.Location = New Point(402, 351)
        ElseIf pile(25) = 3 Then
            PictureBox44.Location = New Point(501, 351)
        Else
            pile(25) = 4
            PictureBox44.Location = New Point(596, 351)
        End If
        If pile(26) = 1 Then
            PictureBox45.Location = New Point(300, 351)
        ElseIf pile(26) = 2 Then
            PictureBox45.Location = New Point(402, 351)
        ElseIf pile(26) = 3 Then
            PictureBox45.Location = New Point(501, 351)
        Else
            pile(26) = 4
            PictureBox45.Location = New Point(596, 351)
        End If
        ' Blocks compare their slot but do not depend on other slots or on earlier blocks, so
        ' swapping two blocks leaves the resulting layout unchanged.
        If pile(27) = 1 Then
            PictureBox46.Location = New Point(300, 351)
        ElseIf pile(27) = 2 Then
            PictureBox46.Location = New Point(402, 351)
        ElseIf pile(27) = 3 Then
            PictureBox46.Location = New Point(501, 351)
        Else
            pile(27) = 4
            PictureBox46.Location = New Point(596, 351)
        End If
        If pile(28) = 1 Then
            PictureBox47.Location = New Point(300, 351)
        ElseIf pile(28) = 2 Then
            PictureBox47.Location = New Point(402, 351)
        ElseIf pile(28) = 3 Then
            PictureBox47.Location = New Point(501, 351)
        Else
            pile(28) = 4
            PictureBox47.Location = New Point(596, 351)
        End If
        If pile(29) = 1 Then
            PictureBox48.Location = New Point(300, 351)
        ElseIf pile(29) = 2 Then
            PictureBox48.Location = New Point(402, 351)
        ElseIf pile(29) = 3 Then
            PictureBox48.Location = New Point(501, 351)
        Else
            pile(29) = 4
            PictureBox48.Location = New Point(596, 351)
        End If
        If pile(30) = 1 Then
            PictureBox49.Location = New Point(300, 351)
        ElseIf pile(30) = 2 Then
            PictureBox49.Location = New Point(402, 351)
        ElseIf pile(30) = 3 Then
            PictureBox49.Location = New Point(501, 351)
        Else
            pile(30) = 4
            PictureBox49.Location = New Point(596, 351)
        End If
        If pile(31) = 1 Then
            PictureBox50.Location = New Point(300, 351)
        ElseIf pile(31) = 2 Then
            PictureBox50.Location = New Point(402, 351)
        ElseIf pile(31) = 3 Then
            PictureBox50.Location = New Point(501, 351)
        Else
            pile(31) = 4
            PictureBox50.Location = New Point(596, 351)
        End If
        ' Because y is 351 in every branch, every card shares the same top edge, whatever its
        ' height; cards differ only in their x.
        If pile(32) = 1 Then
            PictureBox51.Location = New Point(300, 351)
        ElseIf pile(32) = 2 Then
            PictureBox51.Location = New Point(402, 351)
        ElseIf pile(32) = 3 Then
            PictureBox51.Location = New Point(501, 351)
        Else
            pile(32) = 4
            PictureBox51.Location = New Point(596, 351)
        End If
        If pile(33) = 1 Then
            PictureBox52.Location = New Point(300, 351)
        ElseIf pile(33) = 2 Then
            PictureBox52.Location = New Point(402, 351)
        ElseIf pile(33) = 3 Then
            PictureBox52.Location = New Point(501, 351)
        Else
            pile(33) = 4
            PictureBox52.Location = New Point(596, 351)
        End If
        If pile(34) = 1 Then
            PictureBox53.Location = New Point(300, 351)
        ElseIf pile(34) = 2 Then
            PictureBox53.Location = New Point(402, 351)
        ElseIf pile(34) = 3 Then
            PictureBox53.Location = New Point(501, 351)
        Else
            pile(34) = 4
            PictureBox53.Location = New Point(596, 351)
        End If
        If pile(35) = 1 Then
            PictureBox54.Location = New Point(300, 351)
        ElseIf pile(35) = 2 Then
            PictureBox54.Location = New Point(402, 351)
        ElseIf pile(35) = 3 Then
            PictureBox54.Location = New Point(501, 351)
        Else
            pile(35) = 4
            PictureBox54.Location = New Point(596, 351)
        End If
        If pile(36) = 1 Then
            PictureBox55.Location = New Point(300, 351)
        ElseIf pile(36) = 2 Then
            PictureBox55.Location = New Point(402, 351)
        ElseIf pile(36) = 3 Then
            PictureBox55.Location = New Point(501, 351)
        Else
            pile(36) = 4
            PictureBox55.Location = New Point(596, 351)
        End If
        ' Worked case for a late card: Rnd 0.62 gives 2.48, Int gives 2, plus one gives 3, so
        ' PictureBox56 is placed at (501, 351).
        If pile(37) = 1 Then
            PictureBox56.Location = New Point(300, 351)
        ElseIf pile(37) = 2 Then
            PictureBox56.Location = New Point(402, 351)
        ElseIf pile(37) = 3 Then
            PictureBox56.Location = New Point(501, 351)
        Else
            pile(37) = 4
            PictureBox56.Location = New Point(596, 351)
        End If
        If pile(38) = 1 Then
            PictureBox57.Location = New Point(300, 351)
        ElseIf pile(38) = 2 Then
            PictureBox57.Location = New Point(402, 351)
        ElseIf pile(38) = 3 Then
            PictureBox57.Location = New Point(501, 351)
        Else
            pile(38) = 4
            PictureBox57.Location = New Point(596, 351)
        End If
        If pile(39) = 1 Then
            PictureBox58.Location = New Point(300, 351)
        ElseIf pile(39) = 2 Then
            PictureBox58.Location = New Point(402, 351)
        ElseIf pile(39) = 3 Then
            PictureBox58.Location = New Point(501, 351)
        Else
            pile(39) = 4
            PictureBox58.Location = New Point(596, 351)
        End If
        If pile(40) = 1 Then
            PictureBox59.Location = New Point(300, 351)
        ElseIf pile(40) = 2 Then
            PictureBox59.Location = New Point(402, 351)
        ElseIf pile(40) = 3 Then
            PictureBox59.Location = New Point(501, 351)
        Else
            pile(40) = 4
            PictureBox59.Location = New Point(596, 351)
        End If
        If pile(41) = 1 Then
            PictureBox60.Location = New Point(300, 351)
        ElseIf pile(41) = 2 Then
            PictureBox60.Location = New Point(402, 351)
        ElseIf pile(41) = 3 Then
            PictureBox60.Location = New Point(501, 351)
        Else
            pile(41) = 4
            PictureBox60.Location = New Point(596, 351)
        End If
        ' Rnd stays below 1, so the product stays below 4; even Rnd 0.9999 gives 3.9996, then 3,
        ' then 4, and the card lands at x 596.
        If pile(42) = 1 Then
            PictureBox61.Location = New Point(300, 351)
        ElseIf pile(42) = 2 Then
            PictureBox61.Location = New Point(402, 351)
        ElseIf pile(42) = 3 Then
            PictureBox61.Location = New Point(501, 351)
        Else
            pile(42) = 4
            PictureBox61.Location = New Point(596, 351)
        End If
        ' Index 43 is the last slot. Adding a card needs a larger array bound, a larger loop
        ' bound and another block like these.
        If pile(43) = 1 Then
            ' PictureBox62 takes the last value the loop wrote, so the array's upper bound, the
            ' loop bound and this final block must all refer to slot 43.
            PictureBox62.Location = New Point(300, 351)
        ElseIf pile(43) = 2 Then
            PictureBox62.Location = New Point(402, 351)
        ElseIf pile(43) = 3 Then
            PictureBox62.Location = New Point(501, 351)
        Else
            ' Any slot value outside 1 to 3 reaches this arm and puts the card at the rightmost
            ' spot, x 596.
            pile(43) = 4
            PictureBox62.Location = New Point(596, 351)
        End If
    End Sub
End Class
