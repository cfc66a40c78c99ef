Imports System.ComponentModel
Imports Xunit

' The entity rules that need no database: required properties, key setters, links.
Public Class EntityRulesTests

    ''' <summary>
    ''' A required value given as Nothing, in a Create method or in a setter, raises
    ''' ConstraintException, and a refused setter leaves the old value in place.
    ''' </summary>
    <Fact>
    Public Sub RequiredPropertyRefusesNothing()
        Assert.Throws(Of ConstraintException)(Sub() busquedas.Createbusquedas(1, Nothing))
        Dim comarca = comarcas.Createcomarcas("C1", "06")
        Assert.Throws(Of ConstraintException)(Sub() comarca.CodigoProvincia = Nothing)
        Assert.Equal("06", comarca.CodigoProvincia)
    End Sub

    ''' <summary>
    ''' PropertyChanged is expected only when the key really changes: writing 5 over 5 raises
    ''' nothing, while writing 6 raises a single idFinca.
    ''' </summary>
    <Fact>
    Public Sub KeySetterReportsOnlyARealChange()
        Dim finca = fincas.Createfincas(5)
        Dim cambios As New List(Of String)
        AddHandler finca.PropertyChanged, Sub(s, e) cambios.Add(e.PropertyName)
        finca.idFinca = 5
        Assert.Empty(cambios)
        finca.idFinca = 6
        Assert.Equal({"idFinca"}, cambios)
    End Sub

    ''' <summary>
    ''' No context is involved: setting the reference fills the other side's collection, and adding
    ''' to the collection sets the reference.
    ''' </summary>
    <Fact>
    Public Sub SettingAReferenceLinksBothEnds()
        Dim socio = entidades.Createentidades("E1")
        Dim finca = fincas.Createfincas(1)
        finca.entidades = socio
        Assert.Contains(finca, socio.fincas)
        Dim recibo = recibos.Createrecibos("R1")
        socio.recibos.Add(recibo)
        Assert.Same(socio, recibo.entidades)
    End Sub

End Class
