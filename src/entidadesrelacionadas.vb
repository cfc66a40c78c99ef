' Defines the Entity Framework entity object for the entidadesrelacionadas type of
' asajasociosModel. Each row is keyed by the integer idrelacion and carries four nullable string
' columns. Every scalar setter wraps its write between ReportPropertyChanging and
' ReportPropertyChanged so the context's change tracker sees the edit, and each value passes
' through StructuralObject.SetValidValue, which enforces the nullability declared in the
' attributes. Two navigation pairs, entidades with entidadesReference and entidades1 with
' entidades1Reference, go through the RelationshipManager for two different associations that both
' end at the entidades type.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

''' <summary>
''' IsReference:=true makes the data contract serializer write each instance once and refer back to
''' it afterwards, so a graph that reaches this object again through entidades or entidades1
''' serializes without endless recursion.
''' </summary>
<Serializable(),  _
 System.Runtime.Serialization.DataContractAttribute(IsReference:=true),  _
 EdmEntityTypeAttribute(NamespaceName:="asajasociosModel", Name:="entidadesrelacionadas")>  _
Public Class entidadesrelacionadas
    Inherits EntityObject
    ''' <summary>
    ''' Sets only the key. CodigoEntidadHija, CodigoEntidadPadre, Cargo and Observaciones stay
    ''' Nothing and both references stay empty, which the nullable mappings allow. The new object
    ''' belongs to no context until a caller adds it.
    ''' </summary>
    Public Shared Function Createentidadesrelacionadas(idrelacion As Integer) As entidadesrelacionadas
        Dim entidadesrelacionadas As New entidadesrelacionadas()
        entidadesrelacionadas.idrelacion = idrelacion
        Return entidadesrelacionadas
    End Function
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property idrelacion() As Integer
        Get
            Return Me._idrelacion
        End Get
        Set(value As Integer)
            ' The equality check means assigning the current key is a no-op that raises no
            ' notifications. A same-value assignment therefore never reaches
            ' ReportPropertyChanging, where the change tracker can reject edits to key members of
            ' an attached entity.
            If (Me._idrelacion <> value) Then
                Me.ReportPropertyChanging("idrelacion")
                Me._idrelacion = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("idrelacion")
            End If
        End Set
    End Property
    Private _idrelacion As Integer
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property CodigoEntidadHija() As String
        Get
            Return Me._CodigoEntidadHija
        End Get
        Set(value As String)
            ' Unlike the key setter, there is no equality check here, so assigning the same string
            ' still raises both notifications. Passing True lets SetValidValue accept Nothing for
            ' this nullable column.
            Me.ReportPropertyChanging("CodigoEntidadHija")
            Me._CodigoEntidadHija = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("CodigoEntidadHija")
        End Set
    End Property
    Private _CodigoEntidadHija As String
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property CodigoEntidadPadre() As String
        Get
            Return Me._CodigoEntidadPadre
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("CodigoEntidadPadre")
            Me._CodigoEntidadPadre = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("CodigoEntidadPadre")
        End Set
    End Property
    Private _CodigoEntidadPadre As String
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Cargo() As String
        Get
            Return Me._Cargo
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("Cargo")
            Me._Cargo = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("Cargo")
        End Set
    End Property
    Private _Cargo As String
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Observaciones() As String
        Get
            Return Me._Observaciones
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("Observaciones")
            Me._Observaciones = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("Observaciones")
        End Set
    End Property
    Private _Observaciones As String
    
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("asajasociosModel", "entidadeshijos_entidades", "entidades")>  _
    Public Property entidades() As entidades
        Get
            ' Reads the related entidades through the entidadeshijos_entidades association. The
            ' result is Nothing when the reference holds no entity.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of entidades)("asajasociosModel.entidadeshijos_entidades", "entidades").Value
        End Get
        Set(value As entidades)
            ' Assigning Value relates this row to the given entidades through the same association
            ' and replaces any earlier one. Assigning Nothing removes the relation.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of entidades)("asajasociosModel.entidadeshijos_entidades", "entidades").Value = value
        End Set
    End Property
    
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property entidadesReference() As EntityReference(Of entidades)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of entidades)("asajasociosModel.entidadeshijos_entidades", "entidades")
        End Get
        Set(value As EntityReference(Of entidades))
            ' Nothing is ignored, so assigning Nothing neither clears nor replaces the reference.
            ' A non-null EntityReference is handed to InitializeRelatedReference, which is the
            ' path deserialization uses to restore the reference together with its key.
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of entidades)("asajasociosModel.entidadeshijos_entidades", "entidades", value)
            End If
        End Set
    End Property
    
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("asajasociosModel", "entidadespadres_entidades", "entidades")>  _
    Public Property entidades1() As entidades
        Get
            ' This has the same shape as entidades but uses the entidadespadres_entidades
            ' association, so entidades and entidades1 can point to two different entidades rows.
            ' The suffix marks a separate association, not an order.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of entidades)("asajasociosModel.entidadespadres_entidades", "entidades").Value
        End Get
        Set(value As entidades)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of entidades)("asajasociosModel.entidadespadres_entidades", "entidades").Value = value
        End Set
    End Property
    
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property entidades1Reference() As EntityReference(Of entidades)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of entidades)("asajasociosModel.entidadespadres_entidades", "entidades")
        End Get
        Set(value As EntityReference(Of entidades))
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of entidades)("asajasociosModel.entidadespadres_entidades", "entidades", value)
            End If
        End Set
    End Property
    
End Class
