' Matches the form's subject rows to a subject count s from 0 to 12. Rows 1 through s get their A
' and B raw-score and score boxes enabled. Rows s+1 through 12 get those boxes disabled and their
' raw score, score, marks and position boxes emptied. Text already in rows 1 through s is never
' touched, so lowering and then raising the count keeps the kept rows' entries while the dropped
' rows come back empty. Every branch advances myProgressBar between groups of work, and any s
' outside 0 to 12 matches no branch and changes nothing.
Partial Public Class frmAssessment
    Inherits Form

    '=== Prepare_SubjectFields ===============================================
    Private Sub Prepare_SubjectFields(ByVal s As Integer)

        ' With s = 0 no row stays active: all 24 raw-score boxes and all 24 score boxes end
        ' disabled, and all 72 boxes this method manages (six per row across 12 rows) are emptied,
        ' including the marks and position columns.
        If s = 0 Then
            ' Disabling a box does not empty it, so the clears further down are still needed;
            ' without them a locked box would keep showing values left from an earlier, larger
            ' count.
            Me.txtS1_ScoreA.Enabled = False : Me.txtS1_ScoreB.Enabled = False
            Me.txtS2_ScoreA.Enabled = False : Me.txtS2_ScoreB.Enabled = False
            Me.txtS3_ScoreA.Enabled = False : Me.txtS3_ScoreB.Enabled = False
            Me.txtS4_ScoreA.Enabled = False : Me.txtS4_ScoreB.Enabled = False
            Me.txtS5_ScoreA.Enabled = False : Me.txtS5_ScoreB.Enabled = False
            Me.txtS6_ScoreA.Enabled = False : Me.txtS6_ScoreB.Enabled = False
            Me.txtS7_ScoreA.Enabled = False : Me.txtS7_ScoreB.Enabled = False
            Me.txtS8_ScoreA.Enabled = False : Me.txtS8_ScoreB.Enabled = False
            Me.txtS9_ScoreA.Enabled = False : Me.txtS9_ScoreB.Enabled = False
            Me.txtS10_ScoreA.Enabled = False : Me.txtS10_ScoreB.Enabled = False
            Me.txtS11_ScoreA.Enabled = False : Me.txtS11_ScoreB.Enabled = False
            Me.txtS12_ScoreA.Enabled = False : Me.txtS12_ScoreB.Enabled = False
            ' Raw-score boxes get the same treatment as score boxes; the A and B boxes of a row
            ' are switched together, here and in every other branch.
            Me.txtS1_RawScoreA.Enabled = False : Me.txtS1_RawScoreB.Enabled = False
            Me.txtS2_RawScoreA.Enabled = False : Me.txtS2_RawScoreB.Enabled = False
            Me.txtS3_RawScoreA.Enabled = False : Me.txtS3_RawScoreB.Enabled = False
            Me.txtS4_RawScoreA.Enabled = False : Me.txtS4_RawScoreB.Enabled = False
            Me.txtS5_RawScoreA.Enabled = False : Me.txtS5_RawScoreB.Enabled = False
            Me.txtS6_RawScoreA.Enabled = False : Me.txtS6_RawScoreB.Enabled = False
            Me.txtS7_RawScoreA.Enabled = False : Me.txtS7_RawScoreB.Enabled = False
            Me.txtS8_RawScoreA.Enabled = False : Me.txtS8_RawScoreB.Enabled = False
            Me.txtS9_RawScoreA.Enabled = False : Me.txtS9_RawScoreB.Enabled = False
            Me.txtS10_RawScoreA.Enabled = False : Me.txtS10_RawScoreB.Enabled = False
            Me.txtS11_RawScoreA.Enabled = False : Me.txtS11_RawScoreB.Enabled = False
            Me.txtS12_RawScoreA.Enabled = False : Me.txtS12_RawScoreB.Enabled = False

            ' Every raw-score box is emptied, not just the ones above a cutoff, because with a
            ' count of zero there is no row whose entries are kept.
            Me.txtS1_RawScoreA.Clear() : Me.txtS1_RawScoreB.Clear()
            Me.txtS2_RawScoreA.Clear() : Me.txtS2_RawScoreB.Clear()
            Me.txtS3_RawScoreA.Clear() : Me.txtS3_RawScoreB.Clear()
            Me.txtS4_RawScoreA.Clear() : Me.txtS4_RawScoreB.Clear()
            Me.txtS5_RawScoreA.Clear() : Me.txtS5_RawScoreB.Clear()
            Me.txtS6_RawScoreA.Clear() : Me.txtS6_RawScoreB.Clear()
            Me.txtS7_RawScoreA.Clear() : Me.txtS7_RawScoreB.Clear()
            Me.txtS8_RawScoreA.Clear() : Me.txtS8_RawScoreB.Clear()
            Me.txtS9_RawScoreA.Clear() : Me.txtS9_RawScoreB.Clear()
            Me.txtS10_RawScoreA.Clear() : Me.txtS10_RawScoreB.Clear()
            Me.txtS11_RawScoreA.Clear() : Me.txtS11_RawScoreB.Clear()
            Me.txtS12_RawScoreA.Clear() : Me.txtS12_RawScoreB.Clear()

            ' First of two progress steps in this branch; the raw-score clearing runs before it
            ' and the score clearing after it.
            myProgressBar.PerformStep()

            ' Score boxes are emptied in the same row order as the raw scores; TextBox.Clear
            ' raises TextChanged only for boxes whose text actually changes, so rows that were
            ' already empty raise no event.
            Me.txtS1_ScoreA.Clear() : Me.txtS1_ScoreB.Clear()
            Me.txtS2_ScoreA.Clear() : Me.txtS2_ScoreB.Clear()
            Me.txtS3_ScoreA.Clear() : Me.txtS3_ScoreB.Clear()
            Me.txtS4_ScoreA.Clear() : Me.txtS4_ScoreB.Clear()
            Me.txtS5_ScoreA.Clear() : Me.txtS5_ScoreB.Clear()
            Me.txtS6_ScoreA.Clear() : Me.txtS6_ScoreB.Clear()
            Me.txtS7_ScoreA.Clear() : Me.txtS7_ScoreB.Clear()
            Me.txtS8_ScoreA.Clear() : Me.txtS8_ScoreB.Clear()
            Me.txtS9_ScoreA.Clear() : Me.txtS9_ScoreB.Clear()
            Me.txtS10_ScoreA.Clear() : Me.txtS10_ScoreB.Clear()
            Me.txtS11_ScoreA.Clear() : Me.txtS11_ScoreB.Clear()
            Me.txtS12_ScoreA.Clear() : Me.txtS12_ScoreB.Clear()

            ' Second and last progress step for s = 0; the marks and position clearing below runs
            ' after it, so the bar has stopped advancing before those boxes are emptied.
            myProgressBar.PerformStep()

            ' Marks boxes are only emptied: no branch of this method changes their Enabled state,
            ' so it leaves whether a user can type in them exactly as it found it.
            Me.txtS1_Marks.Clear() : Me.txtS2_Marks.Clear() : Me.txtS3_Marks.Clear()
            Me.txtS4_Marks.Clear() : Me.txtS5_Marks.Clear() : Me.txtS6_Marks.Clear()
            Me.txtS7_Marks.Clear() : Me.txtS8_Marks.Clear() : Me.txtS9_Marks.Clear()
            Me.txtS10_Marks.Clear() : Me.txtS11_Marks.Clear() : Me.txtS12_Marks.Clear()

            ' Position boxes follow the same rule as marks: emptied for every row here, never
            ' enabled or disabled by this method.
            Me.txtS1_Position.Clear() : Me.txtS2_Position.Clear() : Me.txtS3_Position.Clear()
            Me.txtS4_Position.Clear() : Me.txtS5_Position.Clear() : Me.txtS6_Position.Clear()
            Me.txtS7_Position.Clear() : Me.txtS8_Position.Clear() : Me.txtS9_Position.Clear()
            Me.txtS10_Position.Clear() : Me.txtS11_Position.Clear() : Me.txtS12_Position.Clear()

        ElseIf s = 1 Then
            ' s = 1 keeps only row 1 active; row 1 is set to True explicitly because an earlier
            ' call with s = 0 may have disabled it, and rows 2 to 12 are set to False because a
            ' call with a larger s may have left them enabled.
            Me.txtS1_RawScoreA.Enabled = True : Me.txtS1_RawScoreB.Enabled = True
            Me.txtS2_RawScoreA.Enabled = False : Me.txtS2_RawScoreB.Enabled = False
            Me.txtS3_RawScoreA.Enabled = False : Me.txtS3_RawScoreB.Enabled = False
            Me.txtS4_RawScoreA.Enabled = False : Me.txtS4_RawScoreB.Enabled = False
            Me.txtS5_RawScoreA.Enabled = False : Me.txtS5_RawScoreB.Enabled = False
            Me.txtS6_RawScoreA.Enabled = False : Me.txtS6_RawScoreB.Enabled = False
            Me.txtS7_RawScoreA.Enabled = False : Me.txtS7_RawScoreB.Enabled = False
            Me.txtS8_RawScoreA.Enabled = False : Me.txtS8_RawScoreB.Enabled = False
            Me.txtS9_RawScoreA.Enabled = False : Me.txtS9_RawScoreB.Enabled = False
            Me.txtS10_RawScoreA.Enabled = False : Me.txtS10_RawScoreB.Enabled = False
            Me.txtS11_RawScoreA.Enabled = False : Me.txtS11_RawScoreB.Enabled = False
            Me.txtS12_RawScoreA.Enabled = False : Me.txtS12_RawScoreB.Enabled = False

            ' Rows 2 to 12 lose their raw scores; row 1 is not in this list, so a raw score typed
            ' into row 1 before the count changed survives the call.
            Me.txtS2_RawScoreA.Clear() : Me.txtS2_RawScoreB.Clear()
            Me.txtS3_RawScoreA.Clear() : Me.txtS3_RawScoreB.Clear()
            Me.txtS4_RawScoreA.Clear() : Me.txtS4_RawScoreB.Clear()
            Me.txtS5_RawScoreA.Clear() : Me.txtS5_RawScoreB.Clear()
            Me.txtS6_RawScoreA.Clear() : Me.txtS6_RawScoreB.Clear()
            Me.txtS7_RawScoreA.Clear() : Me.txtS7_RawScoreB.Clear()
            Me.txtS8_RawScoreA.Clear() : Me.txtS8_RawScoreB.Clear()
            Me.txtS9_RawScoreA.Clear() : Me.txtS9_RawScoreB.Clear()
            Me.txtS10_RawScoreA.Clear() : Me.txtS10_RawScoreB.Clear()
            Me.txtS11_RawScoreA.Clear() : Me.txtS11_RawScoreB.Clear()
            Me.txtS12_RawScoreA.Clear() : Me.txtS12_RawScoreB.Clear()

            ' Marks for rows 2 to 12 are emptied before the first progress step, while positions
            ' are emptied only after the second; row 1's marks are kept, like its raw scores.
            Me.txtS2_Marks.Clear() : Me.txtS3_Marks.Clear()
            Me.txtS4_Marks.Clear() : Me.txtS5_Marks.Clear() : Me.txtS6_Marks.Clear()
            Me.txtS7_Marks.Clear() : Me.txtS8_Marks.Clear() : Me.txtS9_Marks.Clear()
            Me.txtS10_Marks.Clear() : Me.txtS11_Marks.Clear() : Me.txtS12_Marks.Clear()

            ' First progress step of the s = 1 branch, which advances the bar three times in all.
            myProgressBar.PerformStep()

            ' Row 1's score boxes are set apart from its raw-score boxes, but both end in the same
            ' state, so for any s from 0 to 12 a row's raw and score columns are either both
            ' editable or both locked when the method returns.
            Me.txtS1_ScoreA.Enabled = True : Me.txtS1_ScoreB.Enabled = True
            Me.txtS2_ScoreA.Enabled = False : Me.txtS2_ScoreB.Enabled = False
            Me.txtS3_ScoreA.Enabled = False : Me.txtS3_ScoreB.Enabled = False
            Me.txtS4_ScoreA.Enabled = False : Me.txtS4_ScoreB.Enabled = False
            Me.txtS5_ScoreA.Enabled = False : Me.txtS5_ScoreB.Enabled = False
            Me.txtS6_ScoreA.Enabled = False : Me.txtS6_ScoreB.Enabled = False
            Me.txtS7_ScoreA.Enabled = False : Me.txtS7_ScoreB.Enabled = False
            Me.txtS8_ScoreA.Enabled = False : Me.txtS8_ScoreB.Enabled = False
            Me.txtS9_ScoreA.Enabled = False : Me.txtS9_ScoreB.Enabled = False
            Me.txtS10_ScoreA.Enabled = False : Me.txtS10_ScoreB.Enabled = False
            Me.txtS11_ScoreA.Enabled = False : Me.txtS11_ScoreB.Enabled = False
            Me.txtS12_ScoreA.Enabled = False : Me.txtS12_ScoreB.Enabled = False

            ' Second progress step, between enabling the score boxes and emptying the dropped
            ' rows' scores.
            myProgressBar.PerformStep()

            ' Score boxes of rows 2 to 12 are emptied after being disabled above; row 1's scores
            ' stay as they were.
            Me.txtS2_ScoreA.Clear() : Me.txtS2_ScoreB.Clear()
            Me.txtS3_ScoreA.Clear() : Me.txtS3_ScoreB.Clear()
            Me.txtS4_ScoreA.Clear() : Me.txtS4_ScoreB.Clear()
            Me.txtS5_ScoreA.Clear() : Me.txtS5_ScoreB.Clear()
            Me.txtS6_ScoreA.Clear() : Me.txtS6_ScoreB.Clear()
            Me.txtS7_ScoreA.Clear() : Me.txtS7_ScoreB.Clear()
            Me.txtS8_ScoreA.Clear() : Me.txtS8_ScoreB.Clear()
            Me.txtS9_ScoreA.Clear() : Me.txtS9_ScoreB.Clear()
            Me.txtS10_ScoreA.Clear() : Me.txtS10_ScoreB.Clear()
            Me.txtS11_ScoreA.Clear() : Me.txtS11_ScoreB.Clear()
            Me.txtS12_ScoreA.Clear() : Me.txtS12_ScoreB.Clear()

            ' Positions for rows 2 to 12 are emptied; in this branch the marks and positions are
            ' cleared on opposite sides of two progress steps rather than together.
            Me.txtS2_Position.Clear() : Me.txtS3_Position.Clear()
            Me.txtS4_Position.Clear() : Me.txtS5_Position.Clear() : Me.txtS6_Position.Clear()
            Me.txtS7_Position.Clear() : Me.txtS8_Position.Clear() : Me.txtS9_Position.Clear()
            Me.txtS10_Position.Clear() : Me.txtS11_Position.Clear() : Me.txtS12_Position.Clear()

            ' Third progress step; with s = 1 the bar moves three times, so anything that sizes
            ' myProgressBar per call must allow for that.
            myProgressBar.PerformStep()

        ElseIf s = 2 Then
            ' s = 2 activates rows 1 and 2. Example: after a call with s = 5, rows 3 to 5 still
            ' hold text; this branch disables and empties them while rows 1 and 2 keep their
            ' entries.
            Me.txtS1_RawScoreA.Enabled = True : Me.txtS1_RawScoreB.Enabled = True
            Me.txtS2_RawScoreA.Enabled = True : Me.txtS2_RawScoreB.Enabled = True
            Me.txtS3_RawScoreA.Enabled = False : Me.txtS3_RawScoreB.Enabled = False
            Me.txtS4_RawScoreA.Enabled = False : Me.txtS4_RawScoreB.Enabled = False
            Me.txtS5_RawScoreA.Enabled = False : Me.txtS5_RawScoreB.Enabled = False
            Me.txtS6_RawScoreA.Enabled = False : Me.txtS6_RawScoreB.Enabled = False
            Me.txtS7_RawScoreA.Enabled = False : Me.txtS7_RawScoreB.Enabled = False
            Me.txtS8_RawScoreA.Enabled = False : Me.txtS8_RawScoreB.Enabled = False
            Me.txtS9_RawScoreA.Enabled = False : Me.txtS9_RawScoreB.Enabled = False
            Me.txtS10_RawScoreA.Enabled = False : Me.txtS10_RawScoreB.Enabled = False
            Me.txtS11_RawScoreA.Enabled = False : Me.txtS11_RawScoreB.Enabled = False
            Me.txtS12_RawScoreA.Enabled = False : Me.txtS12_RawScoreB.Enabled = False


            ' Raw scores from row 3 upward are emptied; each branch from s = 1 to s = 11 starts
            ' its clearing one row past the last active row.
            Me.txtS3_RawScoreA.Clear() : Me.txtS3_RawScoreB.Clear()
            Me.txtS4_RawScoreA.Clear() : Me.txtS4_RawScoreB.Clear()
            Me.txtS5_RawScoreA.Clear() : Me.txtS5_RawScoreB.Clear()
            Me.txtS6_RawScoreA.Clear() : Me.txtS6_RawScoreB.Clear()
            Me.txtS7_RawScoreA.Clear() : Me.txtS7_RawScoreB.Clear()
            Me.txtS8_RawScoreA.Clear() : Me.txtS8_RawScoreB.Clear()
            Me.txtS9_RawScoreA.Clear() : Me.txtS9_RawScoreB.Clear()
            Me.txtS10_RawScoreA.Clear() : Me.txtS10_RawScoreB.Clear()
            Me.txtS11_RawScoreA.Clear() : Me.txtS11_RawScoreB.Clear()
            Me.txtS12_RawScoreA.Clear() : Me.txtS12_RawScoreB.Clear()


            ' Score boxes of rows 1 and 2 are enabled even if they already were; setting every row
            ' unconditionally makes the result depend only on s, not on what the previous call
            ' left behind.
            Me.txtS1_ScoreA.Enabled = True : Me.txtS1_ScoreB.Enabled = True
            Me.txtS2_ScoreA.Enabled = True : Me.txtS2_ScoreB.Enabled = True
            Me.txtS3_ScoreA.Enabled = False : Me.txtS3_ScoreB.Enabled = False
            Me.txtS4_ScoreA.Enabled = False : Me.txtS4_ScoreB.Enabled = False
            Me.txtS5_ScoreA.Enabled = False : Me.txtS5_ScoreB.Enabled = False
            Me.txtS6_ScoreA.Enabled = False : Me.txtS6_ScoreB.Enabled = False
            Me.txtS7_ScoreA.Enabled = False : Me.txtS7_ScoreB.Enabled = False
            Me.txtS8_ScoreA.Enabled = False : Me.txtS8_ScoreB.Enabled = False
            Me.txtS9_ScoreA.Enabled = False : Me.txtS9_ScoreB.Enabled = False
            Me.txtS10_ScoreA.Enabled = False : Me.txtS10_ScoreB.Enabled = False
            Me.txtS11_ScoreA.Enabled = False : Me.txtS11_ScoreB.Enabled = False
            Me.txtS12_ScoreA.Enabled = False : Me.txtS12_ScoreB.Enabled = False

            ' First of only two progress steps in this branch, one fewer than s = 1 takes.
            myProgressBar.PerformStep()

            ' Rows 3 to 12 lose their scores after the first step.
            Me.txtS3_ScoreA.Clear() : Me.txtS3_ScoreB.Clear()
            Me.txtS4_ScoreA.Clear() : Me.txtS4_ScoreB.Clear()
            Me.txtS5_ScoreA.Clear() : Me.txtS5_ScoreB.Clear()
            Me.txtS6_ScoreA.Clear() : Me.txtS6_ScoreB.Clear()
            Me.txtS7_ScoreA.Clear() : Me.txtS7_ScoreB.Clear()
            Me.txtS8_ScoreA.Clear() : Me.txtS8_ScoreB.Clear()
            Me.txtS9_ScoreA.Clear() : Me.txtS9_ScoreB.Clear()
            Me.txtS10_ScoreA.Clear() : Me.txtS10_ScoreB.Clear()
            Me.txtS11_ScoreA.Clear() : Me.txtS11_ScoreB.Clear()
            Me.txtS12_ScoreA.Clear() : Me.txtS12_ScoreB.Clear()

            ' Marks for rows 3 to 12 are emptied right after the scores, so in this branch scores,
            ' marks and positions are all cleared before the second step.
            Me.txtS3_Marks.Clear() : Me.txtS4_Marks.Clear()
            Me.txtS5_Marks.Clear() : Me.txtS6_Marks.Clear()
            Me.txtS7_Marks.Clear() : Me.txtS8_Marks.Clear() : Me.txtS9_Marks.Clear()
            Me.txtS10_Marks.Clear() : Me.txtS11_Marks.Clear() : Me.txtS12_Marks.Clear()

            ' Positions for rows 3 to 12 are emptied; rows 1 and 2 keep theirs.
            Me.txtS3_Position.Clear() : Me.txtS4_Position.Clear()
            Me.txtS5_Position.Clear() : Me.txtS6_Position.Clear()
            Me.txtS7_Position.Clear() : Me.txtS8_Position.Clear() : Me.txtS9_Position.Clear()
            Me.txtS10_Position.Clear() : Me.txtS11_Position.Clear() : Me.txtS12_Position.Clear()

            ' Second and final progress step for s = 2.
            myProgressBar.PerformStep()

        ElseIf s = 3 Then
            ' s = 3: rows 1 to 3 editable, rows 4 to 12 locked. A later call with s = 4 re-enables
            ' row 4, and its boxes will be empty because this branch clears them now.
            Me.txtS1_RawScoreA.Enabled = True : Me.txtS1_RawScoreB.Enabled = True
            Me.txtS2_RawScoreA.Enabled = True : Me.txtS2_RawScoreB.Enabled = True
            Me.txtS3_RawScoreA.Enabled = True : Me.txtS3_RawScoreB.Enabled = True
            Me.txtS4_RawScoreA.Enabled = False : Me.txtS4_RawScoreB.Enabled = False
            Me.txtS5_RawScoreA.Enabled = False : Me.txtS5_RawScoreB.Enabled = False
            Me.txtS6_RawScoreA.Enabled = False : Me.txtS6_RawScoreB.Enabled = False
            Me.txtS7_RawScoreA.Enabled = False : Me.txtS7_RawScoreB.Enabled = False
            Me.txtS8_RawScoreA.Enabled = False : Me.txtS8_RawScoreB.Enabled = False
            Me.txtS9_RawScoreA.Enabled = False : Me.txtS9_RawScoreB.Enabled = False
            Me.txtS10_RawScoreA.Enabled = False : Me.txtS10_RawScoreB.Enabled = False
            Me.txtS11_RawScoreA.Enabled = False : Me.txtS11_RawScoreB.Enabled = False
            Me.txtS12_RawScoreA.Enabled = False : Me.txtS12_RawScoreB.Enabled = False


            ' Clearing starts at row 4, one past the last active row, so the three kept rows never
            ' lose typed values here.
            Me.txtS4_RawScoreA.Clear() : Me.txtS4_RawScoreB.Clear()
            Me.txtS5_RawScoreA.Clear() : Me.txtS5_RawScoreB.Clear()
            Me.txtS6_RawScoreA.Clear() : Me.txtS6_RawScoreB.Clear()
            Me.txtS7_RawScoreA.Clear() : Me.txtS7_RawScoreB.Clear()
            Me.txtS8_RawScoreA.Clear() : Me.txtS8_RawScoreB.Clear()
            Me.txtS9_RawScoreA.Clear() : Me.txtS9_RawScoreB.Clear()
            Me.txtS10_RawScoreA.Clear() : Me.txtS10_RawScoreB.Clear()
            Me.txtS11_RawScoreA.Clear() : Me.txtS11_RawScoreB.Clear()
            Me.txtS12_RawScoreA.Clear() : Me.txtS12_RawScoreB.Clear()


            ' Score boxes mirror the raw-score boxes row for row: rows 1 to 3 on, rows 4 to 12
            ' off.
            Me.txtS1_ScoreA.Enabled = True : Me.txtS1_ScoreB.Enabled = True
            Me.txtS2_ScoreA.Enabled = True : Me.txtS2_ScoreB.Enabled = True
            Me.txtS3_ScoreA.Enabled = True : Me.txtS3_ScoreB.Enabled = True
            Me.txtS4_ScoreA.Enabled = False : Me.txtS4_ScoreB.Enabled = False
            Me.txtS5_ScoreA.Enabled = False : Me.txtS5_ScoreB.Enabled = False
            Me.txtS6_ScoreA.Enabled = False : Me.txtS6_ScoreB.Enabled = False
            Me.txtS7_ScoreA.Enabled = False : Me.txtS7_ScoreB.Enabled = False
            Me.txtS8_ScoreA.Enabled = False : Me.txtS8_ScoreB.Enabled = False
            Me.txtS9_ScoreA.Enabled = False : Me.txtS9_ScoreB.Enabled = False
            Me.txtS10_ScoreA.Enabled = False : Me.txtS10_ScoreB.Enabled = False
            Me.txtS11_ScoreA.Enabled = False : Me.txtS11_ScoreB.Enabled = False
            Me.txtS12_ScoreA.Enabled = False : Me.txtS12_ScoreB.Enabled = False

            ' First of this branch's two progress steps, after all Enabled changes are done.
            myProgressBar.PerformStep()

            ' Rows 4 to 12 are emptied in both score columns.
            Me.txtS4_ScoreA.Clear() : Me.txtS4_ScoreB.Clear()
            Me.txtS5_ScoreA.Clear() : Me.txtS5_ScoreB.Clear()
            Me.txtS6_ScoreA.Clear() : Me.txtS6_ScoreB.Clear()
            Me.txtS7_ScoreA.Clear() : Me.txtS7_ScoreB.Clear()
            Me.txtS8_ScoreA.Clear() : Me.txtS8_ScoreB.Clear()
            Me.txtS9_ScoreA.Clear() : Me.txtS9_ScoreB.Clear()
            Me.txtS10_ScoreA.Clear() : Me.txtS10_ScoreB.Clear()
            Me.txtS11_ScoreA.Clear() : Me.txtS11_ScoreB.Clear()
            Me.txtS12_ScoreA.Clear() : Me.txtS12_ScoreB.Clear()

            ' Marks for rows 4 to 12, the nine rows past the active count.
            Me.txtS4_Marks.Clear()
            Me.txtS5_Marks.Clear() : Me.txtS6_Marks.Clear()
            Me.txtS7_Marks.Clear() : Me.txtS8_Marks.Clear()
            Me.txtS9_Marks.Clear() : Me.txtS10_Marks.Clear() : Me.txtS11_Marks.Clear()
            Me.txtS12_Marks.Clear()

            ' Positions for rows 4 to 12 are cleared just like the marks, leaving the positions in
            ' rows 1 to 3 untouched.
            Me.txtS4_Position.Clear()
            Me.txtS5_Position.Clear() : Me.txtS6_Position.Clear()
            Me.txtS7_Position.Clear() : Me.txtS8_Position.Clear()
            Me.txtS9_Position.Clear() : Me.txtS10_Position.Clear() : Me.txtS11_Position.Clear()
            Me.txtS12_Position.Clear()

            ' Second step; the branch ends here with all clearing done.
            myProgressBar.PerformStep()
        ElseIf s = 4 Then

            ' s = 4 follows the same pattern with four active rows. Example: called with s = 4
            ' after s = 2, rows 3 and 4 become editable again and hold whatever text they had,
            ' which is empty if the s = 2 call cleared them.
            Me.txtS1_RawScoreA.Enabled = True : Me.txtS1_RawScoreB.Enabled = True
            Me.txtS2_RawScoreA.Enabled = True : Me.txtS2_RawScoreB.Enabled = True
            Me.txtS3_RawScoreA.Enabled = True : Me.txtS3_RawScoreB.Enabled = True
            Me.txtS4_RawScoreA.Enabled = True : Me.txtS4_RawScoreB.Enabled = True
            Me.txtS5_RawScoreA.Enabled = False : Me.txtS5_RawScoreB.Enabled = False
            Me.txtS6_RawScoreA.Enabled = False : Me.txtS6_RawScoreB.Enabled = False
            Me.txtS7_RawScoreA.Enabled = False : Me.txtS7_RawScoreB.Enabled = False
            Me.txtS8_RawScoreA.Enabled = False : Me.txtS8_RawScoreB.Enabled = False
            Me.txtS9_RawScoreA.Enabled = False : Me.txtS9_RawScoreB.Enabled = False
            Me.txtS10_RawScoreA.Enabled = False : Me.txtS10_RawScoreB.Enabled = False
            Me.txtS11_RawScoreA.Enabled = False : Me.txtS11_RawScoreB.Enabled = False
            Me.txtS12_RawScoreA.Enabled = False : Me.txtS12_RawScoreB.Enabled = False


            ' Raw scores for rows 5 to 12 are emptied; rows 1 to 4 keep theirs.
            Me.txtS5_RawScoreA.Clear() : Me.txtS5_RawScoreB.Clear()
            Me.txtS6_RawScoreA.Clear() : Me.txtS6_RawScoreB.Clear()
            Me.txtS7_RawScoreA.Clear() : Me.txtS7_RawScoreB.Clear()
            Me.txtS8_RawScoreA.Clear() : Me.txtS8_RawScoreB.Clear()
            Me.txtS9_RawScoreA.Clear() : Me.txtS9_RawScoreB.Clear()
            Me.txtS10_RawScoreA.Clear() : Me.txtS10_RawScoreB.Clear()
            Me.txtS11_RawScoreA.Clear() : Me.txtS11_RawScoreB.Clear()
            Me.txtS12_RawScoreA.Clear() : Me.txtS12_RawScoreB.Clear()


            ' Rows 1 to 4 get editable score boxes; rows 5 to 12 are locked.
            Me.txtS1_ScoreA.Enabled = True : Me.txtS1_ScoreB.Enabled = True
            Me.txtS2_ScoreA.Enabled = True : Me.txtS2_ScoreB.Enabled = True
            Me.txtS3_ScoreA.Enabled = True : Me.txtS3_ScoreB.Enabled = True
            Me.txtS4_ScoreA.Enabled = True : Me.txtS4_ScoreB.Enabled = True
            Me.txtS5_ScoreA.Enabled = False : Me.txtS5_ScoreB.Enabled = False
            Me.txtS6_ScoreA.Enabled = False : Me.txtS6_ScoreB.Enabled = False
            Me.txtS7_ScoreA.Enabled = False : Me.txtS7_ScoreB.Enabled = False
            Me.txtS8_ScoreA.Enabled = False : Me.txtS8_ScoreB.Enabled = False
            Me.txtS9_ScoreA.Enabled = False : Me.txtS9_ScoreB.Enabled = False
            Me.txtS10_ScoreA.Enabled = False : Me.txtS10_ScoreB.Enabled = False
            Me.txtS11_ScoreA.Enabled = False : Me.txtS11_ScoreB.Enabled = False
            Me.txtS12_ScoreA.Enabled = False : Me.txtS12_ScoreB.Enabled = False

            ' First of three steps in this branch; a second one separates the score clears from
            ' the marks and position clears.
            myProgressBar.PerformStep()

            ' Score boxes from row 5 on are emptied between the first and second steps.
            Me.txtS5_ScoreA.Clear() : Me.txtS5_ScoreB.Clear()
            Me.txtS6_ScoreA.Clear() : Me.txtS6_ScoreB.Clear()
            Me.txtS7_ScoreA.Clear() : Me.txtS7_ScoreB.Clear()
            Me.txtS8_ScoreA.Clear() : Me.txtS8_ScoreB.Clear()
            Me.txtS9_ScoreA.Clear() : Me.txtS9_ScoreB.Clear()
            Me.txtS10_ScoreA.Clear() : Me.txtS10_ScoreB.Clear()
            Me.txtS11_ScoreA.Clear() : Me.txtS11_ScoreB.Clear()
            Me.txtS12_ScoreA.Clear() : Me.txtS12_ScoreB.Clear()

            ' Second step of s = 4; s = 1 and s = 4 are the two counts that advance the bar three
            ' times.
            myProgressBar.PerformStep()

            ' Marks for rows 5 to 12 are emptied after the middle step.
            Me.txtS5_Marks.Clear() : Me.txtS6_Marks.Clear()
            Me.txtS7_Marks.Clear() : Me.txtS8_Marks.Clear()
            Me.txtS9_Marks.Clear() : Me.txtS10_Marks.Clear() : Me.txtS11_Marks.Clear()
            Me.txtS12_Marks.Clear()

            ' Positions for rows 5 to 12 are emptied last, just before the final step.
            Me.txtS5_Position.Clear() : Me.txtS6_Position.Clear()
            Me.txtS7_Position.Clear() : Me.txtS8_Position.Clear()
            Me.txtS9_Position.Clear() : Me.txtS10_Position.Clear() : Me.txtS11_Position.Clear()
            Me.txtS12_Position.Clear()

            ' Third and final progress step for s = 4.
            myProgressBar.PerformStep()

        ElseIf s = 5 Then
            ' s = 5: rows 1 to 5 active; the seven rows 6 to 12 are locked in both the raw-score
            ' and score columns.
            Me.txtS1_RawScoreA.Enabled = True : Me.txtS1_RawScoreB.Enabled = True
            Me.txtS2_RawScoreA.Enabled = True : Me.txtS2_RawScoreB.Enabled = True
            Me.txtS3_RawScoreA.Enabled = True : Me.txtS3_RawScoreB.Enabled = True
            Me.txtS4_RawScoreA.Enabled = True : Me.txtS4_RawScoreB.Enabled = True
            Me.txtS5_RawScoreA.Enabled = True : Me.txtS5_RawScoreB.Enabled = True
            Me.txtS6_RawScoreA.Enabled = False : Me.txtS6_RawScoreB.Enabled = False
            Me.txtS7_RawScoreA.Enabled = False : Me.txtS7_RawScoreB.Enabled = False
            Me.txtS8_RawScoreA.Enabled = False : Me.txtS8_RawScoreB.Enabled = False
            Me.txtS9_RawScoreA.Enabled = False : Me.txtS9_RawScoreB.Enabled = False
            Me.txtS10_RawScoreA.Enabled = False : Me.txtS10_RawScoreB.Enabled = False
            Me.txtS11_RawScoreA.Enabled = False : Me.txtS11_RawScoreB.Enabled = False
            Me.txtS12_RawScoreA.Enabled = False : Me.txtS12_RawScoreB.Enabled = False


            ' Seven rows of raw scores, 6 through 12, are emptied.
            Me.txtS6_RawScoreA.Clear() : Me.txtS6_RawScoreB.Clear()
            Me.txtS7_RawScoreA.Clear() : Me.txtS7_RawScoreB.Clear()
            Me.txtS8_RawScoreA.Clear() : Me.txtS8_RawScoreB.Clear()
            Me.txtS9_RawScoreA.Clear() : Me.txtS9_RawScoreB.Clear()
            Me.txtS10_RawScoreA.Clear() : Me.txtS10_RawScoreB.Clear()
            Me.txtS11_RawScoreA.Clear() : Me.txtS11_RawScoreB.Clear()
            Me.txtS12_RawScoreA.Clear() : Me.txtS12_RawScoreB.Clear()


            ' Score boxes follow the same split of five rows on and seven off.
            Me.txtS1_ScoreA.Enabled = True : Me.txtS1_ScoreB.Enabled = True
            Me.txtS2_ScoreA.Enabled = True : Me.txtS2_ScoreB.Enabled = True
            Me.txtS3_ScoreA.Enabled = True : Me.txtS3_ScoreB.Enabled = True
            Me.txtS4_ScoreA.Enabled = True : Me.txtS4_ScoreB.Enabled = True
            Me.txtS5_ScoreA.Enabled = True : Me.txtS5_ScoreB.Enabled = True
            Me.txtS6_ScoreA.Enabled = False : Me.txtS6_ScoreB.Enabled = False
            Me.txtS7_ScoreA.Enabled = False : Me.txtS7_ScoreB.Enabled = False
            Me.txtS8_ScoreA.Enabled = False : Me.txtS8_ScoreB.Enabled = False
            Me.txtS9_ScoreA.Enabled = False : Me.txtS9_ScoreB.Enabled = False
            Me.txtS10_ScoreA.Enabled = False : Me.txtS10_ScoreB.Enabled = False
            Me.txtS11_ScoreA.Enabled = False : Me.txtS11_ScoreB.Enabled = False
            Me.txtS12_ScoreA.Enabled = False : Me.txtS12_ScoreB.Enabled = False

            ' First of two progress steps, taken once every Enabled change is in place.
            myProgressBar.PerformStep()

            ' Rows 6 to 12 lose their scores; rows 1 to 5 keep theirs.
            Me.txtS6_ScoreA.Clear() : Me.txtS6_ScoreB.Clear()
            Me.txtS7_ScoreA.Clear() : Me.txtS7_ScoreB.Clear()
            Me.txtS8_ScoreA.Clear() : Me.txtS8_ScoreB.Clear()
            Me.txtS9_ScoreA.Clear() : Me.txtS9_ScoreB.Clear()
            Me.txtS10_ScoreA.Clear() : Me.txtS10_ScoreB.Clear()
            Me.txtS11_ScoreA.Clear() : Me.txtS11_ScoreB.Clear()
            Me.txtS12_ScoreA.Clear() : Me.txtS12_ScoreB.Clear()

            ' Marks for rows 6 to 12 are emptied.
            Me.txtS6_Marks.Clear()
            Me.txtS7_Marks.Clear() : Me.txtS8_Marks.Clear()
            Me.txtS9_Marks.Clear() : Me.txtS10_Marks.Clear() : Me.txtS11_Marks.Clear()
            Me.txtS12_Marks.Clear()

            ' Positions for rows 6 to 12 are emptied, finishing the reset of every dropped row.
            Me.txtS6_Position.Clear()
            Me.txtS7_Position.Clear() : Me.txtS8_Position.Clear()
            Me.txtS9_Position.Clear() : Me.txtS10_Position.Clear() : Me.txtS11_Position.Clear()
            Me.txtS12_Position.Clear()

            ' Second and last progress step for s = 5.
            myProgressBar.PerformStep()

        ElseIf s = 6 Then
            ' s = 6: half the rows active. Example from s = 9: rows 7, 8 and 9 are locked and
            ' emptied in all four kinds of box, while rows 1 to 6 keep their text.
            Me.txtS1_RawScoreA.Enabled = True : Me.txtS1_RawScoreB.Enabled = True
            Me.txtS2_RawScoreA.Enabled = True : Me.txtS2_RawScoreB.Enabled = True
            Me.txtS3_RawScoreA.Enabled = True : Me.txtS3_RawScoreB.Enabled = True
            Me.txtS4_RawScoreA.Enabled = True : Me.txtS4_RawScoreB.Enabled = True
            Me.txtS5_RawScoreA.Enabled = True : Me.txtS5_RawScoreB.Enabled = True
            Me.txtS6_RawScoreA.Enabled = True : Me.txtS6_RawScoreB.Enabled = True
            Me.txtS7_RawScoreA.Enabled = False : Me.txtS7_RawScoreB.Enabled = False
            Me.txtS8_RawScoreA.Enabled = False : Me.txtS8_RawScoreB.Enabled = False
            Me.txtS9_RawScoreA.Enabled = False : Me.txtS9_RawScoreB.Enabled = False
            Me.txtS10_RawScoreA.Enabled = False : Me.txtS10_RawScoreB.Enabled = False
            Me.txtS11_RawScoreA.Enabled = False : Me.txtS11_RawScoreB.Enabled = False
            Me.txtS12_RawScoreA.Enabled = False : Me.txtS12_RawScoreB.Enabled = False

            ' Raw scores from row 7 up are emptied.
            Me.txtS7_RawScoreA.Clear() : Me.txtS7_RawScoreB.Clear()
            Me.txtS8_RawScoreA.Clear() : Me.txtS8_RawScoreB.Clear()
            Me.txtS9_RawScoreA.Clear() : Me.txtS9_RawScoreB.Clear()
            Me.txtS10_RawScoreA.Clear() : Me.txtS10_RawScoreB.Clear()
            Me.txtS11_RawScoreA.Clear() : Me.txtS11_RawScoreB.Clear()
            Me.txtS12_RawScoreA.Clear() : Me.txtS12_RawScoreB.Clear()



            ' Rows 1 to 6 get editable score boxes, matching the raw-score split above.
            Me.txtS1_ScoreA.Enabled = True : Me.txtS1_ScoreB.Enabled = True
            Me.txtS2_ScoreA.Enabled = True : Me.txtS2_ScoreB.Enabled = True
            Me.txtS3_ScoreA.Enabled = True : Me.txtS3_ScoreB.Enabled = True
            Me.txtS4_ScoreA.Enabled = True : Me.txtS4_ScoreB.Enabled = True
            Me.txtS5_ScoreA.Enabled = True : Me.txtS5_ScoreB.Enabled = True
            Me.txtS6_ScoreA.Enabled = True : Me.txtS6_ScoreB.Enabled = True
            Me.txtS7_ScoreA.Enabled = False : Me.txtS7_ScoreB.Enabled = False
            Me.txtS8_ScoreA.Enabled = False : Me.txtS8_ScoreB.Enabled = False
            Me.txtS9_ScoreA.Enabled = False : Me.txtS9_ScoreB.Enabled = False
            Me.txtS10_ScoreA.Enabled = False : Me.txtS10_ScoreB.Enabled = False
            Me.txtS11_ScoreA.Enabled = False : Me.txtS11_ScoreB.Enabled = False
            Me.txtS12_ScoreA.Enabled = False : Me.txtS12_ScoreB.Enabled = False

            ' First progress step for s = 6, after both Enabled passes.
            myProgressBar.PerformStep()

            ' Scores for rows 7 to 12 are emptied.
            Me.txtS7_ScoreA.Clear() : Me.txtS7_ScoreB.Clear()
            Me.txtS8_ScoreA.Clear() : Me.txtS8_ScoreB.Clear()
            Me.txtS9_ScoreA.Clear() : Me.txtS9_ScoreB.Clear()
            Me.txtS10_ScoreA.Clear() : Me.txtS10_ScoreB.Clear()
            Me.txtS11_ScoreA.Clear() : Me.txtS11_ScoreB.Clear()
            Me.txtS12_ScoreA.Clear() : Me.txtS12_ScoreB.Clear()

            ' Marks for rows 7 to 12 are emptied.
            Me.txtS7_Marks.Clear()
            Me.txtS8_Marks.Clear()
            Me.txtS9_Marks.Clear() : Me.txtS10_Marks.Clear() : Me.txtS11_Marks.Clear()
            Me.txtS12_Marks.Clear()

            ' Positions for rows 7 to 12 are emptied.
            Me.txtS7_Position.Clear()
            Me.txtS8_Position.Clear()
            Me.txtS9_Position.Clear() : Me.txtS10_Position.Clear() : Me.txtS11_Position.Clear()
            Me.txtS12_Position.Clear()

            ' Second and final progress step for s = 6.
            myProgressBar.PerformStep()

        ElseIf s = 7 Then
            ' s = 7: rows 1 to 7 active, rows 8 to 12 locked; as in every branch, both boxes of
            ' each pair are set together.
            Me.txtS1_RawScoreA.Enabled = True : Me.txtS1_RawScoreB.Enabled = True
            Me.txtS2_RawScoreA.Enabled = True : Me.txtS2_RawScoreB.Enabled = True
            Me.txtS3_RawScoreA.Enabled = True : Me.txtS3_RawScoreB.Enabled = True
            Me.txtS4_RawScoreA.Enabled = True : Me.txtS4_RawScoreB.Enabled = True
            Me.txtS5_RawScoreA.Enabled = True : Me.txtS5_RawScoreB.Enabled = True
            Me.txtS6_RawScoreA.Enabled = True : Me.txtS6_RawScoreB.Enabled = True
            Me.txtS7_RawScoreA.Enabled = True : Me.txtS7_RawScoreB.Enabled = True
            Me.txtS8_RawScoreA.Enabled = False : Me.txtS8_RawScoreB.Enabled = False
            Me.txtS9_RawScoreA.Enabled = False : Me.txtS9_RawScoreB.Enabled = False
            Me.txtS10_RawScoreA.Enabled = False : Me.txtS10_RawScoreB.Enabled = False
            Me.txtS11_RawScoreA.Enabled = False : Me.txtS11_RawScoreB.Enabled = False
            Me.txtS12_RawScoreA.Enabled = False : Me.txtS12_RawScoreB.Enabled = False

            ' Five rows, 8 to 12, lose their raw scores.
            Me.txtS8_RawScoreA.Clear() : Me.txtS8_RawScoreB.Clear()
            Me.txtS9_RawScoreA.Clear() : Me.txtS9_RawScoreB.Clear()
            Me.txtS10_RawScoreA.Clear() : Me.txtS10_RawScoreB.Clear()
            Me.txtS11_RawScoreA.Clear() : Me.txtS11_RawScoreB.Clear()
            Me.txtS12_RawScoreA.Clear() : Me.txtS12_RawScoreB.Clear()

            ' Score boxes follow the same seven-on, five-off split as the raw-score boxes.
            Me.txtS1_ScoreA.Enabled = True : Me.txtS1_ScoreB.Enabled = True
            Me.txtS2_ScoreA.Enabled = True : Me.txtS2_ScoreB.Enabled = True
            Me.txtS3_ScoreA.Enabled = True : Me.txtS3_ScoreB.Enabled = True
            Me.txtS4_ScoreA.Enabled = True : Me.txtS4_ScoreB.Enabled = True
            Me.txtS5_ScoreA.Enabled = True : Me.txtS5_ScoreB.Enabled = True
            Me.txtS6_ScoreA.Enabled = True : Me.txtS6_ScoreB.Enabled = True
            Me.txtS7_ScoreA.Enabled = True : Me.txtS7_ScoreB.Enabled = True
            Me.txtS8_ScoreA.Enabled = False : Me.txtS8_ScoreB.Enabled = False
            Me.txtS9_ScoreA.Enabled = False : Me.txtS9_ScoreB.Enabled = False
            Me.txtS10_ScoreA.Enabled = False : Me.txtS10_ScoreB.Enabled = False
            Me.txtS11_ScoreA.Enabled = False : Me.txtS11_ScoreB.Enabled = False
            Me.txtS12_ScoreA.Enabled = False : Me.txtS12_ScoreB.Enabled = False

            ' First of two progress steps for s = 7.
            myProgressBar.PerformStep()

            ' Scores for rows 8 to 12 are emptied.
            Me.txtS8_ScoreA.Clear() : Me.txtS8_ScoreB.Clear()
            Me.txtS9_ScoreA.Clear() : Me.txtS9_ScoreB.Clear()
            Me.txtS10_ScoreA.Clear() : Me.txtS10_ScoreB.Clear()
            Me.txtS11_ScoreA.Clear() : Me.txtS11_ScoreB.Clear()
            Me.txtS12_ScoreA.Clear() : Me.txtS12_ScoreB.Clear()

            ' Marks for rows 8 to 12 are emptied.
            Me.txtS8_Marks.Clear()
            Me.txtS9_Marks.Clear() : Me.txtS10_Marks.Clear() : Me.txtS11_Marks.Clear()
            Me.txtS12_Marks.Clear()

            ' Positions for rows 8 to 12 are emptied.
            Me.txtS8_Position.Clear()
            Me.txtS9_Position.Clear() : Me.txtS10_Position.Clear() : Me.txtS11_Position.Clear()
            Me.txtS12_Position.Clear()

            ' Second and final progress step for s = 7.
            myProgressBar.PerformStep()

        ElseIf s = 8 Then
            ' s = 8: rows 1 to 8 active; only rows 9 to 12 are locked and emptied.
            Me.txtS1_RawScoreA.Enabled = True : Me.txtS1_RawScoreB.Enabled = True
            Me.txtS2_RawScoreA.Enabled = True : Me.txtS2_RawScoreB.Enabled = True
            Me.txtS3_RawScoreA.Enabled = True : Me.txtS3_RawScoreB.Enabled = True
            Me.txtS4_RawScoreA.Enabled = True : Me.txtS4_RawScoreB.Enabled = True
            Me.txtS5_RawScoreA.Enabled = True : Me.txtS5_RawScoreB.Enabled = True
            Me.txtS6_RawScoreA.Enabled = True : Me.txtS6_RawScoreB.Enabled = True
            Me.txtS7_RawScoreA.Enabled = True : Me.txtS7_RawScoreB.Enabled = True
            Me.txtS8_RawScoreA.Enabled = True : Me.txtS8_RawScoreB.Enabled = True
            Me.txtS9_RawScoreA.Enabled = False : Me.txtS9_RawScoreB.Enabled = False
            Me.txtS10_RawScoreA.Enabled = False : Me.txtS10_RawScoreB.Enabled = False
            Me.txtS11_RawScoreA.Enabled = False : Me.txtS11_RawScoreB.Enabled = False
            Me.txtS12_RawScoreA.Enabled = False : Me.txtS12_RawScoreB.Enabled = False

            ' Raw scores for the four dropped rows, 9 to 12, are emptied.
            Me.txtS9_RawScoreA.Clear() : Me.txtS9_RawScoreB.Clear()
            Me.txtS10_RawScoreA.Clear() : Me.txtS10_RawScoreB.Clear()
            Me.txtS11_RawScoreA.Clear() : Me.txtS11_RawScoreB.Clear()
            Me.txtS12_RawScoreA.Clear() : Me.txtS12_RawScoreB.Clear()

            ' Score boxes for rows 1 to 8 are enabled and rows 9 to 12 disabled.
            Me.txtS1_ScoreA.Enabled = True : Me.txtS1_ScoreB.Enabled = True
            Me.txtS2_ScoreA.Enabled = True : Me.txtS2_ScoreB.Enabled = True
            Me.txtS3_ScoreA.Enabled = True : Me.txtS3_ScoreB.Enabled = True
            Me.txtS4_ScoreA.Enabled = True : Me.txtS4_ScoreB.Enabled = True
            Me.txtS5_ScoreA.Enabled = True : Me.txtS5_ScoreB.Enabled = True
            Me.txtS6_ScoreA.Enabled = True : Me.txtS6_ScoreB.Enabled = True
            Me.txtS7_ScoreA.Enabled = True : Me.txtS7_ScoreB.Enabled = True
            Me.txtS8_ScoreA.Enabled = True : Me.txtS8_ScoreB.Enabled = True
            Me.txtS9_ScoreA.Enabled = False : Me.txtS9_ScoreB.Enabled = False
            Me.txtS10_ScoreA.Enabled = False : Me.txtS10_ScoreB.Enabled = False
            Me.txtS11_ScoreA.Enabled = False : Me.txtS11_ScoreB.Enabled = False
            Me.txtS12_ScoreA.Enabled = False : Me.txtS12_ScoreB.Enabled = False

            ' First of two progress steps for s = 8.
            myProgressBar.PerformStep()

            ' Scores for rows 9 to 12 are emptied.
            Me.txtS9_ScoreA.Clear() : Me.txtS9_ScoreB.Clear()
            Me.txtS10_ScoreA.Clear() : Me.txtS10_ScoreB.Clear()
            Me.txtS11_ScoreA.Clear() : Me.txtS11_ScoreB.Clear()
            Me.txtS12_ScoreA.Clear() : Me.txtS12_ScoreB.Clear()

            ' Marks for rows 9 to 12 are emptied.
            Me.txtS9_Marks.Clear()
            Me.txtS10_Marks.Clear() : Me.txtS11_Marks.Clear()
            Me.txtS12_Marks.Clear()

            ' Positions for rows 9 to 12 are emptied.
            Me.txtS9_Position.Clear()
            Me.txtS10_Position.Clear() : Me.txtS11_Position.Clear()
            Me.txtS12_Position.Clear()

            ' Second and final progress step for s = 8.
            myProgressBar.PerformStep()

        ElseIf s = 9 Then
            ' s = 9: rows 1 to 9 active; three rows, 10 to 12, are dropped.
            Me.txtS1_RawScoreA.Enabled = True : Me.txtS1_RawScoreB.Enabled = True
            Me.txtS2_RawScoreA.Enabled = True : Me.txtS2_RawScoreB.Enabled = True
            Me.txtS3_RawScoreA.Enabled = True : Me.txtS3_RawScoreB.Enabled = True
            Me.txtS4_RawScoreA.Enabled = True : Me.txtS4_RawScoreB.Enabled = True
            Me.txtS5_RawScoreA.Enabled = True : Me.txtS5_RawScoreB.Enabled = True
            Me.txtS6_RawScoreA.Enabled = True : Me.txtS6_RawScoreB.Enabled = True
            Me.txtS7_RawScoreA.Enabled = True : Me.txtS7_RawScoreB.Enabled = True
            Me.txtS8_RawScoreA.Enabled = True : Me.txtS8_RawScoreB.Enabled = True
            Me.txtS9_RawScoreA.Enabled = True : Me.txtS9_RawScoreB.Enabled = True
            Me.txtS10_RawScoreA.Enabled = False : Me.txtS10_RawScoreB.Enabled = False
            Me.txtS11_RawScoreA.Enabled = False : Me.txtS11_RawScoreB.Enabled = False
            Me.txtS12_RawScoreA.Enabled = False : Me.txtS12_RawScoreB.Enabled = False

            ' Raw scores for rows 10 to 12 are emptied.
            Me.txtS10_RawScoreA.Clear() : Me.txtS10_RawScoreB.Clear()
            Me.txtS11_RawScoreA.Clear() : Me.txtS11_RawScoreB.Clear()
            Me.txtS12_RawScoreA.Clear() : Me.txtS12_RawScoreB.Clear()

            ' Score boxes for rows 1 to 9 are enabled and rows 10 to 12 disabled.
            Me.txtS1_ScoreA.Enabled = True : Me.txtS1_ScoreB.Enabled = True
            Me.txtS2_ScoreA.Enabled = True : Me.txtS2_ScoreB.Enabled = True
            Me.txtS3_ScoreA.Enabled = True : Me.txtS3_ScoreB.Enabled = True
            Me.txtS4_ScoreA.Enabled = True : Me.txtS4_ScoreB.Enabled = True
            Me.txtS5_ScoreA.Enabled = True : Me.txtS5_ScoreB.Enabled = True
            Me.txtS6_ScoreA.Enabled = True : Me.txtS6_ScoreB.Enabled = True
            Me.txtS7_ScoreA.Enabled = True : Me.txtS7_ScoreB.Enabled = True
            Me.txtS8_ScoreA.Enabled = True : Me.txtS8_ScoreB.Enabled = True
            Me.txtS9_ScoreA.Enabled = True : Me.txtS9_ScoreB.Enabled = True
            Me.txtS10_ScoreA.Enabled = False : Me.txtS10_ScoreB.Enabled = False
            Me.txtS11_ScoreA.Enabled = False : Me.txtS11_ScoreB.Enabled = False
            Me.txtS12_ScoreA.Enabled = False : Me.txtS12_ScoreB.Enabled = False

            ' First of two progress steps for s = 9.
            myProgressBar.PerformStep()

            ' Scores for rows 10 to 12 are emptied.
            Me.txtS10_ScoreA.Clear() : Me.txtS10_ScoreB.Clear()
            Me.txtS11_ScoreA.Clear() : Me.txtS11_ScoreB.Clear()
            Me.txtS12_ScoreA.Clear() : Me.txtS12_ScoreB.Clear()

            ' Marks for rows 10 to 12 are emptied.
            Me.txtS10_Marks.Clear()
            Me.txtS11_Marks.Clear()
            Me.txtS12_Marks.Clear()

            ' Positions for rows 10 to 12 are emptied.
            Me.txtS10_Position.Clear()
            Me.txtS11_Position.Clear()
            Me.txtS12_Position.Clear()

            ' Second and final progress step for s = 9.
            myProgressBar.PerformStep()

        ElseIf s = 10 Then
            ' s = 10: rows 11 and 12 are the only rows dropped.
            Me.txtS1_RawScoreA.Enabled = True : Me.txtS1_RawScoreB.Enabled = True
            Me.txtS2_RawScoreA.Enabled = True : Me.txtS2_RawScoreB.Enabled = True
            Me.txtS3_RawScoreA.Enabled = True : Me.txtS3_RawScoreB.Enabled = True
            Me.txtS4_RawScoreA.Enabled = True : Me.txtS4_RawScoreB.Enabled = True
            Me.txtS5_RawScoreA.Enabled = True : Me.txtS5_RawScoreB.Enabled = True
            Me.txtS6_RawScoreA.Enabled = True : Me.txtS6_RawScoreB.Enabled = True
            Me.txtS7_RawScoreA.Enabled = True : Me.txtS7_RawScoreB.Enabled = True
            Me.txtS8_RawScoreA.Enabled = True : Me.txtS8_RawScoreB.Enabled = True
            Me.txtS9_RawScoreA.Enabled = True : Me.txtS9_RawScoreB.Enabled = True
            Me.txtS10_RawScoreA.Enabled = True : Me.txtS10_RawScoreB.Enabled = True
            Me.txtS11_RawScoreA.Enabled = False : Me.txtS11_RawScoreB.Enabled = False
            Me.txtS12_RawScoreA.Enabled = False : Me.txtS12_RawScoreB.Enabled = False

            ' Raw scores for rows 11 and 12 are emptied.
            Me.txtS11_RawScoreA.Clear() : Me.txtS11_RawScoreB.Clear()
            Me.txtS12_RawScoreA.Clear() : Me.txtS12_RawScoreB.Clear()

            ' Score boxes for rows 1 to 10 are enabled and rows 11 and 12 disabled.
            Me.txtS1_ScoreA.Enabled = True : Me.txtS1_ScoreB.Enabled = True
            Me.txtS2_ScoreA.Enabled = True : Me.txtS2_ScoreB.Enabled = True
            Me.txtS3_ScoreA.Enabled = True : Me.txtS3_ScoreB.Enabled = True
            Me.txtS4_ScoreA.Enabled = True : Me.txtS4_ScoreB.Enabled = True
            Me.txtS5_ScoreA.Enabled = True : Me.txtS5_ScoreB.Enabled = True
            Me.txtS6_ScoreA.Enabled = True : Me.txtS6_ScoreB.Enabled = True
            Me.txtS7_ScoreA.Enabled = True : Me.txtS7_ScoreB.Enabled = True
            Me.txtS8_ScoreA.Enabled = True : Me.txtS8_ScoreB.Enabled = True
            Me.txtS9_ScoreA.Enabled = True : Me.txtS9_ScoreB.Enabled = True
            Me.txtS10_ScoreA.Enabled = True : Me.txtS10_ScoreB.Enabled = True
            Me.txtS11_ScoreA.Enabled = False : Me.txtS11_ScoreB.Enabled = False
            Me.txtS12_ScoreA.Enabled = False : Me.txtS12_ScoreB.Enabled = False

            ' First of two progress steps for s = 10.
            myProgressBar.PerformStep()

            ' Scores for rows 11 and 12 are emptied.
            Me.txtS11_ScoreA.Clear() : Me.txtS11_ScoreB.Clear()
            Me.txtS12_ScoreA.Clear() : Me.txtS12_ScoreB.Clear()

            ' Marks for rows 11 and 12 are emptied.
            Me.txtS11_Marks.Clear()
            Me.txtS12_Marks.Clear()

            ' Positions for rows 11 and 12 are emptied.
            Me.txtS11_Position.Clear()
            Me.txtS12_Position.Clear()

            ' Second and final progress step for s = 10.
            myProgressBar.PerformStep()

        ElseIf s = 11 Then
            ' s = 11: every row except row 12 is active.
            Me.txtS1_RawScoreA.Enabled = True : Me.txtS1_RawScoreB.Enabled = True
            Me.txtS2_RawScoreA.Enabled = True : Me.txtS2_RawScoreB.Enabled = True
            Me.txtS3_RawScoreA.Enabled = True : Me.txtS3_RawScoreB.Enabled = True
            Me.txtS4_RawScoreA.Enabled = True : Me.txtS4_RawScoreB.Enabled = True
            Me.txtS5_RawScoreA.Enabled = True : Me.txtS5_RawScoreB.Enabled = True
            Me.txtS6_RawScoreA.Enabled = True : Me.txtS6_RawScoreB.Enabled = True
            Me.txtS7_RawScoreA.Enabled = True : Me.txtS7_RawScoreB.Enabled = True
            Me.txtS8_RawScoreA.Enabled = True : Me.txtS8_RawScoreB.Enabled = True
            Me.txtS9_RawScoreA.Enabled = True : Me.txtS9_RawScoreB.Enabled = True
            Me.txtS10_RawScoreA.Enabled = True : Me.txtS10_RawScoreB.Enabled = True
            Me.txtS11_RawScoreA.Enabled = True : Me.txtS11_RawScoreB.Enabled = True
            Me.txtS12_RawScoreA.Enabled = False : Me.txtS12_RawScoreB.Enabled = False

            ' Only row 12's raw scores are emptied.
            Me.txtS12_RawScoreA.Clear() : Me.txtS12_RawScoreB.Clear()

            ' Score boxes for rows 1 to 11 are enabled and row 12's disabled.
            Me.txtS1_ScoreA.Enabled = True : Me.txtS1_ScoreB.Enabled = True
            Me.txtS2_ScoreA.Enabled = True : Me.txtS2_ScoreB.Enabled = True
            Me.txtS3_ScoreA.Enabled = True : Me.txtS3_ScoreB.Enabled = True
            Me.txtS4_ScoreA.Enabled = True : Me.txtS4_ScoreB.Enabled = True
            Me.txtS5_ScoreA.Enabled = True : Me.txtS5_ScoreB.Enabled = True
            Me.txtS6_ScoreA.Enabled = True : Me.txtS6_ScoreB.Enabled = True
            Me.txtS7_ScoreA.Enabled = True : Me.txtS7_ScoreB.Enabled = True
            Me.txtS8_ScoreA.Enabled = True : Me.txtS8_ScoreB.Enabled = True
            Me.txtS9_ScoreA.Enabled = True : Me.txtS9_ScoreB.Enabled = True
            Me.txtS10_ScoreA.Enabled = True : Me.txtS10_ScoreB.Enabled = True
            Me.txtS11_ScoreA.Enabled = True : Me.txtS11_ScoreB.Enabled = True
            Me.txtS12_ScoreA.Enabled = False : Me.txtS12_ScoreB.Enabled = False

            ' The only progress step of this branch comes before row 12's clears, with no second
            ' step after them, so s = 11 advances the bar once.
            myProgressBar.PerformStep()

            ' Row 12's scores are emptied after the step.
            Me.txtS12_ScoreA.Clear() : Me.txtS12_ScoreB.Clear()

            ' Row 12's marks are emptied.
            Me.txtS12_Marks.Clear()

            ' Row 12's position is emptied; this is the last action of the s = 11 branch.
            Me.txtS12_Position.Clear()

        ElseIf s = 12 Then
            ' s = 12: all rows active. Nothing is cleared, so every typed raw score, score, mark
            ' and position stays, and this branch only enables the 48 raw-score and score boxes.
            Me.txtS1_RawScoreA.Enabled = True : Me.txtS1_RawScoreB.Enabled = True
            Me.txtS2_RawScoreA.Enabled = True : Me.txtS2_RawScoreB.Enabled = True
            Me.txtS3_RawScoreA.Enabled = True : Me.txtS3_RawScoreB.Enabled = True
            Me.txtS4_RawScoreA.Enabled = True : Me.txtS4_RawScoreB.Enabled = True
            Me.txtS5_RawScoreA.Enabled = True : Me.txtS5_RawScoreB.Enabled = True
            Me.txtS6_RawScoreA.Enabled = True : Me.txtS6_RawScoreB.Enabled = True
            Me.txtS7_RawScoreA.Enabled = True : Me.txtS7_RawScoreB.Enabled = True
            Me.txtS8_RawScoreA.Enabled = True : Me.txtS8_RawScoreB.Enabled = True
            Me.txtS9_RawScoreA.Enabled = True : Me.txtS9_RawScoreB.Enabled = True
            Me.txtS10_RawScoreA.Enabled = True : Me.txtS10_RawScoreB.Enabled = True
            Me.txtS11_RawScoreA.Enabled = True : Me.txtS11_RawScoreB.Enabled = True
            Me.txtS12_RawScoreA.Enabled = True : Me.txtS12_RawScoreB.Enabled = True

            ' All 24 score boxes are enabled; with every row active there is nothing to disable.
            Me.txtS1_ScoreA.Enabled = True : Me.txtS1_ScoreB.Enabled = True
            Me.txtS2_ScoreA.Enabled = True : Me.txtS2_ScoreB.Enabled = True
            Me.txtS3_ScoreA.Enabled = True : Me.txtS3_ScoreB.Enabled = True
            Me.txtS4_ScoreA.Enabled = True : Me.txtS4_ScoreB.Enabled = True
            Me.txtS5_ScoreA.Enabled = True : Me.txtS5_ScoreB.Enabled = True
            Me.txtS6_ScoreA.Enabled = True : Me.txtS6_ScoreB.Enabled = True
            Me.txtS7_ScoreA.Enabled = True : Me.txtS7_ScoreB.Enabled = True
            Me.txtS8_ScoreA.Enabled = True : Me.txtS8_ScoreB.Enabled = True
            Me.txtS9_ScoreA.Enabled = True : Me.txtS9_ScoreB.Enabled = True
            Me.txtS10_ScoreA.Enabled = True : Me.txtS10_ScoreB.Enabled = True
            Me.txtS11_ScoreA.Enabled = True : Me.txtS11_ScoreB.Enabled = True
            Me.txtS12_ScoreA.Enabled = True : Me.txtS12_ScoreB.Enabled = True

            ' Single progress step for s = 12, the same count as s = 11.
            myProgressBar.PerformStep()

        End If

    End Sub
End Class
