' Defines the cuentascorreo entity of asajasociosModel, keyed by idCuenta. It has the string
' columns Codigo, ServidorSMTP, Remitente, CuentaCorreo and Password, a nullable integer Puerto,
' and the nullable Booleans SSL and Oculto. Scalar setters report every write to the owning
' ObjectContext's change tracker. The correos property is the collection end of the
' correos_cuentas association, whose single-valued end is correos.cuentascorreo, so related rows
' can be reached from either class.
Imports System.Data.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

<Serializable()>
<EdmEntityType(NamespaceName:="asajasociosModel", Name:="cuentascorreo")>
<DataContractAttribute(IsReference:=True)>
Public Class cuentascorreo
    Inherits EntityObject

    Private _idCuenta As Integer
    Private _Codigo As String
    Private _ServidorSMTP As String
    Private _Remitente As String
    Private _CuentaCorreo As String
    Private _Password As String
    Private _Puerto As Nullable(Of Integer)
    Private _SSL As Nullable(Of Boolean)
    Private _Oculto As Nullable(Of Boolean)

    ''' <summary>
    ''' Returns an instance with only idCuenta set. All other columns stay Nothing, and the correos
    ''' collection starts empty.
    ''' </summary>
    Public Shared Function Createcuentascorreo(ByVal idCuenta As Integer) As cuentascorreo
        Dim entidad As cuentascorreo = New cuentascorreo
        entidad.idCuenta = idCuenta
        Return entidad
    End Function

    <DataMemberAttribute()>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    Public Property idCuenta() As Integer
        Get
            Return _idCuenta
        End Get
        Set(ByVal value As Integer)
            ' The key reports a change only when the new value differs. This avoids the context's
            ' rejection of key edits when the same idCuenta is assigned again.
            If (_idCuenta <> value) Then
                ReportPropertyChanging("idCuenta")
                _idCuenta = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("idCuenta")
            End If
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property Codigo() As String
        Get
            Return _Codigo
        End Get
        Set(ByVal value As String)
            ' True lets Nothing through SetValidValue for this nullable string column, and the
            ' other string setters here do the same.
            ReportPropertyChanging("Codigo")
            _Codigo = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Codigo")
        End Set
    End Property

    <DataMemberAttribute()>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    Public Property ServidorSMTP() As String
        Get
            Return _ServidorSMTP
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("ServidorSMTP")
            _ServidorSMTP = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ServidorSMTP")
        End Set
    End Property

    <DataMemberAttribute()>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    Public Property Remitente() As String
        Get
            Return _Remitente
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("Remitente")
            _Remitente = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Remitente")
        End Set
    End Property

    <DataMemberAttribute()>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    Public Property CuentaCorreo() As String
        Get
            Return _CuentaCorreo
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("CuentaCorreo")
            _CuentaCorreo = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("CuentaCorreo")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property Password() As String
        Get
            Return _Password
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("Password")
            _Password = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Password")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property Puerto() As Nullable(Of Integer)
        Get
            Return _Puerto
        End Get
        Set(ByVal value As Nullable(Of Integer))
            ReportPropertyChanging("Puerto")
            ' Nothing is accepted, and no range check is made. For example, 0 or -1 are stored
            ' exactly as given.
            _Puerto = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Puerto")
        End Set
    End Property

    <DataMemberAttribute()>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    Public Property SSL() As Nullable(Of Boolean)
        Get
            Return _SSL
        End Get
        Set(ByVal value As Nullable(Of Boolean))
            ReportPropertyChanging("SSL")
            ' SSL and Oculto each have three states: True, False or Nothing. Reading .Value while
            ' the field is Nothing throws InvalidOperationException.
            _SSL = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SSL")
        End Set
    End Property

    <DataMemberAttribute()>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    Public Property Oculto() As Nullable(Of Boolean)
        Get
            Return _Oculto
        End Get
        Set(ByVal value As Nullable(Of Boolean))
            ReportPropertyChanging("Oculto")
            _Oculto = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Oculto")
        End Set
    End Property

    ''' <summary>
    ''' XmlIgnore and SoapIgnore drop the collection from XML and SOAP output, while DataMember
    ''' keeps it for data contracts, where IsReference prevents endless recursion through the
    ''' correos back-references.
    ''' </summary>
    <DataMemberAttribute()>
    <XmlIgnore()>
    <EdmRelationshipNavigationPropertyAttribute("asajasociosModel", "correos_cuentas", "correos")>
    <SoapIgnore()>
    Public Property correos() As EntityCollection(Of correos)
        Get
            ' Returns the live EntityCollection for association asajasociosModel.correos_cuentas
            ' and role correos. Adding or removing items updates each message's cuentascorreo
            ' reference.
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of correos)("asajasociosModel.correos_cuentas", "correos")
        End Get
        Set(ByVal value As EntityCollection(Of correos))
            ' Nothing is ignored. A non-null collection is attached through
            ' InitializeRelatedCollection, which is how a deserialized collection is tied to this
            ' entity.
            If (Not value Is Nothing) Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of correos)("asajasociosModel.correos_cuentas", "correos", value)
            End If
        End Set
    End Property

End Class
