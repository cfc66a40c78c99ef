Imports Xunit

' Job: lookups and places (enumeraciones, gruposenumeraciones, provincias, comarcas, municipios,
' codigospostales, the bank lists, constantesc, constantesl).
Public Class LookupsTests

    ''' <summary>
    ''' Seeds two of each lookup under J4 codes in one save and reads them back. It then renames the
    ''' province, deletes a postal code and a bank, and checks the tables directly.
    ''' </summary>
    <Fact>
    Public Sub LookupsPlacesBanksAndConstants()
        Using contexto As New asajasociosEntities()
            Dim provincia = provincias.Createprovincias("J4P")
            provincia.Nombre = "Badajoz"
            For i = 1 To 2
                Dim grupo = gruposenumeraciones.Creategruposenumeraciones("J4G" & i)
                grupo.oculto = (i = 2)
                contexto.AddTogruposenumeraciones(grupo)
                ' Both enumerations join group J4G1, and the later filter on Not oculto expects
                ' only "Valor 1". So the last argument, true only for 402, is what hides that
                ' entry.
                Dim enumeracion = enumeraciones.Createenumeraciones(400 + i, "Valor " & i, i = 2)
                enumeracion.grupo = "J4G1"
                ' Gives 1.5 and 3.0; the 3.0 of 402 can be checked exactly because both are exact
                ' binary fractions.
                enumeracion.ValorNumerico1 = 1.5 * i
                contexto.AddToenumeraciones(enumeracion)
                Dim comarca = comarcas.Createcomarcas("J4C" & i, "J4P")
                ' Comarcas enter the context through the province added below; postal codes enter
                ' through the municipality they point to.
                comarca.provincias = provincia
                Dim municipio = municipios.Createmunicipios("J4M" & i)
                municipio.Nombre = "Municipio " & i
                Dim postal = codigospostales.Createcodigospostales("J4-0600" & i)
                postal.municipios = municipio
                contexto.AddTomunicipios(municipio)
                Dim banco = bancos.Createbancos("J4B" & i)
                ' Only J4B1 is obsolete, so the later Obsoleto = False query returns J4B2 alone.
                banco.Obsoleto = (i = 1)
                contexto.AddTobancos(banco)
                ' The same J4B code goes into three separate bank lists, and each list is counted
                ' on its own afterwards.
                contexto.AddTobancosdef(bancosdef.Createbancosdef("J4B" & i))
                contexto.AddTobancosnuevos(bancosnuevos.Createbancosnuevos("J4B" & i))
                contexto.AddTobancosnuevos2(bancosnuevos2.Createbancosnuevos2("J4B" & i))
                Dim constante = constantesc.Createconstantesc(400 + i)
                constante.DES = "C" & i
                contexto.AddToconstantesc(constante)
                Dim linea = constantesl.Createconstantesl(400 + i)
                ' 0.125 * 2 = 0.25 is exact in binary, so the Double comparison on 402 can use
                ' Assert.Equal.
                linea.VAN = 0.125 * i
                contexto.AddToconstantesl(linea)
            Next
            contexto.AddToprovincias(provincia)
            contexto.SaveChanges()
        End Using

        Using contexto As New asajasociosEntities()
            Assert.Equal({"Valor 1"}, contexto.enumeraciones.Where(Function(e) e.grupo = "J4G1" And Not e.oculto).Select(Function(e) e.descripcion))
            Assert.Equal(3.0, contexto.enumeraciones.Single(Function(e) e.idenumeracion = 402).ValorNumerico1.Value)
            Assert.True(contexto.gruposenumeraciones.Single(Function(g) g.grupo = "J4G2").oculto)
            Dim provincia = contexto.provincias.Single(Function(p) p.CodigoProvincia = "J4P")
            Assert.Equal(2, provincia.comarcas.Count)
            ' The assertion expects the same object, not just equal values: the context hands back
            ' the province instance it already tracks for J4P.
            Assert.Same(provincia, contexto.comarcas.First(Function(c) c.CodigoComarca = "J4C2").provincias)
            Dim municipio = contexto.municipios.Single(Function(m) m.CodigoMunicipio = "J4M2")
            Assert.Equal("J4-06002", municipio.codigospostales.Single().CodigoPostal)
            Assert.Equal("Municipio 2", contexto.codigospostales.First(Function(c) c.CodigoPostal = "J4-06002").municipios.Nombre)
            Assert.Equal({"J4B2"}, contexto.bancos.Where(Function(b) b.Codigo.StartsWith("J4") And b.Obsoleto = False).Select(Function(b) b.Codigo))
            Assert.Equal(2, contexto.bancosdef.Count(Function(b) b.Codigo.StartsWith("J4")))
            Assert.Equal(2, contexto.bancosnuevos.Count(Function(b) b.CodigoNRBE.StartsWith("J4")))
            Assert.Equal(2, contexto.bancosnuevos2.Count(Function(b) b.Codigo.StartsWith("J4")))
            Assert.Equal("C2", contexto.constantesc.Single(Function(c) c.id = 402).DES)
            Assert.Equal(0.25, contexto.constantesl.Single(Function(c) c.NLI = 402).VAN.Value)

            ' The province rename, the postal code delete and the bank delete are saved together
            ' and checked after this context is disposed.
            provincia.Nombre = "Cáceres"
            contexto.DeleteObject(municipio.codigospostales.Single())
            contexto.DeleteObject(contexto.bancos.Single(Function(b) b.Codigo = "J4B1"))
            contexto.SaveChanges()
        End Using
        Assert.Equal("Cáceres", Db.Scalar("SELECT Nombre FROM provincias WHERE CodigoProvincia = 'J4P'"))
        Assert.Equal(0L, Db.Cuenta("codigospostales", "CodigoPostal = 'J4-06002'"))
        Assert.Equal(0L, Db.Cuenta("bancos", "Codigo = 'J4B1'"))
    End Sub

End Class
