Namespace Passwordstate

    ''' <summary>
    ''' The library's data access: the PostgreSQL database that the connection string named
    ''' AppDatabase points at (Web.config for the site, App.config for the tests). Every statement
    ''' takes its values as parameters, given as name/value pairs; Nothing is sent as NULL.
    ''' </summary>
    Friend NotInheritable Class Database

        ' Read once, when the class is first used.
        Private Shared ReadOnly ConnectionString As String = System.Configuration.ConfigurationManager.ConnectionStrings("AppDatabase").ConnectionString

        Private Sub New()
        End Sub

        Private Shared Function Open() As Npgsql.NpgsqlConnection
            Dim _Connection As New Npgsql.NpgsqlConnection(ConnectionString)
            _Connection.Open()
            Return _Connection
        End Function

        Private Shared Function NewCommand(ByVal Connection As Npgsql.NpgsqlConnection, ByVal Sql As String, ByVal Parameters() As Object) As Npgsql.NpgsqlCommand
            Dim _Command As New Npgsql.NpgsqlCommand(Sql, Connection)
            For i As Integer = 0 To Parameters.Length - 2 Step 2
                Dim _Value As Object = Parameters(i + 1)
                If _Value Is Nothing Then _Value = System.DBNull.Value
                _Command.Parameters.AddWithValue(CStr(Parameters(i)), _Value)
            Next
            Return _Command
        End Function

        ''' <summary>The rows the query returns.</summary>
        Public Shared Function Query(ByVal Sql As String, ByVal ParamArray Parameters() As Object) As System.Data.DataTable
            Dim _dt As New System.Data.DataTable
            Using _Connection As Npgsql.NpgsqlConnection = Open()
                Using _Command As Npgsql.NpgsqlCommand = NewCommand(_Connection, Sql, Parameters)
                    Using _Adapter As New Npgsql.NpgsqlDataAdapter(_Command)
                        _Adapter.Fill(_dt)
                    End Using
                End Using
            End Using
            Return _dt
        End Function

        ''' <summary>The first column of the first row, or Nothing when there is no row.</summary>
        Public Shared Function Scalar(ByVal Sql As String, ByVal ParamArray Parameters() As Object) As Object
            Using _Connection As Npgsql.NpgsqlConnection = Open()
                Using _Command As Npgsql.NpgsqlCommand = NewCommand(_Connection, Sql, Parameters)
                    Return _Command.ExecuteScalar()
                End Using
            End Using
        End Function

        ''' <summary>Runs the statement; returns the number of rows it changed.</summary>
        Public Shared Function Execute(ByVal Sql As String, ByVal ParamArray Parameters() As Object) As Integer
            Using _Connection As Npgsql.NpgsqlConnection = Open()
                Using _Command As Npgsql.NpgsqlCommand = NewCommand(_Connection, Sql, Parameters)
                    Return _Command.ExecuteNonQuery()
                End Using
            End Using
        End Function

    End Class

End Namespace
