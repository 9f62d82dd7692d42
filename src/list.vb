Imports System.Data.Odbc
''' <summary>
''' Loads the question bank into a grid. Clicking a row hands that question to AddQuestionForm and
''' closes the list. The close icon goes back to the menu.
''' </summary>
Public Class list
    ''' <summary>
    ''' Loads every tbl_que row into the grid, ordered by sno. The grid's column names come from the
    ''' table, and the cell lookups below rely on them. Any error is swallowed, so the grid stays
    ''' empty.
    ''' </summary>
    Private Sub list_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Try
            TestConnection()
            Connection.Open()
            Dim da As New OdbcDataAdapter("select * from tbl_que order by sno", Connection)
            Dim dt As New DataTable
            da.Fill(dt)
            DataGridView1.DataSource = dt
            Connection.Close()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Loads the picked question into AddQuestionForm; its txtid puts the form in Update mode.
    ''' </summary>
    Private Sub DataGridView1_CellClick(sender As System.Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        ' A click on the header reports RowIndex -1, which has no data row.
        If e.RowIndex < 0 Then Exit Sub
        Dim row As DataGridViewRow = DataGridView1.Rows(e.RowIndex)
        ' A column name that is not in the result of select * on tbl_que throws here.
        AddQuestionForm.txtid.Text = row.Cells("id").Value.ToString
        AddQuestionForm.QuestionTextBox.Text = row.Cells("prashn").Value.ToString
        AddQuestionForm.OptionATextBox.Text = row.Cells("a").Value.ToString
        AddQuestionForm.OptionBTextBox.Text = row.Cells("b").Value.ToString
        AddQuestionForm.OptionCTextBox.Text = row.Cells("c").Value.ToString
        AddQuestionForm.OptionDTextBox.Text = row.Cells("d").Value.ToString
        AddQuestionForm.AnswerLabel.Text = row.Cells("ans").Value.ToString
        AddQuestionForm.Show()
        ' Closing disposes this default instance, so the next use of list builds a new one whose
        ' Load reads the table again.
        Me.Close()
    End Sub
    Private Sub PictureBox2_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox2.Click
        Me.Close()
        mdi.Show()
    End Sub
End Class
