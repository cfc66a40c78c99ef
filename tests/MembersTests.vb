Imports Xunit

' Job: members (entidades) with their links, history, information, board members and farms.
Public Class MembersTests

    ''' <summary>
    ''' Everything here is reachable from the parent member. One AddToentidades call therefore
    ''' brings the child, relation, farms, receipt, history, information, board and board members
    ''' into the context.
    ''' </summary>
    <Fact>
    Public Sub MembersWithLinksHistoryBoardsFarmsAndReceipts()
        Dim documento As Byte() = {0, 1, 2, 255, 10, 13}
        Using contexto As New asajasociosEntities()
            Dim padre = entidades.Createentidades("J2-P")
            ' Non-ASCII text and a date with a time of day check that both round-trip unchanged.
            padre.RazonSocial = "Cooperativa Ñandú"
            padre.FechaAlta = New Date(2020, 3, 15, 10, 30, 0)
            padre.ComPorEmail = True
            Dim hijo = entidades.Createentidades("J2-H")
            hijo.RazonSocial = "Socio"
            hijo.ComPorEmail = False
            Dim relacion = entidadesrelacionadas.Createentidadesrelacionadas(201)
            relacion.Cargo = "Presidente"
            ' entidades holds the child and entidades1 the parent, so the parent later finds the
            ' relation in entidadesrelacionadas1 and the child finds it in entidadesrelacionadas.
            relacion.entidades = hijo
            relacion.entidades1 = padre
            For i = 1 To 2
                Dim finca = fincas.Createfincas(200 + i)
                finca.NombreFinca = "Finca " & i
                ' Areas 10.25 and 20.5 are exact in binary, so they can be compared with Equal and
                ' ordered reliably.
                finca.TotalHas = 10.25 * i
                finca.entidades = padre
            Next
            Dim recibo = recibos.Createrecibos("J2-R1")
            recibo.Importe = 60.5
            padre.recibos.Add(recibo)
            Dim historico = historicoentidades.Createhistoricoentidades(201)
            historico.Fichero = documento
            historico.Fecha = New Date(2021, 1, 2)
            historico.entidades = padre
            Dim informacion = informacionarecibir.Createinformacionarecibir(201)
            informacion.entidades = padre
            Dim organo = organosdirectivos.Createorganosdirectivos(201)
            organo.Descripcion = "Junta"
            For i = 1 To 2
                Dim miembro = miembrosorganos.Createmiembrosorganos(200 + i)
                miembro.Cargo = "Vocal " & i
                miembro.organosdirectivos = organo
                ' Member 201 belongs to the parent and member 202 to the child, so the board's
                ' members later list both codes.
                miembro.entidades = If(i = 1, padre, hijo)
            Next
            contexto.AddToentidades(padre)
            contexto.SaveChanges()
        End Using

        Using contexto As New asajasociosEntities()
            Dim padre = contexto.entidades.Where(Function(e) e.CodigoEntidad = "J2-P").First()
            Assert.Equal("Cooperativa Ñandú", padre.RazonSocial)
            Assert.Equal(New Date(2020, 3, 15, 10, 30, 0), padre.FechaAlta.Value)
            Assert.True(padre.ComPorEmail)
            ' Largest area first, take one: this gives Finca 2, with 20.5.
            Dim nombres = contexto.fincas.Where(Function(f) f.CodigoEntidad = "J2-P").OrderByDescending(Function(f) f.TotalHas).Take(1).Select(Function(f) f.NombreFinca).ToList()
            Assert.Equal({"Finca 2"}, nombres)
            Assert.Equal(2, contexto.fincas.Count(Function(f) f.CodigoEntidad = "J2-P"))
            Assert.Equal({20.5, 10.25}, padre.fincas.OrderByDescending(Function(f) f.TotalHas).Select(Function(f) f.TotalHas.Value))
            ' Same instance: the farm's link back resolves to the parent object the context
            ' already tracks.
            Assert.Same(padre, padre.fincas.First().entidades)
            ' Importe is nullable, so .Value reads the saved 60.5.
            Assert.Equal(60.5, padre.recibos.Single().Importe.Value)
            Dim relacion = padre.entidadesrelacionadas1.Single()
            Assert.Equal("J2-H", relacion.entidades.CodigoEntidad)
            Assert.Same(relacion, relacion.entidades.entidadesrelacionadas.Single())
            Assert.Equal(Of Byte)(documento, padre.historicoentidades.Single().Fichero)
            Assert.Same(padre, padre.informacionarecibir.Single().entidades)
            Dim organo = contexto.organosdirectivos.First(Function(o) o.idorgano = 201)
            ' Codes are sorted before comparing because member order is not fixed.
            Assert.Equal({"J2-H", "J2-P"}, organo.miembrosorganos.Select(Function(m) m.entidades.CodigoEntidad).OrderBy(Function(c) c))

            padre.RazonSocial = "Cooperativa Nueva"
            ' After renaming the parent and deleting farm 201, one of its two farms remains.
            contexto.DeleteObject(padre.fincas.First(Function(f) f.idFinca = 201))
            contexto.SaveChanges()
        End Using
        Assert.Equal("Cooperativa Nueva", Db.Scalar("SELECT RazonSocial FROM entidades WHERE CodigoEntidad = 'J2-P'"))
        Assert.Equal(0L, Db.Cuenta("fincas", "idFinca = 201"))
        Assert.Equal(1L, Db.Cuenta("fincas", "CodigoEntidad = 'J2-P'"))
    End Sub

End Class
