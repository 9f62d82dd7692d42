''' <summary>Reading the bank with the right answers marked.</summary>
Public Class ReadingTests
    ''' <summary>
    ''' Four questions whose answers run 1 to 4, so the right option for question n is the nth.
    ''' </summary>
    Sub New()
        Db.Reset()
        AddQuestions(1, 2, 3, 4)
    End Sub

    ''' <summary>The checked option, the correct marks and the wrong marks shown, as "1:1:234".</summary>
    Private Function Marks(form As Global.OBDARA.ReadingQuizForm) As String
        Dim options = {form.OptionAButton, form.OptionBButton, form.OptionCButton, form.OptionDButton}
        ' shown lists which of the controls named prefix1 to prefix4 are visible; the options are
        ' numbered 1 to 4 the same way.
        Dim shown = Function(prefix As String) String.Concat(Enumerable.Range(1, 4).Where(Function(i) form.Controls.Find(prefix & i, True).Single().Visible))
        ' For question 2 with ans 2: option B checked, CorrectMark2 shown and the other three
        ' WrongMarks shown give 2:2:134.
        Return String.Concat(Enumerable.Range(1, 4).Where(Function(i) options(i - 1).Checked)) & ":" & shown("CorrectMark") & ":" & shown("WrongMark")
    End Function

    <Fact>
    Sub ReadingShowsFirstQuestionWithItsAnswerThenNext()
        Run(Sub()
                Dim form = App.ReadingQuizForm
                form.Show()
                Assert.Equal("1 )Q1", form.lblque.Text)
                Assert.Equal({"1A", "1B", "1C", "1D"}, {form.OptionAButton, form.OptionBButton, form.OptionCButton, form.OptionDButton}.Select(Function(b) b.Text))
                ' Reading mode checks the right option itself and marks every other option wrong.
                Assert.Equal("1:1:234", Marks(form))
                form.btnnext.PerformClick()
                Assert.Equal("2 )Q2", form.lblque.Text)
                Assert.Equal("2:2:134", Marks(form))
            End Sub)
    End Sub

    <Fact>
    Sub EachAnswerMarksItsOwnOption()
        ' Q5 has ans 0, which matches no option.
        Exec("insert into tbl_que(prashn,a,b,c,d,ans,sno) values('Q5','5A','5B','5C','5D',0,5)")
        Run(Sub()
                Dim form = App.ReadingQuizForm
                form.Show()
                Dim seen As New List(Of String) From {Marks(form)}
                For i = 2 To 5
                    form.btnnext.PerformClick()
                    seen.Add(Marks(form))
                Next
                ' For ans 0 nothing is checked and no mark shows, hence "::".
                Assert.Equal({"1:1:234", "2:2:134", "3:3:124", "4:4:123", "::"}, seen)
            End Sub)
    End Sub

    <Fact>
    Sub PrevStopsAtFirstAndNextAtLast()
        Run(Sub()
                Dim form = App.ReadingQuizForm
                form.Show()
                ' Prev's state may settle after the form shows, so the test pumps messages for up
                ' to two seconds until it is disabled.
                Pump(2000, Function() Not form.PrevButton.Enabled)
                Assert.False(form.PrevButton.Enabled)
                Assert.True(form.btnnext.Enabled)
                For i = 2 To 4
                    form.btnnext.PerformClick()
                Next
                Assert.Equal("4 )Q4", form.lblque.Text)
                Pump(2000, Function() Not form.btnnext.Enabled)
                Assert.False(form.btnnext.Enabled)
                Assert.True(form.PrevButton.Enabled)
                form.PrevButton.PerformClick()
                ' Prev moves back one question, and Next is expected enabled again within two
                ' seconds.
                Assert.Equal("3 )Q3", form.lblque.Text)
                Pump(2000, Function() form.btnnext.Enabled)
                Assert.True(form.btnnext.Enabled)
            End Sub)
    End Sub

    <Fact>
    Sub JumpToShowsNumberedQuestionAndIgnoresText()
        Run(Sub()
                Dim form = App.ReadingQuizForm
                form.Show()
                form.TextBox1.Text = "3"
                Assert.Equal("3 )Q3", form.lblque.Text)
                Assert.Equal("3:3:124", Marks(form))
                ' Text that is not a number leaves the shown question and its marks as they were.
                form.TextBox1.Text = "x"
                Assert.Equal("3 )Q3", form.lblque.Text)
                Assert.Equal("3:3:124", Marks(form))
            End Sub)
    End Sub
End Class
