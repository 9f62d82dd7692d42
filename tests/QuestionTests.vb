''' <summary>The question bank.</summary>
Public Class QuestionTests
    ''' <summary>
    ''' tbl_que starts empty, so the first saved question gets id 1 and sno 1.
    ''' </summary>
    Sub New()
        Db.Reset()
    End Sub

    Private Function Rows() As String
        ' Flattens tbl_que, ordered by id, into id|prashn|a|b|c|d|ans|sno rows joined with ';', so
        ' one comparison checks the whole table. With no rows, string_agg gives null, which Scalar
        ' turns into an empty string.
        Return Scalar("select string_agg(concat_ws('|',id,prashn,a,b,c,d,ans,sno), ';' order by id) from tbl_que")
    End Function

    ''' <summary>The question's text box and its four options' text boxes.</summary>
    Private Function Boxes(form As Global.OBDARA.AddQuestionForm) As TextBox()
        ' The order matches the texts passed to Fill: the question first, then options A to D.
        Return {form.QuestionTextBox, form.OptionATextBox, form.OptionBTextBox, form.OptionCTextBox, form.OptionDTextBox}
    End Function

    Private Sub Fill(form As Global.OBDARA.AddQuestionForm, ParamArray texts As String())
        Dim targets = Boxes(form)
        For i = 0 To 4
            targets(i).Text = texts(i)
        Next
    End Sub

    ''' <summary>
    ''' The number of rows the grid held when Pick opened the list, kept for asserts after the list
    ''' has closed.
    ''' </summary>
    Private listed As Integer

    ''' <summary>Opens the list from AddQuestionForm and picks the row of the given sno.</summary>
    Private Function Pick(sno As Integer) As Global.OBDARA.AddQuestionForm
        App.AddQuestionForm.Show()
        ' Button1 opens the list, and pumping lets its Load fill the grid.
        App.AddQuestionForm.Button1.PerformClick()
        Pump()
        Dim grid = App.list.DataGridView1
        listed = grid.Rows.Count
        ' Single throws unless exactly one row has the given sno.
        Dim row = grid.Rows.Cast(Of DataGridViewRow)().Single(Function(r) r.Cells("sno").Value.ToString = sno.ToString)
        ' DataGridView has no PerformClick for cells, so the protected OnCellClick is raised on
        ' column 0 of that row.
        Click(grid, "OnCellClick", New DataGridViewCellEventArgs(0, row.Index))
        Return App.AddQuestionForm
    End Function

    <Fact>
    Sub SaveAddsQuestionsNumberedFromOne()
        Run(Sub()
                Dim form = App.AddQuestionForm
                form.Show()
                Fill(form, "Capital of France?", "Rome", "Paris", "Oslo", "Bern")
                form.OptionBRadio.Checked = True
                form.btnnext.PerformClick()
                Assert.Equal({"Successfully Added"}, Messages)
                ' Option B saves ans 2, and the first question gets id 1 and sno 1.
                Assert.Equal("1|Capital of France?|Rome|Paris|Oslo|Bern|2|1", Rows())
                ' A successful save clears all five boxes for the next question.
                Assert.All(Boxes(form), Sub(box) Assert.Equal("", box.Text))
                Fill(form, "2+2?", "3", "4", "5", "6")
                form.OptionDRadio.Checked = True
                form.btnnext.PerformClick()
                ' The second question takes id 2 and sno 2, and option D saves ans 4.
                Assert.EndsWith(";2|2+2?|3|4|5|6|4|2", Rows())
            End Sub)
    End Sub

    <Fact>
    Sub SaveWithAnEmptyFieldStoresNothing()
        Run(Sub()
                Dim form = App.AddQuestionForm
                form.Show()
                ' One empty option blocks the save and stores nothing.
                Fill(form, "Capital of France?", "Rome", "Paris", "Oslo", "")
                form.btnnext.PerformClick()
                Assert.Equal({"Plz Fill Info"}, Messages)
                Assert.Equal("", Rows())
            End Sub)
    End Sub

    <Fact>
    Sub ListLoadsPickedQuestionForUpdate()
        ' AddQuestions gives sno 2 the answer (2-1) Mod 4 + 1 = 2, so picking it must check option
        ' B.
        AddQuestions(1, 2, 3)
        Run(Sub()
                Dim form = Pick(2)
                Assert.Equal(3, listed)
                Assert.True(form.Visible)
                ' The list closes itself after the pick; OpenForms is searched so that no new
                ' default instance is created.
                Assert.Empty(Application.OpenForms.OfType(Of Global.OBDARA.list).Where(Function(f) f.Visible))
                Assert.Equal(Scalar("select id from tbl_que where sno=2"), form.txtid.Text)
                Assert.Equal({"Q2", "2A", "2B", "2C", "2D"}, Boxes(form).Select(Function(box) box.Text))
                Assert.True(form.OptionBRadio.Checked)
                Assert.True(form.DeleteButton.Enabled)
                Assert.Equal("Update", form.btnnext.Text)
            End Sub)
    End Sub

    <Fact>
    Sub UpdateChangesPickedQuestionOnly()
        AddQuestions(1, 2)
        Run(Sub()
                Dim form = Pick(2)
                form.QuestionTextBox.Text = "Changed"
                form.OptionDRadio.Checked = True
                form.btnnext.PerformClick()
                Assert.Equal({"Successfully Updated"}, Messages)
                ' Only row 2 changes, to the new text and ans 4; its id and sno stay.
                Assert.Equal("1|Q1|1A|1B|1C|1D|1|1;2|Changed|2A|2B|2C|2D|4|2", Rows())
            End Sub)
    End Sub

    <Fact>
    Sub DeleteRemovesPickedQuestion()
        AddQuestions(1, 2)
        Run(Sub()
                Dim form = Pick(1)
                form.DeleteButton.PerformClick()
                Assert.Equal({"Successfully Deleted"}, Messages)
                Assert.Equal("2|Q2|2A|2B|2C|2D|2|2", Rows())
                Assert.Equal("Save", form.btnnext.Text)
            End Sub)
    End Sub

    <Fact>
    Sub FailedSaveUpdateOrDeleteShowsTheError()
        AddQuestions(1, 2)
        Run(Sub()
                Dim form = App.AddQuestionForm
                form.Show()
                ' tbl_que is a view in this schema. Renaming it makes the save fail, and the
                ' failed save keeps what was typed.
                Exec("alter view tbl_que rename to tbl_que_off")
                Fill(form, "Q3", "3A", "3B", "3C", "3D")
                form.btnnext.PerformClick()
                Assert.Equal("Q3", form.QuestionTextBox.Text)
                Exec("alter view tbl_que_off rename to tbl_que")
                form = Pick(2)
                Exec("alter view tbl_que rename to tbl_que_off")
                form.QuestionTextBox.Text = "Changed"
                form.btnnext.PerformClick()
                form.DeleteButton.PerformClick()
                Exec("alter view tbl_que_off rename to tbl_que")
                ' Each of the three failures (save, update and delete) shows one message naming
                ' tbl_que, and no row changed.
                Assert.Equal(3, Messages.Count)
                Assert.All(Messages, Sub(message) Assert.Contains("tbl_que", message))
                Assert.Equal("1|Q1|1A|1B|1C|1D|1|1;2|Q2|2A|2B|2C|2D|2|2", Rows())
            End Sub)
    End Sub

    <Fact>
    Sub SaveAfterUpdateTakesNextSnoAndReadingReachesIt()
        AddQuestions(1, 2, 3)
        Run(Sub()
                Dim form = Pick(2)
                form.QuestionTextBox.Text = "Changed"
                form.btnnext.PerformClick()
                Fill(form, "Q4", "4A", "4B", "4C", "4D")
                form.btnnext.PerformClick()
                Assert.Equal({"Successfully Updated", "Successfully Added"}, Messages)
                ' After an update, saving still takes the next sno after the highest: 3 gives 4.
                Assert.Equal("4", Scalar("select sno from tbl_que where prashn='Q4'"))
                Dim reading = App.ReadingQuizForm
                reading.Show()
                ' Jumping to 3 and pressing Next must reach the new fourth question.
                reading.TextBox1.Text = "3"
                Pump()
                Assert.True(reading.btnnext.Enabled)
                reading.btnnext.PerformClick()
                Assert.Equal("4 )Q4", reading.lblque.Text)
            End Sub)
    End Sub
End Class
