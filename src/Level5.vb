''' <summary>
''' Runs a five-question quiz round that shows one answer panel at a time, from vot21 through vot25.
''' Each answer handler hides the current panel, reveals the next question and panel, and adds 5 to
''' Score for the answer counted as right. Four lifeline buttons, Vote, Fifty, Fifty1 and Ph, act on
''' whichever panel is visible, and each has a flag (ch, ch1, ch2, ch3) that is set to 1 on use and
''' checked on load. Timer1 counts time up while the form is open. Any answer to the fifth question
''' stops the timer and opens youwin when Score is at least 100, otherwise Lose.
''' </summary>
Public Class Level5

    Private Sub Qes25_Enter(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Shows four poll messages for the question whose panel is visible, and each set of
    ''' percentages adds to 100, for example 19+12+37+32 for the first question. Setting ch to 1
    ''' inside the matching block makes every later block fail its test, so one click reports a
    ''' single poll and the lifeline can be used only once.
    ''' </summary>
    Private Sub Vote_Click(sender As Object, e As EventArgs) Handles Vote.Click
        If vot21.Visible = True And ch = 0 Then
            ch = 1
            MessageBox.Show("Alaska : 19%")
            MessageBox.Show("Melbourne : 12%")
            MessageBox.Show("France: 37%")
            MessageBox.Show("Mexico : 32%")
            Vote.Visible = False

        End If
        If vot22.Visible = True And ch = 0 Then
            ch = 1
            MessageBox.Show("1997 : 7%")
            MessageBox.Show("1998 : 41%")
            MessageBox.Show("1999 : 30%")
            MessageBox.Show("2000 : 22%")
            Vote.Visible = False

        End If
        If vot23.Visible = True And ch = 0 Then
            ch = 1
            MessageBox.Show("Hardwell : 40%")
            MessageBox.Show("Martin Garrix : 10%")
            MessageBox.Show("Dmitri Vegas & Like Mike : 48%")
            MessageBox.Show("Armin Van Buuren : 2%")
            Vote.Visible = False

        End If
        If vot24.Visible = True And ch = 0 Then
            ch = 1
            MessageBox.Show("Hardwell : 10%")
            MessageBox.Show("Marshmallow : 20%")
            MessageBox.Show("DJ Snake : 22%")
            MessageBox.Show("Martin Garrix : 48%")
            Vote.Visible = False

        End If
        If vot25.Visible = True And ch = 0 Then
            ch = 1
            MessageBox.Show("Amsterdam Music Festival : 55%")
            MessageBox.Show("Ultra Music Festival : 2%")
            MessageBox.Show("Tommarowland Winter Festival  : 12%")
            MessageBox.Show("Mysteryland Festival : 31%")
            Vote.Visible = False

        End If

    End Sub

    ''' <summary>
    ''' Hides two of the current question's four options. Earlier Qes labels stay visible once
    ''' shown, so the vot panel test is what picks the current question. In each case the hidden
    ''' pair spares the option whose handler adds 5; for the first question a21 and b21 go and c21
    ''' stays.
    ''' </summary>
    Private Sub Fifty_Click(sender As Object, e As EventArgs) Handles Fifty.Click
        If Qes21.Visible = True And ch1 = 0 And vot21.Visible = True Then
            ch1 = 1
            a21.Visible = False
            b21.Visible = False

            Fifty.Visible = False
        End If
        If Qes22.Visible = True And ch1 = 0 And vot22.Visible = True Then
            ch1 = 1
            a22.Visible = False
            d22.Visible = False
            Fifty.Visible = False
        End If
        If Qes23.Visible = True And ch1 = 0 And vot23.Visible = True Then
            ch1 = 1
            b23.Visible = False
            d23.Visible = False
            Fifty.Visible = False
        End If
        If Qes24.Visible = True And ch1 = 0 And vot24.Visible = True Then
            ch1 = 1
            b24.Visible = False
            c24.Visible = False
            Fifty.Visible = False
        End If
        If Qes25.Visible = True And ch1 = 0 And vot25.Visible = True Then
            ch1 = 1
            b25.Visible = False
            c25.Visible = False
            Fifty.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Does the same removal as Fifty_Click but is guarded by its own flag ch2. It can be used on a
    ''' later question, or on the same one, where it hides the same two options again.
    ''' </summary>
    Private Sub Fifty1_Click(sender As Object, e As EventArgs) Handles Fifty1.Click
        If Qes21.Visible = True And ch2 = 0 And vot21.Visible = True Then
            ch2 = 1
            a21.Visible = False
            b21.Visible = False

            Fifty1.Visible = False
        End If
        If Qes22.Visible = True And ch2 = 0 And vot22.Visible = True Then
            ch2 = 1
            a22.Visible = False
            d22.Visible = False
            Fifty1.Visible = False
        End If
        If Qes23.Visible = True And ch2 = 0 And vot23.Visible = True Then
            ch2 = 1
            b23.Visible = False
            d23.Visible = False
            Fifty1.Visible = False
        End If
        If Qes24.Visible = True And ch2 = 0 And vot24.Visible = True Then
            ch2 = 1
            b24.Visible = False
            c24.Visible = False
            Fifty1.Visible = False
        End If
        If Qes25.Visible = True And ch2 = 0 And vot25.Visible = True Then
            ch2 = 1
            b25.Visible = False
            c25.Visible = False
            Fifty1.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Shows one hint message for the visible panel, then sets ch3 so the later blocks are skipped
    ''' and the button stays hidden.
    ''' </summary>
    Private Sub Ph_Click(sender As Object, e As EventArgs) Handles Ph.Click
        If vot21.Visible = True And ch3 = 0 Then
            ch3 = 1
            MessageBox.Show("May be France")
            Ph.Visible = False
        End If
        If vot22.Visible = True And ch3 = 0 Then
            ch3 = 1
            MessageBox.Show("May be 1999 ")
            Ph.Visible = False
        End If
        If vot23.Visible = True And ch3 = 0 Then
            ch3 = 1
            MessageBox.Show("May be Dmitri Vegas & Like Mike ")
            Ph.Visible = False
        End If
        If vot24.Visible = True And ch3 = 0 Then
            ch3 = 1
            MessageBox.Show("May be Martin Garrix ")
            Ph.Visible = False
        End If
        If vot25.Visible = True And ch3 = 0 Then
            ch3 = 1
            MessageBox.Show("May be Amsterdam Music Festival ")
            Ph.Visible = False
        End If


    End Sub

    ''' <summary>
    ''' A wrong answer leaves Score unchanged but still rewrites Marks, then moves to the second
    ''' question by showing Qes22 and swapping vot21 for vot22; the other wrong-answer handlers
    ''' follow the same pattern for their question.
    ''' </summary>
    Private Sub a21_Click(sender As Object, e As EventArgs) Handles a21.Click
        MessageBox.Show("Wrong Answer")
        Marks.Text = Score
        Qes22.Visible = True
        vot21.Visible = False
        vot22.Visible = True
    End Sub

    Private Sub b21_Click(sender As Object, e As EventArgs) Handles b21.Click
        MessageBox.Show("Wrong Answer")
        Marks.Text = Score
        Qes22.Visible = True
        vot21.Visible = False
        vot22.Visible = True
    End Sub

    Private Sub d21_Click(sender As Object, e As EventArgs) Handles d21.Click
        MessageBox.Show("Wrong Answer")
        Marks.Text = Score
        Qes22.Visible = True
        vot21.Visible = False
        vot22.Visible = True
    End Sub

    ''' <summary>
    ''' This is the only first-question option that scores. Score rises by 5 before Marks is
    ''' refreshed, so the label shows the new total, for example 40 becomes 45.
    ''' </summary>
    Private Sub c21_Click(sender As Object, e As EventArgs) Handles c21.Click
        MessageBox.Show("Right Answer")
        Score = Score + 5
        Marks.Text = Score
        Qes22.Visible = True
        vot21.Visible = False
        vot22.Visible = True
    End Sub

    Private Sub b22_Click(sender As Object, e As EventArgs) Handles b22.Click
        MessageBox.Show("Wrong Answer")
        Marks.Text = Score
        Qes23.Visible = True
        vot22.Visible = False
        vot23.Visible = True
    End Sub

    Private Sub c22_Click(sender As Object, e As EventArgs) Handles c22.Click
        MessageBox.Show("Right Answer")
        Score = Score + 5
        Marks.Text = Score
        Qes23.Visible = True
        vot22.Visible = False
        vot23.Visible = True
    End Sub

    Private Sub d22_Click(sender As Object, e As EventArgs) Handles d22.Click
        MessageBox.Show("Wrong Answer")
        Marks.Text = Score
        Qes23.Visible = True
        vot22.Visible = False
        vot23.Visible = True
    End Sub

    Private Sub a22_Click(sender As Object, e As EventArgs) Handles a22.Click
        MessageBox.Show("Wrong Answer")
        Marks.Text = Score
        Qes23.Visible = True
        vot22.Visible = False
        vot23.Visible = True
    End Sub

    Private Sub a23_Click(sender As Object, e As EventArgs) Handles a23.Click
        MessageBox.Show("Wrong Answer")
        Marks.Text = Score
        Qes24.Visible = True
        vot23.Visible = False
        vot24.Visible = True

    End Sub

    Private Sub b23_Click(sender As Object, e As EventArgs) Handles b23.Click
        MessageBox.Show("Wrong Answer")
        Marks.Text = Score
        Qes24.Visible = True
        vot23.Visible = False
        vot24.Visible = True
    End Sub

    Private Sub d23_Click(sender As Object, e As EventArgs) Handles d23.Click
        MessageBox.Show("Wrong Answer")
        Marks.Text = Score
        Qes24.Visible = True
        vot23.Visible = False
        vot24.Visible = True
    End Sub

    Private Sub c23_Click(sender As Object, e As EventArgs) Handles c23.Click
        MessageBox.Show("Right Answer")
        Score = Score + 5
        Marks.Text = Score
        Qes24.Visible = True
        vot23.Visible = False
        vot24.Visible = True
    End Sub

    ''' <summary>
    ''' This is the scoring option for the fourth question, and it advances to the fifth just as the
    ''' wrong options b24, c24 and a24 do.
    ''' </summary>
    Private Sub d24_Click(sender As Object, e As EventArgs) Handles d24.Click
        MessageBox.Show("Right Answer")
        Score = Score + 5
        Marks.Text = Score
        Qes25.Visible = True
        vot24.Visible = False
        vot25.Visible = True
    End Sub

    Private Sub c24_Click(sender As Object, e As EventArgs) Handles c24.Click
        MessageBox.Show("Wrong Answer")
        Marks.Text = Score
        Qes25.Visible = True
        vot24.Visible = False
        vot25.Visible = True
    End Sub

    Private Sub b24_Click(sender As Object, e As EventArgs) Handles b24.Click
        MessageBox.Show("Wrong Answer")
        Marks.Text = Score
        Qes25.Visible = True
        vot24.Visible = False
        vot25.Visible = True
    End Sub

    Private Sub a24_Click(sender As Object, e As EventArgs) Handles a24.Click
        MessageBox.Show("Wrong Answer")
        Marks.Text = Score
        Qes25.Visible = True
        vot24.Visible = False
        vot25.Visible = True
    End Sub

    ''' <summary>
    ''' Answering the fifth question ends the round whether the answer is right or wrong.
    ''' </summary>
    Private Sub b25_Click(sender As Object, e As EventArgs) Handles b25.Click
        MessageBox.Show("Wrong Answer")
        Marks.Text = Score
        vot25.Visible = False

        ' Stopping the timer first keeps a later tick from reaching the Time is Up branch and
        ' opening Lose after the result is shown.
        Timer1.Stop()
        ' Score is not reset in this form, so the total here includes what it held when the form
        ' opened. Five right answers add only 25, so a round entered with 70 can finish at most at
        ' 95 and goes to Lose.
        If Score >= 100 Then

            youwin.Show()
        Else
            Lose.Show()
            Me.Hide()
        End If
        ' Level4 already hid itself when it opened this form. A loss above hides this form too, so
        ' its answers can't be clicked again behind Lose.
        Level4.Hide()
    End Sub

    Private Sub c25_Click(sender As Object, e As EventArgs) Handles c25.Click
        MessageBox.Show("Wrong Answer")
        Marks.Text = Score
        vot25.Visible = False

        Timer1.Stop()
        If Score >= 100 Then

            youwin.Show()
        Else
            Lose.Show()
            Me.Hide()
        End If
        Level4.Hide()
    End Sub

    Private Sub d25_Click(sender As Object, e As EventArgs) Handles d25.Click
        MessageBox.Show("Wrong Answer")
        Marks.Text = Score
        vot25.Visible = False

        Timer1.Stop()
        If Score >= 100 Then

            youwin.Show()
        Else
            Lose.Show()
            Me.Hide()
        End If
        Level4.Hide()

    End Sub

    ''' <summary>
    ''' This is the only fifth-question option that scores. The 5 is added before the 100 test, so
    ''' entering this answer with 95 reaches 100 and opens youwin.
    ''' </summary>
    Private Sub a25_Click(sender As Object, e As EventArgs) Handles a25.Click
        MessageBox.Show("Right Answer")
        Score = Score + 5
        Marks.Text = Score
        vot25.Visible = False

        Timer1.Stop()
        If Score >= 100 Then

            youwin.Show()
        Else
            Lose.Show()
            Me.Hide()
        End If
        Level4.Hide()
    End Sub

    ''' <summary>
    ''' Marks is set from Score and the timer starts without resetting time or Score, so both
    ''' continue from the values they hold when the form opens.
    ''' </summary>
    Private Sub Level5_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Ll4.Visible = True
        Timer1.Start()
        Marks.Text = Score
        ' Each lifeline button is shown only while its flag is still 0; a flag of 1 leaves that
        ' button's visibility as it is.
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

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' lt1 shows the elapsed count. With no reset in this form, a count that already stands at
        ' 50 when the form loads leaves 11 ticks before the round ends.
        time = time + 1
        lt1.Text = time
        ' Stops on the tick that takes time to 61, shows a message and ends the game in Lose.
        If time > 60 Then
            Timer1.Stop()
            MessageBox.Show("Time is Up")
            Lose.Show()
            Me.Hide()
        End If
    End Sub

    Private Sub lt1_Click(sender As Object, e As EventArgs) Handles lt1.Click

    End Sub

    Private Sub Label11_Click(sender As Object, e As EventArgs) Handles Label11.Click

    End Sub

    Private Sub youwin_Enter(sender As Object, e As EventArgs) Handles youwin.Enter

    End Sub
End Class
