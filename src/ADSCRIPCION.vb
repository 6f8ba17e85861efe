' Defines an Entity Framework entity for ADSCRIPCION in the "Model" namespace. Each setter raises
' the changing/changed notifications that the ObjectContext tracks. It has one collection-valued
' navigation to RPT_DESCRIP rows. The shared factory fills the key and the required ACTIVO flag,
' and the two text properties are optional.
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

<Serializable(), _
 System.Data.Entity.Core.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="Model", Name:="ADSCRIPCION")> _
<DataContractAttribute(IsReference:=True)> _
Public Class ADSCRIPCION
    Inherits EntityObject

    ''' <summary>
    ''' ACTIVO is a non-nullable Boolean and defaults to False even without this call. The factory
    ''' sets it explicitly, so its change notifications are raised.
    ''' </summary>
    Public Shared Function CreateADSCRIPCION(ByVal iDADSCRIPCION As Int32, ByVal aCTIVO As Boolean) As ADSCRIPCION
        Dim newAdscripcion As New ADSCRIPCION()
        newAdscripcion.IDADSCRIPCION = iDADSCRIPCION
        newAdscripcion.ACTIVO = aCTIVO
        Return newAdscripcion
    End Function

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), DataMemberAttribute()> _
    Public Property IDADSCRIPCION() As Int32
        Get
            Return _IDADSCRIPCION
        End Get
        Set(ByVal value As Int32)
            ' The guard keeps a reassignment of the current key, such as 0 on a fresh instance,
            ' away from the change tracker, which rejects key changes on attached entities.
            If (_IDADSCRIPCION <> value) Then
                ReportPropertyChanging("IDADSCRIPCION")
                _IDADSCRIPCION = StructuralObject.SetValidValue(value, "IDADSCRIPCION")
                ReportPropertyChanged("IDADSCRIPCION")
            End If
        End Set
    End Property
    Private _IDADSCRIPCION As Int32

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property ADSCRIPCION1() As String
        Get
            Return _ADSCRIPCION1
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("ADSCRIPCION1")
            _ADSCRIPCION1 = StructuralObject.SetValidValue(value, True, "ADSCRIPCION1")
            ReportPropertyChanged("ADSCRIPCION1")
        End Set
    End Property
    Private _ADSCRIPCION1 As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property DESCRIPCION() As String
        Get
            Return _DESCRIPCION
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("DESCRIPCION")
            _DESCRIPCION = StructuralObject.SetValidValue(value, True, "DESCRIPCION")
            ReportPropertyChanged("DESCRIPCION")
        End Set
    End Property
    Private _DESCRIPCION As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMemberAttribute()> _
    Public Property ACTIVO() As Boolean
        Get
            Return _ACTIVO
        End Get
        Set(ByVal value As Boolean)
            ' There is no equality check here, so setting ACTIVO to its current value still raises
            ' both notifications.
            ReportPropertyChanging("ACTIVO")
            _ACTIVO = StructuralObject.SetValidValue(value, "ACTIVO")
            ReportPropertyChanged("ACTIVO")
        End Set
    End Property
    Private _ACTIVO As Boolean

    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), _
     EdmRelationshipNavigationPropertyAttribute("Model", "RPT_DESCRIP_FK_2", "RPT_DESCRIP")> _
    Public Property RPT_DESCRIP() As EntityCollection(Of RPT_DESCRIP)
        Get
            ' Returns the EntityCollection held by the relationship manager. Add or remove
            ' RPT_DESCRIP items through it, because the getter always hands back the manager's
            ' collection rather than a copy held by this class.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of RPT_DESCRIP)("Model.RPT_DESCRIP_FK_2", "RPT_DESCRIP")
        End Get
        Set(ByVal value As EntityCollection(Of RPT_DESCRIP))
            ' A Nothing value is ignored. A non-null collection is bound in place with
            ' InitializeRelatedCollection.
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of RPT_DESCRIP)("Model.RPT_DESCRIP_FK_2", "RPT_DESCRIP", value)
            End If
        End Set
    End Property

End Class
