''' <summary>
''' Runs a number-category quiz on a grid of five rows of five clickable tiles. Clicking a tile
''' fills it with a random number of the kind picked by the radio buttons (multiples, factors,
''' primes, squares or triangle numbers), scaled by the level scrollbar, and writes that row's
''' category into the answers panel. Each row keeps its own base number in RandomNumberForQuestion,
''' so every Multiples or Factors tile in a row is drawn from the same base. Clicking a row's label
''' clears the row and its base, and the answers button shows or hides the answers panel.
''' </summary>
Public Class Form1
    Dim y As Integer
    Dim x As Integer
    Dim RandomNumberForQuestion(5) As Integer
    Dim RowNumber As Integer
    Dim Level As Integer
    Dim TriangleBaseNumber As Integer
    Dim IsItAPrime As Integer
    Dim IsItAFactor As Integer
    Dim ItsAPrime As Boolean
    Dim CountFactors As Integer
    Dim LabelPosition As Integer
    Dim Answer As String
    Private Sub btnEnd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEnd.Click
        ' End stops the whole process at once, with no further form events.
        If MsgBox("Do you really want to end the program?", MsgBoxStyle.YesNo, "End Of program") = MsgBoxResult.Yes Then
            End
        End If
    End Sub

    ''' <summary>
    ''' Each tile's Tag is a two-digit number: the tens digit is the row and the units digit is the
    ''' column from 1 to 5. For example, Tag 34 gives RowNumber 3 and LabelPosition 4. The tile is
    ''' disabled once it is filled, so it gets only one number until its row is reset.
    ''' </summary>
    Private Sub lbl1a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbl1a.Click, lbl1c.Click, lbl2c.Click, lbl3c.Click, lbl4c.Click, lbl5c.Click, lbl5a.Click, lbl5b.Click, lbl1e.Click, lbl1d.Click, lbl1b.Click, lbl4a.Click, lbl3a.Click, lbl2a.Click, lbl2e.Click, lbl2d.Click, lbl2b.Click, lbl3e.Click, lbl3d.Click, lbl3b.Click, lbl4e.Click, lbl4d.Click, lbl4b.Click, lbl5e.Click, lbl5d.Click, lbl2c.Click
        ' Level is read at click time, so moving the scrollbar only affects tiles clicked
        ' afterwards.
        Level = hsbLevel.Value
        'Below identifies which row the answer will be given for
        RowNumber = Int(sender.tag / 10)
' The duplicate checks further down jump back to this label to draw a new number for the same
' tile.
startquestion:
        ' The loop body acts only when y equals the tile's Tag, so at most one question is
        ' generated per pass. A Tag whose units digit is outside 1 to 5 leaves the text unchanged.
        For y = 10 * RowNumber + 1 To 10 * RowNumber + 5
            If sender.tag = y Then
                'This section and the next identifies which type of question you will be given, and then creates a random number and generates an answer.
                If rbnMultiples.Checked Then
                    If RandomNumberForQuestion(RowNumber) = 0 Or RandomNumberForQuestion(RowNumber) > 11 Then
                        ' The base is 2 to 11 and is kept for the row, so every tile in it shows a
                        ' multiple of the same number. A base above 11 was kept from Factors and is
                        ' drawn again.
                        RandomNumberForQuestion(RowNumber) = Int((10 * Rnd()) + 2)

                    End If
                    ' The multiplier runs from 2 to 10*Level+1. For example, with Level 2 and base
                    ' 7 the tile shows a value from 14 to 147.
                    sender.text = Format(Int(10 * Level * Rnd() + 2) * RandomNumberForQuestion(RowNumber))
                    Answer = "Multiples of " & Format(RandomNumberForQuestion(RowNumber))
                End If
                If rbnFactors.Checked Then
                    ' A base below 12 is none yet or one kept from Multiples, which has too few
                    ' factors for the row, so a new one is drawn.
                    If RandomNumberForQuestion(RowNumber) < 12 Then
                        ' Draws a base from 2 to 40*Level+1 until it is not prime and has at least
                        ' five divisors other than 1 and itself. For example, 24 (divisors 2, 3,
                        ' 4, 6, 8, 12) is kept and 16 (2, 4, 8) is drawn again. Together with 1
                        ' and the base, that gives at least seven factors, which is enough for
                        ' five distinct tiles in the row.
                        Do
                            CountFactors = 0
                            RandomNumberForQuestion(RowNumber) = Int(40 * Level * Rnd() + 2)
                            ItsAPrime = True
                            For x = 2 To RandomNumberForQuestion(RowNumber) - 1
                                ' An exact divisor makes the floating quotient equal its integer
                                ' part.
                                If RandomNumberForQuestion(RowNumber) / x = Int(RandomNumberForQuestion(RowNumber) / x) Then
                                    ItsAPrime = False
                                    CountFactors = CountFactors + 1
                                End If
                            Next
                        Loop While ItsAPrime = True Or CountFactors < 5

                    End If

startfactor:
                    ' Picks a value from 1 to the base and retries until it divides the base
                    ' exactly, so 1 and the base itself can both be shown. For example, with base
                    ' 24, a draw of 7 is rejected.
                    IsItAFactor = Int(RandomNumberForQuestion(RowNumber) * Rnd() + 1)
                    If Int(RandomNumberForQuestion(RowNumber) / IsItAFactor) <> RandomNumberForQuestion(RowNumber) / IsItAFactor Then GoTo startfactor
                    sender.text = IsItAFactor
                    Answer = "Factors of " & Format(RandomNumberForQuestion(RowNumber))
                End If

                If rbnPrimes.Checked Then
startprime:
                    ' The candidate runs from 2 to 50*Level+1. Any divisor found by trial division
                    ' restarts the draw. The number 2 always passes, because its loop runs from 2
                    ' to 1 and never executes.
                    IsItAPrime = Int(50 * Level * Rnd() + 2)
                    For x = 2 To IsItAPrime - 1
                        If Int(IsItAPrime / x) = IsItAPrime / x Then
                            GoTo startprime
                        End If
                    Next
                    sender.text = IsItAPrime
                    Answer = "Prime numbers"
                End If
                If rbnSquares.Checked Then
                    ' Squares of 2 to 10*Level+1, which gives 4 to 121 at Level 1.
                    sender.text = Format(Int(10 * Level * Rnd() + 2) ^ 2)
                    Answer = "Square numbers"
                End If
                If rbnTriangles.Checked Then
                    TriangleBaseNumber = Int(10 * Level * Rnd() + 2)
                    ' T*(T-1)/2 with T from 2 upward gives 1, 3, 6, 10, and so on. For example,
                    ' T=5 gives 10.
                    sender.text = Format(TriangleBaseNumber * (TriangleBaseNumber - 1) / 2)
                    Answer = "Triangle numbers"
                End If


            End If
        Next
        'Identify the possible column placement on the screen for when an answer is added to the label clicked on
        LabelPosition = sender.tag - (10 * Int(sender.tag / 10))
        'If the number is already shown in another label of the same row, a new one is generated
        If RowNumber = 1 Then
            ' The LabelPosition test skips the tile's own label. Empty labels never match a
            ' freshly generated number, so only numbers already shown in the row force a redraw.
            If sender.text = lbl1a.Text And LabelPosition <> 1 Then GoTo startquestion
            If sender.text = lbl1b.Text And LabelPosition <> 2 Then GoTo startquestion
            If sender.text = lbl1c.Text And LabelPosition <> 3 Then GoTo startquestion
            If sender.text = lbl1d.Text And LabelPosition <> 4 Then GoTo startquestion
            If sender.text = lbl1e.Text And LabelPosition <> 5 Then GoTo startquestion
            ' The heading is rewritten on every click in the row, so it names the category of the
            ' latest tile filled.
            lblAnswer1.Text = "1) " & Answer
        End If
        If RowNumber = 2 Then
            If sender.text = lbl2a.Text And LabelPosition <> 1 Then GoTo startquestion
            If sender.text = lbl2b.Text And LabelPosition <> 2 Then GoTo startquestion
            If sender.text = lbl2c.Text And LabelPosition <> 3 Then GoTo startquestion
            If sender.text = lbl2d.Text And LabelPosition <> 4 Then GoTo startquestion
            If sender.text = lbl2e.Text And LabelPosition <> 5 Then GoTo startquestion
            lblAnswer2.Text = "2) " & Answer
        End If
        If RowNumber = 3 Then
            If sender.text = lbl3a.Text And LabelPosition <> 1 Then GoTo startquestion
            If sender.text = lbl3b.Text And LabelPosition <> 2 Then GoTo startquestion
            If sender.text = lbl3c.Text And LabelPosition <> 3 Then GoTo startquestion
            If sender.text = lbl3d.Text And LabelPosition <> 4 Then GoTo startquestion
            If sender.text = lbl3e.Text And LabelPosition <> 5 Then GoTo startquestion
            lblAnswer3.Text = "3) " & Answer
        End If
        If RowNumber = 4 Then
            If sender.text = lbl4a.Text And LabelPosition <> 1 Then GoTo startquestion
            If sender.text = lbl4b.Text And LabelPosition <> 2 Then GoTo startquestion
            If sender.text = lbl4c.Text And LabelPosition <> 3 Then GoTo startquestion
            If sender.text = lbl4d.Text And LabelPosition <> 4 Then GoTo startquestion
            If sender.text = lbl4e.Text And LabelPosition <> 5 Then GoTo startquestion
            lblAnswer4.Text = "4) " & Answer
        End If
        If RowNumber = 5 Then
            If sender.text = lbl5a.Text And LabelPosition <> 1 Then GoTo startquestion
            If sender.text = lbl5b.Text And LabelPosition <> 2 Then GoTo startquestion
            If sender.text = lbl5c.Text And LabelPosition <> 3 Then GoTo startquestion
            If sender.text = lbl5d.Text And LabelPosition <> 4 Then GoTo startquestion
            If sender.text = lbl5e.Text And LabelPosition <> 5 Then GoTo startquestion
            lblAnswer5.Text = "5) " & Answer
        End If
        ' Disabling the tile stops a second click from replacing its number. The row label click
        ' enables it again.
        sender.enabled = False
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Seeds Rnd from the system timer, so each run produces different numbers.
        Randomize()
    End Sub

    Private Sub hsbLevel_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsbLevel.Scroll
        ' The scrollbar value is only displayed here. The click handler reads Level itself when a
        ' tile is clicked.
        lblLevel.Text = Format(hsbLevel.Value)
    End Sub

    Private Sub lblRow1Label_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblRow1Label.Click
        ' A base of 0 makes both the Multiples and the Factors branches draw a new base on the
        ' row's next click.
        RandomNumberForQuestion(1) = 0
        lbl1a.Text = ""
        lbl1b.Text = ""
        lbl1c.Text = ""
        lbl1d.Text = ""
        lbl1e.Text = ""
        lbl1a.Enabled = True
        lbl1b.Enabled = True
        lbl1c.Enabled = True
        lbl1d.Enabled = True
        lbl1e.Enabled = True
        lblAnswer1.Text = ""
    End Sub

    Private Sub lblRow2Label_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblRow2Label.Click
        RandomNumberForQuestion(2) = 0
        lbl2a.Text = ""
        lbl2b.Text = ""
        lbl2c.Text = ""
        lbl2d.Text = ""
        lbl2e.Text = ""
        lbl2a.Enabled = True
        lbl2b.Enabled = True
        lbl2c.Enabled = True
        lbl2d.Enabled = True
        lbl2e.Enabled = True
        lblAnswer2.Text = ""
    End Sub

    Private Sub lblRow3Label_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblRow3Label.Click
        RandomNumberForQuestion(3) = 0
        lbl3a.Text = ""
        lbl3b.Text = ""
        lbl3c.Text = ""
        lbl3d.Text = ""
        lbl3e.Text = ""
        lbl3a.Enabled = True
        lbl3b.Enabled = True
        lbl3c.Enabled = True
        lbl3d.Enabled = True
        lbl3e.Enabled = True
        lblAnswer3.Text = ""
    End Sub

    Private Sub lblRow4Label_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblRow4Label.Click
        RandomNumberForQuestion(4) = 0
        lbl4a.Text = ""
        lbl4b.Text = ""
        lbl4c.Text = ""
        lbl4d.Text = ""
        lbl4e.Text = ""
        lbl4a.Enabled = True
        lbl4b.Enabled = True
        lbl4c.Enabled = True
        lbl4d.Enabled = True
        lbl4e.Enabled = True
        lblAnswer4.Text = ""
    End Sub

    Private Sub lblRow5Label_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblRow5Label.Click
        RandomNumberForQuestion(5) = 0
        lbl5a.Text = ""
        lbl5b.Text = ""
        lbl5c.Text = ""
        lbl5d.Text = ""
        lbl5e.Text = ""
        lbl5a.Enabled = True
        lbl5b.Enabled = True
        lbl5c.Enabled = True
        lbl5d.Enabled = True
        lbl5e.Enabled = True
        lblAnswer5.Text = ""
    End Sub

    Private Sub btnAnswers_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAnswers.Click
        ' The button's caption holds the panel's state: "Hide Answers" means the panel is
        ' currently visible.
        If btnAnswers.Text = "Hide Answers" Then
            btnAnswers.Text = "Show Answers"
            gbxAnswers.Visible = False

        Else
            btnAnswers.Text = "Hide Answers"
            gbxAnswers.Visible = True
        End If
    End Sub
End Class
