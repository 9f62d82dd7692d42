' Holds a module-wide ODBC connection and checks that its data source can be opened, then closes
' it.
Imports System.Data.Odbc
Module Module1
    Public Connection As New OdbcConnection
    Public cmd As OdbcCommand
    Sub TestConnection()
        ' Replaces the shared Connection, so later users of it get this data source, left closed
        ' afterward.
        Connection = New OdbcConnection("Dsn=fensalix;uid=admin;pwd=YOUR_PASSWORD")
        Try
            Connection.Open()
            Connection.Close()
        Catch ex As Exception

        End Try
    End Sub

End Module
