' Maps the gruposenumeraciones entity, whose key is the string grupo rather than an integer, plus
' a nullable descripcion and a nullable Boolean oculto. It has no navigation properties. Each
' value sits in a private field and is written through the change-notification sequence.
Option Strict Off
Imports System.Data.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

<EdmEntityTypeAttribute(NamespaceName:="asajasociosModel", Name:="gruposenumeraciones")> _
<Serializable()> _
<DataContractAttribute(IsReference:=True)> _
Partial Public Class gruposenumeraciones
    Inherits EntityObject

    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false), _
     DataMemberAttribute()> _
    Public Property grupo() As String
        Get
            Return Me._grupo
        End Get
        Set(ByVal value As String)
            ' The <> test uses Visual Basic string comparison, which is case-sensitive under the
            ' default binary compare. So "A" replacing "a" counts as a change and runs the full
            ' setter.
            If (Me._grupo <> value) Then
                Me.OngrupoChanging(value)
                Me.ReportPropertyChanging("grupo")
                ' With False, SetValidValue throws a ConstraintException when Nothing reaches it,
                ' matching the non-nullable key.
                Me._grupo = StructuralObject.SetValidValue(value, false)
                Me.ReportPropertyChanged("grupo")
                Me.OngrupoChanged()
            End If
        End Set
    End Property
    Private _grupo As String
    Partial Private Sub OngrupoChanging(ByVal value As String)
    End Sub
    Partial Private Sub OngrupoChanged()
    End Sub

    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), _
     DataMemberAttribute()> _
    Public Property descripcion() As String
        Get
            Return Me._descripcion
        End Get
        Set(ByVal value As String)
            Me.OndescripcionChanging(value)
            Me.ReportPropertyChanging("descripcion")
            Me._descripcion = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("descripcion")
            Me.OndescripcionChanged()
        End Set
    End Property
    Private _descripcion As String
    Partial Private Sub OndescripcionChanging(ByVal value As String)
    End Sub
    Partial Private Sub OndescripcionChanged()
    End Sub

    ''' <summary>
    ''' Three-state flag: True, False or Nothing, each stored unchanged and notified on every
    ''' assignment.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true), _
     DataMemberAttribute()> _
    Public Property oculto() As Global.System.Nullable(Of Boolean)
        Get
            Return Me._oculto
        End Get
        Set(ByVal value As Global.System.Nullable(Of Boolean))
            Me.OnocultoChanging(value)
            Me.ReportPropertyChanging("oculto")
            Me._oculto = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("oculto")
            Me.OnocultoChanged()
        End Set
    End Property
    Private _oculto As Global.System.Nullable(Of Boolean)
    Partial Private Sub OnocultoChanging(ByVal value As Global.System.Nullable(Of Boolean))
    End Sub
    Partial Private Sub OnocultoChanged()
    End Sub

    ''' <summary>
    ''' Factory for the string key. On a new instance _grupo is already Nothing, and Nothing
    ''' &lt;&gt; Nothing is False in Visual Basic. So passing Nothing skips the setter body and
    ''' returns an entity whose key is still Nothing, without reaching the ConstraintException.
    ''' </summary>
    Public Shared Function Creategruposenumeraciones(ByVal grupo As Global.System.String) As gruposenumeraciones
        Dim gruposenumeraciones As New gruposenumeraciones()
        gruposenumeraciones.grupo = grupo
        Return gruposenumeraciones
    End Function
End Class
