' Maps one row of the fincas entity set onto an Entity Framework EntityObject. The row has an
' integer key idFinca, three text columns, a nullable integer CodFinca, and seven nullable Double
' columns ending in TotalHas. Every setter reports the change around its field write so the
' ObjectContext can track edits, and only the key setter suppresses reports for an unchanged
' value. Two single-valued navigation properties, entidades and municipios, resolve related
' entities through the RelationshipManager using the fincas_entidades and fincas_municipios
' associations. No property computes or checks another, so each value is stored exactly as
' assigned.
Option Strict On
Option Explicit On


'''<summary>
''' No Metadoc Available
'''</summary>
<Global.System.Data.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="asajasociosModel", Name:="fincas"),  _
 Global.System.Runtime.Serialization.DataContractAttribute(IsReference:=true),  _
 Global.System.Serializable()>  _
Public Class fincas
    Inherits Global.System.Data.Objects.DataClasses.EntityObject
    
    '''<summary>
    '''Create a new fincas object.
    '''</summary>
    '''<param name="idFinca">Initial value of the idFinca property.</param>
    Public Shared Function Createfincas(ByVal idFinca As Integer) As fincas
        ' Sets only the key. A fresh fincas from Createfincas(12) has idFinca 12, every Double and
        ' string Nothing, and no related entidades or municipios.
        Dim fincas As New fincas()
        fincas.idFinca = idFinca
        Return fincas
    End Function
    '''<summary>
    '''No Metadoc Available
    '''</summary>
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property idFinca() As Integer
        Get
            ' Returns the field directly, with no lazy load or computation behind it.
            Return Me._idFinca
        End Get
        Set
            ' An equal key short-circuits, so Createfincas(0) never raises a change report because
            ' the field already defaults to 0.
            If (Me._idFinca <> value) Then
                Me.ReportPropertyChanging("idFinca")
                Me._idFinca = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("idFinca")
            End If
        End Set
    End Property
    ''' <summary>
    ''' idFinca is the only EntityKeyProperty of this type, so this field alone forms the entity's
    ''' key.
    ''' </summary>
    Private _idFinca As Integer
    
    '''<summary>
    '''No Metadoc Available
    '''</summary>
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property CodigoEntidad() As String
        Get
            Return Me._CodigoEntidad
        End Get
        Set
            Me.ReportPropertyChanging("CodigoEntidad")
            ' CodigoEntidad is a free string column. This class does not tie it to the entidades
            ' reference, so setting one leaves the other as it was.
            Me._CodigoEntidad = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("CodigoEntidad")
        End Set
    End Property
    Private _CodigoEntidad As String
    
    '''<summary>
    '''No Metadoc Available
    '''</summary>
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property CodigoMunicipio() As String
        Get
            Return Me._CodigoMunicipio
        End Get
        Set
            Me.ReportPropertyChanging("CodigoMunicipio")
            ' In the same way, CodigoMunicipio is stored without consulting the municipios
            ' reference. The True flag lets Nothing through, matching IsNullable:=true.
            Me._CodigoMunicipio = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("CodigoMunicipio")
        End Set
    End Property
    Private _CodigoMunicipio As String
    
    '''<summary>
    '''No Metadoc Available
    '''</summary>
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property CodFinca() As Global.System.Nullable(Of Integer)
        Get
            Return Me._CodFinca
        End Get
        Set
            Me.ReportPropertyChanging("CodFinca")
            ' CodFinca is a second nullable integer, separate from the key idFinca, and it gets no
            ' uniqueness or range check here.
            Me._CodFinca = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CodFinca")
        End Set
    End Property
    Private _CodFinca As Global.System.Nullable(Of Integer)
    
    '''<summary>
    '''No Metadoc Available
    '''</summary>
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property NombreFinca() As String
        Get
            Return Me._NombreFinca
        End Get
        Set
            Me.ReportPropertyChanging("NombreFinca")
            ' The nullable flag accepts Nothing, and SetValidValue stores an empty string as given
            ' rather than turning it into Nothing.
            Me._NombreFinca = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("NombreFinca")
        End Set
    End Property
    Private _NombreFinca As String
    
    '''<summary>
    '''No Metadoc Available
    '''</summary>
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property HasExtensivoRegadio() As Global.System.Nullable(Of Double)
        Get
            Return Me._HasExtensivoRegadio
        End Get
        Set
            Me.ReportPropertyChanging("HasExtensivoRegadio")
            ' No code here restricts the range of the Double columns. Any value the setter
            ' receives, including Nothing, is stored.
            Me._HasExtensivoRegadio = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("HasExtensivoRegadio")
        End Set
    End Property
    Private _HasExtensivoRegadio As Global.System.Nullable(Of Double)
    
    '''<summary>
    '''No Metadoc Available
    '''</summary>
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property HasExtensivoSecano() As Global.System.Nullable(Of Double)
        Get
            Return Me._HasExtensivoSecano
        End Get
        Set
            Me.ReportPropertyChanging("HasExtensivoSecano")
            ' This uses the same report, write, report sequence as HasExtensivoRegadio, so
            ' assigning the current value still reports a change.
            Me._HasExtensivoSecano = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("HasExtensivoSecano")
        End Set
    End Property
    Private _HasExtensivoSecano As Global.System.Nullable(Of Double)
    
    '''<summary>
    '''No Metadoc Available
    '''</summary>
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property HasOlivarRegadio() As Global.System.Nullable(Of Double)
        Get
            Return Me._HasOlivarRegadio
        End Get
        Set
            Me.ReportPropertyChanging("HasOlivarRegadio")
            ' HasOlivarRegadio and HasOlivarSecano are separate columns, and neither is derived
            ' from the other.
            Me._HasOlivarRegadio = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("HasOlivarRegadio")
        End Set
    End Property
    Private _HasOlivarRegadio As Global.System.Nullable(Of Double)
    
    '''<summary>
    '''No Metadoc Available
    '''</summary>
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property HasOlivarSecano() As Global.System.Nullable(Of Double)
        Get
            Return Me._HasOlivarSecano
        End Get
        Set
            Me.ReportPropertyChanging("HasOlivarSecano")
            Me._HasOlivarSecano = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("HasOlivarSecano")
        End Set
    End Property
    Private _HasOlivarSecano As Global.System.Nullable(Of Double)
    
    '''<summary>
    '''No Metadoc Available
    '''</summary>
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property HasDehesa() As Global.System.Nullable(Of Double)
        Get
            Return Me._HasDehesa
        End Get
        Set
            Me.ReportPropertyChanging("HasDehesa")
            ' HasDehesa is stored on its own, and no other property reads it.
            Me._HasDehesa = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("HasDehesa")
        End Set
    End Property
    Private _HasDehesa As Global.System.Nullable(Of Double)
    
    '''<summary>
    '''No Metadoc Available
    '''</summary>
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property HasFrutal() As Global.System.Nullable(Of Double)
        Get
            Return Me._HasFrutal
        End Get
        Set
            Me.ReportPropertyChanging("HasFrutal")
            ' HasFrutal is the last of the six Double columns that come before TotalHas.
            Me._HasFrutal = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("HasFrutal")
        End Set
    End Property
    Private _HasFrutal As Global.System.Nullable(Of Double)
    
    '''<summary>
    '''No Metadoc Available
    '''</summary>
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property TotalHas() As Global.System.Nullable(Of Double)
        Get
            Return Me._TotalHas
        End Get
        Set
            Me.ReportPropertyChanging("TotalHas")
            ' TotalHas is assigned on its own, because nothing here adds up the six other Double
            ' columns. With HasDehesa 2.5, HasFrutal 1.5 and the rest Nothing, TotalHas stays
            ' Nothing until a caller sets it.
            Me._TotalHas = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("TotalHas")
        End Set
    End Property
    Private _TotalHas As Global.System.Nullable(Of Double)
    
    '''<summary>
    '''No Metadoc Available
    '''</summary>
    <Global.System.Data.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("asajasociosModel", "fincas_entidades", "entidades"),  _
     Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Xml.Serialization.SoapIgnoreAttribute(),  _
     Global.System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property entidades() As entidades
        Get
            ' Resolves the single entidades entity related via fincas_entidades. It returns
            ' Nothing when no relation is set or the related entity is not loaded.
            Return CType(Me,Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of entidades)("asajasociosModel.fincas_entidades", "entidades").Value
        End Get
        Set
            ' Assigning Value changes the relationship, and Nothing clears the link between this
            ' fincas and its entidades.
            CType(Me,Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of entidades)("asajasociosModel.fincas_entidades", "entidades").Value = value
        End Set
    End Property
    '''<summary>
    '''No Metadoc Available
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public Property entidadesReference() As Global.System.Data.Objects.DataClasses.EntityReference(Of entidades)
        Get
            ' Returns the EntityReference object rather than its Value, giving callers Load,
            ' IsLoaded and EntityKey for the entidades side without reading Value.
            Return CType(Me,Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of entidades)("asajasociosModel.fincas_entidades", "entidades")
        End Get
        Set
            ' Only a non-null EntityReference is passed to InitializeRelatedReference, and Nothing
            ' is dropped without effect.
            If (Not (value) Is Nothing) Then
                CType(Me,Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of entidades)("asajasociosModel.fincas_entidades", "entidades", value)
            End If
        End Set
    End Property
    
    '''<summary>
    '''No Metadoc Available
    '''</summary>
    <Global.System.Data.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("asajasociosModel", "fincas_municipios", "municipios"),  _
     Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Xml.Serialization.SoapIgnoreAttribute(),  _
     Global.System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property municipios() As municipios
        Get
            ' Does the same lookup as entidades, but through fincas_municipios, and returns the
            ' related municipios entity or Nothing.
            Return CType(Me,Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of municipios)("asajasociosModel.fincas_municipios", "municipios").Value
        End Get
        Set
            ' Setting Value changes which municipios entity this fincas is related to.
            CType(Me,Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of municipios)("asajasociosModel.fincas_municipios", "municipios").Value = value
        End Set
    End Property
    '''<summary>
    '''No Metadoc Available
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public Property municipiosReference() As Global.System.Data.Objects.DataClasses.EntityReference(Of municipios)
        Get
            ' Returns the municipios EntityReference itself, which is the object to call Load on
            ' when the related entity has not been loaded.
            Return CType(Me,Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of municipios)("asajasociosModel.fincas_municipios", "municipios")
        End Get
        Set
            ' Nothing is ignored here as well, so the RelationshipManager keeps its existing
            ' municipios reference.
            If (Not (value) Is Nothing) Then
                CType(Me,Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of municipios)("asajasociosModel.fincas_municipios", "municipios", value)
            End If
        End Set
    End Property
    
End Class
