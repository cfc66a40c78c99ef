' Maps the grupobusquedas entity: an integer key, a nullable Descripcion and the busquedas
' collection linked through association Busquedas_Grupos. Scalar values live in private fields
' wrapped by change notifications. The collection lives in the RelationshipManager and is looked
' up by name on each access.
Option Strict Off
Imports System
Imports System.Data.Objects
Imports System.Data.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

<EdmEntityTypeAttribute(NamespaceName:="asajasociosModel", Name:="grupobusquedas")> _
<Serializable()> _
<DataContractAttribute(IsReference:=True)> _
Partial Public Class grupobusquedas
    Inherits EntityObject

    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false)> _
    <DataMemberAttribute()> _
    Public Property idGrupoBusqueda() As Integer
        Get
            Return Me._idGrupoBusqueda
        End Get
        Set(ByVal value As Integer)
            ' Equality guard, so reassigning the current key does nothing. This also avoids a
            ' key-change notification that the change tracker would reject for a tracked entity.
            If Me._idGrupoBusqueda <> value Then
                Me.OnidGrupoBusquedaChanging(value)
                Me.ReportPropertyChanging("idGrupoBusqueda")
                Me._idGrupoBusqueda = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("idGrupoBusqueda")
                Me.OnidGrupoBusquedaChanged()
            End If
        End Set
    End Property
    Private _idGrupoBusqueda As Integer
    Partial Private Sub OnidGrupoBusquedaChanging(ByVal value As Integer)
    End Sub
    Partial Private Sub OnidGrupoBusquedaChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)> _
    <DataMemberAttribute()> _
    Public Property Descripcion() As String
        Get
            Return Me._Descripcion
        End Get
        Set(ByVal value As String)
            Me.OnDescripcionChanging(value)
            Me.ReportPropertyChanging("Descripcion")
            ' True lets Descripcion hold Nothing, and the setter notifies even when the text is
            ' unchanged.
            Me._Descripcion = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Descripcion")
            Me.OnDescripcionChanged()
        End Set
    End Property
    Private _Descripcion As String
    Partial Private Sub OnDescripcionChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnDescripcionChanged()
    End Sub

    <EdmRelationshipNavigationPropertyAttribute("asajasociosModel", "Busquedas_Grupos", "busquedas")> _
    <XmlIgnoreAttribute()> _
    <SoapIgnoreAttribute()> _
    <DataMemberAttribute()> _
Public Property busquedas() As EntityCollection(Of busquedas)
        Get
            ' Each read asks the relationship manager again and gets back the tracked collection
            ' it holds for this entity; this class keeps no copy of its own.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of busquedas)("asajasociosModel.Busquedas_Grupos", "busquedas")
        End Get
        Set(ByVal value As EntityCollection(Of busquedas))
            ' A Nothing value is dropped silently, so this property cannot detach the collection.
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of busquedas)("asajasociosModel.Busquedas_Grupos", "busquedas", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Sets only idGrupoBusqueda; Descripcion stays Nothing.
    ''' </summary>
    Public Shared Function Creategrupobusquedas(ByVal idGrupoBusqueda As Global.System.Int32) As grupobusquedas
        Dim grupobusquedas As New grupobusquedas()
        grupobusquedas.idGrupoBusqueda = idGrupoBusqueda
        Return grupobusquedas
    End Function

End Class
