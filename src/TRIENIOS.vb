' Maps the Model.TRIENIOS entity for Entity Framework's ObjectContext change tracking. It holds an
' integer key, several nullable integer and string columns, and two single-valued links, one to a
' GRUPO and one to a PERSONAS. Every scalar setter wraps its field write between
' ReportPropertyChanging and ReportPropertyChanged, so the tracker and any PropertyChanged
' listeners see the change in that order. The navigation properties keep no fields of their own.
' They read and write through the RelationshipManager using association and role strings, and
' these must match the model.
Imports System.Runtime.Serialization
Imports System.Data.Entity.Core.Objects
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Xml.Serialization
Imports System.ComponentModel

''' <summary>
''' IsReference on the data contract makes the serializer write each entity once and refer back to
''' it after that. This lets cycles through the navigation properties serialize without recursing
''' forever.
''' </summary>
<Serializable()> _
<EdmEntityType(NamespaceName:="Model", Name:="TRIENIOS")> _
<DataContract(IsReference:=True)> _
Public Class TRIENIOS
    Inherits EntityObject

    #Region " Factory Method "
    '''<summary>
    '''Create a new TRIENIOS object.
    '''</summary>
    '''<param name="iDTRIENIO">Initial value of the IDTRIENIO property.</param>
    Public Shared Function CreateTRIENIOS(iDTRIENIO As Integer) As TRIENIOS
        ' Only the key is set because it is the only non-nullable scalar here; every other column
        ' stays Nothing until it is assigned, and the new object is not attached to any context.
        Dim nuevoTrienio As New TRIENIOS()
        nuevoTrienio.IDTRIENIO = iDTRIENIO
        Return nuevoTrienio
    End Function
    #End Region

    #Region " Primitive Properties "
    '''<summary>
    '''There are no comments for Property IDTRIENIO in the schema.
    '''</summary>
    <EdmScalarProperty(EntityKeyProperty := True, IsNullable := False)> _
    <DataMember()> _
    Public Property IDTRIENIO() As Integer
        Get
            Return Me._IDTRIENIO
        End Get
        Set(ByVal value As Integer)
            ' Skipping equal values keeps a no-op assignment away from the change tracker, which
            ' does not allow the key of an attached entity to be modified; assigning 7 over 7
            ' raises nothing.
            If Me._IDTRIENIO <> value Then
                Me.ReportPropertyChanging("IDTRIENIO")
                Me._IDTRIENIO = StructuralObject.SetValidValue(value, "IDTRIENIO")
                Me.ReportPropertyChanged("IDTRIENIO")
            End If
        End Set
    End Property
    Private _IDTRIENIO As Integer
    '''<summary>
    '''There are no comments for Property IDPERSONAL in the schema.
    '''</summary>
    <EdmScalarProperty()> _
    <DataMember()> _
    Public Property IDPERSONAL() As Global.System.Nullable(Of Integer)
        Get
            Return Me._IDPERSONAL
        End Get
        Set(ByVal value As Global.System.Nullable(Of Integer))
            ' Unlike the key setter there is no equality check, so assigning the current value
            ' still raises both change notifications.
            Me.ReportPropertyChanging("IDPERSONAL")
            Me._IDPERSONAL = StructuralObject.SetValidValue(value, "IDPERSONAL")
            Me.ReportPropertyChanged("IDPERSONAL")
        End Set
    End Property
    Private _IDPERSONAL As Global.System.Nullable(Of Integer)
    '''<summary>
    '''There are no comments for Property GRUPO in the schema.
    '''</summary>
    <EdmScalarProperty()> _
    <DataMember()> _
    Public Property GRUPO() As String
        Get
            Return Me._GRUPO
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("GRUPO")
            ' The True argument marks the column as nullable, so SetValidValue stores Nothing as
            ' is instead of rejecting it.
            Me._GRUPO = StructuralObject.SetValidValue(value, True, "GRUPO")
            Me.ReportPropertyChanged("GRUPO")
        End Set
    End Property
    Private _GRUPO As String
    '''<summary>
    '''There are no comments for Property TOA in the schema.
    '''</summary>
    <EdmScalarProperty()> _
    <DataMember()> _
    Public Property TOA() As Global.System.Nullable(Of Integer)
        Get
            Return Me._TOA
        End Get
        Set(ByVal value As Global.System.Nullable(Of Integer))
            Me.ReportPropertyChanging("TOA")
            Me._TOA = StructuralObject.SetValidValue(value, "TOA")
            Me.ReportPropertyChanged("TOA")
        End Set
    End Property
    Private _TOA As Global.System.Nullable(Of Integer)
    '''<summary>
    '''There are no comments for Property TC in the schema.
    '''</summary>
    <EdmScalarProperty()> _
    <DataMember()> _
    Public Property TC() As Global.System.Nullable(Of Integer)
        Get
            Return Me._TC
        End Get
        Set(ByVal value As Global.System.Nullable(Of Integer))
            Me.ReportPropertyChanging("TC")
            Me._TC = StructuralObject.SetValidValue(value, "TC")
            Me.ReportPropertyChanged("TC")
        End Set
    End Property
    Private _TC As Global.System.Nullable(Of Integer)
    '''<summary>
    '''There are no comments for Property IDGRUPO in the schema.
    '''</summary>
    <EdmScalarProperty()> _
    <DataMember()> _
    Public Property IDGRUPO() As Global.System.Nullable(Of Integer)
        Get
            Return Me._IDGRUPO
        End Get
        Set(ByVal value As Global.System.Nullable(Of Integer))
            Me.ReportPropertyChanging("IDGRUPO")
            Me._IDGRUPO = StructuralObject.SetValidValue(value, "IDGRUPO")
            Me.ReportPropertyChanged("IDGRUPO")
        End Set
    End Property
    Private _IDGRUPO As Global.System.Nullable(Of Integer)
    #End Region

    #Region " Navigation Properties "
    '''<summary>
    '''There are no comments for GRUPOs in the schema.
    '''</summary>
    <XmlIgnore()> _
    <SoapIgnore()> _
    <DataMember()> _
    <EdmRelationshipNavigationProperty("Model", "TRIENIOS_FK1", "GRUPO")> _
    Public Property GRUPO1 As GRUPO
        Get
            ' The GRUPO string scalar and this GRUPO1 navigation are separate members. This getter
            ' returns whatever entity the Model.TRIENIOS_FK1 reference currently holds, or Nothing
            ' when it holds none.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of GRUPO)("Model.TRIENIOS_FK1", "GRUPO").Value
        End Get
        Set(ByVal value As GRUPO)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of GRUPO)("Model.TRIENIOS_FK1", "GRUPO").Value = value
        End Set
    End Property
    ''' <summary>
    ''' Exposes the EntityReference itself so callers can use its members such as Load, IsLoaded and
    ''' EntityKey; Browsable False hides it from designers and property grids.
    ''' </summary>
    <BrowsableAttribute(False)> _
    <DataMemberAttribute()> _
    Public Property GRUPO1Reference As EntityReference(Of GRUPO)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of GRUPO)("Model.TRIENIOS_FK1", "GRUPO")
        End Get
        Set(ByVal value As EntityReference(Of GRUPO))
            ' A Nothing argument is ignored and the current reference stays in place. A non-null
            ' one is passed to InitializeRelatedReference, which is how the data contract
            ' serializer restores the reference through this setter.
            If Not value Is Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of GRUPO)("Model.TRIENIOS_FK1", "GRUPO", value)
            End If
        End Set
    End Property
    '''<summary>
    '''There are no comments for PERSONAS in the schema.
    '''</summary>
    <XmlIgnore()> _
    <SoapIgnore()> _
    <DataMember()> _
    <EdmRelationshipNavigationProperty("Model", "TRIENIOS_FK_1", "PERSONAS")> _
    Public Property PERSONAS As PERSONAS
        Get
            ' Follows the same pattern as GRUPO1 over Model.TRIENIOS_FK_1; assigning Nothing
            ' through the setter removes the link to the related PERSONAS.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERSONAS)("Model.TRIENIOS_FK_1", "PERSONAS").Value
        End Get
        Set(ByVal value As PERSONAS)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERSONAS)("Model.TRIENIOS_FK_1", "PERSONAS").Value = value
        End Set
    End Property
    <BrowsableAttribute(False)> _
    <DataMemberAttribute()> _
    Public Property PERSONASReference As EntityReference(Of PERSONAS)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERSONAS)("Model.TRIENIOS_FK_1", "PERSONAS")
        End Get
        Set(ByVal value As EntityReference(Of PERSONAS))
            If Not value Is Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of PERSONAS)("Model.TRIENIOS_FK_1", "PERSONAS", value)
            End If
        End Set
    End Property
    #End Region

End Class
