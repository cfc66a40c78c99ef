Imports Xunit

' Job: the read-only joined lists (fincasmunicipios, organosmunicipios) and the rest (moduleinfo,
' xpobjecttype, zzz_oficinas, zzz_totfincas).
Public Class ListsTests

    ''' <summary>
    ''' Farm 901 sits in a municipality whose comarca and province are named, while farm 902 has
    ''' none. The joined list must show the names for the first farm and Nothing for the second.
    ''' </summary>
    <Fact>
    Public Sub JoinedListsTakeTheirNamesFromThePlaces()
        Using contexto As New asajasociosEntities()
            Dim provincia = provincias.Createprovincias("J9P")
            provincia.Nombre = "Badajoz"
            Dim comarca = comarcas.Createcomarcas("J9C", "J9P")
            comarca.Nombre = "Vegas Altas"
            Dim municipio = municipios.Createmunicipios("J9M")
            municipio.Nombre = "Don Benito"
            ' The municipality reaches its comarca, and the comarca its province, only through
            ' these codes, which the joined lists follow to get their names.
            municipio.CodigoComarca = "J9C"
            For i = 1 To 2
                Dim finca = fincas.Createfincas(900 + i)
                finca.NombreFinca = "Finca " & i
                finca.municipios = If(i = 1, municipio, Nothing)
                contexto.AddTofincas(finca)
                Dim miembro = miembrosorganos.Createmiembrosorganos(900 + i)
                ' Both board members share the municipality, which is never added on its own but
                ' enters the context through the farms and members linked to it.
                miembro.municipios = municipio
                contexto.AddTomiembrosorganos(miembro)
            Next
            ' The province and comarca are linked by reference to nothing that was added, so each
            ' is added directly.
            contexto.AddToprovincias(provincia)
            contexto.AddTocomarcas(comarca)
            contexto.SaveChanges()
        End Using

        Using contexto As New asajasociosEntities()
            Dim lista = contexto.fincasmunicipios.Where(Function(f) f.idFinca > 900 And f.idFinca < 903).OrderBy(Function(f) f.idFinca).ToList()
            ' Nothing for farm 902 shows that the list keeps farms without a municipality instead
            ' of dropping them.
            Assert.Equal({"Don Benito", Nothing}, lista.Select(Function(f) f.Municipio))
            Assert.Equal("Vegas Altas", lista(0).Comarca)
            Assert.Equal("J9C", lista(0).codigocomarca)
            Assert.Equal("J9P", lista(0).codigoprovincia)
            Assert.Equal("Badajoz", lista(0).provincia)
            ' Both members reach Badajoz through the same municipality, comarca code and province
            ' code.
            Assert.Equal({"Badajoz", "Badajoz"}, contexto.organosmunicipios.Where(Function(o) o.idmiembro > 900 And o.idmiembro < 903).Select(Function(o) o.provincia))
        End Using
    End Sub

    ''' <summary>
    ''' Module, object type and old-table rows 911 and 912 are inserted and counted; then one module
    ''' is updated and the 911 rows are deleted.
    ''' </summary>
    <Fact>
    Public Sub ModulesObjectTypesAndOldTables()
        Using contexto As New asajasociosEntities()
            For i = 1 To 2
                Dim modulo = moduleinfo.Createmoduleinfo(910 + i)
                modulo.Name = "Modulo" & i
                ' Only module 911 is main, so the IsMain filter later yields just Modulo1.
                modulo.IsMain = (i = 1)
                contexto.AddTomoduleinfo(modulo)
                contexto.AddToxpobjecttype(xpobjecttype.Createxpobjecttype(910 + i))
                contexto.AddTozzz_oficinas(zzz_oficinas.Createzzz_oficinas(910 + i))
                contexto.AddTozzz_totfincas(zzz_totfincas.Createzzz_totfincas(910 + i))
            Next
            contexto.SaveChanges()
        End Using

        Using contexto As New asajasociosEntities()
            Assert.Equal({"Modulo1"}, contexto.moduleinfo.Where(Function(m) m.IsMain = True And m.ID > 910).Select(Function(m) m.Name))
            Assert.Equal(2, contexto.xpobjecttype.Count(Function(x) x.OID > 910))
            Assert.Equal(2, contexto.zzz_oficinas.Count(Function(x) x.id > 910))
            ' One update and three deletes go in a single SaveChanges, and the checks after it
            ' read the tables directly.
            contexto.moduleinfo.Single(Function(m) m.ID = 912).Version = "2.0"
            contexto.DeleteObject(contexto.xpobjecttype.Single(Function(x) x.OID = 911))
            contexto.DeleteObject(contexto.zzz_oficinas.Single(Function(x) x.id = 911))
            contexto.DeleteObject(contexto.zzz_totfincas.Single(Function(x) x.id = 911))
            contexto.SaveChanges()
        End Using
        Assert.Equal("2.0", Db.Scalar("SELECT Version FROM moduleinfo WHERE ID = 912"))
        Assert.Equal(0L, Db.Cuenta("xpobjecttype", "OID = 911"))
        Assert.Equal(0L, Db.Cuenta("zzz_oficinas", "id = 911"))
        ' Two zzz_totfincas rows were added and 911 was deleted, leaving one above 910.
        Assert.Equal(1L, Db.Cuenta("zzz_totfincas", "id > 910"))
    End Sub

End Class
