' Maps four tables to entity classes that the change tracker of System.Data.Objects can follow:
' members of organs, module records, receipt movements and municipalities. Each class inherits
' EntityObject and offers a shared Create method that builds an instance and sets only its key
' property. Every scalar setter surrounds its field write with ReportPropertyChanging and
' ReportPropertyChanged, so the tracker and any PropertyChanged listener see each change.
' Navigation properties keep no field of their own: they pass through the entity's
' RelationshipManager, using association names that must match the model exactly. The same
' association string appears on both ends, as with "asajasociosModel.miembro_municipio" in
' miembrosorganos and municipios.
Imports System.ComponentModel
Imports System.Data.Objects
Imports System.Data.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

#Region "Entities"

#Region "miembrosorganos"
''' <summary>
''' No Metadata Documentation available.
''' </summary>
<EdmEntityTypeAttribute(NamespaceName:="asajasociosModel", Name:="miembrosorganos"),  _
 Serializable(),  _
 DataContract(IsReference:=true)> _
Public Class miembrosorganos
    Inherits EntityObject
	#Region "Factory Method"
	
	''' <summary>
    ''' Create a new miembrosorganos object.
    ''' </summary>
    ''' <param name="idmiembro">Initial value of idmiembro.</param>
    Public Shared Function Createmiembrosorganos(ByVal idmiembro As Global.System.Int32) As miembrosorganos
        ' Only the key is set here; every other property keeps its type default (Nothing for
        ' strings and nullables) until assigned.
        Dim miembrosorganos As New miembrosorganos()
        ' Assignment goes through the property, not the field, so the equality guard applies:
        ' Createmiembrosorganos(0) matches the field's default of 0 and raises no notifications at
        ' all.
        miembrosorganos.idmiembro = idmiembro
        Return miembrosorganos
    End Function

    #End Region
    #Region "Primitive Properties"

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false), DataMemberAttribute()>  _
    Public Property idmiembro() As Global.System.Int32
        Get
            Return Me._idmiembro
        End Get
        Set (ByVal value As Global.System.Int32)
            ' Key setters skip work when the value is unchanged. Without this guard, re-assigning
            ' the same key to an entity the context already tracks beyond the Added state would
            ' still call ReportPropertyChanging, and the tracker rejects key edits in that state.
            If (Me._idmiembro <> value) Then
                ' Must come before the field write so the tracker can record the original value;
                ' reversing the two calls would store the new value as the original.
                Me.ReportPropertyChanging("idmiembro")
                ' The Int32 overload of SetValidValue returns the value unchanged; it is called
                ' for uniformity with the string overloads, which do validate.
                Me._idmiembro = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value)
                ' After the write, the tracker marks idmiembro as modified and PropertyChanged is
                ' raised for data-bound listeners.
                Me.ReportPropertyChanged("idmiembro")
            End If
        End Set
    End Property
    ''' <summary>
    ''' Backing field for the entity key; it stays 0 until a setter or the factory assigns another
    ''' value.
    ''' </summary>
    Private _idmiembro As Global.System.Int32

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), DataMemberAttribute()>  _
    Public Property idorgano() As Global.System.Nullable(Of Global.System.Int32)
        Get
            Return Me._idorgano
        End Get
        Set (ByVal value As Global.System.Nullable(Of Global.System.Int32))
            ' Unlike the key setter, there is no equality check, so assigning the value already
            ' held still raises both notifications.
            Me.ReportPropertyChanging("idorgano")
            ' For Nullable(Of Int32), SetValidValue passes the value through as-is; Nothing is
            ' stored as "no value" and maps to a database null, as IsNullable:=true allows.
            Me._idorgano = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("idorgano")
        End Set
    End Property
    ''' <summary>
    ''' Holds the organ id as a plain nullable number; the organosdirectivos navigation below is
    ''' reached through the relationship manager, not through this field.
    ''' </summary>
    Private _idorgano As Global.System.Nullable(Of Global.System.Int32)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), DataMemberAttribute()>  _
    Public Property CodigoEntidad() As Global.System.String
        Get
            Return Me._CodigoEntidad
        End Get
        Set (ByVal value As Global.System.String)
            Me.ReportPropertyChanging("CodigoEntidad")
            ' The second argument, true, lets Nothing through; with false, SetValidValue throws a
            ' ConstraintException for Nothing, as the municipios key setter shows.
            Me._CodigoEntidad = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("CodigoEntidad")
        End Set
    End Property
    Private _CodigoEntidad As Global.System.String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), DataMemberAttribute()>  _
    Public Property FechaAlta() As Global.System.Nullable(Of Global.System.DateTime)
        Get
            Return Me._FechaAlta
        End Get
        Set (ByVal value As Global.System.Nullable(Of Global.System.DateTime))
            Me.ReportPropertyChanging("FechaAlta")
            ' Nullable dates pass through unchanged, so Nothing is a valid "no start date" state.
            Me._FechaAlta = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("FechaAlta")
        End Set
    End Property
    Private _FechaAlta As Global.System.Nullable(Of Global.System.DateTime)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), DataMemberAttribute()>  _
    Public Property FechaBaja() As Global.System.Nullable(Of Global.System.DateTime)
        Get
            Return Me._FechaBaja
        End Get
        Set (ByVal value As Global.System.Nullable(Of Global.System.DateTime))
            Me.ReportPropertyChanging("FechaBaja")
            ' No rule ties FechaBaja to FechaAlta here; a value earlier than FechaAlta is stored
            ' without complaint.
            Me._FechaBaja = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("FechaBaja")
        End Set
    End Property
    Private _FechaBaja As Global.System.Nullable(Of Global.System.DateTime)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), DataMemberAttribute()>  _
    Public Property Cargo() As Global.System.String
        Get
            Return Me._Cargo
        End Get
        Set (ByVal value As Global.System.String)
            Me.ReportPropertyChanging("Cargo")
            ' The string is kept exactly as given, with no trimming or length check in this
            ' setter.
            Me._Cargo = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Cargo")
        End Set
    End Property
    Private _Cargo As Global.System.String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), DataMemberAttribute()>  _
    Public Property CodigoMunicipio() As Global.System.String
        Get
            Return Me._CodigoMunicipio
        End Get
        Set (ByVal value As Global.System.String)
            Me.ReportPropertyChanging("CodigoMunicipio")
            ' Sets only the scalar code; the municipios navigation is read through the
            ' relationship manager and is not updated by this assignment.
            Me._CodigoMunicipio = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("CodigoMunicipio")
        End Set
    End Property
    Private _CodigoMunicipio As Global.System.String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), DataMemberAttribute()>  _
    Public Property Observaciones() As Global.System.String
        Get
            Return Me._Observaciones
        End Get
        Set (ByVal value As Global.System.String)
            Me.ReportPropertyChanging("Observaciones")
            ' Nothing is accepted, so an empty note and a missing note are both possible stored
            ' states (Nothing versus "").
            Me._Observaciones = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Observaciones")
        End Set
    End Property
    Private _Observaciones As Global.System.String
	
	#End Region
	#Region "Navigation Properties"
	
	''' <summary>
	''' No Metadata Documentation available.
	''' </summary>
	<XmlIgnoreAttribute(),  _
	 SoapIgnoreAttribute(),  _
	 DataMemberAttribute(),  _
	 EdmRelationshipNavigationPropertyAttribute("asajasociosModel", "miembro_entidad", "entidades")>  _
	Public Property entidades() As entidades
		Get
			' Returns the related entity held in the EntityReference, or Nothing when none is
			' attached or it has not yet been loaded into the context.
			Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of entidades)("asajasociosModel.miembro_entidad", "entidades").Value
		End Get
		Set
			' Assigning Value changes the relationship itself, and the tracker fixes up the other
			' end; assigning Nothing removes the current relationship.
			CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of entidades)("asajasociosModel.miembro_entidad", "entidades").Value = value
		End Set
	End Property
	
	''' <summary>
	''' No Metadata Documentation available.
	''' </summary>
	<BrowsableAttribute(false),  _
	 DataMemberAttribute()>  _
	Public Property entidadesReference() As EntityReference(Of entidades)
		Get
			' Exposes the EntityReference object itself, for callers that need Load, IsLoaded or
			' EntityKey rather than the related entity.
			Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of entidades)("asajasociosModel.miembro_entidad", "entidades")
	    End Get
		Set
			' Nothing is ignored, so deserializing a payload without this member leaves the
			' reference the relationship manager already holds.
			If (value IsNot Nothing) Then
				' Attaches a reference object that arrived through the DataContract serializer to
				' this entity's relationship manager, under the same association and role names
				' the getter uses.
				CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of entidades)("asajasociosModel.miembro_entidad", "entidades", value)
			End If
	    End Set
	End Property

	''' <summary>
	''' No Metadata Documentation available.
	''' </summary>
	<XmlIgnoreAttribute(),  _
	 SoapIgnoreAttribute(),  _
	 DataMemberAttribute(),  _
	 EdmRelationshipNavigationPropertyAttribute("asajasociosModel", "miembro_municipio", "municipios")>  _
	Public Property municipios() As municipios
		Get
			' Same association as the miembrosorganos collection on municipios, seen from the
			' member's end; both strings must stay identical for the two sides to meet.
			Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of municipios)("asajasociosModel.miembro_municipio", "municipios").Value
		End Get
		Set
			' Setting a municipality here also puts this member into that municipality's
			' miembrosorganos collection through relationship fix-up.
			CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of municipios)("asajasociosModel.miembro_municipio", "municipios").Value = value
		End Set
	End Property
	
	''' <summary>
	''' No Metadata Documentation available.
	''' </summary>
	<BrowsableAttribute(false),  _
	 DataMemberAttribute()>  _
	Public Property municipiosReference() As EntityReference(Of municipios)
		Get
			' Browsable(false) hides this from property grids and designers, while DataMember
			' still carries it through DataContract serialization.
			Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of municipios)("asajasociosModel.miembro_municipio", "municipios")
	    End Get
		Set
			If (value IsNot Nothing) Then
				' Only non-Nothing values are adopted, for the same reason as entidadesReference.
				CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of municipios)("asajasociosModel.miembro_municipio", "municipios", value)
			End If
	    End Set
	End Property

	''' <summary>
	''' No Metadata Documentation available.
	''' </summary>
	<XmlIgnoreAttribute(),  _
	 SoapIgnoreAttribute(),  _
	 DataMemberAttribute(),  _
	 EdmRelationshipNavigationPropertyAttribute("asajasociosModel", "miembro_organo", "organosdirectivos")>  _
	Public Property organosdirectivos() As organosdirectivos
		Get
			' Reads the organ over the "miembro_organo" association; XmlIgnore and SoapIgnore keep
			' XML and SOAP serializers from walking into the related graph.
			Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of organosdirectivos)("asajasociosModel.miembro_organo", "organosdirectivos").Value
		End Get
		Set
			' Replacing the organ re-points this member's relationship; the idorgano scalar is a
			' separate field and is not written by this setter.
			CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of organosdirectivos)("asajasociosModel.miembro_organo", "organosdirectivos").Value = value
		End Set
	End Property
	
	''' <summary>
	''' No Metadata Documentation available.
	''' </summary>
	<BrowsableAttribute(false),  _
	 DataMemberAttribute()>  _
	Public Property organosdirectivosReference() As EntityReference(Of organosdirectivos)
		Get
			' Gives access to the reference object for explicit loading of the related organ.
			Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of organosdirectivos)("asajasociosModel.miembro_organo", "organosdirectivos")
	    End Get
		Set
			If (value IsNot Nothing) Then
				' Adopts a deserialized reference; a Nothing value changes nothing.
				CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of organosdirectivos)("asajasociosModel.miembro_organo", "organosdirectivos", value)
			End If
	    End Set
	End Property

    #End Region
End Class

#End Region

#Region "moduleinfo"
''' <summary>
''' No Metadata Documentation available.
''' </summary>
<EdmEntityTypeAttribute(NamespaceName:="asajasociosModel", Name:="moduleinfo"),  _
 Serializable(),  _
 DataContract(IsReference:=true)> _
Public Class moduleinfo
    Inherits EntityObject
	#Region "Factory Method"
	
	''' <summary>
    ''' Create a new moduleinfo object.
    ''' </summary>
    ''' <param name="id">Initial value of ID.</param>
    Public Shared Function Createmoduleinfo(ByVal id As Global.System.Int32) As moduleinfo
        ' The factory assigns only ID; Version, Name, AssemblyFileName, IsMain and
        ' OptimisticLockField start as Nothing.
        Dim moduleinfo As New moduleinfo()
        ' Createmoduleinfo(0) matches the field default, so the key setter's guard skips both
        ' notifications.
        moduleinfo.ID = id
        Return moduleinfo
    End Function

    #End Region
    #Region "Primitive Properties"

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false), DataMemberAttribute()>  _
    Public Property ID() As Global.System.Int32
        Get
            Return Me._ID
        End Get
        Set (ByVal value As Global.System.Int32)
            ' Same guard as the other key setters: no notifications when the key is unchanged,
            ' which avoids the tracker's rejection of key edits on tracked entities.
            If (Me._ID <> value) Then
                Me.ReportPropertyChanging("ID")
                ' For Int32 the value is returned unchanged.
                Me._ID = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    ''' <summary>
    ''' Entity key of the module row; 0 until assigned.
    ''' </summary>
    Private _ID As Global.System.Int32

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), DataMemberAttribute()>  _
    Public Property Version() As Global.System.String
        Get
            Return Me._Version
        End Get
        Set (ByVal value As Global.System.String)
            Me.ReportPropertyChanging("Version")
            ' Version is kept as free text; nothing here parses or compares it.
            Me._Version = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Version")
        End Set
    End Property
    Private _Version As Global.System.String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), DataMemberAttribute()>  _
    Public Property Name() As Global.System.String
        Get
            Return Me._Name
        End Get
        Set (ByVal value As Global.System.String)
            Me.ReportPropertyChanging("Name")
            ' Nothing is allowed, since the flag passed is true.
            Me._Name = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Name")
        End Set
    End Property
    Private _Name As Global.System.String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), DataMemberAttribute()>  _
    Public Property AssemblyFileName() As Global.System.String
        Get
            Return Me._AssemblyFileName
        End Get
        Set (ByVal value As Global.System.String)
            Me.ReportPropertyChanging("AssemblyFileName")
            ' Holds a file name only as a string; this class neither opens nor checks the file.
            Me._AssemblyFileName = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("AssemblyFileName")
        End Set
    End Property
    Private _AssemblyFileName As Global.System.String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), DataMemberAttribute()>  _
    Public Property IsMain() As Global.System.Nullable(Of Global.System.Boolean)
        Get
            Return Me._IsMain
        End Get
        Set (ByVal value As Global.System.Nullable(Of Global.System.Boolean))
            Me.ReportPropertyChanging("IsMain")
            ' Three states are possible: True, False, or Nothing when the value is unknown or
            ' unset.
            Me._IsMain = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("IsMain")
        End Set
    End Property
    Private _IsMain As Global.System.Nullable(Of Global.System.Boolean)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), DataMemberAttribute()>  _
    Public Property OptimisticLockField() As Global.System.Nullable(Of Global.System.Int32)
        Get
            Return Me._OptimisticLockField
        End Get
        Set (ByVal value As Global.System.Nullable(Of Global.System.Int32))
            Me.ReportPropertyChanging("OptimisticLockField")
            ' The value is written like any other nullable property, with no comparison or
            ' increment in this setter.
            Me._OptimisticLockField = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("OptimisticLockField")
        End Set
    End Property
    ''' <summary>
    ''' Backing field; Nothing until assigned, which is not the same as 0.
    ''' </summary>
    Private _OptimisticLockField As Global.System.Nullable(Of Global.System.Int32)

    #End Region
End Class

#End Region

#Region "movimientosrecibos"
''' <summary>
''' No Metadata Documentation available.
''' </summary>
<EdmEntityTypeAttribute(NamespaceName:="asajasociosModel", Name:="movimientosrecibos"),  _
 Serializable(),  _
 DataContract(IsReference:=true)> _
Public Class movimientosrecibos
    Inherits EntityObject
	#Region "Factory Method"
	
	''' <summary>
    ''' Create a new movimientosrecibos object.
    ''' </summary>
    ''' <param name="idmovimiento">Initial value of idmovimiento.</param>
    Public Shared Function Createmovimientosrecibos(ByVal idmovimiento As Global.System.Int32) As movimientosrecibos
        ' Only idmovimiento is set; every other column, including idUsuario and idFicheroAsociado,
        ' starts as Nothing.
        Dim movimientosrecibos As New movimientosrecibos()
        ' Going through the property means Createmovimientosrecibos(0) raises no change
        ' notifications, because the guard sees 0 = 0.
        movimientosrecibos.idmovimiento = idmovimiento
        Return movimientosrecibos
    End Function

    #End Region
    #Region "Primitive Properties"

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false), DataMemberAttribute()>  _
    Public Property idmovimiento() As Global.System.Int32
        Get
            Return Me._idmovimiento
        End Get
        Set (ByVal value As Global.System.Int32)
            ' The guard keeps re-assigning the same key from reaching the tracker's key-change
            ' check.
            If (Me._idmovimiento <> value) Then
                Me.ReportPropertyChanging("idmovimiento")
                ' The Int32 overload returns its argument unchanged.
                Me._idmovimiento = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("idmovimiento")
            End If
        End Set
    End Property
    ''' <summary>
    ''' Entity key field; defaults to 0.
    ''' </summary>
    Private _idmovimiento As Global.System.Int32

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), DataMemberAttribute()>  _
    Public Property CodigoRecibo() As Global.System.String
        Get
            Return Me._CodigoRecibo
        End Get
        Set (ByVal value As Global.System.String)
            Me.ReportPropertyChanging("CodigoRecibo")
            ' Nothing is accepted; this scalar is stored independently of the recibos navigation
            ' below.
            Me._CodigoRecibo = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("CodigoRecibo")
        End Set
    End Property
    Private _CodigoRecibo As Global.System.String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), DataMemberAttribute()>  _
    Public Property idTipoMovimiento() As Global.System.Nullable(Of Global.System.Int32)
        Get
            Return Me._idTipoMovimiento
        End Get
        Set (ByVal value As Global.System.Nullable(Of Global.System.Int32))
            Me.ReportPropertyChanging("idTipoMovimiento")
            ' Writing this number does not move the enumeraciones1 navigation; the two are kept by
            ' separate code paths.
            Me._idTipoMovimiento = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("idTipoMovimiento")
        End Set
    End Property
    Private _idTipoMovimiento As Global.System.Nullable(Of Global.System.Int32)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), DataMemberAttribute()>  _
    Public Property Detalles() As Global.System.String
        Get
            Return Me._Detalles
        End Get
        Set (ByVal value As Global.System.String)
            Me.ReportPropertyChanging("Detalles")
            ' Any string, including Nothing, is stored as given.
            Me._Detalles = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Detalles")
        End Set
    End Property
    Private _Detalles As Global.System.String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), DataMemberAttribute()>  _
    Public Property FechaMovimiento() As Global.System.Nullable(Of Global.System.DateTime)
        Get
            Return Me._FechaMovimiento
        End Get
        Set (ByVal value As Global.System.Nullable(Of Global.System.DateTime))
            Me.ReportPropertyChanging("FechaMovimiento")
            ' Dates are stored as given, with no check against FechaValor.
            Me._FechaMovimiento = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("FechaMovimiento")
        End Set
    End Property
    Private _FechaMovimiento As Global.System.Nullable(Of Global.System.DateTime)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), DataMemberAttribute()>  _
    Public Property FechaValor() As Global.System.Nullable(Of Global.System.DateTime)
        Get
            Return Me._FechaValor
        End Get
        Set (ByVal value As Global.System.Nullable(Of Global.System.DateTime))
            Me.ReportPropertyChanging("FechaValor")
            ' Nullable date passed through unchanged; Nothing means no value date.
            Me._FechaValor = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("FechaValor")
        End Set
    End Property
    Private _FechaValor As Global.System.Nullable(Of Global.System.DateTime)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), DataMemberAttribute()>  _
    Public Property Observaciones() As Global.System.String
        Get
            Return Me._Observaciones
        End Get
        Set (ByVal value As Global.System.String)
            Me.ReportPropertyChanging("Observaciones")
            ' Nothing allowed, as the true flag shows.
            Me._Observaciones = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Observaciones")
        End Set
    End Property
    Private _Observaciones As Global.System.String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), DataMemberAttribute()>  _
    Public Property idUsuario() As Global.System.Nullable(Of Global.System.Int32)
        Get
            Return Me._idUsuario
        End Get
        Set (ByVal value As Global.System.Nullable(Of Global.System.Int32))
            Me.ReportPropertyChanging("idUsuario")
            ' Writing this id does not change the usuarios navigation property.
            Me._idUsuario = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("idUsuario")
        End Set
    End Property
    Private _idUsuario As Global.System.Nullable(Of Global.System.Int32)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), DataMemberAttribute()>  _
    Public Property idenumasociado() As Global.System.Nullable(Of Global.System.Int32)
        Get
            Return Me._idenumasociado
        End Get
        Set (ByVal value As Global.System.Nullable(Of Global.System.Int32))
            Me.ReportPropertyChanging("idenumasociado")
            ' Stored independently of the enumeraciones navigation that uses the
            ' "movimientos_enumasociado" association.
            Me._idenumasociado = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("idenumasociado")
        End Set
    End Property
    Private _idenumasociado As Global.System.Nullable(Of Global.System.Int32)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), DataMemberAttribute()>  _
    Public Property idFicheroAsociado() As Global.System.Nullable(Of Global.System.Int32)
        Get
            Return Me._idFicheroAsociado
        End Get
        Set (ByVal value As Global.System.Nullable(Of Global.System.Int32))
            Me.ReportPropertyChanging("idFicheroAsociado")
            ' Plain nullable id; no related entity is loaded or checked by this setter.
            Me._idFicheroAsociado = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("idFicheroAsociado")
        End Set
    End Property
    ''' <summary>
    ''' Backing field; Nothing until assigned.
    ''' </summary>
    Private _idFicheroAsociado As Global.System.Nullable(Of Global.System.Int32)

    #End Region
	#Region "Navigation Properties"
	
	''' <summary>
	''' No Metadata Documentation available.
	''' </summary>
	<XmlIgnoreAttribute(),  _
	 SoapIgnoreAttribute(),  _
	 DataMemberAttribute(),  _
	 EdmRelationshipNavigationPropertyAttribute("asajasociosModel", "movimientos_enumasociado", "enumeraciones")>  _
	Public Property enumeraciones() As enumeraciones
		Get
			' One of two navigations to enumeraciones; only the association name
			' "movimientos_enumasociado" sets it apart from enumeraciones1.
			Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of enumeraciones)("asajasociosModel.movimientos_enumasociado", "enumeraciones").Value
		End Get
		Set
			' Assigning here changes the "movimientos_enumasociado" relationship only; the one
			' behind enumeraciones1 is untouched.
			CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of enumeraciones)("asajasociosModel.movimientos_enumasociado", "enumeraciones").Value = value
		End Set
	End Property
	
	''' <summary>
	''' No Metadata Documentation available.
	''' </summary>
	<BrowsableAttribute(false),  _
	 DataMemberAttribute()>  _
	Public Property enumeracionesReference() As EntityReference(Of enumeraciones)
		Get
			' Returns the reference object for this association, for Load or EntityKey access.
			Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of enumeraciones)("asajasociosModel.movimientos_enumasociado", "enumeraciones")
	    End Get
		Set
			If (value IsNot Nothing) Then
				' Adopts a deserialized reference; Nothing leaves the current one in place.
				CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of enumeraciones)("asajasociosModel.movimientos_enumasociado", "enumeraciones", value)
			End If
	    End Set
	End Property

	''' <summary>
	''' No Metadata Documentation available.
	''' </summary>
	<XmlIgnoreAttribute(),  _
	 SoapIgnoreAttribute(),  _
	 DataMemberAttribute(),  _
	 EdmRelationshipNavigationPropertyAttribute("asajasociosModel", "movimientos_tipomovimiento", "enumeraciones")>  _
	Public Property enumeraciones1() As enumeraciones
		Get
			' Same target type as enumeraciones but over "movimientos_tipomovimiento"; swapping
			' the two association strings would bind each property to the other relationship.
			Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of enumeraciones)("asajasociosModel.movimientos_tipomovimiento", "enumeraciones").Value
		End Get
		Set
			' Re-points only the "movimientos_tipomovimiento" relationship.
			CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of enumeraciones)("asajasociosModel.movimientos_tipomovimiento", "enumeraciones").Value = value
		End Set
	End Property
	
	''' <summary>
	''' No Metadata Documentation available.
	''' </summary>
	<BrowsableAttribute(false),  _
	 DataMemberAttribute()>  _
	Public Property enumeraciones1Reference() As EntityReference(Of enumeraciones)
		Get
			' Reference object for the second enumeraciones relationship, needed because both
			' navigations return the same type.
			Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of enumeraciones)("asajasociosModel.movimientos_tipomovimiento", "enumeraciones")
	    End Get
		Set
			If (value IsNot Nothing) Then
				' Adopts a deserialized reference for this association only when it is not
				' Nothing.
				CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of enumeraciones)("asajasociosModel.movimientos_tipomovimiento", "enumeraciones", value)
			End If
	    End Set
	End Property

	''' <summary>
	''' No Metadata Documentation available.
	''' </summary>
	<XmlIgnoreAttribute(),  _
	 SoapIgnoreAttribute(),  _
	 DataMemberAttribute(),  _
	 EdmRelationshipNavigationPropertyAttribute("asajasociosModel", "movimientos_recibos", "recibos")>  _
	Public Property recibos() As recibos
		Get
			' Returns the related receipt over "movimientos_recibos", or Nothing when none is
			' attached or loaded.
			Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of recibos)("asajasociosModel.movimientos_recibos", "recibos").Value
		End Get
		Set
			' Relationship fix-up on assignment also updates the receipt's side of this
			' association.
			CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of recibos)("asajasociosModel.movimientos_recibos", "recibos").Value = value
		End Set
	End Property
	
	''' <summary>
	''' No Metadata Documentation available.
	''' </summary>
	<BrowsableAttribute(false),  _
	 DataMemberAttribute()>  _
	Public Property recibosReference() As EntityReference(Of recibos)
		Get
			' Exposes the reference for explicit loading of the receipt.
			Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of recibos)("asajasociosModel.movimientos_recibos", "recibos")
	    End Get
		Set
			If (value IsNot Nothing) Then
				' Nothing is ignored, so a payload without this member keeps the existing
				' reference.
				CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of recibos)("asajasociosModel.movimientos_recibos", "recibos", value)
			End If
	    End Set
	End Property

	''' <summary>
	''' No Metadata Documentation available.
	''' </summary>
	<XmlIgnoreAttribute(),  _
	 SoapIgnoreAttribute(),  _
	 DataMemberAttribute(),  _
	 EdmRelationshipNavigationPropertyAttribute("asajasociosModel", "movimientos_usuarios", "usuarios")>  _
	Public Property usuarios() As usuarios
		Get
			' Reads the user over "movimientos_usuarios"; Nothing when no user is attached or
			' loaded.
			Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of usuarios)("asajasociosModel.movimientos_usuarios", "usuarios").Value
		End Get
		Set
			' Assigning Nothing removes the relationship; the idUsuario scalar is a separate
			' field.
			CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of usuarios)("asajasociosModel.movimientos_usuarios", "usuarios").Value = value
		End Set
	End Property
	
	''' <summary>
	''' No Metadata Documentation available.
	''' </summary>
	<BrowsableAttribute(false),  _
	 DataMemberAttribute()>  _
	Public Property usuariosReference() As EntityReference(Of usuarios)
		Get
			' Reference object for the user relationship.
			Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of usuarios)("asajasociosModel.movimientos_usuarios", "usuarios")
	    End Get
		Set
			If (value IsNot Nothing) Then
				' Adopts a deserialized reference; Nothing changes nothing.
				CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of usuarios)("asajasociosModel.movimientos_usuarios", "usuarios", value)
			End If
	    End Set
	End Property

    #End Region
End Class

#End Region

#Region "municipios"
''' <summary>
''' No Metadata Documentation available.
''' </summary>
<EdmEntityTypeAttribute(NamespaceName:="asajasociosModel", Name:="municipios"),  _
 Serializable(),  _
 DataContract(IsReference:=true)> _
Public Class municipios
    Inherits EntityObject
	#Region "Factory Method"
	
	''' <summary>
    ''' Create a new municipios object.
    ''' </summary>
    ''' <param name="codigoMunicipio">Initial value of CodigoMunicipio.</param>
    Public Shared Function Createmunicipios(ByVal codigoMunicipio As Global.System.String) As municipios
        ' The key here is a string, so the factory's argument goes through the string key setter
        ' with its stricter null rule.
        Dim municipios As New municipios()
        ' Createmunicipios(Nothing) or Createmunicipios("") both leave the key as Nothing: VB
        ' string comparison treats Nothing and "" as equal, so the guard skips the setter body and
        ' no exception is raised.
        municipios.CodigoMunicipio = codigoMunicipio
        Return municipios
    End Function

    #End Region
    #Region "Primitive Properties"

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false), DataMemberAttribute()>  _
    Public Property CodigoMunicipio() As Global.System.String
        Get
            Return Me._CodigoMunicipio
        End Get
        Set (ByVal value As Global.System.String)
            ' VB's <> on strings treats Nothing as "", so for example changing "A" to Nothing
            ' passes this check and reaches SetValidValue, while Nothing to "" does not.
            If (Me._CodigoMunicipio <> value) Then
                Me.ReportPropertyChanging("CodigoMunicipio")
                ' The false argument makes SetValidValue throw a ConstraintException for Nothing,
                ' matching IsNullable:=false on this key.
                Me._CodigoMunicipio = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, false)
                Me.ReportPropertyChanged("CodigoMunicipio")
            End If
        End Set
    End Property
    ''' <summary>
    ''' Starts as Nothing, so a new instance has no usable key until a non-empty code is assigned.
    ''' </summary>
    Private _CodigoMunicipio As Global.System.String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), DataMemberAttribute()>  _
    Public Property CodigoComarca() As Global.System.String
        Get
            Return Me._CodigoComarca
        End Get
        Set (ByVal value As Global.System.String)
            Me.ReportPropertyChanging("CodigoComarca")
            ' Non-key strings accept Nothing because true is passed.
            Me._CodigoComarca = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("CodigoComarca")
        End Set
    End Property
    Private _CodigoComarca As Global.System.String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), DataMemberAttribute()>  _
    Public Property CodigoProvincia() As Global.System.String
        Get
            Return Me._CodigoProvincia
        End Get
        Set (ByVal value As Global.System.String)
            Me.ReportPropertyChanging("CodigoProvincia")
            ' No format or length check is made on the province code here.
            Me._CodigoProvincia = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("CodigoProvincia")
        End Set
    End Property
    Private _CodigoProvincia As Global.System.String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), DataMemberAttribute()>  _
    Public Property Nombre() As Global.System.String
        Get
            Return Me._Nombre
        End Get
        Set (ByVal value As Global.System.String)
            Me.ReportPropertyChanging("Nombre")
            ' Stored exactly as given.
            Me._Nombre = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Nombre")
        End Set
    End Property
    Private _Nombre As Global.System.String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), DataMemberAttribute()>  _
    Public Property DC() As Global.System.String
        Get
            Return Me._DC
        End Get
        Set (ByVal value As Global.System.String)
            Me.ReportPropertyChanging("DC")
            ' Accepts Nothing; the value is not computed or checked against the other codes in
            ' this class.
            Me._DC = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("DC")
        End Set
    End Property
    Private _DC As Global.System.String
	
	#End Region
	#Region "Navigation Properties"
	
	''' <summary>
	''' No Metadata Documentation available.
	''' </summary>
	<XmlIgnoreAttribute(),  _
	 SoapIgnoreAttribute(),  _
	 DataMemberAttribute(),  _
	 EdmRelationshipNavigationPropertyAttribute("asajasociosModel", "CodigoMunicipio", "codigospostales")>  _
	Public Property codigospostales() As EntityCollection(Of codigospostales)
		Get
			' GetRelatedCollection returns the EntityCollection for this association, creating it
			' on first access, so the result is an empty collection rather than Nothing before any
			' load.
			Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of codigospostales)("asajasociosModel.CodigoMunicipio", "codigospostales")
	    End Get
		Set
			' Only non-Nothing collections are adopted, so deserializing without this member keeps
			' the existing collection.
			If (value IsNot Nothing) Then
				' Attaches a collection that came through the DataContract serializer under the
				' "asajasociosModel.CodigoMunicipio" association.
				CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of codigospostales)("asajasociosModel.CodigoMunicipio", "codigospostales", value)
			End If
	    End Set
	End Property

	''' <summary>
	''' No Metadata Documentation available.
	''' </summary>
	<XmlIgnoreAttribute(),  _
	 SoapIgnoreAttribute(),  _
	 DataMemberAttribute(),  _
	 EdmRelationshipNavigationPropertyAttribute("asajasociosModel", "fincas_municipios", "fincas")>  _
	Public Property fincas() As EntityCollection(Of fincas)
		Get
			' Collection over "fincas_municipios"; it stays empty until the related rows are
			' loaded or added.
			Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of fincas)("asajasociosModel.fincas_municipios", "fincas")
	    End Get
		Set
			If (value IsNot Nothing) Then
				' Adopts a deserialized collection for "fincas_municipios"; Nothing is ignored.
				CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of fincas)("asajasociosModel.fincas_municipios", "fincas", value)
			End If
	    End Set
	End Property

	''' <summary>
	''' No Metadata Documentation available.
	''' </summary>
	<XmlIgnoreAttribute(),  _
	 SoapIgnoreAttribute(),  _
	 DataMemberAttribute(),  _
	 EdmRelationshipNavigationPropertyAttribute("asajasociosModel", "miembro_municipio", "miembrosorganos")>  _
	Public Property miembrosorganos() As EntityCollection(Of miembrosorganos)
		Get
			' The many end of "miembro_municipio": adding a member here has the same effect as
			' setting that member's municipios property, through relationship fix-up.
			Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of miembrosorganos)("asajasociosModel.miembro_municipio", "miembrosorganos")
	    End Get
		Set
			If (value IsNot Nothing) Then
				' Adopts a deserialized collection of members; Nothing leaves the current
				' collection in place.
				CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of miembrosorganos)("asajasociosModel.miembro_municipio", "miembrosorganos", value)
			End If
	    End Set
	End Property

    #End Region
End Class

#End Region

#End Region
