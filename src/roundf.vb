' Sets up a new quiz round for the user whose id is in mdi.lblid. On load it proposes the next
' round number; the work starts when Button1 enables Timer1, and the tick handler does all of it.
' That handler clears flagged rows from tbl_demo, copies randomly picked questions from tbl_que
' into tbl_demo, and tops up from fixed question numbers when fewer than 50 rows result. It then
' records the round in tbl_round and opens the start form. The form-level fields carry one
' question from its read to its insert, and h numbers the copied rows across both copy loops.
Imports System.Data.Odbc
Public Class roundf
    Public number As Integer
    Public SerialNumber As Integer
    Dim sum As Integer
    Dim prasn As String
    Dim A As String
    Dim B As String
    Dim c As String
    Dim d As String
    Dim ans As Integer
    ''' <summary>
    ''' The next sno written to tbl_demo. Both copy loops share it, and it is reset after each round
    ''' so the next round's rows start again at 1.
    ''' </summary>
    Dim h As Integer = 1
    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        Close()
        mdi.Show()
    End Sub

    Private Sub roundf_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Dim lastRound As Integer = 0
            TestConnection()
            Connection.Open()
            ' The rows come in no set order, so lastRound keeps the highest roundid read.
            cmd = New OdbcCommand("select * from tbl_round where userid=?", Connection)
            cmd.Parameters.Add("userid", OdbcType.NVarChar).Value = mdi.lblid.Text
            Dim dr As OdbcDataReader = cmd.ExecuteReader
            While dr.Read
                ' Val compares the ids as numbers. The assignment below converts the string to
                ' Integer implicitly.
                If Val(dr.Item("roundid").ToString) > lastRound Then
                    lastRound = dr.Item("roundid").ToString
                End If
            End While
            ' With no earlier rounds, this gives 1. If anything above throws, the error is
            ' shown and TextBox2 stays empty, which the round insert later reads.
            TextBox2.Text = lastRound + 1
            dr.Close()
            Connection.Close()
        Catch ex As Exception
            Connection.Close()
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Close()
        mdi.Show()
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' A round name is required before the timer is started. The progress bar is reset because
        ' each question attempt adds one to it.
        If TextBox1.Text <> "" Then
            ProgressBar1.Show()
            ProgressBar1.Value = 0
            Timer1.Enabled = True
        Else
            MsgBox("Enter Round Name", MsgBoxStyle.Information)
        End If

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Dim total As Integer
        TestConnection()
        Try
            Connection.Open()
            ' Rows with dlt = 1 are removed before copying. Errors are swallowed, so copying still
            ' goes ahead if the delete fails.
            cmd = New OdbcCommand("delete from tbl_demo where dlt=" & 1 & "", Connection)
            cmd.ExecuteNonQuery()
            Connection.Close()
        Catch ex As Exception

        End Try
        Dim i As Integer = 1
        Dim sn As Integer
        Dim range As Integer
        While i <= 50
            Try
                ' Randomize reseeds on each pass. The pick is number in 0 to range-1, multiplied
                ' by i. For example, with name "10" and i = 3, range is 13 and sn is a multiple of
                ' 3 from 0 to 36. A name with no leading digits gives Val 0, so range is just i.
                ' When no tbl_que row has that sno, the pass inserts nothing, which is why the
                ' count check follows the loop.
                Randomize()
                range = Val(TextBox1.Text) + i
                number = Int(Rnd() * range)
                sn = number * i
                Connection.Open()
                cmd = New OdbcCommand("select * from tbl_que where sno=" & sn & "", Connection)
                Dim dr As OdbcDataReader = cmd.ExecuteReader
                If dr.Read Then
                    prasn = dr.Item("prashn").ToString
                    A = dr.Item("A").ToString
                    B = dr.Item("B").ToString
                    c = dr.Item("C").ToString
                    d = dr.Item("D").ToString
                    ' Converting ans to Integer throws if the stored answer is not numeric. The
                    ' outer Catch then skips this question.
                    ans = dr.Item("ans").ToString
                    Try
                        ' Closing the connection also ends the open reader, so the insert can run
                        ' on the same connection.
                        Connection.Close()
                        Connection.Open()
                        cmd = New OdbcCommand("insert into tbl_demo(prashn,A,B,C,D,ans,sno)values(?,?,?,?,?,?,?)", Connection)
                        cmd.Parameters.Add("prashn", OdbcType.NVarChar).Value = prasn
                        cmd.Parameters.Add("A", OdbcType.NVarChar).Value = A
                        cmd.Parameters.Add("B", OdbcType.NVarChar).Value = B
                        cmd.Parameters.Add("C", OdbcType.NVarChar).Value = c
                        cmd.Parameters.Add("D", OdbcType.NVarChar).Value = d
                        cmd.Parameters.Add("ans", OdbcType.Numeric).Value = ans
                        cmd.Parameters.Add("sno", OdbcType.Numeric).Value = h
                        ' h advances before the insert runs, so a failed insert leaves its sno
                        ' unused.
                        h += 1
                        cmd.ExecuteNonQuery()
                        Connection.Close()
                    Catch ex As Exception

                    End Try

                End If
                Connection.Close()
            Catch ex As Exception
                Connection.Close()
            End Try
            ProgressBar1.Value += 1
            i += 1
        End While
        Dim drt As OdbcDataReader
        Try
            Connection.Open()
            ' This counts every row in tbl_demo, including any left whose dlt was not 1. If the
            ' query fails, total stays 0 and the top-up tries 50 more questions.
            cmd = New OdbcCommand("select count(id) from tbl_demo", Connection)
            drt = cmd.ExecuteReader
            If drt.Read Then
                total = drt.Item(0).ToString
            End If
            drt.Close()
            Connection.Close()
        Catch ex As Exception

        End Try
        If total <> 50 Then
            ' If total is above 50, remaining is negative and the loop below does not run.
            Dim remaining As Integer = 50 - total
            Dim j As Integer = 1
            While j <= remaining
                Try
                    Connection.Open()
                    ' The top-up reads questions in fixed order from sno 101 upward. For example,
                    ' total 46 gives remaining 4, so sno 101 to 104 are read.
                    cmd = New OdbcCommand("select * from tbl_que where sno=" & j + 100 & "", Connection)
                    Dim dr As OdbcDataReader = cmd.ExecuteReader
                    If dr.Read Then
                        prasn = dr.Item("prashn").ToString
                        A = dr.Item("A").ToString
                        B = dr.Item("B").ToString
                        c = dr.Item("C").ToString
                        d = dr.Item("D").ToString
                        ans = dr.Item("ans").ToString
                        Try
                            Connection.Close()
                            Connection.Open()
                            cmd = New OdbcCommand("insert into tbl_demo(prashn,A,B,C,D,ans,sno)values(?,?,?,?,?,?,?)", Connection)
                            cmd.Parameters.Add("prashn", OdbcType.NVarChar).Value = prasn
                            cmd.Parameters.Add("A", OdbcType.NVarChar).Value = A
                            cmd.Parameters.Add("B", OdbcType.NVarChar).Value = B
                            cmd.Parameters.Add("C", OdbcType.NVarChar).Value = c
                            cmd.Parameters.Add("D", OdbcType.NVarChar).Value = d
                            cmd.Parameters.Add("ans", OdbcType.Numeric).Value = ans
                            cmd.Parameters.Add("sno", OdbcType.Numeric).Value = h
                            h += 1
                            cmd.ExecuteNonQuery()
                            Connection.Close()
                        Catch ex As Exception

                        End Try

                    End If
                    Connection.Close()
                Catch ex As Exception
                    Connection.Close()
                End Try
                j += 1
            End While

        End If
        ' Resetting h lets the next run of this handler number its rows from 1.
        h = 1
        If TextBox1.Text <> "" Then
            Try
                TestConnection()
                Connection.Open()
                cmd = New OdbcCommand("insert into tbl_round(roundname,roundid,userid)values(?,?,?)", Connection)
                cmd.Parameters.Add("roundname", OdbcType.NVarChar).Value = TextBox1.Text
                ' This value is the round number filled in on load. It is empty if loading failed.
                cmd.Parameters.Add("roundid", OdbcType.Numeric).Value = TextBox2.Text
                cmd.Parameters.Add("userid", OdbcType.NVarChar).Value = mdi.lblid.Text
                cmd.ExecuteNonQuery()
                Connection.Close()
                start.Show()
                ' Shows the round as, for example, "(3) Round Name : abc". rndid passes the round
                ' number on to the start form.
                start.lbl.Text = "(" + TextBox2.Text + ") Round Name : " + TextBox1.Text
                start.rndid.Text = TextBox2.Text
                Me.Close()
            Catch ex As Exception
                Connection.Close()
                Timer1.Enabled = False
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End Try

        End If
        ' Setting the timer off here, and in the Catch above, makes the work run on one tick only.
        ProgressBar1.Value = 100
        Timer1.Enabled = False
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        ' Names longer than five characters are cleared. Clearing the text raises TextChanged
        ' again, but with length 0, so no second message appears.
        If TextBox1.TextLength > 5 Then
            MsgBox("Only Five Charcter Support", MsgBoxStyle.Information)
            TextBox1.Text = ""

        End If

    End Sub
End Class
