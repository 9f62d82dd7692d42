''' <summary>A round is started, taken, submitted and timed out.</summary>
Public Class RoundTests
    ''' <summary>
    ''' The bank holds 53 questions: sno 1 to 3 and 101 to 150.
    ''' </summary>
    Sub New()
        Db.Reset()
        ' 101 to 150 are the questions the top-up takes, so every round has 50 rows.
        AddQuestions(Enumerable.Range(1, 3).Concat(Enumerable.Range(101, 50)).ToArray())
    End Sub

    ''' <summary>From the menu's test button, starts a round with the given name; the test shows.</summary>
    Private Function StartRound(name As String) As Global.OBDARA.start
        ToMenu()
        App.mdi.Button3.PerformClick()
        App.roundf.TextBox1.Text = name
        App.roundf.Button1.PerformClick()
        ' Waits up to five seconds for the test form and up to 1.5 more for its Next button, since
        ' either may come late.
        Pump(5000, Function() App.start.Visible)
        Pump(1500, Function() App.start.btnnext.Enabled)
        Return App.start
    End Function

    <Fact>
    Sub StartFillsRoundAndOpensTest()
        Run(Sub()
                Dim test = StartRound("R1")
                ' With tbl_round empty, the round gets id 1, shown in brackets before the name.
                Assert.Equal("(1) Round Name : R1", test.lbl.Text)
                ' tbl_demo holds 50 distinct questions numbered 1 to 50, whatever sno they had in
                ' the bank.
                Assert.Equal("50|1|50", Scalar("select concat_ws('|',count(distinct sno),min(sno),max(sno)) from tbl_demo"))
                ' The round row stores the name, id 1 and the id of the logged-in admin account.
                Assert.Equal("R1|1|1", Scalar("select concat_ws('|',roundname,roundid,userid) from tbl_round"))
                Assert.False(App.mdi.Visible)
                Click(test.PictureBox2)
                Assert.True(App.mdi.Visible)
            End Sub)
    End Sub

    <Fact>
    Sub RoundNameRulesAndStop()
        ' A stored round with id 4 makes the form offer 5 as the next id.
        Exec("insert into tbl_round(roundname,roundid,userid) values('old',4,'1')")
        Run(Sub()
                ToMenu()
                App.mdi.Button3.PerformClick()
                Dim form = App.roundf
                Assert.Equal("5", form.TextBox2.Text)
                ' A sixth character is refused by clearing the box and warning, so pressing start
                ' then meets an empty name. tbl_round keeps only the row inserted above.
                form.TextBox1.Text = "ABCDEF"
                Assert.Equal("", form.TextBox1.Text)
                form.Button1.PerformClick()
                Assert.Equal({"Only Five Charcter Support", "Enter Round Name"}, Messages)
                Assert.Equal("1", Scalar("select count(*) from tbl_round"))
                form.Button2.PerformClick()
                Assert.False(form.Visible)
                Assert.True(App.mdi.Visible)
            End Sub)
    End Sub

    <Fact>
    Sub FailedRoundSaveSaysWhyAndStartWorksAgain()
        Run(Sub()
                ToMenu()
                App.mdi.Button3.PerformClick()
                Dim form = App.roundf
                ' With tbl_round renamed, starting fails with a message naming it and the form
                ' stays open; once the table is restored, the same start works.
                Exec("alter table tbl_round rename to tbl_round_off")
                form.TextBox1.Text = "R1"
                form.Button1.PerformClick()
                Pump(5000, Function() Messages.Count > 0)
                Exec("alter table tbl_round_off rename to tbl_round")
                Assert.Contains("tbl_round", Messages.Single())
                Assert.True(form.Visible)
                form.Button1.PerformClick()
                Pump(5000, Function() App.start.Visible)
                Assert.Equal("(1) Round Name : R1", App.start.lbl.Text)
                Assert.Equal("50|1|50", Scalar("select concat_ws('|',count(distinct sno),min(sno),max(sno)) from tbl_demo"))
            End Sub)
    End Sub

    <Fact>
    Sub NextStoresChoiceAndPrevShowsIt()
        Run(Sub()
                Dim test = StartRound("R1")
                Assert.Equal("1 )" & Scalar("select prashn from tbl_demo where sno=1"), test.lblque.Text)
                test.btnnext.PerformClick()
                ' Next with no option chosen warns and stays on question 1.
                Assert.Equal({"Select Answer"}, Messages)
                Assert.StartsWith("1 )", test.lblque.Text)
                test.OptionB.Checked = True
                test.btnnext.PerformClick()
                ' Option B is stored as given 2 on question 1 before the test moves on.
                Assert.Equal("2", Scalar("select given from tbl_demo where sno=1"))
                Assert.StartsWith("2 )", test.lblque.Text)
                Pump(1500, Function() test.btnprev.Enabled)
                test.btnprev.PerformClick()
                Assert.StartsWith("1 )", test.lblque.Text)
                Assert.True(test.OptionB.Checked)
            End Sub)
    End Sub

    <Fact>
    Sub SkipJumpToAndCountdown()
        Run(Sub()
                Dim test = StartRound("R1")
                ' Button3 skips: question 1 gets skip 1 and given 0, and the test moves to
                ' question 2.
                test.Button3.PerformClick()
                Assert.Equal("1|0", Scalar("select concat_ws('|',skip,given) from tbl_demo where sno=1"))
                Assert.StartsWith("2 )", test.lblque.Text)
                test.TextBox1.Text = "5"
                Assert.Equal("5 )" & Scalar("select prashn from tbl_demo where sno=5"), test.lblque.Text)
                ' The clock has ticked by now: minutes read 59, and the seconds labels have left
                ' 60 and 0.
                Assert.Equal("59", test.lblminit.Text)
                Assert.NotEqual("60", test.lblsecond.Text)
                Assert.NotEqual("0", test.lblsecond1.Text)
                ' At question 50, the last one, a skip with no choice and then one with option C
                ' leave skip 0 and given 3, and the test stays on 50.
                test.TextBox1.Text = "50"
                test.Button3.PerformClick()
                test.OptionC.Checked = True
                test.Button3.PerformClick()
                Assert.Equal("0|3", Scalar("select concat_ws('|',skip,given) from tbl_demo where sno=50"))
                Assert.StartsWith("50 )", test.lblque.Text)
            End Sub)
    End Sub

    <Fact>
    Sub SubmitCopiesRoundAfterYesOnly()
        Run(Sub()
                Dim test = StartRound("R1")
                ' The first confirmation is answered No, so nothing is copied and the test stays.
                ' The second gets the default button and submits.
                Replies.Enqueue("No")
                test.Button4.PerformClick()
                Pump()
                Assert.Equal({"Do You Want To Submit"}, Messages)
                Assert.True(test.Visible)
                Assert.Equal("0", Scalar("select count(*) from tbl_submit"))
                test.Button4.PerformClick()
                Pump(5000, Function() App.mdi.Visible)
                Assert.Equal({"Do You Want To Submit", "Do You Want To Submit", "Submit Successfully"}, Messages)
                Assert.False(test.Visible)
                ' All 50 rows are copied with round 1, user 1 and today's date; t is PostgreSQL's
                ' text for true.
                Assert.Equal("50|1|1|t", Scalar("select concat_ws('|',count(*),min(roundid),min(userid),bool_and(c_date=current_date)) from tbl_submit"))
                Assert.Matches("^\d+ Minutes & \d+ Seconds$", Scalar("select min(c_time) from tbl_submit"))
            End Sub)
    End Sub

    <Fact>
    Sub FailedSubmitSaysWhy()
        Run(Sub()
                Dim test = StartRound("R1")
                ' With tbl_submit renamed, the confirmation is followed by a message naming it.
                Exec("alter table tbl_submit rename to tbl_submit_off")
                test.Button4.PerformClick()
                Pump(5000, Function() Messages.Count > 1)
                Exec("alter table tbl_submit_off rename to tbl_submit")
                Assert.Equal("Do You Want To Submit", Messages(0))
                Assert.Contains("tbl_submit", Messages(1))
            End Sub)
    End Sub

    <Fact>
    Sub HourOverSubmitsByItself()
        Run(Sub()
                Dim test = StartRound("R1")
                Dim panelShown As Boolean
                ' Records whether Panel4 was showing at the moment the message box appeared,
                ' before it was answered.
                OnMessage = Sub() panelShown = test.Panel4.Visible
                ' Setting these labels to 60 and 0 makes the hour over, so the round submits
                ' without asking and stores 1:00 Hour as its time.
                test.lblminit1.Text = "60"
                test.lblsecond1.Text = "0"
                Pump(5000, Function() App.mdi.Visible)
                Assert.Equal({"Submit Successfully"}, Messages)
                Assert.True(panelShown)
                Assert.Equal("50|1:00 Hour", Scalar("select concat_ws('|',count(*),min(c_time)) from tbl_submit"))
            End Sub)
    End Sub
End Class
