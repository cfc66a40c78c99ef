' Defines an Entity Framework entity mapped to the constantesc type of asajasociosModel. It has an
' integer key, id, and three nullable string columns: CGR, DES and TIP. Each setter wraps its
' field write in ReportPropertyChanging and ReportPropertyChanged, so an attached ObjectContext
' records which columns changed before the next save.
Option Strict On
Option Explicit On

Imports System.Data.SqlClient
Imports MySql.Data.MySqlClient
Imports System.Data.Objects.DataClasses
Imports System.Runtime.Serialization

<Serializable()>
<EdmEntityType(NamespaceName:="asajasociosModel", Name:="constantesc")>
<DataContractAttribute(IsReference:=True)>
Public Class constantesc
    Inherits EntityObject

    Private _CGR As String
    Private _DES As String
    Private _TIP As String
    Private _id As Integer

    ''' <summary>
    ''' Builds an instance that holds only its key. CGR, DES and TIP stay Nothing, which their
    ''' nullable mappings accept.
    ''' </summary>
    Public Shared Function Createconstantesc(ByVal id As Integer) As constantesc
        Dim entidad As constantesc = New constantesc
        entidad.id = id
        Return entidad
    End Function

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property CGR() As String
        Get
            Return _CGR
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("CGR")
            ' Passing True tells SetValidValue the column is nullable, so Nothing is stored
            ' instead of rejected.
            _CGR = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("CGR")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property DES() As String
        Get
            Return _DES
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("DES")
            _DES = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("DES")
        End Set
    End Property

    <DataMemberAttribute()>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    Public Property TIP() As String
        Get
            Return _TIP
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("TIP")
            _TIP = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("TIP")
        End Set
    End Property

    <DataMemberAttribute()>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    Public Property id() As Integer
        Get
            Return _id
        End Get
        Set(ByVal value As Integer)
            ' The key raises change notifications only when it really changes. Assigning the
            ' current id again to a tracked entity therefore does not trip the context's refusal
            ' to modify key values.
            If (_id <> value) Then
                ReportPropertyChanging("id")
                _id = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("id")
            End If
        End Set
    End Property

End Class
