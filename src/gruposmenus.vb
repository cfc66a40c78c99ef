' Maps the gruposmenus entity: an integer key, a nullable Descripcion and two collections,
' gruposusuarios and menus. The gruposusuarios collection is one end of association
' GrupoUsuarios_GrupoMenus; its other end is the single gruposmenus reference on gruposusuarios.
' The relationship manager therefore treats adding an item here and setting that reference there
' as the same link.
Option Strict Off
Imports System.Data.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

<EdmEntityTypeAttribute(NamespaceName:="asajasociosModel", Name:="gruposmenus")> _
<Serializable()> _
<DataContractAttribute(IsReference:=True)> _
Partial Public Class gruposmenus
    Inherits EntityObject

    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false), _
     DataMemberAttribute()> _
    Public Property idGruposMenus() As Integer
        Get
            Return Me._idGruposMenus
        End Get
        Set(ByVal value As Integer)
            ' Only a different key value passes; the Descripcion setter has no such check.
            If (Me._idGruposMenus <> value) Then
                Me.OnidGruposMenusChanging(value)
                Me.ReportPropertyChanging("idGruposMenus")
                Me._idGruposMenus = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("idGruposMenus")
                Me.OnidGruposMenusChanged()
            End If
        End Set
    End Property
    Private _idGruposMenus As Integer
    Partial Private Sub OnidGruposMenusChanging(ByVal value As Integer)
    End Sub
    Partial Private Sub OnidGruposMenusChanged()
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
    ''' The attribute order differs from grupobd but has the same effect: data-contract
    ''' serialization includes the collection, and XML and SOAP serialization skip it.
    ''' </summary>
    <DataMemberAttribute(), _
     EdmRelationshipNavigationPropertyAttribute("asajasociosModel", "GrupoUsuarios_GrupoMenus", "gruposusuarios"), _
     XmlIgnoreAttribute(), _
     SoapIgnoreAttribute()> _
    Public Property gruposusuarios() As EntityCollection(Of gruposusuarios)
        Get
            ' Looked up on every read by association name and by the role name gruposusuarios,
            ' which selects the far end of the association.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of gruposusuarios)("asajasociosModel.GrupoUsuarios_GrupoMenus", "gruposusuarios")
        End Get
        Set(ByVal value As EntityCollection(Of gruposusuarios))
            ' Nothing is ignored, so assigning Nothing leaves the existing relationships in place;
            ' a non-null collection is attached through InitializeRelatedCollection.
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of gruposusuarios)("asajasociosModel.GrupoUsuarios_GrupoMenus", "gruposusuarios", value)
            End If
        End Set
    End Property

    <DataMemberAttribute(), _
     EdmRelationshipNavigationPropertyAttribute("asajasociosModel", "Menus_GruposMenus", "menus"), _
     XmlIgnoreAttribute(), _
     SoapIgnoreAttribute()> _
    Public Property menus() As EntityCollection(Of menus)
        Get
            ' Same lookup for association Menus_GruposMenus, role menus. A misspelt name fails
            ' only when the property is first used.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of menus)("asajasociosModel.Menus_GruposMenus", "menus")
        End Get
        Set(ByVal value As EntityCollection(Of menus))
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of menus)("asajasociosModel.Menus_GruposMenus", "menus", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Sets only idGruposMenus; both collections come from the relationship manager on first read.
    ''' </summary>
    Public Shared Function Creategruposmenus(ByVal idGruposMenus As Global.System.Int32) As gruposmenus
        Dim gruposmenus As New gruposmenus()
        gruposmenus.idGruposMenus = idGruposMenus
        Return gruposmenus
    End Function
End Class
