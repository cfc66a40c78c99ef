Imports System.ComponentModel
Imports System.Data.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization


''' <summary>
''' Entity for the bancos table, keyed by Codigo. IsReference on the data contract makes the
''' serializer keep one copy per object, so graphs that point back to an entity can be written
''' without looping.
''' </summary>
<EdmEntityTypeAttribute(NamespaceName:="asajasociosModel", Name:="bancos"),  _
 SerializableAttribute(),  _
 DataContractAttribute(IsReference:=true)>  _
Public Class bancos
	Inherits EntityObject
	'''<summary>
	'''Crear un nuevo objeto bancos
	'''</summary>
	'''<param name="codigo">Valor inicial de la propiedad Codigo</param>
	Public Shared Function Createbancos(ByVal codigo As String) As bancos
		Dim bancos As New bancos()
		' Goes through the property setter, so passing Nothing throws here. The factory takes
		' exactly the non-nullable properties, which for this class is only the key.
		bancos.Codigo = codigo
		Return bancos
	End Function
	
	Private _Codigo As String
	'''<summary>
	'''No se ha documentado ninguna propiedad para Codigo.
	'''</summary>
	<EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
	 DataMemberAttribute()>  _
	Public Property Codigo() As String
		Get
			Return _Codigo
		End Get
		Set
			' Only key setters compare before reporting. Entity Framework throws when a key of
			' a tracked entity is reported as changing, so assigning the same key again must
			' stay silent. The non-key setters below report every assignment, even an equal
			' one.
			If (_Codigo <> Value) Then
				' Changing has to come before the field write so the change tracker can record
				' the original value. Changed after the write marks the property modified.
				' Swapping the two loses the original value.
				Me.ReportPropertyChanging("Codigo")
				' With isNullable false, SetValidValue throws a ConstraintException on
				' Nothing, so a null key never reaches the field. The failure happens here,
				' not at save time.
				_Codigo = StructuralObject.SetValidValue(value, false)
				Me.ReportPropertyChanged("Codigo")
			End If
		End Set
	End Property
	
	Private _Nombre As String
	'''<summary>
	'''No se ha documentado ninguna propiedad para Nombre.
	'''</summary>
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
	 DataMemberAttribute()>  _
	Public Property Nombre() As String
		Get
			Return _Nombre
		End Get
		Set
			' This reports even when the value is unchanged, so assigning the same name still
			' marks the property modified.
			Me.ReportPropertyChanging("Nombre")
			' isNullable true lets Nothing through. It has to stay in step with IsNullable in
			' the attribute above, or the setter and the model disagree about empty values.
			_Nombre = StructuralObject.SetValidValue(value, true)
			Me.ReportPropertyChanged("Nombre")
		End Set
	End Property
	
	Private _BIC As String
	'''<summary>
	'''No se ha documentado ninguna propiedad para BIC.
	'''</summary>
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
	 DataMemberAttribute()>  _
	Public Property BIC() As String
		Get
			Return _BIC
		End Get
		Set
			Me.ReportPropertyChanging("BIC")
			_BIC = StructuralObject.SetValidValue(value, true)
			Me.ReportPropertyChanged("BIC")
		End Set
	End Property
	
	Private _Obsoleto As Nullable(Of Boolean)
	'''<summary>
	'''No se ha documentado ninguna propiedad para Obsoleto.
	'''</summary>
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
	 DataMemberAttribute()>  _
	Public Property Obsoleto() As Nullable(Of Boolean)
		Get
			Return _Obsoleto
		End Get
		Set
			Me.ReportPropertyChanging("Obsoleto")
			' The value-type overload returns the value as is. Nothing is a third state,
			' distinct from False, and readers have to handle it.
			_Obsoleto = StructuralObject.SetValidValue(value)
			Me.ReportPropertyChanged("Obsoleto")
		End Set
	End Property
	
End Class


''' <summary>
''' Same columns and rules as bancos but a separate entity type. Nothing in this class links its
''' rows to bancos.
''' </summary>
<EdmEntityTypeAttribute(NamespaceName:="asajasociosModel", Name:="bancosdef"),  _
 SerializableAttribute(),  _
 DataContractAttribute(IsReference:=true)>  _
Public Class bancosdef
	Inherits EntityObject
	'''<summary>
	'''Crear un nuevo objeto bancosdef
	'''</summary>
	'''<param name="codigo">Valor inicial de la propiedad Codigo</param>
	Public Shared Function Createbancosdef(ByVal codigo As String) As bancosdef
		Dim bancosdef As New bancosdef()
		bancosdef.Codigo = codigo
		Return bancosdef
	End Function
	
	Private _Codigo As String
	'''<summary>
	'''No se ha documentado ninguna propiedad para Codigo.
	'''</summary>
	<EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
	 DataMemberAttribute()>  _
	Public Property Codigo() As String
		Get
			Return _Codigo
		End Get
		Set
			' Same key guard as bancos.Codigo. Without the comparison, reassigning the same
			' key on a tracked object throws.
			If (_Codigo <> Value) Then
				Me.ReportPropertyChanging("Codigo")
				_Codigo = StructuralObject.SetValidValue(value, false)
				Me.ReportPropertyChanged("Codigo")
			End If
		End Set
	End Property
	
	Private _Nombre As String
	'''<summary>
	'''No se ha documentado ninguna propiedad para Nombre.
	'''</summary>
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
	 DataMemberAttribute()>  _
	Public Property Nombre() As String
		Get
			Return _Nombre
		End Get
		Set
			Me.ReportPropertyChanging("Nombre")
			_Nombre = StructuralObject.SetValidValue(value, true)
			Me.ReportPropertyChanged("Nombre")
		End Set
	End Property
	
	Private _BIC As String
	'''<summary>
	'''No se ha documentado ninguna propiedad para BIC.
	'''</summary>
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
	 DataMemberAttribute()>  _
	Public Property BIC() As String
		Get
			Return _BIC
		End Get
		Set
			Me.ReportPropertyChanging("BIC")
			_BIC = StructuralObject.SetValidValue(value, true)
			Me.ReportPropertyChanged("BIC")
		End Set
	End Property
	
	Private _Obsoleto As Nullable(Of Boolean)
	'''<summary>
	'''No se ha documentado ninguna propiedad para Obsoleto.
	'''</summary>
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
	 DataMemberAttribute()>  _
	Public Property Obsoleto() As Nullable(Of Boolean)
		Get
			Return _Obsoleto
		End Get
		Set
			Me.ReportPropertyChanging("Obsoleto")
			_Obsoleto = StructuralObject.SetValidValue(value)
			Me.ReportPropertyChanged("Obsoleto")
		End Set
	End Property
	
End Class


''' <summary>
''' The key here is CodigoNRBE, the BIC column is BIC11, and there is no Obsoleto flag. Code
''' that treats all bank entities alike cannot assume the same property names.
''' </summary>
<EdmEntityTypeAttribute(NamespaceName:="asajasociosModel", Name:="bancosnuevos"),  _
 SerializableAttribute(),  _
 DataContractAttribute(IsReference:=true)>  _
Public Class bancosnuevos
	Inherits EntityObject
	'''<summary>
	'''Crear un nuevo objeto bancosnuevos
	'''</summary>
	'''<param name="codigoNRBE">Valor inicial de la propiedad CodigoNRBE</param>
	Public Shared Function Createbancosnuevos(ByVal codigoNRBE As String) As bancosnuevos
		Dim bancosnuevos As New bancosnuevos()
		bancosnuevos.CodigoNRBE = codigoNRBE
		Return bancosnuevos
	End Function
	
	Private _CodigoNRBE As String
	'''<summary>
	'''No se ha documentado ninguna propiedad para CodigoNRBE.
	'''</summary>
	<EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
	 DataMemberAttribute()>  _
	Public Property CodigoNRBE() As String
		Get
			Return _CodigoNRBE
		End Get
		Set
			' Key guard. Reporting an unchanged key on a tracked entity would throw.
			If (_CodigoNRBE <> Value) Then
				Me.ReportPropertyChanging("CodigoNRBE")
				_CodigoNRBE = StructuralObject.SetValidValue(value, false)
				Me.ReportPropertyChanged("CodigoNRBE")
			End If
		End Set
	End Property
	
	Private _Nombre As String
	'''<summary>
	'''No se ha documentado ninguna propiedad para Nombre.
	'''</summary>
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
	 DataMemberAttribute()>  _
	Public Property Nombre() As String
		Get
			Return _Nombre
		End Get
		Set
			Me.ReportPropertyChanging("Nombre")
			_Nombre = StructuralObject.SetValidValue(value, true)
			Me.ReportPropertyChanged("Nombre")
		End Set
	End Property
	
	Private _BIC11 As String
	'''<summary>
	'''No se ha documentado ninguna propiedad para BIC11.
	'''</summary>
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
	 DataMemberAttribute()>  _
	Public Property BIC11() As String
		Get
			Return _BIC11
		End Get
		Set
			Me.ReportPropertyChanging("BIC11")
			_BIC11 = StructuralObject.SetValidValue(value, true)
			Me.ReportPropertyChanged("BIC11")
		End Set
	End Property
	
End Class


''' <summary>
''' Same properties as bancos, but a distinct entity type. An instance cannot stand in where
''' bancos is expected.
''' </summary>
<EdmEntityTypeAttribute(NamespaceName:="asajasociosModel", Name:="bancosnuevos2"),  _
 SerializableAttribute(),  _
 DataContractAttribute(IsReference:=true)>  _
Public Class bancosnuevos2
	Inherits EntityObject
	'''<summary>
	'''Crear un nuevo objeto bancosnuevos2
	'''</summary>
	'''<param name="codigo">Valor inicial de la propiedad Codigo</param>
	Public Shared Function Createbancosnuevos2(ByVal codigo As String) As bancosnuevos2
		Dim bancosnuevos2 As New bancosnuevos2()
		bancosnuevos2.Codigo = codigo
		Return bancosnuevos2
	End Function
	
	Private _Codigo As String
	'''<summary>
	'''No se ha documentado ninguna propiedad para Codigo.
	'''</summary>
	<EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
	 DataMemberAttribute()>  _
	Public Property Codigo() As String
		Get
			Return _Codigo
		End Get
		Set
			' Key guard, as in the other bank entities.
			If (_Codigo <> Value) Then
				Me.ReportPropertyChanging("Codigo")
				_Codigo = StructuralObject.SetValidValue(value, false)
				Me.ReportPropertyChanged("Codigo")
			End If
		End Set
	End Property
	
	Private _Nombre As String
	'''<summary>
	'''No se ha documentado ninguna propiedad para Nombre.
	'''</summary>
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
	 DataMemberAttribute()>  _
	Public Property Nombre() As String
		Get
			Return _Nombre
		End Get
		Set
			Me.ReportPropertyChanging("Nombre")
			_Nombre = StructuralObject.SetValidValue(value, true)
			Me.ReportPropertyChanged("Nombre")
		End Set
	End Property
	
	Private _BIC As String
	'''<summary>
	'''No se ha documentado ninguna propiedad para BIC.
	'''</summary>
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
	 DataMemberAttribute()>  _
	Public Property BIC() As String
		Get
			Return _BIC
		End Get
		Set
			Me.ReportPropertyChanging("BIC")
			_BIC = StructuralObject.SetValidValue(value, true)
			Me.ReportPropertyChanged("BIC")
		End Set
	End Property
	
	Private _Obsoleto As Nullable(Of Boolean)
	'''<summary>
	'''No se ha documentado ninguna propiedad para Obsoleto.
	'''</summary>
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
	 DataMemberAttribute()>  _
	Public Property Obsoleto() As Nullable(Of Boolean)
		Get
			Return _Obsoleto
		End Get
		Set
			Me.ReportPropertyChanging("Obsoleto")
			_Obsoleto = StructuralObject.SetValidValue(value)
			Me.ReportPropertyChanged("Obsoleto")
		End Set
	End Property
	
End Class


''' <summary>
''' Saved search. idBusqueda and NumeroBusqueda are both required. The group appears twice: as
''' the idGrupoBusqueda number and as the grupobusquedas navigation property. This class does
''' not copy one into the other.
''' </summary>
<EdmEntityTypeAttribute(NamespaceName:="asajasociosModel", Name:="busquedas"),  _
 SerializableAttribute(),  _
 DataContractAttribute(IsReference:=true)>  _
Public Class busquedas
	Inherits EntityObject
	'''<summary>
	'''Crear un nuevo objeto busquedas
	'''</summary>
	'''<param name="idBusqueda">Valor inicial de la propiedad idBusqueda</param>
	'''<param name="numeroBusqueda">Valor inicial de la propiedad NumeroBusqueda</param>
	Public Shared Function Createbusquedas(ByVal idBusqueda As Integer, ByVal numeroBusqueda As String) As busquedas
		' The factory takes both non-nullable properties. A Nothing NumeroBusqueda throws in
		' its setter, so an object built here is never left without it.
		Dim busquedas As New busquedas()
		busquedas.idBusqueda = idBusqueda
		busquedas.NumeroBusqueda = numeroBusqueda
		Return busquedas
	End Function
	
	Private _idBusqueda As Integer
	'''<summary>
	'''No se ha documentado ninguna propiedad para idBusqueda.
	'''</summary>
	<EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
	 DataMemberAttribute()>  _
	Public Property idBusqueda() As Integer
		Get
			Return _idBusqueda
		End Get
		Set
			' An Integer key cannot be Nothing. A busquedas made with New and never given a
			' key keeps 0, the Integer default.
			If (_idBusqueda <> Value) Then
				Me.ReportPropertyChanging("idBusqueda")
				_idBusqueda = StructuralObject.SetValidValue(value)
				Me.ReportPropertyChanged("idBusqueda")
			End If
		End Set
	End Property
	
	''' <summary>
	''' Nullable, so a search may carry no group number at all.
	''' </summary>
	Private _idGrupoBusqueda As Nullable(Of Integer)
	'''<summary>
	'''No se ha documentado ninguna propiedad para idGrupoBusqueda.
	'''</summary>
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
	 DataMemberAttribute()>  _
	Public Property idGrupoBusqueda() As Nullable(Of Integer)
		Get
			Return _idGrupoBusqueda
		End Get
		Set
			Me.ReportPropertyChanging("idGrupoBusqueda")
			_idGrupoBusqueda = StructuralObject.SetValidValue(value)
			Me.ReportPropertyChanged("idGrupoBusqueda")
		End Set
	End Property
	
	Private _NumeroBusqueda As String
	'''<summary>
	'''No se ha documentado ninguna propiedad para NumeroBusqueda.
	'''</summary>
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
	 DataMemberAttribute()>  _
	Public Property NumeroBusqueda() As String
		Get
			Return _NumeroBusqueda
		End Get
		Set
			Me.ReportPropertyChanging("NumeroBusqueda")
			' Required although it is not the key. It throws on Nothing but has no equality
			' guard, so every assignment is reported.
			_NumeroBusqueda = StructuralObject.SetValidValue(value, false)
			Me.ReportPropertyChanged("NumeroBusqueda")
		End Set
	End Property
	
	Private _Descripcion As String
	'''<summary>
	'''No se ha documentado ninguna propiedad para Descripcion.
	'''</summary>
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
	 DataMemberAttribute()>  _
	Public Property Descripcion() As String
		Get
			Return _Descripcion
		End Get
		Set
			Me.ReportPropertyChanging("Descripcion")
			_Descripcion = StructuralObject.SetValidValue(value, true)
			Me.ReportPropertyChanged("Descripcion")
		End Set
	End Property
	
	''' <summary>
	''' This and the two Incluir flags below have three states. Any filter that reads them has
	''' to decide what Nothing means.
	''' </summary>
	Private _IncluirSocios As Nullable(Of Boolean)
	'''<summary>
	'''No se ha documentado ninguna propiedad para IncluirSocios.
	'''</summary>
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
	 DataMemberAttribute()>  _
	Public Property IncluirSocios() As Nullable(Of Boolean)
		Get
			Return _IncluirSocios
		End Get
		Set
			Me.ReportPropertyChanging("IncluirSocios")
			_IncluirSocios = StructuralObject.SetValidValue(value)
			Me.ReportPropertyChanged("IncluirSocios")
		End Set
	End Property
	
	Private _IncluirOtrasEntidades As Nullable(Of Boolean)
	'''<summary>
	'''No se ha documentado ninguna propiedad para IncluirOtrasEntidades.
	'''</summary>
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
	 DataMemberAttribute()>  _
	Public Property IncluirOtrasEntidades() As Nullable(Of Boolean)
		Get
			Return _IncluirOtrasEntidades
		End Get
		Set
			Me.ReportPropertyChanging("IncluirOtrasEntidades")
			_IncluirOtrasEntidades = StructuralObject.SetValidValue(value)
			Me.ReportPropertyChanged("IncluirOtrasEntidades")
		End Set
	End Property
	
	Private _IncluirBajas As Nullable(Of Boolean)
	'''<summary>
	'''No se ha documentado ninguna propiedad para IncluirBajas.
	'''</summary>
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
	 DataMemberAttribute()>  _
	Public Property IncluirBajas() As Nullable(Of Boolean)
		Get
			Return _IncluirBajas
		End Get
		Set
			Me.ReportPropertyChanging("IncluirBajas")
			_IncluirBajas = StructuralObject.SetValidValue(value)
			Me.ReportPropertyChanged("IncluirBajas")
		End Set
	End Property
	
	''' <summary>
	''' Held as text only. Nothing in this class parses, checks or runs it.
	''' </summary>
	Private _SQL As String
	'''<summary>
	'''No se ha documentado ninguna propiedad para SQL.
	'''</summary>
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
	 DataMemberAttribute()>  _
	Public Property SQL() As String
		Get
			Return _SQL
		End Get
		Set
			Me.ReportPropertyChanging("SQL")
			_SQL = StructuralObject.SetValidValue(value, true)
			Me.ReportPropertyChanged("SQL")
		End Set
	End Property
	
	'''<summary>
	'''No se ha documentado ninguna propiedad para grupobusquedas.
	'''</summary>
	<XmlIgnoreAttribute(),  _
	 SoapIgnoreAttribute(),  _
	 DataMemberAttribute(),  _
	 EdmRelationshipNavigationPropertyAttribute("asajasociosModel", "Busquedas_Grupos", "grupobusquedas")>  _
	Public Property grupobusquedas() As grupobusquedas
		Get
			' The association and role names must match the model exactly. A mismatch is not
			' caught at compile time and fails only when the property is used.
			Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of grupobusquedas)("asajasociosModel.Busquedas_Grupos", "grupobusquedas").Value
		End Get
		Set
			' Assigning Nothing removes the link to the group. Assigning a group adds or
			' replaces the single related end of this association.
			CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of grupobusquedas)("asajasociosModel.Busquedas_Grupos", "grupobusquedas").Value = value
		End Set
	End Property
	
	<BrowsableAttribute(false),  _
	 DataMemberAttribute()>  _
	Public Property grupobusquedasReference() As EntityReference(Of grupobusquedas)
		Get
			' Returns the EntityReference itself. Callers can use Load, IsLoaded or EntityKey
			' through it without touching the related object.
			Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of grupobusquedas)("asajasociosModel.Busquedas_Grupos", "grupobusquedas")
		End Get
		Set
			' A Nothing reference is ignored, so an empty member during deserialization leaves
			' the current reference in place. InitializeRelatedReference ties a reference
			' built outside this entity, such as one from a serializer, to this entity's
			' relationship manager.
			If (Not (value) Is Nothing) Then
				CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of grupobusquedas)("asajasociosModel.Busquedas_Grupos", "grupobusquedas", value)
			End If
		End Set
	End Property
	
End Class


''' <summary>
''' Postal code keyed by CodigoPostal and linked to one municipios row. The association is also
''' named CodigoMunicipio. The strings in the navigation properties name that association, not
''' the scalar property.
''' </summary>
<EdmEntityTypeAttribute(NamespaceName:="asajasociosModel", Name:="codigospostales"),  _
 SerializableAttribute(),  _
 DataContractAttribute(IsReference:=true)>  _
Public Class codigospostales
	Inherits EntityObject
	'''<summary>
	'''Crear un nuevo objeto codigospostales
	'''</summary>
	'''<param name="codigoPostal">Valor inicial de la propiedad CodigoPostal</param>
	Public Shared Function Createcodigospostales(ByVal codigoPostal As String) As codigospostales
		Dim codigospostales As New codigospostales()
		codigospostales.CodigoPostal = codigoPostal
		Return codigospostales
	End Function
	
	Private _CodigoPostal As String
	'''<summary>
	'''No se ha documentado ninguna propiedad para CodigoPostal.
	'''</summary>
	<EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
	 DataMemberAttribute()>  _
	Public Property CodigoPostal() As String
		Get
			Return _CodigoPostal
		End Get
		Set
			' Key guard. Without it, an equal reassignment on a tracked entity throws.
			If (_CodigoPostal <> Value) Then
				Me.ReportPropertyChanging("CodigoPostal")
				_CodigoPostal = StructuralObject.SetValidValue(value, false)
				Me.ReportPropertyChanged("CodigoPostal")
			End If
		End Set
	End Property
	
	Private _CodigoMunicipio As String
	'''<summary>
	'''No se ha documentado ninguna propiedad para CodigoMunicipio.
	'''</summary>
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
	 DataMemberAttribute()>  _
	Public Property CodigoMunicipio() As String
		Get
			Return _CodigoMunicipio
		End Get
		Set
			Me.ReportPropertyChanging("CodigoMunicipio")
			' Optional. A postal code can exist with no town code.
			_CodigoMunicipio = StructuralObject.SetValidValue(value, true)
			Me.ReportPropertyChanged("CodigoMunicipio")
		End Set
	End Property
	
	'''<summary>
	'''No se ha documentado ninguna propiedad para municipios.
	'''</summary>
	<XmlIgnoreAttribute(),  _
	 SoapIgnoreAttribute(),  _
	 DataMemberAttribute(),  _
	 EdmRelationshipNavigationPropertyAttribute("asajasociosModel", "CodigoMunicipio", "municipios")>  _
	Public Property municipios() As municipios
		Get
			' Uses the CodigoMunicipio association with the municipios role. Both strings must
			' match the model.
			Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of municipios)("asajasociosModel.CodigoMunicipio", "municipios").Value
		End Get
		Set
			CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of municipios)("asajasociosModel.CodigoMunicipio", "municipios").Value = value
		End Set
	End Property
	
	<BrowsableAttribute(false),  _
	 DataMemberAttribute()>  _
	Public Property municipiosReference() As EntityReference(Of municipios)
		Get
			Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of municipios)("asajasociosModel.CodigoMunicipio", "municipios")
		End Get
		Set
			' Nothing is skipped, so the existing link survives an empty member during
			' deserialization.
			If (Not (value) Is Nothing) Then
				CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of municipios)("asajasociosModel.CodigoMunicipio", "municipios", value)
			End If
		End Set
	End Property
	
End Class


''' <summary>
''' District keyed by CodigoComarca. CodigoProvincia is required although it is not part of the
''' key, so the factory asks for it as well.
''' </summary>
<EdmEntityTypeAttribute(NamespaceName:="asajasociosModel", Name:="comarcas"),  _
 SerializableAttribute(),  _
 DataContractAttribute(IsReference:=true)>  _
Public Class comarcas
	Inherits EntityObject
	'''<summary>
	'''Crear un nuevo objeto comarcas
	'''</summary>
	'''<param name="codigoComarca">Valor inicial de la propiedad CodigoComarca</param>
	'''<param name="codigoProvincia">Valor inicial de la propiedad CodigoProvincia</param>
	Public Shared Function Createcomarcas(ByVal codigoComarca As String, ByVal codigoProvincia As String) As comarcas
		Dim comarcas As New comarcas()
		' The key is set first, then the required province code. Each throws on Nothing.
		comarcas.CodigoComarca = codigoComarca
		comarcas.CodigoProvincia = codigoProvincia
		Return comarcas
	End Function
	
	Private _CodigoComarca As String
	'''<summary>
	'''No se ha documentado ninguna propiedad para CodigoComarca.
	'''</summary>
	<EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
	 DataMemberAttribute()>  _
	Public Property CodigoComarca() As String
		Get
			Return _CodigoComarca
		End Get
		Set
			If (_CodigoComarca <> Value) Then
				Me.ReportPropertyChanging("CodigoComarca")
				_CodigoComarca = StructuralObject.SetValidValue(value, false)
				Me.ReportPropertyChanged("CodigoComarca")
			End If
		End Set
	End Property
	
	Private _CodigoProvincia As String
	'''<summary>
	'''No se ha documentado ninguna propiedad para CodigoProvincia.
	'''</summary>
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
	 DataMemberAttribute()>  _
	Public Property CodigoProvincia() As String
		Get
			Return _CodigoProvincia
		End Get
		Set
			Me.ReportPropertyChanging("CodigoProvincia")
			' Not guarded like the key: every assignment is reported, and Nothing throws.
			_CodigoProvincia = StructuralObject.SetValidValue(value, false)
			Me.ReportPropertyChanged("CodigoProvincia")
		End Set
	End Property
	
	Private _Nombre As String
	'''<summary>
	'''No se ha documentado ninguna propiedad para Nombre.
	'''</summary>
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
	 DataMemberAttribute()>  _
	Public Property Nombre() As String
		Get
			Return _Nombre
		End Get
		Set
			Me.ReportPropertyChanging("Nombre")
			_Nombre = StructuralObject.SetValidValue(value, true)
			Me.ReportPropertyChanged("Nombre")
		End Set
	End Property
	
	'''<summary>
	'''No se ha documentado ninguna propiedad para provincias.
	'''</summary>
	<SoapIgnoreAttribute(),  _
	 XmlIgnoreAttribute(),  _
	 DataMemberAttribute(),  _
	 EdmRelationshipNavigationPropertyAttribute("asajasociosModel", "comarca_provincia", "provincias")>  _
	Public Property provincias() As provincias
		Get
			' Uses the comarca_provincia association with the provincias role. The scalar
			' CodigoProvincia and this navigation property are kept side by side. No code
			' shown here syncs them.
			Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of provincias)("asajasociosModel.comarca_provincia", "provincias").Value
		End Get
		Set
			CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of provincias)("asajasociosModel.comarca_provincia", "provincias").Value = value
		End Set
	End Property
	
	<BrowsableAttribute(false),  _
	 DataMemberAttribute()>  _
	Public Property provinciasReference() As EntityReference(Of provincias)
		Get
			Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of provincias)("asajasociosModel.comarca_provincia", "provincias")
		End Get
		Set
			' Ignored when Nothing, as in the other Reference setters.
			If (Not (value) Is Nothing) Then
				CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of provincias)("asajasociosModel.comarca_provincia", "provincias", value)
			End If
		End Set
	End Property
	
End Class


''' <summary>
''' Entity with only a key and a description, and no relationships.
''' </summary>
<EdmEntityTypeAttribute(NamespaceName:="asajasociosModel", Name:="condiciones"),  _
 SerializableAttribute(),  _
 DataContractAttribute(IsReference:=true)>  _
 Public Class condiciones
	 Inherits EntityObject
	 '''<summary>
	 '''Crear un nuevo objeto condiciones
	 '''</summary>
	 '''<param name="idCondicion">Valor inicial de la propiedad idCondicion</param>
	 Public Shared Function Createcondiciones(ByVal idCondicion As Integer) As condiciones
		 Dim condiciones As New condiciones()
		 condiciones.idCondicion = idCondicion
		 Return condiciones
	 End Function

	 Private _idCondicion As Integer
	 '''<summary>
	 '''No se ha documentado ninguna propiedad para idCondicion.
	 '''</summary>
	 <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false), _
	  DataMemberAttribute()> _
	 Public Property idCondicion() As Integer
		 Get
			 Return _idCondicion
		 End Get
		 Set(ByVal value As Integer)
			 ' Same key guard as the other entities, with the parameter named explicitly.
			 ' Equal values are not reported.
			 If (_idCondicion <> value) Then
				 Me.ReportPropertyChanging("idCondicion")
				 _idCondicion = StructuralObject.SetValidValue(value)
				 Me.ReportPropertyChanged("idCondicion")
			 End If
		 End Set
	 End Property

	 Private _Descripcion As String
	 '''<summary>
	 '''No se ha documentado ninguna propiedad para Descripcion.
	 '''</summary>
	 <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), _
	  DataMemberAttribute()> _
	 Public Property Descripcion() As String
		 Get
			 Return _Descripcion
		 End Get
		 Set(ByVal value As String)
			 Me.ReportPropertyChanging("Descripcion")
			 ' Nothing is allowed.
			 _Descripcion = StructuralObject.SetValidValue(value, True)
			 Me.ReportPropertyChanged("Descripcion")
		 End Set
	 End Property

 End Class


''' <summary>
''' Database connection settings, keyed by idconexionesbd. They belong to a grupobd through the
''' required idgrupobd number and the grupobd navigation property.
''' </summary>
<EdmEntityTypeAttribute(NamespaceName:="asajasociosModel", Name:="conexionesbd"),  _
 SerializableAttribute(),  _
 DataContractAttribute(IsReference:=true)>  _
Public Class conexionesbd
	Inherits EntityObject
	'''<summary>
	'''Crear un nuevo objeto conexionesbd
	'''</summary>
	'''<param name="idconexionesbd">Valor inicial de la propiedad idconexionesbd</param>
	'''<param name="idgrupobd">Valor inicial de la propiedad idgrupobd</param>
	Public Shared Function Createconexionesbd(ByVal idconexionesbd As Integer, ByVal idgrupobd As Integer) As conexionesbd
		' The factory takes the key and idgrupobd, the two non-nullable properties. Being
		' Integers, neither can be Nothing, so this factory never throws.
		Dim conexionesbd As New conexionesbd()
		conexionesbd.idconexionesbd = idconexionesbd
		conexionesbd.idgrupobd = idgrupobd
		Return conexionesbd
	End Function
	
	Private _idconexionesbd As Integer
	'''<summary>
	'''No se ha documentado ninguna propiedad para idconexionesbd.
	'''</summary>
	<EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
	 DataMemberAttribute()>  _
	Public Property idconexionesbd() As Integer
		Get
			Return _idconexionesbd
		End Get
		Set
			' Key guard. An equal reassignment on a tracked entity must not be reported.
			If (_idconexionesbd <> Value) Then
				Me.ReportPropertyChanging("idconexionesbd")
				_idconexionesbd = StructuralObject.SetValidValue(value)
				Me.ReportPropertyChanged("idconexionesbd")
			End If
		End Set
	End Property
	
	Private _idgrupobd As Integer
	'''<summary>
	'''No se ha documentado ninguna propiedad para idgrupobd.
	'''</summary>
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
	 DataMemberAttribute()>  _
	Public Property idgrupobd() As Integer
		Get
			Return _idgrupobd
		End Get
		Set
			' Required but unguarded. Every assignment is reported, even an equal one.
			Me.ReportPropertyChanging("idgrupobd")
			_idgrupobd = StructuralObject.SetValidValue(value)
			Me.ReportPropertyChanged("idgrupobd")
		End Set
	End Property
	
	Private _ServidorLocal As String
	'''<summary>
	'''No se ha documentado ninguna propiedad para ServidorLocal.
	'''</summary>
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
	 DataMemberAttribute()>  _
	Public Property ServidorLocal() As String
		Get
			Return _ServidorLocal
		End Get
		Set
			Me.ReportPropertyChanging("ServidorLocal")
			_ServidorLocal = StructuralObject.SetValidValue(value, true)
			Me.ReportPropertyChanged("ServidorLocal")
		End Set
	End Property
	
	Private _ServidorRemoto As String
	'''<summary>
	'''No se ha documentado ninguna propiedad para ServidorRemoto.
	'''</summary>
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
	 DataMemberAttribute()>  _
	Public Property ServidorRemoto() As String
		Get
			Return _ServidorRemoto
		End Get
		Set
			Me.ReportPropertyChanging("ServidorRemoto")
			_ServidorRemoto = StructuralObject.SetValidValue(value, true)
			Me.ReportPropertyChanged("ServidorRemoto")
		End Set
	End Property
	
	Private _PuertoLocal As Nullable(Of Integer)
	'''<summary>
	'''No se ha documentado ninguna propiedad para PuertoLocal.
	'''</summary>
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
	 DataMemberAttribute()>  _
	Public Property PuertoLocal() As Nullable(Of Integer)
		Get
			Return _PuertoLocal
		End Get
		Set
			Me.ReportPropertyChanging("PuertoLocal")
			' Nullable, so an unset port stays Nothing rather than 0. Whoever builds the
			' connection has to choose a fallback.
			_PuertoLocal = StructuralObject.SetValidValue(value)
			Me.ReportPropertyChanged("PuertoLocal")
		End Set
	End Property
	
	Private _PuertoRemoto As Nullable(Of Integer)
	'''<summary>
	'''No se ha documentado ninguna propiedad para PuertoRemoto.
	'''</summary>
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
	 DataMemberAttribute()>  _
	Public Property PuertoRemoto() As Nullable(Of Integer)
		Get
			Return _PuertoRemoto
		End Get
		Set
			Me.ReportPropertyChanging("PuertoRemoto")
			_PuertoRemoto = StructuralObject.SetValidValue(value)
			Me.ReportPropertyChanged("PuertoRemoto")
		End Set
	End Property
	
	Private _Usuario As String
	'''<summary>
	'''No se ha documentado ninguna propiedad para Usuario.
	'''</summary>
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
	 DataMemberAttribute()>  _
	Public Property Usuario() As String
		Get
			Return _Usuario
		End Get
		Set
			Me.ReportPropertyChanging("Usuario")
			_Usuario = StructuralObject.SetValidValue(value, true)
			Me.ReportPropertyChanged("Usuario")
		End Set
	End Property
	
	Private _Password As String
	'''<summary>
	'''No se ha documentado ninguna propiedad para Password.
	'''</summary>
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
	 DataMemberAttribute()>  _
	Public Property Password() As String
		Get
			Return _Password
		End Get
		Set
			Me.ReportPropertyChanging("Password")
			_Password = StructuralObject.SetValidValue(value, true)
			Me.ReportPropertyChanged("Password")
		End Set
	End Property
	
	Private _Esquema As String
	'''<summary>
	'''No se ha documentado ninguna propiedad para Esquema.
	'''</summary>
	<EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
	 DataMemberAttribute()>  _
	Public Property Esquema() As String
		Get
			Return _Esquema
		End Get
		Set
			Me.ReportPropertyChanging("Esquema")
			' Optional. Nothing is kept as Nothing.
			_Esquema = StructuralObject.SetValidValue(value, true)
			Me.ReportPropertyChanged("Esquema")
		End Set
	End Property
	
	'''<summary>
	'''No se ha documentado ninguna propiedad para grupobd.
	'''</summary>
	<XmlIgnoreAttribute(),  _
	 SoapIgnoreAttribute(),  _
	 DataMemberAttribute(),  _
	 EdmRelationshipNavigationPropertyAttribute("asajasociosModel", "Conexionesbd_Grupobd", "grupobd")>  _
	Public Property grupobd() As grupobd
		Get
			' Uses the Conexionesbd_Grupobd association with the grupobd role. The names must
			' match the model.
			Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of grupobd)("asajasociosModel.Conexionesbd_Grupobd", "grupobd").Value
		End Get
		Set
			' Assigning Nothing removes the link to the group.
			CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of grupobd)("asajasociosModel.Conexionesbd_Grupobd", "grupobd").Value = value
		End Set
	End Property
	
	<BrowsableAttribute(false),  _
	 DataMemberAttribute()>  _
	Public Property grupobdReference() As EntityReference(Of grupobd)
		Get
			Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of grupobd)("asajasociosModel.Conexionesbd_Grupobd", "grupobd")
		End Get
		Set
			' A Nothing reference is ignored and the current one stays.
			If (Not (value) Is Nothing) Then
				CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of grupobd)("asajasociosModel.Conexionesbd_Grupobd", "grupobd", value)
			End If
		End Set
	End Property
	
End Class
