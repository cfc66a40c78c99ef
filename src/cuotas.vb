' Defines an Entity Framework entity mapped to the "cuotas" entity type of the asajasociosModel
' model, keyed by the Double property Periodo. Each scalar property keeps a private backing field,
' and its setter wraps the assignment in ReportPropertyChanging and ReportPropertyChanged so that
' the ObjectContext change tracker records the old and new values. The one relationship,
' "cuotas_series", links each row to an enumeraciones entity, and both of its properties reach it
' through the RelationshipManager. New instances are meant to come from Createcuotas, which sets
' the only non-nullable member.
Imports System
Imports System.Xml.Serialization
Imports System.ComponentModel
Imports System.Data.Objects
Imports System.Data.Objects.DataClasses
Imports System.Data.EntityClient
Imports System.Runtime.Serialization
''' <summary>
''' DataContract with IsReference:=true writes shared objects once and refers back to them, so the
''' cycle cuotas → enumeraciones → cuotas can serialize without looping.
''' </summary>
<Serializable(),  _
 System.Runtime.Serialization.DataContractAttribute(IsReference:=true),  _
 EdmEntityTypeAttribute(NamespaceName:="asajasociosModel", Name:="cuotas")>  _
Public Class cuotas
    Inherits EntityObject
    
    ''' <summary>
    ''' Sets only the key, so everything else starts as Nothing. For example, Createcuotas(5.0)
    ''' gives Periodo = 5.0 with every Nullable property and Concepto unset.
    ''' </summary>
    Public Shared Function Createcuotas(ByVal valorPeriodo As Double) As cuotas
        Dim nuevaCuota As cuotas = New cuotas
        ' Assigning through the property rather than the field keeps change notifications. Because
        ' the field starts at 0.0, Createcuotas(0.0) skips the setter's body entirely.
        nuevaCuota.Periodo = valorPeriodo
        Return nuevaCuota
    End Function
    
    ''' <summary>
    ''' Periodo is the entity key and is not nullable, so every row needs a value here.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property Periodo() As Double
        Get
            Return Me._Periodo
        End Get
        Set
            ' Only the key setter compares values first. Equal values send no notification, which
            ' matters because the change tracker refuses key changes on an attached entity, even
            ' to the same value.
            If (Me._Periodo <> Value) Then
                ' The order is fixed: Changing lets the tracker capture the original value, the
                ' field is written, then Changed records the new one. Swapping these would record
                ' the wrong original.
                Me.ReportPropertyChanging("Periodo")
                ' For a non-nullable Double, SetValidValue hands the value back unchanged.
                Me._Periodo = StructuralObject.SetValidValue(Value)
                Me.ReportPropertyChanged("Periodo")
            End If
        End Set
    End Property
    ''' <summary>
    ''' Holds 0.0 until set, which is also the key value of a freshly constructed instance.
    ''' </summary>
    Private _Periodo As Double
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property idSerie() As Nullable(Of Integer)
        Get
            Return Me._idSerie
        End Get
        Set
            ' Non-key setters skip the equality check, so assigning the current value still raises
            ' both notifications.
            Me.ReportPropertyChanging("idSerie")
            ' For Nullable types, SetValidValue passes Nothing through, so clearing the column is
            ' allowed.
            Me._idSerie = StructuralObject.SetValidValue(Value)
            Me.ReportPropertyChanged("idSerie")
        End Set
    End Property
    Private _idSerie As Nullable(Of Integer)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ExtensivoRegadio() As Nullable(Of Double)
        Get
            Return Me._ExtensivoRegadio
        End Get
        Set
            ' Follows the same Changing, assign, Changed sequence as every nullable scalar below.
            ' A new property must keep that order to be tracked.
            Me.ReportPropertyChanging("ExtensivoRegadio")
            Me._ExtensivoRegadio = StructuralObject.SetValidValue(Value)
            Me.ReportPropertyChanged("ExtensivoRegadio")
        End Set
    End Property
    Private _ExtensivoRegadio As Nullable(Of Double)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Frutal() As Nullable(Of Double)
        Get
            Return Me._Frutal
        End Get
        Set
            Me.ReportPropertyChanging("Frutal")
            Me._Frutal = StructuralObject.SetValidValue(Value)
            Me.ReportPropertyChanged("Frutal")
        End Set
    End Property
    Private _Frutal As Nullable(Of Double)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OlivarRegadio() As Nullable(Of Double)
        Get
            Return Me._OlivarRegadio
        End Get
        Set
            Me.ReportPropertyChanging("OlivarRegadio")
            Me._OlivarRegadio = StructuralObject.SetValidValue(Value)
            Me.ReportPropertyChanged("OlivarRegadio")
        End Set
    End Property
    Private _OlivarRegadio As Nullable(Of Double)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ExtensivoSecano() As Nullable(Of Double)
        Get
            Return Me._ExtensivoSecano
        End Get
        Set
            Me.ReportPropertyChanging("ExtensivoSecano")
            Me._ExtensivoSecano = StructuralObject.SetValidValue(Value)
            Me.ReportPropertyChanged("ExtensivoSecano")
        End Set
    End Property
    Private _ExtensivoSecano As Nullable(Of Double)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property OlivarSecano() As Nullable(Of Double)
        Get
            Return Me._OlivarSecano
        End Get
        Set
            Me.ReportPropertyChanging("OlivarSecano")
            Me._OlivarSecano = StructuralObject.SetValidValue(Value)
            Me.ReportPropertyChanged("OlivarSecano")
        End Set
    End Property
    Private _OlivarSecano As Nullable(Of Double)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Dehesa() As Nullable(Of Double)
        Get
            Return Me._Dehesa
        End Get
        Set
            ' Dehesa, like the other Nullable(Of Double) amounts, can be Nothing. Arithmetic on it
            ' propagates Nothing rather than treating it as zero.
            Me.ReportPropertyChanging("Dehesa")
            Me._Dehesa = StructuralObject.SetValidValue(Value)
            Me.ReportPropertyChanged("Dehesa")
        End Set
    End Property
    Private _Dehesa As Nullable(Of Double)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Minimo() As Nullable(Of Double)
        Get
            Return Me._Minimo
        End Get
        Set
            ' Minimo is an ordinary nullable column here; nothing in this class compares it with
            ' the other amounts.
            Me.ReportPropertyChanging("Minimo")
            Me._Minimo = StructuralObject.SetValidValue(Value)
            Me.ReportPropertyChanged("Minimo")
        End Set
    End Property
    Private _Minimo As Nullable(Of Double)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SinFincasInd() As Nullable(Of Double)
        Get
            Return Me._SinFincasInd
        End Get
        Set
            ' The SinFincas properties each map to their own column with no shared validation, so
            ' setting one leaves the others untouched.
            Me.ReportPropertyChanging("SinFincasInd")
            Me._SinFincasInd = StructuralObject.SetValidValue(Value)
            Me.ReportPropertyChanged("SinFincasInd")
        End Set
    End Property
    Private _SinFincasInd As Nullable(Of Double)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SinFincasSAT() As Nullable(Of Double)
        Get
            Return Me._SinFincasSAT
        End Get
        Set
            Me.ReportPropertyChanging("SinFincasSAT")
            Me._SinFincasSAT = StructuralObject.SetValidValue(Value)
            Me.ReportPropertyChanged("SinFincasSAT")
        End Set
    End Property
    Private _SinFincasSAT As Nullable(Of Double)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SinFincasCoop() As Nullable(Of Double)
        Get
            Return Me._SinFincasCoop
        End Get
        Set
            Me.ReportPropertyChanging("SinFincasCoop")
            Me._SinFincasCoop = StructuralObject.SetValidValue(Value)
            Me.ReportPropertyChanged("SinFincasCoop")
        End Set
    End Property
    Private _SinFincasCoop As Nullable(Of Double)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SinFincasCB() As Nullable(Of Double)
        Get
            Return Me._SinFincasCB
        End Get
        Set
            Me.ReportPropertyChanging("SinFincasCB")
            Me._SinFincasCB = StructuralObject.SetValidValue(Value)
            Me.ReportPropertyChanged("SinFincasCB")
        End Set
    End Property
    Private _SinFincasCB As Nullable(Of Double)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SinFincasSA() As Nullable(Of Double)
        Get
            Return Me._SinFincasSA
        End Get
        Set
            Me.ReportPropertyChanging("SinFincasSA")
            Me._SinFincasSA = StructuralObject.SetValidValue(Value)
            Me.ReportPropertyChanged("SinFincasSA")
        End Set
    End Property
    Private _SinFincasSA As Nullable(Of Double)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SinFincasSL() As Nullable(Of Double)
        Get
            Return Me._SinFincasSL
        End Get
        Set
            Me.ReportPropertyChanging("SinFincasSL")
            Me._SinFincasSL = StructuralObject.SetValidValue(Value)
            Me.ReportPropertyChanged("SinFincasSL")
        End Set
    End Property
    Private _SinFincasSL As Nullable(Of Double)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SinFincasOtros() As Nullable(Of Double)
        Get
            Return Me._SinFincasOtros
        End Get
        Set
            Me.ReportPropertyChanging("SinFincasOtros")
            Me._SinFincasOtros = StructuralObject.SetValidValue(Value)
            Me.ReportPropertyChanged("SinFincasOtros")
        End Set
    End Property
    Private _SinFincasOtros As Nullable(Of Double)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ContadorRecibos() As Nullable(Of Double)
        Get
            Return Me._ContadorRecibos
        End Get
        Set
            Me.ReportPropertyChanging("ContadorRecibos")
            ' The counter is a Nullable Double, so VB's lifted addition keeps Nothing. For
            ' example, Nothing + 1 gives Nothing, while 41.0 + 1 gives 42.0.
            Me._ContadorRecibos = StructuralObject.SetValidValue(Value)
            Me.ReportPropertyChanged("ContadorRecibos")
        End Set
    End Property
    Private _ContadorRecibos As Nullable(Of Double)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Finalizado() As Nullable(Of Boolean)
        Get
            ' Finalizado is three-state. In an If test, Nothing behaves like False, so "not set"
            ' and "False" are indistinguishable there unless HasValue is checked.
            Return Me._Finalizado
        End Get
        Set
            Me.ReportPropertyChanging("Finalizado")
            Me._Finalizado = StructuralObject.SetValidValue(Value)
            Me.ReportPropertyChanged("Finalizado")
        End Set
    End Property
    Private _Finalizado As Nullable(Of Boolean)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property FechaInicioPeriodo() As Nullable(Of Date)
        Get
            Return Me._FechaInicioPeriodo
        End Get
        Set
            Me.ReportPropertyChanging("FechaInicioPeriodo")
            ' The start and end dates are stored independently. This class enforces no ordering
            ' between FechaInicioPeriodo and FechaFinPeriodo.
            Me._FechaInicioPeriodo = StructuralObject.SetValidValue(Value)
            Me.ReportPropertyChanged("FechaInicioPeriodo")
        End Set
    End Property
    Private _FechaInicioPeriodo As Nullable(Of Date)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property FechaFinPeriodo() As Nullable(Of Date)
        Get
            Return Me._FechaFinPeriodo
        End Get
        Set
            Me.ReportPropertyChanging("FechaFinPeriodo")
            Me._FechaFinPeriodo = StructuralObject.SetValidValue(Value)
            Me.ReportPropertyChanged("FechaFinPeriodo")
        End Set
    End Property
    Private _FechaFinPeriodo As Nullable(Of Date)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Concepto() As String
        Get
            Return Me._Concepto
        End Get
        Set
            Me.ReportPropertyChanging("Concepto")
            ' The second argument, True, marks the string as nullable, so Nothing is stored
            ' instead of raising a ConstraintException.
            Me._Concepto = StructuralObject.SetValidValue(Value, true)
            Me.ReportPropertyChanged("Concepto")
        End Set
    End Property
    Private _Concepto As String
    
    ''' <summary>
    ''' The navigation property is excluded from XML and SOAP serialization to avoid cycles, but it
    ''' is kept for data-contract serialization, which handles references.
    ''' </summary>
    <DataMemberAttribute(),  _
     SoapIgnoreAttribute(),  _
     XmlIgnoreAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("asajasociosModel", "cuotas_series", "enumeraciones")>  _
    Public Property enumeraciones() As enumeraciones
        Get
            ' Reads through the "cuotas_series" reference. The result is Nothing when the
            ' reference holds no related enumeraciones entity.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of enumeraciones)("asajasociosModel.cuotas_series", "enumeraciones").Value
        End Get
        Set
            ' Setting a value repoints the relationship, and setting Nothing removes it. Either
            ' change goes through the RelationshipManager, so the context sees it.
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of enumeraciones)("asajasociosModel.cuotas_series", "enumeraciones").Value = value
        End Set
    End Property
    
    ''' <summary>
    ''' Browsable false hides this plumbing property from designer property grids, which show
    ''' enumeraciones instead.
    ''' </summary>
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property enumeracionesReference() As EntityReference(Of enumeraciones)
        Get
            ' Returns the EntityReference itself, which callers use to load the related entity or
            ' inspect its key without going through Value.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of enumeraciones)("asajasociosModel.cuotas_series", "enumeraciones")
        End Get
        Set
            ' A Nothing assignment is ignored, so the reference the RelationshipManager already
            ' holds is never dropped, for instance when a deserializer supplies no value.
            If (value IsNot Nothing) Then
                ' Attaches a reference created elsewhere, typically by data-contract
                ' deserialization, to this entity's relationship manager so the two stay linked.
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of enumeraciones)("asajasociosModel.cuotas_series", "enumeraciones", value)
            End If
        End Set
    End Property
End Class
