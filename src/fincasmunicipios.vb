' Maps one row of the fincasmunicipios entity set onto an Entity Framework EntityObject. Its
' scalar columns repeat those of fincas and add five more strings: Municipio, Comarca,
' codigocomarca, codigoprovincia and provincia. Unlike fincas it declares no navigation
' properties, so every value lives in its own private field and nothing is resolved through the
' RelationshipManager. Each setter reports the change before and after writing, and only the
' idFinca setter skips both reports when the value is unchanged. Related text columns, such as
' CodigoMunicipio and Municipio, are separate, and no code here keeps them in agreement.
Option Strict On
Option Explicit On


'''<summary>
''' No Metadoc Available
'''</summary>
<Global.System.Data.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="asajasociosModel", Name:="fincasmunicipios"),  _
 Global.System.Runtime.Serialization.DataContractAttribute(IsReference:=true),  _
 Global.System.Serializable()>  _
Public Class fincasmunicipios
    Inherits Global.System.Data.Objects.DataClasses.EntityObject
    
    '''<summary>
    '''Create a new fincasmunicipios object.
    '''</summary>
    '''<param name="idFinca">Initial value of the idFinca property.</param>
    Public Shared Function Createfincasmunicipios(ByVal idFinca As Integer) As fincasmunicipios
        ' Fills only idFinca. Createfincasmunicipios(3) returns an object with idFinca 3 and every
        ' other column Nothing, since all the rest are nullable.
        Dim fincasmunicipios As New fincasmunicipios()
        fincasmunicipios.idFinca = idFinca
        Return fincasmunicipios
    End Function
    '''<summary>
    '''No Metadoc Available
    '''</summary>
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property idFinca() As Integer
        Get
            ' Returns the field directly. The value is whatever the factory or the last differing
            ' assignment stored.
            Return Me._idFinca
        End Get
        Set
            ' Because the key check uses <>, assigning the same idFinca again neither reports nor
            ' writes.
            If (Me._idFinca <> value) Then
                Me.ReportPropertyChanging("idFinca")
                Me._idFinca = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("idFinca")
            End If
        End Set
    End Property
    ''' <summary>
    ''' idFinca is the only EntityKeyProperty in this type, so it alone identifies a
    ''' fincasmunicipios row to the ObjectContext.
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
            ' The True flag lets Nothing be stored, matching IsNullable:=true, and no length or
            ' format check is done.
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
            ' CodigoMunicipio and the later Municipio column are stored independently, so changing
            ' one does not update the other.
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
            ' CodFinca is separate from the idFinca key and has no uniqueness check here.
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
            ' NombreFinca accepts Nothing or any string, with the same report pair as the other
            ' text columns.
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
            ' As in fincas, the Double setters report a change on every assignment, even an
            ' unchanged one, because they lack the key setter's equality test.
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
            ' The value is stored as received, and no sign or range check is applied.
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
            ' HasOlivarSecano is read by no other property here, so the value set is the value
            ' read back.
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
            ' HasFrutal, like the other Double columns, stays Nothing until it is assigned.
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
            ' TotalHas is stored as given. With HasExtensivoSecano 4 and HasOlivarSecano 6
            ' assigned, TotalHas stays at whatever was last set rather than becoming 10.
            Me._TotalHas = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("TotalHas")
        End Set
    End Property
    ''' <summary>
    ''' Backing field for TotalHas. Only its own setter writes it, and no other property updates it.
    ''' </summary>
    Private _TotalHas As Global.System.Nullable(Of Double)
    
    '''<summary>
    '''No Metadoc Available
    '''</summary>
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Municipio() As String
        Get
            Return Me._Municipio
        End Get
        Set
            Me.ReportPropertyChanging("Municipio")
            ' Municipio is the first of the five string columns that fincas lacks. All five accept
            ' Nothing through the True flag.
            Me._Municipio = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Municipio")
        End Set
    End Property
    Private _Municipio As String
    
    '''<summary>
    '''No Metadoc Available
    '''</summary>
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Comarca() As String
        Get
            Return Me._Comarca
        End Get
        Set
            Me.ReportPropertyChanging("Comarca")
            ' Comarca and codigocomarca are independent columns, and no code here checks that they
            ' agree.
            Me._Comarca = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Comarca")
        End Set
    End Property
    Private _Comarca As String
    
    '''<summary>
    '''No Metadoc Available
    '''</summary>
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property codigocomarca() As String
        Get
            Return Me._codigocomarca
        End Get
        Set
            Me.ReportPropertyChanging("codigocomarca")
            ' The literal passed to both report calls is codigocomarca, the property's exact
            ' lower-case name. The tracker matches members by that string.
            Me._codigocomarca = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("codigocomarca")
        End Set
    End Property
    Private _codigocomarca As String
    
    '''<summary>
    '''No Metadoc Available
    '''</summary>
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property codigoprovincia() As String
        Get
            Return Me._codigoprovincia
        End Get
        Set
            Me.ReportPropertyChanging("codigoprovincia")
            ' codigoprovincia is stored with no check against provincia below.
            Me._codigoprovincia = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("codigoprovincia")
        End Set
    End Property
    Private _codigoprovincia As String
    
    '''<summary>
    '''No Metadoc Available
    '''</summary>
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property provincia() As String
        Get
            Return Me._provincia
        End Get
        Set
            Me.ReportPropertyChanging("provincia")
            ' provincia is the last column. Its report calls pass the same literal as the property
            ' name, which the change tracker needs in order to map the edit to the member.
            Me._provincia = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("provincia")
        End Set
    End Property
    ''' <summary>
    ''' Backing field for provincia. As with every string column in this type, it may hold Nothing.
    ''' </summary>
    Private _provincia As String
    
End Class
