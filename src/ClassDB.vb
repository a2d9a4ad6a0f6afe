Imports System.Data.SQLite

Public Class ClassDB
    'SQLite Koneksi
    Public connectionStringLite As String = ""
    Public connLite As SQLiteConnection
    Public readerLite As SQLiteDataReader
    Public commandLite As SQLiteCommand
    Public sqlstringLite As String = ""
    Public Sub KoneksiSQLite(ByVal koneksi As String)
        Try
            Try
                ' On the first call connLite is Nothing. The resulting exception is caught here so
                ' setup continues.
                If connLite.State = ConnectionState.Open Then
                    connLite.Close()
                End If
            Catch ex As Exception
            End Try
            Try
                If Not readerLite.IsClosed Then
                    readerLite.Close()
                End If
            Catch ex As Exception
            End Try

            ' The connection string is stored as given, and an empty or invalid one makes Open
            ' throw.
            sqlstringLite = koneksi
            connLite = New SQLiteConnection
            connLite.ConnectionString = sqlstringLite
            connLite.Open()

            ' The command is only replaced after Open succeeds. Failures are written to the error
            ' log, and callers can detect them through connLite.State.
            If connLite.State = ConnectionState.Open Then
                commandLite = New SQLiteCommand
                commandLite.Connection = connLite
                commandLite.CommandTimeout = 60
            End If
        Catch ex As Exception
            ErrorLog("ClassDB", ex.Message, ex.ToString)
        End Try
    End Sub
End Class
