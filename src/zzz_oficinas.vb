Imports System.Data.Objects.DataClasses
Imports System.Runtime.Serialization

''' <summary>
''' Maps to the "zzz_oficinas" entity of asajasociosModel. Only the context uses it: the key is its one member.
''' </summary>
<Serializable()>
<EdmEntityType(NamespaceName:="asajasociosModel", Name:="zzz_oficinas")>
<DataContractAttribute(IsReference:=True)>
Public Class zzz_oficinas
    Inherits EntityObject

    Private _id As Integer

    Public Shared Function Createzzz_oficinas(ByVal id As Integer) As zzz_oficinas
        Dim entidad As zzz_oficinas = New zzz_oficinas
        entidad.id = id
        Return entidad
    End Function

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property id() As Integer
        Get
            Return _id
        End Get
        Set(ByVal value As Integer)
            If (_id <> value) Then
                ReportPropertyChanging("id")
                _id = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("id")
            End If
        End Set
    End Property

End Class
