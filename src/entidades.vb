''' <summary>
''' Maps one row of the entidades entity set to an Entity Framework object that tracks its own
''' changes. It holds a string key, contact, banking and audit values, numeric lookup ids, and links
''' to related collections and single references. Each scalar setter wraps its write between
''' ReportPropertyChanging and ReportPropertyChanged, so the base EntityObject and any attached
''' change tracker see every assignment. The value passes through StructuralObject.SetValidValue,
''' which applies the nullability declared in the attribute. Navigation properties keep no fields of
''' their own. Instead they ask the RelationshipManager for a collection or reference by
''' relationship and role name, so those strings must match the model.
''' </summary>
<Global.System.Serializable(), _
 Global.System.Data.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="asajasociosModel", Name:="entidades"), _
 Global.System.Runtime.Serialization.DataContractAttribute(IsReference:=True)> _
Public Class entidades
    Inherits Global.System.Data.Objects.DataClasses.EntityObject

#Region "Factory Method"

    '''<summary>
    ''' Create a new entidades object.
    '''</summary>
    '''<param name="codigoEntidad">Initial value of the CodigoEntidad property.</param>
    Public Shared Function Createentidades(ByVal codigoEntidad As String) As entidades
        ' The parameterless constructor leaves every property except the key as Nothing. The new
        ' object is detached, with no context tracking it, until a caller adds or attaches it.
        Dim entidades As New entidades()
        ' Assigning through the property rather than the field keeps the null check and change
        ' notifications in force. For example, Createentidades("") leaves the key as Nothing,
        ' because the setter sees Nothing and "" as equal and skips the write.
        entidades.CodigoEntidad = codigoEntidad
        Return entidades
    End Function

#End Region

#Region "Scalar Properties"

    ''' <summary>
    ''' EntityKeyProperty makes this string the entity's identity, and IsNullable:=False makes it
    ''' mandatory. The framework rejects edits to a key that already identifies a tracked entity, so
    ''' set it before the object is attached.
    ''' </summary>
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), _
     Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property CodigoEntidad() As String
        Get
            ' Returns the backing field as it is; a read does no loading and no validation.
            Return Me._CodigoEntidad
        End Get
        Set(ByVal value As String)
            ' VB's <> on strings treats Nothing and "" as equal, so switching between them raises
            ' no notifications and skips the null check below. Assigning the current value again
            ' is also filtered out, and this is the only setter in the class that filters
            ' unchanged values.
            If (Me._CodigoEntidad <> value) Then
                ' Runs before the field changes, so PropertyChanging listeners and the tracker
                ' still see the old key in place.
                Me.ReportPropertyChanging("CodigoEntidad")
                ' The False argument makes SetValidValue throw on Nothing, so the key is non-null
                ' whenever this line completes.
                Me._CodigoEntidad = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, False)
                ' Raised after the write, so PropertyChanged subscribers read the new key.
                Me.ReportPropertyChanged("CodigoEntidad")
            End If
        End Set
    End Property
    ''' <summary>
    ''' Backing field for the key. It stays Nothing until a setter call passes the comparison above
    ''' with a value that differs.
    ''' </summary>
    Private _CodigoEntidad As String

    ''' <summary>
    ''' A nullable, non-key value. Unlike the key setter there is no equality test, so each
    ''' assignment, even of the same string, raises both notifications.
    ''' </summary>
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), _
     Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property NumeroSocio() As String
        Get
            Return Me._NumeroSocio
        End Get
        Set(ByVal value As String)
            ' Every scalar setter from here down follows the same three steps: report changing,
            ' store the checked value, report changed. A new property should keep that order so
            ' listeners see consistent before and after states.
            Me.ReportPropertyChanging("NumeroSocio")
            ' True allows Nothing, so SetValidValue hands the string back as given. No length,
            ' trimming or format rule is applied here.
            Me._NumeroSocio = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("NumeroSocio")
        End Set
    End Property
    Private _NumeroSocio As String

    ''' <summary>
    ''' Dates are Nullable(Of Date), so a row without the date is carried as an empty Nullable
    ''' rather than a sentinel date.
    ''' </summary>
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), _
     Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property FechaAlta() As Global.System.Nullable(Of Date)
        Get
            Return Me._FechaAlta
        End Get
        Set(ByVal value As Global.System.Nullable(Of Date))
            Me.ReportPropertyChanging("FechaAlta")
            ' The Nullable overload of SetValidValue takes no nullability flag and returns the
            ' value as passed, empty or not.
            Me._FechaAlta = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("FechaAlta")
        End Set
    End Property
    ''' <summary>
    ''' Starts with no value until the setter or the materializer assigns one.
    ''' </summary>
    Private _FechaAlta As Global.System.Nullable(Of Date)

    ''' <summary>
    ''' Stored independently of FechaAlta. Nothing in this class compares the two dates or requires
    ''' one to precede the other.
    ''' </summary>
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), _
     Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property FechaBaja() As Global.System.Nullable(Of Date)
        Get
            Return Me._FechaBaja
        End Get
        Set(ByVal value As Global.System.Nullable(Of Date))
            Me.ReportPropertyChanging("FechaBaja")
            ' Assigning a date here does not change idCausaBaja or ObservacionesBaja; each value
            ' is set on its own.
            Me._FechaBaja = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("FechaBaja")
        End Set
    End Property
    Private _FechaBaja As Global.System.Nullable(Of Date)

    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), _
     Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property ObservacionesBaja() As String
        Get
            ' A read returns exactly what was stored, Nothing included.
            Return Me._ObservacionesBaja
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("ObservacionesBaja")
            ' Free text held alongside FechaBaja; an empty string and Nothing are both kept as
            ' given.
            Me._ObservacionesBaja = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("ObservacionesBaja")
        End Set
    End Property
    Private _ObservacionesBaja As String

    ''' <summary>
    ''' A plain number. The enumeraciones3 navigation reaches its related row through the
    ''' relationship named idTipoDocumentoIdentidad.
    ''' </summary>
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), _
     Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property idTipoDocumentoIdentidad() As Global.System.Nullable(Of Integer)
        Get
            Return Me._idTipoDocumentoIdentidad
        End Get
        Set(ByVal value As Global.System.Nullable(Of Integer))
            Me.ReportPropertyChanging("idTipoDocumentoIdentidad")
            ' This setter touches only the number; it neither reads nor writes enumeraciones3 or
            ' its reference.
            Me._idTipoDocumentoIdentidad = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("idTipoDocumentoIdentidad")
        End Set
    End Property
    Private _idTipoDocumentoIdentidad As Global.System.Nullable(Of Integer)

    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), _
     Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property DocumentoIdentidad() As String
        Get
            ' Text is kept as stored, so leading zeros and letters in a document number survive a
            ' round trip.
            Return Me._DocumentoIdentidad
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("DocumentoIdentidad")
            ' Nothing here checks this text against idTipoDocumentoIdentidad; any pairing rule
            ' lives outside this class.
            Me._DocumentoIdentidad = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("DocumentoIdentidad")
        End Set
    End Property
    Private _DocumentoIdentidad As String

    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), _
     Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property idTipoSocio() As Global.System.Nullable(Of Integer)
        Get
            ' Returns Nothing-valued Nullable when no type has been set, so callers must handle
            ' the empty case before using .Value.
            Return Me._idTipoSocio
        End Get
        Set(ByVal value As Global.System.Nullable(Of Integer))
            Me.ReportPropertyChanging("idTipoSocio")
            ' Only the number changes; enumeraciones4, which follows the idTipoSocio relationship,
            ' is not updated by this setter.
            Me._idTipoSocio = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("idTipoSocio")
        End Set
    End Property
    Private _idTipoSocio As Global.System.Nullable(Of Integer)

    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), _
     Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property RazonSocial() As String
        Get
            ' A name-like value that accepts Nothing, so a row may carry it, the representative
            ' fields below, both, or neither.
            Return Me._RazonSocial
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("RazonSocial")
            ' Every call reports a change, so binding a text box that rewrites the same value
            ' still raises both events.
            Me._RazonSocial = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("RazonSocial")
        End Set
    End Property
    Private _RazonSocial As String

    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), _
     Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property Tratamiento() As String
        Get
            ' A nullable string with the same pass-through behaviour as the other text fields.
            Return Me._Tratamiento
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("Tratamiento")
            ' No list of allowed values is checked here; any string or Nothing is stored.
            Me._Tratamiento = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("Tratamiento")
        End Set
    End Property
    Private _Tratamiento As String

    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), _
     Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property Direccion() As String
        Get
            ' Address parts are separate nullable strings; the class does not assemble them into
            ' one line.
            Return Me._Direccion
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("Direccion")
            ' Stored verbatim, so formatting is up to the caller that assigns it.
            Me._Direccion = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("Direccion")
        End Set
    End Property
    Private _Direccion As String

    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), _
     Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property CodigoPostal() As String
        Get
            ' Kept as text rather than a number, so a value such as 01001 keeps its leading zero.
            Return Me._CodigoPostal
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("CodigoPostal")
            ' No pattern or length check is applied before storing.
            Me._CodigoPostal = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("CodigoPostal")
        End Set
    End Property
    Private _CodigoPostal As String

    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), _
     Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property Poblacion() As String
        Get
            Return Me._Poblacion
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("Poblacion")
            ' Independent of CodigoPostal and CodigoMunicipio; changing one leaves the others as
            ' they were.
            Me._Poblacion = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("Poblacion")
        End Set
    End Property
    Private _Poblacion As String

    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), _
     Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property Provincia() As String
        Get
            Return Me._Provincia
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("Provincia")
            ' Stored as given; the class holds no lookup that ties it to a province list.
            Me._Provincia = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("Provincia")
        End Set
    End Property
    Private _Provincia As String

    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), _
     Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property Nacion() As String
        Get
            Return Me._Nacion
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("Nacion")
            ' Free text like the other address parts, Nothing allowed.
            Me._Nacion = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("Nacion")
        End Set
    End Property
    Private _Nacion As String

    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), _
     Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property TlfFijo() As String
        Get
            ' Each telephone field is independent, optional text; none of the three is required,
            ' and none is preferred over the others.
            Return Me._TlfFijo
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("TlfFijo")
            ' Digits, spaces and symbols are all kept as passed, since the value is a string with
            ' no validation.
            Me._TlfFijo = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("TlfFijo")
        End Set
    End Property
    Private _TlfFijo As String

    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), _
     Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property TlfMovil() As String
        Get
            Return Me._TlfMovil
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("TlfMovil")
            ' Assigning here has no effect on ComPorSMS; a flag and its contact value are set
            ' separately.
            Me._TlfMovil = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("TlfMovil")
        End Set
    End Property
    Private _TlfMovil As String

    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), _
     Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property OtroTlf() As String
        Get
            Return Me._OtroTlf
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("OtroTlf")
            ' Same pass-through rule as the other telephone fields.
            Me._OtroTlf = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("OtroTlf")
        End Set
    End Property
    Private _OtroTlf As String

    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), _
     Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property email1() As String
        Get
            ' There are two optional address slots with no ordering rule between them in this
            ' class.
            Return Me._email1
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("email1")
            ' No email format check happens here; any string or Nothing is stored.
            Me._email1 = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("email1")
        End Set
    End Property
    Private _email1 As String

    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), _
     Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property email2() As String
        Get
            Return Me._email2
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("email2")
            ' Independent of email1; clearing one does not shift the other into its place.
            Me._email2 = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("email2")
        End Set
    End Property
    Private _email2 As String

    ''' <summary>
    ''' The three contact-preference flags are three-valued: True, False, or no value. A Nullable
    ''' with no value is not the same as False, so callers must decide how to treat the empty case.
    ''' </summary>
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), _
     Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property ComPorEmail() As Global.System.Nullable(Of Boolean)
        Get
            Return Me._ComPorEmail
        End Get
        Set(ByVal value As Global.System.Nullable(Of Boolean))
            Me.ReportPropertyChanging("ComPorEmail")
            ' The Nullable(Of Boolean) overload passes the value through, so an empty Nullable is
            ' stored as such.
            Me._ComPorEmail = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ComPorEmail")
        End Set
    End Property
    Private _ComPorEmail As Global.System.Nullable(Of Boolean)

    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), _
     Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property ComPorCorreoOrdinario() As Global.System.Nullable(Of Boolean)
        Get
            Return Me._ComPorCorreoOrdinario
        End Get
        Set(ByVal value As Global.System.Nullable(Of Boolean))
            Me.ReportPropertyChanging("ComPorCorreoOrdinario")
            ' Set independently of ComPorEmail and ComPorSMS; several flags may be True at once,
            ' or none.
            Me._ComPorCorreoOrdinario = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ComPorCorreoOrdinario")
        End Set
    End Property
    Private _ComPorCorreoOrdinario As Global.System.Nullable(Of Boolean)

    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), _
     Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property ComPorSMS() As Global.System.Nullable(Of Boolean)
        Get
            Return Me._ComPorSMS
        End Get
        Set(ByVal value As Global.System.Nullable(Of Boolean))
            Me.ReportPropertyChanging("ComPorSMS")
            ' Does not look at TlfMovil; a True flag with no mobile number is accepted here.
            Me._ComPorSMS = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ComPorSMS")
        End Set
    End Property
    Private _ComPorSMS As Global.System.Nullable(Of Boolean)

    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), _
     Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property Observaciones() As String
        Get
            ' Returns the stored text, which may be Nothing.
            Return Me._Observaciones
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("Observaciones")
            ' General remarks, kept separate from ObservacionesInternas and ObservacionesBaja.
            Me._Observaciones = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("Observaciones")
        End Set
    End Property
    Private _Observaciones As String

    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), _
     Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property ObservacionesInternas() As String
        Get
            Return Me._ObservacionesInternas
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("ObservacionesInternas")
            ' Stored like the other remark fields. Note that DataMember places it in data-contract
            ' serialization together with every other scalar.
            Me._ObservacionesInternas = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("ObservacionesInternas")
        End Set
    End Property
    Private _ObservacionesInternas As String

    ''' <summary>
    ''' The account is split into five separate strings: PrefijoIBAN, CodigoBanco,
    ''' CodigoOficinaBanco, DigitoControlCuenta and CuentaBancaria.
    ''' </summary>
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), _
     Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property PrefijoIBAN() As String
        Get
            Return Me._PrefijoIBAN
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("PrefijoIBAN")
            ' The class never joins these parts and never verifies check digits. Each is stored
            ' exactly as assigned.
            Me._PrefijoIBAN = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("PrefijoIBAN")
        End Set
    End Property
    Private _PrefijoIBAN As String

    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), _
     Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property CodigoBanco() As String
        Get
            Return Me._CodigoBanco
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("CodigoBanco")
            ' Changing the bank code leaves the other account parts untouched, so a caller
            ' replacing an account must set all five.
            Me._CodigoBanco = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("CodigoBanco")
        End Set
    End Property
    Private _CodigoBanco As String

    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), _
     Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property CodigoOficinaBanco() As String
        Get
            Return Me._CodigoOficinaBanco
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("CodigoOficinaBanco")
            ' Text, so leading zeros in the office code are preserved.
            Me._CodigoOficinaBanco = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("CodigoOficinaBanco")
        End Set
    End Property
    Private _CodigoOficinaBanco As String

    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), _
     Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property DigitoControlCuenta() As String
        Get
            Return Me._DigitoControlCuenta
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("DigitoControlCuenta")
            ' No computation or comparison against the other account parts takes place on
            ' assignment.
            Me._DigitoControlCuenta = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("DigitoControlCuenta")
        End Set
    End Property
    Private _DigitoControlCuenta As String

    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), _
     Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property CuentaBancaria() As String
        Get
            Return Me._CuentaBancaria
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("CuentaBancaria")
            ' Stored verbatim. Spaces or separators in the account number are not stripped.
            Me._CuentaBancaria = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("CuentaBancaria")
        End Set
    End Property
    Private _CuentaBancaria As String

    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), _
     Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property FechaMandato() As Global.System.Nullable(Of Date)
        Get
            Return Me._FechaMandato
        End Get
        Set(ByVal value As Global.System.Nullable(Of Date))
            Me.ReportPropertyChanging("FechaMandato")
            ' An empty Nullable means no date is recorded. Nothing links this date to changes in
            ' the account fields.
            Me._FechaMandato = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("FechaMandato")
        End Set
    End Property
    Private _FechaMandato As Global.System.Nullable(Of Date)

    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), _
     Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property TitularCuentaBancaria() As String
        Get
            Return Me._TitularCuentaBancaria
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("TitularCuentaBancaria")
            ' Optional text that may differ from RazonSocial; the class does not copy one into the
            ' other.
            Me._TitularCuentaBancaria = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("TitularCuentaBancaria")
        End Set
    End Property
    Private _TitularCuentaBancaria As String

    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), _
     Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property FechaCreacion() As Global.System.Nullable(Of Date)
        Get
            ' An audit value like FechaModificacion, idUsuarioCreador and idUsuarioModificador.
            Return Me._FechaCreacion
        End Get
        Set(ByVal value As Global.System.Nullable(Of Date))
            Me.ReportPropertyChanging("FechaCreacion")
            ' Set only when a caller assigns it. Nothing in this class stamps it automatically on
            ' creation or on save.
            Me._FechaCreacion = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("FechaCreacion")
        End Set
    End Property
    Private _FechaCreacion As Global.System.Nullable(Of Date)

    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), _
     Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property FechaModificacion() As Global.System.Nullable(Of Date)
        Get
            Return Me._FechaModificacion
        End Get
        Set(ByVal value As Global.System.Nullable(Of Date))
            Me.ReportPropertyChanging("FechaModificacion")
            ' Other setters do not touch this value, so changing a field leaves it as it was
            ' unless a caller updates it too.
            Me._FechaModificacion = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("FechaModificacion")
        End Set
    End Property
    Private _FechaModificacion As Global.System.Nullable(Of Date)

    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), _
     Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property CodigoMunicipio() As String
        Get
            Return Me._CodigoMunicipio
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("CodigoMunicipio")
            ' Text code stored alongside Poblacion and Provincia, with no cross-check between
            ' them.
            Me._CodigoMunicipio = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("CodigoMunicipio")
        End Set
    End Property
    Private _CodigoMunicipio As String

    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), _
     Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property idFormaPago() As Global.System.Nullable(Of Integer)
        Get
            ' The empty Nullable means no payment form is chosen.
            Return Me._idFormaPago
        End Get
        Set(ByVal value As Global.System.Nullable(Of Integer))
            Me.ReportPropertyChanging("idFormaPago")
            ' Only the number changes; enumeraciones1, reached through the idFormaPago
            ' relationship, is not updated by this setter.
            Me._idFormaPago = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("idFormaPago")
        End Set
    End Property
    Private _idFormaPago As Global.System.Nullable(Of Integer)

    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), _
     Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property idFraccionamientoPago() As Global.System.Nullable(Of Integer)
        Get
            Return Me._idFraccionamientoPago
        End Get
        Set(ByVal value As Global.System.Nullable(Of Integer))
            Me.ReportPropertyChanging("idFraccionamientoPago")
            ' Only the number changes; enumeraciones2, reached through the idFraccionamientoPago
            ' relationship, is not updated here.
            Me._idFraccionamientoPago = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("idFraccionamientoPago")
        End Set
    End Property
    Private _idFraccionamientoPago As Global.System.Nullable(Of Integer)

    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), _
     Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property idUsuarioCreador() As Global.System.Nullable(Of Integer)
        Get
            ' A plain number; the usuarios navigation resolves its row through the
            ' idUsuarioCreador relationship.
            Return Me._idUsuarioCreador
        End Get
        Set(ByVal value As Global.System.Nullable(Of Integer))
            Me.ReportPropertyChanging("idUsuarioCreador")
            ' Assigning here leaves usuarios and usuariosReference unchanged.
            Me._idUsuarioCreador = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("idUsuarioCreador")
        End Set
    End Property
    Private _idUsuarioCreador As Global.System.Nullable(Of Integer)

    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), _
     Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property idUsuarioModificador() As Global.System.Nullable(Of Integer)
        Get
            Return Me._idUsuarioModificador
        End Get
        Set(ByVal value As Global.System.Nullable(Of Integer))
            Me.ReportPropertyChanging("idUsuarioModificador")
            ' Assigning here leaves usuarios1, reached through the idUsuarioModificador
            ' relationship, unchanged.
            Me._idUsuarioModificador = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("idUsuarioModificador")
        End Set
    End Property
    Private _idUsuarioModificador As Global.System.Nullable(Of Integer)

    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), _
     Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property idCausaBaja() As Global.System.Nullable(Of Integer)
        Get
            Return Me._idCausaBaja
        End Get
        Set(ByVal value As Global.System.Nullable(Of Integer))
            Me.ReportPropertyChanging("idCausaBaja")
            ' Assigning here leaves enumeraciones, reached through the idCausaBaja relationship,
            ' unchanged.
            Me._idCausaBaja = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("idCausaBaja")
        End Set
    End Property
    Private _idCausaBaja As Global.System.Nullable(Of Integer)

    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), _
     Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property DocumentoIdentidadRepresentante() As String
        Get
            Return Me._DocumentoIdentidadRepresentante
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("DocumentoIdentidadRepresentante")
            ' The three representative fields are independent, optional strings; none is required
            ' when another is set.
            Me._DocumentoIdentidadRepresentante = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("DocumentoIdentidadRepresentante")
        End Set
    End Property
    Private _DocumentoIdentidadRepresentante As String

    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), _
     Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property NombreRepresentante() As String
        Get
            Return Me._NombreRepresentante
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("NombreRepresentante")
            ' Stored as given, Nothing allowed.
            Me._NombreRepresentante = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("NombreRepresentante")
        End Set
    End Property
    Private _NombreRepresentante As String

    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), _
     Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property ApellidosRepresentante() As String
        Get
            Return Me._ApellidosRepresentante
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("ApellidosRepresentante")
            ' Stored as given, separate from NombreRepresentante; the class never builds a full
            ' name from the two.
            Me._ApellidosRepresentante = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("ApellidosRepresentante")
        End Set
    End Property
    Private _ApellidosRepresentante As String

#End Region

#Region "Navigation Properties"

    ''' <summary>
    ''' XmlIgnore and SoapIgnore keep this collection out of XML and SOAP serialization. DataMember
    ''' keeps it in data-contract serialization, where IsReference on the class lets a graph with
    ''' back-links round-trip.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlIgnoreAttribute(), _
     Global.System.Xml.Serialization.SoapIgnoreAttribute(), _
     Global.System.Data.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("asajasociosModel", "entidadeshijos_entidades", "entidadesrelacionadas"), _
     Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property entidadesrelacionadas() As Global.System.Data.Objects.DataClasses.EntityCollection(Of entidadesrelacionadas)
        Get
            ' Returns the collection the RelationshipManager keeps for relationship
            ' entidadeshijos_entidades and target role entidadesrelacionadas, creating it on first
            ' access. Repeated reads return the same instance, so the strings must match the model
            ' exactly.
            Return CType(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of entidadesrelacionadas)("asajasociosModel.entidadeshijos_entidades", "entidadesrelacionadas")
        End Get
        Set(ByVal value As Global.System.Data.Objects.DataClasses.EntityCollection(Of entidadesrelacionadas))
            ' A Nothing value is ignored rather than clearing the collection. Otherwise
            ' InitializeRelatedCollection wires in a collection built while detached, such as one
            ' produced by the data-contract deserializer.
            If (Not value Is Nothing) Then
                CType(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of entidadesrelacionadas)("asajasociosModel.entidadeshijos_entidades", "entidadesrelacionadas", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Has the same target type and role as entidadesrelacionadas but goes through relationship
    ''' entidadespadres_entidades, so the two collections hold different rows. Choose between them
    ''' by relationship, not by type.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlIgnoreAttribute(), _
     Global.System.Xml.Serialization.SoapIgnoreAttribute(), _
     Global.System.Data.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("asajasociosModel", "entidadespadres_entidades", "entidadesrelacionadas"), _
     Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property entidadesrelacionadas1() As Global.System.Data.Objects.DataClasses.EntityCollection(Of entidadesrelacionadas)
        Get
            ' The relationship name is the only thing that separates this getter from the one
            ' above; swapping the strings would swap the two collections.
            Return CType(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of entidadesrelacionadas)("asajasociosModel.entidadespadres_entidades", "entidadesrelacionadas")
        End Get
        Set(ByVal value As Global.System.Data.Objects.DataClasses.EntityCollection(Of entidadesrelacionadas))
            ' A Nothing value is ignored, so assigning Nothing never empties this end.
            If (Not value Is Nothing) Then
                CType(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of entidadesrelacionadas)("asajasociosModel.entidadespadres_entidades", "entidadesrelacionadas", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' A collection end. Adding or removing fincas through it changes the relationship, not the
    ''' scalar fields of this entity.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlIgnoreAttribute(), _
     Global.System.Xml.Serialization.SoapIgnoreAttribute(), _
     Global.System.Data.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("asajasociosModel", "fincas_entidades", "fincas"), _
     Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property fincas() As Global.System.Data.Objects.DataClasses.EntityCollection(Of fincas)
        Get
            ' Asks for relationship fincas_entidades, role fincas. An untouched entity gets an
            ' empty collection, not Nothing.
            Return CType(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of fincas)("asajasociosModel.fincas_entidades", "fincas")
        End Get
        Set(ByVal value As Global.System.Data.Objects.DataClasses.EntityCollection(Of fincas))
            ' A Nothing value is ignored. A non-null value is handed to
            ' InitializeRelatedCollection, which attaches it under this relationship.
            If (Not value Is Nothing) Then
                CType(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of fincas)("asajasociosModel.fincas_entidades", "fincas", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Each historicoentidades row reached here belongs to this entity through relationship
    ''' historico_entidades. Nothing in this class adds to it when other fields change.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlIgnoreAttribute(), _
     Global.System.Xml.Serialization.SoapIgnoreAttribute(), _
     Global.System.Data.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("asajasociosModel", "historico_entidades", "historicoentidades"), _
     Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property historicoentidades() As Global.System.Data.Objects.DataClasses.EntityCollection(Of historicoentidades)
        Get
            ' Returns the same collection object on every read for this entity, so references held
            ' by callers stay valid.
            Return CType(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of historicoentidades)("asajasociosModel.historico_entidades", "historicoentidades")
        End Get
        Set(ByVal value As Global.System.Data.Objects.DataClasses.EntityCollection(Of historicoentidades))
            ' A Nothing value is ignored, matching the other collection setters.
            If (Not value Is Nothing) Then
                CType(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of historicoentidades)("asajasociosModel.historico_entidades", "historicoentidades", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' The first of five references to enumeraciones, told apart only by relationship name. This
    ''' one follows idCausaBaja; enumeraciones1 to enumeraciones4 follow idFormaPago,
    ''' idFraccionamientoPago, idTipoDocumentoIdentidad and idTipoSocio.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlIgnoreAttribute(), _
     Global.System.Xml.Serialization.SoapIgnoreAttribute(), _
     Global.System.Data.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("asajasociosModel", "idCausaBaja", "enumeraciones"), _
     Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property enumeraciones() As enumeraciones
        Get
            ' Reads Value from the EntityReference for relationship idCausaBaja. The result is
            ' Nothing when no related row is present at this end.
            Return CType(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of enumeraciones)("asajasociosModel.idCausaBaja", "enumeraciones").Value
        End Get
        Set(ByVal value As enumeraciones)
            ' Assigning Nothing clears the link. Assigning an entity replaces any previous one,
            ' since a reference holds at most one row.
            CType(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of enumeraciones)("asajasociosModel.idCausaBaja", "enumeraciones").Value = value
        End Set
    End Property

    ''' <summary>
    ''' Exposes the EntityReference itself, which gives callers Load, IsLoaded and EntityKey.
    ''' Browsable(False) hides it from designers and property grids, and unlike the value property
    ''' it carries no XmlIgnore.
    ''' </summary>
    <Global.System.ComponentModel.BrowsableAttribute(False), _
     Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property enumeracionesReference() As Global.System.Data.Objects.DataClasses.EntityReference(Of enumeraciones)
        Get
            ' Fetches the same reference object that enumeraciones reads its Value from, so both
            ' properties always agree.
            Return CType(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of enumeraciones)("asajasociosModel.idCausaBaja", "enumeraciones")
        End Get
        Set(ByVal value As Global.System.Data.Objects.DataClasses.EntityReference(Of enumeraciones))
            ' A Nothing value is skipped. A non-null reference is wired in with
            ' InitializeRelatedReference, which serves for one built while detached.
            If (Not value Is Nothing) Then
                CType(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of enumeraciones)("asajasociosModel.idCausaBaja", "enumeraciones", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Same target type as enumeraciones but through relationship idFormaPago, so this is the row
    ''' behind idFormaPago rather than the cause of the baja.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlIgnoreAttribute(), _
     Global.System.Xml.Serialization.SoapIgnoreAttribute(), _
     Global.System.Data.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("asajasociosModel", "idFormaPago", "enumeraciones"), _
     Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property enumeraciones1() As enumeraciones
        Get
            ' Nothing when no row is related through idFormaPago.
            Return CType(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of enumeraciones)("asajasociosModel.idFormaPago", "enumeraciones").Value
        End Get
        Set(ByVal value As enumeraciones)
            ' Setting Nothing unlinks the row, and setting an entity links it, for the idFormaPago
            ' relationship only.
            CType(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of enumeraciones)("asajasociosModel.idFormaPago", "enumeraciones").Value = value
        End Set
    End Property

    <Global.System.ComponentModel.BrowsableAttribute(False), _
     Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property enumeraciones1Reference() As Global.System.Data.Objects.DataClasses.EntityReference(Of enumeraciones)
        Get
            ' Returns the reference that enumeraciones1 reads and writes through Value.
            Return CType(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of enumeraciones)("asajasociosModel.idFormaPago", "enumeraciones")
        End Get
        Set(ByVal value As Global.System.Data.Objects.DataClasses.EntityReference(Of enumeraciones))
            ' A Nothing value is ignored, as in every reference setter of this class.
            If (Not value Is Nothing) Then
                CType(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of enumeraciones)("asajasociosModel.idFormaPago", "enumeraciones", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Follows relationship idFraccionamientoPago; its result is independent of enumeraciones1 even
    ''' though both return enumeraciones.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlIgnoreAttribute(), _
     Global.System.Xml.Serialization.SoapIgnoreAttribute(), _
     Global.System.Data.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("asajasociosModel", "idFraccionamientoPago", "enumeraciones"), _
     Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property enumeraciones2() As enumeraciones
        Get
            ' Nothing when no row is related through idFraccionamientoPago.
            Return CType(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of enumeraciones)("asajasociosModel.idFraccionamientoPago", "enumeraciones").Value
        End Get
        Set(ByVal value As enumeraciones)
            ' Replaces or clears only the idFraccionamientoPago link.
            CType(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of enumeraciones)("asajasociosModel.idFraccionamientoPago", "enumeraciones").Value = value
        End Set
    End Property

    <Global.System.ComponentModel.BrowsableAttribute(False), _
     Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property enumeraciones2Reference() As Global.System.Data.Objects.DataClasses.EntityReference(Of enumeraciones)
        Get
            ' The reference backing enumeraciones2, useful for checking IsLoaded before reading
            ' Value.
            Return CType(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of enumeraciones)("asajasociosModel.idFraccionamientoPago", "enumeraciones")
        End Get
        Set(ByVal value As Global.System.Data.Objects.DataClasses.EntityReference(Of enumeraciones))
            ' A Nothing value is ignored.
            If (Not value Is Nothing) Then
                CType(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of enumeraciones)("asajasociosModel.idFraccionamientoPago", "enumeraciones", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Follows relationship idTipoDocumentoIdentidad; DocumentoIdentidad itself is a scalar and is
    ''' not reached through here.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlIgnoreAttribute(), _
     Global.System.Xml.Serialization.SoapIgnoreAttribute(), _
     Global.System.Data.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("asajasociosModel", "idTipoDocumentoIdentidad", "enumeraciones"), _
     Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property enumeraciones3() As enumeraciones
        Get
            ' Nothing when no row is related through idTipoDocumentoIdentidad.
            Return CType(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of enumeraciones)("asajasociosModel.idTipoDocumentoIdentidad", "enumeraciones").Value
        End Get
        Set(ByVal value As enumeraciones)
            ' Replaces or clears only the idTipoDocumentoIdentidad link.
            CType(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of enumeraciones)("asajasociosModel.idTipoDocumentoIdentidad", "enumeraciones").Value = value
        End Set
    End Property

    <Global.System.ComponentModel.BrowsableAttribute(False), _
     Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property enumeraciones3Reference() As Global.System.Data.Objects.DataClasses.EntityReference(Of enumeraciones)
        Get
            ' The reference backing enumeraciones3.
            Return CType(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of enumeraciones)("asajasociosModel.idTipoDocumentoIdentidad", "enumeraciones")
        End Get
        Set(ByVal value As Global.System.Data.Objects.DataClasses.EntityReference(Of enumeraciones))
            ' A Nothing value is ignored.
            If (Not value Is Nothing) Then
                CType(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of enumeraciones)("asajasociosModel.idTipoDocumentoIdentidad", "enumeraciones", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Follows relationship idTipoSocio, the last of the five enumeraciones ends.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlIgnoreAttribute(), _
     Global.System.Xml.Serialization.SoapIgnoreAttribute(), _
     Global.System.Data.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("asajasociosModel", "idTipoSocio", "enumeraciones"), _
     Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property enumeraciones4() As enumeraciones
        Get
            ' Nothing when no row is related through idTipoSocio.
            Return CType(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of enumeraciones)("asajasociosModel.idTipoSocio", "enumeraciones").Value
        End Get
        Set(ByVal value As enumeraciones)
            ' Replaces or clears only the idTipoSocio link.
            CType(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of enumeraciones)("asajasociosModel.idTipoSocio", "enumeraciones").Value = value
        End Set
    End Property

    <Global.System.ComponentModel.BrowsableAttribute(False), _
     Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property enumeraciones4Reference() As Global.System.Data.Objects.DataClasses.EntityReference(Of enumeraciones)
        Get
            ' The reference backing enumeraciones4.
            Return CType(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of enumeraciones)("asajasociosModel.idTipoSocio", "enumeraciones")
        End Get
        Set(ByVal value As Global.System.Data.Objects.DataClasses.EntityReference(Of enumeraciones))
            ' A Nothing value is ignored.
            If (Not value Is Nothing) Then
                CType(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of enumeraciones)("asajasociosModel.idTipoSocio", "enumeraciones", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' The first of two references to usuarios. This one follows idUsuarioCreador, while usuarios1
    ''' follows idUsuarioModificador, so the same user row may appear in both.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlIgnoreAttribute(), _
     Global.System.Xml.Serialization.SoapIgnoreAttribute(), _
     Global.System.Data.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("asajasociosModel", "idUsuarioCreador", "usuarios"), _
     Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property usuarios() As usuarios
        Get
            ' Nothing when no user is related through idUsuarioCreador.
            Return CType(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of usuarios)("asajasociosModel.idUsuarioCreador", "usuarios").Value
        End Get
        Set(ByVal value As usuarios)
            ' Changes only the idUsuarioCreador link; usuarios1 is untouched.
            CType(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of usuarios)("asajasociosModel.idUsuarioCreador", "usuarios").Value = value
        End Set
    End Property

    <Global.System.ComponentModel.BrowsableAttribute(False), _
     Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property usuariosReference() As Global.System.Data.Objects.DataClasses.EntityReference(Of usuarios)
        Get
            ' The reference backing usuarios, keyed by relationship idUsuarioCreador and role
            ' usuarios.
            Return CType(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of usuarios)("asajasociosModel.idUsuarioCreador", "usuarios")
        End Get
        Set(ByVal value As Global.System.Data.Objects.DataClasses.EntityReference(Of usuarios))
            ' A Nothing value is ignored.
            If (Not value Is Nothing) Then
                CType(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of usuarios)("asajasociosModel.idUsuarioCreador", "usuarios", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Same target type as usuarios but through relationship idUsuarioModificador.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlIgnoreAttribute(), _
     Global.System.Xml.Serialization.SoapIgnoreAttribute(), _
     Global.System.Data.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("asajasociosModel", "idUsuarioModificador", "usuarios"), _
     Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property usuarios1() As usuarios
        Get
            ' Nothing when no user is related through idUsuarioModificador.
            Return CType(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of usuarios)("asajasociosModel.idUsuarioModificador", "usuarios").Value
        End Get
        Set(ByVal value As usuarios)
            ' Changes only the idUsuarioModificador link; usuarios is untouched.
            CType(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of usuarios)("asajasociosModel.idUsuarioModificador", "usuarios").Value = value
        End Set
    End Property

    <Global.System.ComponentModel.BrowsableAttribute(False), _
     Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property usuarios1Reference() As Global.System.Data.Objects.DataClasses.EntityReference(Of usuarios)
        Get
            ' The reference backing usuarios1.
            Return CType(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of usuarios)("asajasociosModel.idUsuarioModificador", "usuarios")
        End Get
        Set(ByVal value As Global.System.Data.Objects.DataClasses.EntityReference(Of usuarios))
            ' A Nothing value is ignored.
            If (Not value Is Nothing) Then
                CType(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of usuarios)("asajasociosModel.idUsuarioModificador", "usuarios", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' A collection end through relationship informacion_entidades. Like the other collections, it
    ''' is excluded from XML and SOAP output but included by the data-contract serializer.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlIgnoreAttribute(), _
     Global.System.Xml.Serialization.SoapIgnoreAttribute(), _
     Global.System.Data.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("asajasociosModel", "informacion_entidades", "informacionarecibir"), _
     Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property informacionarecibir() As Global.System.Data.Objects.DataClasses.EntityCollection(Of informacionarecibir)
        Get
            ' Created empty on first access if no rows are related.
            Return CType(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of informacionarecibir)("asajasociosModel.informacion_entidades", "informacionarecibir")
        End Get
        Set(ByVal value As Global.System.Data.Objects.DataClasses.EntityCollection(Of informacionarecibir))
            ' A Nothing value is ignored.
            If (Not value Is Nothing) Then
                CType(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of informacionarecibir)("asajasociosModel.informacion_entidades", "informacionarecibir", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' A collection end through relationship miembro_entidad. Note that the relationship name
    ''' differs in form from the plural pattern used by the others.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlIgnoreAttribute(), _
     Global.System.Xml.Serialization.SoapIgnoreAttribute(), _
     Global.System.Data.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("asajasociosModel", "miembro_entidad", "miembrosorganos"), _
     Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property miembrosorganos() As Global.System.Data.Objects.DataClasses.EntityCollection(Of miembrosorganos)
        Get
            ' The role string miembrosorganos names the far end; passing the relationship name
            ' alone would not locate this collection.
            Return CType(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of miembrosorganos)("asajasociosModel.miembro_entidad", "miembrosorganos")
        End Get
        Set(ByVal value As Global.System.Data.Objects.DataClasses.EntityCollection(Of miembrosorganos))
            ' A Nothing value is ignored.
            If (Not value Is Nothing) Then
                CType(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of miembrosorganos)("asajasociosModel.miembro_entidad", "miembrosorganos", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' The last collection end, through relationship recibos_entidades. Rows added here are linked
    ''' to this entity when the relationship is saved.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlIgnoreAttribute(), _
     Global.System.Xml.Serialization.SoapIgnoreAttribute(), _
     Global.System.Data.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("asajasociosModel", "recibos_entidades", "recibos"), _
     Global.System.Runtime.Serialization.DataMemberAttribute()> _
    Public Property recibos() As Global.System.Data.Objects.DataClasses.EntityCollection(Of recibos)
        Get
            ' Returns the same instance on every read, created on first access.
            Return CType(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of recibos)("asajasociosModel.recibos_entidades", "recibos")
        End Get
        Set(ByVal value As Global.System.Data.Objects.DataClasses.EntityCollection(Of recibos))
            ' A Nothing value is ignored, so the only way to empty this end is to remove items
            ' from the collection.
            If (Not value Is Nothing) Then
                CType(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of recibos)("asajasociosModel.recibos_entidades", "recibos", value)
            End If
        End Set
    End Property

#End Region

End Class
