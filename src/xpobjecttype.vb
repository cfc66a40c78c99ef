Imports System.Data.Objects.DataClasses
Imports System.Runtime.Serialization

''' <summary>
''' Maps to the "xpobjecttype" entity of asajasociosModel. Only the context uses it: the key is its one member.
''' </summary>
<Serializable()>
<EdmEntityType(NamespaceName:="asajasociosModel", Name:="xpobjecttype")>
<DataContractAttribute(IsReference:=True)>
Public Class xpobjecttype
    Inherits EntityObject

    Private _OID As Integer

    ''' <summary>
    ''' Sets OID through its property, so the new object passes the same change notifications as any
    ''' later key assignment.
    ''' </summary>
    Public Shared Function Createxpobjecttype(ByVal OID As Integer) As xpobjecttype
        Dim entidad As xpobjecttype = New xpobjecttype
        entidad.OID = OID
        Return entidad
    End Function

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property OID() As Integer
        Get
            Return _OID
        End Get
        Set(ByVal value As Integer)
            ' The equality guard keeps a same-value write from reporting a key change, which
            ' Entity Framework would refuse on an attached object.
            If (_OID <> value) Then
                ReportPropertyChanging("OID")
                _OID = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("OID")
            End If
        End Set
    End Property

End Class
