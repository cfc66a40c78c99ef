' Defines the Entity Framework entity object enumeraciones of asajasociosModel. Each row is keyed
' by idenumeracion, has a required descripcion and oculto, and has optional grupo, Codigo, text
' values, numeric values and orden. Scalar setters route each write through
' ReportPropertyChanging, StructuralObject.SetValidValue and ReportPropertyChanged, so the context
' records the change and the declared nullability is enforced. The rest of the class is eighteen
' collection navigation properties, each bound by association name in the RelationshipManager to
' the rows of another entity type that relate to this row. Several target types are reached
' through more than one association, which is why properties such as entidades1 to entidades4 or
' recibos1 and recibos2 exist side by side.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

''' <summary>
''' IsReference:=true lets the data contract serializer keep object identity. An enumeraciones row
''' shared by many entidades or recibos is written once and then referred to, and cycles back
''' through the navigation collections do not recurse endlessly.
''' </summary>
<Serializable(),  _
 EdmEntityTypeAttribute(NamespaceName:="asajasociosModel", Name:="enumeraciones"),  _
 System.Runtime.Serialization.DataContractAttribute(IsReference:=true)>  _
Public Class enumeraciones
    Inherits EntityObject
    ''' <summary>
    ''' Fills the three columns the model marks as not nullable: the key, descripcion and oculto.
    ''' Because descripcion goes through a setter that rejects Nothing, passing Nothing for it
    ''' throws a ConstraintException before any object is returned. Boolean oculto cannot be
    ''' Nothing, so it needs no such check.
    ''' </summary>
    Public Shared Function Createenumeraciones(idenumeracion As Integer, descripcion As String, oculto As Boolean) As enumeraciones
        Dim enumeraciones As New enumeraciones()
        enumeraciones.idenumeracion = idenumeracion
        enumeraciones.descripcion = descripcion
        enumeraciones.oculto = oculto
        Return enumeraciones
    End Function
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property idenumeracion() As Integer
        Get
            Return Me._idenumeracion
        End Get
        Set(value As Integer)
            ' Only the key setter compares before writing, so reassigning the current
            ' idenumeracion raises no notifications. Every other setter in this class raises them
            ' on each assignment, even when the value is equal.
            If (Me._idenumeracion <> value) Then
                Me.ReportPropertyChanging("idenumeracion")
                Me._idenumeracion = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("idenumeracion")
            End If
        End Set
    End Property
    Private _idenumeracion As Integer
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property grupo() As String
        Get
            Return Me._grupo
        End Get
        Set(value As String)
            ' True tells SetValidValue that grupo may be Nothing, so a null is stored as is.
            ' Codigo and all the ValorAlfabetico properties pass the same flag.
            Me.ReportPropertyChanging("grupo")
            Me._grupo = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("grupo")
        End Set
    End Property
    Private _grupo As String
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Codigo() As String
        Get
            Return Me._Codigo
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("Codigo")
            Me._Codigo = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("Codigo")
        End Set
    End Property
    Private _Codigo As String
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property descripcion() As String
        Get
            Return Me._descripcion
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("descripcion")
            ' False makes this the only string setter here that refuses Nothing. SetValidValue
            ' throws a ConstraintException, and the field keeps its previous content because the
            ' assignment never completes, even though ReportPropertyChanging has already been
            ' raised.
            Me._descripcion = StructuralObject.SetValidValue(value, False)
            Me.ReportPropertyChanged("descripcion")
        End Set
    End Property
    Private _descripcion As String
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ValorAlfabetico1() As String
        Get
            Return Me._ValorAlfabetico1
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("ValorAlfabetico1")
            Me._ValorAlfabetico1 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("ValorAlfabetico1")
        End Set
    End Property
    Private _ValorAlfabetico1 As String
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ValorAlfabetico2() As String
        Get
            Return Me._ValorAlfabetico2
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("ValorAlfabetico2")
            Me._ValorAlfabetico2 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("ValorAlfabetico2")
        End Set
    End Property
    Private _ValorAlfabetico2 As String
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ValorNumerico1() As Nullable(Of Double)
        Get
            Return Me._ValorNumerico1
        End Get
        Set(value As Nullable(Of Double))
            Me.ReportPropertyChanging("ValorNumerico1")
            ' For Nullable(Of Double), SetValidValue passes the value through, so assigning
            ' Nothing clears the column on the entity. ValorNumerico2 behaves the same way.
            Me._ValorNumerico1 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ValorNumerico1")
        End Set
    End Property
    Private _ValorNumerico1 As Nullable(Of Double)
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ValorNumerico2() As Nullable(Of Double)
        Get
            Return Me._ValorNumerico2
        End Get
        Set(value As Nullable(Of Double))
            Me.ReportPropertyChanging("ValorNumerico2")
            Me._ValorNumerico2 = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ValorNumerico2")
        End Set
    End Property
    Private _ValorNumerico2 As Nullable(Of Double)
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property orden() As Nullable(Of Integer)
        Get
            Return Me._orden
        End Get
        Set(value As Nullable(Of Integer))
            Me.ReportPropertyChanging("orden")
            ' An unset orden reads back as Nothing rather than 0, so code that orders rows by it
            ' must decide where such rows go.
            Me._orden = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("orden")
        End Set
    End Property
    Private _orden As Nullable(Of Integer)
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property oculto() As Boolean
        Get
            Return Me._oculto
        End Get
        Set(value As Boolean)
            ' oculto is a plain Boolean, so an instance built with New rather than
            ' Createenumeraciones starts as False.
            Me.ReportPropertyChanging("oculto")
            Me._oculto = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("oculto")
        End Set
    End Property
    Private _oculto As Boolean
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ValorAlfabetico3() As String
        Get
            Return Me._ValorAlfabetico3
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("ValorAlfabetico3")
            Me._ValorAlfabetico3 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("ValorAlfabetico3")
        End Set
    End Property
    Private _ValorAlfabetico3 As String
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ValorAlfabetico4() As String
        Get
            Return Me._ValorAlfabetico4
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("ValorAlfabetico4")
            Me._ValorAlfabetico4 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("ValorAlfabetico4")
        End Set
    End Property
    Private _ValorAlfabetico4 As String
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ValorAlfabeticoLargo() As String
        Get
            Return Me._ValorAlfabeticoLargo
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("ValorAlfabeticoLargo")
            Me._ValorAlfabeticoLargo = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("ValorAlfabeticoLargo")
        End Set
    End Property
    Private _ValorAlfabeticoLargo As String
    
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("asajasociosModel", "cuotas_series", "cuotas")>  _
    Public Property cuotas() As EntityCollection(Of cuotas)
        Get
            ' Returns the EntityCollection of cuotas related through cuotas_series. The
            ' RelationshipManager owns the collection, so callers add or remove items on it rather
            ' than replacing it.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of cuotas)("asajasociosModel.cuotas_series", "cuotas")
        End Get
        Set(value As EntityCollection(Of cuotas))
            ' Nothing is ignored. A non-null collection goes to InitializeRelatedCollection, which
            ' is how deserialization restores it. Every collection setter below repeats this
            ' guard.
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of cuotas)("asajasociosModel.cuotas_series", "cuotas", value)
            End If
        End Set
    End Property
    
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("asajasociosModel", "idCausaBaja", "entidades")>  _
    Public Property entidades() As EntityCollection(Of entidades)
        Get
            ' The five entidades collections differ only by association: entidades uses
            ' idCausaBaja, entidades1 uses idFormaPago, entidades2 uses idFraccionamientoPago,
            ' entidades3 uses idTipoDocumentoIdentidad and entidades4 uses idTipoSocio. One
            ' enumeraciones row can therefore be linked to different entidades rows in each of
            ' these roles at once.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of entidades)("asajasociosModel.idCausaBaja", "entidades")
        End Get
        Set(value As EntityCollection(Of entidades))
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of entidades)("asajasociosModel.idCausaBaja", "entidades", value)
            End If
        End Set
    End Property
    
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("asajasociosModel", "idFormaPago", "entidades")>  _
    Public Property entidades1() As EntityCollection(Of entidades)
        Get
            ' entidades rows linked through idFormaPago. Adding a row here sets that association's
            ' end on it and leaves its idCausaBaja end untouched.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of entidades)("asajasociosModel.idFormaPago", "entidades")
        End Get
        Set(value As EntityCollection(Of entidades))
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of entidades)("asajasociosModel.idFormaPago", "entidades", value)
            End If
        End Set
    End Property
    
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("asajasociosModel", "idFraccionamientoPago", "entidades")>  _
    Public Property entidades2() As EntityCollection(Of entidades)
        Get
            ' entidades rows linked through idFraccionamientoPago, kept apart from the other four
            ' entidades collections by association name alone.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of entidades)("asajasociosModel.idFraccionamientoPago", "entidades")
        End Get
        Set(value As EntityCollection(Of entidades))
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of entidades)("asajasociosModel.idFraccionamientoPago", "entidades", value)
            End If
        End Set
    End Property
    
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("asajasociosModel", "idTipoDocumentoIdentidad", "entidades")>  _
    Public Property entidades3() As EntityCollection(Of entidades)
        Get
            ' entidades rows linked through idTipoDocumentoIdentidad. The Of entidades type is
            ' identical to its siblings, so only the association string tells them apart.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of entidades)("asajasociosModel.idTipoDocumentoIdentidad", "entidades")
        End Get
        Set(value As EntityCollection(Of entidades))
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of entidades)("asajasociosModel.idTipoDocumentoIdentidad", "entidades", value)
            End If
        End Set
    End Property
    
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("asajasociosModel", "idTipoSocio", "entidades")>  _
    Public Property entidades4() As EntityCollection(Of entidades)
        Get
            ' entidades rows linked through idTipoSocio, the last of the five entidades
            ' associations.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of entidades)("asajasociosModel.idTipoSocio", "entidades")
        End Get
        Set(value As EntityCollection(Of entidades))
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of entidades)("asajasociosModel.idTipoSocio", "entidades", value)
            End If
        End Set
    End Property
    
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("asajasociosModel", "fichero_tipo", "ficheros")>  _
    Public Property ficheros() As EntityCollection(Of ficheros)
        Get
            ' ficheros related through fichero_tipo. This is the only association in this class
            ' that reaches the ficheros type.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ficheros)("asajasociosModel.fichero_tipo", "ficheros")
        End Get
        Set(value As EntityCollection(Of ficheros))
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ficheros)("asajasociosModel.fichero_tipo", "ficheros", value)
            End If
        End Set
    End Property
    
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("asajasociosModel", "FormaCobro", "recibos")>  _
    Public Property recibos() As EntityCollection(Of recibos)
        Get
            ' recibos related through FormaCobro. There are three recibos collections: recibos
            ' uses FormaCobro, recibos1 uses recibos_series and recibos2 uses
            ' recibos_ultimomovimiento. Choosing the wrong suffix reads or edits a different
            ' relationship without any error.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of recibos)("asajasociosModel.FormaCobro", "recibos")
        End Get
        Set(value As EntityCollection(Of recibos))
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of recibos)("asajasociosModel.FormaCobro", "recibos", value)
            End If
        End Set
    End Property
    
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("asajasociosModel", "historico_enumasociado", "historicoentidades")>  _
    Public Property historicoentidades() As EntityCollection(Of historicoentidades)
        Get
            ' historicoentidades related through historico_enumasociado. historicoentidades1
            ' reaches the same type through historico_tipomovimiento, so one row can relate to
            ' this enumeraciones twice by different roles.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of historicoentidades)("asajasociosModel.historico_enumasociado", "historicoentidades")
        End Get
        Set(value As EntityCollection(Of historicoentidades))
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of historicoentidades)("asajasociosModel.historico_enumasociado", "historicoentidades", value)
            End If
        End Set
    End Property
    
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("asajasociosModel", "historico_tipomovimiento", "historicoentidades")>  _
    Public Property historicoentidades1() As EntityCollection(Of historicoentidades)
        Get
            ' historicoentidades related through historico_tipomovimiento rather than
            ' historico_enumasociado.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of historicoentidades)("asajasociosModel.historico_tipomovimiento", "historicoentidades")
        End Get
        Set(value As EntityCollection(Of historicoentidades))
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of historicoentidades)("asajasociosModel.historico_tipomovimiento", "historicoentidades", value)
            End If
        End Set
    End Property
    
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("asajasociosModel", "movimientos_enumasociado", "movimientosrecibos")>  _
    Public Property movimientosrecibos() As EntityCollection(Of movimientosrecibos)
        Get
            ' movimientosrecibos related through movimientos_enumasociado. The pairing mirrors
            ' historicoentidades, with movimientosrecibos1 using movimientos_tipomovimiento.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of movimientosrecibos)("asajasociosModel.movimientos_enumasociado", "movimientosrecibos")
        End Get
        Set(value As EntityCollection(Of movimientosrecibos))
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of movimientosrecibos)("asajasociosModel.movimientos_enumasociado", "movimientosrecibos", value)
            End If
        End Set
    End Property
    
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("asajasociosModel", "movimientos_tipomovimiento", "movimientosrecibos")>  _
    Public Property movimientosrecibos1() As EntityCollection(Of movimientosrecibos)
        Get
            ' movimientosrecibos related through movimientos_tipomovimiento.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of movimientosrecibos)("asajasociosModel.movimientos_tipomovimiento", "movimientosrecibos")
        End Get
        Set(value As EntityCollection(Of movimientosrecibos))
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of movimientosrecibos)("asajasociosModel.movimientos_tipomovimiento", "movimientosrecibos", value)
            End If
        End Set
    End Property
    
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("asajasociosModel", "parametros_tipos", "parametrosplantillas")>  _
    Public Property parametrosplantillas() As EntityCollection(Of parametrosplantillas)
        Get
            ' parametrosplantillas related through parametros_tipos. This is the only association
            ' here that reaches that type.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of parametrosplantillas)("asajasociosModel.parametros_tipos", "parametrosplantillas")
        End Get
        Set(value As EntityCollection(Of parametrosplantillas))
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of parametrosplantillas)("asajasociosModel.parametros_tipos", "parametrosplantillas", value)
            End If
        End Set
    End Property
    
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("asajasociosModel", "plantillas_grupo", "plantillas")>  _
    Public Property plantillas() As EntityCollection(Of plantillas)
        Get
            ' plantillas related through plantillas_grupo. plantillas1 reaches the same type
            ' through plantillas_tipo, so an edit must go to the collection whose association
            ' matches the intended role.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of plantillas)("asajasociosModel.plantillas_grupo", "plantillas")
        End Get
        Set(value As EntityCollection(Of plantillas))
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of plantillas)("asajasociosModel.plantillas_grupo", "plantillas", value)
            End If
        End Set
    End Property
    
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("asajasociosModel", "plantillas_tipo", "plantillas")>  _
    Public Property plantillas1() As EntityCollection(Of plantillas)
        Get
            ' plantillas related through plantillas_tipo.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of plantillas)("asajasociosModel.plantillas_tipo", "plantillas")
        End Get
        Set(value As EntityCollection(Of plantillas))
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of plantillas)("asajasociosModel.plantillas_tipo", "plantillas", value)
            End If
        End Set
    End Property
    
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("asajasociosModel", "recibos_series", "recibos")>  _
    Public Property recibos1() As EntityCollection(Of recibos)
        Get
            ' recibos related through recibos_series. This is the second of the three recibos
            ' collections.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of recibos)("asajasociosModel.recibos_series", "recibos")
        End Get
        Set(value As EntityCollection(Of recibos))
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of recibos)("asajasociosModel.recibos_series", "recibos", value)
            End If
        End Set
    End Property
    
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("asajasociosModel", "recibos_ultimomovimiento", "recibos")>  _
    Public Property recibos2() As EntityCollection(Of recibos)
        Get
            ' recibos related through recibos_ultimomovimiento. This is the third recibos
            ' collection, separate from FormaCobro and recibos_series.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of recibos)("asajasociosModel.recibos_ultimomovimiento", "recibos")
        End Get
        Set(value As EntityCollection(Of recibos))
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of recibos)("asajasociosModel.recibos_ultimomovimiento", "recibos", value)
            End If
        End Set
    End Property
    
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("asajasociosModel", "TipoInformacion", "informacionarecibir")>  _
    Public Property informacionarecibir() As EntityCollection(Of informacionarecibir)
        Get
            ' informacionarecibir related through TipoInformacion. This is the only association
            ' here that reaches that type.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of informacionarecibir)("asajasociosModel.TipoInformacion", "informacionarecibir")
        End Get
        Set(value As EntityCollection(Of informacionarecibir))
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of informacionarecibir)("asajasociosModel.TipoInformacion", "informacionarecibir", value)
            End If
        End Set
    End Property
    
End Class
