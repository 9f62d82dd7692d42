' Runs a timed multiple-choice test of 50 questions from tbl_demo, keyed by sno, where each row
' holds the question, four option texts, the correct answer, the candidate's saved choice and a
' skip flag. The current question number lives in id. Next and Skip save the choice for the row
' being left and then move id; Previous and the jump box move id directly. Each path then restores
' that row's saved choice with LoadSavedAnswer and reloads the option texts. Timer1 drives a
' countdown clock and an elapsed clock, enables the navigation buttons, and forces AutoSubmit when
' the elapsed clock reaches 60 minutes. Both submit paths copy the 50 rows into tbl_submit with
' the round and user ids, then close the form and show mdi, using the shared Connection and cmd
' opened and closed around each statement.
Imports System.Data.Odbc
Public Class start
    ''' <summary>
    ''' Leaves the test without writing anything to tbl_submit, although answers already saved in
    ''' tbl_demo remain there.
    ''' </summary>
    Private Sub PictureBox2_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox2.Click
        Me.Close()
        mdi.Show()
    End Sub
    Dim stopwatch As New Stopwatch()
    ''' <summary>
    ''' Current question number, matching sno in tbl_demo. It starts at 1, and Next and Previous
    ''' depend on Timer1_Tick disabling them at the ends.
    ''' </summary>
    Dim id As Integer = 1
    ''' <summary>
    ''' These staging fields are filled from one tbl_demo row at a time during submission and then
    ''' bound into the tbl_submit insert.
    ''' </summary>
    Dim prasn As String
    Dim A1 As String
    Dim B1 As String
    Dim c1 As String
    Dim d1 As String
    Dim ans As String
    Dim skip As String
    Dim given As String
    ''' <summary>
    ''' Running sno written to tbl_submit. It starts at 1 and is increased before each insert
    ''' executes, so an insert that fails still uses up a number.
    ''' </summary>
    Dim h As Integer = 1
    Dim timeleft As Integer
    Dim sum As Integer
    ''' <summary>
    ''' Each tick refreshes the date, sets the navigation buttons from id, checks the time limit and
    ''' then advances both clocks. The button logic works in two passes. At id 1 the first pass
    ''' disables Previous and the second enables Next. At 50 Next is disabled and Previous enabled.
    ''' Between the two, both buttons are on.
    ''' </summary>
    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        Label2.Text = "Now Date : " & Now.Date
        If id = 1 Then
            btnnext.Enabled = True
            btnprev.Enabled = False
        Else
            btnprev.Enabled = True
        End If

        If id = 50 Then
            btnprev.Enabled = True
            btnnext.Enabled = False
        Else
            btnnext.Enabled = True
        End If
        ' The limit is checked before the clocks advance, so it fires on the tick after the
        ' elapsed clock rolls over to 60 minutes and 0 seconds. AutoSubmit disables Timer1, so the
        ' branch does not repeat.
        If lblminit1.Text = "60" And lblsecond1.Text = "0" Then
            Panel4.Show()
            Dim file = Application.StartupPath & "\2.wav"
            My.Computer.Audio.Play(file)
            AutoSubmit()
        End If
        Try
            ' The countdown seconds run down; on reaching 0 a minute is taken off and the seconds
            ' restart at 60, so the display runs 60 to 1 rather than 59 to 0. Label texts are
            ' compared with numbers through VB implicit conversion, and any text that fails to
            ' convert is swallowed by the Catch.
            lblsecond.Text = Val(lblsecond.Text) - 1
            If lblsecond.Text = 0 Then
                lblminit.Text = Val(lblminit.Text) - 1
                lblsecond.Text = 60
            End If
            ' The elapsed seconds count up and roll into the minutes at 60. For example, 4 minutes
            ' 59 seconds becomes 5 minutes 0 seconds.
            lblsecond1.Text = Val(lblsecond1.Text) + 1
            If lblsecond1.Text = 60 Then
                lblminit1.Text = Val(lblminit1.Text) + 1
                lblsecond1.Text = 0
            End If

        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' The order matters: the connection is tested, the saved choice for question 1 is restored,
    ''' the question text is loaded, and only then is Timer1 started. Its first tick re-enables
    ''' Next, which is disabled here.
    ''' </summary>
    Private Sub start_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        TestConnection()
        LoadSavedAnswer()
        btnnext.Enabled = False

        Try
            Connection.Open()
            cmd = New OdbcCommand("select * from tbl_demo where sno=" & id & "", Connection)
            Dim dr As OdbcDataReader
            dr = cmd.ExecuteReader
            If dr.Read Then
                ' The label shows the number and then the question, for example "3 )" followed by
                ' the prashn column.
                lblque.Text = id.ToString & " )" & dr("prashn").ToString
                OptionA.Text = dr("A").ToString
                OptionB.Text = dr("b").ToString
                OptionC.Text = dr("c").ToString
                OptionD.Text = dr("d").ToString
            End If
            dr.Close()
            Connection.Close()
        Catch ex As Exception

        End Try
        If id = 1 Then
            btnprev.Enabled = False
        End If
        Timer1.Enabled = True
    End Sub
    ''' <summary>
    ''' Sets the radio buttons for question id from its given column. Values 1 to 4 check A to D and
    ''' clear the others; any other value, including the 0 written by a skip, or a missing row,
    ''' clears all four. If the query fails, the buttons keep their current state.
    ''' </summary>
    Sub LoadSavedAnswer()
        Try
            Connection.Open()
            cmd = New OdbcCommand("select * from tbl_demo where sno=" & id & "", Connection)
            Dim dr As OdbcDataReader
            dr = cmd.ExecuteReader
            If dr.Read Then
                Dim given As Integer = Val(dr("given").ToString)
                If given = 1 Then
                    OptionA.Checked = True
                    OptionB.Checked = False
                    OptionC.Checked = False
                    OptionD.Checked = False
                ElseIf given = 2 Then
                    OptionB.Checked = True
                    OptionA.Checked = False
                    OptionC.Checked = False
                    OptionD.Checked = False
                ElseIf given = 3 Then
                    OptionC.Checked = True
                    OptionA.Checked = False
                    OptionB.Checked = False
                    OptionD.Checked = False
                ElseIf given = 4 Then
                    OptionD.Checked = True
                    OptionA.Checked = False
                    OptionB.Checked = False
                    OptionC.Checked = False
                Else
                    OptionA.Checked = False
                    OptionB.Checked = False
                    OptionC.Checked = False
                    OptionD.Checked = False
                End If
            Else
                OptionA.Checked = False
                OptionB.Checked = False
                OptionC.Checked = False
                OptionD.Checked = False
            End If
            dr.Close()
            Connection.Close()
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Next requires a choice. The choice is saved to the current row as 1 to 4, then id advances
    ''' and the new row's saved choice and texts are loaded. No upper bound is checked here, because
    ''' Timer1_Tick disables the button at 50.
    ''' </summary>
    Private Sub btnnext_Click(sender As System.Object, e As System.EventArgs) Handles btnnext.Click
        If OptionA.Checked = True Or OptionB.Checked = True Or OptionC.Checked = True Or OptionD.Checked = True Then
            Try
                Connection.Open()
                ' The sno is concatenated into the SQL, while given is a positional ? parameter.
                ' ODBC binds parameters by their order, not by the name passed to Add.
                cmd = New OdbcCommand("update tbl_demo set given=? where sno=" & id & "", Connection)
                If OptionA.Checked = True Then
                    cmd.Parameters.Add("given", OdbcType.Numeric).Value = 1
                ElseIf OptionB.Checked = True Then
                    cmd.Parameters.Add("given", OdbcType.Numeric).Value = 2
                ElseIf OptionC.Checked = True Then
                    cmd.Parameters.Add("given", OdbcType.Numeric).Value = 3
                ElseIf OptionD.Checked = True Then
                    cmd.Parameters.Add("given", OdbcType.Numeric).Value = 4
                End If
                cmd.ExecuteNonQuery()
                Connection.Close()
            Catch ex As Exception

            End Try
            LoadSavedAnswer()
            id = id + 1
            ' Restores the new question's saved choice. The call at the end of the method runs
            ' again after the texts load, and when no choice was made it resets the buttons from
            ' the stored row.
            LoadSavedAnswer()
            Try
                Connection.Open()
                cmd = New OdbcCommand("select * from tbl_demo where sno=" & id & "", Connection)
                Dim dr As OdbcDataReader
                dr = cmd.ExecuteReader
                If dr.Read Then
                    lblque.Text = id.ToString & " )" & dr("prashn").ToString
                    OptionA.Text = dr("A").ToString
                    OptionB.Text = dr("b").ToString
                    OptionC.Text = dr("c").ToString
                    OptionD.Text = dr("d").ToString
                End If
                dr.Close()
                Connection.Close()
            Catch ex As Exception

            End Try
        Else
            MsgBox("Select Answer", MsgBoxStyle.Information)
        End If
        LoadSavedAnswer()
    End Sub
    ''' <summary>
    ''' Moves back one question without saving, so a choice not yet saved by Next or Skip is lost.
    ''' The lower bound relies on Timer1_Tick disabling Previous at id 1.
    ''' </summary>
    Private Sub btnprev_Click(sender As System.Object, e As System.EventArgs) Handles btnprev.Click
        id = id - 1
        LoadSavedAnswer()

        Try
            Connection.Open()
            cmd = New OdbcCommand("select * from tbl_demo where sno=" & id & "", Connection)
            Dim dr As OdbcDataReader
            dr = cmd.ExecuteReader
            If dr.Read Then
                lblque.Text = id.ToString & " )" & dr("prashn").ToString
                OptionA.Text = dr("A").ToString
                OptionB.Text = dr("b").ToString
                OptionC.Text = dr("c").ToString
                OptionD.Text = dr("d").ToString

            End If
            dr.Close()
            Connection.Close()

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Jump-to-question box. Typing 7 sets id to 7 and loads question 7 with its saved choice.
    ''' Typing 75 rewrites the box to 1, which raises TextChanged again and loads question 1. Text
    ''' that cannot convert to Integer throws at the assignment, and the outer Catch then skips the
    ''' reload.
    ''' </summary>
    Private Sub TextBox1_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBox1.TextChanged
        If Val(TextBox1.Text) > 50 Then
            TextBox1.Text = 1
        End If
        Try
            ' This test checks the id held before the typed value replaces it.
            If id < 51 Then
                id = TextBox1.Text
                Try
                    Connection.Open()
                    cmd = New OdbcCommand("select * from tbl_demo where sno=" & id & "", Connection)
                    Dim dr As OdbcDataReader
                    dr = cmd.ExecuteReader
                    If dr.Read Then
                        lblque.Text = id.ToString & " )" & dr("prashn").ToString
                        OptionA.Text = dr("A").ToString
                        OptionB.Text = dr("B").ToString
                        OptionC.Text = dr("c").ToString
                        OptionD.Text = dr("d").ToString
                    End If
                    dr.Close()
                    Connection.Close()
                Catch ex As Exception

                End Try

            End If
            LoadSavedAnswer()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Marks the current question as skipped (skip 1, given 0) when nothing is chosen, or as
    ''' answered (skip 0, given 1 to 4) otherwise, then moves on. Unlike Next, it checks the bound
    ''' itself, so on question 50 it saves and reloads the same question.
    ''' </summary>
    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        Try
            Connection.Open()
            ' Parameters bind in order: skip first, then given, matching the two ? markers.
            cmd = New OdbcCommand("update tbl_demo set skip=?,given=? where sno=" & id & "", Connection)
            If OptionA.Checked = False And OptionB.Checked = False And OptionC.Checked = False And OptionD.Checked = False Then
                cmd.Parameters.Add("skip", OdbcType.Numeric).Value = 1
                cmd.Parameters.Add("given", OdbcType.Numeric).Value = 0
            Else
                cmd.Parameters.Add("skip", OdbcType.Numeric).Value = 0
                If OptionA.Checked = True Then
                    cmd.Parameters.Add("given", OdbcType.Numeric).Value = 1
                ElseIf OptionB.Checked = True Then
                    cmd.Parameters.Add("given", OdbcType.Numeric).Value = 2
                ElseIf OptionC.Checked = True Then
                    cmd.Parameters.Add("given", OdbcType.Numeric).Value = 3
                ElseIf OptionD.Checked = True Then
                    cmd.Parameters.Add("given", OdbcType.Numeric).Value = 4
                End If

                cmd.ExecuteNonQuery()
            End If

            cmd.ExecuteNonQuery()
            Connection.Close()
        Catch ex As Exception

        End Try
        If id < 50 Then id = id + 1
        LoadSavedAnswer()
        Try
            Connection.Open()
            cmd = New OdbcCommand("select * from tbl_demo where sno=" & id & "", Connection)
            Dim dr As OdbcDataReader
            dr = cmd.ExecuteReader
            If dr.Read Then
                lblque.Text = id.ToString & " )" & dr("prashn").ToString
                OptionA.Text = dr("A").ToString
                OptionB.Text = dr("B").ToString
                OptionC.Text = dr("C").ToString
                OptionD.Text = dr("D").ToString
            End If
            dr.Close()
            Connection.Close()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Only confirms and starts Timer2. The copy to tbl_submit runs in Timer2_Tick, after this
    ''' handler has returned and the progress bar is shown.
    ''' </summary>
    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        If MsgBox("Do You Want To Submit", MsgBoxStyle.YesNo Or MsgBoxStyle.Information) = vbYes Then
            ProgressBar1.Show()
            Timer2.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Manual submission. In one tick it stops the clocks and copies each tbl_demo row from 1 to 50
    ''' into tbl_submit with the round id, user id, date and elapsed time, then closes the form. The
    ''' loop continues past errors. failure keeps only the latest message, so the final box reports
    ''' either success or the last error.
    ''' </summary>
    Private Sub Timer2_Tick(sender As System.Object, e As System.EventArgs) Handles Timer2.Tick
        Timer1.Enabled = False
        Dim n As Integer = 1
        Dim failure As String = ""
        For n = 1 To 50

            Try
                Connection.Open()
                cmd = New OdbcCommand("select * from tbl_demo where sno=" & n & "", Connection)
                Dim dr As OdbcDataReader
                dr = cmd.ExecuteReader
                If dr.Read Then
                    prasn = dr("prashn").ToString
                    A1 = dr("A").ToString
                    B1 = dr("B").ToString
                    c1 = dr("C").ToString
                    d1 = dr("D").ToString
                    ans = dr("ans").ToString
                    skip = dr("skip").ToString
                    given = dr("given").ToString
                    Dim givenNumber As Integer = Val(given)
                    Dim skipNumber As Integer = Val(skip)
                    Dim ansNumber As Integer = Val(ans)
                    Try
                        Connection.Close()
                        ' The connection is closed and reopened so that the insert does not run
                        ' while the reader from the select is still open on it.
                        Connection.Open()
                        cmd = New OdbcCommand("insert into tbl_submit(prashn,A,B,C,D,ans,sno,skip,given,roundid,userid,c_date,c_time)values(?,?,?,?,?,?,?,?,?,?,?,?,?)", Connection)
                        cmd.Parameters.Add("prashn", OdbcType.NVarChar).Value = prasn
                        cmd.Parameters.Add("A", OdbcType.NVarChar).Value = A1
                        cmd.Parameters.Add("B", OdbcType.NVarChar).Value = B1
                        cmd.Parameters.Add("C", OdbcType.NVarChar).Value = c1
                        cmd.Parameters.Add("D", OdbcType.NVarChar).Value = d1
                        cmd.Parameters.Add("ans", OdbcType.Numeric).Value = ansNumber
                        ' The sno column in tbl_submit comes from the h counter, not from the loop
                        ' variable n.
                        cmd.Parameters.Add("sno", OdbcType.Numeric).Value = h
                        cmd.Parameters.Add("skip", OdbcType.Numeric).Value = skipNumber
                        cmd.Parameters.Add("given", OdbcType.Numeric).Value = givenNumber
                        ' roundid comes from this form's rndid label and userid from the lblid
                        ' label on the mdi form.
                        cmd.Parameters.Add("roundid", OdbcType.Numeric).Value = rndid.Text
                        cmd.Parameters.Add("userid", OdbcType.Numeric).Value = mdi.lblid.Text
                        cmd.Parameters.Add("c_date", OdbcType.Date).Value = Now.Date
                        ' Records the elapsed clock as text, for example "12 Minutes & 5 Seconds".
                        cmd.Parameters.Add("c_time", OdbcType.NVarChar).Value = lblminit1.Text & " Minutes & " & lblsecond1.Text & " Seconds"
                        h = h + 1
                        cmd.ExecuteNonQuery()
                        Connection.Close()
                    Catch ex As Exception
                        failure = ex.Message
                    End Try
                End If

                dr.Close()
                Connection.Close()
            Catch ex As Exception
                failure = ex.Message
            End Try
            ' The bar advances one step per question, whether or not that row was copied.
            ProgressBar1.Value = ProgressBar1.Value + 1
        Next
        ' Timer2 is stopped before the message box, whose modal loop could otherwise let it tick
        ' and run the copy again.
        Timer2.Enabled = False
        ProgressBar1.Hide()
        If failure = "" Then
            MsgBox("Submit Successfully", MsgBoxStyle.Information)
        Else
            MsgBox(failure, MsgBoxStyle.Critical)
        End If
        Me.Close()
        mdi.Show()
    End Sub
    ''' <summary>
    ''' Time-limit submission called from Timer1_Tick. It disables the form so that no more answers
    ''' can be entered, then runs the same 50-row copy as Timer2_Tick but stamps every row with the
    ''' fixed time "1:00 Hour".
    ''' </summary>
    Sub AutoSubmit()
        Me.Enabled = False
        ProgressBar1.Show()
        Timer1.Enabled = False
        Dim n As Integer = 1
        Dim failure As String = ""
        For n = 1 To 50

            Try
                Connection.Open()
                cmd = New OdbcCommand("select * from tbl_demo where sno=" & n & "", Connection)
                Dim dr As OdbcDataReader
                dr = cmd.ExecuteReader
                If dr.Read Then
                    prasn = dr("prashn").ToString
                    A1 = dr("A").ToString
                    B1 = dr("B").ToString
                    c1 = dr("C").ToString
                    d1 = dr("D").ToString
                    ans = dr("ans").ToString
                    skip = dr("skip").ToString
                    given = dr("given").ToString
                    Dim givenNumber As Integer = Val(given)
                    Dim skipNumber As Integer = Val(skip)
                    Dim ansNumber As Integer = Val(ans)
                    Try
                        Connection.Close()
                        Connection.Open()
                        cmd = New OdbcCommand("insert into tbl_submit(prashn,A,B,C,D,ans,sno,skip,given,roundid,userid,c_date,c_time)values(?,?,?,?,?,?,?,?,?,?,?,?,?)", Connection)
                        cmd.Parameters.Add("prashn", OdbcType.NVarChar).Value = prasn
                        cmd.Parameters.Add("A", OdbcType.NVarChar).Value = A1
                        cmd.Parameters.Add("B", OdbcType.NVarChar).Value = B1
                        cmd.Parameters.Add("C", OdbcType.NVarChar).Value = c1
                        cmd.Parameters.Add("D", OdbcType.NVarChar).Value = d1
                        cmd.Parameters.Add("ans", OdbcType.Numeric).Value = ansNumber
                        cmd.Parameters.Add("sno", OdbcType.Numeric).Value = h
                        cmd.Parameters.Add("skip", OdbcType.Numeric).Value = skipNumber
                        cmd.Parameters.Add("given", OdbcType.Numeric).Value = givenNumber
                        cmd.Parameters.Add("roundid", OdbcType.Numeric).Value = rndid.Text
                        cmd.Parameters.Add("userid", OdbcType.Numeric).Value = mdi.lblid.Text
                        cmd.Parameters.Add("c_date", OdbcType.Date).Value = Now.Date
                        cmd.Parameters.Add("c_time", OdbcType.NVarChar).Value = "1:00 Hour"
                        h = h + 1
                        cmd.ExecuteNonQuery()
                        Connection.Close()
                    Catch ex As Exception
                        failure = ex.Message
                    End Try
                End If

                dr.Close()
                Connection.Close()
            Catch ex As Exception
                failure = ex.Message
            End Try
            ProgressBar1.Value = ProgressBar1.Value + 1
        Next
        Timer2.Enabled = False

        ProgressBar1.Hide()

        If failure = "" Then
            MsgBox("Submit Successfully", MsgBoxStyle.Information)
        Else
            MsgBox(failure, MsgBoxStyle.Critical)
        End If
        Me.Close()
        mdi.Show()
    End Sub
End Class
