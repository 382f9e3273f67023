''' <summary>
''' Runs a timed three-question quiz round. Answering a question reveals the next one by showing its
''' QesN control and swapping which of vot1, vot2 or vot3 is visible. The vote, fifty-fifty and
''' phone handlers use that visibility to tell which question is current. Each of these helpers
''' works once: a flag is set to 1 and its button is hidden. A right answer adds 5 to Score, which
''' is mirrored in Marks. The round ends on the third answer or when the timer runs out; then Main
''' and this form are hidden and either Level2 or Lose is shown.
''' </summary>
Public Class Level1
    ''' <summary>
    ''' Shows the vote percentages for the current question. ch is set to 1 inside the first
    ''' matching block, so the later checks fail in the same click. Because every block needs ch =
    ''' 0, any later click does nothing.
    ''' </summary>
    Private Sub Vote_Click(sender As Object, e As EventArgs) Handles Vote.Click
        If vot1.Visible = True And ch = 0 Then
            ch = 1
            MessageBox.Show("Thar : 30%")
            MessageBox.Show("Kalhari : 4%")
            MessageBox.Show("Sahara : 66%")
            MessageBox.Show("Sonoran : 0%")
            Vote.Visible = False
        End If
        If vot2.Visible = True And ch = 0 Then
            ch = 1
            MessageBox.Show("India : 17%")
            MessageBox.Show("Nepal : 77%")
            MessageBox.Show("Tibet : 0%")
            MessageBox.Show("China : 6%")
            Vote.Visible = False
        End If
        If vot3.Visible = True And ch = 0 Then
            ch = 1
            MessageBox.Show("Kolkata : 25%")
            MessageBox.Show("Cochin : 10%")
            MessageBox.Show("Chennai : 30%")
            MessageBox.Show("Mumbai : 35%")
            Vote.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' A block runs only when both the question's QesN and its votN are visible. It hides two of
    ''' that question's four options and then the button itself.
    ''' </summary>
    Private Sub Fifty_Click(sender As Object, e As EventArgs) Handles Fifty.Click
        If Qes1.Visible = True And ch1 = 0 And vot1.Visible = True Then
            ch1 = 1
            a1.Visible = False
            d1.Visible = False
            Fifty.Visible = False
        End If
        If Qes2.Visible = True And ch1 = 0 And vot2.Visible = True Then
            ch1 = 1
            c2.Visible = False
            d2.Visible = False
            Fifty.Visible = False
        End If
        If Qes3.Visible = True And ch1 = 0 And vot3.Visible = True Then
            ch1 = 1
            a3.Visible = False
            b3.Visible = False
            Fifty.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Does the same as Fifty_Click but tracks use with its own flag, ch2. Each button can be used
    ''' once, and on the same question both hide the same two options.
    ''' </summary>
    Private Sub Fifty1_Click(sender As Object, e As EventArgs) Handles Fifty1.Click
        If Qes1.Visible = True And ch2 = 0 And vot1.Visible = True Then
            ch2 = 1
            a1.Visible = False
            d1.Visible = False
            Fifty1.Visible = False
        End If
        If Qes2.Visible = True And ch2 = 0 And vot2.Visible = True Then
            ch2 = 1
            c2.Visible = False
            d2.Visible = False
            Fifty1.Visible = False
        End If
        If Qes3.Visible = True And ch2 = 0 And vot3.Visible = True Then
            ch2 = 1
            a3.Visible = False
            b3.Visible = False
            Fifty1.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Shows one suggested answer for the current question. It uses the same first-match,
    ''' single-use pattern as Vote_Click, with ch3 as the flag.
    ''' </summary>
    Private Sub Ph_Click(sender As Object, e As EventArgs) Handles Ph.Click
        If vot1.Visible = True And ch3 = 0 Then
            ch3 = 1
            MessageBox.Show("May be Sahara ")
            Ph.Visible = False
        End If
        If vot2.Visible = True And ch3 = 0 Then
            ch3 = 1
            MessageBox.Show("May be Nepal ")
            Ph.Visible = False
        End If
        If vot3.Visible = True And ch3 = 0 Then
            ch3 = 1
            MessageBox.Show("May be Mumbai ")
            Ph.Visible = False
        End If
    End Sub

    Private Sub a1_Click(sender As Object, e As EventArgs) Handles a1.Click
        MessageBox.Show("Wrong Answer")
        Marks.Text = Score
        Qes2.Visible = True
        vot1.Visible = False
        vot2.Visible = True
    End Sub

    Private Sub b1_Click(sender As Object, e As EventArgs) Handles b1.Click
        MessageBox.Show("Wrong Answer")
        Marks.Text = Score
        Qes2.Visible = True
        vot1.Visible = False
        vot2.Visible = True
    End Sub

    ''' <summary>
    ''' This is the only handler for the first question that adds to Score; the others just
    ''' redisplay it and move on. Hiding vot1 and showing vot2 is what makes the helper handlers act
    ''' on question two.
    ''' </summary>
    Private Sub c1_Click(sender As Object, e As EventArgs) Handles c1.Click
        MessageBox.Show("Right Answer")
        Score = Score + 5
        Marks.Text = Score
        Qes2.Visible = True
        vot1.Visible = False
        vot2.Visible = True
    End Sub

    Private Sub d1_Click(sender As Object, e As EventArgs) Handles d1.Click
        MessageBox.Show("Wrong Answer")
        Marks.Text = Score
        Qes2.Visible = True
        vot1.Visible = False
        vot2.Visible = True
    End Sub

    Private Sub a2_Click(sender As Object, e As EventArgs) Handles a2.Click
        MessageBox.Show("Wrong Answer")
        Marks.Text = Score
        Qes3.Visible = True
        vot2.Visible = False
        vot3.Visible = True
    End Sub

    Private Sub b2_Click(sender As Object, e As EventArgs) Handles b2.Click
        MessageBox.Show("Right Answer")
        Score = Score + 5
        Marks.Text = Score
        Qes3.Visible = True
        vot2.Visible = False
        vot3.Visible = True
    End Sub

    Private Sub c2_Click(sender As Object, e As EventArgs) Handles c2.Click
        MessageBox.Show("Wrong Answer")
        Marks.Text = Score
        Qes3.Visible = True
        vot2.Visible = False
        vot3.Visible = True
    End Sub

    ''' <summary>
    ''' In every handler for the third question, the timer is stopped before leaving the form so a
    ''' late tick cannot also show Lose. Score &gt;= 10 needs two right answers at 5 points each.
    ''' For example, right on questions one and three gives 10, which leads to Level2, while a
    ''' single right answer gives 5, which leads to Lose.
    ''' </summary>
    Private Sub a3_Click(sender As Object, e As EventArgs) Handles a3.Click
        MessageBox.Show("Wrong Answer")
        Marks.Text = Score
        vot3.Visible = False
        Timer1.Stop()
        If Score >= 10 Then
            Level2.Show()
        Else
            Lose.Show()
        End If
        Main.Hide()
        Me.Hide()
    End Sub

    Private Sub d3_Click(sender As Object, e As EventArgs) Handles d3.Click
        MessageBox.Show("Right Answer")
        Score = Score + 5
        Marks.Text = Score
        vot3.Visible = False
        Timer1.Stop()
        If Score >= 10 Then
            Level2.Show()
        Else
            Lose.Show()
        End If
        Main.Hide()
        Me.Hide()
    End Sub

    Private Sub b3_Click(sender As Object, e As EventArgs) Handles b3.Click
        MessageBox.Show("Wrong Answer")
        Marks.Text = Score
        vot3.Visible = False
        Timer1.Stop()
        If Score >= 10 Then
            Level2.Show()
        Else
            Lose.Show()
        End If
        Main.Hide()
        Me.Hide()
    End Sub

    Private Sub c3_Click(sender As Object, e As EventArgs) Handles c3.Click
        MessageBox.Show("Wrong Answer")
        Marks.Text = Score
        vot3.Visible = False
        Timer1.Stop()
        If Score >= 10 Then
            Level2.Show()
        Else
            Lose.Show()
        End If
        Main.Hide()
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Unlike the other wrong-answer handlers, this one refreshes Marks only when Score is above
    ''' zero.
    ''' </summary>
    Private Sub d2_Click(sender As Object, e As EventArgs) Handles d2.Click
        MessageBox.Show("Wrong Answer")
        If Score > 0 Then
            Marks.Text = Score
        End If
        Qes3.Visible = True
        vot2.Visible = False
        vot3.Visible = True
    End Sub

    ''' <summary>
    ''' The timer starts when the form loads, so the time limit covers the whole round.
    ''' </summary>
    Private Sub Level1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Timer1.Start()
    End Sub

    ''' <summary>
    ''' time goes up by one on each tick and is shown in lt1. Once it passes 60, the timer is
    ''' stopped first so the "Time is Up" message cannot repeat, and the round ends at Lose whatever
    ''' the score.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        time = time + 1
        lt1.Text = time
        If time > 60 Then
            Timer1.Stop()
            MessageBox.Show("Time is Up")
            Lose.Show()
            Main.Hide()
            Me.Hide()
        End If
    End Sub

    Private Sub lt1_Click(sender As Object, e As EventArgs) Handles lt1.Click

    End Sub
End Class
