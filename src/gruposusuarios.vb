' Maps the gruposusuarios entity: an integer key, a nullable Descripcion, a nullable idGrupoMenu,
' a single gruposmenus reference and a usuarios collection. The gruposmenus and
' gruposmenusReference properties read the same EntityReference for association
' GrupoUsuarios_GrupoMenus. The first exposes the related entity, and the second exposes the
' reference object itself. Scalar writes go through the change-notification sequence, while
' related entities live in the RelationshipManager.
Option Strict Off
Imports System.ComponentModel
Imports System.Data.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

<EdmEntityTypeAttribute(NamespaceName:="asajasociosModel", Name:="gruposusuarios")> _
<Serializable()> _
<DataContractAttribute(IsReference:=True)> _
Partial Public Class gruposusuarios
    Inherits EntityObject

    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false), _
     DataMemberAttribute()> _
    Public Property idGrupo() As Integer
        Get
            Return Me._idGrupo
        End Get
        Set(ByVal value As Integer)
            ' The key setter runs only on a changed value, so assigning the current key does
            ' nothing.
            If (Me._idGrupo <> value) Then
                Me.OnidGrupoChanging(value)
                Me.ReportPropertyChanging("idGrupo")
                Me._idGrupo = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("idGrupo")
                Me.OnidGrupoChanged()
            End If
        End Set
    End Property
    Private _idGrupo As Integer
    Partial Private Sub OnidGrupoChanging(ByVal value As Integer)
    End Sub
    Partial Private Sub OnidGrupoChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), _
     DataMemberAttribute()> _
    Public Property Descripcion() As String
        Get
            Return Me._Descripcion
        End Get
        Set(ByVal value As String)
            Me.OnDescripcionChanging(value)
            Me.ReportPropertyChanging("Descripcion")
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

    ''' <summary>
    ''' Plain nullable integer. Nothing in this class copies it to or from the gruposmenus
    ''' reference, so here the two are set independently.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), _
     DataMemberAttribute()> _
    Public Property idGrupoMenu() As Global.System.Nullable(Of Integer)
        Get
            Return Me._idGrupoMenu
        End Get
        Set(ByVal value As Global.System.Nullable(Of Integer))
            Me.OnidGrupoMenuChanging(value)
            Me.ReportPropertyChanging("idGrupoMenu")
            Me._idGrupoMenu = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("idGrupoMenu")
            Me.OnidGrupoMenuChanged()
        End Set
    End Property
    Private _idGrupoMenu As Global.System.Nullable(Of Integer)
    Partial Private Sub OnidGrupoMenuChanging(ByVal value As Global.System.Nullable(Of Integer))
    End Sub
    Partial Private Sub OnidGrupoMenuChanged()
    End Sub

    <XmlIgnoreAttribute(), _
     SoapIgnoreAttribute(), _
     DataMemberAttribute(), _
     EdmRelationshipNavigationPropertyAttribute("asajasociosModel", "GrupoUsuarios_GrupoMenus", "gruposmenus")> _
    Public Property gruposmenus() As gruposmenus
        Get
            ' Value is the related gruposmenus, or Nothing when no link is set or the related
            ' entity is not in memory. This getter issues no load.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of gruposmenus)("asajasociosModel.GrupoUsuarios_GrupoMenus", "gruposmenus").Value
        End Get
        Set(ByVal value As gruposmenus)
            ' Assigning an entity links this one to it and replaces any previous link, and
            ' assigning Nothing removes the link. Unlike gruposmenusReference, this setter has no
            ' Nothing guard.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of gruposmenus)("asajasociosModel.GrupoUsuarios_GrupoMenus", "gruposmenus").Value = value
        End Set
    End Property
    ''' <summary>
    ''' Browsable False hides the reference object from designer property grids. DataMember lets
    ''' data-contract serialization carry the reference itself.
    ''' </summary>
    <BrowsableAttribute(false), _
     DataMemberAttribute()> _
    Public Property gruposmenusReference() As EntityReference(Of gruposmenus)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of gruposmenus)("asajasociosModel.GrupoUsuarios_GrupoMenus", "gruposmenus")
        End Get
        Set(ByVal value As EntityReference(Of gruposmenus))
            ' Nothing is ignored. A supplied reference, for example one restored by
            ' deserialization, is attached through InitializeRelatedReference instead of being
            ' assigned directly.
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of gruposmenus)("asajasociosModel.GrupoUsuarios_GrupoMenus", "gruposmenus", value)
            End If
        End Set
    End Property

    <DataMemberAttribute(), _
     EdmRelationshipNavigationPropertyAttribute("asajasociosModel", "Usuarios_GruposUsuarios", "usuarios"), _
     XmlIgnoreAttribute(), _
     SoapIgnoreAttribute()> _
    Public Property usuarios() As EntityCollection(Of usuarios)
        Get
            ' Collection for association Usuarios_GruposUsuarios, fetched from the relationship
            ' manager on every read.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of usuarios)("asajasociosModel.Usuarios_GruposUsuarios", "usuarios")
        End Get
        Set(ByVal value As EntityCollection(Of usuarios))
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of usuarios)("asajasociosModel.Usuarios_GruposUsuarios", "usuarios", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Sets only idGrupo; idGrupoMenu and the gruposmenus link stay unset.
    ''' </summary>
    Public Shared Function Creategruposusuarios(ByVal idGrupo As Global.System.Int32) As gruposusuarios
        Dim gruposusuarios As New gruposusuarios()
        gruposusuarios.idGrupo = idGrupo
        Return gruposusuarios
    End Function
End Class
