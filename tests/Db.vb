Imports System.Configuration
Imports System.Data.EntityClient
Imports MySql.Data.MySqlClient
Imports Xunit

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Reads the database beside Entity Framework, to see what a save left there.
Module Db

    ''' <summary>
    ''' Entity connection string from the application config, shared by the context tests and by
    ''' Scalar.
    ''' </summary>
    Public ReadOnly Property CadenaEntidades As String
        Get
            Return ConfigurationManager.ConnectionStrings("asajasociosEntities").ConnectionString
        End Get
    End Property

    Function Scalar(ByVal sql As String, ByVal ParamArray valores As Object()) As Object
        Using conexion As New MySqlConnection(New EntityConnectionStringBuilder(CadenaEntidades).ProviderConnectionString)
            conexion.Open()
            Using comando As New MySqlCommand(sql, conexion)
                For i = 0 To valores.Length - 1
                    comando.Parameters.AddWithValue("@p" & i, valores(i))
                Next
                Dim valor = comando.ExecuteScalar()
                Return If(TypeOf valor Is DBNull, Nothing, valor)
            End Using
        End Using
    End Function

    ''' <summary>
    ''' The table name and condition go into the SQL as given; Cuenta("fincas", "idFinca = 201")
    ''' runs SELECT COUNT(*) FROM `fincas` WHERE idFinca = 201.
    ''' </summary>
    Function Cuenta(ByVal tabla As String, ByVal condicion As String, ByVal ParamArray valores As Object()) As Long
        Return CLng(Scalar("SELECT COUNT(*) FROM `" & tabla & "` WHERE " & condicion, valores))
    End Function

End Module
