' Stand-in for MySQL's Entity Framework 4 provider, which no registry serves here, written from its callers.
Imports System.Data.Common
Imports System.Data.Common.CommandTrees
Imports System.Data.Metadata.Edm
Imports System.IO
Imports System.Reflection
Imports MySql.Data.MySqlClient

''' <summary>Factory registered under the invariant name MySql.Data.MySqlClient: ADO.NET objects come from
''' MySqlClientFactory, and EF4 gets MySqlProviderServices through IServiceProvider.</summary>
Public NotInheritable Class MySqlEntityProviderFactory
    Inherits DbProviderFactory
    Implements IServiceProvider

    Public Shared ReadOnly Instance As New MySqlEntityProviderFactory()
    Private Shared schemas As Assembly

    Shared Sub New()
        ' Mono's System.Data.Entity.dll has no .xsd/.ssdl/.msl resources: serve them from the net48 reference assembly.
        AddHandler AppDomain.CurrentDomain.ResourceResolve, AddressOf OnResourceResolve
    End Sub

    Private Shared Function OnResourceResolve(sender As Object, args As ResolveEventArgs) As Assembly
        If schemas Is Nothing Then
            ' CodeBase, not Location: a shadow-copied assembly (xunit's app domains) has only its own file beside it.
            Dim dir = Path.GetDirectoryName(New Uri(GetType(MySqlEntityProviderFactory).Assembly.CodeBase).LocalPath)
            Dim file = Path.Combine(dir, "EntitySchemas", "System.Data.Entity.dll")
            If Not IO.File.Exists(file) Then Return Nothing
            schemas = Assembly.ReflectionOnlyLoadFrom(file)
        End If
        If Array.IndexOf(schemas.GetManifestResourceNames(), args.Name) >= 0 Then Return schemas
        Return Nothing
    End Function

    Public Overrides Function CreateConnection() As DbConnection
        Return MySqlClientFactory.Instance.CreateConnection()
    End Function
    Public Overrides Function CreateCommand() As DbCommand
        Return MySqlClientFactory.Instance.CreateCommand()
    End Function
    Public Overrides Function CreateParameter() As DbParameter
        Return MySqlClientFactory.Instance.CreateParameter()
    End Function
    Public Overrides Function CreateConnectionStringBuilder() As DbConnectionStringBuilder
        Return MySqlClientFactory.Instance.CreateConnectionStringBuilder()
    End Function
    Public Overrides Function CreateCommandBuilder() As DbCommandBuilder
        Return MySqlClientFactory.Instance.CreateCommandBuilder()
    End Function
    Public Overrides Function CreateDataAdapter() As DbDataAdapter
        Return MySqlClientFactory.Instance.CreateDataAdapter()
    End Function

    Public Function GetService(serviceType As Type) As Object Implements IServiceProvider.GetService
        If serviceType Is GetType(DbProviderServices) Then Return MySqlProviderServices.Instance
        Return Nothing
    End Function
End Class

''' <summary>EF4 store provider services: manifest token "10.11", the manifest, and one MySqlCommand per tree.</summary>
Public NotInheritable Class MySqlProviderServices
    Inherits DbProviderServices

    Public Shared ReadOnly Instance As New MySqlProviderServices()

    Protected Overrides Function GetDbProviderManifestToken(connection As DbConnection) As String
        ' A fixed token in this stub, unlike MySQL's provider, which derives the token from the
        ' connected server's version; the connection argument is never used.
        Return "10.11"
    End Function

    Protected Overrides Function GetDbProviderManifest(manifestToken As String) As DbProviderManifest
        Return New MySqlProviderManifest()
    End Function

    Protected Overrides Function CreateDbCommandDefinition(providerManifest As DbProviderManifest, commandTree As DbCommandTree) As DbCommandDefinition
        Dim cmd = New MySqlCommand()
        For Each p In commandTree.Parameters
            cmd.Parameters.Add(New MySqlParameter(p.Key, Nothing) With {.DbType = SqlGenerator.DbTypeOf(p.Value)})
        Next
        cmd.CommandText = New SqlGenerator(cmd).Generate(commandTree)
        Return CreateCommandDefinition(cmd)
    End Function
End Class

''' <summary>The seven store types of the SSDL (int, double, datetime, bool, varchar, longtext, longblob).</summary>
Public NotInheritable Class MySqlProviderManifest
    Inherits DbXmlEnabledProviderManifest

    Public Sub New()
        MyBase.New(Xml.XmlReader.Create(GetType(MySqlProviderManifest).Assembly.GetManifestResourceStream("MySqlEntityProvider.ProviderManifest.xml")))
    End Sub

    Public Overrides Function GetEdmType(storeType As TypeUsage) As TypeUsage
        Dim name = storeType.EdmType.Name.ToLowerInvariant()
        Dim edm = StoreTypeNameToEdmPrimitiveType(name)
        Select Case name
            Case "varchar"
                Dim f As Facet = Nothing
                If storeType.Facets.TryGetValue("MaxLength", False, f) AndAlso Not f.IsUnbounded AndAlso f.Value IsNot Nothing Then
                    Return TypeUsage.CreateStringTypeUsage(edm, True, False, CInt(f.Value))
                End If
                Return TypeUsage.CreateStringTypeUsage(edm, True, False)
            Case "longtext" : Return TypeUsage.CreateStringTypeUsage(edm, True, False)
            Case "longblob" : Return TypeUsage.CreateBinaryTypeUsage(edm, False)
            Case Else : Return TypeUsage.CreateDefaultTypeUsage(edm)
        End Select
    End Function

    Public Overrides Function GetStoreType(edmType As TypeUsage) As TypeUsage
        Dim kind = DirectCast(edmType.EdmType, PrimitiveType).PrimitiveTypeKind
        Dim store = StoreTypeNameToStorePrimitiveType
        Select Case kind
            Case PrimitiveTypeKind.Int32 : Return TypeUsage.CreateDefaultTypeUsage(store("int"))
            Case PrimitiveTypeKind.Double : Return TypeUsage.CreateDefaultTypeUsage(store("double"))
            Case PrimitiveTypeKind.DateTime : Return TypeUsage.CreateDefaultTypeUsage(store("datetime"))
            Case PrimitiveTypeKind.Boolean : Return TypeUsage.CreateDefaultTypeUsage(store("bool"))
            Case PrimitiveTypeKind.Binary : Return TypeUsage.CreateBinaryTypeUsage(store("longblob"), False)
            Case PrimitiveTypeKind.String
                Dim f As Facet = Nothing
                If edmType.Facets.TryGetValue("MaxLength", False, f) AndAlso Not f.IsUnbounded AndAlso f.Value IsNot Nothing AndAlso CInt(f.Value) <= 65535 Then
                    Return TypeUsage.CreateStringTypeUsage(store("varchar"), True, False, CInt(f.Value))
                End If
                Return TypeUsage.CreateStringTypeUsage(store("longtext"), True, False)
        End Select
        ' Kinds other than these six, such as Decimal, throw here, unlike MySQL's provider, whose
        ' manifest maps them to store types.
        Throw New NotSupportedException("No MariaDB store type for " & kind.ToString())
    End Function

    Protected Overrides Function GetDbInformation(informationType As String) As Xml.XmlReader
        ' Always throws in this stub; MySQL's provider returns its store schema definition and
        ' mapping readers from this method.
        Throw New NotSupportedException("Store schema information: " & informationType)
    End Function
End Class
