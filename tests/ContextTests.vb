Imports System.Data.EntityClient
Imports Xunit

' Job: open the context three ways; then the rules and query shapes that every job rests on.
Public Class ContextTests

    ''' <summary>
    ''' Each of the parameterless, connection-string and EntityConnection constructors runs one step
    ''' of a round trip on province J1A: insert, rename, then read, check and delete. A later step
    ''' fails if an earlier context did not save.
    ''' </summary>
    <Fact>
    Public Sub OpensByConfigNameByConnectionStringAndByConnection()
        Using contexto As New asajasociosEntities()
            contexto.AddToprovincias(provincias.Createprovincias("J1A"))
            contexto.SaveChanges()
        End Using
        Using contexto As New asajasociosEntities(Db.CadenaEntidades)
            ' Single throws unless exactly one J1A row exists, so this line also checks that the
            ' first context committed.
            contexto.provincias.Single(Function(p) p.CodigoProvincia = "J1A").Nombre = "Abierta"
            contexto.SaveChanges()
        End Using
        Using contexto As New asajasociosEntities(New EntityConnection(Db.CadenaEntidades))
            Dim provincia = contexto.provincias.Single(Function(p) p.CodigoProvincia = "J1A")
            Assert.Equal("Abierta", provincia.Nombre)
            contexto.DeleteObject(provincia)
            contexto.SaveChanges()
        End Using
        ' Checked with plain MySQL after every context is disposed; 0L matches the Long that
        ' Cuenta returns.
        Assert.Equal(0L, Db.Cuenta("provincias", "CodigoProvincia = 'J1A'"))
    End Sub

    ''' <summary>
    ''' A finca read back through the context rejects a new key with InvalidOperationException or a
    ''' subclass, which ThrowsAny accepts, and the key stays 1001. Its entidades and municipios
    ''' links were not set when it was saved, so both read Nothing.
    ''' </summary>
    <Fact>
    Public Sub TrackedKeyChangeIsRefusedAndAnUnsetLinkReadsNothing()
        Using contexto As New asajasociosEntities()
            contexto.AddTofincas(fincas.Createfincas(1001))
            contexto.SaveChanges()
        End Using
        Using contexto As New asajasociosEntities()
            Dim finca = contexto.fincas.Single(Function(f) f.idFinca = 1001)
            Assert.ThrowsAny(Of InvalidOperationException)(Sub() finca.idFinca = 1002)
            Assert.Null(finca.entidades)
            Assert.Null(finca.municipios)
            Assert.Equal(1001, finca.idFinca)
        End Using
    End Sub

    ''' <summary>
    ''' Three members, J0-ALFA, J0-BETA and J0-GAMMA, each get one farm. The second context runs
    ''' filters, Entity SQL, projections, paging and Include against them.
    ''' </summary>
    <Fact>
    Public Sub QueriesFilterIncludeProjectAndPage()
        Using contexto As New asajasociosEntities()
            For Each codigo In {"J0-ALFA", "J0-BETA", "J0-GAMMA"}
                Dim socio = entidades.Createentidades(codigo)
                socio.RazonSocial = codigo.Substring(3).ToLower()
                socio.Poblacion = If(codigo = "J0-BETA", Nothing, "Mérida")
                ' The key is 1010 plus the Added entries already tracked. The later (idFinca + 1)
                ' \ 2 query expects 505, 506 and 507. That holds when each pass adds two entries
                ' (the socio and its finca), giving keys 1010, 1012 and 1014.
                Dim finca = fincas.Createfincas(1010 + contexto.ObjectStateManager.GetObjectStateEntries(EntityState.Added).Count())
                finca.NombreFinca = "de " & socio.RazonSocial
                ' Only the socio is added; linking the finca to it lets AddToentidades take the
                ' finca into the context as well.
                finca.entidades = socio
                contexto.AddToentidades(socio)
            Next
            contexto.SaveChanges()
        End Using

        Using contexto As New asajasociosEntities()
            Dim socios = contexto.entidades.Where(Function(e) e.CodigoEntidad.StartsWith("J0-"))
            Dim buscado = "et"
            Assert.Equal({"J0-BETA"}, socios.Where(Function(e) e.RazonSocial.Contains(buscado)).Select(Function(e) e.CodigoEntidad))
            Assert.Equal({"J0-GAMMA"}, socios.Where(Function(e) e.RazonSocial.EndsWith("mma")).Select(Function(e) e.CodigoEntidad))
            ' BETA passes through its Nothing Poblacion, and GAMMA passes because "gamma" sorts
            ' after "c"; "alfa" does not. Skip needs the OrderBy before it in Entity Framework
            ' queries.
            Assert.Equal({"J0-BETA", "J0-GAMMA"}, socios.Where(Function(e) e.Poblacion Is Nothing Or e.RazonSocial >= "c").OrderBy(Function(e) e.CodigoEntidad).Skip(0).Select(Function(e) e.CodigoEntidad))
            Assert.True(socios.Any(Function(e) e.RazonSocial = "alfa"))
            Assert.False(socios.Any(Function(e) e.RazonSocial = "delta"))
            ' In descending order the codes are GAMMA, BETA, ALFA; skipping one and taking one
            ' leaves BETA, whose farm count is computed inside the projection.
            Dim pagina = socios.OrderByDescending(Function(e) e.CodigoEntidad).Skip(1).Take(1).Select(Function(e) New With {e.CodigoEntidad, .Fincas = e.fincas.Count()}).Single()
            Assert.Equal("J0-BETA", pagina.CodigoEntidad)
            Assert.Equal(1, pagina.Fincas)
            Assert.Equal({"J0-BETA"}, contexto.CreateQuery(Of String)("SELECT VALUE e.CodigoEntidad FROM asajasociosEntities.entidades AS e WHERE e.CodigoEntidad <> @p1 AND e.RazonSocial = 'beta'", New Objects.ObjectParameter("p1", "J0-ALFA")))
            Assert.Equal({505, 506, 507}, contexto.fincas.Where(Function(f) f.idFinca >= 1010 And f.idFinca < 1020).OrderBy(Function(f) f.idFinca).Select(Function(f) (f.idFinca + 1) \ 2))
            ' Include loads every fincas collection in the same query. That is why IsLoaded is
            ' true and why Single can read each farm without another load.
            Dim conFincas = contexto.entidades.Include("fincas").Where(Function(e) e.CodigoEntidad.StartsWith("J0-")).OrderBy(Function(e) e.CodigoEntidad).ToList()
            Assert.Equal({"de alfa", "de beta", "de gamma"}, conFincas.Select(Function(e) e.fincas.Single().NombreFinca))
            Assert.True(conFincas.All(Function(e) e.fincas.IsLoaded))
            Dim finca = contexto.fincas.Include("entidades").First(Function(f) f.NombreFinca = "de gamma")
            Assert.True(finca.entidadesReference.IsLoaded)
            Assert.Equal("gamma", finca.entidades.RazonSocial)
        End Using
    End Sub

End Class
