' Stand-in for System.Data.OleDb: Jet cannot be had here, so these classes hand the work to SQLite
' through Mono.Data.Sqlite. Only the members the program calls are present.
Imports System.ComponentModel
Imports System.Data.Common
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Inherits Component

        Friend Inner As SqliteConnection
        Public Property ConnectionString As String

        Shared Sub New()
            SqliteFunction.RegisterFunction(GetType(YearFunction))
        End Sub

        Public Sub New()
        End Sub

        Public Sub New(connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

        Public ReadOnly Property State As ConnectionState
            Get
                Return If(Inner Is Nothing, ConnectionState.Closed, Inner.State)
            End Get
        End Property

        ''' <summary>Ouvre le fichier de "Data Source" ; |DataDirectory| est résolu comme ADO.NET le fait.</summary>
        Public Sub Open()
            Dim source As String = Nothing
            For Each part As String In ConnectionString.Split(";"c)
                Dim kv As String() = part.Split(New Char() {"="c}, 2)
                If kv.Length = 2 AndAlso kv(0).Trim().Equals("Data Source", StringComparison.OrdinalIgnoreCase) Then source = kv(1).Trim()
            Next
            Dim folder As String = If(TryCast(AppDomain.CurrentDomain.GetData("DataDirectory"), String), AppDomain.CurrentDomain.BaseDirectory)
            source = source.Replace("|DataDirectory|", folder.TrimEnd("\"c, "/"c) & "/").Replace("\", "/").Replace("//", "/")
            ' An already open connection gets a new Inner here without any error, whereas
            ' OleDbConnection.Open throws InvalidOperationException when the connection is not
            ' closed.
            Inner = New SqliteConnection("Data Source=" & source & ";FailIfMissing=True")
            Inner.Open()
            Using pragma As New SqliteCommand("PRAGMA foreign_keys = ON", Inner)
                pragma.ExecuteNonQuery()
            End Using
        End Sub

        Public Sub Close()
            If Inner IsNot Nothing Then Inner.Close()
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then Close()
            MyBase.Dispose(disposing)
        End Sub
    End Class

    Public Class OleDbParameter
        Public Property ParameterName As String
        Public Property Value As Object
    End Class

    Public Class OleDbParameterCollection
        Inherits Collections.ObjectModel.Collection(Of OleDbParameter)

        Public Function AddWithValue(parameterName As String, value As Object) As OleDbParameter
            Dim p As New OleDbParameter With {.ParameterName = parameterName, .Value = value}
            Add(p)
            Return p
        End Function
    End Class

    Public Class OleDbCommand
        Inherits Component

        Public Property CommandText As String
        Public Property Connection As OleDbConnection
        Public ReadOnly Property Parameters As New OleDbParameterCollection

        Public Sub New()
        End Sub

        Public Sub New(cmdText As String, connection As OleDbConnection)
            CommandText = cmdText
            Me.Connection = connection
        End Sub

        ''' <summary>
        ''' La commande SQLite équivalente : les ? de Jet deviennent @p1, @p2... liés dans l'ordre des
        ''' paramètres, le + de Jet qui joint du texte à une chaîne littérale devient ||, et le
        ''' @@IDENTITY de Jet (l'id que cette connexion vient d'insérer) devient last_insert_rowid().
        ''' </summary>
        Friend Function ToSqlite() As SqliteCommand
            ' A closed connection is opened here and stays open, whereas an OleDbCommand throws
            ' InvalidOperationException when it is executed on a connection that is not open.
            If Connection.State <> ConnectionState.Open Then Connection.Open()
            Dim n As Integer = 0
            Dim sql As String = Regex.Replace(CommandText, "'[^']*'|\?",
                Function(m As Match) As String
                    If m.Value <> "?" Then Return m.Value
                    n += 1
                    Return "@p" & n
                End Function)
            sql = Regex.Replace(sql, "\+\s*'|'\s*\+", Function(m As Match) m.Value.Replace("+", "||"))
            sql = Regex.Replace(sql, "@@IDENTITY", "last_insert_rowid()", RegexOptions.IgnoreCase)
            Dim cmd As New SqliteCommand(sql, Connection.Inner)
            For i As Integer = 0 To Parameters.Count - 1
                cmd.Parameters.AddWithValue("@p" & (i + 1), If(Parameters(i).Value, DBNull.Value))
            Next
            Return cmd
        End Function

        Public Function ExecuteReader() As OleDbDataReader
            Return New OleDbDataReader(ToSqlite().ExecuteReader())
        End Function

        Public Function ExecuteNonQuery() As Integer
            Using cmd As SqliteCommand = ToSqlite()
                Return cmd.ExecuteNonQuery()
            End Using
        End Function

        Public Function ExecuteScalar() As Object
            Using cmd As SqliteCommand = ToSqlite()
                Return cmd.ExecuteScalar()
            End Using
        End Function
    End Class

    Public Class OleDbDataReader
        Implements IDisposable

        Private ReadOnly inner As SqliteDataReader

        Friend Sub New(reader As SqliteDataReader)
            inner = reader
        End Sub

        Public Function Read() As Boolean
            Return inner.Read()
        End Function

        Default Public ReadOnly Property Item(index As Integer) As Object
            Get
                Return inner.GetValue(index)
            End Get
        End Property

        Public Sub Close()
            inner.Close()
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            inner.Dispose()
        End Sub
    End Class

    Public Class OleDbDataAdapter
        Inherits Component

        Public Property SelectCommand As OleDbCommand
        Friend Builder As OleDbCommandBuilder

        Public Sub New()
        End Sub

        Public Sub New(selectCommand As OleDbCommand)
            Me.SelectCommand = selectCommand
        End Sub

        Public Function Fill(dataTable As DataTable) As Integer
            ' Fill leaves the connection open once ToSqlite has opened it, whereas the real data
            ' adapter closes a connection that it had to open itself.
            Using adapter As New SqliteDataAdapter(SelectCommand.ToSqlite())
                Return adapter.Fill(dataTable)
            End Using
        End Function

        ''' <summary>Enregistre les lignes modifiées avec les commandes que le OleDbCommandBuilder fournit.</summary>
        Public Function Update(dataTable As DataTable) As Integer
            Return Update(dataTable.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent Or DataViewRowState.Deleted))
        End Function

        Public Function Update(dataRows As DataRow()) As Integer
            ' Only the builder path exists here: the stub has no InsertCommand, UpdateCommand or
            ' DeleteCommand to set, so an adapter without an OleDbCommandBuilder throws, where the
            ' real adapter could use commands assigned to it.
            If Builder Is Nothing Then Throw New InvalidOperationException("Update requiert un OleDbCommandBuilder.")
            Using adapter As New SqliteDataAdapter(SelectCommand.ToSqlite()), cb As New SqliteCommandBuilder(adapter)
                ' Les dates s'écrivent comme le programme les écrit (jj/mm/aaaa) : le WHERE des
                ' UPDATE et DELETE du CommandBuilder retrouve ainsi le texte stocké.
                AddHandler adapter.RowUpdating, Sub(sender As Object, e As RowUpdatingEventArgs)
                                                    ' Une ligne sans changement est sautée par le CommandBuilder, sans commande.
                                                    If e.Command Is Nothing Then Return
                                                    For Each p As SqliteParameter In e.Command.Parameters
                                                        If TypeOf p.Value Is Date Then p.DbType = DbType.String : p.Value = CDate(p.Value).ToShortDateString
                                                    Next
                                                End Sub
                Return adapter.Update(dataRows)
            End Using
        End Function
    End Class

    Public Class OleDbCommandBuilder
        Inherits Component

        Public Sub New(adapter As OleDbDataAdapter)
            adapter.Builder = Me
        End Sub
    End Class

    ''' <summary>La fonction Year() de Jet, sur les dates telles que le programme les écrit.</summary>
    <SqliteFunction(Name:="Year", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Public Class YearFunction
        Inherits SqliteFunction

        Public Overrides Function Invoke(args As Object()) As Object
            Dim d As Date
            If TypeOf args(0) Is Date Then Return CDate(args(0)).Year
            If Date.TryParse(Convert.ToString(args(0)), Globalization.CultureInfo.GetCultureInfo("fr-FR"), Globalization.DateTimeStyles.None, d) Then Return d.Year
            Return DBNull.Value
        End Function
    End Class

End Namespace
