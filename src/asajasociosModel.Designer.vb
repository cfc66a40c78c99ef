Imports System.ComponentModel
Imports System.Data.EntityClient
Imports System.Data.Objects
Imports System.Data.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization


<EdmEntityTypeAttribute(NamespaceName:="asajasociosModel", Name:="organosdirectivos"),  _
 Serializable(),  _
 DataContractAttribute(IsReference:=true)>  _
Public Class organosdirectivos
    Inherits EntityObject
    
    #Region "Factory Method"
    
    '''<summary>
    '''Create a new organosdirectivos object.
    '''</summary>
    '''<param name="idorgano">Initial value of the idorgano property.</param>
    Public Shared Function Createorganosdirectivos(idorgano As Integer) As organosdirectivos
        Dim organosdirectivos As New organosdirectivos
        organosdirectivos.idorgano = idorgano
        Return organosdirectivos
    End Function
    
    #End Region
    #Region "Primitive Properties"
    
    '''<summary>
    '''There are no comments for Property idorgano in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property idorgano() As Integer
        Get
            Return Me._idorgano
        End Get
        Set
            If (Me._idorgano <> value) Then
                Me.ReportPropertyChanging("idorgano")
                Me._idorgano = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("idorgano")
            End If
        End Set
    End Property
    Private _idorgano As Integer
    
    '''<summary>
    '''There are no comments for Property Descripcion in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Descripcion() As String
        Get
            Return Me._Descripcion
        End Get
        Set
            Me.ReportPropertyChanging("Descripcion")
            Me._Descripcion = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Descripcion")
        End Set
    End Property
    Private _Descripcion As String
    
    '''<summary>
    '''There are no comments for Property FechaAlta in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property FechaAlta() As Nullable(Of Date)
        Get
            Return Me._FechaAlta
        End Get
        Set
            Me.ReportPropertyChanging("FechaAlta")
            Me._FechaAlta = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("FechaAlta")
        End Set
    End Property
    Private _FechaAlta As Nullable(Of Date)
    
    '''<summary>
    '''There are no comments for Property FechaBaja in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property FechaBaja() As Nullable(Of Date)
        Get
            Return Me._FechaBaja
        End Get
        Set
            Me.ReportPropertyChanging("FechaBaja")
            Me._FechaBaja = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("FechaBaja")
        End Set
    End Property
    Private _FechaBaja As Nullable(Of Date)
    
    '''<summary>
    '''There are no comments for Property Observaciones in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Observaciones() As String
        Get
            Return Me._Observaciones
        End Get
        Set
            Me.ReportPropertyChanging("Observaciones")
            Me._Observaciones = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Observaciones")
        End Set
    End Property
    Private _Observaciones As String
    
    #End Region
    #Region "Navigation Properties"
    
    '''<summary>
    '''There are no comments for miembrosorganos in the schema.
    '''</summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("asajasociosModel", "miembro_organo", "miembrosorganos")>  _
    Public Property miembrosorganos() As EntityCollection(Of miembrosorganos)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of miembrosorganos)("asajasociosModel.miembro_organo", "miembrosorganos")
        End Get
        Set
            If (value IsNot Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of miembrosorganos)("asajasociosModel.miembro_organo", "miembrosorganos", value)
            End If
        End Set
    End Property
    
    #End Region
End Class

'''<summary>
'''No Metadata Documentation available.
'''</summary>
<EdmEntityTypeAttribute(NamespaceName:="asajasociosModel", Name:="organosmunicipios"),  _
 Serializable(),  _
 DataContractAttribute(IsReference:=true)>  _
Public Class organosmunicipios
    Inherits EntityObject
    
    #Region "Factory Method"
    
    '''<summary>
    '''Create a new organosmunicipios object.
    '''</summary>
    '''<param name="idmiembro">Initial value of the idmiembro property.</param>
    Public Shared Function Createorganosmunicipios(idmiembro As Integer) As organosmunicipios
        Dim organosmunicipios As New organosmunicipios
        organosmunicipios.idmiembro = idmiembro
        Return organosmunicipios
    End Function
    
    #End Region
    #Region "Primitive Properties"
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property idmiembro() As Integer
        Get
            Return Me._idmiembro
        End Get
        Set
            If (Me._idmiembro <> value) Then
                Me.ReportPropertyChanging("idmiembro")
                Me._idmiembro = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("idmiembro")
            End If
        End Set
    End Property
    Private _idmiembro As Integer
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property idorgano() As Nullable(Of Integer)
        Get
            Return Me._idorgano
        End Get
        Set
            Me.ReportPropertyChanging("idorgano")
            Me._idorgano = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("idorgano")
        End Set
    End Property
    Private _idorgano As Nullable(Of Integer)
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property CodigoEntidad() As String
        Get
            Return Me._CodigoEntidad
        End Get
        Set
            Me.ReportPropertyChanging("CodigoEntidad")
            Me._CodigoEntidad = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("CodigoEntidad")
        End Set
    End Property
    Private _CodigoEntidad As String
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property FechaAlta() As Nullable(Of Date)
        Get
            Return Me._FechaAlta
        End Get
        Set
            Me.ReportPropertyChanging("FechaAlta")
            Me._FechaAlta = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("FechaAlta")
        End Set
    End Property
    Private _FechaAlta As Nullable(Of Date)
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property FechaBaja() As Nullable(Of Date)
        Get
            Return Me._FechaBaja
        End Get
        Set
            Me.ReportPropertyChanging("FechaBaja")
            Me._FechaBaja = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("FechaBaja")
        End Set
    End Property
    Private _FechaBaja As Nullable(Of Date)
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Cargo() As String
        Get
            Return Me._Cargo
        End Get
        Set
            Me.ReportPropertyChanging("Cargo")
            Me._Cargo = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Cargo")
        End Set
    End Property
    Private _Cargo As String
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property CodigoMunicipio() As String
        Get
            Return Me._CodigoMunicipio
        End Get
        Set
            Me.ReportPropertyChanging("CodigoMunicipio")
            Me._CodigoMunicipio = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("CodigoMunicipio")
        End Set
    End Property
    Private _CodigoMunicipio As String
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Observaciones() As String
        Get
            Return Me._Observaciones
        End Get
        Set
            Me.ReportPropertyChanging("Observaciones")
            Me._Observaciones = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Observaciones")
        End Set
    End Property
    Private _Observaciones As String
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Municipio() As String
        Get
            Return Me._Municipio
        End Get
        Set
            Me.ReportPropertyChanging("Municipio")
            Me._Municipio = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Municipio")
        End Set
    End Property
    Private _Municipio As String
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Comarca() As String
        Get
            Return Me._Comarca
        End Get
        Set
            Me.ReportPropertyChanging("Comarca")
            Me._Comarca = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Comarca")
        End Set
    End Property
    Private _Comarca As String
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property codigocomarca() As String
        Get
            Return Me._codigocomarca
        End Get
        Set
            Me.ReportPropertyChanging("codigocomarca")
            Me._codigocomarca = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("codigocomarca")
        End Set
    End Property
    Private _codigocomarca As String
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property codigoprovincia() As String
        Get
            Return Me._codigoprovincia
        End Get
        Set
            Me.ReportPropertyChanging("codigoprovincia")
            Me._codigoprovincia = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("codigoprovincia")
        End Set
    End Property
    Private _codigoprovincia As String
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property provincia() As String
        Get
            Return Me._provincia
        End Get
        Set
            Me.ReportPropertyChanging("provincia")
            Me._provincia = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("provincia")
        End Set
    End Property
    Private _provincia As String
    
    #End Region
End Class

'''<summary>
'''No Metadata Documentation available.
'''</summary>
<EdmEntityTypeAttribute(NamespaceName:="asajasociosModel", Name:="parametrosbusqueda"),  _
 Serializable(),  _
 DataContractAttribute(IsReference:=true)>  _
Public Class parametrosbusqueda
    Inherits EntityObject
    
    #Region "Factory Method"
    
    '''<summary>
    '''Create a new parametrosbusqueda object.
    '''</summary>
    '''<param name="idparametro">Initial value of the idparametro property.</param>
    Public Shared Function Createparametrosbusqueda(idparametro As Integer) As parametrosbusqueda
        Dim parametrosbusqueda As New parametrosbusqueda
        parametrosbusqueda.idparametro = idparametro
        Return parametrosbusqueda
    End Function
    
    #End Region
    #Region "Primitive Properties"
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property idparametro() As Integer
        Get
            Return Me._idparametro
        End Get
        Set
            If (Me._idparametro <> value) Then
                Me.ReportPropertyChanging("idparametro")
                Me._idparametro = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("idparametro")
            End If
        End Set
    End Property
    Private _idparametro As Integer
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property NumeroBusqueda() As String
        Get
            Return Me._NumeroBusqueda
        End Get
        Set
            Me.ReportPropertyChanging("NumeroBusqueda")
            Me._NumeroBusqueda = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("NumeroBusqueda")
        End Set
    End Property
    Private _NumeroBusqueda As String
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property YOOE() As String
        Get
            Return Me._YOOE
        End Get
        Set
            Me.ReportPropertyChanging("YOOE")
            Me._YOOE = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("YOOE")
        End Set
    End Property
    Private _YOOE As String
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property NO() As Nullable(Of Boolean)
        Get
            Return Me._NO
        End Get
        Set
            Me.ReportPropertyChanging("NO")
            Me._NO = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("NO")
        End Set
    End Property
    Private _NO As Nullable(Of Boolean)
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property AbrirParentesis() As Nullable(Of Boolean)
        Get
            Return Me._AbrirParentesis
        End Get
        Set
            Me.ReportPropertyChanging("AbrirParentesis")
            Me._AbrirParentesis = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("AbrirParentesis")
        End Set
    End Property
    Private _AbrirParentesis As Nullable(Of Boolean)
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Condicion() As String
        Get
            Return Me._Condicion
        End Get
        Set
            Me.ReportPropertyChanging("Condicion")
            Me._Condicion = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Condicion")
        End Set
    End Property
    Private _Condicion As String
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Valor() As String
        Get
            Return Me._Valor
        End Get
        Set
            Me.ReportPropertyChanging("Valor")
            Me._Valor = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Valor")
        End Set
    End Property
    Private _Valor As String
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property xmlObjeto() As String
        Get
            Return Me._xmlObjeto
        End Get
        Set
            Me.ReportPropertyChanging("xmlObjeto")
            Me._xmlObjeto = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("xmlObjeto")
        End Set
    End Property
    Private _xmlObjeto As String
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property CerrarParentesis() As Nullable(Of Boolean)
        Get
            Return Me._CerrarParentesis
        End Get
        Set
            Me.ReportPropertyChanging("CerrarParentesis")
            Me._CerrarParentesis = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CerrarParentesis")
        End Set
    End Property
    Private _CerrarParentesis As Nullable(Of Boolean)
    
    #End Region
End Class

'''<summary>
'''No Metadata Documentation available.
'''</summary>
<EdmEntityTypeAttribute(NamespaceName:="asajasociosModel", Name:="parametrosplantillas"),  _
 Serializable(),  _
 DataContractAttribute(IsReference:=true)>  _
Public Class parametrosplantillas
    Inherits EntityObject
    
    #Region "Factory Method"
    
    '''<summary>
    '''Create a new parametrosplantillas object.
    '''</summary>
    '''<param name="idparametro">Initial value of the idparametro property.</param>
    Public Shared Function Createparametrosplantillas(idparametro As Integer) As parametrosplantillas
        Dim parametrosplantillas As New parametrosplantillas
        parametrosplantillas.idparametro = idparametro
        Return parametrosplantillas
    End Function
    
    #End Region
    #Region "Primitive Properties"
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property idparametro() As Integer
        Get
            Return Me._idparametro
        End Get
        Set
            If (Me._idparametro <> value) Then
                Me.ReportPropertyChanging("idparametro")
                Me._idparametro = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("idparametro")
            End If
        End Set
    End Property
    Private _idparametro As Integer
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property idPlantilla() As Nullable(Of Integer)
        Get
            Return Me._idPlantilla
        End Get
        Set
            Me.ReportPropertyChanging("idPlantilla")
            Me._idPlantilla = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("idPlantilla")
        End Set
    End Property
    Private _idPlantilla As Nullable(Of Integer)
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Codigo() As String
        Get
            Return Me._Codigo
        End Get
        Set
            Me.ReportPropertyChanging("Codigo")
            Me._Codigo = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Codigo")
        End Set
    End Property
    Private _Codigo As String
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Descripcion() As String
        Get
            Return Me._Descripcion
        End Get
        Set
            Me.ReportPropertyChanging("Descripcion")
            Me._Descripcion = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Descripcion")
        End Set
    End Property
    Private _Descripcion As String
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property idTipoParametro() As Nullable(Of Integer)
        Get
            Return Me._idTipoParametro
        End Get
        Set
            Me.ReportPropertyChanging("idTipoParametro")
            Me._idTipoParametro = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("idTipoParametro")
        End Set
    End Property
    Private _idTipoParametro As Nullable(Of Integer)
    
    #End Region
    #Region "Navigation Properties"
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("asajasociosModel", "parametros_tipos", "enumeraciones")>  _
    Public Property enumeraciones() As enumeraciones
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of enumeraciones)("asajasociosModel.parametros_tipos", "enumeraciones").Value
        End Get
        Set
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of enumeraciones)("asajasociosModel.parametros_tipos", "enumeraciones").Value = value
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property enumeracionesReference() As EntityReference(Of enumeraciones)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of enumeraciones)("asajasociosModel.parametros_tipos", "enumeraciones")
        End Get
        Set
            If (value IsNot Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of enumeraciones)("asajasociosModel.parametros_tipos", "enumeraciones", value)
            End If
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("asajasociosModel", "parametros_plantillas", "plantillas")>  _
    Public Property plantillas() As plantillas
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of plantillas)("asajasociosModel.parametros_plantillas", "plantillas").Value
        End Get
        Set
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of plantillas)("asajasociosModel.parametros_plantillas", "plantillas").Value = value
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <DataMemberAttribute(),  _
     BrowsableAttribute(false)>  _
    Public Property plantillasReference() As EntityReference(Of plantillas)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of plantillas)("asajasociosModel.parametros_plantillas", "plantillas")
        End Get
        Set
            If (value IsNot Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of plantillas)("asajasociosModel.parametros_plantillas", "plantillas", value)
            End If
        End Set
    End Property
    
    #End Region
End Class

'''<summary>
'''No Metadata Documentation available.
'''</summary>
<EdmEntityTypeAttribute(NamespaceName:="asajasociosModel", Name:="permisos"),  _
 Serializable(),  _
 DataContractAttribute(IsReference:=true)>  _
Public Class permisos
    Inherits EntityObject
    
    #Region "Factory Method"
    
    '''<summary>
    '''Create a new permisos object.
    '''</summary>
    '''<param name="codigoPermiso">Initial value of the CodigoPermiso property.</param>
    Public Shared Function Createpermisos(codigoPermiso As String) As permisos
        Dim permisos As New permisos
        permisos.CodigoPermiso = codigoPermiso
        Return permisos
    End Function
    
    #End Region
    #Region "Primitive Properties"
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property CodigoPermiso() As String
        Get
            Return Me._CodigoPermiso
        End Get
        Set
            If (Me._CodigoPermiso <> value) Then
                Me.ReportPropertyChanging("CodigoPermiso")
                Me._CodigoPermiso = StructuralObject.SetValidValue(value, false)
                Me.ReportPropertyChanged("CodigoPermiso")
            End If
        End Set
    End Property
    Private _CodigoPermiso As String
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Descripcion() As String
        Get
            Return Me._Descripcion
        End Get
        Set
            Me.ReportPropertyChanging("Descripcion")
            Me._Descripcion = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Descripcion")
        End Set
    End Property
    Private _Descripcion As String
    
    #End Region
    #Region "Navigation Properties"
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmRelationshipNavigationPropertyAttribute("asajasociosModel", "autorizaciones_permisos", "autorizaciones"),  _
     XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute()>  _
    Public Property autorizaciones() As EntityCollection(Of autorizaciones)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of autorizaciones)("asajasociosModel.autorizaciones_permisos", "autorizaciones")
        End Get
        Set
            If (value IsNot Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of autorizaciones)("asajasociosModel.autorizaciones_permisos", "autorizaciones", value)
            End If
        End Set
    End Property
    
    #End Region
End Class
