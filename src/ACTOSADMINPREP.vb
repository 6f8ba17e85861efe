' Defines an Entity Framework entity for ACTOSADMINPREP in the "Model" namespace. It derives from
' EntityObject, so the ObjectContext learns of edits from change notifications. Each scalar setter
' wraps its write between ReportPropertyChanging and ReportPropertyChanged and passes the value
' through StructuralObject.SetValidValue, which enforces the nullability given in the attribute.
' Two navigation properties reach the related MOTIVOS_ADMINISTRATIVOS and PERSONAS entities
' through the relationship manager. Each is paired with an EntityReference accessor that can load
' or rebind the link. The shared factory fills the key and the one required text column.
Imports System.ComponentModel
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

<Serializable(), _
 System.Data.Entity.Core.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="Model", Name:="ACTOSADMINPREP")> _
<DataContractAttribute(IsReference:=True)> _
Public Class ACTOSADMINPREP
    Inherits EntityObject

    ''' <summary>
    ''' Sets only the two members the model marks non-nullable, and all others stay Nothing. The key
    ''' is assigned first, then DESCRIPCION. If dESCRIPCION is Nothing, SetValidValue throws
    ''' ConstraintException inside the DESCRIPCION setter, so no instance is returned.
    ''' </summary>
    Public Shared Function CreateACTOSADMINPREP(ByVal iDACTOADMINISTRATIVO As Int32, ByVal dESCRIPCION As String) As ACTOSADMINPREP
        Dim newActo As New ACTOSADMINPREP()
        newActo.IDACTOADMINISTRATIVO = iDACTOADMINISTRATIVO
        newActo.DESCRIPCION = dESCRIPCION
        Return newActo
    End Function

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), DataMemberAttribute()> _
    Public Property IDACTOADMINISTRATIVO() As Int32
        Get
            Return _IDACTOADMINISTRATIVO
        End Get
        Set(ByVal value As Int32)
            ' The equality guard keeps a reassignment of the current key away from the change
            ' tracker, which rejects key changes on attached entities. For example, a new instance
            ' already holds 0, so CreateACTOSADMINPREP(0, "x") leaves the field at 0 and raises no
            ' notification.
            If (_IDACTOADMINISTRATIVO <> value) Then
                ReportPropertyChanging("IDACTOADMINISTRATIVO")
                _IDACTOADMINISTRATIVO = StructuralObject.SetValidValue(value, "IDACTOADMINISTRATIVO")
                ReportPropertyChanged("IDACTOADMINISTRATIVO")
            End If
        End Set
    End Property
    Private _IDACTOADMINISTRATIVO As Int32

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property FECHA() As Nullable(Of Date)
        Get
            Return _FECHA
        End Get
        Set(ByVal value As Nullable(Of Date))
            ' Non-key setters have no equality check, so every assignment raises the
            ' changing/changed pair, even one that sets the same value.
            ReportPropertyChanging("FECHA")
            _FECHA = StructuralObject.SetValidValue(value, "FECHA")
            ReportPropertyChanged("FECHA")
        End Set
    End Property
    Private _FECHA As Nullable(Of Date)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property IDMOTIVOADMINISTRATIVO() As Nullable(Of Int32)
        Get
            Return _IDMOTIVOADMINISTRATIVO
        End Get
        Set(ByVal value As Nullable(Of Int32))
            ' Holds the motivo id as a plain nullable scalar. This class itself does not link it
            ' to the MOTIVOS_ADMINISTRATIVOS navigation property below.
            ReportPropertyChanging("IDMOTIVOADMINISTRATIVO")
            _IDMOTIVOADMINISTRATIVO = StructuralObject.SetValidValue(value, "IDMOTIVOADMINISTRATIVO")
            ReportPropertyChanged("IDMOTIVOADMINISTRATIVO")
        End Set
    End Property
    Private _IDMOTIVOADMINISTRATIVO As Nullable(Of Int32)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property TEXTO1() As String
        Get
            Return _TEXTO1
        End Get
        Set(ByVal value As String)
            ' Passing True to SetValidValue accepts Nothing, so TEXTO1 through TEXTO3 can be
            ' cleared back to null. An empty string is stored as an empty string.
            ReportPropertyChanging("TEXTO1")
            _TEXTO1 = StructuralObject.SetValidValue(value, True, "TEXTO1")
            ReportPropertyChanged("TEXTO1")
        End Set
    End Property
    Private _TEXTO1 As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property TEXTO2() As String
        Get
            Return _TEXTO2
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("TEXTO2")
            _TEXTO2 = StructuralObject.SetValidValue(value, True, "TEXTO2")
            ReportPropertyChanged("TEXTO2")
        End Set
    End Property
    Private _TEXTO2 As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property TEXTO3() As String
        Get
            Return _TEXTO3
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("TEXTO3")
            _TEXTO3 = StructuralObject.SetValidValue(value, True, "TEXTO3")
            ReportPropertyChanged("TEXTO3")
        End Set
    End Property
    Private _TEXTO3 As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property IDPERSONA() As Nullable(Of Int32)
        Get
            Return _IDPERSONA
        End Get
        Set(ByVal value As Nullable(Of Int32))
            ReportPropertyChanging("IDPERSONA")
            _IDPERSONA = StructuralObject.SetValidValue(value, "IDPERSONA")
            ReportPropertyChanged("IDPERSONA")
        End Set
    End Property
    Private _IDPERSONA As Nullable(Of Int32)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMemberAttribute()> _
    Public Property DESCRIPCION() As String
        Get
            Return _DESCRIPCION
        End Get
        Set(ByVal value As String)
            ' SetValidValue is called with False here, matching IsNullable:=False. Assigning
            ' Nothing throws ConstraintException after ReportPropertyChanging has already fired,
            ' so ReportPropertyChanged is skipped and the old value remains.
            ReportPropertyChanging("DESCRIPCION")
            _DESCRIPCION = StructuralObject.SetValidValue(value, False, "DESCRIPCION")
            ReportPropertyChanged("DESCRIPCION")
        End Set
    End Property
    Private _DESCRIPCION As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property MOTIVOTOMAPOSESION() As String
        Get
            Return _MOTIVOTOMAPOSESION
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("MOTIVOTOMAPOSESION")
            _MOTIVOTOMAPOSESION = StructuralObject.SetValidValue(value, True, "MOTIVOTOMAPOSESION")
            ReportPropertyChanged("MOTIVOTOMAPOSESION")
        End Set
    End Property
    Private _MOTIVOTOMAPOSESION As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property ORGANOCOMPETENTE() As String
        Get
            Return _ORGANOCOMPETENTE
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("ORGANOCOMPETENTE")
            _ORGANOCOMPETENTE = StructuralObject.SetValidValue(value, True, "ORGANOCOMPETENTE")
            ReportPropertyChanged("ORGANOCOMPETENTE")
        End Set
    End Property
    Private _ORGANOCOMPETENTE As String

    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), _
     EdmRelationshipNavigationPropertyAttribute("Model", "ACTOSADMINPREP_FK2", "MOTIVOS_ADMINISTRATIVOS")> _
    Public Property MOTIVOS_ADMINISTRATIVOS() As MOTIVOS_ADMINISTRATIVOS
        Get
            ' Reads through the relationship "Model.ACTOSADMINPREP_FK2" from the
            ' MOTIVOS_ADMINISTRATIVOS end. The result is Nothing when no related entity is held by
            ' that reference.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of MOTIVOS_ADMINISTRATIVOS)("Model.ACTOSADMINPREP_FK2", "MOTIVOS_ADMINISTRATIVOS").Value
        End Get
        Set(ByVal value As MOTIVOS_ADMINISTRATIVOS)
            ' Assigning Value rewires the association in the relationship manager, and assigning
            ' Nothing removes the current link.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of MOTIVOS_ADMINISTRATIVOS)("Model.ACTOSADMINPREP_FK2", "MOTIVOS_ADMINISTRATIVOS").Value = value
        End Set
    End Property

    ''' <summary>
    ''' Exposes the EntityReference itself so callers can load or inspect the link. Browsable(False)
    ''' hides it from property grids, while DataMember lets data contract serialization carry it and
    ''' rebind it through the setter.
    ''' </summary>
    <BrowsableAttribute(False), DataMemberAttribute()> _
    Public Property MOTIVOS_ADMINISTRATIVOSReference() As EntityReference(Of MOTIVOS_ADMINISTRATIVOS)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of MOTIVOS_ADMINISTRATIVOS)("Model.ACTOSADMINPREP_FK2", "MOTIVOS_ADMINISTRATIVOS")
        End Get
        Set(ByVal value As EntityReference(Of MOTIVOS_ADMINISTRATIVOS))
            ' A Nothing value is ignored, so the reference the relationship manager already holds
            ' is kept.
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of MOTIVOS_ADMINISTRATIVOS)("Model.ACTOSADMINPREP_FK2", "MOTIVOS_ADMINISTRATIVOS", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Uses the same pattern for the PERSONAS link over "Model.ACTOSADMINPREP_FK3". XmlIgnore and
    ''' SoapIgnore keep the XML and SOAP serializers from walking into the related entity.
    ''' DataMember still includes it for data contracts, where IsReference on the class keeps shared
    ''' references as references.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), _
     EdmRelationshipNavigationPropertyAttribute("Model", "ACTOSADMINPREP_FK3", "PERSONAS")> _
    Public Property PERSONAS() As PERSONAS
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERSONAS)("Model.ACTOSADMINPREP_FK3", "PERSONAS").Value
        End Get
        Set(ByVal value As PERSONAS)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERSONAS)("Model.ACTOSADMINPREP_FK3", "PERSONAS").Value = value
        End Set
    End Property

    <BrowsableAttribute(False), DataMemberAttribute()> _
    Public Property PERSONASReference() As EntityReference(Of PERSONAS)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERSONAS)("Model.ACTOSADMINPREP_FK3", "PERSONAS")
        End Get
        Set(ByVal value As EntityReference(Of PERSONAS))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of PERSONAS)("Model.ACTOSADMINPREP_FK3", "PERSONAS", value)
            End If
        End Set
    End Property

End Class
