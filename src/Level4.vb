''' <summary>
''' Runs one quiz round of six multiple-choice questions on a Windows form, with a running score, a
''' tick limit and four single-use helper buttons. The visible vot panel marks the current question:
''' each answer handler shows the next question label and panel and hides the current panel, and the
''' helper handlers test those panels to choose the question they act on. Score, time and the flags
''' ch, ch1, ch2 and ch3 are read and written by these handlers but never reset here. The round ends
''' by showing Level5 or Lose and hiding this form.
''' </summary>
Public Class Level4
    ''' <summary>
    ''' Shows four percentages for the current question, one message box each, then hides the
    ''' button. Each block is guarded by ch = 0 and sets ch to 1 first, so only the first block
    ''' whose panel is visible runs and every later block is skipped. Once ch is 1 the button does
    ''' nothing more, and Load re-shows it only while ch is still 0.
    ''' </summary>
    Private Sub Vote_Click(sender As Object, e As EventArgs) Handles Vote.Click
        If vot15.Visible = True And ch = 0 Then
            ch = 1
            MessageBox.Show("Report : 31%")
            MessageBox.Show("Field : 37%")
            MessageBox.Show("Record : 32%")
            MessageBox.Show("File : 0%")
            Vote.Visible = False
        End If
        If vot16.Visible = True And ch = 0 Then
            ch = 1
            MessageBox.Show("32 bit : 13%")
            MessageBox.Show("6 bit : 20%")
            MessageBox.Show("128 bit : 37%")
            MessageBox.Show("64 bit : 30%")
            Vote.Visible = False
        End If
        If vot17.Visible = True And ch = 0 Then
            ch = 1
            MessageBox.Show("Rabbit : 2%")
            MessageBox.Show("Creeper : 40%")
            MessageBox.Show("Eik Cloner : 10%")
            MessageBox.Show("SCA Virus : 48%")
            Vote.Visible = False
        End If
        If vot18.Visible = True And ch = 0 Then
            ch = 1
            MessageBox.Show("C : 20%")
            MessageBox.Show("CAAL : 17%")
            MessageBox.Show("Python : 25%")
            MessageBox.Show("Prolog : 28%")
            Vote.Visible = False
        End If
        If vot19.Visible = True And ch = 0 Then
            ch = 1
            MessageBox.Show("Wind.Vista : 48%")
            MessageBox.Show("Mac : 2%")
            MessageBox.Show("Linux : 31%")
            MessageBox.Show("Win. XP : 19%")
            Vote.Visible = False
        End If
        If vot20.Visible = True And ch = 0 Then
            ch = 1
            MessageBox.Show("Raghunath Mashelkar : 12%")
            MessageBox.Show("Nanadan Nilekani : 18%")
            MessageBox.Show("Jayant Narlikar : 22%")
            MessageBox.Show("Vijay Bhatkar : 48%")
            Vote.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Removes two options from the current question. A block runs only when both its question
    ''' label and its vot panel are visible. The panel check matters because answering never hides
    ''' earlier question labels, so Qes15 stays visible after the round moves on. Setting ch1 to 1
    ''' first stops any later block in the same click.
    ''' </summary>
    Private Sub Fifty_Click(sender As Object, e As EventArgs) Handles Fifty.Click
        If Qes15.Visible = True And ch1 = 0 And vot15.Visible = True Then
            ch1 = 1
            ' For every question the two options hidden are never the one whose handler adds
            ' points. For question 15 the scoring option is b15, so a15 and d15 go.
            a15.Visible = False
            d15.Visible = False
            Fifty.Visible = False
        End If
        If Qes16.Visible = True And ch1 = 0 And vot16.Visible = True Then
            ch1 = 1
            a16.Visible = False
            d16.Visible = False
            Fifty.Visible = False
        End If
        If Qes17.Visible = True And ch1 = 0 And vot17.Visible = True Then
            ch1 = 1
            a17.Visible = False
            c17.Visible = False
            Fifty.Visible = False
        End If
        If Qes18.Visible = True And ch1 = 0 And vot18.Visible = True Then
            ch1 = 1
            a18.Visible = False
            b18.Visible = False
            Fifty.Visible = False
        End If
        If Qes19.Visible = True And ch1 = 0 And vot19.Visible = True Then
            ch1 = 1
            b19.Visible = False
            d19.Visible = False
            Fifty.Visible = False
        End If
        If Qes20.Visible = True And ch1 = 0 And vot20.Visible = True Then
            ch1 = 1
            a20.Visible = False
            b20.Visible = False
            Fifty.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Works like Fifty_Click, with its own flag ch2 and its own button, and hides the same two
    ''' options for each question. Used after Fifty on the same question, it hides controls that are
    ''' already hidden, so the options do not change, though ch2 still becomes 1.
    ''' </summary>
    Private Sub Fifty1_Click(sender As Object, e As EventArgs) Handles Fifty1.Click
        If Qes15.Visible = True And ch2 = 0 And vot15.Visible = True Then
            ch2 = 1
            a15.Visible = False
            d15.Visible = False
            Fifty1.Visible = False
        End If
        If Qes16.Visible = True And ch2 = 0 And vot16.Visible = True Then
            ch2 = 1
            a16.Visible = False
            d16.Visible = False
            Fifty1.Visible = False
        End If
        If Qes17.Visible = True And ch2 = 0 And vot17.Visible = True Then
            ch2 = 1
            a17.Visible = False
            c17.Visible = False
            Fifty1.Visible = False
        End If
        If Qes18.Visible = True And ch2 = 0 And vot18.Visible = True Then
            ch2 = 1
            a18.Visible = False
            b18.Visible = False
            Fifty1.Visible = False
        End If
        If Qes19.Visible = True And ch2 = 0 And vot19.Visible = True Then
            ch2 = 1
            b19.Visible = False
            d19.Visible = False
            Fifty1.Visible = False
        End If
        If Qes20.Visible = True And ch2 = 0 And vot20.Visible = True Then
            ch2 = 1
            a20.Visible = False
            b20.Visible = False
            Fifty1.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Shows one hint message for the current question, chosen by which vot panel is visible, then
    ''' hides the button. ch3 makes it single use through the same first-match guard as ch in
    ''' Vote_Click.
    ''' </summary>
    Private Sub Ph_Click(sender As Object, e As EventArgs) Handles Ph.Click
        If vot15.Visible = True And ch3 = 0 Then
            ch3 = 1
            MessageBox.Show("May be Field ")
            Ph.Visible = False
        End If
        If vot16.Visible = True And ch3 = 0 Then
            ch3 = 1
            MessageBox.Show("May be 128 bit ")
            Ph.Visible = False
        End If
        If vot17.Visible = True And ch3 = 0 Then
            ch3 = 1
            MessageBox.Show("May be Creeper ")
            Ph.Visible = False
        End If
        If vot18.Visible = True And ch3 = 0 Then
            ch3 = 1
            MessageBox.Show(" May be Prolog ")
            Ph.Visible = False
        End If
        If vot19.Visible = True And ch3 = 0 Then
            ch3 = 1
            MessageBox.Show("May be Linux ")
            Ph.Visible = False
        End If
        If vot20.Visible = True And ch3 = 0 Then
            ch3 = 1
            MessageBox.Show("May be Vijay Bhatkar ")
            Ph.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Each option handler here is named by a letter and a question number. The right option adds 5
    ''' to Score and the others leave it unchanged. Every handler rewrites Marks so the label
    ''' matches Score, shows the next question label, and moves visibility from the current vot
    ''' panel to the next one, which is the state the helper buttons read.
    ''' </summary>
    Private Sub a15_Click(sender As Object, e As EventArgs) Handles a15.Click
        MessageBox.Show("Wrong Answer")
        ' Marks.Text receives the numeric Score through an implicit conversion to text.
        Marks.Text = Score
        Qes16.Visible = True
        vot15.Visible = False
        vot16.Visible = True
    End Sub
    Private Sub b15_Click(sender As Object, e As EventArgs) Handles b15.Click
        MessageBox.Show("Right Answer")
        ' This is the only option for question 15 that changes Score: a score of 40 becomes 45,
        ' and Marks then shows 45.
        Score = Score + 5
        Marks.Text = Score
        Qes16.Visible = True
        vot15.Visible = False
        vot16.Visible = True
    End Sub
    Private Sub c15_Click(sender As Object, e As EventArgs) Handles c15.Click
        MessageBox.Show("Wrong Answer")
        Marks.Text = Score
        Qes16.Visible = True
        vot15.Visible = False
        vot16.Visible = True
    End Sub
    Private Sub d15_Click(sender As Object, e As EventArgs) Handles d15.Click
        MessageBox.Show("Wrong Answer")
        Marks.Text = Score
        Qes16.Visible = True
        vot15.Visible = False
        vot16.Visible = True
    End Sub
    Private Sub a16_Click(sender As Object, e As EventArgs) Handles a16.Click
        MessageBox.Show("Wrong Answer")
        Marks.Text = Score
        Qes17.Visible = True
        vot16.Visible = False
        vot17.Visible = True
    End Sub
    Private Sub b16_Click(sender As Object, e As EventArgs) Handles b16.Click
        MessageBox.Show("Wrong Answer")
        Marks.Text = Score
        Qes17.Visible = True
        vot16.Visible = False
        vot17.Visible = True
    End Sub
    Private Sub d16_Click(sender As Object, e As EventArgs) Handles d16.Click
        MessageBox.Show("Wrong Answer")
        Marks.Text = Score
        Qes17.Visible = True
        vot16.Visible = False
        vot17.Visible = True
    End Sub
    ''' <summary>
    ''' Handles binds this method to c16 regardless of where it sits in the class, so its position
    ''' after d16 does not matter.
    ''' </summary>
    Private Sub c16_Click(sender As Object, e As EventArgs) Handles c16.Click
        MessageBox.Show("Right Answer")
        Score = Score + 5
        Marks.Text = Score
        Qes17.Visible = True
        vot16.Visible = False
        vot17.Visible = True
    End Sub
    Private Sub a17_Click(sender As Object, e As EventArgs) Handles a17.Click
        MessageBox.Show("Wrong Answer")
        Marks.Text = Score
        Qes18.Visible = True
        vot17.Visible = False
        vot18.Visible = True
    End Sub
    Private Sub b17_Click(sender As Object, e As EventArgs) Handles b17.Click
        MessageBox.Show("Right Answer")
        Score = Score + 5
        Marks.Text = Score
        Qes18.Visible = True
        vot17.Visible = False
        vot18.Visible = True
    End Sub
    Private Sub c17_Click(sender As Object, e As EventArgs) Handles c17.Click
        MessageBox.Show("Wrong Answer")
        Marks.Text = Score
        Qes18.Visible = True
        vot17.Visible = False
        vot18.Visible = True
    End Sub
    Private Sub d17_Click(sender As Object, e As EventArgs) Handles d17.Click
        MessageBox.Show("Wrong Answer")
        Marks.Text = Score
        Qes18.Visible = True
        vot17.Visible = False
        vot18.Visible = True
    End Sub
    ''' <summary>
    ''' Every question 18 handler switches from vot18 to vot19, so after any of them the helper
    ''' buttons act on question 19.
    ''' </summary>
    Private Sub a18_Click(sender As Object, e As EventArgs) Handles a18.Click
        MessageBox.Show("Wrong Answer")
        Marks.Text = Score
        Qes19.Visible = True
        vot18.Visible = False
        vot19.Visible = True
    End Sub
    Private Sub b18_Click(sender As Object, e As EventArgs) Handles b18.Click
        MessageBox.Show("Wrong Answer")
        Marks.Text = Score
        Qes19.Visible = True
        vot18.Visible = False
        vot19.Visible = True
    End Sub
    Private Sub c18_Click(sender As Object, e As EventArgs) Handles c18.Click
        MessageBox.Show("Wrong Answer")
        Marks.Text = Score
        Qes19.Visible = True
        vot18.Visible = False
        vot19.Visible = True
    End Sub
    Private Sub d18_Click(sender As Object, e As EventArgs) Handles d18.Click
        MessageBox.Show("Right Answer")
        Score = Score + 5
        Marks.Text = Score
        Qes19.Visible = True
        vot18.Visible = False
        vot19.Visible = True
    End Sub
    ''' <summary>
    ''' Prepares the round each time the form loads: makes Ll3 visible, starts the timer and shows
    ''' the current Score. Each helper button is made visible only while its flag is still 0. A flag
    ''' already set to 1 leaves that button's visibility untouched.
    ''' </summary>
    Private Sub Level4_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Ll3.Visible = True
        ' time is not reset here, so the first tick continues from whatever value time holds when
        ' the form loads.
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
    ''' Each of the four question 19 handlers hands the round to question 20 and vot20. Only this
    ''' one adds points.
    ''' </summary>
    Private Sub c19_Click(sender As Object, e As EventArgs) Handles c19.Click
        MessageBox.Show("Right Answer")
        Score = Score + 5
        Marks.Text = Score
        Qes20.Visible = True
        vot19.Visible = False
        vot20.Visible = True
    End Sub
    Private Sub a19_Click(sender As Object, e As EventArgs) Handles a19.Click
        MessageBox.Show("Wrong Answer")
        Marks.Text = Score
        Qes20.Visible = True
        vot19.Visible = False
        vot20.Visible = True
    End Sub

    Private Sub b19_Click(sender As Object, e As EventArgs) Handles b19.Click
        MessageBox.Show("Wrong Answer")
        Marks.Text = Score
        Qes20.Visible = True
        vot19.Visible = False
        vot20.Visible = True
    End Sub

    Private Sub d19_Click(sender As Object, e As EventArgs) Handles d19.Click
        MessageBox.Show("Wrong Answer")
        Marks.Text = Score
        Qes20.Visible = True
        vot19.Visible = False
        vot20.Visible = True
    End Sub

    ''' <summary>
    ''' The question 20 handlers end the round: they stop the timer, then choose the next form by
    ''' the total. The timer stops before the form hides so that a later tick cannot also show Lose.
    ''' </summary>
    Private Sub a20_Click(sender As Object, e As EventArgs) Handles a20.Click
        MessageBox.Show("Wrong Answer")
        Marks.Text = Score
        vot20.Visible = False
        Timer1.Stop()
        ' A score of 80 or more passes. A score of 75 before the last question reaches 80 with d20
        ' and opens Level5, while any other option leaves it at 75 and opens Lose.
        If Score >= 80 Then
            Level5.Show()
        Else
            Lose.Show()
        End If
        ' Hide keeps this form's instance and its control state instead of closing it.
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Ends the round the same way as a20_Click, without adding points.
    ''' </summary>
    Private Sub b20_Click(sender As Object, e As EventArgs) Handles b20.Click
        MessageBox.Show("Wrong Answer")
        Marks.Text = Score
        vot20.Visible = False
        Timer1.Stop()
        If Score >= 80 Then
            Level5.Show()
        Else
            Lose.Show()
        End If
        Me.Hide()

    End Sub

    Private Sub c20_Click(sender As Object, e As EventArgs) Handles c20.Click
        MessageBox.Show("Wrong Answer")
        Marks.Text = Score
        vot20.Visible = False
        Timer1.Stop()
        If Score >= 80 Then
            Level5.Show()
        Else
            Lose.Show()
        End If
        Me.Hide()

    End Sub

    ''' <summary>
    ''' Adds 5 before the comparison, so the threshold check sees the new total.
    ''' </summary>
    Private Sub d20_Click(sender As Object, e As EventArgs) Handles d20.Click
        MessageBox.Show("Right Answer")
        Score = Score + 5
        Marks.Text = Score
        vot20.Visible = False
        Timer1.Stop()
        If Score >= 80 Then
            Level5.Show()
        Else
            Lose.Show()
        End If
        Me.Hide()

    End Sub

    ''' <summary>
    ''' Counts ticks in time and shows the count in lt1. The length of a tick is set by Timer1's
    ''' interval, so the limit is a number of ticks, not a fixed number of seconds.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        time = time + 1
        lt1.Text = time
        ' The limit is passed on the tick that makes time 61. Reaching it stops the timer, shows a
        ' message and ends the game in Lose.
        If time > 60 Then
            Timer1.Stop()
            MessageBox.Show("Time is Up")
            Lose.Show()
            Me.Hide()
        End If
    End Sub

    ''' <summary>
    ''' Empty handler, so clicking the count label does nothing.
    ''' </summary>
    Private Sub lt1_Click(sender As Object, e As EventArgs) Handles lt1.Click

    End Sub
End Class
