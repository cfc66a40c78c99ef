Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data.EntityClient
Imports System.Data.Objects
Imports System.Data.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

<Assembly: EdmSchemaAttribute()>
<Assembly: Global.System.Data.Objects.DataClasses.EdmRelationshipAttribute("asajasociosModel", "Busquedas_Grupos", "grupobusquedas", Global.System.Data.Metadata.Edm.RelationshipMultiplicity.ZeroOrOne, GetType(grupobusquedas), "busquedas", Global.System.Data.Metadata.Edm.RelationshipMultiplicity.Many, GetType(busquedas), True)>
<Assembly: Global.System.Data.Objects.DataClasses.EdmRelationshipAttribute("asajasociosModel", "CodigoMunicipio", "municipios", Global.System.Data.Metadata.Edm.RelationshipMultiplicity.ZeroOrOne, GetType(municipios), "codigospostales", Global.System.Data.Metadata.Edm.RelationshipMultiplicity.Many, GetType(codigospostales), True)>
<Assembly: Global.System.Data.Objects.DataClasses.EdmRelationshipAttribute("asajasociosModel", "Conexionesbd_Grupobd", "grupobd", Global.System.Data.Metadata.Edm.RelationshipMultiplicity.One, GetType(grupobd), "conexionesbd", Global.System.Data.Metadata.Edm.RelationshipMultiplicity.Many, GetType(conexionesbd), True)>
<Assembly: Global.System.Data.Objects.DataClasses.EdmRelationshipAttribute("asajasociosModel", "FormaCobro", "enumeraciones", Global.System.Data.Metadata.Edm.RelationshipMultiplicity.ZeroOrOne, GetType(enumeraciones), "recibos", Global.System.Data.Metadata.Edm.RelationshipMultiplicity.Many, GetType(recibos), True)>
<Assembly: Global.System.Data.Objects.DataClasses.EdmRelationshipAttribute("asajasociosModel", "GrupoUsuarios_GrupoMenus", "gruposmenus", Global.System.Data.Metadata.Edm.RelationshipMultiplicity.ZeroOrOne, GetType(gruposmenus), "gruposusuarios", Global.System.Data.Metadata.Edm.RelationshipMultiplicity.Many, GetType(gruposusuarios), True)>
<Assembly: Global.System.Data.Objects.DataClasses.EdmRelationshipAttribute("asajasociosModel", "Menus_GruposMenus", "gruposmenus", Global.System.Data.Metadata.Edm.RelationshipMultiplicity.ZeroOrOne, GetType(gruposmenus), "menus", Global.System.Data.Metadata.Edm.RelationshipMultiplicity.Many, GetType(menus), True)>
<Assembly: Global.System.Data.Objects.DataClasses.EdmRelationshipAttribute("asajasociosModel", "TipoInformacion", "enumeraciones", Global.System.Data.Metadata.Edm.RelationshipMultiplicity.ZeroOrOne, GetType(enumeraciones), "informacionarecibir", Global.System.Data.Metadata.Edm.RelationshipMultiplicity.Many, GetType(informacionarecibir), True)>
<Assembly: Global.System.Data.Objects.DataClasses.EdmRelationshipAttribute("asajasociosModel", "Usuarios_Grupobd", "grupobd", Global.System.Data.Metadata.Edm.RelationshipMultiplicity.ZeroOrOne, GetType(grupobd), "usuarios", Global.System.Data.Metadata.Edm.RelationshipMultiplicity.Many, GetType(usuarios), True)>
<Assembly: Global.System.Data.Objects.DataClasses.EdmRelationshipAttribute("asajasociosModel", "Usuarios_GruposUsuarios", "gruposusuarios", Global.System.Data.Metadata.Edm.RelationshipMultiplicity.ZeroOrOne, GetType(gruposusuarios), "usuarios", Global.System.Data.Metadata.Edm.RelationshipMultiplicity.Many, GetType(usuarios), True)>
<Assembly: Global.System.Data.Objects.DataClasses.EdmRelationshipAttribute("asajasociosModel", "autorizaciones_permisos", "permisos", Global.System.Data.Metadata.Edm.RelationshipMultiplicity.ZeroOrOne, GetType(permisos), "autorizaciones", Global.System.Data.Metadata.Edm.RelationshipMultiplicity.Many, GetType(autorizaciones), True)>
<Assembly: Global.System.Data.Objects.DataClasses.EdmRelationshipAttribute("asajasociosModel", "comarca_provincia", "provincias", Global.System.Data.Metadata.Edm.RelationshipMultiplicity.One, GetType(provincias), "comarcas", Global.System.Data.Metadata.Edm.RelationshipMultiplicity.Many, GetType(comarcas), True)>
<Assembly: Global.System.Data.Objects.DataClasses.EdmRelationshipAttribute("asajasociosModel", "correos_cuentas", "cuentascorreo", Global.System.Data.Metadata.Edm.RelationshipMultiplicity.ZeroOrOne, GetType(cuentascorreo), "correos", Global.System.Data.Metadata.Edm.RelationshipMultiplicity.Many, GetType(correos), True)>
<Assembly: Global.System.Data.Objects.DataClasses.EdmRelationshipAttribute("asajasociosModel", "correos_ficheros", "ficheros", Global.System.Data.Metadata.Edm.RelationshipMultiplicity.ZeroOrOne, GetType(ficheros), "correos", Global.System.Data.Metadata.Edm.RelationshipMultiplicity.Many, GetType(correos), True)>
<Assembly: Global.System.Data.Objects.DataClasses.EdmRelationshipAttribute("asajasociosModel", "cuotas_series", "enumeraciones", Global.System.Data.Metadata.Edm.RelationshipMultiplicity.ZeroOrOne, GetType(enumeraciones), "cuotas", Global.System.Data.Metadata.Edm.RelationshipMultiplicity.Many, GetType(cuotas), True)>
<Assembly: Global.System.Data.Objects.DataClasses.EdmRelationshipAttribute("asajasociosModel", "entidadeshijos_entidades", "entidades", Global.System.Data.Metadata.Edm.RelationshipMultiplicity.ZeroOrOne, GetType(entidades), "entidadesrelacionadas", Global.System.Data.Metadata.Edm.RelationshipMultiplicity.Many, GetType(entidadesrelacionadas), True)>
<Assembly: Global.System.Data.Objects.DataClasses.EdmRelationshipAttribute("asajasociosModel", "entidadespadres_entidades", "entidades", Global.System.Data.Metadata.Edm.RelationshipMultiplicity.ZeroOrOne, GetType(entidades), "entidadesrelacionadas", Global.System.Data.Metadata.Edm.RelationshipMultiplicity.Many, GetType(entidadesrelacionadas), True)>
<Assembly: Global.System.Data.Objects.DataClasses.EdmRelationshipAttribute("asajasociosModel", "excepcionesmenus_menus", "menus", Global.System.Data.Metadata.Edm.RelationshipMultiplicity.ZeroOrOne, GetType(menus), "excepcionesmenus", Global.System.Data.Metadata.Edm.RelationshipMultiplicity.Many, GetType(excepcionesmenus), True)>
<Assembly: Global.System.Data.Objects.DataClasses.EdmRelationshipAttribute("asajasociosModel", "excepcionesmenus_usuarios", "usuarios", Global.System.Data.Metadata.Edm.RelationshipMultiplicity.ZeroOrOne, GetType(usuarios), "excepcionesmenus", Global.System.Data.Metadata.Edm.RelationshipMultiplicity.Many, GetType(excepcionesmenus), True)>
<Assembly: Global.System.Data.Objects.DataClasses.EdmRelationshipAttribute("asajasociosModel", "fichero_tipo", "enumeraciones", Global.System.Data.Metadata.Edm.RelationshipMultiplicity.ZeroOrOne, GetType(enumeraciones), "ficheros", Global.System.Data.Metadata.Edm.RelationshipMultiplicity.Many, GetType(ficheros), True)>
<Assembly: Global.System.Data.Objects.DataClasses.EdmRelationshipAttribute("asajasociosModel", "fincas_entidades", "entidades", Global.System.Data.Metadata.Edm.RelationshipMultiplicity.ZeroOrOne, GetType(entidades), "fincas", Global.System.Data.Metadata.Edm.RelationshipMultiplicity.Many, GetType(fincas), True)>
<Assembly: Global.System.Data.Objects.DataClasses.EdmRelationshipAttribute("asajasociosModel", "fincas_municipios", "municipios", Global.System.Data.Metadata.Edm.RelationshipMultiplicity.ZeroOrOne, GetType(municipios), "fincas", Global.System.Data.Metadata.Edm.RelationshipMultiplicity.Many, GetType(fincas), True)>
<Assembly: Global.System.Data.Objects.DataClasses.EdmRelationshipAttribute("asajasociosModel", "historico_entidades", "entidades", Global.System.Data.Metadata.Edm.RelationshipMultiplicity.ZeroOrOne, GetType(entidades), "historicoentidades", Global.System.Data.Metadata.Edm.RelationshipMultiplicity.Many, GetType(historicoentidades), True)>
<Assembly: Global.System.Data.Objects.DataClasses.EdmRelationshipAttribute("asajasociosModel", "historico_enumasociado", "enumeraciones", Global.System.Data.Metadata.Edm.RelationshipMultiplicity.ZeroOrOne, GetType(enumeraciones), "historicoentidades", Global.System.Data.Metadata.Edm.RelationshipMultiplicity.Many, GetType(historicoentidades), True)>
<Assembly: Global.System.Data.Objects.DataClasses.EdmRelationshipAttribute("asajasociosModel", "historico_ficheros", "ficheros", Global.System.Data.Metadata.Edm.RelationshipMultiplicity.ZeroOrOne, GetType(ficheros), "historicoentidades", Global.System.Data.Metadata.Edm.RelationshipMultiplicity.Many, GetType(historicoentidades), True)>
<Assembly: Global.System.Data.Objects.DataClasses.EdmRelationshipAttribute("asajasociosModel", "historico_tipomovimiento", "enumeraciones", Global.System.Data.Metadata.Edm.RelationshipMultiplicity.ZeroOrOne, GetType(enumeraciones), "historicoentidades", Global.System.Data.Metadata.Edm.RelationshipMultiplicity.Many, GetType(historicoentidades), True)>
<Assembly: Global.System.Data.Objects.DataClasses.EdmRelationshipAttribute("asajasociosModel", "idCausaBaja", "enumeraciones", Global.System.Data.Metadata.Edm.RelationshipMultiplicity.ZeroOrOne, GetType(enumeraciones), "entidades", Global.System.Data.Metadata.Edm.RelationshipMultiplicity.Many, GetType(entidades), True)>
<Assembly: Global.System.Data.Objects.DataClasses.EdmRelationshipAttribute("asajasociosModel", "idFormaPago", "enumeraciones", Global.System.Data.Metadata.Edm.RelationshipMultiplicity.ZeroOrOne, GetType(enumeraciones), "entidades", Global.System.Data.Metadata.Edm.RelationshipMultiplicity.Many, GetType(entidades), True)>
<Assembly: Global.System.Data.Objects.DataClasses.EdmRelationshipAttribute("asajasociosModel", "idFraccionamientoPago", "enumeraciones", Global.System.Data.Metadata.Edm.RelationshipMultiplicity.ZeroOrOne, GetType(enumeraciones), "entidades", Global.System.Data.Metadata.Edm.RelationshipMultiplicity.Many, GetType(entidades), True)>
<Assembly: Global.System.Data.Objects.DataClasses.EdmRelationshipAttribute("asajasociosModel", "idTipoDocumentoIdentidad", "enumeraciones", Global.System.Data.Metadata.Edm.RelationshipMultiplicity.ZeroOrOne, GetType(enumeraciones), "entidades", Global.System.Data.Metadata.Edm.RelationshipMultiplicity.Many, GetType(entidades), True)>
<Assembly: Global.System.Data.Objects.DataClasses.EdmRelationshipAttribute("asajasociosModel", "idTipoSocio", "enumeraciones", Global.System.Data.Metadata.Edm.RelationshipMultiplicity.ZeroOrOne, GetType(enumeraciones), "entidades", Global.System.Data.Metadata.Edm.RelationshipMultiplicity.Many, GetType(entidades), True)>
<Assembly: Global.System.Data.Objects.DataClasses.EdmRelationshipAttribute("asajasociosModel", "idUsuarioCreador", "usuarios", Global.System.Data.Metadata.Edm.RelationshipMultiplicity.ZeroOrOne, GetType(usuarios), "entidades", Global.System.Data.Metadata.Edm.RelationshipMultiplicity.Many, GetType(entidades), True)>
<Assembly: Global.System.Data.Objects.DataClasses.EdmRelationshipAttribute("asajasociosModel", "idUsuarioModificador", "usuarios", Global.System.Data.Metadata.Edm.RelationshipMultiplicity.ZeroOrOne, GetType(usuarios), "entidades", Global.System.Data.Metadata.Edm.RelationshipMultiplicity.Many, GetType(entidades), True)>
<Assembly: Global.System.Data.Objects.DataClasses.EdmRelationshipAttribute("asajasociosModel", "informacion_entidades", "entidades", Global.System.Data.Metadata.Edm.RelationshipMultiplicity.ZeroOrOne, GetType(entidades), "informacionarecibir", Global.System.Data.Metadata.Edm.RelationshipMultiplicity.Many, GetType(informacionarecibir), True)>
<Assembly: Global.System.Data.Objects.DataClasses.EdmRelationshipAttribute("asajasociosModel", "miembro_entidad", "entidades", Global.System.Data.Metadata.Edm.RelationshipMultiplicity.ZeroOrOne, GetType(entidades), "miembrosorganos", Global.System.Data.Metadata.Edm.RelationshipMultiplicity.Many, GetType(miembrosorganos), True)>
<Assembly: Global.System.Data.Objects.DataClasses.EdmRelationshipAttribute("asajasociosModel", "miembro_municipio", "municipios", Global.System.Data.Metadata.Edm.RelationshipMultiplicity.ZeroOrOne, GetType(municipios), "miembrosorganos", Global.System.Data.Metadata.Edm.RelationshipMultiplicity.Many, GetType(miembrosorganos), True)>
<Assembly: Global.System.Data.Objects.DataClasses.EdmRelationshipAttribute("asajasociosModel", "miembro_organo", "organosdirectivos", Global.System.Data.Metadata.Edm.RelationshipMultiplicity.ZeroOrOne, GetType(organosdirectivos), "miembrosorganos", Global.System.Data.Metadata.Edm.RelationshipMultiplicity.Many, GetType(miembrosorganos), True)>
<Assembly: Global.System.Data.Objects.DataClasses.EdmRelationshipAttribute("asajasociosModel", "movimientos_enumasociado", "enumeraciones", Global.System.Data.Metadata.Edm.RelationshipMultiplicity.ZeroOrOne, GetType(enumeraciones), "movimientosrecibos", Global.System.Data.Metadata.Edm.RelationshipMultiplicity.Many, GetType(movimientosrecibos), True)>
<Assembly: Global.System.Data.Objects.DataClasses.EdmRelationshipAttribute("asajasociosModel", "movimientos_recibos", "recibos", Global.System.Data.Metadata.Edm.RelationshipMultiplicity.ZeroOrOne, GetType(recibos), "movimientosrecibos", Global.System.Data.Metadata.Edm.RelationshipMultiplicity.Many, GetType(movimientosrecibos), True)>
<Assembly: Global.System.Data.Objects.DataClasses.EdmRelationshipAttribute("asajasociosModel", "movimientos_tipomovimiento", "enumeraciones", Global.System.Data.Metadata.Edm.RelationshipMultiplicity.ZeroOrOne, GetType(enumeraciones), "movimientosrecibos", Global.System.Data.Metadata.Edm.RelationshipMultiplicity.Many, GetType(movimientosrecibos), True)>
<Assembly: Global.System.Data.Objects.DataClasses.EdmRelationshipAttribute("asajasociosModel", "movimientos_usuarios", "usuarios", Global.System.Data.Metadata.Edm.RelationshipMultiplicity.ZeroOrOne, GetType(usuarios), "movimientosrecibos", Global.System.Data.Metadata.Edm.RelationshipMultiplicity.Many, GetType(movimientosrecibos), True)>
<Assembly: Global.System.Data.Objects.DataClasses.EdmRelationshipAttribute("asajasociosModel", "parametros_plantillas", "plantillas", Global.System.Data.Metadata.Edm.RelationshipMultiplicity.ZeroOrOne, GetType(plantillas), "parametrosplantillas", Global.System.Data.Metadata.Edm.RelationshipMultiplicity.Many, GetType(parametrosplantillas), True)>
<Assembly: Global.System.Data.Objects.DataClasses.EdmRelationshipAttribute("asajasociosModel", "parametros_tipos", "enumeraciones", Global.System.Data.Metadata.Edm.RelationshipMultiplicity.ZeroOrOne, GetType(enumeraciones), "parametrosplantillas", Global.System.Data.Metadata.Edm.RelationshipMultiplicity.Many, GetType(parametrosplantillas), True)>
<Assembly: Global.System.Data.Objects.DataClasses.EdmRelationshipAttribute("asajasociosModel", "plantillas_grupo", "enumeraciones", Global.System.Data.Metadata.Edm.RelationshipMultiplicity.ZeroOrOne, GetType(enumeraciones), "plantillas", Global.System.Data.Metadata.Edm.RelationshipMultiplicity.Many, GetType(plantillas), True)>
<Assembly: Global.System.Data.Objects.DataClasses.EdmRelationshipAttribute("asajasociosModel", "plantillas_tipo", "enumeraciones", Global.System.Data.Metadata.Edm.RelationshipMultiplicity.ZeroOrOne, GetType(enumeraciones), "plantillas", Global.System.Data.Metadata.Edm.RelationshipMultiplicity.Many, GetType(plantillas), True)>
<Assembly: Global.System.Data.Objects.DataClasses.EdmRelationshipAttribute("asajasociosModel", "recibos_entidades", "entidades", Global.System.Data.Metadata.Edm.RelationshipMultiplicity.ZeroOrOne, GetType(entidades), "recibos", Global.System.Data.Metadata.Edm.RelationshipMultiplicity.Many, GetType(recibos), True)>
<Assembly: Global.System.Data.Objects.DataClasses.EdmRelationshipAttribute("asajasociosModel", "recibos_series", "enumeraciones", Global.System.Data.Metadata.Edm.RelationshipMultiplicity.ZeroOrOne, GetType(enumeraciones), "recibos", Global.System.Data.Metadata.Edm.RelationshipMultiplicity.Many, GetType(recibos), True)>
<Assembly: Global.System.Data.Objects.DataClasses.EdmRelationshipAttribute("asajasociosModel", "recibos_ultimomovimiento", "enumeraciones", Global.System.Data.Metadata.Edm.RelationshipMultiplicity.ZeroOrOne, GetType(enumeraciones), "recibos", Global.System.Data.Metadata.Edm.RelationshipMultiplicity.Many, GetType(recibos), True)>


'''<summary>
'''There are no comments for asajasociosModel.historicoentidades in the schema.
'''</summary>
<EdmEntityTypeAttribute(NamespaceName:="asajasociosModel", Name:="historicoentidades"),  _
 Serializable(),  _
 DataContractAttribute(IsReference:=true)>  _
Partial Public Class historicoentidades
    Inherits EntityObject
    
    '''<summary>
    '''Create a new historicoentidades object.
    '''</summary>
    '''<param name="idhistorico">Initial value of idhistorico.</param>
    Public Shared Function Createhistoricoentidades(ByVal idhistorico As Integer) As historicoentidades
        Dim historicoentidades As New historicoentidades()
        historicoentidades.idhistorico = idhistorico
        Return historicoentidades
    End Function
    '''<summary>
    '''There are no comments for Property idhistorico in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property idhistorico() As Integer
        Get
            Return Me._idhistorico
        End Get
        Set
            If (Me._idhistorico <> value) Then
                Me.ReportPropertyChanging("idhistorico")
                Me._idhistorico = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("idhistorico")
            End If
        End Set
    End Property
    Private _idhistorico As Integer
    '''<summary>
    '''There are no comments for Property codigoentidad in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property codigoentidad() As String
        Get
            Return Me._codigoentidad
        End Get
        Set
            Me.ReportPropertyChanging("codigoentidad")
            Me._codigoentidad = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("codigoentidad")
        End Set
    End Property
    Private _codigoentidad As String
    '''<summary>
    '''There are no comments for Property idTipo in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property idTipo() As Nullable(Of Integer)
        Get
            Return Me._idTipo
        End Get
        Set
            Me.ReportPropertyChanging("idTipo")
            Me._idTipo = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("idTipo")
        End Set
    End Property
    Private _idTipo As Nullable(Of Integer)
    '''<summary>
    '''There are no comments for Property Detalle in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Detalle() As String
        Get
            Return Me._Detalle
        End Get
        Set
            Me.ReportPropertyChanging("Detalle")
            Me._Detalle = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Detalle")
        End Set
    End Property
    Private _Detalle As String
    '''<summary>
    '''There are no comments for Property Fecha in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Fecha() As Nullable(Of Date)
        Get
            Return Me._Fecha
        End Get
        Set
            Me.ReportPropertyChanging("Fecha")
            Me._Fecha = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("Fecha")
        End Set
    End Property
    Private _Fecha As Nullable(Of Date)
    '''<summary>
    '''There are no comments for Property idUsuario in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property idUsuario() As Nullable(Of Integer)
        Get
            Return Me._idUsuario
        End Get
        Set
            Me.ReportPropertyChanging("idUsuario")
            Me._idUsuario = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("idUsuario")
        End Set
    End Property
    Private _idUsuario As Nullable(Of Integer)
    '''<summary>
    '''There are no comments for Property idenumasociado in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property idenumasociado() As Nullable(Of Integer)
        Get
            Return Me._idenumasociado
        End Get
        Set
            Me.ReportPropertyChanging("idenumasociado")
            Me._idenumasociado = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("idenumasociado")
        End Set
    End Property
    Private _idenumasociado As Nullable(Of Integer)
    '''<summary>
    '''There are no comments for Property Fichero in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Fichero() As Byte()
        Get
            Return StructuralObject.GetValidValue(Me._Fichero)
        End Get
        Set
            Me.ReportPropertyChanging("Fichero")
            Me._Fichero = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Fichero")
        End Set
    End Property
    Private _Fichero As Byte()
    '''<summary>
    '''There are no comments for Property NombreFichero in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property NombreFichero() As String
        Get
            Return Me._NombreFichero
        End Get
        Set
            Me.ReportPropertyChanging("NombreFichero")
            Me._NombreFichero = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("NombreFichero")
        End Set
    End Property
    Private _NombreFichero As String
    '''<summary>
    '''There are no comments for Property idFicheroAsociado in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property idFicheroAsociado() As Nullable(Of Integer)
        Get
            Return Me._idFicheroAsociado
        End Get
        Set
            Me.ReportPropertyChanging("idFicheroAsociado")
            Me._idFicheroAsociado = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("idFicheroAsociado")
        End Set
    End Property
    Private _idFicheroAsociado As Nullable(Of Integer)
    
    '''<summary>
    '''There are no comments for entidades in the schema.
    '''</summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("asajasociosModel", "historico_entidades", "entidades")>  _
    Public Property entidades() As entidades
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of entidades)("asajasociosModel.historico_entidades", "entidades").Value
        End Get
        Set
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of entidades)("asajasociosModel.historico_entidades", "entidades").Value = value
        End Set
    End Property
    '''<summary>
    '''There are no comments for entidades in the schema.
    '''</summary>
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property entidadesReference() As EntityReference(Of entidades)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of entidades)("asajasociosModel.historico_entidades", "entidades")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of entidades)("asajasociosModel.historico_entidades", "entidades", value)
            End If
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for enumeraciones in the schema.
    '''</summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("asajasociosModel", "historico_enumasociado", "enumeraciones")>  _
    Public Property enumeraciones() As enumeraciones
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of enumeraciones)("asajasociosModel.historico_enumasociado", "enumeraciones").Value
        End Get
        Set
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of enumeraciones)("asajasociosModel.historico_enumasociado", "enumeraciones").Value = value
        End Set
    End Property
    '''<summary>
    '''There are no comments for enumeraciones in the schema.
    '''</summary>
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property enumeracionesReference() As EntityReference(Of enumeraciones)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of enumeraciones)("asajasociosModel.historico_enumasociado", "enumeraciones")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of enumeraciones)("asajasociosModel.historico_enumasociado", "enumeraciones", value)
            End If
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for enumeraciones in the schema.
    '''</summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("asajasociosModel", "historico_tipomovimiento", "enumeraciones")>  _
    Public Property enumeraciones1() As enumeraciones
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of enumeraciones)("asajasociosModel.historico_tipomovimiento", "enumeraciones").Value
        End Get
        Set
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of enumeraciones)("asajasociosModel.historico_tipomovimiento", "enumeraciones").Value = value
        End Set
    End Property
    '''<summary>
    '''There are no comments for enumeraciones in the schema.
    '''</summary>
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property enumeraciones1Reference() As EntityReference(Of enumeraciones)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of enumeraciones)("asajasociosModel.historico_tipomovimiento", "enumeraciones")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of enumeraciones)("asajasociosModel.historico_tipomovimiento", "enumeraciones", value)
            End If
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for ficheros in the schema.
    '''</summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("asajasociosModel", "historico_ficheros", "ficheros")>  _
    Public Property ficheros() As ficheros
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ficheros)("asajasociosModel.historico_ficheros", "ficheros").Value
        End Get
        Set
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ficheros)("asajasociosModel.historico_ficheros", "ficheros").Value = value
        End Set
    End Property
    '''<summary>
    '''There are no comments for ficheros in the schema.
    '''</summary>
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property ficherosReference() As EntityReference(Of ficheros)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ficheros)("asajasociosModel.historico_ficheros", "ficheros")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ficheros)("asajasociosModel.historico_ficheros", "ficheros", value)
            End If
        End Set
    End Property
    
End Class

'''<summary>
'''There are no comments for asajasociosModel.informacionarecibir in the schema.
'''</summary>
<EdmEntityTypeAttribute(NamespaceName:="asajasociosModel", Name:="informacionarecibir"),  _
 Serializable(),  _
 DataContractAttribute(IsReference:=true)>  _
Partial Public Class informacionarecibir
    Inherits EntityObject
    
    '''<summary>
    '''Create a new informacionarecibir object.
    '''</summary>
    '''<param name="idInformacion">Initial value of idInformacion.</param>
    Public Shared Function Createinformacionarecibir(ByVal idInformacion As Integer) As informacionarecibir
        Dim informacionarecibir As New informacionarecibir()
        informacionarecibir.idInformacion = idInformacion
        Return informacionarecibir
    End Function
    '''<summary>
    '''There are no comments for Property idInformacion in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property idInformacion() As Integer
        Get
            Return Me._idInformacion
        End Get
        Set
            If (Me._idInformacion <> value) Then
                Me.ReportPropertyChanging("idInformacion")
                Me._idInformacion = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("idInformacion")
            End If
        End Set
    End Property
    Private _idInformacion As Integer
    '''<summary>
    '''There are no comments for Property idTipoInformacion in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property idTipoInformacion() As Nullable(Of Integer)
        Get
            Return Me._idTipoInformacion
        End Get
        Set
            Me.ReportPropertyChanging("idTipoInformacion")
            Me._idTipoInformacion = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("idTipoInformacion")
        End Set
    End Property
    Private _idTipoInformacion As Nullable(Of Integer)
    '''<summary>
    '''There are no comments for Property CodigoEntidad in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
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
    '''There are no comments for entidades in the schema.
    '''</summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("asajasociosModel", "informacion_entidades", "entidades")>  _
    Public Property entidades() As entidades
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of entidades)("asajasociosModel.informacion_entidades", "entidades").Value
        End Get
        Set
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of entidades)("asajasociosModel.informacion_entidades", "entidades").Value = value
        End Set
    End Property
    '''<summary>
    '''There are no comments for entidades in the schema.
    '''</summary>
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property entidadesReference() As EntityReference(Of entidades)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of entidades)("asajasociosModel.informacion_entidades", "entidades")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of entidades)("asajasociosModel.informacion_entidades", "entidades", value)
            End If
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for enumeraciones in the schema.
    '''</summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("asajasociosModel", "TipoInformacion", "enumeraciones")>  _
    Public Property enumeraciones() As enumeraciones
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of enumeraciones)("asajasociosModel.TipoInformacion", "enumeraciones").Value
        End Get
        Set
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of enumeraciones)("asajasociosModel.TipoInformacion", "enumeraciones").Value = value
        End Set
    End Property
    '''<summary>
    '''There are no comments for enumeraciones in the schema.
    '''</summary>
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property enumeracionesReference() As EntityReference(Of enumeraciones)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of enumeraciones)("asajasociosModel.TipoInformacion", "enumeraciones")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of enumeraciones)("asajasociosModel.TipoInformacion", "enumeraciones", value)
            End If
        End Set
    End Property
    
End Class

'''<summary>
'''There are no comments for asajasociosModel.mensajesamoviles in the schema.
'''</summary>
<EdmEntityTypeAttribute(NamespaceName:="asajasociosModel", Name:="mensajesamoviles"),  _
 Serializable(),  _
 DataContractAttribute(IsReference:=true)>  _
Partial Public Class mensajesamoviles
    Inherits EntityObject
    
    '''<summary>
    '''Create a new mensajesamoviles object.
    '''</summary>
    '''<param name="idmensaje">Initial value of idmensaje.</param>
    Public Shared Function Createmensajesamoviles(ByVal idmensaje As Integer) As mensajesamoviles
        Dim mensajesamoviles As New mensajesamoviles()
        mensajesamoviles.idmensaje = idmensaje
        Return mensajesamoviles
    End Function
    '''<summary>
    '''There are no comments for Property idmensaje in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property idmensaje() As Integer
        Get
            Return Me._idmensaje
        End Get
        Set
            If (Me._idmensaje <> value) Then
                Me.ReportPropertyChanging("idmensaje")
                Me._idmensaje = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("idmensaje")
            End If
        End Set
    End Property
    Private _idmensaje As Integer
    '''<summary>
    '''There are no comments for Property CodigoEntidad in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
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
    '''There are no comments for Property Remitente in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Remitente() As String
        Get
            Return Me._Remitente
        End Get
        Set
            Me.ReportPropertyChanging("Remitente")
            Me._Remitente = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Remitente")
        End Set
    End Property
    Private _Remitente As String
    '''<summary>
    '''There are no comments for Property Destinatario in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Destinatario() As String
        Get
            Return Me._Destinatario
        End Get
        Set
            Me.ReportPropertyChanging("Destinatario")
            Me._Destinatario = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Destinatario")
        End Set
    End Property
    Private _Destinatario As String
    '''<summary>
    '''There are no comments for Property Asunto in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Asunto() As String
        Get
            Return Me._Asunto
        End Get
        Set
            Me.ReportPropertyChanging("Asunto")
            Me._Asunto = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Asunto")
        End Set
    End Property
    Private _Asunto As String
    '''<summary>
    '''There are no comments for Property FechaCreacion in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property FechaCreacion() As Nullable(Of Date)
        Get
            Return Me._FechaCreacion
        End Get
        Set
            Me.ReportPropertyChanging("FechaCreacion")
            Me._FechaCreacion = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("FechaCreacion")
        End Set
    End Property
    Private _FechaCreacion As Nullable(Of Date)
    '''<summary>
    '''There are no comments for Property FechaEnvio in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property FechaEnvio() As Nullable(Of Date)
        Get
            Return Me._FechaEnvio
        End Get
        Set
            Me.ReportPropertyChanging("FechaEnvio")
            Me._FechaEnvio = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("FechaEnvio")
        End Set
    End Property
    Private _FechaEnvio As Nullable(Of Date)
    '''<summary>
    '''There are no comments for Property FechaUltimoIntento in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property FechaUltimoIntento() As Nullable(Of Date)
        Get
            Return Me._FechaUltimoIntento
        End Get
        Set
            Me.ReportPropertyChanging("FechaUltimoIntento")
            Me._FechaUltimoIntento = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("FechaUltimoIntento")
        End Set
    End Property
    Private _FechaUltimoIntento As Nullable(Of Date)
    '''<summary>
    '''There are no comments for Property FechaAnulacion in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property FechaAnulacion() As Nullable(Of Date)
        Get
            Return Me._FechaAnulacion
        End Get
        Set
            Me.ReportPropertyChanging("FechaAnulacion")
            Me._FechaAnulacion = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("FechaAnulacion")
        End Set
    End Property
    Private _FechaAnulacion As Nullable(Of Date)
    '''<summary>
    '''There are no comments for Property FechaAvisoError in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property FechaAvisoError() As Nullable(Of Date)
        Get
            Return Me._FechaAvisoError
        End Get
        Set
            Me.ReportPropertyChanging("FechaAvisoError")
            Me._FechaAvisoError = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("FechaAvisoError")
        End Set
    End Property
    Private _FechaAvisoError As Nullable(Of Date)
    '''<summary>
    '''There are no comments for Property NumeroIntento in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property NumeroIntento() As Nullable(Of Integer)
        Get
            Return Me._NumeroIntento
        End Get
        Set
            Me.ReportPropertyChanging("NumeroIntento")
            Me._NumeroIntento = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("NumeroIntento")
        End Set
    End Property
    Private _NumeroIntento As Nullable(Of Integer)
    
End Class

'''<summary>
'''There are no comments for asajasociosModel.menus in the schema.
'''</summary>
<EdmEntityTypeAttribute(NamespaceName:="asajasociosModel", Name:="menus"),  _
 Serializable(),  _
 DataContractAttribute(IsReference:=true)>  _
Partial Public Class menus
    Inherits EntityObject
    
    '''<summary>
    '''Create a new menus object.
    '''</summary>
    '''<param name="idMenus">Initial value of idMenus.</param>
    Public Shared Function Createmenus(ByVal idMenus As Integer) As menus
        Dim menus As New menus()
        menus.idMenus = idMenus
        Return menus
    End Function
    '''<summary>
    '''There are no comments for Property idMenus in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property idMenus() As Integer
        Get
            Return Me._idMenus
        End Get
        Set
            If (Me._idMenus <> value) Then
                Me.ReportPropertyChanging("idMenus")
                Me._idMenus = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("idMenus")
            End If
        End Set
    End Property
    Private _idMenus As Integer
    '''<summary>
    '''There are no comments for Property Texto in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Texto() As String
        Get
            Return Me._Texto
        End Get
        Set
            Me.ReportPropertyChanging("Texto")
            Me._Texto = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Texto")
        End Set
    End Property
    Private _Texto As String
    '''<summary>
    '''There are no comments for Property Ayuda in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Ayuda() As String
        Get
            Return Me._Ayuda
        End Get
        Set
            Me.ReportPropertyChanging("Ayuda")
            Me._Ayuda = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Ayuda")
        End Set
    End Property
    Private _Ayuda As String
    '''<summary>
    '''There are no comments for Property Accion in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Accion() As String
        Get
            Return Me._Accion
        End Get
        Set
            Me.ReportPropertyChanging("Accion")
            Me._Accion = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Accion")
        End Set
    End Property
    Private _Accion As String
    '''<summary>
    '''There are no comments for Property Orden in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Orden() As Nullable(Of Integer)
        Get
            Return Me._Orden
        End Get
        Set
            Me.ReportPropertyChanging("Orden")
            Me._Orden = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("Orden")
        End Set
    End Property
    Private _Orden As Nullable(Of Integer)
    '''<summary>
    '''There are no comments for Property idMenuPadre in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property idMenuPadre() As Nullable(Of Integer)
        Get
            Return Me._idMenuPadre
        End Get
        Set
            Me.ReportPropertyChanging("idMenuPadre")
            Me._idMenuPadre = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("idMenuPadre")
        End Set
    End Property
    Private _idMenuPadre As Nullable(Of Integer)
    '''<summary>
    '''There are no comments for Property idGrupoMenu in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property idGrupoMenu() As Nullable(Of Integer)
        Get
            Return Me._idGrupoMenu
        End Get
        Set
            Me.ReportPropertyChanging("idGrupoMenu")
            Me._idGrupoMenu = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("idGrupoMenu")
        End Set
    End Property
    Private _idGrupoMenu As Nullable(Of Integer)
    
    '''<summary>
    '''There are no comments for excepcionesmenus in the schema.
    '''</summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("asajasociosModel", "excepcionesmenus_menus", "excepcionesmenus")>  _
    Public Property excepcionesmenus() As EntityCollection(Of excepcionesmenus)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of excepcionesmenus)("asajasociosModel.excepcionesmenus_menus", "excepcionesmenus")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of excepcionesmenus)("asajasociosModel.excepcionesmenus_menus", "excepcionesmenus", value)
            End If
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for gruposmenus in the schema.
    '''</summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("asajasociosModel", "Menus_GruposMenus", "gruposmenus")>  _
    Public Property gruposmenus() As gruposmenus
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of gruposmenus)("asajasociosModel.Menus_GruposMenus", "gruposmenus").Value
        End Get
        Set
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of gruposmenus)("asajasociosModel.Menus_GruposMenus", "gruposmenus").Value = value
        End Set
    End Property
    '''<summary>
    '''There are no comments for gruposmenus in the schema.
    '''</summary>
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property gruposmenusReference() As EntityReference(Of gruposmenus)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of gruposmenus)("asajasociosModel.Menus_GruposMenus", "gruposmenus")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of gruposmenus)("asajasociosModel.Menus_GruposMenus", "gruposmenus", value)
            End If
        End Set
    End Property
    
End Class
