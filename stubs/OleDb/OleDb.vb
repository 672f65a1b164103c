' Steht für System.Data.OleDb mit dem Access-Provider (Microsoft.ACE.OLEDB.12.0), den Mono nicht hat:
' Verbindung, Befehl, Parameter und DataAdapter der Flugdatenbank, nur mit den Mitgliedern, die das
' Programm aufruft. Die Datenbankdatei ist eine SQLite-Datei (Mono.Data.Sqlite).
Namespace OleDb

    Public Class OleDbConnection
        Public Property ConnectionString As String
        Friend Sqlite As SqliteConnection

        ''' <summary>
        ''' "Data Source" nennt die Datenbankdatei. Fehlt sie, entsteht sie aus der Schemadatei gleichen
        ''' Namens mit der Endung .sql daneben.
        ''' </summary>
        Public Sub Open()
            Dim Datei As String = CStr(New DbConnectionStringBuilder() With {.ConnectionString = ConnectionString}("Data Source"))
            Dim Schema As String = If(File.Exists(Datei), Nothing, File.ReadAllText(Path.ChangeExtension(Datei, ".sql")))
            Sqlite = New SqliteConnection("Data Source=" & Datei)
            Sqlite.Open()
            If Schema IsNot Nothing Then
                Using Befehl As New SqliteCommand(Schema, Sqlite)
                    Befehl.ExecuteNonQuery()
                End Using
            End If
        End Sub

        Public Sub Close()
            If Sqlite IsNot Nothing Then Sqlite.Dispose()
            Sqlite = Nothing
        End Sub
    End Class

    Public Class OleDbCommand
        Public Property Connection As OleDbConnection
        Public Property CommandText As String
        Public ReadOnly Property Parameters As New OleDbParameterCollection

        ''' <summary>
        ''' Die ?-Platzhalter binden nach der Stellung: die Werte gehen ohne Namen an SQLite, das
        ''' gleichnamige Parameter zu einem zusammenlegen würde.
        ''' </summary>
        Friend Function SqliteBefehl() As SqliteCommand
            Dim Befehl As New SqliteCommand(CommandText, Connection.Sqlite)
            For Each Parameter As OleDbParameter In Parameters
                Befehl.Parameters.Add(New SqliteParameter() With {.Value = Parameter.Value})
            Next
            Return Befehl
        End Function

        ''' <summary>Ein verletzter eindeutiger Schlüssel meldet sich mit dem Text der Access-Engine.</summary>
        Public Function ExecuteNonQuery() As Integer
            Try
                Using Befehl As SqliteCommand = SqliteBefehl()
                    Return Befehl.ExecuteNonQuery()
                End Using
            Catch ex As SqliteException When ex.Message.Contains("UNIQUE constraint failed")
                Throw New OleDbException("Die von Ihnen vorgenommenen Änderungen an der Tabelle konnten nicht vorgenommen werden, da der Index, Primärschlüssel oder die Beziehung mehrfach vorkommende Werte enthalten würde. Ändern Sie die Daten in den Feldern, die gleiche Daten enthalten, entfernen Sie den Index, oder definieren Sie den Index neu, damit doppelte Einträge möglich sind, und versuchen Sie es erneut.")
            End Try
        End Function
    End Class

    Public Class OleDbParameterCollection
        Inherits Collections.Generic.List(Of OleDbParameter)

        Public Function AddWithValue(parameterName As String, value As Object) As OleDbParameter
            Dim Parameter As New OleDbParameter() With {.ParameterName = parameterName, .Value = value}
            Add(Parameter)
            Return Parameter
        End Function
    End Class

    Public Class OleDbParameter
        Public Property ParameterName As String
        Public Property Value As Object
        Public Property SourceColumn As String
        Public Property SourceVersion As DataRowVersion = DataRowVersion.Current
    End Class

    Public Class OleDbDataAdapter
        Public Property SelectCommand As OleDbCommand
        Public Property UpdateCommand As OleDbCommand
        Public Property DeleteCommand As OleDbCommand

        ''' <summary>Öffnet die Verbindung für die Abfrage und schließt sie danach wieder.</summary>
        Public Function Fill(dataTable As DataTable) As Integer
            SelectCommand.Connection.Open()
            Try
                Using Befehl As SqliteCommand = SelectCommand.SqliteBefehl(), Adapter As New SqliteDataAdapter(Befehl)
                    Return Adapter.Fill(dataTable)
                End Using
            Finally
                SelectCommand.Connection.Close()
            End Try
        End Function

        ''' <summary>
        ''' Schreibt gelöschte und geänderte Zeilen zurück. Jeder Parameter nimmt den Wert seiner
        ''' SourceColumn in der Fassung SourceVersion.
        ''' </summary>
        Public Function Update(dataTable As DataTable) As Integer
            Dim Anzahl As Integer = 0
            For Each Zeile As DataRow In dataTable.Select("", "", DataViewRowState.Deleted Or DataViewRowState.ModifiedCurrent)
                Dim Befehl As OleDbCommand = If(Zeile.RowState = DataRowState.Deleted, DeleteCommand, UpdateCommand)
                For Each Parameter As OleDbParameter In Befehl.Parameters
                    Parameter.Value = Zeile(Parameter.SourceColumn, Parameter.SourceVersion)
                Next
                Befehl.Connection.Open()
                Try
                    Anzahl += Befehl.ExecuteNonQuery()
                Finally
                    Befehl.Connection.Close()
                End Try
                Zeile.AcceptChanges()
            Next
            Return Anzahl
        End Function
    End Class

    Public Class OleDbException
        Inherits DbException

        Public Sub New(message As String)
            MyBase.New(message)
        End Sub
    End Class

End Namespace
