Imports System.Data.Odbc
Public Class login
    ''' <summary>
    ''' A copy registered on MySecurity (tbl_support.Support_Data 0) checks the account and opens
    ''' the menu; any other copy opens the trial dialog, which uses the Connection left open here.
    ''' </summary>
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Try
            TestConnection()
            Connection.Open()
            cmd = New OdbcCommand("select * from tbl_support where id=1", Connection)
            Dim dr As OdbcDataReader = cmd.ExecuteReader
            Dim registered As Boolean = dr.Read AndAlso Val(dr.Item("Support_Data").ToString) = 0
            dr.Close()
            If Not registered Then
                MySecurity.Show()
                Me.Hide()
            ElseIf AccountId() <> "" Then
                mdi.Show()
                Me.Hide()
            Else
                MsgBox("Wrong Username Or Password", MsgBoxStyle.Critical)
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' The tbl_login id of the account typed in TextBox1 and TextBox2, or "" when none matches.
    ''' </summary>
    Function AccountId() As String
        AccountId = ""
        Try
            TestConnection()
            Connection.Open()
            cmd = New OdbcCommand("select * from tbl_login where username=? and password=?", Connection)
            cmd.Parameters.AddWithValue("username", TextBox1.Text)
            cmd.Parameters.AddWithValue("password", TextBox2.Text)
            Dim dr As OdbcDataReader = cmd.ExecuteReader
            If dr.Read Then
                AccountId = dr.Item("id").ToString
            End If
            dr.Close()
            Connection.Close()
        Catch ex As Exception

        End Try
    End Function
End Class
