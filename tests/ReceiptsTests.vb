Imports Xunit

' Job: receipts and fees (recibos, movimientosrecibos, gestionrecibos, cuotas).
Public Class ReceiptsTests

    ''' <summary>
    ''' Two receipts for member J3-E, each with one movement, all share series 301 and type 302; two
    ''' receipt-management rows and two fees are seeded alongside them.
    ''' </summary>
    <Fact>
    Public Sub ReceiptsMovementsManagementAndFees()
        Using contexto As New asajasociosEntities()
            Dim serie = enumeraciones.Createenumeraciones(301, "Serie A", False)
            Dim tipo = enumeraciones.Createenumeraciones(302, "Cobro", False)
            Dim usuario = usuarios.Createusuarios(301)
            ' The user is added on its own because movements refer to it only by idUsuario; saving
            ' both together lets movimiento.usuarios resolve later.
            contexto.AddTousuarios(usuario)
            Dim socio = entidades.Createentidades("J3-E")
            For i = 1 To 2
                Dim recibo = recibos.Createrecibos("J3-R" & i)
                ' Importe is 100.75 and then 201.5, and the second receipt's value is checked
                ' later.
                recibo.Importe = 100.75 * i
                ' Months 1 and 2, so ordering by FechaEmision and skipping one lands on J3-R2.
                recibo.FechaEmision = New Date(2022, i, 1)
                recibo.enumeraciones1 = serie
                recibo.entidades = socio
                Dim movimiento = movimientosrecibos.Createmovimientosrecibos(300 + i)
                movimiento.Detalles = "Pago " & i
                movimiento.enumeraciones1 = tipo
                movimiento.idUsuario = 301
                movimiento.recibos = recibo
                Dim gestion = gestionrecibos.Creategestionrecibos(300 + i)
                gestion.idRecibo = i
                gestion.FechaGestion = New Date(2022, 5, i)
                ' Management rows are linked by reference to nothing, so each is added directly.
                contexto.AddTogestionrecibos(gestion)
                Dim cuota = cuotas.Createcuotas(2020 + i)
                cuota.Minimo = 30.5 * i
                cuota.Finalizado = (i = 1)
                ' Fees join the context through series 301, which itself comes in through the
                ' receipts of the member added below.
                cuota.enumeraciones = serie
            Next
            contexto.AddToentidades(socio)
            contexto.SaveChanges()
        End Using

        Using contexto As New asajasociosEntities()
            Dim serie = contexto.enumeraciones.First(Function(e) e.idenumeracion = 301)
            ' Receipts that point at the series through enumeraciones1 appear in its recibos1
            ' collection.
            Assert.Equal({"J3-R1", "J3-R2"}, serie.recibos1.Select(Function(r) r.CodigoRecibo).OrderBy(Function(c) c))
            Dim recibo = contexto.recibos.Where(Function(r) r.CodigoEntidad = "J3-E").OrderBy(Function(r) r.FechaEmision).Skip(1).First()
            Assert.Equal("J3-R2", recibo.CodigoRecibo)
            Assert.Equal(201.5, recibo.Importe.Value)
            Assert.Same(serie, recibo.enumeraciones1)
            Assert.Equal("J3-E", recibo.entidades.CodigoEntidad)
            Dim movimiento = recibo.movimientosrecibos.Single()
            Assert.Equal("Pago 2", movimiento.Detalles)
            Assert.Equal("Cobro", movimiento.enumeraciones1.descripcion)
            Assert.Equal(301, movimiento.usuarios.idUsuario)
            Assert.Equal(New Date(2022, 5, 2), contexto.gestionrecibos.Single(Function(g) g.idGestionRecibo = 302).FechaGestion.Value)
            Dim cuotasSerie = serie.cuotas.OrderBy(Function(c) c.Periodo).ToList()
            ' The fees created with 2021 and 2022 are expected back as Periodo 2021.0 and 2022.0.
            Assert.Equal({2021.0, 2022.0}, cuotasSerie.Select(Function(c) c.Periodo))
            Assert.Equal({True, False}, cuotasSerie.Select(Function(c) c.Finalizado.Value))
            Assert.Same(serie, cuotasSerie(0).enumeraciones)

            ' Receipt J3-R2 gets a new amount, while fee 2022 and management row 301 are deleted
            ' in the same save.
            recibo.Importe = 199.99
            contexto.DeleteObject(cuotasSerie(1))
            contexto.DeleteObject(contexto.gestionrecibos.First(Function(g) g.idGestionRecibo = 301))
            contexto.SaveChanges()
        End Using
        Assert.Equal(199.99, Db.Scalar("SELECT Importe FROM recibos WHERE CodigoRecibo = 'J3-R2'"))
        Assert.Equal(0L, Db.Cuenta("cuotas", "Periodo = 2022"))
        Assert.Equal(0L, Db.Cuenta("gestionrecibos", "idGestionRecibo = 301"))
        Assert.Equal(1L, Db.Cuenta("gestionrecibos", "idGestionRecibo = 302"))
    End Sub

End Class
