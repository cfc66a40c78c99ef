' Maps a province row of the asajasociosModel onto an Entity Framework EntityObject, keyed by a
' text code, with a nullable name and a collection of comarcas reached through the
' comarca_provincia relationship. Writes go through ReportPropertyChanging and
' ReportPropertyChanged so the tracking context sees each edit.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data.EntityClient
Imports System.Data.Objects
Imports System.Data.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

<Serializable(),  _
 DataContractAttribute(IsReference:=true),  _
 EdmEntityTypeAttribute(NamespaceName:="asajasociosModel", Name:="provincias")>  _
Public Class provincias
    Inherits EntityObject
    
    ''' <summary>
    ''' Returns an untracked instance whose only set value is the key; Nombre stays Nothing.
    ''' </summary>
    Public Shared Function Createprovincias(ByVal codigoProvincia As String) As provincias
        Dim provincias As New provincias()
        provincias.CodigoProvincia = codigoProvincia
        Return provincias
    End Function
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property CodigoProvincia() As String
        Get
            Return Me._CodigoProvincia
        End Get
        Set
            ' VB string comparison treats Nothing and an empty string as equal, so changing the
            ' key from Nothing to "" raises no notifications and leaves the field as Nothing.
            If (Me._CodigoProvincia <> value) Then
                Me.ReportPropertyChanging("CodigoProvincia")
                ' Passing false as the nullable flag matches IsNullable:=false on the key
                ' attribute.
                Me._CodigoProvincia = StructuralObject.SetValidValue(value,false)
                Me.ReportPropertyChanged("CodigoProvincia")
            End If
        End Set
    End Property
    Private _CodigoProvincia As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Nombre() As String
        Get
            Return Me._Nombre
        End Get
        Set
            Me.ReportPropertyChanging("Nombre")
            Me._Nombre = StructuralObject.SetValidValue(value,true)
            Me.ReportPropertyChanged("Nombre")
        End Set
    End Property
    Private _Nombre As String
    
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("asajasociosModel", "comarca_provincia", "comarcas")>  _
    Public Property comarcas() As EntityCollection(Of comarcas)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of comarcas)("asajasociosModel.comarca_provincia", "comarcas")
        End Get
        Set
            ' Nothing is ignored, so assigning it never replaces the existing comarcas collection.
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of comarcas)("asajasociosModel.comarca_provincia", "comarcas", value)
            End If
        End Set
    End Property
    
End Class
