' Shows one row of tbl_que at a time as a question with four options and marks which option the
' row's ans column names as correct. The field id holds the sno of the row on screen; the load,
' Prev, Next and jump-box handlers change it, then query the question text and call
' LoadAnswerMarks for the marks. CountQuestions stores the highest sno in lastSno at load, and the
' timer compares id with it to enable or disable the navigation buttons. Every database block
' catches and discards exceptions, leaving the controls as they were.
Imports System.Data.Odbc
Public Class ReadingQuizForm
    ''' <summary>
    ''' Sno of the row on screen, starting at 1 so the form opens on the first question; every
    ''' handler sets it before querying.
    ''' </summary>
    Dim id As Integer = 1
    ''' <summary>
    ''' Holds 0 until CountQuestions runs at load.
    ''' </summary>
    Dim lastSno As Integer
    ''' <summary>
    ''' Queries the row at id, reads its ans column and sets the four radio buttons and eight mark
    ''' images to match; it touches no text, so callers fill the question separately.
    ''' </summary>
    Sub LoadAnswerMarks()
        Try
            Connection.Open()
            cmd = New OdbcCommand("select * from tbl_que where sno=" & id & "", Connection)
            Dim dr As OdbcDataReader = cmd.ExecuteReader
            If dr.Read Then
                ' Val parses the leading digits, so a blank or non-numeric ans gives 0 and falls
                ' to the final Else. Example: ans "3" checks C, shows CorrectMark3 and WrongMark1,
                ' 2 and 4, and hides the rest.
                Dim ans As Integer = Val(dr("ans").ToString)
                ' Each numbered branch checks one option, shows its correct mark, hides its wrong
                ' mark and shows the other three wrong marks.
                If ans = 1 Then
                    OptionAButton.Checked = True
                    OptionBButton.Checked = False
                    OptionCButton.Checked = False
                    OptionDButton.Checked = False
                    CorrectMark1.Show()
            CorrectMark2.Hide()
            CorrectMark3.Hide()
            CorrectMark4.Hide()
            WrongMark1.Hide()
            WrongMark2.Show()
            WrongMark3.Show()
            WrongMark4.Show()
                ElseIf ans = 2 Then
                    OptionBButton.Checked = True
                    OptionAButton.Checked = False
                    OptionCButton.Checked = False
                    OptionDButton.Checked = False
                    CorrectMark2.Show()
                    CorrectMark1.Hide()
                    CorrectMark3.Hide()
                    WrongMark2.Hide()
                    CorrectMark4.Hide()
                    WrongMark1.Show()
                    WrongMark3.Show()
                    WrongMark4.Show()

                ElseIf ans = 3 Then
                    OptionCButton.Checked = True
                    OptionAButton.Checked = False
                    OptionBButton.Checked = False
                    OptionDButton.Checked = False
                    CorrectMark3.Show()
                    WrongMark3.Hide()
                    CorrectMark2.Hide()
                    CorrectMark1.Hide()
                    CorrectMark4.Hide()
                    WrongMark2.Show()
                    WrongMark1.Show()
                    WrongMark4.Show()

                ElseIf ans = 4 Then
                    OptionDButton.Checked = True
                    OptionAButton.Checked = False
                    OptionBButton.Checked = False
                    OptionCButton.Checked = False
                    CorrectMark4.Show()
                    CorrectMark2.Hide()
                    WrongMark4.Hide()
                    CorrectMark3.Hide()
                    CorrectMark1.Hide()
                    WrongMark2.Show()
                    WrongMark3.Show()
                    WrongMark1.Show()
                Else
                    OptionAButton.Checked = False
                    OptionBButton.Checked = False
                    OptionCButton.Checked = False
                    OptionDButton.Checked = False
                    CorrectMark1.Hide()
                    CorrectMark2.Hide()
                    CorrectMark3.Hide()
                    CorrectMark4.Hide()
                    WrongMark2.Hide()
                    WrongMark3.Hide()
                    WrongMark1.Hide()
                    WrongMark4.Hide()
                End If
            Else
                OptionAButton.Checked = False
                OptionBButton.Checked = False
                OptionCButton.Checked = False
                OptionDButton.Checked = False

            End If
            dr.Close()
            Connection.Close()
        Catch ex As Exception

        End Try
    End Sub
    Private Sub PrevButton_Click(sender As System.Object, e As System.EventArgs) Handles PrevButton.Click
        ' Id changes before both queries so the marks and the text come from the same previous
        ' row.
        id = id - 1
        LoadAnswerMarks()
        Try
            Connection.Open()
            cmd = New OdbcCommand("select * from tbl_que where sno=" & id & "", Connection)
            Dim dr As OdbcDataReader = cmd.ExecuteReader
            If dr.Read Then
                ' The label reads as id, " )" and the prashn text, for example "4 )" followed by
                ' the question.
                lblque.Text = id.ToString & " )" & dr("prashn").ToString

                OptionAButton.Text = dr("A").ToString
                OptionBButton.Text = dr("b").ToString
                OptionCButton.Text = dr("c").ToString
                OptionDButton.Text = dr("d").ToString
            End If
            dr.Close()
            Connection.Close()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Reads every row to find the largest sno rather than counting rows, so gaps in sno do not
    ''' shorten the range.
    ''' </summary>
    Sub CountQuestions()
        Try
            TestConnection()
            Connection.Open()
            cmd = New OdbcCommand("select * from tbl_que", Connection)
            Dim dr As OdbcDataReader = cmd.ExecuteReader
            While dr.Read
                ' lastSno ends as the highest sno read, or stays 0 for an empty table. The timer
                ' compares it with id to disable Next.
                If Val(dr("sno").ToString) > lastSno Then
                    lastSno = dr("sno").ToString
                End If
            End While
            dr.Close()
            Connection.Close()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub ReadingQuizForm_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' CountQuestions sets lastSno before the first row's marks and text are loaded.
        TestConnection()
        CountQuestions()
        LoadAnswerMarks()
        Try
            Connection.Open()
            cmd = New OdbcCommand("select * from tbl_que where sno=" & id & "", Connection)
            Dim dr As OdbcDataReader = cmd.ExecuteReader
            If dr.Read Then
                lblque.Text = id.ToString & " )" & dr("prashn").ToString

                OptionAButton.Text = dr("A").ToString
                OptionBButton.Text = dr("b").ToString
                OptionCButton.Text = dr("c").ToString
                OptionDButton.Text = dr("d").ToString
            End If
            dr.Close()
            Connection.Close()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnnext_Click(sender As System.Object, e As System.EventArgs) Handles btnnext.Click
        ' The first call reapplies marks for the current id and the second, after the increment,
        ' for the new row; if the new row is absent, the radios are cleared but the marks from the
        ' first call remain.
        LoadAnswerMarks()
        id = id + 1
        LoadAnswerMarks()
        Try
            Connection.Open()
            cmd = New OdbcCommand("select * from tbl_que where sno=" & id & "", Connection)
            Dim dr As OdbcDataReader = cmd.ExecuteReader
            If dr.Read Then
                lblque.Text = id.ToString & " )" & dr("prashn").ToString

                OptionAButton.Text = dr("A").ToString
                OptionBButton.Text = dr("b").ToString
                OptionCButton.Text = dr("c").ToString
                OptionDButton.Text = dr("d").ToString
            End If

            dr.Close()
            Connection.Close()
        Catch ex As Exception

        End Try

    End Sub

    Private Sub TextBox1_TextChanged(sender As System.Object, e As System.EventArgs) Handles TextBox1.TextChanged
        Try
            ' Assigning the text converts it to Integer: typing "7" makes id 7, while empty or
            ' non-numeric text throws, the catch swallows it, and id keeps its old value.
            id = TextBox1.Text
            Connection.Open()
            cmd = New OdbcCommand("select * from tbl_que where sno=" & id & "", Connection)
            Dim dr As OdbcDataReader = cmd.ExecuteReader
            If dr.Read Then
                lblque.Text = id.ToString & " )" & dr("prashn").ToString

                OptionAButton.Text = dr("A").ToString
                OptionBButton.Text = dr("B").ToString
                OptionCButton.Text = dr("c").ToString
                OptionDButton.Text = dr("d").ToString
            End If

            dr.Close()
            Connection.Close()
        Catch ex As Exception

        End Try
        ' Sits outside the Try, so the marks reload even after a failed conversion, using whatever
        ' id then holds.
        LoadAnswerMarks()
    End Sub

    ''' <summary>
    ''' Closes this form and shows mdi.
    ''' </summary>
    Private Sub PictureBox2_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox2.Click
        Me.Close()
        mdi.Show()
    End Sub

    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        ' Prev is disabled only at id exactly 1; an id of 0 or below typed into the box leaves it
        ' enabled.
        If id = 1 Then
            PrevButton.Enabled = False

        Else
            PrevButton.Enabled = True
        End If

        ' Next is disabled only when id equals lastSno exactly, so an id past lastSno from the jump
        ' box keeps Next enabled.
        If lastSno = id Then
            btnnext.Enabled = False
        Else
            btnnext.Enabled = True
        End If

    End Sub
End Class
