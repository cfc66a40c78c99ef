Imports System.Data.Objects.DataClasses
Imports System.Runtime.Serialization

''' <summary>
''' Maps to the "usuarios" entity of asajasociosModel: the far end of the links from entidades,
''' excepcionesmenus, movimientosrecibos, grupobd and gruposusuarios. idGrupo and idGrupoBD are
''' the foreign keys of Usuarios_GruposUsuarios and Usuarios_Grupobd.
''' </summary>
<Serializable()>
<EdmEntityType(NamespaceName:="asajasociosModel", Name:="usuarios")>
<DataContractAttribute(IsReference:=True)>
Public Class usuarios
    Inherits EntityObject

    ''' <summary>
    ''' Backing fields are written only through the property setters below, which bracket each write
    ''' with change notifications.
    ''' </summary>
    Private _idUsuario As Integer
    Private _idGrupo As Nullable(Of Integer)
    Private _idGrupoBD As Nullable(Of Integer)

    ''' <summary>
    ''' Sets only the key; idGrupo and idGrupoBD stay Nothing until assigned, which the model allows
    ''' since both are nullable.
    ''' </summary>
    Public Shared Function Createusuarios(ByVal idUsuario As Integer) As usuarios
        Dim usuario As usuarios = New usuarios
        usuario.idUsuario = idUsuario
        Return usuario
    End Function

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property idUsuario() As Integer
        Get
            Return _idUsuario
        End Get
        Set(ByVal value As Integer)
            ' Assigning the key its current value is a no-op, so no change is reported; Entity
            ' Framework rejects key changes on an object it tracks, so a same-value write must not
            ' reach ReportPropertyChanging.
            If (_idUsuario <> value) Then
                ReportPropertyChanging("idUsuario")
                _idUsuario = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("idUsuario")
            End If
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property idGrupo() As Nullable(Of Integer)
        Get
            Return _idGrupo
        End Get
        Set(ByVal value As Nullable(Of Integer))
            ' Unlike idUsuario there is no equality check: assigning the same value still reports
            ' a change for the property.
            ReportPropertyChanging("idGrupo")
            ' SetValidValue passes a nullable value through, so assigning Nothing clears the group
            ' link.
            _idGrupo = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("idGrupo")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property idGrupoBD() As Nullable(Of Integer)
        Get
            Return _idGrupoBD
        End Get
        Set(ByVal value As Nullable(Of Integer))
            ReportPropertyChanging("idGrupoBD")
            _idGrupoBD = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("idGrupoBD")
        End Set
    End Property

End Class
