' Defines the correos entity of asajasociosModel. It has an integer key, idcorreo, and the string
' columns Remitente, Destinatario, DireccionRespuesta, Asunto, Cuerpo and RutaFicheroAdjunto. It
' also has two nullable integer ids and five nullable DateTime columns. Scalar setters report each
' write to the change tracker. The two navigation properties read and write through the entity's
' RelationshipManager: cuentascorreo follows the correos_cuentas association to one cuentascorreo,
' and ficheros follows correos_ficheros to one ficheros. The collection side of correos_cuentas is
' cuentascorreo.correos, so the association and role strings in both classes must match the model.
Imports System.ComponentModel
Imports System.Data.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

<Serializable()>
<DataContractAttribute(IsReference:=True)>
<EdmEntityType(NamespaceName:="asajasociosModel", Name:="correos")>
Public Class correos
    Inherits EntityObject

    Private _idcorreo As Integer
    Private _idcuenta As Nullable(Of Integer)
    Private _Remitente As String
    Private _Destinatario As String
    Private _DireccionRespuesta As String
    Private _Asunto As String
    Private _Cuerpo As String
    Private _RutaFicheroAdjunto As String
    Private _idFicheroAdjunto As Nullable(Of Integer)
    Private _FechaCreacion As Nullable(Of DateTime)
    Private _FechaEnvio As Nullable(Of DateTime)
    Private _FechaUltimoIntento As Nullable(Of DateTime)
    Private _FechaAnulacion As Nullable(Of DateTime)
    Private _FechaAvisoError As Nullable(Of DateTime)

    ''' <summary>
    ''' Creates an instance that carries only idcorreo. Every other scalar, including idcuenta and
    ''' idFicheroAdjunto, stays Nothing, and neither navigation reference holds an entity yet.
    ''' </summary>
    Public Shared Function Createcorreos(ByVal idcorreo As Integer) As correos
        Dim entidad As correos = New correos
        entidad.idcorreo = idcorreo
        Return entidad
    End Function

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property idcorreo() As Integer
        Get
            Return _idcorreo
        End Get
        Set(ByVal value As Integer)
            ' The key notifies only on a real change, so reassigning the same idcorreo to a
            ' tracked entity is a harmless no-op instead of a rejected key modification.
            If (_idcorreo <> value) Then
                ReportPropertyChanging("idcorreo")
                _idcorreo = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("idcorreo")
            End If
        End Set
    End Property

    <DataMemberAttribute()>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    Public Property idcuenta() As Nullable(Of Integer)
        Get
            Return _idcuenta
        End Get
        Set(ByVal value As Nullable(Of Integer))
            ' idcuenta is an ordinary nullable scalar. This setter does not touch the
            ' cuentascorreo reference, and the cuentascorreo setter does not write this field.
            ReportPropertyChanging("idcuenta")
            _idcuenta = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("idcuenta")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property Remitente() As String
        Get
            Return _Remitente
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("Remitente")
            ' SetValidValue with True accepts Nothing, so each string column here can be left
            ' unset.
            _Remitente = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Remitente")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property Destinatario() As String
        Get
            Return _Destinatario
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("Destinatario")
            _Destinatario = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Destinatario")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property DireccionRespuesta() As String
        Get
            Return _DireccionRespuesta
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("DireccionRespuesta")
            _DireccionRespuesta = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("DireccionRespuesta")
        End Set
    End Property

    <DataMemberAttribute()>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    Public Property Asunto() As String
        Get
            Return _Asunto
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("Asunto")
            _Asunto = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Asunto")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property Cuerpo() As String
        Get
            Return _Cuerpo
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("Cuerpo")
            _Cuerpo = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Cuerpo")
        End Set
    End Property

    <DataMemberAttribute()>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    Public Property RutaFicheroAdjunto() As String
        Get
            Return _RutaFicheroAdjunto
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("RutaFicheroAdjunto")
            _RutaFicheroAdjunto = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("RutaFicheroAdjunto")
        End Set
    End Property

    <DataMemberAttribute()>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    Public Property idFicheroAdjunto() As Nullable(Of Integer)
        Get
            Return _idFicheroAdjunto
        End Get
        Set(ByVal value As Nullable(Of Integer))
            ReportPropertyChanging("idFicheroAdjunto")
            _idFicheroAdjunto = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("idFicheroAdjunto")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property FechaCreacion() As Nullable(Of DateTime)
        Get
            Return _FechaCreacion
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            ReportPropertyChanging("FechaCreacion")
            ' All five date columns accept Nothing, so any combination of them may be unset on a
            ' given row.
            _FechaCreacion = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("FechaCreacion")
        End Set
    End Property

    <DataMemberAttribute()>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    Public Property FechaEnvio() As Nullable(Of DateTime)
        Get
            Return _FechaEnvio
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            ReportPropertyChanging("FechaEnvio")
            _FechaEnvio = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("FechaEnvio")
        End Set
    End Property

    <DataMemberAttribute()>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    Public Property FechaUltimoIntento() As Nullable(Of DateTime)
        Get
            Return _FechaUltimoIntento
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            ReportPropertyChanging("FechaUltimoIntento")
            _FechaUltimoIntento = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("FechaUltimoIntento")
        End Set
    End Property

    <DataMemberAttribute()>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    Public Property FechaAnulacion() As Nullable(Of DateTime)
        Get
            Return _FechaAnulacion
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            ReportPropertyChanging("FechaAnulacion")
            _FechaAnulacion = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("FechaAnulacion")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property FechaAvisoError() As Nullable(Of DateTime)
        Get
            Return _FechaAvisoError
        End Get
        Set(ByVal value As Nullable(Of DateTime))
            ReportPropertyChanging("FechaAvisoError")
            _FechaAvisoError = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("FechaAvisoError")
        End Set
    End Property

    ''' <summary>
    ''' XmlIgnore and SoapIgnore keep the related account out of XML and SOAP output, while
    ''' DataMember keeps it for data-contract serialization. There, IsReference on both classes lets
    ''' the correos-to-cuentascorreo-to-correos cycle be written once per object instead of
    ''' recursing.
    ''' </summary>
    <DataMemberAttribute()>
    <SoapIgnore()>
    <EdmRelationshipNavigationPropertyAttribute("asajasociosModel", "correos_cuentas", "cuentascorreo")>
    <XmlIgnore()>
    Public Property cuentascorreo() As cuentascorreo
        Get
            ' The reference is looked up on every call by association name
            ' asajasociosModel.correos_cuentas and target role cuentascorreo. Value returns the
            ' entity the reference holds, or Nothing when it holds none.
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of cuentascorreo)("asajasociosModel.correos_cuentas", "cuentascorreo").Value
        End Get
        Set(ByVal value As cuentascorreo)
            ' Assigning Value sets the other end of correos_cuentas. Entity Framework also adds
            ' this message to, or removes it from, the inverse cuentascorreo.correos collection.
            DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of cuentascorreo)("asajasociosModel.correos_cuentas", "cuentascorreo").Value = value
        End Set
    End Property

    ''' <summary>
    ''' Exposes the EntityReference object itself, for example to call Load or inspect the
    ''' relationship. Browsable(False) hides it from property grids and designers.
    ''' </summary>
    <Browsable(False)>
    <DataMemberAttribute()>
    Public Property cuentascorreoReference() As EntityReference(Of cuentascorreo)
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of cuentascorreo)("asajasociosModel.correos_cuentas", "cuentascorreo")
        End Get
        Set(ByVal value As EntityReference(Of cuentascorreo))
            ' A Nothing assignment is ignored, so this setter cannot clear the reference. A
            ' non-null value is handed to InitializeRelatedReference, which is how a deserialized
            ' reference gets attached to this entity.
            If (Not value Is Nothing) Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of cuentascorreo)("asajasociosModel.correos_cuentas", "cuentascorreo", value)
            End If
        End Set
    End Property

    <EdmRelationshipNavigationPropertyAttribute("asajasociosModel", "correos_ficheros", "ficheros")>
    <DataMemberAttribute()>
    <SoapIgnore()>
    <XmlIgnore()>
    Public Property ficheros() As ficheros
        Get
            ' Uses the same pattern as cuentascorreo, but over association
            ' asajasociosModel.correos_ficheros with target role ficheros. It returns Nothing when
            ' no ficheros is held.
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ficheros)("asajasociosModel.correos_ficheros", "ficheros").Value
        End Get
        Set(ByVal value As ficheros)
            ' Setting Value changes the correos_ficheros relationship. This setter does not write
            ' idFicheroAdjunto or RutaFicheroAdjunto.
            DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ficheros)("asajasociosModel.correos_ficheros", "ficheros").Value = value
        End Set
    End Property

    <DataMemberAttribute()>
    <Browsable(False)>
    Public Property ficherosReference() As EntityReference(Of ficheros)
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ficheros)("asajasociosModel.correos_ficheros", "ficheros")
        End Get
        Set(ByVal value As EntityReference(Of ficheros))
            ' As with cuentascorreoReference, Nothing is ignored, and a non-null reference is
            ' attached through InitializeRelatedReference.
            If (Not value Is Nothing) Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ficheros)("asajasociosModel.correos_ficheros", "ficheros", value)
            End If
        End Set
    End Property

End Class
