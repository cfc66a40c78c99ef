Imports Xunit

' Job: users, menus and permissions (usuarios, gruposusuarios, gruposmenus, menus,
' excepcionesmenus, permisos, autorizaciones).
Public Class UsersTests

    <Fact>
    Public Sub UsersGroupsMenusExceptionsAndPermissions()
        ' Only the users are added explicitly; the groups, menus, exceptions and authorizations
        ' join the context through their links to grupoMenus or permiso when those two are added
        ' after the loop.
        Using contexto As New asajasociosEntities()
            Dim grupoMenus = gruposmenus.Creategruposmenus(601)
            grupoMenus.Descripcion = "Oficina"
            Dim permiso = permisos.Createpermisos("J6-SOCIOS")
            For i = 1 To 2
                Dim grupo = gruposusuarios.Creategruposusuarios(600 + i)
                grupo.gruposmenus = grupoMenus
                Dim usuario = usuarios.Createusuarios(600 + i)
                ' Both users get group 601, so group 601 ends up with users 601 and 602 and group
                ' 602 with none.
                usuario.idGrupo = 601
                contexto.AddTousuarios(usuario)
                Dim menu = menus.Createmenus(600 + i)
                menu.Texto = "Menú " & i
                menu.Orden = i
                menu.gruposmenus = grupoMenus
                Dim excepcion = excepcionesmenus.Createexcepcionesmenus(600 + i)
                excepcion.menus = menu
                ' The user link is set only by key value, not by navigation, and is read back as
                ' excepcion.usuarios after reloading.
                excepcion.idUsuario = 600 + i
                Dim autorizacion = autorizaciones.Createautorizaciones(600 + i)
                autorizacion.PermitirConsultas = True
                ' Only the second authorization, id 602, allows deletions, so ordering by id later
                ' yields False then True.
                autorizacion.PermitirEliminaciones = (i = 2)
                autorizacion.permisos = permiso
            Next
            contexto.AddTogruposmenus(grupoMenus)
            contexto.AddTopermisos(permiso)
            contexto.SaveChanges()
        End Using

        ' A new context makes every value below come from the saved rows rather than from the
        ' objects built above.
        Using contexto As New asajasociosEntities()
            Dim grupoMenus = contexto.gruposmenus.Single(Function(g) g.idGruposMenus = 601)
            Assert.Equal({"Menú 1", "Menú 2"}, grupoMenus.menus.OrderBy(Function(m) m.Orden).Select(Function(m) m.Texto))
            Assert.Equal(2, grupoMenus.gruposusuarios.Count)
            Dim grupo = contexto.gruposusuarios.Single(Function(g) g.idGrupo = 601)
            ' Assert.Same holds because one context returns a single instance per entity key.
            Assert.Same(grupoMenus, grupo.gruposmenus)
            Assert.Equal({601, 602}, grupo.usuarios.Select(Function(u) u.idUsuario).OrderBy(Function(u) u))
            Dim excepcion = contexto.excepcionesmenus.Single(Function(e) e.idExcepcionesMenus = 602)
            Assert.Equal(602, excepcion.usuarios.idUsuario)
            ' Each menu got exactly one exception, so Single finds it without throwing.
            Assert.Same(excepcion, excepcion.menus.excepcionesmenus.Single())
            Dim permiso = contexto.permisos.Single(Function(p) p.CodigoPermiso = "J6-SOCIOS")
            Dim lista = permiso.autorizaciones.OrderBy(Function(a) a.idAutorizaziones).ToList()
            Assert.Equal({False, True}, lista.Select(Function(a) a.PermitirEliminaciones.Value))
            Assert.Same(permiso, lista(0).permisos)

            ' lista(0) is authorization 601 because the list is ordered by id, and its change is
            ' saved together with the deletion.
            lista(0).PermitirNuevos = True
            contexto.DeleteObject(excepcion)
            contexto.SaveChanges()
        End Using
        Assert.Equal(True, Db.Scalar("SELECT PermitirNuevos FROM autorizaciones WHERE idAutorizaziones = 601"))
        Assert.Equal(0L, Db.Cuenta("excepcionesmenus", "idExcepcionesMenus = 602"))
    End Sub

End Class
