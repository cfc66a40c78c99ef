' Maps the grupobd entity of asajasociosModel: an integer key, a nullable Descripcion and two
' collection navigation properties, conexionesbd and usuarios. The collections are not stored in
' fields; each read fetches them from the entity's RelationshipManager by association name and
' target role. Scalar setters notify the change tracker around each write.
Option Strict Off
Imports System
Imports System.Data.Objects
Imports System.Data.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

<EdmEntityTypeAttribute(NamespaceName:="asajasociosModel", Name:="grupobd")> _
<Serializable()> _
<DataContractAttribute(IsReference:=True)> _
Partial Public Class grupobd
    Inherits EntityObject

    ''' <summary>
    ''' The key setter acts only on a changed value, whereas the Descripcion setter notifies on
    ''' every assignment.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false)> _
    <DataMemberAttribute()> _
    Public Property idGrupoBD() As Integer
        Get
            Return Me._idGrupoBD
        End Get
        Set(ByVal value As Integer)
            If Me._idGrupoBD <> value Then
                Me.OnidGrupoBDChanging(value)
                Me.ReportPropertyChanging("idGrupoBD")
                Me._idGrupoBD = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("idGrupoBD")
                Me.OnidGrupoBDChanged()
            End If
        End Set
    End Property
    Private _idGrupoBD As Integer
    Partial Private Sub OnidGrupoBDChanging(ByVal value As Integer)
    End Sub
    Partial Private Sub OnidGrupoBDChanged()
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
    ''' XmlIgnore and SoapIgnore keep the related collection out of XML and SOAP output, while
    ''' DataMember keeps it in data-contract serialization. IsReference on the class lets repeated
    ''' objects there be written once and then referenced.
    ''' </summary>
    <EdmRelationshipNavigationPropertyAttribute("asajasociosModel", "Conexionesbd_Grupobd", "conexionesbd")> _
    <XmlIgnoreAttribute()> _
    <SoapIgnoreAttribute()> _
    <DataMemberAttribute()> _
Public Property conexionesbd() As EntityCollection(Of conexionesbd)
        Get
            ' The relationship manager returns the collection for association
            ' Conexionesbd_Grupobd, role conexionesbd. This getter itself issues no load, so the
            ' collection can be empty until the context fills it.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of conexionesbd)("asajasociosModel.Conexionesbd_Grupobd", "conexionesbd")
        End Get
        Set(ByVal value As EntityCollection(Of conexionesbd))
            ' Nothing is ignored. A supplied collection, such as one rebuilt by the data-contract
            ' serializer, is handed to the relationship manager rather than assigned to a field.
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of conexionesbd)("asajasociosModel.Conexionesbd_Grupobd", "conexionesbd", value)
            End If
        End Set
    End Property

    <EdmRelationshipNavigationPropertyAttribute("asajasociosModel", "Usuarios_Grupobd", "usuarios")> _
    <XmlIgnoreAttribute()> _
    <SoapIgnoreAttribute()> _
    <DataMemberAttribute()> _
Public Property usuarios() As EntityCollection(Of usuarios)
        Get
            ' Same lookup pattern for association Usuarios_Grupobd. The association and role
            ' strings must match the conceptual model exactly, or the lookup fails at run time.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of usuarios)("asajasociosModel.Usuarios_Grupobd", "usuarios")
        End Get
        Set(ByVal value As EntityCollection(Of usuarios))
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of usuarios)("asajasociosModel.Usuarios_Grupobd", "usuarios", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Builds an instance with only idGrupoBD set; both collections come from the relationship
    ''' manager when first read.
    ''' </summary>
    Public Shared Function Creategrupobd(ByVal idGrupoBD As Global.System.Int32) As grupobd
        Dim grupobd As New grupobd()
        grupobd.idGrupoBD = idGrupoBD
        Return grupobd
    End Function

End Class
