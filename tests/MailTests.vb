Imports Xunit

' Job: mail and documents (cuentascorreo, correos, ficheros, plantillas, parametrosplantillas,
' mensajesamoviles).
Public Class MailTests

    ''' <summary>
    ''' Builds a mail account with two mails, each with its own file, and a template with two
    ''' parameters sharing one enumeration, plus two unlinked mobile messages.
    ''' </summary>
    <Fact>
    Public Sub AccountsMailFilesTemplatesAndMessages()
        ' Binary contents are compared byte for byte after the round trip.
        Dim adjunto As Byte() = {37, 80, 68, 70, 0, 200}
        Dim modelo As Byte() = {80, 75, 3, 4, 0, 255, 254}
        Using contexto As New asajasociosEntities()
            Dim cuenta = cuentascorreo.Createcuentascorreo(501)
            cuenta.ServidorSMTP = "smtp.local"
            cuenta.SSL = True
            Dim tipo = enumeraciones.Createenumeraciones(501, "Texto", False)
            Dim plantilla = plantillas.Createplantillas(501)
            plantilla.Plantilla = modelo
            plantilla.enumeraciones1 = tipo
            For i = 1 To 2
                Dim fichero = ficheros.Createficheros(500 + i)
                ' The second file stores an empty array; Assert.Empty later needs it back as an
                ' empty array, not Nothing.
                fichero.Fichero = If(i = 1, adjunto, New Byte() {})
                fichero.NombreFichero = "carta" & i & ".pdf"
                Dim correo = correos.Createcorreos(500 + i)
                correo.Asunto = "Asunto " & i
                correo.FechaCreacion = New Date(2023, 2, i, 8, 0, 0)
                ' Mails, and through them files, join the context only through the account added
                ' below; parameters join through the template.
                correo.cuentascorreo = cuenta
                correo.ficheros = fichero
                Dim parametro = parametrosplantillas.Createparametrosplantillas(500 + i)
                parametro.Codigo = "P" & i
                parametro.plantillas = plantilla
                parametro.enumeraciones = tipo
                Dim mensaje = mensajesamoviles.Createmensajesamoviles(500 + i)
                mensaje.Asunto = "SMS " & i
                mensaje.NumeroIntento = i
                ' Messages have no link to anything else, so each is added directly.
                contexto.AddTomensajesamoviles(mensaje)
            Next
            contexto.AddTocuentascorreo(cuenta)
            contexto.AddToplantillas(plantilla)
            contexto.SaveChanges()
        End Using

        Using contexto As New asajasociosEntities()
            Dim cuenta = contexto.cuentascorreo.Single(Function(c) c.idCuenta = 501)
            Assert.True(cuenta.SSL)
            ' Sorted by idcorreo, so lista(0) is mail 501 and lista(1) is mail 502.
            Dim lista = cuenta.correos.OrderBy(Function(c) c.idcorreo).ToList()
            Assert.Equal({"Asunto 1", "Asunto 2"}, lista.Select(Function(c) c.Asunto))
            Assert.Equal(New Date(2023, 2, 2, 8, 0, 0), lista(1).FechaCreacion.Value)
            Assert.Equal(Of Byte)(adjunto, lista(0).ficheros.Fichero)
            Assert.Empty(lista(1).ficheros.Fichero)
            ' Going from the file back to its mails must return the very same tracked mail object.
            Assert.Same(lista(0), lista(0).ficheros.correos.Single())
            Dim plantilla = contexto.plantillas.Single(Function(p) p.idPlantilla = 501)
            Assert.Equal(Of Byte)(modelo, plantilla.Plantilla)
            ' Sorted before comparing because the collection gives no set order.
            Assert.Equal({"P1", "P2"}, plantilla.parametrosplantillas.Select(Function(p) p.Codigo).OrderBy(Function(c) c))
            Assert.Same(plantilla.enumeraciones1, plantilla.parametrosplantillas.First().enumeraciones)
            Assert.Equal(2, contexto.mensajesamoviles.Single(Function(m) m.idmensaje = 502).NumeroIntento)

            ' Renames file 501 through mail 501's link and deletes mail 502 in the same save; the
            ' file rename must persist.
            lista(0).ficheros.NombreFichero = "renombrado.pdf"
            contexto.DeleteObject(lista(1))
            contexto.DeleteObject(contexto.mensajesamoviles.Single(Function(m) m.idmensaje = 501))
            contexto.SaveChanges()
        End Using
        Assert.Equal("renombrado.pdf", Db.Scalar("SELECT NombreFichero FROM ficheros WHERE idFichero = 501"))
        Assert.Equal(0L, Db.Cuenta("correos", "idcorreo = 502"))
        Assert.Equal(0L, Db.Cuenta("mensajesamoviles", "idmensaje = 501"))
    End Sub

End Class
