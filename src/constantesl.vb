' Defines the constantesl entity of asajasociosModel. It has an integer key, NLI, four nullable
' string columns (COD, CGR, DES and VAA) and one nullable Double, VAN. Every setter brackets its
' field write with ReportPropertyChanging and ReportPropertyChanged, which is how the owning
' ObjectContext learns which columns belong in an update. Createconstantesl sets only the key, so
' callers fill the remaining columns afterwards through these setters.
Option Strict On
Option Explicit On

Imports System.Data.SqlClient
Imports MySql.Data.MySqlClient
Imports System.Data.Objects.DataClasses
Imports System.Runtime.Serialization

<Serializable()>
<EdmEntityType(NamespaceName:="asajasociosModel", Name:="constantesl")>
<DataContractAttribute(IsReference:=True)>
Public Class constantesl
    Inherits EntityObject

    Private _NLI As Integer
    Private _COD As String
    Private _CGR As String
    Private _DES As String
    Private _VAA As String
    Private _VAN As Nullable(Of Double)

    ''' <summary>
    ''' Only NLI is assigned here. COD, CGR, DES, VAA and VAN start as Nothing, and all of their
    ''' mappings declare IsNullable True.
    ''' </summary>
    Public Shared Function Createconstantesl(ByVal nLI As Integer) As constantesl
        Dim entidad As constantesl = New constantesl
        entidad.NLI = nLI
        Return entidad
    End Function

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property NLI() As Integer
        Get
            Return _NLI
        End Get
        Set(ByVal value As Integer)
            ' Assigning the value NLI already holds is skipped, so no change is reported for the
            ' key. A real change on an entity the context already tracks as unchanged or modified
            ' is refused, because NLI is the entity key.
            If (_NLI <> value) Then
                ReportPropertyChanging("NLI")
                _NLI = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("NLI")
            End If
        End Set
    End Property

    <DataMemberAttribute()>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    Public Property COD() As String
        Get
            Return _COD
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("COD")
            ' True marks the column as nullable for SetValidValue, so assigning Nothing clears COD
            ' rather than throwing.
            _COD = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("COD")
        End Set
    End Property

    <DataMemberAttribute()>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    Public Property CGR() As String
        Get
            Return _CGR
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("CGR")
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
    Public Property VAA() As String
        Get
            Return _VAA
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("VAA")
            _VAA = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("VAA")
        End Set
    End Property

    <DataMemberAttribute()>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    Public Property VAN() As Nullable(Of Double)
        Get
            Return _VAN
        End Get
        Set(ByVal value As Nullable(Of Double))
            ReportPropertyChanging("VAN")
            ' The Nullable(Of Double) overload passes both numbers and Nothing through unchanged.
            ' For example, assigning 2.5 stores 2.5, and assigning Nothing leaves VAN without a
            ' value.
            _VAN = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("VAN")
        End Set
    End Property

End Class
