''' <summary>
''' Shows the tbl_login id of the account still typed in the login form, then acts as a menu: the
''' first three buttons each show a screen and hide the menu, and the fourth opens registration
''' modally above it.
''' </summary>
Public Class mdi
    Private Sub mdi_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        lblid.Text = login.AccountId()
    End Sub
    Private Sub mdi_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' End quits the whole program, so closing the menu never returns to login.
        Connection.Close()
        End
    End Sub
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        AddQuestionForm.Show()
        Me.Hide()
    End Sub
    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        ReadingQuizForm.Show()
        Me.Hide()
    End Sub
    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        roundf.Show()
        Me.Hide()
    End Sub
    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        RegistrationForm.ShowDialog()
    End Sub
End Class
