Imports System.Management
Imports System.IO
Imports System.Data.Odbc
Public Class RegistrationForm
    ''' <summary>
    ''' Holds the motherboard serial read in Load, or the fixed fallback string; Button2 writes this
    ''' raw value to a file, not the encoded text shown in TextBox1.
    ''' </summary>
    Dim disk As String
    Dim Yes As Boolean
    Dim CtrlYesNo As Boolean
    Dim ReadTXT As New Speech.Synthesis.SpeechSynthesizer
    Dim svfile As New SaveFileDialog

    Dim Opdlg As New OpenFileDialog
    ''' <summary>
    ''' Reads the board serial, encodes it with chained replacements, shows the result in TextBox1
    ''' and stores it in tbl_sr row 1, column main, where Button1 compares against it.
    ''' </summary>
    Private Sub RegistrationForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Dim search3 As ManagementObjectSearcher
            search3 = New ManagementObjectSearcher("SELECT * FROM Win32_BaseBoard")
            ' If several baseboards are returned, each one overwrites disk, so the last one is
            ' kept.
            For Each info As ManagementObject In search3.Get
                disk = info("SerialNumber".ToLower)
            Next
        Catch ex As Exception
        End Try
        ' A failed or empty query leaves disk as Nothing or empty, and VB's "=" treats Nothing as
        ' equal to "", so both cases take the fallback.
        If disk = "" Then
            disk = "#4676767861435FGFGFHGSTWHFHVSMNJHKHK"
        End If
        TextBox1.Text = disk
        With TextBox1
            .Text = .Text.Replace("f", "45").Replace("b", "8").Replace("c", "999").Replace("d", "89").Replace("e", "123").Replace("f", "oo").Replace("g", "r").Replace("h", "7").Replace("i", "h").Replace("j", "p").Replace("k", "ujoi").Replace("l", "ygb").Replace("m", "oo").Replace("n", "df").Replace("o", "hhg").Replace("p", "ghj").Replace("q", "tvm").Replace("r", "add").Replace("s", "ttt").Replace("t", "uu").Replace("u", "bnn,mhg").Replace("v", "bmn").Replace("w", ",mn").Replace("x", "cv").Replace("y", ".mm").Replace("z", "cgff")
            .Text = .Text.Replace("F", "kkj").Replace("B", "lkj").Replace("C", "lkjhk").Replace("D", "ljh").Replace("E", "lj").Replace("F", "guun").Replace("G", "ljk").Replace("H", "nbn").Replace("I", "hgh").Replace("J", "mn").Replace("K", "gh").Replace("L", "lk").Replace("M", "tt").Replace("N", "lk").Replace("O", "yu").Replace("P", "ggt").Replace("Q", "kj").Replace("R", "kj").Replace("S", "hg").Replace("T", "6").Replace("U", "1").Replace("V", "2").Replace("W", "H").Replace("X", "G").Replace("Y", "6").Replace("Z", "9")
            .Text = .Text.Replace("1", "a").Replace("2", "b").Replace("3", "c").Replace("4", "k").Replace("5", "k").Replace("6", "9").Replace("7", "g").Replace("8", "6").Replace("9", "x").Replace("0", "y")
            .Text = .Text.Replace(".", "D").Replace(" ", "pcn")
        End With
        Try
            ' Any database error is swallowed, so the form still loads and shows the encoded
            ' serial without a database.
            TestConnection()
            Connection.Open()
            cmd = New OdbcCommand("update tbl_sr set main=? where id=" & 1 & "", Connection)
            cmd.Parameters.Add("main", OdbcType.NVarChar).Value = TextBox1.Text
            cmd.ExecuteNonQuery()
            Connection.Close()
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Saves the typed key into tbl_sr column enter, then reads it back and compares it with main.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            TestConnection()
            Connection.Open()
            cmd = New OdbcCommand("update tbl_sr set enter=? where id=" & 1 & "", Connection)
            cmd.Parameters.Add("enter", OdbcType.NVarChar).Value = TextBox2.Text
            cmd.ExecuteNonQuery()
            Connection.Close()
        Catch ex As Exception
        End Try
        Try
            Dim dr As OdbcDataReader
            TestConnection()
            Connection.Open()
            cmd = New OdbcCommand("select * from tbl_sr", Connection)
            dr = cmd.ExecuteReader
            ' Only the first row of tbl_sr is examined.
            If dr.Read = True Then
                Dim key As String
                Dim main As String
                main = dr.Item("main").ToString
                key = dr.Item("enter").ToString
                ' This is an exact, case-sensitive string comparison of the stored encoded serial
                ' and the entered key.
                If main = key Then
                    Try
                        ' The open data reader still occupies the connection, so it is closed and
                        ' reopened before the next command.
                        Connection.Close()
                        Connection.Open()
                        ' On a match, cnt and id in tbl_cnt row newid=1 are reset to 0.
                        cmd = New OdbcCommand("update tbl_cnt set cnt=?,id=? where newid=" & 1 & "", Connection)
                        cmd.Parameters.Add("cnt", OdbcType.Numeric).Value = 0
                        cmd.Parameters.Add("id", OdbcType.Numeric).Value = 0
                        cmd.ExecuteNonQuery()
                    Catch ex As Exception
                    End Try
                    ' End follows at once and ends the process, so the user must start the program
                    ' again.
                    MsgBox("Successfully Regitration Restrat Software", MsgBoxStyle.Information)
                    End

                Else
                    MsgBox("Serial Key Not Valid", MsgBoxStyle.Critical)
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        svfile.FileName = "ZEPHYR LABS (KEY)"
        svfile.Filter = "Nova Format|*.txt|Text File|*.doc"
        svfile.Title = "NOVA"
        ' A cancelled dialog or an empty file name writes nothing.
        If svfile.ShowDialog() <> DialogResult.OK OrElse svfile.FileName = "" Then
        Else
            Dim sr As New StreamWriter(svfile.FileName)
            sr.Write(disk)
            sr.Close()

        End If
    End Sub
End Class
