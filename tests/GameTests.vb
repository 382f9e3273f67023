''' <summary>
''' These tests drive the game's forms through Ui.Play, which runs each test on its own STA thread
''' with fresh default form instances and returns the message-box texts in the order shown. The
''' Module1 fields (Score, time, ch to ch3) are module-level, so they are not new for each test;
''' each test sets the ones it depends on before showing a level. Tests then click buttons with
''' PerformClick and check Visible flags and label texts. Wait pumps messages so the forms' timers
''' can tick.
''' </summary>
Public Class GameTests
    <Fact>
    Sub MainButtonOpensLevel1AndStartsItsCount()
        ' time is reset to 0 because it carries over between tests. After a wait longer than one
        ' tick, lt1 reads 1, which is the count from 0 plus one tick.
        Play(Sub(forms)
                 time = 0
                 forms.Main.Show()
                 forms.Main.Button1.PerformClick()
                 Assert.True(forms.Level1.Visible)
                 Wait(1300)
                 Assert.Equal("1", forms.Level1.lt1.Text)
             End Sub)
    End Sub

    <Fact>
    Sub AnswerSaysRightOrWrongScoresAndShowsTheNextQuestion()
        ' In Level1 the right answer c1 takes Score from 0 to 5 and moves to question 2 with its
        ' own vote panel. The wrong answer a2 then leaves Score at 5, because Level1 takes nothing
        ' off. Each answer adds one message box, so said holds both verdicts in click order.
        Dim said = Play(Sub(forms)
                            Score = 0
                            Dim level = forms.Level1
                            level.Show()
                            level.c1.PerformClick()
                            Assert.Equal(5, Score)
                            Assert.Equal("5", level.Marks.Text)
                            Assert.True(level.Qes2.Visible)
                            Assert.False(level.vot1.Visible)
                            Assert.True(level.vot2.Visible)
                            level.a2.PerformClick()
                            Assert.Equal(5, Score)
                            Assert.Equal("5", level.Marks.Text)
                            Assert.True(level.Qes3.Visible)
                            Assert.True(level.vot3.Visible)
                        End Sub)
        Assert.Equal({"Right Answer", "Wrong Answer"}, said)
    End Sub

    ''' <summary>
    ''' Right answers all through a level, from a score that ends exactly on the pass mark or 5 short
    ''' of it; the level hides either way, so its last answers can't be clicked again, but for a
    ''' won Level5, which youwin covers.
    ''' </summary>
    <Theory>
    <InlineData("Level1", "c1 b2 d3", 10, "Level2")>
    <InlineData("Level2", "b4 a5 a6 b7 d8", 30, "Level3")>
    <InlineData("Level3", "c9 b10 a11 d12 d13 c14", 55, "Level4")>
    <InlineData("Level4", "b15 c16 b17 d18 c19 d20", 80, "Level5")>
    <InlineData("Level5", "c21 c22 c23 d24 a25", 100, "Level5.youwin")>
    Sub LastAnswerPassesAtTheMarkAndLosesBelowIt(level As String, answers As String, mark As Integer, passed As String)
        Dim rightAnswers = answers.Split(" "c)
        For Each shortBy In {0, 5}
            Play(Sub(forms)
                     ' For Level1 (three answers, mark 10), shortBy 0 starts Score at 10 - 15 = -5
                     ' and ends it at 10, which passes. shortBy 5 starts at -10 and ends at 5,
                     ' below the mark, so Lose shows.
                     Score = mark - 5 * rightAnswers.Length - shortBy
                     Part(forms, level).Show()
                     For Each answer In rightAnswers
                         CType(Part(forms, level & "." & answer), Button).PerformClick()
                     Next
                     Assert.Equal(mark - shortBy, Score)
                     ' For Level5, passed is "Level5.youwin", so Part returns that control rather
                     ' than a form.
                     Assert.Equal(shortBy = 0, Part(forms, passed).Visible)
                     Assert.Equal(shortBy <> 0, forms.Lose.Visible)
                     ' Only a won Level5 stays visible; every other outcome hides the level.
                     Assert.Equal(level = "Level5" And shortBy = 0, Part(forms, level).Visible)
                 End Sub)
        Next
    End Sub

    <Fact>
    Sub Level2TakesFiveOffForAWrongAnswerButForItsLast()
        Play(Sub(forms)
                 ' The wrong a4 takes Score from 20 to 15, and a5, a6 and b7 bring it to 30. The
                 ' wrong a8 on the last question takes nothing off, so Score is still 30, Level2's
                 ' mark, and Level3 opens.
                 Score = 20
                 Dim level = forms.Level2
                 level.Show()
                 level.a4.PerformClick()
                 Assert.Equal("15", level.Marks.Text)
                 level.a5.PerformClick()
                 level.a6.PerformClick()
                 level.b7.PerformClick()
                 level.a8.PerformClick()
                 Assert.Equal(30, Score)
                 Assert.True(forms.Level3.Visible)
             End Sub)
    End Sub

    <Fact>
    Sub VoteGivesTheCurrentQuestionsPollOncePerGame()
        Dim said = Play(Sub(forms)
                            ch = 0
                            Dim level = forms.Level1
                            level.Show()
                            ' The wrong a1 moves on to question 2, so the poll checked is that
                            ' question's poll, given as four message boxes.
                            level.a1.PerformClick()
                            level.Vote.PerformClick()
                            Assert.False(level.Vote.Visible)
                            ' Forcing the button visible again shows that ch, not just visibility,
                            ' blocks a second poll: no further message appears.
                            level.Vote.Visible = True
                            level.Vote.PerformClick()
                        End Sub)
        Assert.Equal({"Wrong Answer", "India : 17%", "Nepal : 77%", "Tibet : 0%", "China : 6%"}, said)
    End Sub

    <Fact>
    Sub EachFiftyHidesTwoWrongAnswersOfTheCurrentQuestionOncePerGame()
        ' ch1 and ch2 are cleared so both halving lifelines start unused.
        Play(Sub(forms)
                 ch1 = 0
                 ch2 = 0
                 Dim level = forms.Level1
                 level.Show()
                 level.Fifty1.PerformClick()
                 Assert.Equal({False, True, True, False}, {level.a1.Visible, level.b1.Visible, level.c1.Visible, level.d1.Visible})
                 Assert.False(level.Fifty1.Visible)
                 level.c1.PerformClick()
                 ' Fifty1 is already spent, so clicking it again on question 2 leaves c2 and d2
                 ' showing. Fifty is checked the same way on question 3.
                 level.Fifty1.Visible = True
                 level.Fifty1.PerformClick()
                 Assert.True(level.c2.Visible And level.d2.Visible)
                 level.Fifty.PerformClick()
                 Assert.Equal({True, True, False, False}, {level.a2.Visible, level.b2.Visible, level.c2.Visible, level.d2.Visible})
                 Assert.False(level.Fifty.Visible)
                 level.b2.PerformClick()
                 level.Fifty.Visible = True
                 level.Fifty.PerformClick()
                 Assert.True(level.a3.Visible And level.b3.Visible)
             End Sub)
    End Sub

    <Theory>
    <InlineData("Fifty")>
    <InlineData("Fifty1")>
    Sub FiftyOnQuestion22KeepsTheRightAnswer(lifeline As String)
        Play(Sub(forms)
                 ch1 = 0
                 ch2 = 0
                 Dim level = forms.Level5
                 level.Show()
                 ' The wrong a21 moves to question 22, whose right answer is c22. Either lifeline
                 ' must keep c22 and b22 and hide a22 and d22.
                 level.a21.PerformClick()
                 CType(Part(forms, "Level5." & lifeline), Button).PerformClick()
                 Assert.Equal({False, True, True, False}, {level.a22.Visible, level.b22.Visible, level.c22.Visible, level.d22.Visible})
             End Sub)
    End Sub

    <Fact>
    Sub PhGivesTheCurrentQuestionsHintOncePerGame()
        Dim said = Play(Sub(forms)
                            ch3 = 0
                            Dim level = forms.Level1
                            level.Show()
                            ' Two wrong answers bring up question 3, so the hint compared
                            ' (trailing space included) is that question's.
                            level.a1.PerformClick()
                            level.a2.PerformClick()
                            level.Ph.PerformClick()
                            Assert.False(level.Ph.Visible)
                            level.Ph.Visible = True
                            level.Ph.PerformClick()
                        End Sub)
        Assert.Equal({"Wrong Answer", "Wrong Answer", "May be Mumbai "}, said)
    End Sub

    <Theory>
    <InlineData("Level2")>
    <InlineData("Level3")>
    <InlineData("Level4")>
    <InlineData("Level5")>
    Sub LevelOpensWithTheCarriedScoreAndTheUnusedLifelines(level As String)
        Play(Sub(forms)
                 ' A flag of 1 marks a used lifeline. The opening level should show only Fifty and
                 ' Ph, whose flags are 0, and Marks should show the carried 35.
                 Score = 35
                 ch = 1
                 ch1 = 0
                 ch2 = 1
                 ch3 = 0
                 Part(forms, level).Show()
                 Assert.Equal("35", Part(forms, level & ".Marks").Text)
                 Assert.Equal({False, True, False, True}, {"Vote", "Fifty", "Fifty1", "Ph"}.Select(Function(lifeline) Part(forms, level & "." & lifeline).Visible))
             End Sub)
    End Sub

    <Fact>
    Sub Level1HandsOverToLevel2WhichCountsOnFromTheCarriedTime()
        Play(Sub(forms)
                 ' Wrong answers cost nothing in Level1, so Score stays 5 until d3 makes it 10,
                 ' the pass mark.
                 Score = 5
                 forms.Main.Show()
                 forms.Level1.Show()
                 forms.Level1.a1.PerformClick()
                 forms.Level1.a2.PerformClick()
                 ' time is set just before the last answer, so Level2 counts on from 40 to 41
                 ' rather than restarting.
                 time = 40
                 forms.Level1.d3.PerformClick()
                 Assert.True(forms.Level2.Visible)
                 Assert.False(forms.Main.Visible)
                 Assert.False(forms.Level1.Visible)
                 Wait(1300)
                 Assert.Equal("41", forms.Level2.lt1.Text)
             End Sub)
    End Sub

    ''' <summary>
    ''' time is shared by the whole game; the tick that takes it past 60 ends the game in Lose, and
    ''' in Level1 the start form goes too, so Start can't bring the round back. The wait spans a
    ''' second tick, which would say "Time is Up" again if the count had not stopped.
    ''' </summary>
    <Theory>
    <InlineData("Level1")>
    <InlineData("Level2")>
    <InlineData("Level3")>
    <InlineData("Level4")>
    <InlineData("Level5")>
    Sub TimeUpEndsTheGameInLose(level As String)
        Dim said = Play(Sub(forms)
                            ' One tick takes time from 60 to 61, past the limit. Main is shown so
                            ' the Level1 case can check that it gets hidden.
                            time = 60
                            forms.Main.Show()
                            Part(forms, level).Show()
                            Wait(2300)
                            Assert.Equal("61", Part(forms, level & ".lt1").Text)
                            Assert.True(forms.Lose.Visible)
                            Assert.False(Part(forms, level).Visible)
                            Assert.Equal(level <> "Level1", forms.Main.Visible)
                        End Sub)
        Assert.Equal({"Time is Up"}, said)
    End Sub
End Class
