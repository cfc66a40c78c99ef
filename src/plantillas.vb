' Maps a row of the plantillas entity type in the asajasociosModel conceptual model onto an Entity
' Framework EntityObject, so an ObjectContext can track, persist and serialize it. Each scalar
' property keeps its value in a private backing field and wraps each write in
' ReportPropertyChanging and ReportPropertyChanged, which is how change tracking and
' property-change listeners learn of the edit. Navigation properties have no fields of their own.
' They ask the RelationshipManager for the related end by relationship name, so the two links to
' enumeraciones and the parametrosplantillas collection all live in the tracker's state.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data.EntityClient
Imports System.Data.Objects
Imports System.Data.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

''' <summary>
''' IsReference:=true makes data contract serialization keep object identity, so a template and its
''' related entities can refer to each other without being written twice or looping.
''' </summary>
<Serializable(),  _
 DataContractAttribute(IsReference:=true),  _
 EdmEntityTypeAttribute(NamespaceName:="asajasociosModel", Name:="plantillas")>  _
Public Class plantillas
    Inherits EntityObject
    
    ''' <summary>
    ''' Builds a new, untracked instance with only the key set; every other scalar stays at its
    ''' default and the relationship ends stay empty until assigned.
    ''' </summary>
    Public Shared Function Createplantillas(ByVal idPlantilla As Integer) As plantillas
        Dim plantillas As New plantillas()
        plantillas.idPlantilla = idPlantilla
        Return plantillas
    End Function
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property idPlantilla() As Integer
        Get
            Return Me._idPlantilla
        End Get
        Set
            ' Writes that leave the key unchanged are skipped and raise no change notification;
            ' for example, assigning 5 when the key already holds 5 reports nothing.
            If (Me._idPlantilla <> value) Then
                Me.ReportPropertyChanging("idPlantilla")
                Me._idPlantilla = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("idPlantilla")
            End If
        End Set
    End Property
    Private _idPlantilla As Integer
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Codigo() As String
        Get
            Return Me._Codigo
        End Get
        Set
            ' Unlike the key, non-key setters report a change even when the new value equals the
            ' old one, so reassigning the same text still passes through change tracking.
            Me.ReportPropertyChanging("Codigo")
            ' The true argument allows Nothing, matching IsNullable:=true in this property's
            ' attribute.
            Me._Codigo = StructuralObject.SetValidValue(value,true)
            Me.ReportPropertyChanged("Codigo")
        End Set
    End Property
    Private _Codigo As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Descripcion() As String
        Get
            Return Me._Descripcion
        End Get
        Set
            Me.ReportPropertyChanging("Descripcion")
            Me._Descripcion = StructuralObject.SetValidValue(value,true)
            Me.ReportPropertyChanged("Descripcion")
        End Set
    End Property
    Private _Descripcion As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property idTipo() As Nullable(Of Integer)
        Get
            Return Me._idTipo
        End Get
        Set
            ' idTipo is a plain nullable integer, and this setter changes only its own field, not
            ' enumeraciones1 or any other navigation property.
            Me.ReportPropertyChanging("idTipo")
            Me._idTipo = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("idTipo")
        End Set
    End Property
    Private _idTipo As Nullable(Of Integer)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Observaciones() As String
        Get
            Return Me._Observaciones
        End Get
        Set
            Me.ReportPropertyChanging("Observaciones")
            Me._Observaciones = StructuralObject.SetValidValue(value,true)
            Me.ReportPropertyChanged("Observaciones")
        End Set
    End Property
    Private _Observaciones As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Plantilla() As Byte()
        Get
            ' The array is returned through StructuralObject.GetValidValue rather than straight
            ' from the field, and the setter stores it through SetValidValue with nulls allowed.
            Return StructuralObject.GetValidValue(Me._Plantilla)
        End Get
        Set
            Me.ReportPropertyChanging("Plantilla")
            Me._Plantilla = StructuralObject.SetValidValue(value,true)
            Me.ReportPropertyChanged("Plantilla")
        End Set
    End Property
    Private _Plantilla As Byte()
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property idGrupo() As Nullable(Of Integer)
        Get
            Return Me._idGrupo
        End Get
        Set
            Me.ReportPropertyChanging("idGrupo")
            Me._idGrupo = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("idGrupo")
        End Set
    End Property
    Private _idGrupo As Nullable(Of Integer)
    
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("asajasociosModel", "plantillas_grupo", "enumeraciones")>  _
    Public Property enumeraciones() As enumeraciones
        Get
            ' Reads the related enumeraciones row through the plantillas_grupo relationship; Value
            ' is Nothing when no related entity is attached or loaded.
            Return CType(CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of enumeraciones)("asajasociosModel.plantillas_grupo", "enumeraciones").Value,enumeraciones)
        End Get
        Set
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of enumeraciones)("asajasociosModel.plantillas_grupo", "enumeraciones").Value = value
        End Set
    End Property
    
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property enumeracionesReference() As EntityReference(Of enumeraciones)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of enumeraciones)("asajasociosModel.plantillas_grupo", "enumeraciones")
        End Get
        Set
            ' Assigning Nothing is ignored and leaves the current reference in place; to drop the
            ' related entity, set enumeraciones to Nothing instead.
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of enumeraciones)("asajasociosModel.plantillas_grupo", "enumeraciones", value)
            End If
        End Set
    End Property
    
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("asajasociosModel", "plantillas_tipo", "enumeraciones")>  _
    Public Property enumeraciones1() As enumeraciones
        Get
            ' Has the same target type as enumeraciones but goes through the plantillas_tipo
            ' relationship, so the two properties can point at different enumeraciones rows; only
            ' the relationship name string keeps them apart.
            Return CType(CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of enumeraciones)("asajasociosModel.plantillas_tipo", "enumeraciones").Value,enumeraciones)
        End Get
        Set
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of enumeraciones)("asajasociosModel.plantillas_tipo", "enumeraciones").Value = value
        End Set
    End Property
    
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property enumeraciones1Reference() As EntityReference(Of enumeraciones)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of enumeraciones)("asajasociosModel.plantillas_tipo", "enumeraciones")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of enumeraciones)("asajasociosModel.plantillas_tipo", "enumeraciones", value)
            End If
        End Set
    End Property
    
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("asajasociosModel", "parametros_plantillas", "parametrosplantillas")>  _
    Public Property parametrosplantillas() As EntityCollection(Of parametrosplantillas)
        Get
            ' Returns the collection linked through parametros_plantillas, and adding or removing
            ' items records relationship changes in the RelationshipManager.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of parametrosplantillas)("asajasociosModel.parametros_plantillas", "parametrosplantillas")
        End Get
        Set
            ' As with the reference setters, Nothing is ignored and the existing collection stays
            ' in place.
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of parametrosplantillas)("asajasociosModel.parametros_plantillas", "parametrosplantillas", value)
            End If
        End Set
    End Property
    
End Class
