' Maps one gestionrecibos row of the asajasociosModel conceptual model onto an Entity Framework
' EntityObject: an integer key, nullable reference numbers, a date, notes and four bank-account
' text parts. Every property setter runs the same five steps in order: the partial Changing hook,
' ReportPropertyChanging, the write through StructuralObject.SetValidValue, ReportPropertyChanged
' and the partial Changed hook. That order lets the object context's change tracker see the value
' before and after each write. The EdmEntityType, DataContract and Serializable attributes let
' Entity Framework materialize the class and let data-contract or binary serialization carry it.
' Creategestionrecibos is the factory, and it fills only the key.
Option Strict Off
Imports System
Imports System.Data.Objects
Imports System.Data.Objects.DataClasses
Imports System.Runtime.Serialization

<EdmEntityTypeAttribute(NamespaceName:="asajasociosModel", Name:="gestionrecibos")> _
<Serializable()> _
<DataContractAttribute(IsReference:=True)> _
Partial Public Class gestionrecibos
    Inherits EntityObject

    ''' <summary>
    ''' Entity key, not nullable. Unlike the other setters in this class, this one does nothing when
    ''' the value is unchanged. On a new instance the field starts at 0, so assigning 0 raises no
    ''' notifications, while assigning 7 runs the full sequence.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false)> _
    <DataMemberAttribute()> _
    Public Property idGestionRecibo() As Integer
        Get
            Return Me._idGestionRecibo
        End Get
        Set(ByVal value As Integer)
            If Me._idGestionRecibo <> value Then
                ' Partial hook that another part of this partial class may implement to inspect
                ' the incoming value. With no implementation, the call does nothing, and the same
                ' holds for every On...Changing and On...Changed call below.
                Me.OnidGestionReciboChanging(value)
                ' ReportPropertyChanging must come before the write so the change tracker can
                ' record the original value. Once a context tracks the entity, Entity Framework
                ' rejects a change to a key property at this call.
                Me.ReportPropertyChanging("idGestionRecibo")
                Me._idGestionRecibo = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("idGestionRecibo")
                Me.OnidGestionReciboChanged()
            End If
        End Set
    End Property
    ''' <summary>
    ''' Backing field for the key; the setter writes it only between the two Report calls, so
    ''' listeners see matching before and after notifications.
    ''' </summary>
    Private _idGestionRecibo As Integer
    Partial Private Sub OnidGestionReciboChanging(ByVal value As Integer)
    End Sub
    Partial Private Sub OnidGestionReciboChanged()
    End Sub

    ''' <summary>
    ''' Nullable integer; SetValidValue returns it unchanged, so Nothing is stored as-is and maps to
    ''' a database NULL.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)> _
    <DataMemberAttribute()> _
    Public Property idRecibo() As Global.System.Nullable(Of Integer)
        Get
            Return Me._idRecibo
        End Get
        Set(ByVal value As Global.System.Nullable(Of Integer))
            ' There is no equality check here. Assigning the same value still raises both
            ' notifications and both hooks, and the change tracker may then treat the property as
            ' modified.
            Me.OnidReciboChanging(value)
            Me.ReportPropertyChanging("idRecibo")
            Me._idRecibo = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("idRecibo")
            Me.OnidReciboChanged()
        End Set
    End Property
    Private _idRecibo As Global.System.Nullable(Of Integer)
    Partial Private Sub OnidReciboChanging(ByVal value As Global.System.Nullable(Of Integer))
    End Sub
    Partial Private Sub OnidReciboChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)> _
    <DataMemberAttribute()> _
    Public Property idTipoGestion() As Global.System.Nullable(Of Integer)
        Get
            Return Me._idTipoGestion
        End Get
        Set(ByVal value As Global.System.Nullable(Of Integer))
            Me.OnidTipoGestionChanging(value)
            Me.ReportPropertyChanging("idTipoGestion")
            Me._idTipoGestion = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("idTipoGestion")
            Me.OnidTipoGestionChanged()
        End Set
    End Property
    Private _idTipoGestion As Global.System.Nullable(Of Integer)
    Partial Private Sub OnidTipoGestionChanging(ByVal value As Global.System.Nullable(Of Integer))
    End Sub
    Partial Private Sub OnidTipoGestionChanged()
    End Sub

    ''' <summary>
    ''' Nullable date that is passed through SetValidValue unchanged, including Nothing.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)> _
    <DataMemberAttribute()> _
    Public Property FechaGestion() As Global.System.Nullable(Of Date)
        Get
            Return Me._FechaGestion
        End Get
        Set(ByVal value As Global.System.Nullable(Of Date))
            Me.OnFechaGestionChanging(value)
            Me.ReportPropertyChanging("FechaGestion")
            Me._FechaGestion = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("FechaGestion")
            Me.OnFechaGestionChanged()
        End Set
    End Property
    Private _FechaGestion As Global.System.Nullable(Of Date)
    Partial Private Sub OnFechaGestionChanging(ByVal value As Global.System.Nullable(Of Date))
    End Sub
    Partial Private Sub OnFechaGestionChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)> _
    <DataMemberAttribute()> _
    Public Property Observaciones() As String
        Get
            Return Me._Observaciones
        End Get
        Set(ByVal value As String)
            Me.OnObservacionesChanging(value)
            Me.ReportPropertyChanging("Observaciones")
            ' The second argument True tells SetValidValue that Nothing is allowed; with False it
            ' would throw a ConstraintException when given Nothing.
            Me._Observaciones = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Observaciones")
            Me.OnObservacionesChanged()
        End Set
    End Property
    Private _Observaciones As String
    Partial Private Sub OnObservacionesChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnObservacionesChanged()
    End Sub

    ''' <summary>
    ''' CodigoBanco, CodigoOficinaBanco, DigitoControlCuenta and CuentaBancaria are four separate
    ''' nullable strings with identical setters. None of them checks length or format here, so any
    ''' text, including Nothing, is accepted and stored.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)> _
    <DataMemberAttribute()> _
    Public Property CodigoBanco() As String
        Get
            Return Me._CodigoBanco
        End Get
        Set(ByVal value As String)
            Me.OnCodigoBancoChanging(value)
            Me.ReportPropertyChanging("CodigoBanco")
            Me._CodigoBanco = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("CodigoBanco")
            Me.OnCodigoBancoChanged()
        End Set
    End Property
    Private _CodigoBanco As String
    Partial Private Sub OnCodigoBancoChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnCodigoBancoChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)> _
    <DataMemberAttribute()> _
    Public Property CodigoOficinaBanco() As String
        Get
            Return Me._CodigoOficinaBanco
        End Get
        Set(ByVal value As String)
            Me.OnCodigoOficinaBancoChanging(value)
            Me.ReportPropertyChanging("CodigoOficinaBanco")
            Me._CodigoOficinaBanco = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("CodigoOficinaBanco")
            Me.OnCodigoOficinaBancoChanged()
        End Set
    End Property
    Private _CodigoOficinaBanco As String
    Partial Private Sub OnCodigoOficinaBancoChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnCodigoOficinaBancoChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)> _
    <DataMemberAttribute()> _
    Public Property DigitoControlCuenta() As String
        Get
            Return Me._DigitoControlCuenta
        End Get
        Set(ByVal value As String)
            Me.OnDigitoControlCuentaChanging(value)
            Me.ReportPropertyChanging("DigitoControlCuenta")
            Me._DigitoControlCuenta = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("DigitoControlCuenta")
            Me.OnDigitoControlCuentaChanged()
        End Set
    End Property
    Private _DigitoControlCuenta As String
    Partial Private Sub OnDigitoControlCuentaChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnDigitoControlCuentaChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)> _
    <DataMemberAttribute()> _
    Public Property CuentaBancaria() As String
        Get
            Return Me._CuentaBancaria
        End Get
        Set(ByVal value As String)
            Me.OnCuentaBancariaChanging(value)
            Me.ReportPropertyChanging("CuentaBancaria")
            Me._CuentaBancaria = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("CuentaBancaria")
            Me.OnCuentaBancariaChanged()
        End Set
    End Property
    Private _CuentaBancaria As String
    Partial Private Sub OnCuentaBancariaChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnCuentaBancariaChanged()
    End Sub

    ''' <summary>
    ''' Nullable integer with the same pass-through setter as idRecibo and idTipoGestion. This class
    ''' declares no navigation property for it, so here it is a plain value.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)> _
    <DataMemberAttribute()> _
    Public Property idUsuario() As Global.System.Nullable(Of Integer)
        Get
            Return Me._idUsuario
        End Get
        Set(ByVal value As Global.System.Nullable(Of Integer))
            Me.OnidUsuarioChanging(value)
            Me.ReportPropertyChanging("idUsuario")
            Me._idUsuario = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("idUsuario")
            Me.OnidUsuarioChanged()
        End Set
    End Property
    Private _idUsuario As Global.System.Nullable(Of Integer)
    Partial Private Sub OnidUsuarioChanging(ByVal value As Global.System.Nullable(Of Integer))
    End Sub
    Partial Private Sub OnidUsuarioChanged()
    End Sub

    ''' <summary>
    ''' Sets only the key through its property setter; every other property stays Nothing until
    ''' assigned. Passing 0 to the fresh instance leaves the key at 0 and raises no notifications,
    ''' because of the key setter's equality check.
    ''' </summary>
    Public Shared Function Creategestionrecibos(ByVal idGestionRecibo As Global.System.Int32) As gestionrecibos
        Dim gestionrecibos As New gestionrecibos()
        gestionrecibos.idGestionRecibo = idGestionRecibo
        Return gestionrecibos
    End Function

End Class
