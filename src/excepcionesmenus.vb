' Maps one row of the excepcionesmenus entity set in asajasociosModel onto an Entity Framework
' EntityObject, so that an ObjectContext can track it and save it. The integer key
' idExcepcionesMenus and two nullable integer columns, idMenu and idUsuario, live in private
' fields. Every setter wraps its write in ReportPropertyChanging and ReportPropertyChanged so the
' change tracker sees the edit. The menus and usuarios navigation properties keep no state of
' their own: each read or write looks up the entity's RelationshipManager by association name and
' role name.
Option Strict On
Option Explicit On


'''<summary>
''' No Metadoc Available
'''</summary>
<Global.System.Data.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="asajasociosModel", Name:="excepcionesmenus"),  _
 Global.System.Runtime.Serialization.DataContractAttribute(IsReference:=true),  _
 Global.System.Serializable()>  _
Public Class excepcionesmenus
    Inherits Global.System.Data.Objects.DataClasses.EntityObject
    
    '''<summary>
    '''Create a new excepcionesmenus object.
    '''</summary>
    '''<param name="idExcepcionesMenus">Initial value of the idExcepcionesMenus property.</param>
    Public Shared Function Createexcepcionesmenus(ByVal idExcepcionesMenus As Integer) As excepcionesmenus
        ' Only the key is filled here, so idMenu, idUsuario and both references stay Nothing until
        ' they are assigned. Createexcepcionesmenus(0) leaves _idExcepcionesMenus at its default
        ' of 0, so the key setter sees no change and raises no report.
        Dim excepcionesmenus As New excepcionesmenus()
        excepcionesmenus.idExcepcionesMenus = idExcepcionesMenus
        Return excepcionesmenus
    End Function
    '''<summary>
    '''No Metadoc Available
    '''</summary>
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property idExcepcionesMenus() As Integer
        Get
            Return Me._idExcepcionesMenus
        End Get
        Set
            ' The inequality test makes it a no-op to assign the current key again. No change
            ' events fire and the tracker is not told of an edit.
            If (Me._idExcepcionesMenus <> value) Then
                Me.ReportPropertyChanging("idExcepcionesMenus")
                Me._idExcepcionesMenus = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("idExcepcionesMenus")
            End If
        End Set
    End Property
    ''' <summary>
    ''' The getter reads this field directly. Only the setter above writes it, which keeps the
    ''' change reports in step with the stored value.
    ''' </summary>
    Private _idExcepcionesMenus As Integer
    
    '''<summary>
    '''No Metadoc Available
    '''</summary>
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property idMenu() As Global.System.Nullable(Of Integer)
        Get
            Return Me._idMenu
        End Get
        Set
            ' Unlike the key, this setter has no equality check, so assigning the same value still
            ' raises both reports. Nothing is accepted because the column is declared
            ' IsNullable:=true.
            Me.ReportPropertyChanging("idMenu")
            Me._idMenu = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("idMenu")
        End Set
    End Property
    Private _idMenu As Global.System.Nullable(Of Integer)
    
    '''<summary>
    '''No Metadoc Available
    '''</summary>
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property idUsuario() As Global.System.Nullable(Of Integer)
        Get
            Return Me._idUsuario
        End Get
        Set
            ' This follows the same report, write, report order as idMenu. The Changing report
            ' runs while the old value is still in the field, and the Changed report runs after
            ' the new value is stored.
            Me.ReportPropertyChanging("idUsuario")
            Me._idUsuario = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("idUsuario")
        End Set
    End Property
    Private _idUsuario As Global.System.Nullable(Of Integer)
    
    '''<summary>
    '''No Metadoc Available
    '''</summary>
    <Global.System.Data.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("asajasociosModel", "excepcionesmenus_menus", "menus"),  _
     Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Xml.Serialization.SoapIgnoreAttribute(),  _
     Global.System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property menus() As menus
        Get
            ' Reads the single related menus entity through the excepcionesmenus_menus
            ' association. The qualified association name and the role name must match the model
            ' exactly for the lookup to succeed. Returns Nothing when no menus entity is related
            ' or loaded.
            Return CType(Me,Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of menus)("asajasociosModel.excepcionesmenus_menus", "menus").Value
        End Get
        Set
            ' Assigning Value on the EntityReference changes the relationship itself. Assigning
            ' Nothing removes the related menus entity from this one.
            CType(Me,Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of menus)("asajasociosModel.excepcionesmenus_menus", "menus").Value = value
        End Set
    End Property
    '''<summary>
    '''No Metadoc Available
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public Property menusReference() As Global.System.Data.Objects.DataClasses.EntityReference(Of menus)
        Get
            ' Returns the EntityReference object itself rather than its Value, which gives callers
            ' Load, IsLoaded and EntityKey for the menus side.
            Return CType(Me,Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of menus)("asajasociosModel.excepcionesmenus_menus", "menus")
        End Get
        Set
            ' A Nothing value is ignored, so the RelationshipManager keeps whatever reference it
            ' already holds. A non-null reference is handed to InitializeRelatedReference to bind
            ' it to this entity.
            If (Not (value) Is Nothing) Then
                CType(Me,Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of menus)("asajasociosModel.excepcionesmenus_menus", "menus", value)
            End If
        End Set
    End Property
    
    '''<summary>
    '''No Metadoc Available
    '''</summary>
    <Global.System.Data.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("asajasociosModel", "excepcionesmenus_usuarios", "usuarios"),  _
     Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Xml.Serialization.SoapIgnoreAttribute(),  _
     Global.System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property usuarios() As usuarios
        Get
            ' Mirrors menus for the excepcionesmenus_usuarios association. It returns the related
            ' usuarios entity, or Nothing when none is related or loaded.
            Return CType(Me,Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of usuarios)("asajasociosModel.excepcionesmenus_usuarios", "usuarios").Value
        End Get
        Set
            CType(Me,Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of usuarios)("asajasociosModel.excepcionesmenus_usuarios", "usuarios").Value = value
        End Set
    End Property
    '''<summary>
    '''No Metadoc Available
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public Property usuariosReference() As Global.System.Data.Objects.DataClasses.EntityReference(Of usuarios)
        Get
            Return CType(Me,Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of usuarios)("asajasociosModel.excepcionesmenus_usuarios", "usuarios")
        End Get
        Set
            ' This uses the same guard as menusReference: Nothing leaves the existing usuarios
            ' reference untouched.
            If (Not (value) Is Nothing) Then
                CType(Me,Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of usuarios)("asajasociosModel.excepcionesmenus_usuarios", "usuarios", value)
            End If
        End Set
    End Property
    
End Class
