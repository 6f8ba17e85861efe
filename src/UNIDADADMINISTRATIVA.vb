' Maps the Model.UNIDADADMINISTRATIVA entity. It holds an integer key, two nullable strings, a
' required Boolean flag, a nullable Decimal ORDEN, and three collection links to PUESTOS,
' RPT_DESCRIP and VIDA_ADMINISTRATIVA. Scalar setters bracket each field write with change reports
' for the ObjectContext tracker. The collection properties return EntityCollection objects owned
' by the RelationshipManager. Callers add and remove related entities through those collections,
' because the setters only initialize a collection and never clear one.
Imports System.Runtime.Serialization
Imports System.Data.Entity.Core.Objects
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Xml.Serialization

<Serializable()> _
<EdmEntityType(NamespaceName:="Model", Name:="UNIDADADMINISTRATIVA")> _
<DataContract(IsReference:=True)> _
Public Class UNIDADADMINISTRATIVA
    Inherits EntityObject

    #Region " Factory Method "
    '''<summary>
    '''Create a new UNIDADADMINISTRATIVA object.
    '''</summary>
    '''<param name="iDUNIDADADMINISTRATIVA">Initial value of the IDUNIDADADMINISTRATIVA property.</param>
    '''<param name="aCTIVO_DEPARTAMENTO">Initial value of the ACTIVO_DEPARTAMENTO property.</param>
    Public Shared Function CreateUNIDADADMINISTRATIVA(iDUNIDADADMINISTRATIVA As Integer, aCTIVO_DEPARTAMENTO As Boolean) As UNIDADADMINISTRATIVA
        ' Both parameters are the columns the model marks non-nullable; for example,
        ' CreateUNIDADADMINISTRATIVA(5, True) gives IDUNIDADADMINISTRATIVA 5 and
        ' ACTIVO_DEPARTAMENTO True, while CLAVE_DEPARTAMENTO, LITERAL_DEPARTAMENTO and ORDEN stay
        ' Nothing.
        Dim nuevaUnidad As New UNIDADADMINISTRATIVA()
        nuevaUnidad.IDUNIDADADMINISTRATIVA = iDUNIDADADMINISTRATIVA
        nuevaUnidad.ACTIVO_DEPARTAMENTO = aCTIVO_DEPARTAMENTO
        Return nuevaUnidad
    End Function
    #End Region

    #Region " Primitive Properties "
    '''<summary>
    '''There are no comments for Property IDUNIDADADMINISTRATIVA in the schema.
    '''</summary>
    <EdmScalarProperty(EntityKeyProperty := True, IsNullable := False)> _
    <DataMember()> _
    Public Property IDUNIDADADMINISTRATIVA() As Integer
        Get
            Return Me._IDUNIDADADMINISTRATIVA
        End Get
        Set(ByVal value As Integer)
            ' Setting 5 over 5 returns without notification, which keeps key re-assignment on a
            ' tracked entity out of the tracker.
            If Me._IDUNIDADADMINISTRATIVA <> value Then
                Me.ReportPropertyChanging("IDUNIDADADMINISTRATIVA")
                Me._IDUNIDADADMINISTRATIVA = StructuralObject.SetValidValue(value, "IDUNIDADADMINISTRATIVA")
                Me.ReportPropertyChanged("IDUNIDADADMINISTRATIVA")
            End If
        End Set
    End Property
    Private _IDUNIDADADMINISTRATIVA As Integer
    '''<summary>
    '''There are no comments for Property CLAVE_DEPARTAMENTO in the schema.
    '''</summary>
    <EdmScalarProperty()> _
    <DataMember()> _
    Public Property CLAVE_DEPARTAMENTO() As String
        Get
            Return Me._CLAVE_DEPARTAMENTO
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("CLAVE_DEPARTAMENTO")
            ' The True argument lets Nothing through; SetValidValue stores the string unchanged
            ' otherwise.
            Me._CLAVE_DEPARTAMENTO = StructuralObject.SetValidValue(value, True, "CLAVE_DEPARTAMENTO")
            Me.ReportPropertyChanged("CLAVE_DEPARTAMENTO")
        End Set
    End Property
    Private _CLAVE_DEPARTAMENTO As String
    '''<summary>
    '''There are no comments for Property LITERAL_DEPARTAMENTO in the schema.
    '''</summary>
    <EdmScalarProperty()> _
    <DataMember()> _
    Public Property LITERAL_DEPARTAMENTO() As String
        Get
            Return Me._LITERAL_DEPARTAMENTO
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("LITERAL_DEPARTAMENTO")
            Me._LITERAL_DEPARTAMENTO = StructuralObject.SetValidValue(value, True, "LITERAL_DEPARTAMENTO")
            Me.ReportPropertyChanged("LITERAL_DEPARTAMENTO")
        End Set
    End Property
    Private _LITERAL_DEPARTAMENTO As String
    '''<summary>
    '''There are no comments for Property ACTIVO_DEPARTAMENTO in the schema.
    '''</summary>
    <EdmScalarProperty(IsNullable := False)> _
    <DataMember()> _
    Public Property ACTIVO_DEPARTAMENTO() As Boolean
        Get
            Return Me._ACTIVO_DEPARTAMENTO
        End Get
        Set(ByVal value As Boolean)
            ' Typed Boolean and declared IsNullable False, so it always holds True or False. An
            ' object built with New instead of the factory starts at False.
            Me.ReportPropertyChanging("ACTIVO_DEPARTAMENTO")
            Me._ACTIVO_DEPARTAMENTO = StructuralObject.SetValidValue(value, "ACTIVO_DEPARTAMENTO")
            Me.ReportPropertyChanged("ACTIVO_DEPARTAMENTO")
        End Set
    End Property
    Private _ACTIVO_DEPARTAMENTO As Boolean
    '''<summary>
    '''There are no comments for Property ORDEN in the schema.
    '''</summary>
    <EdmScalarProperty()> _
    <DataMember()> _
    Public Property ORDEN() As Global.System.Nullable(Of Decimal)
        Get
            Return Me._ORDEN
        End Get
        Set(ByVal value As Global.System.Nullable(Of Decimal))
            ' Decimal allows fractional ORDEN values, and Nothing is accepted.
            Me.ReportPropertyChanging("ORDEN")
            Me._ORDEN = StructuralObject.SetValidValue(value, "ORDEN")
            Me.ReportPropertyChanged("ORDEN")
        End Set
    End Property
    Private _ORDEN As Global.System.Nullable(Of Decimal)
    #End Region

    #Region " Navigation Properties "
    '''<summary>
    '''There are no comments for PUESTOS in the schema.
    '''</summary>
    <XmlIgnore()> _
    <SoapIgnore()> _
    <DataMember()> _
    <EdmRelationshipNavigationProperty("Model", "PUESTOS_FK8", "PUESTOS")> _
    Public Property PUESTOS() As EntityCollection(Of PUESTOS)
        Get
            ' GetRelatedCollection returns the collection the RelationshipManager keeps for
            ' Model.PUESTOS_FK8 and creates an empty one when none exists, so callers can add to
            ' it directly.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of PUESTOS)("Model.PUESTOS_FK8", "PUESTOS")
        End Get
        Set(ByVal value As EntityCollection(Of PUESTOS))
            ' A Nothing value is skipped. Otherwise InitializeRelatedCollection adopts the given
            ' collection, which is how a data contract deserializer restores it through this
            ' setter.
            If Not value Is Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of PUESTOS)("Model.PUESTOS_FK8", "PUESTOS", value)
            End If
        End Set
    End Property
    '''<summary>
    '''There are no comments for RPT_DESCRIP in the schema.
    '''</summary>
    <XmlIgnore()> _
    <SoapIgnore()> _
    <DataMember()> _
    <EdmRelationshipNavigationProperty("Model", "RPT_DESCRIP_FK_7", "RPT_DESCRIP")> _
    Public Property RPT_DESCRIP() As EntityCollection(Of RPT_DESCRIP)
        Get
            ' Follows the same collection pattern over Model.RPT_DESCRIP_FK_7; the association and
            ' role strings must match the attribute above.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of RPT_DESCRIP)("Model.RPT_DESCRIP_FK_7", "RPT_DESCRIP")
        End Get
        Set(ByVal value As EntityCollection(Of RPT_DESCRIP))
            If Not value Is Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of RPT_DESCRIP)("Model.RPT_DESCRIP_FK_7", "RPT_DESCRIP", value)
            End If
        End Set
    End Property
    '''<summary>
    '''There are no comments for VIDA_ADMINISTRATIVA in the schema.
    '''</summary>
    <XmlIgnore()> _
    <SoapIgnore()> _
    <DataMember()> _
    <EdmRelationshipNavigationProperty("Model", "VIDA_ADMINISTRATIVA_FK_6", "VIDA_ADMINISTRATIVA")> _
    Public Property VIDA_ADMINISTRATIVA() As EntityCollection(Of VIDA_ADMINISTRATIVA)
        Get
            ' Uses Model.VIDA_ADMINISTRATIVA_FK_6. XmlIgnore and SoapIgnore keep these collections
            ' out of XML and SOAP serialization, while DataMember includes them in data contract
            ' output.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of VIDA_ADMINISTRATIVA)("Model.VIDA_ADMINISTRATIVA_FK_6", "VIDA_ADMINISTRATIVA")
        End Get
        Set(ByVal value As EntityCollection(Of VIDA_ADMINISTRATIVA))
            If Not value Is Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of VIDA_ADMINISTRATIVA)("Model.VIDA_ADMINISTRATIVA_FK_6", "VIDA_ADMINISTRATIVA", value)
            End If
        End Set
    End Property
    #End Region

End Class
