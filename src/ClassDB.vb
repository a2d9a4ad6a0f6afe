Imports System.Data.SQLite

Public Class ClassDB
    'Odbc Koneksi
    Public connectionStringOdbc As String = ""
    Public connOdbc As SQLiteConnection
    Public readerOdbc As SQLiteDataReader
    Public commandOdbc As SQLiteCommand
    Public sqlstringOdbc As String = ""
    Public Sub KoneksiOdbc(ByVal koneksi As String)
        Try
            Try
                ' On the first call connOdbc is Nothing. The resulting exception is caught here so
                ' setup continues.
                If connOdbc.State = ConnectionState.Open Then
                    connOdbc.Close()
                End If
            Catch ex As Exception
            End Try
            Try
                If Not readerOdbc.IsClosed Then
                    readerOdbc.Close()
                End If
            Catch ex As Exception
            End Try

            ' The connection string is stored as given, and an empty or invalid one makes Open
            ' throw.
            sqlstringOdbc = koneksi
            connOdbc = New SQLiteConnection
            connOdbc.ConnectionString = sqlstringOdbc
            connOdbc.Open()

            ' The command is only replaced after Open succeeds. Failures are written to the error
            ' log, and callers can detect them through connOdbc.State.
            If connOdbc.State = ConnectionState.Open Then
                commandOdbc = New SQLiteCommand
                commandOdbc.Connection = connOdbc
                commandOdbc.CommandTimeout = 60
            End If
        Catch ex As Exception
            ErrorLog("ClassDB", ex.Message, ex.ToString)
        End Try
    End Sub
End Class
