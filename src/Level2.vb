''' <summary>
''' Runs a five-question quiz round, questions 4 to 8, with a running tick counter and three
''' one-shot lifelines. The current question is marked by which of vot4 to vot8 is visible. Each
''' answer handler changes Score, reveals the next Qes group and moves that visibility from the
''' current vot control to the next. The lifeline handlers read the same visibility to choose their
''' hint, and the flags ch, ch1, ch2 and ch3 are set to 1 on use so each lifeline fires once. The
''' round ends on any question 8 answer, which stops the timer and opens Level3 or Lose by score, or
''' when Timer1_Tick passes its limit.
''' </summary>
Public Class Level2
    ''' <summary>
    ''' Shows an audience poll for the current question as four modal boxes in turn, and each set of
    ''' four figures adds to 100, for example 0 + 91 + 7 + 2 for question 4. The blocks are not
    ''' chained with ElseIf, but setting ch to 1 inside one makes every later ch = 0 test fail, so
    ''' one click shows at most one poll before the button is hidden.
    ''' </summary>
    Private Sub Vote_Click(sender As Object, e As EventArgs) Handles Vote.Click
        If vot4.Visible = True And ch = 0 Then
            ch = 1
            MessageBox.Show("Labour : 0%")
            MessageBox.Show("Nazi : 91%")
            MessageBox.Show("Ku-Klux-Klan : 7%")
            MessageBox.Show("Democratic : 2%")
            Vote.Visible = False
        End If

        If vot5.Visible = True And ch = 0 Then
            ch = 1
            MessageBox.Show("Britain : 30%")
            MessageBox.Show("France : 41%")
            MessageBox.Show("Egypt : 7%")
            MessageBox.Show("Greek : 22%")
            Vote.Visible = False
        End If

        If vot6.Visible = True And ch = 0 Then
            ch = 1
            MessageBox.Show("Pune : 40%")
            MessageBox.Show("Rajkot : 2%")
            MessageBox.Show("Chennai : 10%")
            MessageBox.Show("Mumbai : 48%")
            Vote.Visible = False
        End If

        If vot7.Visible = True And ch = 0 Then
            ch = 1
            MessageBox.Show("Cricket : 0%")
            MessageBox.Show("Football : 78%")
            MessageBox.Show("Hockey : 20%")
            MessageBox.Show("volleyball : 2%")
            Vote.Visible = False
        End If
        If vot8.Visible = True And ch = 0 Then
            ch = 1
            MessageBox.Show("Russia : 8%")
            MessageBox.Show("Korea : 22%")
            MessageBox.Show("Holland : 5%")
            MessageBox.Show("Japan : 65%")
            Vote.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Removes two options from the current question, leaving the option whose handler adds 5 and
    ''' one other: a and d for question 4, c and d for 5, b and c for 6, a and d for 7, a and c for
    ''' 8. The vot test is needed because answer handlers reveal the next Qes group without hiding
    ''' earlier ones, so several Qes groups can be visible at once and only the vot control
    ''' identifies the current question.
    ''' </summary>
    Private Sub Fifty_Click(sender As Object, e As EventArgs) Handles Fifty.Click
        If Qes4.Visible = True And ch1 = 0 And vot4.Visible = True Then
            ch1 = 1
            a4.Visible = False
            d4.Visible = False
            Fifty.Visible = False

        End If

        If Qes5.Visible = True And ch1 = 0 And vot5.Visible = True Then
            ch1 = 1
            c5.Visible = False
            d5.Visible = False
            Fifty.Visible = False
        End If
        If Qes6.Visible = True And ch1 = 0 And vot6.Visible = True Then
            ch1 = 1
            b6.Visible = False
            c6.Visible = False
            Fifty.Visible = False
        End If
        If Qes7.Visible = True And ch1 = 0 And vot7.Visible = True Then
            ch1 = 1
            a7.Visible = False
            d7.Visible = False
            Fifty.Visible = False
        End If

        If Qes8.Visible = True And ch1 = 0 And vot8.Visible = True Then
            ch1 = 1
            a8.Visible = False
            c8.Visible = False
            Fifty.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Same as Fifty_Click but with its own flag ch2 and button; it hides the same two options, so
    ''' using both lifelines on one question hides nothing more.
    ''' </summary>
    Private Sub Fifty1_Click(sender As Object, e As EventArgs) Handles Fifty1.Click
        If Qes4.Visible = True And ch2 = 0 And vot4.Visible = True Then
            ch2 = 1
            a4.Visible = False
            d4.Visible = False
            Fifty1.Visible = False
        End If
        If Qes5.Visible = True And ch2 = 0 And vot5.Visible = True Then
            ch2 = 1
            c5.Visible = False
            d5.Visible = False
            Fifty1.Visible = False
        End If
        If Qes6.Visible = True And ch2 = 0 And vot6.Visible = True Then
            ch2 = 1
            b6.Visible = False
            c6.Visible = False
            Fifty1.Visible = False
        End If

        If Qes7.Visible = True And ch2 = 0 And vot7.Visible = True Then
            ch2 = 1
            a7.Visible = False
            d7.Visible = False
            Fifty1.Visible = False
        End If
        If Qes8.Visible = True And ch2 = 0 And vot8.Visible = True Then
            ch2 = 1
            a8.Visible = False
            c8.Visible = False
            Fifty1.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Picks the hint by which vot control is visible, and as in Vote_Click, setting ch3 before the
    ''' later tests lets at most one block run per click.
    ''' </summary>
    Private Sub Ph_Click(sender As Object, e As EventArgs) Handles Ph.Click
        If vot4.Visible = True And ch3 = 0 Then
            ch3 = 1
            MessageBox.Show("May be Nazi ")
            Ph.Visible = False
        End If
        If vot5.Visible = True And ch3 = 0 Then
            ch3 = 1
            MessageBox.Show("May be Britain ")
            Ph.Visible = False
        End If
        If vot6.Visible = True And ch3 = 0 Then
            ch3 = 1
            MessageBox.Show("May be Pune ")
            Ph.Visible = False
        End If
        If vot7.Visible = True And ch3 = 0 Then
            ch3 = 1
            MessageBox.Show("May be Football ")
            Ph.Visible = False
        End If
        If vot8.Visible = True And ch3 = 0 Then
            ch3 = 1
            MessageBox.Show("May be Japan ")
            Ph.Visible = False
        End If
    End Sub

    Private Sub Label4_Click(sender As Object, e As EventArgs) Handles Label4.Click

    End Sub


    ''' <summary>
    ''' Right answer for question 6; like every answer handler for questions 4 to 7, it changes
    ''' Score by 5, refreshes Marks, reveals the next Qes group and moves the vot marker forward,
    ''' which is what points the lifelines at the new question.
    ''' </summary>
    Private Sub a6_Click(sender As Object, e As EventArgs) Handles a6.Click
        MessageBox.Show("Right Answer")
        Score += 5
        ' Marks.Text receives the numeric Score through an implicit conversion to text.
        Marks.Text = Score
        Qes7.Visible = True
        vot6.Visible = False
        vot7.Visible = True
    End Sub

    Private Sub vot7_Click(sender As Object, e As EventArgs) Handles vot7.Click

    End Sub

    ''' <summary>
    ''' Starts the timer and shows the Score carried into this form; time is not reset here, so the
    ''' counter resumes from whatever value it already holds.
    ''' </summary>
    Private Sub Level2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Ll1.Visible = True
        Timer1.Start()
        Marks.Text = Score
        ' Each lifeline button is made visible only while its flag is still 0, so a lifeline
        ' already used is not shown again by this handler.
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
    ''' A wrong answer on questions 4 to 7 costs 5 points, and nothing here keeps Score from going
    ''' below zero.
    ''' </summary>
    Private Sub a4_Click(sender As Object, e As EventArgs) Handles a4.Click
        MessageBox.Show("Wrong Answer")
        Score -= 5
        Marks.Text = Score
        Qes5.Visible = True
        vot4.Visible = False
        vot5.Visible = True
    End Sub

    Private Sub b4_Click(sender As Object, e As EventArgs) Handles b4.Click
        MessageBox.Show("Right Answer")
        Score += 5
        Marks.Text = Score
        Qes5.Visible = True
        vot4.Visible = False
        vot5.Visible = True
    End Sub


    Private Sub c4_Click(sender As Object, e As EventArgs) Handles c4.Click
        MessageBox.Show("Wrong Answer")
        Score -= 5
        Marks.Text = Score
        Qes5.Visible = True
        vot4.Visible = False
        vot5.Visible = True
    End Sub

    Private Sub d4_Click(sender As Object, e As EventArgs) Handles d4.Click
        MessageBox.Show("Wrong Answer")
        Score -= 5
        Marks.Text = Score
        Qes5.Visible = True
        vot4.Visible = False
        vot5.Visible = True
    End Sub


    Private Sub a5_Click(sender As Object, e As EventArgs) Handles a5.Click
        MessageBox.Show("Right Answer")
        Score += 5
        Marks.Text = Score
        Qes6.Visible = True
        vot5.Visible = False
        vot6.Visible = True
    End Sub

    Private Sub b5_Click(sender As Object, e As EventArgs) Handles b5.Click
        MessageBox.Show("Wrong Answer")
        Score -= 5
        Marks.Text = Score
        Qes6.Visible = True
        vot5.Visible = False
        vot6.Visible = True
    End Sub

    Private Sub c5_Click(sender As Object, e As EventArgs) Handles c5.Click
        MessageBox.Show("Wrong Answer")
        Score -= 5
        Marks.Text = Score
        Qes6.Visible = True
        vot5.Visible = False
        vot6.Visible = True
    End Sub

    Private Sub d5_Click(sender As Object, e As EventArgs) Handles d5.Click
        MessageBox.Show("Wrong Answer")
        Score -= 5
        Marks.Text = Score
        Qes6.Visible = True
        vot5.Visible = False
        vot6.Visible = True
    End Sub


    Private Sub b6_Click(sender As Object, e As EventArgs) Handles b6.Click
        MessageBox.Show("Wrong Answer")
        Score -= 5
        Marks.Text = Score
        Qes7.Visible = True
        vot6.Visible = False
        vot7.Visible = True
    End Sub

    Private Sub c6_Click(sender As Object, e As EventArgs) Handles c6.Click
        MessageBox.Show("Wrong Answer")
        Score -= 5
        Marks.Text = Score
        Qes7.Visible = True
        vot6.Visible = False
        vot7.Visible = True
    End Sub

    Private Sub d6_Click(sender As Object, e As EventArgs) Handles d6.Click
        MessageBox.Show("Wrong Answer")
        Score -= 5
        Marks.Text = Score
        Qes7.Visible = True
        vot6.Visible = False
        vot7.Visible = True
    End Sub

    Private Sub b7_Click(sender As Object, e As EventArgs) Handles b7.Click
        MessageBox.Show("Right Answer")
        Score += 5
        Marks.Text = Score
        Qes8.Visible = True
        vot7.Visible = False
        vot8.Visible = True
    End Sub

    Private Sub a7_Click(sender As Object, e As EventArgs) Handles a7.Click
        MessageBox.Show("Wrong Answer")
        Score -= 5
        Marks.Text = Score
        Qes8.Visible = True
        vot7.Visible = False
        vot8.Visible = True
    End Sub

    Private Sub c7_Click(sender As Object, e As EventArgs) Handles c7.Click
        MessageBox.Show("Wrong Answer")
        Score -= 5
        Marks.Text = Score
        Qes8.Visible = True
        vot7.Visible = False
        vot8.Visible = True
    End Sub

    Private Sub d7_Click(sender As Object, e As EventArgs) Handles d7.Click
        MessageBox.Show("Wrong Answer")
        Score -= 5
        Marks.Text = Score
        Qes8.Visible = True
        vot7.Visible = False
        vot8.Visible = True
    End Sub

    Private Sub Label6_Click(sender As Object, e As EventArgs) Handles Label6.Click

    End Sub

    ''' <summary>
    ''' Any answer to question 8 ends the round. A wrong pick here leaves Score unchanged, unlike
    ''' questions 4 to 7, and Marks is only refreshed. Timer1 is stopped before switching forms so
    ''' that a later tick cannot show Time is Up and open Lose on top of the chosen form.
    ''' </summary>
    Private Sub a8_Click(sender As Object, e As EventArgs) Handles a8.Click
        MessageBox.Show("Wrong Answer")
        Marks.Text = Score
        vot8.Visible = False
        Timer1.Stop()

        ' The pass mark is 30 after the last answer. For example, entering with 10 and answering
        ' all five right gives 10 + 25 = 35 and opens Level3. Missing question 4 but getting the
        ' rest gives 10 - 5 + 20 = 25 and opens Lose.
        If Score >= 30 Then
            Level3.Show()
        Else
            Lose.Show()
        End If
        ' Hide keeps this form instance, with its control states, instead of closing it.
        Me.Hide()
    End Sub

    ''' <summary>
    ''' The only question 8 answer that changes Score, adding 5 before the same threshold test used
    ''' by the wrong answers.
    ''' </summary>
    Private Sub d8_Click(sender As Object, e As EventArgs) Handles d8.Click
        MessageBox.Show("Right Answer")
        Score += 5
        Marks.Text = Score
        vot8.Visible = False
        Timer1.Stop()

        If Score >= 30 Then
            Level3.Show()
        Else
            Lose.Show()
        End If
        Me.Hide()
    End Sub

    Private Sub c8_Click(sender As Object, e As EventArgs) Handles c8.Click
        MessageBox.Show("Wrong Answer")
        Marks.Text = Score
        vot8.Visible = False
        Timer1.Stop()

        If Score >= 30 Then
            Level3.Show()
        Else
            Lose.Show()
        End If
        Me.Hide()
    End Sub

    Private Sub b8_Click(sender As Object, e As EventArgs) Handles b8.Click
        MessageBox.Show("Wrong Answer")
        Marks.Text = Score
        vot8.Visible = False
        Timer1.Stop()

        If Score >= 30 Then
            Level3.Show()
        Else
            Lose.Show()
        End If
        Me.Hide()
    End Sub

    Private Sub Qes6_Enter(sender As Object, e As EventArgs) Handles Qes6.Enter

    End Sub

    Private Sub Label5_Click(sender As Object, e As EventArgs) Handles Label5.Click

    End Sub

    ''' <summary>
    ''' Adds one to time on each tick and shows the count in lt1; because Load does not zero time,
    ''' the limit of 60 applies to the running value, not to ticks since the last Load.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        time += 1
        lt1.Text = time
        ' With a 1000 ms interval, the message comes on the tick that takes time past 60, and the
        ' game ends in Lose.
        If time > 60 Then
            ' The timer is stopped before the message because MessageBox.Show blocks this handler
            ' while the message loop keeps running, and a timer still running could raise Tick
            ' again and stack more Time is Up boxes.
            Timer1.Stop()
            MessageBox.Show("Time is Up")
            Lose.Show()
            Me.Hide()
        End If
    End Sub
End Class
