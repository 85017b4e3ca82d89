Partial Public Class Jogo
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Inserts the finished round into two 15-row high-score tables held in text boxes on the
    ''' Recordes form. One table is ranked by attempts (W) and the other by elapsed time (TempoSeg),
    ''' lower first in both. Each row is three parallel boxes: a name, a time text and an attempt
    ''' count. The two tables are updated independently, so a round can enter one and miss the
    ''' other. A result not strictly below row 15 leaves that table unchanged.
    ''' </summary>
    Sub Arruma()
        ' An array declared with upper bound 15 has 16 elements. Index 0 is never used, so indices
        ' 1 to 15 match the control suffixes.
        Dim Rentnt(15) As Integer
        ' Seconds for each row of the time table, filled by the position-based parse further down.
        ' As with Rentnt, index 0 stays at 0 and is never compared.
        Dim Rentns(15) As Integer
        ' Time strings for the time table, one per row. Empty boxes become "99:99" before parsing,
        ' so Mid always has five characters to read from a blank row.
        Dim TR(15) As String

        ' An empty attempts box reads as 11. An empty row therefore ranks below any result of 10
        ' or fewer attempts, and the first empty row takes the next such result. All fifteen
        ' values are read before any box changes, so every comparison sees the table as it was
        ' before this round. Text that is not numeric makes the implicit conversion to Integer
        ' throw.
        Rentnt(15) = IIf(Recordes.NTTent15.Text = "", 11, Recordes.NTTent15.Text)
        ' Reading from row 15 up to row 1 has no effect on the result. No box is written until
        ' every value is captured, and the comparisons below start from row 1.
        Rentnt(14) = IIf(Recordes.NTTent14.Text = "", 11, Recordes.NTTent14.Text)
        Rentnt(13) = IIf(Recordes.NTTent13.Text = "", 11, Recordes.NTTent13.Text)
        Rentnt(12) = IIf(Recordes.NTTent12.Text = "", 11, Recordes.NTTent12.Text)
        Rentnt(11) = IIf(Recordes.NTTent11.Text = "", 11, Recordes.NTTent11.Text)
        Rentnt(10) = IIf(Recordes.NTTent10.Text = "", 11, Recordes.NTTent10.Text)
        Rentnt(9) = IIf(Recordes.NTTent9.Text = "", 11, Recordes.NTTent9.Text)
        Rentnt(8) = IIf(Recordes.NTTent8.Text = "", 11, Recordes.NTTent8.Text)
        Rentnt(7) = IIf(Recordes.NTTent7.Text = "", 11, Recordes.NTTent7.Text)
        Rentnt(6) = IIf(Recordes.NTTent6.Text = "", 11, Recordes.NTTent6.Text)
        Rentnt(5) = IIf(Recordes.NTTent5.Text = "", 11, Recordes.NTTent5.Text)
        Rentnt(4) = IIf(Recordes.NTTent4.Text = "", 11, Recordes.NTTent4.Text)
        Rentnt(3) = IIf(Recordes.NTTent3.Text = "", 11, Recordes.NTTent3.Text)
        Rentnt(2) = IIf(Recordes.NTTent2.Text = "", 11, Recordes.NTTent2.Text)
        ' The ElseIf chain stops at the first test that holds. So at most one branch runs, and
        ' each call makes one insertion into this table or none.
        Rentnt(1) = IIf(Recordes.NTTent1.Text = "", 11, Recordes.NTTent1.Text)
        ' The insertion point is the first row whose value is greater than W, which is only
        ' correct while the column stays sorted ascending. The test is strict, so a result equal
        ' to an existing one goes below it and below all its ties, and earlier entries keep their
        ' rank. For example, with rows 5, 7, 7, 9, a result of 7 goes in at row 4 and pushes 9
        ' down to row 5.
        If W < Rentnt(1) Then
            ' Copying runs from row 15 upward so that each box is read before it is overwritten.
            ' In the opposite order, row 1 would be copied into every row below the insertion
            ' point. Whatever was in row 15 is discarded.
            Recordes.NTent15.Text = Recordes.NTent14.Text
            ' Traced on two filled rows: if row 1 holds name A and row 2 holds name B, this block
            ' leaves Nome in row 1, A in row 2 and B in row 3, and the old row 15 name is gone.
            Recordes.NTent14.Text = Recordes.NTent13.Text
            Recordes.NTent13.Text = Recordes.NTent12.Text
            Recordes.NTent12.Text = Recordes.NTent11.Text
            Recordes.NTent11.Text = Recordes.NTent10.Text
            Recordes.NTent10.Text = Recordes.NTent9.Text
            Recordes.NTent9.Text = Recordes.NTent8.Text
            Recordes.NTent8.Text = Recordes.NTent7.Text
            Recordes.NTent7.Text = Recordes.NTent6.Text
            Recordes.NTent6.Text = Recordes.NTent5.Text
            Recordes.NTent5.Text = Recordes.NTent4.Text
            Recordes.NTent4.Text = Recordes.NTent3.Text
            Recordes.NTent3.Text = Recordes.NTent2.Text
            Recordes.NTent2.Text = Recordes.NTent1.Text
            ' Nome is written only after row 1's old name has been copied to row 2. Writing it
            ' before the copies would carry Nome into row 2 as well and lose the previous leader's
            ' name.
            Recordes.NTent1.Text = Nome

            ' The time and count columns shift over exactly the same rows as the names, so each
            ' row keeps its own name, time and count together. Leaving out any of the three blocks
            ' would misalign the rows.
            Recordes.TTent15.Text = Recordes.TTent14.Text
            ' The time boxes of rows 1 to 14 are copied as plain text without parsing, so whatever
            ' they hold moves down unchanged, including an empty string.
            Recordes.TTent14.Text = Recordes.TTent13.Text
            Recordes.TTent13.Text = Recordes.TTent12.Text
            Recordes.TTent12.Text = Recordes.TTent11.Text
            Recordes.TTent11.Text = Recordes.TTent10.Text
            Recordes.TTent10.Text = Recordes.TTent9.Text
            Recordes.TTent9.Text = Recordes.TTent8.Text
            Recordes.TTent8.Text = Recordes.TTent7.Text
            Recordes.TTent7.Text = Recordes.TTent6.Text
            Recordes.TTent6.Text = Recordes.TTent5.Text
            Recordes.TTent5.Text = Recordes.TTent4.Text
            Recordes.TTent4.Text = Recordes.TTent3.Text
            Recordes.TTent3.Text = Recordes.TTent2.Text
            ' Row 1's old time has to reach row 2 before the new time replaces it.
            Recordes.TTent2.Text = Recordes.TTent1.Text
            ' This is the same time text that goes into the time table below, where it is parsed
            ' back by character position.
            Recordes.TTent1.Text = auxtm2 & auxtm1 & ":" & auxts2 & auxts1

            ' The count column is shifted last. The branch was already chosen from Rentnt, the
            ' values captured at the start, so moving these boxes now cannot change the decision
            ' for this call.
            Recordes.NTTent15.Text = Recordes.NTTent14.Text
            Recordes.NTTent14.Text = Recordes.NTTent13.Text
            Recordes.NTTent13.Text = Recordes.NTTent12.Text
            Recordes.NTTent12.Text = Recordes.NTTent11.Text
            Recordes.NTTent11.Text = Recordes.NTTent10.Text
            Recordes.NTTent10.Text = Recordes.NTTent9.Text
            Recordes.NTTent9.Text = Recordes.NTTent8.Text
            Recordes.NTTent8.Text = Recordes.NTTent7.Text
            Recordes.NTTent7.Text = Recordes.NTTent6.Text
            Recordes.NTTent6.Text = Recordes.NTTent5.Text
            Recordes.NTTent5.Text = Recordes.NTTent4.Text
            Recordes.NTTent4.Text = Recordes.NTTent3.Text
            Recordes.NTTent3.Text = Recordes.NTTent2.Text
            ' After this copy, rows 1 and 2 briefly hold the same count until the write that
            ' follows puts the new result in row 1.
            Recordes.NTTent2.Text = Recordes.NTTent1.Text
            ' The count written here is read back and converted to Integer on the next call, so
            ' this box must hold only a number.
            Recordes.NTTent1.Text = W

        ElseIf W < Rentnt(2) Then
            ' Each later branch repeats the same three shifts but stops one row lower, leaving the
            ' rows above the insertion point untouched.
            Recordes.NTent15.Text = Recordes.NTent14.Text
            ' Reached when W is not below row 1 but is below row 2. With row 1 at 3, row 2 at 6
            ' and W = 4, the test 4 < 3 fails and 4 < 6 holds. The round lands in row 2, the old
            ' row 2 moves to row 3, and row 1 keeps its name, time and count.
            Recordes.NTent14.Text = Recordes.NTent13.Text
            Recordes.NTent13.Text = Recordes.NTent12.Text
            Recordes.NTent12.Text = Recordes.NTent11.Text
            Recordes.NTent11.Text = Recordes.NTent10.Text
            Recordes.NTent10.Text = Recordes.NTent9.Text
            Recordes.NTent9.Text = Recordes.NTent8.Text
            Recordes.NTent8.Text = Recordes.NTent7.Text
            Recordes.NTent7.Text = Recordes.NTent6.Text
            Recordes.NTent6.Text = Recordes.NTent5.Text
            Recordes.NTent5.Text = Recordes.NTent4.Text
            Recordes.NTent4.Text = Recordes.NTent3.Text
            Recordes.NTent3.Text = Recordes.NTent2.Text
            ' The old row 2 name already sits in row 3 by now, so replacing it with Nome drops
            ' nothing except the old row 15.
            Recordes.NTent2.Text = Nome

            ' Time text shifts over rows 2 to 15, the same span as the names, so each moved player
            ' keeps their own time.
            Recordes.TTent15.Text = Recordes.TTent14.Text
            Recordes.TTent14.Text = Recordes.TTent13.Text
            Recordes.TTent13.Text = Recordes.TTent12.Text
            Recordes.TTent12.Text = Recordes.TTent11.Text
            Recordes.TTent11.Text = Recordes.TTent10.Text
            Recordes.TTent10.Text = Recordes.TTent9.Text
            Recordes.TTent9.Text = Recordes.TTent8.Text
            Recordes.TTent8.Text = Recordes.TTent7.Text
            Recordes.TTent7.Text = Recordes.TTent6.Text
            Recordes.TTent6.Text = Recordes.TTent5.Text
            Recordes.TTent5.Text = Recordes.TTent4.Text
            Recordes.TTent4.Text = Recordes.TTent3.Text
            Recordes.TTent3.Text = Recordes.TTent2.Text
            ' The new time text is built from the same four values around a colon in every branch.
            ' The chosen row changes only where the text goes, not its form.
            Recordes.TTent2.Text = auxtm2 & auxtm1 & ":" & auxts2 & auxts1

            ' Thirteen copies move counts from rows 2 to 14 into rows 3 to 15, matching the
            ' thirteen name copies and thirteen time copies above.
            Recordes.NTTent15.Text = Recordes.NTTent14.Text
            Recordes.NTTent14.Text = Recordes.NTTent13.Text
            Recordes.NTTent13.Text = Recordes.NTTent12.Text
            Recordes.NTTent12.Text = Recordes.NTTent11.Text
            Recordes.NTTent11.Text = Recordes.NTTent10.Text
            Recordes.NTTent10.Text = Recordes.NTTent9.Text
            Recordes.NTTent9.Text = Recordes.NTTent8.Text
            Recordes.NTTent8.Text = Recordes.NTTent7.Text
            Recordes.NTTent7.Text = Recordes.NTTent6.Text
            Recordes.NTTent6.Text = Recordes.NTTent5.Text
            Recordes.NTTent5.Text = Recordes.NTTent4.Text
            Recordes.NTTent4.Text = Recordes.NTTent3.Text
            Recordes.NTTent3.Text = Recordes.NTTent2.Text
            ' W goes directly under row 1, whose count is at most W because the first test failed.
            ' The old row 2 count, now in row 3, is above W.
            Recordes.NTTent2.Text = W

        ElseIf W < Rentnt(3) Then
            ' Example: rows 1 to 3 hold 2, 4 and 7, and W = 5. The tests 5 < 2 and 5 < 4 fail and
            ' 5 < 7 holds, so the round takes row 3 and the count 7 moves to row 4.
            Recordes.NTent15.Text = Recordes.NTent14.Text
            Recordes.NTent14.Text = Recordes.NTent13.Text
            Recordes.NTent13.Text = Recordes.NTent12.Text
            Recordes.NTent12.Text = Recordes.NTent11.Text
            Recordes.NTent11.Text = Recordes.NTent10.Text
            Recordes.NTent10.Text = Recordes.NTent9.Text
            Recordes.NTent9.Text = Recordes.NTent8.Text
            Recordes.NTent8.Text = Recordes.NTent7.Text
            Recordes.NTent7.Text = Recordes.NTent6.Text
            Recordes.NTent6.Text = Recordes.NTent5.Text
            Recordes.NTent5.Text = Recordes.NTent4.Text
            Recordes.NTent4.Text = Recordes.NTent3.Text
            ' Rows 1 and 2 are not touched; only the names from row 3 downward have moved.
            Recordes.NTent3.Text = Nome

            ' Twelve time copies, rows 3 to 14 into rows 4 to 15, keep the time column level with
            ' the names just shifted.
            Recordes.TTent15.Text = Recordes.TTent14.Text
            Recordes.TTent14.Text = Recordes.TTent13.Text
            Recordes.TTent13.Text = Recordes.TTent12.Text
            Recordes.TTent12.Text = Recordes.TTent11.Text
            Recordes.TTent11.Text = Recordes.TTent10.Text
            Recordes.TTent10.Text = Recordes.TTent9.Text
            Recordes.TTent9.Text = Recordes.TTent8.Text
            Recordes.TTent8.Text = Recordes.TTent7.Text
            Recordes.TTent7.Text = Recordes.TTent6.Text
            Recordes.TTent6.Text = Recordes.TTent5.Text
            Recordes.TTent5.Text = Recordes.TTent4.Text
            Recordes.TTent4.Text = Recordes.TTent3.Text
            ' The new time replaces row 3's text only after that text has been copied to row 4.
            Recordes.TTent3.Text = auxtm2 & auxtm1 & ":" & auxts2 & auxts1

            ' Counts follow the same twelve-copy shift, so row 3's count appears in row 4 as well
            ' until W is written.
            Recordes.NTTent15.Text = Recordes.NTTent14.Text
            Recordes.NTTent14.Text = Recordes.NTTent13.Text
            Recordes.NTTent13.Text = Recordes.NTTent12.Text
            Recordes.NTTent12.Text = Recordes.NTTent11.Text
            Recordes.NTTent11.Text = Recordes.NTTent10.Text
            Recordes.NTTent10.Text = Recordes.NTTent9.Text
            Recordes.NTTent9.Text = Recordes.NTTent8.Text
            Recordes.NTTent8.Text = Recordes.NTTent7.Text
            Recordes.NTTent7.Text = Recordes.NTTent6.Text
            Recordes.NTTent6.Text = Recordes.NTTent5.Text
            Recordes.NTTent5.Text = Recordes.NTTent4.Text
            Recordes.NTTent4.Text = Recordes.NTTent3.Text
            ' Row 2's count is at most W, since its test failed. Row 4 now holds the old row 3
            ' count, which is above W, so an ascending column stays ascending.
            Recordes.NTTent3.Text = W

        ElseIf W < Rentnt(4) Then
            ' Example without ties: rows 1 to 4 hold 1, 2, 4 and 8, and W = 5. Only the fourth
            ' test, 5 < 8, holds, so the round enters at row 4 and 8 moves to row 5.
            Recordes.NTent15.Text = Recordes.NTent14.Text
            Recordes.NTent14.Text = Recordes.NTent13.Text
            Recordes.NTent13.Text = Recordes.NTent12.Text
            Recordes.NTent12.Text = Recordes.NTent11.Text
            Recordes.NTent11.Text = Recordes.NTent10.Text
            Recordes.NTent10.Text = Recordes.NTent9.Text
            Recordes.NTent9.Text = Recordes.NTent8.Text
            Recordes.NTent8.Text = Recordes.NTent7.Text
            Recordes.NTent7.Text = Recordes.NTent6.Text
            Recordes.NTent6.Text = Recordes.NTent5.Text
            Recordes.NTent5.Text = Recordes.NTent4.Text
            ' Rows 1 to 3 keep their names; eleven names moved down before this write.
            Recordes.NTent4.Text = Nome

            ' Time copies cover rows 4 to 14 into rows 5 to 15, the same rows as the names.
            Recordes.TTent15.Text = Recordes.TTent14.Text
            Recordes.TTent14.Text = Recordes.TTent13.Text
            Recordes.TTent13.Text = Recordes.TTent12.Text
            Recordes.TTent12.Text = Recordes.TTent11.Text
            Recordes.TTent11.Text = Recordes.TTent10.Text
            Recordes.TTent10.Text = Recordes.TTent9.Text
            Recordes.TTent9.Text = Recordes.TTent8.Text
            Recordes.TTent8.Text = Recordes.TTent7.Text
            Recordes.TTent7.Text = Recordes.TTent6.Text
            Recordes.TTent6.Text = Recordes.TTent5.Text
            Recordes.TTent5.Text = Recordes.TTent4.Text
            Recordes.TTent4.Text = auxtm2 & auxtm1 & ":" & auxts2 & auxts1

            ' Count copies cover the same eleven rows, so rows 4 to 15 of all three columns move
            ' together.
            Recordes.NTTent15.Text = Recordes.NTTent14.Text
            Recordes.NTTent14.Text = Recordes.NTTent13.Text
            Recordes.NTTent13.Text = Recordes.NTTent12.Text
            Recordes.NTTent12.Text = Recordes.NTTent11.Text
            Recordes.NTTent11.Text = Recordes.NTTent10.Text
            Recordes.NTTent10.Text = Recordes.NTTent9.Text
            Recordes.NTTent9.Text = Recordes.NTTent8.Text
            Recordes.NTTent8.Text = Recordes.NTTent7.Text
            Recordes.NTTent7.Text = Recordes.NTTent6.Text
            Recordes.NTTent6.Text = Recordes.NTTent5.Text
            Recordes.NTTent5.Text = Recordes.NTTent4.Text
            Recordes.NTTent4.Text = W

        ElseIf W < Rentnt(5) Then
            ' With rows 1 to 5 holding 2, 3, 3, 5 and 9 and W = 6, the tests against 2, 3, 3 and 5
            ' fail and 6 < 9 holds. The round becomes row 5 and the old row 5 moves to row 6.
            Recordes.NTent15.Text = Recordes.NTent14.Text
            Recordes.NTent14.Text = Recordes.NTent13.Text
            Recordes.NTent13.Text = Recordes.NTent12.Text
            Recordes.NTent12.Text = Recordes.NTent11.Text
            Recordes.NTent11.Text = Recordes.NTent10.Text
            Recordes.NTent10.Text = Recordes.NTent9.Text
            Recordes.NTent9.Text = Recordes.NTent8.Text
            Recordes.NTent8.Text = Recordes.NTent7.Text
            Recordes.NTent7.Text = Recordes.NTent6.Text
            Recordes.NTent6.Text = Recordes.NTent5.Text
            ' Ten names shift first; rows 1 to 4 stay as they were.
            Recordes.NTent5.Text = Nome

            ' Ten time copies move rows 5 to 14 into rows 6 to 15.
            Recordes.TTent15.Text = Recordes.TTent14.Text
            Recordes.TTent14.Text = Recordes.TTent13.Text
            Recordes.TTent13.Text = Recordes.TTent12.Text
            Recordes.TTent12.Text = Recordes.TTent11.Text
            Recordes.TTent11.Text = Recordes.TTent10.Text
            Recordes.TTent10.Text = Recordes.TTent9.Text
            Recordes.TTent9.Text = Recordes.TTent8.Text
            Recordes.TTent8.Text = Recordes.TTent7.Text
            Recordes.TTent7.Text = Recordes.TTent6.Text
            Recordes.TTent6.Text = Recordes.TTent5.Text
            ' This method never parses the attempts table's time column, so the text written here
            ' affects only what is shown, not any ranking.
            Recordes.TTent5.Text = auxtm2 & auxtm1 & ":" & auxts2 & auxts1

            ' Ten count copies, matching the names and times above.
            Recordes.NTTent15.Text = Recordes.NTTent14.Text
            Recordes.NTTent14.Text = Recordes.NTTent13.Text
            Recordes.NTTent13.Text = Recordes.NTTent12.Text
            Recordes.NTTent12.Text = Recordes.NTTent11.Text
            Recordes.NTTent11.Text = Recordes.NTTent10.Text
            Recordes.NTTent10.Text = Recordes.NTTent9.Text
            Recordes.NTTent9.Text = Recordes.NTTent8.Text
            Recordes.NTTent8.Text = Recordes.NTTent7.Text
            Recordes.NTTent7.Text = Recordes.NTTent6.Text
            Recordes.NTTent6.Text = Recordes.NTTent5.Text
            Recordes.NTTent5.Text = W

        ElseIf W < Rentnt(6) Then
            ' A blank row shows how the default works. If only rows 1 to 5 hold counts, all 10 or
            ' fewer, row 6 reads as 11. W = 10 then fails the first five tests and stops here,
            ' filling the first empty row.
            Recordes.NTent15.Text = Recordes.NTent14.Text
            Recordes.NTent14.Text = Recordes.NTent13.Text
            Recordes.NTent13.Text = Recordes.NTent12.Text
            Recordes.NTent12.Text = Recordes.NTent11.Text
            Recordes.NTent11.Text = Recordes.NTent10.Text
            Recordes.NTent10.Text = Recordes.NTent9.Text
            Recordes.NTent9.Text = Recordes.NTent8.Text
            Recordes.NTent8.Text = Recordes.NTent7.Text
            Recordes.NTent7.Text = Recordes.NTent6.Text
            ' Nine names shift down first. Any of the moved rows may be empty, in which case empty
            ' text is what gets copied.
            Recordes.NTent6.Text = Nome

            ' Time copies for rows 6 to 14, matching the names.
            Recordes.TTent15.Text = Recordes.TTent14.Text
            Recordes.TTent14.Text = Recordes.TTent13.Text
            Recordes.TTent13.Text = Recordes.TTent12.Text
            Recordes.TTent12.Text = Recordes.TTent11.Text
            Recordes.TTent11.Text = Recordes.TTent10.Text
            Recordes.TTent10.Text = Recordes.TTent9.Text
            Recordes.TTent9.Text = Recordes.TTent8.Text
            Recordes.TTent8.Text = Recordes.TTent7.Text
            Recordes.TTent7.Text = Recordes.TTent6.Text
            Recordes.TTent6.Text = auxtm2 & auxtm1 & ":" & auxts2 & auxts1

            ' Count copies for rows 6 to 14. An empty count box moved here still reads as 11 on
            ' the next call.
            Recordes.NTTent15.Text = Recordes.NTTent14.Text
            Recordes.NTTent14.Text = Recordes.NTTent13.Text
            Recordes.NTTent13.Text = Recordes.NTTent12.Text
            Recordes.NTTent12.Text = Recordes.NTTent11.Text
            Recordes.NTTent11.Text = Recordes.NTTent10.Text
            Recordes.NTTent10.Text = Recordes.NTTent9.Text
            Recordes.NTTent9.Text = Recordes.NTTent8.Text
            Recordes.NTTent8.Text = Recordes.NTTent7.Text
            Recordes.NTTent7.Text = Recordes.NTTent6.Text
            Recordes.NTTent6.Text = W

        ElseIf W < Rentnt(7) Then
            ' With row 6 at 6, row 7 at 8 and W = 7, an ascending table makes the first six tests
            ' fail, since W is at least each of those counts. Then 7 < 8 holds and places the
            ' round at row 7.
            Recordes.NTent15.Text = Recordes.NTent14.Text
            Recordes.NTent14.Text = Recordes.NTent13.Text
            Recordes.NTent13.Text = Recordes.NTent12.Text
            Recordes.NTent12.Text = Recordes.NTent11.Text
            Recordes.NTent11.Text = Recordes.NTent10.Text
            Recordes.NTent10.Text = Recordes.NTent9.Text
            Recordes.NTent9.Text = Recordes.NTent8.Text
            Recordes.NTent8.Text = Recordes.NTent7.Text
            ' Eight names have shifted, and the first copy overwrote row 15's old name.
            Recordes.NTent7.Text = Nome

            ' Eight time copies, rows 7 to 14 into rows 8 to 15.
            Recordes.TTent15.Text = Recordes.TTent14.Text
            Recordes.TTent14.Text = Recordes.TTent13.Text
            Recordes.TTent13.Text = Recordes.TTent12.Text
            Recordes.TTent12.Text = Recordes.TTent11.Text
            Recordes.TTent11.Text = Recordes.TTent10.Text
            Recordes.TTent10.Text = Recordes.TTent9.Text
            Recordes.TTent9.Text = Recordes.TTent8.Text
            Recordes.TTent8.Text = Recordes.TTent7.Text
            Recordes.TTent7.Text = auxtm2 & auxtm1 & ":" & auxts2 & auxts1

            ' Eight count copies, keeping this column in step with the two above.
            Recordes.NTTent15.Text = Recordes.NTTent14.Text
            Recordes.NTTent14.Text = Recordes.NTTent13.Text
            Recordes.NTTent13.Text = Recordes.NTTent12.Text
            Recordes.NTTent12.Text = Recordes.NTTent11.Text
            Recordes.NTTent11.Text = Recordes.NTTent10.Text
            Recordes.NTTent10.Text = Recordes.NTTent9.Text
            Recordes.NTTent9.Text = Recordes.NTTent8.Text
            Recordes.NTTent8.Text = Recordes.NTTent7.Text
            Recordes.NTTent7.Text = W

        ElseIf W < Rentnt(8) Then
            ' Row 8 takes the round when W is at least row 7's count and below row 8's. With rows
            ' 7 and 8 holding 6 and 9, any W of 6, 7 or 8 lands here.
            Recordes.NTent15.Text = Recordes.NTent14.Text
            Recordes.NTent14.Text = Recordes.NTent13.Text
            Recordes.NTent13.Text = Recordes.NTent12.Text
            Recordes.NTent12.Text = Recordes.NTent11.Text
            Recordes.NTent11.Text = Recordes.NTent10.Text
            Recordes.NTent10.Text = Recordes.NTent9.Text
            Recordes.NTent9.Text = Recordes.NTent8.Text
            ' Seven name copies come before this write; rows 1 to 7 are untouched.
            Recordes.NTent8.Text = Nome

            ' Seven time copies, rows 8 to 14.
            Recordes.TTent15.Text = Recordes.TTent14.Text
            Recordes.TTent14.Text = Recordes.TTent13.Text
            Recordes.TTent13.Text = Recordes.TTent12.Text
            Recordes.TTent12.Text = Recordes.TTent11.Text
            Recordes.TTent11.Text = Recordes.TTent10.Text
            Recordes.TTent10.Text = Recordes.TTent9.Text
            Recordes.TTent9.Text = Recordes.TTent8.Text
            Recordes.TTent8.Text = auxtm2 & auxtm1 & ":" & auxts2 & auxts1

            ' Seven count copies, keeping all three columns aligned from row 8 down.
            Recordes.NTTent15.Text = Recordes.NTTent14.Text
            Recordes.NTTent14.Text = Recordes.NTTent13.Text
            Recordes.NTTent13.Text = Recordes.NTTent12.Text
            Recordes.NTTent12.Text = Recordes.NTTent11.Text
            Recordes.NTTent11.Text = Recordes.NTTent10.Text
            Recordes.NTTent10.Text = Recordes.NTTent9.Text
            Recordes.NTTent9.Text = Recordes.NTTent8.Text
            Recordes.NTTent8.Text = W

        ElseIf W < Rentnt(9) Then
            ' Tie at the boundary: rows 8 and 9 hold 5 and 8, and W = 5. W equals row 8, so that
            ' strict test fails. Then 5 < 8 passes, and the round lands just below the tied entry.
            Recordes.NTent15.Text = Recordes.NTent14.Text
            Recordes.NTent14.Text = Recordes.NTent13.Text
            Recordes.NTent13.Text = Recordes.NTent12.Text
            Recordes.NTent12.Text = Recordes.NTent11.Text
            Recordes.NTent11.Text = Recordes.NTent10.Text
            Recordes.NTent10.Text = Recordes.NTent9.Text
            ' Six names shift before this write.
            Recordes.NTent9.Text = Nome

            ' Six time copies, rows 9 to 14.
            Recordes.TTent15.Text = Recordes.TTent14.Text
            Recordes.TTent14.Text = Recordes.TTent13.Text
            Recordes.TTent13.Text = Recordes.TTent12.Text
            Recordes.TTent12.Text = Recordes.TTent11.Text
            Recordes.TTent11.Text = Recordes.TTent10.Text
            Recordes.TTent10.Text = Recordes.TTent9.Text
            Recordes.TTent9.Text = auxtm2 & auxtm1 & ":" & auxts2 & auxts1

            ' Six count copies, rows 9 to 14.
            Recordes.NTTent15.Text = Recordes.NTTent14.Text
            Recordes.NTTent14.Text = Recordes.NTTent13.Text
            Recordes.NTTent13.Text = Recordes.NTTent12.Text
            Recordes.NTTent12.Text = Recordes.NTTent11.Text
            Recordes.NTTent11.Text = Recordes.NTTent10.Text
            Recordes.NTTent10.Text = Recordes.NTTent9.Text
            Recordes.NTTent9.Text = W

        ElseIf W < Rentnt(10) Then
            ' A W of 11 or more lands here only if row 10 holds a count above it. A blank row 10
            ' reads as 11, and 11 < 11 fails, so such a W passes over empty rows.
            Recordes.NTent15.Text = Recordes.NTent14.Text
            Recordes.NTent14.Text = Recordes.NTent13.Text
            Recordes.NTent13.Text = Recordes.NTent12.Text
            Recordes.NTent12.Text = Recordes.NTent11.Text
            Recordes.NTent11.Text = Recordes.NTent10.Text
            ' Five names move, rows 10 to 14 into rows 11 to 15.
            Recordes.NTent10.Text = Nome

            ' Five time copies, matching the names.
            Recordes.TTent15.Text = Recordes.TTent14.Text
            Recordes.TTent14.Text = Recordes.TTent13.Text
            Recordes.TTent13.Text = Recordes.TTent12.Text
            Recordes.TTent12.Text = Recordes.TTent11.Text
            Recordes.TTent11.Text = Recordes.TTent10.Text
            Recordes.TTent10.Text = auxtm2 & auxtm1 & ":" & auxts2 & auxts1

            ' Five count copies, matching the names and times.
            Recordes.NTTent15.Text = Recordes.NTTent14.Text
            Recordes.NTTent14.Text = Recordes.NTTent13.Text
            Recordes.NTTent13.Text = Recordes.NTTent12.Text
            Recordes.NTTent12.Text = Recordes.NTTent11.Text
            Recordes.NTTent11.Text = Recordes.NTTent10.Text
            Recordes.NTTent10.Text = W

        ElseIf W < Rentnt(11) Then
            ' Only rows 11 to 15 change. With row 10 at 7, row 11 at 10 and W = 9, the first ten
            ' tests fail and 9 < 10 holds.
            Recordes.NTent15.Text = Recordes.NTent14.Text
            Recordes.NTent14.Text = Recordes.NTent13.Text
            Recordes.NTent13.Text = Recordes.NTent12.Text
            Recordes.NTent12.Text = Recordes.NTent11.Text
            ' Four name copies come first; rows 1 to 10 stay in place.
            Recordes.NTent11.Text = Nome

            ' Four time copies, rows 11 to 14.
            Recordes.TTent15.Text = Recordes.TTent14.Text
            Recordes.TTent14.Text = Recordes.TTent13.Text
            Recordes.TTent13.Text = Recordes.TTent12.Text
            Recordes.TTent12.Text = Recordes.TTent11.Text
            Recordes.TTent11.Text = auxtm2 & auxtm1 & ":" & auxts2 & auxts1

            ' Four count copies, rows 11 to 14.
            Recordes.NTTent15.Text = Recordes.NTTent14.Text
            Recordes.NTTent14.Text = Recordes.NTTent13.Text
            Recordes.NTTent13.Text = Recordes.NTTent12.Text
            Recordes.NTTent12.Text = Recordes.NTTent11.Text
            Recordes.NTTent11.Text = W

        ElseIf W < Rentnt(12) Then
            ' Only rows 12 to 15 change. If they are all blank and row 11 is at 9, W = 10 lands
            ' here, and the blank rows move down as empty text.
            Recordes.NTent15.Text = Recordes.NTent14.Text
            Recordes.NTent14.Text = Recordes.NTent13.Text
            Recordes.NTent13.Text = Recordes.NTent12.Text
            ' Three name copies come before this write.
            Recordes.NTent12.Text = Nome

            ' Three time copies, rows 12 to 14.
            Recordes.TTent15.Text = Recordes.TTent14.Text
            Recordes.TTent14.Text = Recordes.TTent13.Text
            Recordes.TTent13.Text = Recordes.TTent12.Text
            Recordes.TTent12.Text = auxtm2 & auxtm1 & ":" & auxts2 & auxts1

            ' Three count copies, rows 12 to 14.
            Recordes.NTTent15.Text = Recordes.NTTent14.Text
            Recordes.NTTent14.Text = Recordes.NTTent13.Text
            Recordes.NTTent13.Text = Recordes.NTTent12.Text
            Recordes.NTTent12.Text = W

        ElseIf W < Rentnt(13) Then
            ' Only rows 13, 14 and 15 change. Two copies per column move rows 13 and 14 down.
            Recordes.NTent15.Text = Recordes.NTent14.Text
            Recordes.NTent14.Text = Recordes.NTent13.Text
            ' Row 13 receives Nome after its old name has moved to row 14.
            Recordes.NTent13.Text = Nome

            ' Two time copies, rows 13 and 14.
            Recordes.TTent15.Text = Recordes.TTent14.Text
            Recordes.TTent14.Text = Recordes.TTent13.Text
            Recordes.TTent13.Text = auxtm2 & auxtm1 & ":" & auxts2 & auxts1

            ' Two count copies, rows 13 and 14.
            Recordes.NTTent15.Text = Recordes.NTTent14.Text
            Recordes.NTTent14.Text = Recordes.NTTent13.Text
            Recordes.NTTent13.Text = W

        ElseIf W < Rentnt(14) Then
            ' One copy per column moves row 14 to row 15, and the old row 15 is lost.
            Recordes.NTent15.Text = Recordes.NTent14.Text
            Recordes.NTent14.Text = Nome

            ' The single time copy pairs with the single name copy above.
            Recordes.TTent15.Text = Recordes.TTent14.Text
            Recordes.TTent14.Text = auxtm2 & auxtm1 & ":" & auxts2 & auxts1

            ' This is the single count copy. With it, rows 14 and 15 of all three columns have
            ' moved together.
            Recordes.NTTent15.Text = Recordes.NTTent14.Text
            Recordes.NTTent14.Text = W

        ElseIf W < Rentnt(15) Then
            ' At row 15 nothing shifts; the new result simply overwrites the last entry.
            Recordes.NTent15.Text = Nome

            ' No copy comes before this write, so the old row 15 time is replaced directly along
            ' with its name.
            Recordes.TTent15.Text = auxtm2 & auxtm1 & ":" & auxts2 & auxts1

            ' The count joins the name and time written above, so row 15 stays a complete entry in
            ' all three columns.
            Recordes.NTTent15.Text = W
        End If


        ' An empty time box reads as "99:99", which the conversion below turns into 6039 seconds,
        ' so any round under that fills the first empty row. These boxes are read after the
        ' attempts table has already changed. The two tables use separate controls, though, so
        ' neither update can affect the other's values.
        TR(1) = IIf(Recordes.TTempo1.Text = "", "99:99", Recordes.TTempo1.Text)
        ' Unlike the attempts read, these rows are read from 1 to 15. The order still makes no
        ' difference, because every value is captured before the time table is written.
        TR(2) = IIf(Recordes.TTempo2.Text = "", "99:99", Recordes.TTempo2.Text)
        TR(3) = IIf(Recordes.TTempo3.Text = "", "99:99", Recordes.TTempo3.Text)
        TR(4) = IIf(Recordes.TTempo4.Text = "", "99:99", Recordes.TTempo4.Text)
        TR(5) = IIf(Recordes.TTempo5.Text = "", "99:99", Recordes.TTempo5.Text)
        TR(6) = IIf(Recordes.TTempo6.Text = "", "99:99", Recordes.TTempo6.Text)
        TR(7) = IIf(Recordes.TTempo7.Text = "", "99:99", Recordes.TTempo7.Text)
        TR(8) = IIf(Recordes.TTempo8.Text = "", "99:99", Recordes.TTempo8.Text)
        TR(9) = IIf(Recordes.TTempo9.Text = "", "99:99", Recordes.TTempo9.Text)
        TR(10) = IIf(Recordes.TTempo10.Text = "", "99:99", Recordes.TTempo10.Text)
        TR(11) = IIf(Recordes.TTempo11.Text = "", "99:99", Recordes.TTempo11.Text)
        TR(12) = IIf(Recordes.TTempo12.Text = "", "99:99", Recordes.TTempo12.Text)
        TR(13) = IIf(Recordes.TTempo13.Text = "", "99:99", Recordes.TTempo13.Text)
        TR(14) = IIf(Recordes.TTempo14.Text = "", "99:99", Recordes.TTempo14.Text)
        ' From here on every TR element is non-empty, so a blank row never reaches the parse. Only
        ' stored text outside the five-character layout can make it fail.
        TR(15) = IIf(Recordes.TTempo15.Text = "", "99:99", Recordes.TTempo15.Text)

        ' Converts "mm:ss" to seconds by character position: tens of minutes times 600, units of
        ' minutes times 60, tens of seconds times 10, plus units of seconds. For example, "12:34"
        ' gives 600 + 120 + 30 + 4 = 754. The colon at position 3 is skipped. Any text shorter
        ' than five characters, or with a non-digit at positions 1, 2, 4 or 5, makes the implicit
        ' numeric conversion throw. The layout caps a stored time at 99 minutes.
        Rentns(1) = (((Mid(TR(1), 1, 1) * 600) + (Mid(TR(1), 2, 1) * 60) + (Mid(TR(1), 4, 1) * 10)) + (Mid(TR(1), 5, 1)))
        ' Mid returns a one-character String. Multiplying it by a number converts it implicitly,
        ' and the final + adds numerically because its left side is already a number. For "05:07"
        ' the sum is 0 + 300 + 0 + 7 = 307.
        Rentns(2) = (((Mid(TR(2), 1, 1) * 600) + (Mid(TR(2), 2, 1) * 60) + (Mid(TR(2), 4, 1) * 10)) + (Mid(TR(2), 5, 1)))
        Rentns(3) = (((Mid(TR(3), 1, 1) * 600) + (Mid(TR(3), 2, 1) * 60) + (Mid(TR(3), 4, 1) * 10)) + (Mid(TR(3), 5, 1)))
        Rentns(4) = (((Mid(TR(4), 1, 1) * 600) + (Mid(TR(4), 2, 1) * 60) + (Mid(TR(4), 4, 1) * 10)) + (Mid(TR(4), 5, 1)))
        Rentns(5) = (((Mid(TR(5), 1, 1) * 600) + (Mid(TR(5), 2, 1) * 60) + (Mid(TR(5), 4, 1) * 10)) + (Mid(TR(5), 5, 1)))
        ' "03:20" traced: 0 × 600 + 3 × 60 + 2 × 10 + 0 = 200 seconds. Minutes and seconds
        ' collapse into one number, so rows compare correctly whatever their split.
        Rentns(6) = (((Mid(TR(6), 1, 1) * 600) + (Mid(TR(6), 2, 1) * 60) + (Mid(TR(6), 4, 1) * 10)) + (Mid(TR(6), 5, 1)))
        Rentns(7) = (((Mid(TR(7), 1, 1) * 600) + (Mid(TR(7), 2, 1) * 60) + (Mid(TR(7), 4, 1) * 10)) + (Mid(TR(7), 5, 1)))
        Rentns(8) = (((Mid(TR(8), 1, 1) * 600) + (Mid(TR(8), 2, 1) * 60) + (Mid(TR(8), 4, 1) * 10)) + (Mid(TR(8), 5, 1)))
        ' The seconds pair is read as written. Text like "00:75" parses to 75, the same value as
        ' "01:15".
        Rentns(9) = (((Mid(TR(9), 1, 1) * 600) + (Mid(TR(9), 2, 1) * 60) + (Mid(TR(9), 4, 1) * 10)) + (Mid(TR(9), 5, 1)))
        Rentns(10) = (((Mid(TR(10), 1, 1) * 600) + (Mid(TR(10), 2, 1) * 60) + (Mid(TR(10), 4, 1) * 10)) + (Mid(TR(10), 5, 1)))
        Rentns(11) = (((Mid(TR(11), 1, 1) * 600) + (Mid(TR(11), 2, 1) * 60) + (Mid(TR(11), 4, 1) * 10)) + (Mid(TR(11), 5, 1)))
        Rentns(12) = (((Mid(TR(12), 1, 1) * 600) + (Mid(TR(12), 2, 1) * 60) + (Mid(TR(12), 4, 1) * 10)) + (Mid(TR(12), 5, 1)))
        Rentns(13) = (((Mid(TR(13), 1, 1) * 600) + (Mid(TR(13), 2, 1) * 60) + (Mid(TR(13), 4, 1) * 10)) + (Mid(TR(13), 5, 1)))
        Rentns(14) = (((Mid(TR(14), 1, 1) * 600) + (Mid(TR(14), 2, 1) * 60) + (Mid(TR(14), 4, 1) * 10)) + (Mid(TR(14), 5, 1)))
        ' Row 15's seconds decide whether the round enters the time table at all. For a blank row
        ' 15, that threshold is the 6039 from "99:99".
        Rentns(15) = (((Mid(TR(15), 1, 1) * 600) + (Mid(TR(15), 2, 1) * 60) + (Mid(TR(15), 4, 1) * 10)) + (Mid(TR(15), 5, 1)))

        ' This uses the same insertion rule as the attempts table, but compares TempoSeg against
        ' the parsed seconds, so TempoSeg has to be on that same seconds scale. A time equal to an
        ' existing one goes below it.
        If TempoSeg < Rentns(1) Then
            ' The shift runs bottom-up as in the attempts table, and the old row 15 is lost.
            Recordes.NTempo15.Text = Recordes.NTempo14.Text
            ' With row 1 at "02:10" (130 seconds) and TempoSeg = 95, the first test holds. The
            ' round becomes the fastest and every existing row moves down by one.
            Recordes.NTempo14.Text = Recordes.NTempo13.Text
            Recordes.NTempo13.Text = Recordes.NTempo12.Text
            Recordes.NTempo12.Text = Recordes.NTempo11.Text
            Recordes.NTempo11.Text = Recordes.NTempo10.Text
            Recordes.NTempo10.Text = Recordes.NTempo9.Text
            Recordes.NTempo9.Text = Recordes.NTempo8.Text
            Recordes.NTempo8.Text = Recordes.NTempo7.Text
            Recordes.NTempo7.Text = Recordes.NTempo6.Text
            Recordes.NTempo6.Text = Recordes.NTempo5.Text
            Recordes.NTempo5.Text = Recordes.NTempo4.Text
            Recordes.NTempo4.Text = Recordes.NTempo3.Text
            Recordes.NTempo3.Text = Recordes.NTempo2.Text
            Recordes.NTempo2.Text = Recordes.NTempo1.Text
            ' Nome is written after row 1's old name reaches row 2. Reversing these two steps
            ' would leave Nome in both rows.
            Recordes.NTempo1.Text = Nome

            ' The time text column moves in the same bottom-up order. Ranking in this table comes
            ' from this text, so each copied string keeps its rank on the next call.
            Recordes.TTempo15.Text = Recordes.TTempo14.Text
            Recordes.TTempo14.Text = Recordes.TTempo13.Text
            Recordes.TTempo13.Text = Recordes.TTempo12.Text
            Recordes.TTempo12.Text = Recordes.TTempo11.Text
            Recordes.TTempo11.Text = Recordes.TTempo10.Text
            Recordes.TTempo10.Text = Recordes.TTempo9.Text
            Recordes.TTempo9.Text = Recordes.TTempo8.Text
            Recordes.TTempo8.Text = Recordes.TTempo7.Text
            Recordes.TTempo7.Text = Recordes.TTempo6.Text
            Recordes.TTempo6.Text = Recordes.TTempo5.Text
            Recordes.TTempo5.Text = Recordes.TTempo4.Text
            Recordes.TTempo4.Text = Recordes.TTempo3.Text
            Recordes.TTempo3.Text = Recordes.TTempo2.Text
            ' Row 2 now holds the previous fastest time, which is above TempoSeg since the first
            ' test held. The column therefore stays ascending once row 1 is written.
            Recordes.TTempo2.Text = Recordes.TTempo1.Text
            ' Only this text is stored, not TempoSeg. The next call ranks this row by reparsing
            ' the text, so the text must keep the two-character, colon, two-character layout that
            ' the parser above reads by position.
            Recordes.TTempo1.Text = auxtm2 & auxtm1 & ":" & auxts2 & auxts1

            ' In this table the counts are only shifted and shown. Nothing in this method parses
            ' these boxes, so their text has no effect on the ranking.
            Recordes.NTTempo15.Text = Recordes.NTTempo14.Text
            Recordes.NTTempo14.Text = Recordes.NTTempo13.Text
            Recordes.NTTempo13.Text = Recordes.NTTempo12.Text
            Recordes.NTTempo12.Text = Recordes.NTTempo11.Text
            Recordes.NTTempo11.Text = Recordes.NTTempo10.Text
            Recordes.NTTempo10.Text = Recordes.NTTempo9.Text
            Recordes.NTTempo9.Text = Recordes.NTTempo8.Text
            Recordes.NTTempo8.Text = Recordes.NTTempo7.Text
            Recordes.NTTempo7.Text = Recordes.NTTempo6.Text
            Recordes.NTTempo6.Text = Recordes.NTTempo5.Text
            Recordes.NTTempo5.Text = Recordes.NTTempo4.Text
            Recordes.NTTempo4.Text = Recordes.NTTempo3.Text
            Recordes.NTTempo3.Text = Recordes.NTTempo2.Text
            Recordes.NTTempo2.Text = Recordes.NTTempo1.Text
            ' The time table also records the attempt count, just as the attempts table records
            ' the time.
            Recordes.NTTempo1.Text = W

        ElseIf TempoSeg < Rentns(2) Then
            ' With rows 1 and 2 at "01:30" (90 s) and "02:00" (120 s) and TempoSeg = 100, the test
            ' 100 < 90 fails and 100 < 120 holds. The round takes row 2.
            Recordes.NTempo15.Text = Recordes.NTempo14.Text
            Recordes.NTempo14.Text = Recordes.NTempo13.Text
            Recordes.NTempo13.Text = Recordes.NTempo12.Text
            Recordes.NTempo12.Text = Recordes.NTempo11.Text
            Recordes.NTempo11.Text = Recordes.NTempo10.Text
            Recordes.NTempo10.Text = Recordes.NTempo9.Text
            Recordes.NTempo9.Text = Recordes.NTempo8.Text
            Recordes.NTempo8.Text = Recordes.NTempo7.Text
            Recordes.NTempo7.Text = Recordes.NTempo6.Text
            Recordes.NTempo6.Text = Recordes.NTempo5.Text
            Recordes.NTempo5.Text = Recordes.NTempo4.Text
            Recordes.NTempo4.Text = Recordes.NTempo3.Text
            Recordes.NTempo3.Text = Recordes.NTempo2.Text
            ' Row 1 keeps its entry; thirteen names moved down before this write.
            Recordes.NTempo2.Text = Nome

            ' Thirteen time copies, rows 2 to 14, keep each name beside its own time.
            Recordes.TTempo15.Text = Recordes.TTempo14.Text
            Recordes.TTempo14.Text = Recordes.TTempo13.Text
            Recordes.TTempo13.Text = Recordes.TTempo12.Text
            Recordes.TTempo12.Text = Recordes.TTempo11.Text
            Recordes.TTempo11.Text = Recordes.TTempo10.Text
            Recordes.TTempo10.Text = Recordes.TTempo9.Text
            Recordes.TTempo9.Text = Recordes.TTempo8.Text
            Recordes.TTempo8.Text = Recordes.TTempo7.Text
            Recordes.TTempo7.Text = Recordes.TTempo6.Text
            Recordes.TTempo6.Text = Recordes.TTempo5.Text
            Recordes.TTempo5.Text = Recordes.TTempo4.Text
            Recordes.TTempo4.Text = Recordes.TTempo3.Text
            Recordes.TTempo3.Text = Recordes.TTempo2.Text
            Recordes.TTempo2.Text = auxtm2 & auxtm1 & ":" & auxts2 & auxts1

            ' Thirteen count copies keep the third column in step with the names and times.
            Recordes.NTTempo15.Text = Recordes.NTTempo14.Text
            Recordes.NTTempo14.Text = Recordes.NTTempo13.Text
            Recordes.NTTempo13.Text = Recordes.NTTempo12.Text
            Recordes.NTTempo12.Text = Recordes.NTTempo11.Text
            Recordes.NTTempo11.Text = Recordes.NTTempo10.Text
            Recordes.NTTempo10.Text = Recordes.NTTempo9.Text
            Recordes.NTTempo9.Text = Recordes.NTTempo8.Text
            Recordes.NTTempo8.Text = Recordes.NTTempo7.Text
            Recordes.NTTempo7.Text = Recordes.NTTempo6.Text
            Recordes.NTTempo6.Text = Recordes.NTTempo5.Text
            Recordes.NTTempo5.Text = Recordes.NTTempo4.Text
            Recordes.NTTempo4.Text = Recordes.NTTempo3.Text
            Recordes.NTTempo3.Text = Recordes.NTTempo2.Text
            Recordes.NTTempo2.Text = W

        ElseIf TempoSeg < Rentns(3) Then
            ' Tie example: rows 2 and 3 hold "00:45" (45 s) and "01:15" (75 s), and TempoSeg = 45.
            ' It equals row 2 and fails the strict test there. Then 45 < 75 holds, so the round
            ' lands in row 3, below the equal time.
            Recordes.NTempo15.Text = Recordes.NTempo14.Text
            Recordes.NTempo14.Text = Recordes.NTempo13.Text
            Recordes.NTempo13.Text = Recordes.NTempo12.Text
            Recordes.NTempo12.Text = Recordes.NTempo11.Text
            Recordes.NTempo11.Text = Recordes.NTempo10.Text
            Recordes.NTempo10.Text = Recordes.NTempo9.Text
            Recordes.NTempo9.Text = Recordes.NTempo8.Text
            Recordes.NTempo8.Text = Recordes.NTempo7.Text
            Recordes.NTempo7.Text = Recordes.NTempo6.Text
            Recordes.NTempo6.Text = Recordes.NTempo5.Text
            Recordes.NTempo5.Text = Recordes.NTempo4.Text
            Recordes.NTempo4.Text = Recordes.NTempo3.Text
            ' Rows 1 and 2 are untouched; twelve name copies came first.
            Recordes.NTempo3.Text = Nome

            ' Twelve time copies, rows 3 to 14.
            Recordes.TTempo15.Text = Recordes.TTempo14.Text
            Recordes.TTempo14.Text = Recordes.TTempo13.Text
            Recordes.TTempo13.Text = Recordes.TTempo12.Text
            Recordes.TTempo12.Text = Recordes.TTempo11.Text
            Recordes.TTempo11.Text = Recordes.TTempo10.Text
            Recordes.TTempo10.Text = Recordes.TTempo9.Text
            Recordes.TTempo9.Text = Recordes.TTempo8.Text
            Recordes.TTempo8.Text = Recordes.TTempo7.Text
            Recordes.TTempo7.Text = Recordes.TTempo6.Text
            Recordes.TTempo6.Text = Recordes.TTempo5.Text
            Recordes.TTempo5.Text = Recordes.TTempo4.Text
            Recordes.TTempo4.Text = Recordes.TTempo3.Text
            Recordes.TTempo3.Text = auxtm2 & auxtm1 & ":" & auxts2 & auxts1

            ' Twelve count copies, rows 3 to 14.
            Recordes.NTTempo15.Text = Recordes.NTTempo14.Text
            Recordes.NTTempo14.Text = Recordes.NTTempo13.Text
            Recordes.NTTempo13.Text = Recordes.NTTempo12.Text
            Recordes.NTTempo12.Text = Recordes.NTTempo11.Text
            Recordes.NTTempo11.Text = Recordes.NTTempo10.Text
            Recordes.NTTempo10.Text = Recordes.NTTempo9.Text
            Recordes.NTTempo9.Text = Recordes.NTTempo8.Text
            Recordes.NTTempo8.Text = Recordes.NTTempo7.Text
            Recordes.NTTempo7.Text = Recordes.NTTempo6.Text
            Recordes.NTTempo6.Text = Recordes.NTTempo5.Text
            Recordes.NTTempo5.Text = Recordes.NTTempo4.Text
            Recordes.NTTempo4.Text = Recordes.NTTempo3.Text
            Recordes.NTTempo3.Text = W

        ElseIf TempoSeg < Rentns(4) Then
            ' With rows 3 and 4 at "02:30" (150 s) and "04:00" (240 s), any TempoSeg from 150 to
            ' 239 lands in row 4.
            Recordes.NTempo15.Text = Recordes.NTempo14.Text
            Recordes.NTempo14.Text = Recordes.NTempo13.Text
            Recordes.NTempo13.Text = Recordes.NTempo12.Text
            Recordes.NTempo12.Text = Recordes.NTempo11.Text
            Recordes.NTempo11.Text = Recordes.NTempo10.Text
            Recordes.NTempo10.Text = Recordes.NTempo9.Text
            Recordes.NTempo9.Text = Recordes.NTempo8.Text
            Recordes.NTempo8.Text = Recordes.NTempo7.Text
            Recordes.NTempo7.Text = Recordes.NTempo6.Text
            Recordes.NTempo6.Text = Recordes.NTempo5.Text
            Recordes.NTempo5.Text = Recordes.NTempo4.Text
            ' Eleven name copies come before this write.
            Recordes.NTempo4.Text = Nome

            ' Eleven time copies, rows 4 to 14.
            Recordes.TTempo15.Text = Recordes.TTempo14.Text
            Recordes.TTempo14.Text = Recordes.TTempo13.Text
            Recordes.TTempo13.Text = Recordes.TTempo12.Text
            Recordes.TTempo12.Text = Recordes.TTempo11.Text
            Recordes.TTempo11.Text = Recordes.TTempo10.Text
            Recordes.TTempo10.Text = Recordes.TTempo9.Text
            Recordes.TTempo9.Text = Recordes.TTempo8.Text
            Recordes.TTempo8.Text = Recordes.TTempo7.Text
            Recordes.TTempo7.Text = Recordes.TTempo6.Text
            Recordes.TTempo6.Text = Recordes.TTempo5.Text
            Recordes.TTempo5.Text = Recordes.TTempo4.Text
            Recordes.TTempo4.Text = auxtm2 & auxtm1 & ":" & auxts2 & auxts1

            ' Eleven count copies, rows 4 to 14.
            Recordes.NTTempo15.Text = Recordes.NTTempo14.Text
            Recordes.NTTempo14.Text = Recordes.NTTempo13.Text
            Recordes.NTTempo13.Text = Recordes.NTTempo12.Text
            Recordes.NTTempo12.Text = Recordes.NTTempo11.Text
            Recordes.NTTempo11.Text = Recordes.NTTempo10.Text
            Recordes.NTTempo10.Text = Recordes.NTTempo9.Text
            Recordes.NTTempo9.Text = Recordes.NTTempo8.Text
            Recordes.NTTempo8.Text = Recordes.NTTempo7.Text
            Recordes.NTTempo7.Text = Recordes.NTTempo6.Text
            Recordes.NTTempo6.Text = Recordes.NTTempo5.Text
            Recordes.NTTempo5.Text = Recordes.NTTempo4.Text
            Recordes.NTTempo4.Text = W

        ElseIf TempoSeg < Rentns(5) Then
            ' A blank row shows the default. If rows 1 to 4 hold times no longer than 330 seconds
            ' and row 5 is empty, row 5 parses to 6039. A 330-second round, shown as "05:30", then
            ' lands here as the first empty row.
            Recordes.NTempo15.Text = Recordes.NTempo14.Text
            Recordes.NTempo14.Text = Recordes.NTempo13.Text
            Recordes.NTempo13.Text = Recordes.NTempo12.Text
            Recordes.NTempo12.Text = Recordes.NTempo11.Text
            Recordes.NTempo11.Text = Recordes.NTempo10.Text
            Recordes.NTempo10.Text = Recordes.NTempo9.Text
            Recordes.NTempo9.Text = Recordes.NTempo8.Text
            Recordes.NTempo8.Text = Recordes.NTempo7.Text
            Recordes.NTempo7.Text = Recordes.NTempo6.Text
            Recordes.NTempo6.Text = Recordes.NTempo5.Text
            ' Ten name copies come first; rows 1 to 4 are kept.
            Recordes.NTempo5.Text = Nome

            ' Ten time copies, rows 5 to 14.
            Recordes.TTempo15.Text = Recordes.TTempo14.Text
            Recordes.TTempo14.Text = Recordes.TTempo13.Text
            Recordes.TTempo13.Text = Recordes.TTempo12.Text
            Recordes.TTempo12.Text = Recordes.TTempo11.Text
            Recordes.TTempo11.Text = Recordes.TTempo10.Text
            Recordes.TTempo10.Text = Recordes.TTempo9.Text
            Recordes.TTempo9.Text = Recordes.TTempo8.Text
            Recordes.TTempo8.Text = Recordes.TTempo7.Text
            Recordes.TTempo7.Text = Recordes.TTempo6.Text
            Recordes.TTempo6.Text = Recordes.TTempo5.Text
            Recordes.TTempo5.Text = auxtm2 & auxtm1 & ":" & auxts2 & auxts1

            ' Ten count copies, rows 5 to 14.
            Recordes.NTTempo15.Text = Recordes.NTTempo14.Text
            Recordes.NTTempo14.Text = Recordes.NTTempo13.Text
            Recordes.NTTempo13.Text = Recordes.NTTempo12.Text
            Recordes.NTTempo12.Text = Recordes.NTTempo11.Text
            Recordes.NTTempo11.Text = Recordes.NTTempo10.Text
            Recordes.NTTempo10.Text = Recordes.NTTempo9.Text
            Recordes.NTTempo9.Text = Recordes.NTTempo8.Text
            Recordes.NTTempo8.Text = Recordes.NTTempo7.Text
            Recordes.NTTempo7.Text = Recordes.NTTempo6.Text
            Recordes.NTTempo6.Text = Recordes.NTTempo5.Text
            Recordes.NTTempo5.Text = W

        ElseIf TempoSeg < Rentns(6) Then
            ' Row 6 takes the round when TempoSeg is at least row 5's seconds and below row 6's.
            ' With "07:00" (420 s) in row 5 and "12:00" (720 s) in row 6, TempoSeg = 600 lands
            ' here.
            Recordes.NTempo15.Text = Recordes.NTempo14.Text
            Recordes.NTempo14.Text = Recordes.NTempo13.Text
            Recordes.NTempo13.Text = Recordes.NTempo12.Text
            Recordes.NTempo12.Text = Recordes.NTempo11.Text
            Recordes.NTempo11.Text = Recordes.NTempo10.Text
            Recordes.NTempo10.Text = Recordes.NTempo9.Text
            Recordes.NTempo9.Text = Recordes.NTempo8.Text
            Recordes.NTempo8.Text = Recordes.NTempo7.Text
            Recordes.NTempo7.Text = Recordes.NTempo6.Text
            ' Nine name copies come before this write.
            Recordes.NTempo6.Text = Nome

            ' Nine time copies, rows 6 to 14.
            Recordes.TTempo15.Text = Recordes.TTempo14.Text
            Recordes.TTempo14.Text = Recordes.TTempo13.Text
            Recordes.TTempo13.Text = Recordes.TTempo12.Text
            Recordes.TTempo12.Text = Recordes.TTempo11.Text
            Recordes.TTempo11.Text = Recordes.TTempo10.Text
            Recordes.TTempo10.Text = Recordes.TTempo9.Text
            Recordes.TTempo9.Text = Recordes.TTempo8.Text
            Recordes.TTempo8.Text = Recordes.TTempo7.Text
            Recordes.TTempo7.Text = Recordes.TTempo6.Text
            Recordes.TTempo6.Text = auxtm2 & auxtm1 & ":" & auxts2 & auxts1

            ' Nine count copies, rows 6 to 14.
            Recordes.NTTempo15.Text = Recordes.NTTempo14.Text
            Recordes.NTTempo14.Text = Recordes.NTTempo13.Text
            Recordes.NTTempo13.Text = Recordes.NTTempo12.Text
            Recordes.NTTempo12.Text = Recordes.NTTempo11.Text
            Recordes.NTTempo11.Text = Recordes.NTTempo10.Text
            Recordes.NTTempo10.Text = Recordes.NTTempo9.Text
            Recordes.NTTempo9.Text = Recordes.NTTempo8.Text
            Recordes.NTTempo8.Text = Recordes.NTTempo7.Text
            Recordes.NTTempo7.Text = Recordes.NTTempo6.Text
            Recordes.NTTempo6.Text = W

        ElseIf TempoSeg < Rentns(7) Then
            ' Suppose row 7 holds "09:59", parsed as 540 + 50 + 9 = 599. A TempoSeg of 599 fails
            ' that test and moves on to row 8. A value of 598 or less, but at least row 6's
            ' seconds, lands here.
            Recordes.NTempo15.Text = Recordes.NTempo14.Text
            Recordes.NTempo14.Text = Recordes.NTempo13.Text
            Recordes.NTempo13.Text = Recordes.NTempo12.Text
            Recordes.NTempo12.Text = Recordes.NTempo11.Text
            Recordes.NTempo11.Text = Recordes.NTempo10.Text
            Recordes.NTempo10.Text = Recordes.NTempo9.Text
            Recordes.NTempo9.Text = Recordes.NTempo8.Text
            Recordes.NTempo8.Text = Recordes.NTempo7.Text
            ' Eight name copies come first.
            Recordes.NTempo7.Text = Nome

            ' Eight time copies, rows 7 to 14.
            Recordes.TTempo15.Text = Recordes.TTempo14.Text
            Recordes.TTempo14.Text = Recordes.TTempo13.Text
            Recordes.TTempo13.Text = Recordes.TTempo12.Text
            Recordes.TTempo12.Text = Recordes.TTempo11.Text
            Recordes.TTempo11.Text = Recordes.TTempo10.Text
            Recordes.TTempo10.Text = Recordes.TTempo9.Text
            Recordes.TTempo9.Text = Recordes.TTempo8.Text
            Recordes.TTempo8.Text = Recordes.TTempo7.Text
            Recordes.TTempo7.Text = auxtm2 & auxtm1 & ":" & auxts2 & auxts1

            ' Eight count copies, rows 7 to 14.
            Recordes.NTTempo15.Text = Recordes.NTTempo14.Text
            Recordes.NTTempo14.Text = Recordes.NTTempo13.Text
            Recordes.NTTempo13.Text = Recordes.NTTempo12.Text
            Recordes.NTTempo12.Text = Recordes.NTTempo11.Text
            Recordes.NTTempo11.Text = Recordes.NTTempo10.Text
            Recordes.NTTempo10.Text = Recordes.NTTempo9.Text
            Recordes.NTTempo9.Text = Recordes.NTTempo8.Text
            Recordes.NTTempo8.Text = Recordes.NTTempo7.Text
            Recordes.NTTempo7.Text = W

        ElseIf TempoSeg < Rentns(8) Then
            ' With row 8 at "15:00" (600 + 300 = 900 s), TempoSeg must be below 900 and at least
            ' row 7's seconds to land here.
            Recordes.NTempo15.Text = Recordes.NTempo14.Text
            Recordes.NTempo14.Text = Recordes.NTempo13.Text
            Recordes.NTempo13.Text = Recordes.NTempo12.Text
            Recordes.NTempo12.Text = Recordes.NTempo11.Text
            Recordes.NTempo11.Text = Recordes.NTempo10.Text
            Recordes.NTempo10.Text = Recordes.NTempo9.Text
            Recordes.NTempo9.Text = Recordes.NTempo8.Text
            ' Seven name copies come before this write.
            Recordes.NTempo8.Text = Nome

            ' Seven time copies, rows 8 to 14.
            Recordes.TTempo15.Text = Recordes.TTempo14.Text
            Recordes.TTempo14.Text = Recordes.TTempo13.Text
            Recordes.TTempo13.Text = Recordes.TTempo12.Text
            Recordes.TTempo12.Text = Recordes.TTempo11.Text
            Recordes.TTempo11.Text = Recordes.TTempo10.Text
            Recordes.TTempo10.Text = Recordes.TTempo9.Text
            Recordes.TTempo9.Text = Recordes.TTempo8.Text
            Recordes.TTempo8.Text = auxtm2 & auxtm1 & ":" & auxts2 & auxts1

            ' Seven count copies, rows 8 to 14.
            Recordes.NTTempo15.Text = Recordes.NTTempo14.Text
            Recordes.NTTempo14.Text = Recordes.NTTempo13.Text
            Recordes.NTTempo13.Text = Recordes.NTTempo12.Text
            Recordes.NTTempo12.Text = Recordes.NTTempo11.Text
            Recordes.NTTempo11.Text = Recordes.NTTempo10.Text
            Recordes.NTTempo10.Text = Recordes.NTTempo9.Text
            Recordes.NTTempo9.Text = Recordes.NTTempo8.Text
            Recordes.NTTempo8.Text = W

        ElseIf TempoSeg < Rentns(9) Then
            ' Only rows 9 to 15 change. With row 9 at "20:10" (1200 + 0 + 10 + 0 = 1210 s) and row
            ' 8 at 900, a 1000-second round lands here.
            Recordes.NTempo15.Text = Recordes.NTempo14.Text
            Recordes.NTempo14.Text = Recordes.NTempo13.Text
            Recordes.NTempo13.Text = Recordes.NTempo12.Text
            Recordes.NTempo12.Text = Recordes.NTempo11.Text
            Recordes.NTempo11.Text = Recordes.NTempo10.Text
            Recordes.NTempo10.Text = Recordes.NTempo9.Text
            ' Six name copies come before this write.
            Recordes.NTempo9.Text = Nome

            ' Six time copies, rows 9 to 14.
            Recordes.TTempo15.Text = Recordes.TTempo14.Text
            Recordes.TTempo14.Text = Recordes.TTempo13.Text
            Recordes.TTempo13.Text = Recordes.TTempo12.Text
            Recordes.TTempo12.Text = Recordes.TTempo11.Text
            Recordes.TTempo11.Text = Recordes.TTempo10.Text
            Recordes.TTempo10.Text = Recordes.TTempo9.Text
            Recordes.TTempo9.Text = auxtm2 & auxtm1 & ":" & auxts2 & auxts1

            ' Six count copies, rows 9 to 14.
            Recordes.NTTempo15.Text = Recordes.NTTempo14.Text
            Recordes.NTTempo14.Text = Recordes.NTTempo13.Text
            Recordes.NTTempo13.Text = Recordes.NTTempo12.Text
            Recordes.NTTempo12.Text = Recordes.NTTempo11.Text
            Recordes.NTTempo11.Text = Recordes.NTTempo10.Text
            Recordes.NTTempo10.Text = Recordes.NTTempo9.Text
            Recordes.NTTempo9.Text = W

        ElseIf TempoSeg < Rentns(10) Then
            ' A TempoSeg of 6039 or more passes over blank rows, since 6039 < 6039 fails. It lands
            ' here only if row 10 holds a parsed time above it.
            Recordes.NTempo15.Text = Recordes.NTempo14.Text
            Recordes.NTempo14.Text = Recordes.NTempo13.Text
            Recordes.NTempo13.Text = Recordes.NTempo12.Text
            Recordes.NTempo12.Text = Recordes.NTempo11.Text
            Recordes.NTempo11.Text = Recordes.NTempo10.Text
            ' Five name copies come before this write.
            Recordes.NTempo10.Text = Nome

            ' Five time copies, rows 10 to 14.
            Recordes.TTempo15.Text = Recordes.TTempo14.Text
            Recordes.TTempo14.Text = Recordes.TTempo13.Text
            Recordes.TTempo13.Text = Recordes.TTempo12.Text
            Recordes.TTempo12.Text = Recordes.TTempo11.Text
            Recordes.TTempo11.Text = Recordes.TTempo10.Text
            Recordes.TTempo10.Text = auxtm2 & auxtm1 & ":" & auxts2 & auxts1

            ' Five count copies, rows 10 to 14.
            Recordes.NTTempo15.Text = Recordes.NTTempo14.Text
            Recordes.NTTempo14.Text = Recordes.NTTempo13.Text
            Recordes.NTTempo13.Text = Recordes.NTTempo12.Text
            Recordes.NTTempo12.Text = Recordes.NTTempo11.Text
            Recordes.NTTempo11.Text = Recordes.NTTempo10.Text
            Recordes.NTTempo10.Text = W

        ElseIf TempoSeg < Rentns(11) Then
            ' With row 10 at "20:10" (1210 s) and row 11 at "30:00" (1800 s), a round of 1210 to
            ' 1799 seconds lands here.
            Recordes.NTempo15.Text = Recordes.NTempo14.Text
            Recordes.NTempo14.Text = Recordes.NTempo13.Text
            Recordes.NTempo13.Text = Recordes.NTempo12.Text
            Recordes.NTempo12.Text = Recordes.NTempo11.Text
            ' Four name copies come before this write.
            Recordes.NTempo11.Text = Nome

            ' Four time copies, rows 11 to 14.
            Recordes.TTempo15.Text = Recordes.TTempo14.Text
            Recordes.TTempo14.Text = Recordes.TTempo13.Text
            Recordes.TTempo13.Text = Recordes.TTempo12.Text
            Recordes.TTempo12.Text = Recordes.TTempo11.Text
            Recordes.TTempo11.Text = auxtm2 & auxtm1 & ":" & auxts2 & auxts1

            ' Four count copies, rows 11 to 14.
            Recordes.NTTempo15.Text = Recordes.NTTempo14.Text
            Recordes.NTTempo14.Text = Recordes.NTTempo13.Text
            Recordes.NTTempo13.Text = Recordes.NTTempo12.Text
            Recordes.NTTempo12.Text = Recordes.NTTempo11.Text
            Recordes.NTTempo11.Text = W

        ElseIf TempoSeg < Rentns(12) Then
            ' Only rows 12 to 15 change. If they are all blank and row 11 is at 1800 seconds, a
            ' 2700-second round ("45:00") fails the first eleven tests and fills row 12.
            Recordes.NTempo15.Text = Recordes.NTempo14.Text
            Recordes.NTempo14.Text = Recordes.NTempo13.Text
            Recordes.NTempo13.Text = Recordes.NTempo12.Text
            ' Three name copies come before this write.
            Recordes.NTempo12.Text = Nome

            ' Three time copies, rows 12 to 14.
            Recordes.TTempo15.Text = Recordes.TTempo14.Text
            Recordes.TTempo14.Text = Recordes.TTempo13.Text
            Recordes.TTempo13.Text = Recordes.TTempo12.Text
            Recordes.TTempo12.Text = auxtm2 & auxtm1 & ":" & auxts2 & auxts1

            ' Three count copies, rows 12 to 14.
            Recordes.NTTempo15.Text = Recordes.NTTempo14.Text
            Recordes.NTTempo14.Text = Recordes.NTTempo13.Text
            Recordes.NTTempo13.Text = Recordes.NTTempo12.Text
            Recordes.NTTempo12.Text = W

        ElseIf TempoSeg < Rentns(13) Then
            ' Two copies per column move rows 13 and 14 down; rows 1 to 12 stay.
            Recordes.NTempo15.Text = Recordes.NTempo14.Text
            Recordes.NTempo14.Text = Recordes.NTempo13.Text
            ' Row 13 gets Nome after its old name has moved to row 14.
            Recordes.NTempo13.Text = Nome

            ' Two time copies, rows 13 and 14.
            Recordes.TTempo15.Text = Recordes.TTempo14.Text
            Recordes.TTempo14.Text = Recordes.TTempo13.Text
            Recordes.TTempo13.Text = auxtm2 & auxtm1 & ":" & auxts2 & auxts1

            ' Two count copies, rows 13 and 14.
            Recordes.NTTempo15.Text = Recordes.NTTempo14.Text
            Recordes.NTTempo14.Text = Recordes.NTTempo13.Text
            Recordes.NTTempo13.Text = W

        ElseIf TempoSeg < Rentns(14) Then
            ' One copy per column moves row 14 to row 15, dropping the old row 15.
            Recordes.NTempo15.Text = Recordes.NTempo14.Text
            Recordes.NTempo14.Text = Nome

            ' The single time copy pairs with the single name copy above.
            Recordes.TTempo15.Text = Recordes.TTempo14.Text
            Recordes.TTempo14.Text = auxtm2 & auxtm1 & ":" & auxts2 & auxts1

            ' This is the single count copy. Rows 14 and 15 of all three columns have now moved
            ' together.
            Recordes.NTTempo15.Text = Recordes.NTTempo14.Text
            Recordes.NTTempo14.Text = W

        ElseIf TempoSeg < Rentns(15) Then
            ' At row 15 the new result overwrites the last entry without shifting. A TempoSeg not
            ' below row 15's seconds leaves this table unchanged.
            Recordes.NTempo15.Text = Nome

            ' No copy comes before this write, so the old row 15 time is replaced along with its
            ' name.
            Recordes.TTempo15.Text = auxtm2 & auxtm1 & ":" & auxts2 & auxts1

            ' The count completes the row 15 entry, written together with the name and time above.
            Recordes.NTTempo15.Text = W
        End If
    End Sub
End Class
