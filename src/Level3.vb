''' <summary>
''' Runs quiz questions 9 to 14 on one form, each with four answer buttons. The current question is
''' tracked by which of the markers vot9 to vot14 is visible. Any answer click reports right or
''' wrong and adds 5 to Score only on the right one. It then reveals the next question group and
''' moves the marker forward. The four lifeline buttons (Vote, Fifty, Fifty1, Ph) read that marker
''' to choose their question, and each sets its own flag (ch, ch1, ch2, ch3) from 0 to 1 so it works
''' once. Timer1 counts elapsed seconds from Load, and the form is left when question 14 is answered
''' (Level4 or Lose by score) or when time runs out (Lose).
''' </summary>
Public Class Level3
    Private Sub ListBox1_SelectedIndexChanged(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' A wrong choice leaves Score unchanged, but Marks is still rewritten so the label matches the
    ''' total. Showing Qes10 and swapping vot9 for vot10 is what moves every lifeline on to question
    ''' 10.
    ''' </summary>
    Private Sub a9_Click(sender As Object, e As EventArgs) Handles a9.Click
        MessageBox.Show("Wrong Answer")
        Marks.Text = Score
        Qes10.Visible = True
        vot9.Visible = False
        vot10.Visible = True
    End Sub

    ''' <summary>
    ''' Shows the audience split for the current question as four message boxes, one per option. The
    ''' branches run in order and each requires ch = 0, so the first branch whose marker is visible
    ''' sets ch to 1 and every later branch is skipped. For example, with vot11 visible and ch at 0,
    ''' only the Biro, Waterman, Bicc and Write boxes appear and Vote is hidden. If no marker is
    ''' visible, nothing happens and ch stays 0.
    ''' </summary>
    Private Sub Vote_Click(sender As Object, e As EventArgs) Handles Vote.Click
        If vot9.Visible = True And ch = 0 Then
            ch = 1
            MessageBox.Show("Torah : 0%")
            MessageBox.Show("Bible : 32%")
            MessageBox.Show("Zend Avesta : 37%")
            MessageBox.Show("Gita : 31%")
            Vote.Visible = False
        End If
        If vot10.Visible = True And ch = 0 Then
            ch = 1
            MessageBox.Show("Jaidev : 7%")
            MessageBox.Show("Mohammad Iqbal : 41%")
            MessageBox.Show("Bankim Chandra Chattopadhyay : 30%")
            MessageBox.Show("Rabindranath Tagore : 22%")
            Vote.Visible = False
        End If
        If vot11.Visible = True And ch = 0 Then
            ch = 1
            MessageBox.Show("Biro : 48%")
            MessageBox.Show("Waterman : 40%")
            MessageBox.Show("Bicc : 10%")
            MessageBox.Show("Write : 2%")
            Vote.Visible = False
        End If
        If vot12.Visible = True And ch = 0 Then
            ch = 1
            MessageBox.Show("Diving bell : 10%")
            MessageBox.Show("Steam boat : 20%")
            MessageBox.Show("Hot air balloon : 22%")
            MessageBox.Show("Rotary steam engine : 48%")
            Vote.Visible = False
        End If
        If vot13.Visible = True And ch = 0 Then
            ch = 1
            MessageBox.Show("Dynamite : 55%")
            MessageBox.Show("Ladders : 2%")
            MessageBox.Show("Race cars : 12%")
            MessageBox.Show("Parachute : 31%")
            Vote.Visible = False
        End If
        If vot14.Visible = True And ch = 0 Then
            ch = 1
            MessageBox.Show("France : 12%")
            MessageBox.Show("United States : 48%")
            MessageBox.Show("Philippines : 22%")
            MessageBox.Show("England : 18%")
            Vote.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Right answer for question 9: Score rises by 5 before Marks is set, so the label shows the
    ''' new total, for example 20 becoming 25.
    ''' </summary>
    Private Sub c9_Click(sender As Object, e As EventArgs) Handles c9.Click
        MessageBox.Show("Right Answer")
        Score = Score + 5
        Marks.Text = Score
        Qes10.Visible = True
        vot9.Visible = False
        vot10.Visible = True
    End Sub

    ''' <summary>
    ''' Behaves exactly like a9: no score change, then on to question 10.
    ''' </summary>
    Private Sub b9_Click(sender As Object, e As EventArgs) Handles b9.Click
        MessageBox.Show("Wrong Answer")
        Marks.Text = Score
        Qes10.Visible = True
        vot9.Visible = False
        vot10.Visible = True
    End Sub

    Private Sub d9_Click(sender As Object, e As EventArgs) Handles d9.Click
        MessageBox.Show("Wrong Answer")
        Marks.Text = Score
        Qes10.Visible = True
        vot9.Visible = False
        vot10.Visible = True
    End Sub

    ''' <summary>
    ''' Right answer for question 10; adds 5 and moves the marker from vot10 to vot11.
    ''' </summary>
    Private Sub b10_Click(sender As Object, e As EventArgs) Handles b10.Click
        MessageBox.Show("Right Answer")
        Score = Score + 5
        Marks.Text = Score
        Qes11.Visible = True
        vot10.Visible = False
        vot11.Visible = True
    End Sub

    ''' <summary>
    ''' The wrong choices for question 10 (d10, c10, a10) all behave alike.
    ''' </summary>
    Private Sub d10_Click(sender As Object, e As EventArgs) Handles d10.Click
        MessageBox.Show("Wrong Answer")
        Marks.Text = Score
        Qes11.Visible = True
        vot10.Visible = False
        vot11.Visible = True
    End Sub

    Private Sub c10_Click(sender As Object, e As EventArgs) Handles c10.Click
        MessageBox.Show("Wrong Answer")
        Marks.Text = Score
        Qes11.Visible = True
        vot10.Visible = False
        vot11.Visible = True
    End Sub

    Private Sub a10_Click(sender As Object, e As EventArgs) Handles a10.Click
        MessageBox.Show("Wrong Answer")
        Marks.Text = Score
        Qes11.Visible = True
        vot10.Visible = False
        vot11.Visible = True
    End Sub

    ''' <summary>
    ''' Hides two wrong choices on the current question, leaving its right answer and one other; on
    ''' question 9, a9 and d9 go, leaving b9 and c9. Question groups are only made visible here,
    ''' never hidden, so several Qes groups can be visible at once and the vot marker is what picks
    ''' the current one. The ch1 = 0 test in each branch limits the handler to one branch per click
    ''' and to one use overall.
    ''' </summary>
    Private Sub Fifty_Click(sender As Object, e As EventArgs) Handles Fifty.Click
        If Qes9.Visible = True And ch1 = 0 And vot9.Visible = True Then
            ch1 = 1
            a9.Visible = False
            d9.Visible = False
            Fifty.Visible = False
        End If
        If Qes10.Visible = True And ch1 = 0 And vot10.Visible = True Then
            ch1 = 1
            a10.Visible = False
            c10.Visible = False
            Fifty.Visible = False
        End If
        If Qes11.Visible = True And ch1 = 0 And vot11.Visible = True Then
            ch1 = 1
            b11.Visible = False
            c11.Visible = False
            Fifty.Visible = False
        End If
        If Qes12.Visible = True And ch1 = 0 And vot12.Visible = True Then
            ch1 = 1
            a12.Visible = False
            c12.Visible = False
            Fifty.Visible = False
        End If
        If Qes13.Visible = True And ch1 = 0 And vot13.Visible = True Then
            ch1 = 1
            b13.Visible = False
            c13.Visible = False
            Fifty.Visible = False
        End If
        If Qes14.Visible = True And ch1 = 0 And vot14.Visible = True Then
            ch1 = 1
            a14.Visible = False
            d14.Visible = False
            Fifty.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' A second fifty-fifty with its own flag ch2, hiding the same pairs as Fifty. If both are used
    ''' on one question, the second hides buttons that are already hidden and changes nothing
    ''' visible, yet ch2 still becomes 1.
    ''' </summary>
    Private Sub Fifty1_Click(sender As Object, e As EventArgs) Handles Fifty1.Click
        If Qes9.Visible = True And ch2 = 0 And vot9.Visible = True Then
            ch2 = 1
            a9.Visible = False
            d9.Visible = False
            Fifty1.Visible = False
        End If
        If Qes10.Visible = True And ch2 = 0 And vot10.Visible = True Then
            ch2 = 1
            a10.Visible = False
            c10.Visible = False
            Fifty1.Visible = False
        End If
        If Qes11.Visible = True And ch2 = 0 And vot11.Visible = True Then
            ch2 = 1
            b11.Visible = False
            c11.Visible = False
            Fifty1.Visible = False
        End If
        If Qes12.Visible = True And ch2 = 0 And vot12.Visible = True Then
            ch2 = 1
            a12.Visible = False
            c12.Visible = False
            Fifty1.Visible = False
        End If
        If Qes13.Visible = True And ch2 = 0 And vot13.Visible = True Then
            ch2 = 1
            b13.Visible = False
            c13.Visible = False
            Fifty1.Visible = False
        End If
        If Qes14.Visible = True And ch2 = 0 And vot14.Visible = True Then
            ch2 = 1
            a14.Visible = False
            d14.Visible = False
            Fifty1.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Shows one suggested option for the current question, chosen by the visible vot marker; as in
    ''' Vote, the ch3 = 0 test allows one hint per click and one use overall.
    ''' </summary>
    Private Sub Ph_Click(sender As Object, e As EventArgs) Handles Ph.Click
        If vot9.Visible = True And ch3 = 0 Then
            ch3 = 1
            MessageBox.Show("May be Zend Avesta ")
            Ph.Visible = False
        End If
        If vot10.Visible = True And ch3 = 0 Then
            ch3 = 1
            MessageBox.Show("May be Mohammad Iqbal ")
            Ph.Visible = False
        End If
        If vot11.Visible = True And ch3 = 0 Then
            ch3 = 1
            MessageBox.Show("May be Biro ")
            Ph.Visible = False
        End If
        If vot12.Visible = True And ch3 = 0 Then
            ch3 = 1
            MessageBox.Show("May be Rotary steam engine ")
            Ph.Visible = False
        End If
        If vot13.Visible = True And ch3 = 0 Then
            ch3 = 1
            MessageBox.Show("May be Parachute ")
            Ph.Visible = False
        End If
        If vot14.Visible = True And ch3 = 0 Then
            ch3 = 1
            MessageBox.Show("May be Philippines ")
            Ph.Visible = False
        End If
    End Sub

    Private Sub Qes11_Enter(sender As Object, e As EventArgs) Handles Qes11.Enter

    End Sub

    ''' <summary>
    ''' Right answer for question 11; adds 5 and moves the marker to vot12.
    ''' </summary>
    Private Sub a11_Click(sender As Object, e As EventArgs) Handles a11.Click
        MessageBox.Show("Right Answer")
        Score = Score + 5
        Marks.Text = Score
        Qes12.Visible = True
        vot11.Visible = False
        vot12.Visible = True
    End Sub

    ''' <summary>
    ''' The wrong choices for question 11 (b11, c11, d11) leave Score as it is.
    ''' </summary>
    Private Sub b11_Click(sender As Object, e As EventArgs) Handles b11.Click
        MessageBox.Show("Wrong Answer")
        Marks.Text = Score
        Qes12.Visible = True
        vot11.Visible = False
        vot12.Visible = True
    End Sub

    Private Sub c11_Click(sender As Object, e As EventArgs) Handles c11.Click
        MessageBox.Show("Wrong Answer")
        Marks.Text = Score
        Qes12.Visible = True
        vot11.Visible = False
        vot12.Visible = True
    End Sub

    Private Sub d11_Click(sender As Object, e As EventArgs) Handles d11.Click
        MessageBox.Show("Wrong Answer")
        Marks.Text = Score
        Qes12.Visible = True
        vot11.Visible = False
        vot12.Visible = True
    End Sub

    ''' <summary>
    ''' Right answer for question 12; adds 5 and moves the marker to vot13.
    ''' </summary>
    Private Sub d12_Click(sender As Object, e As EventArgs) Handles d12.Click
        MessageBox.Show("Right Answer")
        Score = Score + 5
        Marks.Text = Score
        Qes13.Visible = True
        vot12.Visible = False
        vot13.Visible = True
    End Sub

    Private Sub b12_Click(sender As Object, e As EventArgs) Handles b12.Click
        MessageBox.Show("Wrong Answer")
        Marks.Text = Score
        Qes13.Visible = True
        vot12.Visible = False
        vot13.Visible = True
    End Sub

    Private Sub c12_Click(sender As Object, e As EventArgs) Handles c12.Click
        MessageBox.Show("Wrong Answer")
        Marks.Text = Score
        Qes13.Visible = True
        vot12.Visible = False
        vot13.Visible = True
    End Sub

    Private Sub a12_Click(sender As Object, e As EventArgs) Handles a12.Click
        MessageBox.Show("Wrong Answer")
        Marks.Text = Score
        Qes13.Visible = True
        vot12.Visible = False
        vot13.Visible = True
    End Sub

    ''' <summary>
    ''' Right answer for question 13, moving to question 14, whose handlers end the level instead of
    ''' revealing another group.
    ''' </summary>
    Private Sub d13_Click(sender As Object, e As EventArgs) Handles d13.Click
        MessageBox.Show("Right Answer")
        Score = Score + 5
        Marks.Text = Score
        Qes14.Visible = True
        vot13.Visible = False
        vot14.Visible = True
    End Sub

    Private Sub a13_Click(sender As Object, e As EventArgs) Handles a13.Click
        MessageBox.Show("Wrong Answer")
        Marks.Text = Score
        Qes14.Visible = True
        vot13.Visible = False
        vot14.Visible = True
    End Sub

    Private Sub b13_Click(sender As Object, e As EventArgs) Handles b13.Click
        MessageBox.Show("Wrong Answer")
        Marks.Text = Score
        Qes14.Visible = True
        vot13.Visible = False
        vot14.Visible = True
    End Sub

    Private Sub c13_Click(sender As Object, e As EventArgs) Handles c13.Click
        MessageBox.Show("Wrong Answer")
        Marks.Text = Score
        Qes14.Visible = True
        vot13.Visible = False
        vot14.Visible = True
    End Sub

    ''' <summary>
    ''' Answering question 14 ends the level. Hiding vot14 leaves no marker visible, so lifeline
    ''' clicks after this match none of their branches.
    ''' </summary>
    Private Sub a14_Click(sender As Object, e As EventArgs) Handles a14.Click
        MessageBox.Show("Wrong Answer")
        Marks.Text = Score
        vot14.Visible = False
        ' The timer is stopped before the next form appears so that a later tick cannot also show
        ' Lose after the player has moved on.
        Timer1.Stop()
        ' The pass mark applies to the running total: this level adds at most 30 (six questions at
        ' 5). A player entering with 40 needs three right answers here (40 + 15 = 55) to reach
        ' Level4, while two (50) leads to Lose.
        If Score >= 55 Then
            Level4.Show()
        Else
            Lose.Show()
        End If
        ' Hide keeps the form object alive rather than closing it.
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Right answer for question 14; the 5 points are added before the threshold test, so they
    ''' count toward the 55.
    ''' </summary>
    Private Sub c14_Click(sender As Object, e As EventArgs) Handles c14.Click
        MessageBox.Show("Right Answer")
        Score = Score + 5
        Marks.Text = Score
        vot14.Visible = False
        Timer1.Stop()
        If Score >= 55 Then
            Level4.Show()
        Else
            Lose.Show()
        End If
        Me.Hide()
    End Sub

    ''' <summary>
    ''' b14 and d14 repeat the a14 path exactly.
    ''' </summary>
    Private Sub b14_Click(sender As Object, e As EventArgs) Handles b14.Click
        MessageBox.Show("Wrong Answer")
        Marks.Text = Score
        vot14.Visible = False
        Timer1.Stop()
        If Score >= 55 Then
            Level4.Show()
        Else
            Lose.Show()
        End If
        Me.Hide()
    End Sub

    Private Sub d14_Click(sender As Object, e As EventArgs) Handles d14.Click
        MessageBox.Show("Wrong Answer")
        Marks.Text = Score
        vot14.Visible = False
        Timer1.Stop()
        If Score >= 55 Then
            Level4.Show()
        Else
            Lose.Show()
        End If
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Starts the clock and shows the Score carried in from earlier play. A lifeline button is
    ''' shown only while its flag is still 0, so one spent earlier is not brought back.
    ''' </summary>
    Private Sub Level3_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Ll2.Visible = True
        ' time is not reset here, so the count continues from whatever value time already holds.
        Timer1.Start()
        Marks.Text = Score
        If ch = 0 Then
            Vote.Visible = True
        End If
        If ch1 = 0 Then
            Fifty.Visible = True
        End If
        If ch2 = 0 Then
            Fifty1.Visible = True
        End If
        If ch3 = 0 Then
            Ph.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' The interval is 1000 ms, so time counts roughly whole seconds. The test first passes on the
    ''' tick that makes time 61. It stops the timer, shows a message and ends the game in Lose.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        time = time + 1
        ' lt1 shows the elapsed count as it rises, not a countdown.
        lt1.Text = time
        If time > 60 Then
            Timer1.Stop()
            MessageBox.Show("Time is Up")
            ' Running out of time leads to Lose whatever the score.
            Lose.Show()
            Me.Hide()
        End If
    End Sub
End Class
