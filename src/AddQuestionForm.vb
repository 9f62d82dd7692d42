' Edits the question rows of tbl_que over ODBC, one row per question with its text, four options,
' an answer code and an sno. The text of txtid sets the mode. When txtid is empty, the main button
' reads Save and inserts a row whose sno comes from LoadQuestionCount. When txtid is not empty,
' the button reads Update and, like Delete, acts on the row with that id. Each handler calls
' TestConnection, opens the shared Connection, runs the shared cmd and closes Connection on
' success and in its Catch. Setting AnswerLabel's text selects the matching option radio.
Imports System.Data.Odbc

Public Class AddQuestionForm
    ''' <summary>
    ''' Set only by LoadQuestionCount, which Save calls just before it inserts, so a value from an
    ''' earlier save is never reused.
    ''' </summary>
    Dim nextSno As Integer
   
    Private Sub PictureBox2_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox2.Click
        Me.Close()
        mdi.Show()
    End Sub
    ''' <summary>
    ''' Leaves nextSno at the highest sno read plus one; rows read with sno 1, 5, 2 give 6. On an
    ''' empty table it is 1; an error is thrown to Save, which closes Connection and inserts
    ''' nothing.
    ''' </summary>
    Sub LoadQuestionCount()
        Try
            TestConnection()

            Connection.Open()
            cmd = New OdbcCommand("select * from tbl_que", Connection)
            Dim dr As OdbcDataReader
            dr = cmd.ExecuteReader()
            nextSno = 1
            While dr.Read
                ' Val gives 0 for a blank or non-numeric sno, so such rows never reach the test
                ' against a nextSno of at least 1 and are skipped.
                If Val(dr("sno").ToString) >= nextSno Then
                    nextSno = dr("sno").ToString
                    nextSno = nextSno + 1
                End If
            End While

            dr.Close()
            Connection.Close()
        Catch ex As Exception
            Throw
        End Try

    End Sub
    Private Sub btnnext_Click(sender As System.Object, e As System.EventArgs) Handles btnnext.Click
        ' A box holding only spaces counts as filled; any empty box shows the prompt and touches
        ' no data.
        If QuestionTextBox.Text <> "" And OptionATextBox.Text <> "" And OptionBTextBox.Text <> "" And OptionCTextBox.Text <> "" And OptionDTextBox.Text <> "" Then


            ' The button caption, set by txtid_TextChanged, decides whether this insert or the
            ' update below runs.
            If btnnext.Text = "Save" Then
                Try
                    ' Must run before the insert so nextSno holds the new sno; it closes
                    ' Connection itself, so the reopen below does not find it already open.
                    LoadQuestionCount()
                    TestConnection()
                    Connection.Open()
                    ' ODBC binds the ? markers by position, so the Parameters.Add calls must
                    ' follow the column order here; the names given to them play no part.
                    cmd = New OdbcCommand("insert into tbl_que(prashn,A,B,C,D,ans,sno)values(?,?,?,?,?,?,?)", Connection)
                    cmd.Parameters.Add("prashn", OdbcType.NVarChar).Value = QuestionTextBox.Text
                    cmd.Parameters.Add("A", OdbcType.NVarChar).Value = OptionATextBox.Text

                    cmd.Parameters.Add("B", OdbcType.NVarChar).Value = OptionBTextBox.Text
                    cmd.Parameters.Add("c", OdbcType.NVarChar).Value = OptionCTextBox.Text
                    cmd.Parameters.Add("d", OdbcType.NVarChar).Value = OptionDTextBox.Text
                    ' Answers are stored as 1 to 4 for A to D, the same codes AnswerLabel_TextChanged
                    ' reads back. OptionARadio starts checked, so one branch always adds ans.
                    If OptionARadio.Checked = True Then
                        cmd.Parameters.Add("ans", OdbcType.Numeric).Value = 1
                    ElseIf OptionBRadio.Checked = True Then
                        cmd.Parameters.Add("ans", OdbcType.Numeric).Value = 2
                    ElseIf OptionCRadio.Checked = True Then
                        cmd.Parameters.Add("ans", OdbcType.Numeric).Value = 3
                    ElseIf OptionDRadio.Checked = True Then
                        cmd.Parameters.Add("ans", OdbcType.Numeric).Value = 4
                    End If
                    cmd.Parameters.Add("sno", OdbcType.Numeric).Value = nextSno
                    cmd.ExecuteNonQuery()
                    Connection.Close()
                    MsgBox("Successfully Added", MsgBoxStyle.Information)
                    ' Only the text boxes are cleared, so the answer radio keeps its choice for
                    ' the next question.
                    QuestionTextBox.Text = ""
                    OptionATextBox.Text = ""
                    OptionBTextBox.Text = ""
                    OptionCTextBox.Text = ""
                    OptionDTextBox.Text = ""

                Catch ex As Exception
                    ' Closing a connection that is already closed does nothing, so this is fine
                    ' whether the failure came before or after Open.
                    Connection.Close()
                    MsgBox(ex.Message, MsgBoxStyle.Critical)
                End Try

            ElseIf btnnext.Text = "Update" Then

                Try
                    TestConnection()
                    Connection.Open()
                    ' Rows are found by id and sno is not in the set list, so an edited question
                    ' keeps its place number.
                    cmd = New OdbcCommand("update  tbl_que set prashn=?,A=?,B=?,C=?,D=?,ans=? where id=?", Connection)
                    cmd.Parameters.Add("prashn", OdbcType.NVarChar).Value = QuestionTextBox.Text
                    cmd.Parameters.Add("A", OdbcType.NVarChar).Value = OptionATextBox.Text

                    cmd.Parameters.Add("B", OdbcType.NVarChar).Value = OptionBTextBox.Text
                    cmd.Parameters.Add("c", OdbcType.NVarChar).Value = OptionCTextBox.Text
                    cmd.Parameters.Add("d", OdbcType.NVarChar).Value = OptionDTextBox.Text
                    If OptionARadio.Checked = True Then
                        cmd.Parameters.Add("ans", OdbcType.Numeric).Value = 1
                    ElseIf OptionBRadio.Checked = True Then
                        cmd.Parameters.Add("ans", OdbcType.Numeric).Value = 2
                    ElseIf OptionCRadio.Checked = True Then
                        cmd.Parameters.Add("ans", OdbcType.Numeric).Value = 3
                    ElseIf OptionDRadio.Checked = True Then
                        cmd.Parameters.Add("ans", OdbcType.Numeric).Value = 4
                    End If
                    ' CInt throws on a blank or non-numeric txtid; the Catch then skips the update
                    ' and shows the error instead of its message.
                    cmd.Parameters.Add("id", OdbcType.Int).Value = CInt(txtid.Text)
                    cmd.ExecuteNonQuery()
                    Connection.Close()
                    MsgBox("Successfully Updated", MsgBoxStyle.Information)

                    ' Returns the button to Save, but txtid keeps its id and the Delete button
                    ' stays enabled.
                    btnnext.Text = "Save"
                    QuestionTextBox.Text = ""
                    OptionATextBox.Text = ""
                    OptionBTextBox.Text = ""
                    OptionCTextBox.Text = ""
                    OptionDTextBox.Text = ""
                Catch ex As Exception
                    Connection.Close()
                    MsgBox(ex.Message, MsgBoxStyle.Critical)
                End Try


            End If
        Else : MsgBox("Plz Fill Info", MsgBoxStyle.Information)

        End If

    End Sub

    ''' <summary>
    ''' No field check here, since only txtid is used; the button is enabled only while txtid has
    ''' text. If the deleted row held the highest sno, for example sno 3 of 1, 2 and 3, the next
    ''' save hands out 3 again.
    ''' </summary>
    Private Sub DeleteButton_Click(sender As System.Object, e As System.EventArgs) Handles DeleteButton.Click
        Try
            TestConnection()
            Connection.Open()
            cmd = New OdbcCommand("delete from tbl_que where id=?", Connection)
            cmd.Parameters.Add("id", OdbcType.Int).Value = CInt(txtid.Text)
            cmd.ExecuteNonQuery()
            Connection.Close()
            MsgBox("Successfully Deleted", MsgBoxStyle.Information)

            QuestionTextBox.Text = ""
            OptionATextBox.Text = ""
            OptionBTextBox.Text = ""
            OptionCTextBox.Text = ""
            OptionDTextBox.Text = ""
            btnnext.Text = "Save"
        Catch ex As Exception
            Connection.Close()
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try

    End Sub

    

    ''' <summary>
    ''' The list form is shown before this one closes.
    ''' </summary>
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        list.Show()
        Me.Close()
    End Sub

  
    Private Sub AnswerLabel_Click(sender As System.Object, e As System.EventArgs) Handles AnswerLabel.Click

    End Sub

   
    Private Sub AnswerLabel_TextChanged(sender As System.Object, e As System.EventArgs) Handles AnswerLabel.TextChanged
        ' The text is compared as a number, so "3" selects C. Any other number leaves the radios
        ' unchanged.
        If AnswerLabel.Text = 1 Then
            OptionARadio.Checked = True
        ElseIf AnswerLabel.Text = 2 Then
            OptionBRadio.Checked = True
        ElseIf AnswerLabel.Text = 3 Then
            OptionCRadio.Checked = True
        ElseIf AnswerLabel.Text = 4 Then
            OptionDRadio.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' The only place that switches the form between insert mode and update or delete mode.
    ''' </summary>
    Private Sub txtid_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtid.TextChanged
        If txtid.Text = "" Then
            DeleteButton.Enabled = False
            btnnext.Text = "Save"
        ElseIf txtid.Text <> "" Then
            DeleteButton.Enabled = True
            btnnext.Text = "Update"
        End If
    End Sub
End Class
