Imports Xunit

' Jobs: saved searches (busquedas, grupobusquedas, parametrosbusqueda, condiciones) and
' database connections (grupobd, conexionesbd).
Public Class SearchesTests

    ''' <summary>
    ''' A search group with two searches, plus two search parameters and two conditions added on
    ''' their own, is saved once, read back, then changed and checked in the tables.
    ''' </summary>
    <Fact>
    Public Sub SavedSearchesWithGroupsParametersAndConditions()
        Using contexto As New asajasociosEntities()
            Dim grupo = grupobusquedas.Creategrupobusquedas(701)
            grupo.Descripcion = "Socios"
            For i = 1 To 2
                Dim busqueda = busquedas.Createbusquedas(700 + i, "B" & i)
                ' IncluirBajas is true only for 702, so the ordered list reads False and then
                ' True.
                busqueda.IncluirBajas = (i = 2)
                ' The SQL text is stored as a plain string and only checked for coming back
                ' unchanged.
                busqueda.SQL = "CodigoEntidad LIKE 'A%'"
                ' Searches reach the context through the group added below.
                busqueda.grupobusquedas = grupo
                Dim parametro = parametrosbusqueda.Createparametrosbusqueda(700 + i)
                ' Parameters tie to searches only by the NumeroBusqueda text, so each is added
                ' directly.
                parametro.NumeroBusqueda = "B" & i
                parametro.NO = (i = 1)
                contexto.AddToparametrosbusqueda(parametro)
                Dim condicion = condiciones.Createcondiciones(700 + i)
                condicion.Descripcion = "Igual a " & i
                contexto.AddTocondiciones(condicion)
            Next
            contexto.AddTogrupobusquedas(grupo)
            contexto.SaveChanges()
        End Using

        Using contexto As New asajasociosEntities()
            Dim grupo = contexto.grupobusquedas.Single(Function(g) g.idGrupoBusqueda = 701)
            ' Ordered by NumeroBusqueda, so lista(0) is search 701 and lista(1) is search 702, as
            ' the later deletes and checks expect.
            Dim lista = grupo.busquedas.OrderBy(Function(b) b.NumeroBusqueda).ToList()
            Assert.Equal({False, True}, lista.Select(Function(b) b.IncluirBajas.Value))
            Assert.Equal("CodigoEntidad LIKE 'A%'", lista(0).SQL)
            Assert.Same(grupo, contexto.busquedas.Single(Function(b) b.idBusqueda = 702).grupobusquedas)
            Assert.True(contexto.parametrosbusqueda.Single(Function(p) p.NumeroBusqueda = "B1").NO)
            Assert.Equal("Igual a 2", contexto.condiciones.Single(Function(c) c.idCondicion = 702).Descripcion)

            ' Search 702 gets a description while search 701 and condition 701 are deleted in one
            ' save.
            lista(1).Descripcion = "Con bajas"
            contexto.DeleteObject(lista(0))
            contexto.DeleteObject(contexto.condiciones.Single(Function(c) c.idCondicion = 701))
            contexto.SaveChanges()
        End Using
        Assert.Equal("Con bajas", Db.Scalar("SELECT Descripcion FROM busquedas WHERE idBusqueda = 702"))
        Assert.Equal(0L, Db.Cuenta("busquedas", "idBusqueda = 701"))
        Assert.Equal(0L, Db.Cuenta("condiciones", "idCondicion = 701"))
    End Sub

    ''' <summary>
    ''' A database group with two connections, plus two users that refer to it only by idGrupoBD, is
    ''' saved and read back.
    ''' </summary>
    <Fact>
    Public Sub DatabaseGroupsWithConnectionsAndUsers()
        Using contexto As New asajasociosEntities()
            Dim grupo = grupobd.Creategrupobd(801)
            For i = 1 To 2
                Dim conexion = conexionesbd.Createconexionesbd(800 + i, 801)
                conexion.ServidorLocal = "127.0.0.1"
                ' Local ports 3301 and 3302, which are read back sorted.
                conexion.PuertoLocal = 3300 + i
                conexion.grupobd = grupo
                Dim usuario = usuarios.Createusuarios(800 + i)
                usuario.idGrupoBD = 801
                ' Users are added directly; the later count of grupo.usuarios expects both,
                ' reached through their idGrupoBD value.
                contexto.AddTousuarios(usuario)
            Next
            contexto.AddTogrupobd(grupo)
            contexto.SaveChanges()
        End Using

        Using contexto As New asajasociosEntities()
            Dim grupo = contexto.grupobd.Single(Function(g) g.idGrupoBD = 801)
            ' Sorted first because the collection gives no set order.
            Assert.Equal({3301, 3302}, grupo.conexionesbd.Select(Function(c) c.PuertoLocal.Value).OrderBy(Function(p) p))
            Assert.Equal(2, grupo.usuarios.Count)
            Dim conexion = contexto.conexionesbd.Single(Function(c) c.idconexionesbd = 802)
            Assert.Same(grupo, conexion.grupobd)

            ' Connection 802 gets a remote port while connection 801 is deleted in the same save.
            conexion.PuertoRemoto = 3306
            contexto.DeleteObject(contexto.conexionesbd.Single(Function(c) c.idconexionesbd = 801))
            contexto.SaveChanges()
        End Using
        Assert.Equal(3306, Db.Scalar("SELECT PuertoRemoto FROM conexionesbd WHERE idconexionesbd = 802"))
        Assert.Equal(0L, Db.Cuenta("conexionesbd", "idconexionesbd = 801"))
    End Sub

End Class
