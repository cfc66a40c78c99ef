' Maps one row of the ficheros entity set onto an Entity Framework EntityObject. The row holds an
' integer key, text columns, a nullable date, a nullable idTipo and a byte-array column named
' Fichero. Each scalar setter reports the change to the tracker before and after writing its
' private field, and only the key setter skips the reports when the value is unchanged. Three
' navigation properties reach related data through the RelationshipManager: a collection of
' correos, a collection of historicoentidades, and a single enumeraciones reference under the
' fichero_tipo association.
Option Strict On
Option Explicit On


'''<summary>
''' No Metadoc Available
'''</summary>
<Global.System.Data.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="asajasociosModel", Name:="ficheros"),  _
 Global.System.Runtime.Serialization.DataContractAttribute(IsReference:=true),  _
 Global.System.Serializable()>  _
Public Class ficheros
    Inherits Global.System.Data.Objects.DataClasses.EntityObject
    
    '''<summary>
    '''Create a new ficheros object.
    '''</summary>
    '''<param name="idFichero">Initial value of the idFichero property.</param>
    Public Shared Function Createficheros(ByVal idFichero As Integer) As ficheros
        ' Builds a detached ficheros with only idFichero filled in. Createficheros(7) yields
        ' idFichero 7 and every other property Nothing. No other argument is needed because every
        ' other scalar column is declared nullable.
        Dim ficheros As New ficheros()
        ficheros.idFichero = idFichero
        Return ficheros
    End Function
    '''<summary>
    '''No Metadoc Available
    '''</summary>
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property idFichero() As Integer
        Get
            Return Me._idFichero
        End Get
        Set
            ' Only a different key is reported. An equal value returns without touching the field
            ' or raising either event.
            If (Me._idFichero <> value) Then
                Me.ReportPropertyChanging("idFichero")
                Me._idFichero = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("idFichero")
            End If
        End Set
    End Property
    ''' <summary>
    ''' Only the idFichero setter writes this field, and only after its inequality check passes.
    ''' </summary>
    Private _idFichero As Integer
    
    '''<summary>
    '''No Metadoc Available
    '''</summary>
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Descripcion() As String
        Get
            Return Me._Descripcion
        End Get
        Set
            Me.ReportPropertyChanging("Descripcion")
            ' The True argument is the nullable flag, which lets Nothing through to match
            ' IsNullable:=true on this column.
            Me._Descripcion = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Descripcion")
        End Set
    End Property
    Private _Descripcion As String
    
    '''<summary>
    '''No Metadoc Available
    '''</summary>
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Fecha() As Global.System.Nullable(Of Date)
        Get
            Return Me._Fecha
        End Get
        Set
            Me.ReportPropertyChanging("Fecha")
            ' A Nullable(Of Date) with no value is stored as it is, and no range or time-of-day
            ' adjustment happens here.
            Me._Fecha = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("Fecha")
        End Set
    End Property
    Private _Fecha As Global.System.Nullable(Of Date)
    
    '''<summary>
    '''No Metadoc Available
    '''</summary>
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property idTipo() As Global.System.Nullable(Of Integer)
        Get
            Return Me._idTipo
        End Get
        Set
            Me.ReportPropertyChanging("idTipo")
            ' idTipo is a plain nullable integer, stored apart from the enumeraciones reference
            ' below. Nothing in this class copies one into the other when either is set.
            Me._idTipo = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("idTipo")
        End Set
    End Property
    Private _idTipo As Global.System.Nullable(Of Integer)
    
    '''<summary>
    '''No Metadoc Available
    '''</summary>
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Observaciones() As String
        Get
            Return Me._Observaciones
        End Get
        Set
            Me.ReportPropertyChanging("Observaciones")
            ' Observaciones takes Nothing or any string, and no length or content check is made
            ' here.
            Me._Observaciones = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Observaciones")
        End Set
    End Property
    Private _Observaciones As String
    
    '''<summary>
    '''No Metadoc Available
    '''</summary>
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Fichero() As Byte()
        Get
            ' Unlike the other getters, this one passes the array through
            ' StructuralObject.GetValidValue instead of returning the field directly.
            Return Global.System.Data.Objects.DataClasses.StructuralObject.GetValidValue(Me._Fichero)
        End Get
        Set
            Me.ReportPropertyChanging("Fichero")
            ' The array is stored via SetValidValue with the nullable flag set, so Nothing is
            ' accepted for this column.
            Me._Fichero = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Fichero")
        End Set
    End Property
    ''' <summary>
    ''' Backing array for Fichero. The class reaches it only through GetValidValue in the getter and
    ''' SetValidValue in the setter.
    ''' </summary>
    Private _Fichero As Byte()
    
    '''<summary>
    '''No Metadoc Available
    '''</summary>
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property NombreFichero() As String
        Get
            Return Me._NombreFichero
        End Get
        Set
            Me.ReportPropertyChanging("NombreFichero")
            ' NombreFichero is kept separately from the Fichero bytes, so setting one never
            ' updates the other.
            Me._NombreFichero = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("NombreFichero")
        End Set
    End Property
    Private _NombreFichero As String
    
    '''<summary>
    '''No Metadoc Available
    '''</summary>
    <Global.System.Data.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("asajasociosModel", "correos_ficheros", "correos"),  _
     Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Xml.Serialization.SoapIgnoreAttribute(),  _
     Global.System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property correos() As Global.System.Data.Objects.DataClasses.EntityCollection(Of correos)
        Get
            ' Returns the EntityCollection that the RelationshipManager holds for the
            ' correos_ficheros association. Add and Remove on that collection change the
            ' relationship.
            Return CType(Me,Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of correos)("asajasociosModel.correos_ficheros", "correos")
        End Get
        Set
            ' Nothing is ignored. A non-null collection is passed to InitializeRelatedCollection
            ' to bind it to this entity.
            If (Not (value) Is Nothing) Then
                CType(Me,Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of correos)("asajasociosModel.correos_ficheros", "correos", value)
            End If
        End Set
    End Property
    
    '''<summary>
    '''No Metadoc Available
    '''</summary>
    <Global.System.Data.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("asajasociosModel", "fichero_tipo", "enumeraciones"),  _
     Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Xml.Serialization.SoapIgnoreAttribute(),  _
     Global.System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property enumeraciones() As enumeraciones
        Get
            ' Reads the enumeraciones entity related through fichero_tipo, or Nothing when none is
            ' related or loaded. The association string and the role string must match the model.
            Return CType(Me,Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of enumeraciones)("asajasociosModel.fichero_tipo", "enumeraciones").Value
        End Get
        Set
            ' Assigning Value changes which enumeraciones entity is related; Nothing clears the
            ' relationship.
            CType(Me,Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of enumeraciones)("asajasociosModel.fichero_tipo", "enumeraciones").Value = value
        End Set
    End Property
    '''<summary>
    '''No Metadoc Available
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.ComponentModel.Browsable(false)>  _
    Public Property enumeracionesReference() As Global.System.Data.Objects.DataClasses.EntityReference(Of enumeraciones)
        Get
            Return CType(Me,Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of enumeraciones)("asajasociosModel.fichero_tipo", "enumeraciones")
        End Get
        Set
            ' This uses the same Nothing guard as the collections: only a non-null EntityReference
            ' is passed on to InitializeRelatedReference.
            If (Not (value) Is Nothing) Then
                CType(Me,Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of enumeraciones)("asajasociosModel.fichero_tipo", "enumeraciones", value)
            End If
        End Set
    End Property
    
    '''<summary>
    '''No Metadoc Available
    '''</summary>
    <Global.System.Data.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("asajasociosModel", "historico_ficheros", "historicoentidades"),  _
     Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Xml.Serialization.SoapIgnoreAttribute(),  _
     Global.System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property historicoentidades() As Global.System.Data.Objects.DataClasses.EntityCollection(Of historicoentidades)
        Get
            ' Follows the same pattern as correos for the historico_ficheros association and
            ' returns the related historicoentidades collection.
            Return CType(Me,Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of historicoentidades)("asajasociosModel.historico_ficheros", "historicoentidades")
        End Get
        Set
            ' Nothing leaves the existing historicoentidades collection in place.
            If (Not (value) Is Nothing) Then
                CType(Me,Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of historicoentidades)("asajasociosModel.historico_ficheros", "historicoentidades", value)
            End If
        End Set
    End Property
    
End Class
