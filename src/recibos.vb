Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data.EntityClient
Imports System.Data.Objects
Imports System.Data.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

''' <summary>
''' Fee receipt keyed by the CodigoRecibo string. It links to entidades, to enumeraciones through
''' three separate associations, and to its movement history in movimientosrecibos.
''' </summary>
<Serializable(),  _
 DataContractAttribute(IsReference:=true),  _
 EdmEntityTypeAttribute(NamespaceName:="asajasociosModel", Name:="recibos")>  _
Public Class recibos
    Inherits EntityObject
    
    ''' <summary>
    ''' Sets only the key. Amount, dates, series and payment method all start as Nothing, which
    ''' every non-key column allows.
    ''' </summary>
    Public Shared Function Createrecibos(ByVal codigoRecibo As String) As recibos
        ' The new receipt is not tracked by any ObjectContext, so nothing reaches the database
        ' until the caller adds it to one. Setting the key here, before it is added, avoids
        ' changing a key on a tracked entity.
        Dim recibos As New recibos()
        ' The key goes through the property, not the field, so it passes the same comparison and
        ' null check as any later assignment. For example, Createrecibos("R1") stores "R1" and
        ' reports one change, because the field starts as Nothing.
        recibos.CodigoRecibo = codigoRecibo
        Return recibos
    End Function
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property CodigoRecibo() As String
        Get
            Return Me._CodigoRecibo
        End Get
        Set
            ' VB string comparison treats Nothing and "" as equal here. On a new receipt,
            ' assigning either one leaves the key Nothing without calling SetValidValue. After a
            ' code is set, assigning Nothing reaches SetValidValue with false and is rejected.
            If (Me._CodigoRecibo <> value) Then
                ' If an ObjectContext already tracks the receipt as an existing row, Entity
                ' Framework rejects a change to a key property at this notification. Change the
                ' code only before the receipt is attached.
                Me.ReportPropertyChanging("CodigoRecibo")
                ' When value is Nothing, SetValidValue throws ConstraintException after
                ' ReportPropertyChanging has already run. ReportPropertyChanged is then skipped
                ' and the field keeps its previous code.
                Me._CodigoRecibo = StructuralObject.SetValidValue(value,false)
                ' This is raised only after the field holds the new code, so PropertyChanged
                ' listeners read the updated value.
                Me.ReportPropertyChanged("CodigoRecibo")
            End If
        End Set
    End Property
    ''' <summary>
    ''' The getter reads this backing field. Assigning it directly skips the comparison and both
    ''' change reports, so neither listeners nor a context would see the new key.
    ''' </summary>
    Private _CodigoRecibo As String
    
    ''' <summary>
    ''' IsNullable:=true matches the one-argument SetValidValue call below, which accepts Nothing
    ''' for a Nullable(Of Integer) with no check.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property idSerie() As Nullable(Of Integer)
        Get
            Return Me._idSerie
        End Get
        Set
            ' Unlike CodigoRecibo, this setter and each non-key setter after it have no equality
            ' test. Assigning the value already held still raises both change notifications.
            Me.ReportPropertyChanging("idSerie")
            Me._idSerie = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("idSerie")
        End Set
    End Property
    ''' <summary>
    ''' As with every backing field here, writing it directly bypasses ReportPropertyChanging and
    ''' ReportPropertyChanged, so the change would go unreported.
    ''' </summary>
    Private _idSerie As Nullable(Of Integer)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property CodigoEntidad() As String
        Get
            Return Me._CodigoEntidad
        End Get
        Set
            Me.ReportPropertyChanging("CodigoEntidad")
            ' The true argument lets Nothing through. An empty string is stored as "" and is not
            ' turned into Nothing, so the two stay distinct on the object.
            Me._CodigoEntidad = StructuralObject.SetValidValue(value,true)
            Me.ReportPropertyChanged("CodigoEntidad")
        End Set
    End Property
    Private _CodigoEntidad As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property DocumentoIdentidad() As String
        Get
            Return Me._DocumentoIdentidad
        End Get
        Set
            Me.ReportPropertyChanging("DocumentoIdentidad")
            ' No format, length or trimming check is made. The text is kept exactly as given,
            ' including any surrounding spaces.
            Me._DocumentoIdentidad = StructuralObject.SetValidValue(value,true)
            Me.ReportPropertyChanged("DocumentoIdentidad")
        End Set
    End Property
    Private _DocumentoIdentidad As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property RazonSocial() As String
        Get
            Return Me._RazonSocial
        End Get
        Set
            Me.ReportPropertyChanging("RazonSocial")
            ' Only null-ness is checked, and Nothing is allowed, so a string of any length is
            ' stored unchanged on the object.
            Me._RazonSocial = StructuralObject.SetValidValue(value,true)
            Me.ReportPropertyChanged("RazonSocial")
        End Set
    End Property
    Private _RazonSocial As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Concepto() As String
        Get
            Return Me._Concepto
        End Get
        Set
            Me.ReportPropertyChanging("Concepto")
            Me._Concepto = StructuralObject.SetValidValue(value,true)
            Me.ReportPropertyChanged("Concepto")
        End Set
    End Property
    Private _Concepto As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ConceptoAbreviado() As String
        Get
            Return Me._ConceptoAbreviado
        End Get
        Set
            ' ConceptoAbreviado is set on its own. Changing Concepto leaves it as it was, and this
            ' setter does not derive it from Concepto.
            Me.ReportPropertyChanging("ConceptoAbreviado")
            Me._ConceptoAbreviado = StructuralObject.SetValidValue(value,true)
            Me.ReportPropertyChanged("ConceptoAbreviado")
        End Set
    End Property
    Private _ConceptoAbreviado As String
    
    ''' <summary>
    ''' FechaEmision, FechaPago and FechaAnulacion each accept any date or Nothing independently.
    ''' Nothing in this class orders them against each other or requires one before another.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property FechaEmision() As Nullable(Of Date)
        Get
            Return Me._FechaEmision
        End Get
        Set
            Me.ReportPropertyChanging("FechaEmision")
            ' For a nullable date, SetValidValue passes the value through, so the time part is
            ' kept as given.
            Me._FechaEmision = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("FechaEmision")
        End Set
    End Property
    Private _FechaEmision As Nullable(Of Date)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property FechaPago() As Nullable(Of Date)
        Get
            ' In VB a comparison such as FechaPago > FechaEmision yields Nothing when either date
            ' is Nothing, and an If treats that as False. A receipt missing either date therefore
            ' never passes such a test.
            Return Me._FechaPago
        End Get
        Set
            Me.ReportPropertyChanging("FechaPago")
            Me._FechaPago = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("FechaPago")
        End Set
    End Property
    Private _FechaPago As Nullable(Of Date)
    
    ''' <summary>
    ''' Nothing here means no amount is stored, which is not the same as 0. Code that totals
    ''' receipts has to decide how to treat Nothing.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Importe() As Nullable(Of Double)
        Get
            ' Double is binary floating point, so amounts are not exact decimals. Adding Importe
            ' values of 0.1 and 0.2 gives 0.30000000000000004, which matters when totals are
            ' compared or rounded.
            Return Me._Importe
        End Get
        Set
            Me.ReportPropertyChanging("Importe")
            ' No sign or range check is made, so a negative or zero amount is stored as given.
            Me._Importe = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("Importe")
        End Set
    End Property
    Private _Importe As Nullable(Of Double)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property idFormaPago() As Nullable(Of Integer)
        Get
            Return Me._idFormaPago
        End Get
        Set
            ' The setter only stores the integer. It does not look up, read or assign the
            ' enumeraciones property of this class.
            Me.ReportPropertyChanging("idFormaPago")
            Me._idFormaPago = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("idFormaPago")
        End Set
    End Property
    Private _idFormaPago As Nullable(Of Integer)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property idFinca() As Nullable(Of Integer)
        Get
            Return Me._idFinca
        End Get
        Set
            ' Any integer or Nothing is accepted. This class has no navigation property tied to
            ' this value, so there is nothing to follow from a receipt by it.
            Me.ReportPropertyChanging("idFinca")
            Me._idFinca = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("idFinca")
        End Set
    End Property
    Private _idFinca As Nullable(Of Integer)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Observaciones() As String
        Get
            Return Me._Observaciones
        End Get
        Set
            ' This is free text. Like the other string columns, it accepts Nothing and keeps the
            ' exact text given.
            Me.ReportPropertyChanging("Observaciones")
            Me._Observaciones = StructuralObject.SetValidValue(value,true)
            Me.ReportPropertyChanged("Observaciones")
        End Set
    End Property
    Private _Observaciones As String
    
    ''' <summary>
    ''' Periodo, MesInicial and MesFinal accept any integer or Nothing. No month range, and no
    ''' MesInicial-before-MesFinal rule, is checked in this class.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Periodo() As Nullable(Of Integer)
        Get
            Return Me._Periodo
        End Get
        Set
            Me.ReportPropertyChanging("Periodo")
            ' Periodo is stored separately from MesInicial and MesFinal. Setting it changes
            ' neither of them.
            Me._Periodo = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("Periodo")
        End Set
    End Property
    Private _Periodo As Nullable(Of Integer)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property MesInicial() As Nullable(Of Integer)
        Get
            Return Me._MesInicial
        End Get
        Set
            Me.ReportPropertyChanging("MesInicial")
            Me._MesInicial = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("MesInicial")
        End Set
    End Property
    Private _MesInicial As Nullable(Of Integer)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property MesFinal() As Nullable(Of Integer)
        Get
            Return Me._MesFinal
        End Get
        Set
            ' With VB nullable arithmetic, MesFinal - MesInicial + 1 gives 3 for months 1 and 3.
            ' It gives Nothing when either value is Nothing, so any month count built from these
            ' fields has to handle Nothing.
            Me.ReportPropertyChanging("MesFinal")
            Me._MesFinal = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("MesFinal")
        End Set
    End Property
    Private _MesFinal As Nullable(Of Integer)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property FechaAnulacion() As Nullable(Of Date)
        Get
            Return Me._FechaAnulacion
        End Get
        Set
            ' Setting it back to Nothing is an ordinary assignment and reports a change like any
            ' other value. No other column is cleared or set with it.
            Me.ReportPropertyChanging("FechaAnulacion")
            Me._FechaAnulacion = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("FechaAnulacion")
        End Set
    End Property
    Private _FechaAnulacion As Nullable(Of Date)
    
    ''' <summary>
    ''' idUltimoMovimientoEconomico, FechaUltimoMovimientoEconomico and
    ''' idUltimoEnumAsociadoEconomico are independent columns. Setting one does not update the
    ''' others, and adding to movimientosrecibos updates none of them.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property idUltimoMovimientoEconomico() As Nullable(Of Integer)
        Get
            Return Me._idUltimoMovimientoEconomico
        End Get
        Set
            Me.ReportPropertyChanging("idUltimoMovimientoEconomico")
            Me._idUltimoMovimientoEconomico = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("idUltimoMovimientoEconomico")
        End Set
    End Property
    Private _idUltimoMovimientoEconomico As Nullable(Of Integer)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property FechaUltimoMovimientoEconomico() As Nullable(Of Date)
        Get
            Return Me._FechaUltimoMovimientoEconomico
        End Get
        Set
            Me.ReportPropertyChanging("FechaUltimoMovimientoEconomico")
            ' This date is stored as given. Nothing here checks it against FechaEmision, FechaPago
            ' or the dates of the movement rows.
            Me._FechaUltimoMovimientoEconomico = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("FechaUltimoMovimientoEconomico")
        End Set
    End Property
    Private _FechaUltimoMovimientoEconomico As Nullable(Of Date)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property idUltimoEnumAsociadoEconomico() As Nullable(Of Integer)
        Get
            Return Me._idUltimoEnumAsociadoEconomico
        End Get
        Set
            Me.ReportPropertyChanging("idUltimoEnumAsociadoEconomico")
            Me._idUltimoEnumAsociadoEconomico = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("idUltimoEnumAsociadoEconomico")
        End Set
    End Property
    Private _idUltimoEnumAsociadoEconomico As Nullable(Of Integer)
    
    ''' <summary>
    ''' The receipt's entity link goes through the recibos_entidades association. XmlIgnore and
    ''' SoapIgnore keep it out of XML and SOAP output, while DataMember keeps it in DataContract
    ''' output.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("asajasociosModel", "recibos_entidades", "entidades")>  _
    Public Property entidades() As entidades
        Get
            ' Each read asks the RelationshipManager for the reference by association name and
            ' role. The result reflects the relationship as it is currently tracked, not a value
            ' cached on this object. The two strings must match the attribute above; a typo
            ' compiles and fails only when the property is used.
            Return CType(CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of entidades)("asajasociosModel.recibos_entidades", "entidades").Value,entidades)
        End Get
        Set
            ' Assigning Value changes the recibos_entidades relationship. Entity Framework rejects
            ' the assignment when this receipt and the given entidades are attached to different
            ' ObjectContext instances.
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of entidades)("asajasociosModel.recibos_entidades", "entidades").Value = value
        End Set
    End Property
    
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property entidadesReference() As EntityReference(Of entidades)
        Get
            ' This returns the EntityReference itself, which exposes Load and EntityKey. Use it to
            ' load or inspect the link without going through Value.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of entidades)("asajasociosModel.recibos_entidades", "entidades")
        End Get
        Set
            ' Assigning Nothing is ignored, so this setter cannot detach the entity. Setting
            ' entidades to Nothing does that.
            If (Not (value) Is Nothing) Then
                ' InitializeRelatedReference places the given EntityReference into the
                ' RelationshipManager. DataContract deserialization reaches this setter through
                ' the DataMember attribute.
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of entidades)("asajasociosModel.recibos_entidades", "entidades", value)
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' In this class, enumeraciones goes through FormaCobro, not through a plantillas association.
    ''' The same property name means a different relationship in each entity, so the association
    ''' string is what identifies it.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("asajasociosModel", "FormaCobro", "enumeraciones")>  _
    Public Property enumeraciones() As enumeraciones
        Get
            ' All three enumeration links use the same role name, enumeraciones. Only the
            ' association string passed here decides which relationship is read.
            Return CType(CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of enumeraciones)("asajasociosModel.FormaCobro", "enumeraciones").Value,enumeraciones)
        End Get
        Set
            ' Assigning Nothing clears only the FormaCobro link. The recibos_series and
            ' recibos_ultimomovimiento links keep their values, even when all three point to the
            ' same enumeration row.
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of enumeraciones)("asajasociosModel.FormaCobro", "enumeraciones").Value = value
        End Set
    End Property
    
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property enumeracionesReference() As EntityReference(Of enumeraciones)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of enumeraciones)("asajasociosModel.FormaCobro", "enumeraciones")
        End Get
        Set
            ' As with entidadesReference, Nothing is ignored here. The FormaCobro link can be
            ' cleared only by setting enumeraciones to Nothing.
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of enumeraciones)("asajasociosModel.FormaCobro", "enumeraciones", value)
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' enumeraciones1 here goes through recibos_series. Swapping it with enumeraciones or
    ''' enumeraciones2 would compile and silently link the wrong enumeration.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("asajasociosModel", "recibos_series", "enumeraciones")>  _
    Public Property enumeraciones1() As enumeraciones
        Get
            ' This uses the same association string as enumeraciones1Reference below, so a renamed
            ' association has to be changed in all four places that spell it.
            Return CType(CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of enumeraciones)("asajasociosModel.recibos_series", "enumeraciones").Value,enumeraciones)
        End Get
        Set
            ' Only the series link changes. The idSerie column is set through its own property and
            ' is not assigned by this setter.
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of enumeraciones)("asajasociosModel.recibos_series", "enumeraciones").Value = value
        End Set
    End Property
    
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property enumeraciones1Reference() As EntityReference(Of enumeraciones)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of enumeraciones)("asajasociosModel.recibos_series", "enumeraciones")
        End Get
        Set
            ' Nothing is ignored, so the series link cannot be cleared through this setter; assign
            ' Nothing to enumeraciones1 instead.
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of enumeraciones)("asajasociosModel.recibos_series", "enumeraciones", value)
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' enumeraciones2 goes through recibos_ultimomovimiento. Setting it does not change
    ''' idUltimoMovimientoEconomico or the date column.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("asajasociosModel", "recibos_ultimomovimiento", "enumeraciones")>  _
    Public Property enumeraciones2() As enumeraciones
        Get
            ' This reads the recibos_ultimomovimiento association by the same role name as the two
            ' other enumeration properties.
            Return CType(CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of enumeraciones)("asajasociosModel.recibos_ultimomovimiento", "enumeraciones").Value,enumeraciones)
        End Get
        Set
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of enumeraciones)("asajasociosModel.recibos_ultimomovimiento", "enumeraciones").Value = value
        End Set
    End Property
    
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property enumeraciones2Reference() As EntityReference(Of enumeraciones)
        Get
            ' Both this getter and the setter below spell the association string. They must stay
            ' identical to the one in enumeraciones2.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of enumeraciones)("asajasociosModel.recibos_ultimomovimiento", "enumeraciones")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                ' Assigning Nothing does nothing here. To remove the last-movement enumeration
                ' link, set enumeraciones2 to Nothing.
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of enumeraciones)("asajasociosModel.recibos_ultimomovimiento", "enumeraciones", value)
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Movement history for the receipt, one receipt to many movement rows. The setter attaches a
    ''' collection only when one is given and ignores Nothing.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("asajasociosModel", "movimientos_recibos", "movimientosrecibos")>  _
    Public Property movimientosrecibos() As EntityCollection(Of movimientosrecibos)
        Get
            ' Add and Remove on the returned collection change which movement rows are linked to
            ' this receipt through movimientos_recibos. The scalar last-movement columns stay as
            ' they are.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of movimientosrecibos)("asajasociosModel.movimientos_recibos", "movimientosrecibos")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                ' InitializeRelatedCollection installs the given collection in the
                ' RelationshipManager; DataContract deserialization reaches it through the
                ' DataMember attribute. Ordinary code should call Add on the collection the getter
                ' returns instead of assigning a new one.
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of movimientosrecibos)("asajasociosModel.movimientos_recibos", "movimientosrecibos", value)
            End If
        End Set
    End Property
    
End Class
