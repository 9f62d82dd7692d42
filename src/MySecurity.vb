Imports System.Data.Odbc
Imports System.Text
''' <summary>
''' Licence dialog backed by the tbl_Count, tbl_support and tbl_login tables. On load it advances a
''' trial counter, generates four random 8-character codes and stores a transformed copy of each.
''' Registration succeeds only when the user types all four transformed codes back. The trial button
''' logs in with the credentials held on the login form.
''' </summary>
Public Class MySecurity
    ''' <summary>
    ''' Closing the form raises MySecurity_FormClosing, which closes the connection and ends the
    ''' application, so OK and Cancel both terminate the program rather than returning a result to a
    ''' caller.
    ''' </summary>
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub
    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
    Private Shared random As New Random
    ''' <summary>
    ''' Reads the counter from the tbl_Count row with id 1, writes it back incremented by one, and
    ''' shows how many trial runs remain on Button2. Each call therefore consumes one run, so
    ''' calling it more than once per load would use up the trial faster.
    ''' </summary>
    Sub countData()
        Try
            Dim dr As OdbcDataReader
            Dim count As Integer
            '-------------OPEN WHILE SELECT DATA--------------------
            cmd = New OdbcCommand("select * from tbl_Count where id=" & 1 & "", Connection)
            ' The select and the update go through the same Connection, and the reader stays open
            ' during the update; any exception from either is swallowed and leaves the button text
            ' unchanged.
            dr = cmd.ExecuteReader
            ' If no row with id 1 exists, nothing is written and Button2 keeps its designer text
            ' and enabled state.
            If dr.Read = True Then
                count = dr.Item("Data_Count")
                count = count + 1
                '-----------------WHILE UPDATE DATA---------------
                cmd = New OdbcCommand("update tbl_count set Data_Count=? where id=" & 1 & "", Connection)
                ' ODBC binds "?" markers by position, so the parameter name does not matter here;
                ' only the order in which parameters are added does.
                cmd.Parameters.Add("Data_Count", OdbcType.Numeric).Value = count
                cmd.ExecuteNonQuery()
                Dim k As Integer
                ' Remaining runs are 30 minus the new count; for example, a stored Data_Count of
                ' 27 becomes 28 and the button reads "Demo (Try Only : 2 )".
                k = Val(30) - Val(count)
                Me.Button2.Text = "Demo (Try Only : " & k.ToString & " )"
                ' From the 30th counted run onward (stored value 29 or more before this call), the
                ' remaining-runs text is replaced and the trial button ends up disabled, so only
                ' registration is left.
                If count >= 30 Then
                    Me.Button2.Enabled = True
                    Me.Button2.Text = "Demo Expired"
                    Me.Button2.Enabled = False
                End If
            End If
            ' The reader is closed only on the success path; an exception thrown earlier jumps
            ' past this line.
            dr.Close()
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' End stops the whole process immediately, so any form closing this way, including through OK
    ''' or Cancel, shuts down the application.
    ''' </summary>
    Private Sub MySecurity_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Connection.Close()
        End
    End Sub
    ''' <summary>
    ''' The order matters: the trial counter is advanced first, then the four codes are generated,
    ''' shown in txt1 to txt4, copied to txtd1 to txtd4, transformed, and saved. Button1 later
    ''' compares against the transformed txtd values, so they must exist before the user can
    ''' register.
    ''' </summary>
    Private Sub Dialog1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Button2.Select()
        countData()
        Dim rnd As Random
        Dim chars As String = "ABCDEFGHIJKLMNOPQRSTUVWXYZ0123456789"
        rnd = New Random
        Dim sb As New StringBuilder()
        ' rnd.Next(0, 35) returns indices 0 to 34, so each character comes from the first 35
        ' characters of chars; a new set of four codes is produced on every load.
        For i As Integer = 1 To 8
            Dim index As Integer = rnd.Next(0, 35)
            sb.Append(chars.Substring(index, 1))
        Next
        txt1.Text = sb.ToString()
        sb.Clear()
        For i As Integer = 1 To 8
            Dim index As Integer = rnd.Next(0, 35)
            sb.Append(chars.Substring(index, 1))
        Next
        txt2.Text = sb.ToString()
        sb.Clear()
        For i As Integer = 1 To 8
            Dim index As Integer = rnd.Next(0, 35)
            sb.Append(chars.Substring(index, 1))
        Next
        txt3.Text = sb.ToString()
        sb.Clear()
        For i As Integer = 1 To 8
            Dim index As Integer = rnd.Next(0, 35)
            sb.Append(chars.Substring(index, 1))
        Next
        txt4.Text = sb.ToString()

        ' The displayed codes stay in txt1 to txt4, while the txtd copies are rewritten below and
        ' become the expected registration answers.
        txtd1.Text = txt1.Text
        txtd2.Text = txt2.Text
        txtd3.Text = txt3.Text
        txtd4.Text = txt4.Text

        ' The Replace calls run strictly left to right, each on the output of the previous one, so
        ' a later rule can rewrite what an earlier rule produced. The input holds only uppercase
        ' letters and digits, so the lowercase rules at the start never match. Rules for a
        ' character whose rule has already run cannot change it again. For example, "T" becomes
        ' "6", then "6" becomes "9", then "9" becomes "x", so "TU" ends as "xa" ("U" to "1" to
        ' "a"). By contrast, "W" becomes "H" after the "H" rule has already run, so it stays "H",
        ' and "A" has no rule at all, so it is kept.
        With Me.txtd1
            .Text = .Text.Replace("f", "45") _
                .Replace("b", "S") _
                .Replace("c", "489") _
                .Replace("d", "856") _
                .Replace("e", "123") _
                .Replace("f", "oo") _
                .Replace("g", "r") _
                .Replace("h", "7") _
                .Replace("i", "h") _
                .Replace("j", "p") _
                .Replace("k", "ujoi") _
                .Replace("l", "ygb") _
                .Replace("m", "oo") _
                .Replace("n", "df") _
                .Replace("o", "hhg") _
                .Replace("p", "ghj") _
                .Replace("q", "tvm") _
                .Replace("r", "add") _
                .Replace("s", "ttt") _
                .Replace("t", "uu") _
                .Replace("u", "bnn,mhg") _
                .Replace("v", "bmn") _
                .Replace("w", ",mn") _
                .Replace("x", "cv") _
                .Replace("y", ".mm") _
                .Replace("z", "cgff") _
                .Replace("F", "kkj") _
                .Replace("B", "lkj") _
                .Replace("C", "lkjhk") _
                .Replace("D", "ljh") _
                .Replace("E", "lj") _
                .Replace("F", "guun") _
                .Replace("G", "ljk") _
                .Replace("H", "nbn") _
                .Replace("I", "hgh") _
                .Replace("J", "mn") _
                .Replace("K", "gh") _
                .Replace("L", "lk") _
                .Replace("M", "tt") _
                .Replace("N", "lk") _
                .Replace("O", "yu") _
                .Replace("P", "ggt") _
                .Replace("Q", "kj") _
                .Replace("R", "kj") _
                .Replace("S", "hg") _
                .Replace("T", "6") _
                .Replace("U", "1") _
                .Replace("V", "2") _
                .Replace("W", "H") _
                .Replace("X", "G") _
                .Replace("Y", "6") _
                .Replace("Z", "9") _
                .Replace("1", "a") _
                .Replace("2", "b") _
                .Replace("3", "c") _
                .Replace("4", "k") _
                .Replace("5", "k") _
                .Replace("6", "9") _
                .Replace("7", "g") _
                .Replace("8", "6") _
                .Replace("9", "x") _
                .Replace("0", "y") _
                .Replace(".", "D") _
                .Replace(" ", "pcn")
        End With

        ' Applies exactly the same rule chain as txtd1, so identical input codes always give
        ' identical results.
        With Me.txtd2
            .Text = .Text.Replace("f", "45") _
                .Replace("b", "S") _
                .Replace("c", "489") _
                .Replace("d", "856") _
                .Replace("e", "123") _
                .Replace("f", "oo") _
                .Replace("g", "r") _
                .Replace("h", "7") _
                .Replace("i", "h") _
                .Replace("j", "p") _
                .Replace("k", "ujoi") _
                .Replace("l", "ygb") _
                .Replace("m", "oo") _
                .Replace("n", "df") _
                .Replace("o", "hhg") _
                .Replace("p", "ghj") _
                .Replace("q", "tvm") _
                .Replace("r", "add") _
                .Replace("s", "ttt") _
                .Replace("t", "uu") _
                .Replace("u", "bnn,mhg") _
                .Replace("v", "bmn") _
                .Replace("w", ",mn") _
                .Replace("x", "cv") _
                .Replace("y", ".mm") _
                .Replace("z", "cgff") _
                .Replace("F", "kkj") _
                .Replace("B", "lkj") _
                .Replace("C", "lkjhk") _
                .Replace("D", "ljh") _
                .Replace("E", "lj") _
                .Replace("F", "guun") _
                .Replace("G", "ljk") _
                .Replace("H", "nbn") _
                .Replace("I", "hgh") _
                .Replace("J", "mn") _
                .Replace("K", "gh") _
                .Replace("L", "lk") _
                .Replace("M", "tt") _
                .Replace("N", "lk") _
                .Replace("O", "yu") _
                .Replace("P", "ggt") _
                .Replace("Q", "kj") _
                .Replace("R", "kj") _
                .Replace("S", "hg") _
                .Replace("T", "6") _
                .Replace("U", "1") _
                .Replace("V", "2") _
                .Replace("W", "H") _
                .Replace("X", "G") _
                .Replace("Y", "6") _
                .Replace("Z", "9") _
                .Replace("1", "a") _
                .Replace("2", "b") _
                .Replace("3", "c") _
                .Replace("4", "k") _
                .Replace("5", "k") _
                .Replace("6", "9") _
                .Replace("7", "g") _
                .Replace("8", "6") _
                .Replace("9", "x") _
                .Replace("0", "y") _
                .Replace(".", "D") _
                .Replace(" ", "pcn")
        End With

        ' Same rule chain again, applied to the third code.
        With Me.txtd3
            .Text = .Text.Replace("f", "45") _
                .Replace("b", "S") _
                .Replace("c", "489") _
                .Replace("d", "856") _
                .Replace("e", "123") _
                .Replace("f", "oo") _
                .Replace("g", "r") _
                .Replace("h", "7") _
                .Replace("i", "h") _
                .Replace("j", "p") _
                .Replace("k", "ujoi") _
                .Replace("l", "ygb") _
                .Replace("m", "oo") _
                .Replace("n", "df") _
                .Replace("o", "hhg") _
                .Replace("p", "ghj") _
                .Replace("q", "tvm") _
                .Replace("r", "add") _
                .Replace("s", "ttt") _
                .Replace("t", "uu") _
                .Replace("u", "bnn,mhg") _
                .Replace("v", "bmn") _
                .Replace("w", ",mn") _
                .Replace("x", "cv") _
                .Replace("y", ".mm") _
                .Replace("z", "cgff") _
                .Replace("F", "kkj") _
                .Replace("B", "lkj") _
                .Replace("C", "lkjhk") _
                .Replace("D", "ljh") _
                .Replace("E", "lj") _
                .Replace("F", "guun") _
                .Replace("G", "ljk") _
                .Replace("H", "nbn") _
                .Replace("I", "hgh") _
                .Replace("J", "mn") _
                .Replace("K", "gh") _
                .Replace("L", "lk") _
                .Replace("M", "tt") _
                .Replace("N", "lk") _
                .Replace("O", "yu") _
                .Replace("P", "ggt") _
                .Replace("Q", "kj") _
                .Replace("R", "kj") _
                .Replace("S", "hg") _
                .Replace("T", "6") _
                .Replace("U", "1") _
                .Replace("V", "2") _
                .Replace("W", "H") _
                .Replace("X", "G") _
                .Replace("Y", "6") _
                .Replace("Z", "9") _
                .Replace("1", "a") _
                .Replace("2", "b") _
                .Replace("3", "c") _
                .Replace("4", "k") _
                .Replace("5", "k") _
                .Replace("6", "9") _
                .Replace("7", "g") _
                .Replace("8", "6") _
                .Replace("9", "x") _
                .Replace("0", "y") _
                .Replace(".", "D") _
                .Replace(" ", "pcn")
        End With

        ' Same rule chain again, applied to the fourth code.
        With Me.txtd4
            .Text = .Text.Replace("f", "45") _
                .Replace("b", "S") _
                .Replace("c", "489") _
                .Replace("d", "856") _
                .Replace("e", "123") _
                .Replace("f", "oo") _
                .Replace("g", "r") _
                .Replace("h", "7") _
                .Replace("i", "h") _
                .Replace("j", "p") _
                .Replace("k", "ujoi") _
                .Replace("l", "ygb") _
                .Replace("m", "oo") _
                .Replace("n", "df") _
                .Replace("o", "hhg") _
                .Replace("p", "ghj") _
                .Replace("q", "tvm") _
                .Replace("r", "add") _
                .Replace("s", "ttt") _
                .Replace("t", "uu") _
                .Replace("u", "bnn,mhg") _
                .Replace("v", "bmn") _
                .Replace("w", ",mn") _
                .Replace("x", "cv") _
                .Replace("y", ".mm") _
                .Replace("z", "cgff") _
                .Replace("F", "kkj") _
                .Replace("B", "lkj") _
                .Replace("C", "lkjhk") _
                .Replace("D", "ljh") _
                .Replace("E", "lj") _
                .Replace("F", "guun") _
                .Replace("G", "ljk") _
                .Replace("H", "nbn") _
                .Replace("I", "hgh") _
                .Replace("J", "mn") _
                .Replace("K", "gh") _
                .Replace("L", "lk") _
                .Replace("M", "tt") _
                .Replace("N", "lk") _
                .Replace("O", "yu") _
                .Replace("P", "ggt") _
                .Replace("Q", "kj") _
                .Replace("R", "kj") _
                .Replace("S", "hg") _
                .Replace("T", "6") _
                .Replace("U", "1") _
                .Replace("V", "2") _
                .Replace("W", "H") _
                .Replace("X", "G") _
                .Replace("Y", "6") _
                .Replace("Z", "9") _
                .Replace("1", "a") _
                .Replace("2", "b") _
                .Replace("3", "c") _
                .Replace("4", "k") _
                .Replace("5", "k") _
                .Replace("6", "9") _
                .Replace("7", "g") _
                .Replace("8", "6") _
                .Replace("9", "x") _
                .Replace("0", "y") _
                .Replace(".", "D") _
                .Replace(" ", "pcn")
        End With
        ' Saves the four transformed codes into the tbl_Count row selected by Up_Id 1; failures
        ' are silently ignored, and the form still opens.
        Try
            cmd = New OdbcCommand("update tbl_Count set key1=?,key2=?,key3=?,key4=? where Up_Id=" & 1 & "", Connection)
            ' All four parameters share the name "key1", but they bind by position to key1 through
            ' key4 in the order they are added.
            cmd.Parameters.Add("key1", OdbcType.NVarChar).Value = txtd1.Text
            cmd.Parameters.Add("key1", OdbcType.NVarChar).Value = txtd2.Text
            cmd.Parameters.Add("key1", OdbcType.NVarChar).Value = txtd3.Text
            cmd.Parameters.Add("key1", OdbcType.NVarChar).Value = txtd4.Text
            cmd.ExecuteNonQuery()

        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Registration check: all four typed answers in txt5 to txt8 must equal the transformed codes
    ''' exactly, including case. Because And is used rather than AndAlso, every comparison is
    ''' evaluated.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If txtd1.Text = txt5.Text And txtd2.Text = txt6.Text And txtd3.Text = txt7.Text And txtd4.Text = txt8.Text Then
            Try
                ' Copies the accepted codes into columns e1 to e4 of the same Up_Id 1 row, again
                ' binding positionally despite the repeated "e1" name.
                cmd = New OdbcCommand("update tbl_Count set e1=?,e2=?,e3=?,e4=? where Up_Id=" & 1 & "", Connection)
                cmd.Parameters.Add("e1", OdbcType.NVarChar).Value = txtd1.Text
                cmd.Parameters.Add("e1", OdbcType.NVarChar).Value = txtd2.Text
                cmd.Parameters.Add("e1", OdbcType.NVarChar).Value = txtd3.Text
                cmd.Parameters.Add("e1", OdbcType.NVarChar).Value = txtd4.Text
                cmd.ExecuteNonQuery()
                MsgBox("Register SuccessFully..", MsgBoxStyle.Information)
                '--------------CREATING DIRECTORY FOR SUPPORT DATA----------------
                My.Computer.FileSystem.CreateDirectory("C:\MicroSoft\XML\DATA\WIN")
                ' Assigning Attributes replaces the folder's whole attribute set with Hidden alone
                ' rather than adding Hidden to whatever was already set.
                Dim directoryInfo As New System.IO.DirectoryInfo("C:\MicroSoft")
                'Remove the existing attributes 
                directoryInfo.Attributes = IO.FileAttributes.Hidden

                ' Resets Support_Data to 0 for the tbl_support row with id 1, then End terminates
                ' the application. If any earlier step in the outer Try throws, End is skipped and
                ' the dialog stays open with no message.
                Try
                    cmd = New OdbcCommand("update  tbl_support set Support_Data=? where id=" & 1 & "", Connection)
                    cmd.Parameters.Add("support_Data", OdbcType.Numeric).Value = 0
                    cmd.ExecuteNonQuery()
                Catch ex As Exception

                End Try
                End
            Catch ex As Exception

            End Try
        Else
            ' Shown whenever any of the four answers differs, leaving the dialog open for another
            ' attempt.
            MsgBox("Not Valid Key Plz Contact BRINENO TECH", MsgBoxStyle.Critical)
        End If
    End Sub
    ''' <summary>
    ''' Trial path: looks up tbl_login using the username and password currently typed on the login
    ''' form, bound positionally to the two markers.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Try
            Dim dr As OdbcDataReader
            cmd = New OdbcCommand("select * from tbl_login where username=? and password=?", Connection)
            cmd.Parameters.AddWithValue("username", login.TextBox1.Text)
            cmd.Parameters.AddWithValue("password", login.TextBox2.Text)
            dr = cmd.ExecuteReader
            If dr.Read Then
                ' On a match the main window is shown and this dialog is only hidden, not closed,
                ' so FormClosing does not fire and the application keeps running. A missing match
                ' shows a message, and database errors are swallowed with no feedback.
                mdi.Show()
                Me.Hide()
            Else
                MsgBox("Wrong Username Or Password", MsgBoxStyle.Critical)
            End If
            dr.Close()
        Catch ex As Exception

        End Try
    End Sub
End Class
