Imports BBDDTaltatecSocios
Imports System.Globalization

' Adds a member with a farm and a receipt, then lists every member with its farms and receipts.
Module Program

    Function Main(ByVal args As String()) As Integer
        If args.Length < 5 Then
            Console.Error.WriteLine("usage: Example CODE NAME FARM HECTARES AMOUNT")
            Return 1
        End If
        ' Invariant culture makes "12.5" parse and print as twelve and a half on any locale.
        Dim numero = CultureInfo.InvariantCulture
        Using contexto As New asajasociosEntities()
            ' entidades.Createentidades(args(0)) is used below as the member whose CODE is
            ' args(0); the farm and receipt link to it.
            Dim socio = entidades.Createentidades(args(0))
            socio.RazonSocial = args(1)
            socio.FechaAlta = Date.Today
            ' Next farm id is the table's highest plus one, or 1 when empty: ids 1, 2, 7 give 8.
            ' Any() comes first because Max over no rows fails.
            Dim idFinca = If(contexto.fincas.Any(), contexto.fincas.Max(Function(f) f.idFinca), 0) + 1
            Dim finca = fincas.Createfincas(idFinca)
            finca.NombreFinca = args(2)
            finca.TotalHas = Double.Parse(args(3), numero)
            finca.entidades = socio
            Dim recibo = recibos.Createrecibos("R-" & args(0))
            recibo.Importe = Double.Parse(args(4), numero)
            recibo.FechaEmision = Date.Today
            recibo.entidades = socio
            ' Only the member is added; the farm and receipt come along through their entidades
            ' links, so SaveChanges writes all three.
            contexto.AddToentidades(socio)
            contexto.SaveChanges()
        End Using
        Using contexto As New asajasociosEntities()
            ' ToList reads all members first, so loading socio.fincas and socio.recibos below
            ' never overlaps this query's open reader.
            For Each socio In contexto.entidades.OrderBy(Function(e) e.CodigoEntidad).ToList()
                Console.WriteLine("{0} {1}", socio.CodigoEntidad, socio.RazonSocial)
                For Each finca In socio.fincas
                    Console.WriteLine("  finca {0}: {1} ha", finca.NombreFinca, finca.TotalHas.Value.ToString(numero))
                Next
                For Each recibo In socio.recibos
                    Console.WriteLine("  recibo {0}: {1}", recibo.CodigoRecibo, recibo.Importe.Value.ToString(numero))
                Next
            Next
        End Using
        Return 0
    End Function

End Module
