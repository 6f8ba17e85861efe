' Maps one row of the DEDUCCIONESRETENCIONESJUDICI entity for Entity Framework's ObjectContext
' change tracking, exposing its scalar columns and three single-valued links to NOMINAS, PERSONAS
' and RETENCIONJUDICIAL. Each scalar setter wraps the field write in ReportPropertyChanging and
' ReportPropertyChanged, so the tracker sees both the old and the new value. The navigation
' properties keep no fields; they read and write through the RelationshipManager inherited from
' EntityObject, looked up by association and role names. The factory fills the two non-nullable
' columns.
Imports System.ComponentModel
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

<Serializable()>
<EdmEntityTypeAttribute(NamespaceName:="Model", Name:="DEDUCCIONESRETENCIONESJUDICI")>
<DataContractAttribute(IsReference:=True)>
Partial Public Class DEDUCCIONESRETENCIONESJUDICI
    Inherits EntityObject

#Region "Factory Method"

    ''' <summary>
    ''' Builds an unattached instance with the two columns marked IsNullable False; the nullable
    ''' columns stay Nothing. For example, CreateDEDUCCIONESRETENCIONESJUDICI(7, False) yields key 7
    ''' and DESCONTADA False.
    ''' </summary>
    Public Shared Function CreateDEDUCCIONESRETENCIONESJUDICI(idValue As Integer, descontadaValue As Boolean) As DEDUCCIONESRETENCIONESJUDICI
        Dim e As DEDUCCIONESRETENCIONESJUDICI = New DEDUCCIONESRETENCIONESJUDICI()
        e.IDDEDUCCRETENJUDI = idValue
        e.DESCONTADA = descontadaValue
        Return e
    End Function

#End Region

#Region "Primitive Properties"

    ''' <summary>
    ''' Backing fields hold the current values; writing them directly instead of through the
    ''' properties skips change reporting, so the tracker would not notice the edit.
    ''' </summary>
    Private _IDDEDUCCRETENJUDI As Integer
    Private _IDRETENCION As Nullable(Of Integer)
    Private _IDPERSONA As Nullable(Of Integer)
    Private _IDNOMINA As Nullable(Of Integer)
    Private _CANTIDADDEDUCIDA As Nullable(Of Decimal)
    Private _SALDO As Nullable(Of Decimal)
    Private _DESCONTADA As Boolean

    ''' <summary>
    ''' Entity key column; the IDDEDUCCIONESRETENCIONESJUDICIALES alias reads and writes through
    ''' this property.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property IDDEDUCCRETENJUDI As Integer
        Get
            Return _IDDEDUCCRETENJUDI
        End Get
        Set(value As Integer)
            ' Only a different value raises the notifications, so assigning 7 over 7 leaves the
            ' tracker untouched.
            If Not (_IDDEDUCCRETENJUDI = value) Then
                ReportPropertyChanging("IDDEDUCCRETENJUDI")
                _IDDEDUCCRETENJUDI = StructuralObject.SetValidValue(value, "IDDEDUCCRETENJUDI")
                ReportPropertyChanged("IDDEDUCCRETENJUDI")
            End If
        End Set
    End Property

    ''' <summary>
    ''' IDRETENCION, IDPERSONA and IDNOMINA are plain columns in their own fields; nothing in this
    ''' class syncs them with the RETENCIONJUDICIAL, PERSONAS or NOMINAS navigation properties.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property IDRETENCION As Nullable(Of Integer)
        Get
            Return _IDRETENCION
        End Get
        Set(value As Nullable(Of Integer))
            ' Unlike the key setter, the non-key setters report a change even when the new value
            ' equals the old one.
            ReportPropertyChanging("IDRETENCION")
            _IDRETENCION = StructuralObject.SetValidValue(value, "IDRETENCION")
            ReportPropertyChanged("IDRETENCION")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property IDPERSONA As Nullable(Of Integer)
        Get
            Return _IDPERSONA
        End Get
        Set(value As Nullable(Of Integer))
            ReportPropertyChanging("IDPERSONA")
            _IDPERSONA = StructuralObject.SetValidValue(value, "IDPERSONA")
            ReportPropertyChanged("IDPERSONA")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property IDNOMINA As Nullable(Of Integer)
        Get
            Return _IDNOMINA
        End Get
        Set(value As Nullable(Of Integer))
            ReportPropertyChanging("IDNOMINA")
            _IDNOMINA = StructuralObject.SetValidValue(value, "IDNOMINA")
            ReportPropertyChanged("IDNOMINA")
        End Set
    End Property

    ''' <summary>
    ''' CANTIDADDEDUCIDA and SALDO are stored independently; this class derives neither from the
    ''' other.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property CANTIDADDEDUCIDA As Nullable(Of Decimal)
        Get
            Return _CANTIDADDEDUCIDA
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("CANTIDADDEDUCIDA")
            _CANTIDADDEDUCIDA = StructuralObject.SetValidValue(value, "CANTIDADDEDUCIDA")
            ReportPropertyChanged("CANTIDADDEDUCIDA")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SALDO As Nullable(Of Decimal)
        Get
            Return _SALDO
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("SALDO")
            _SALDO = StructuralObject.SetValidValue(value, "SALDO")
            ReportPropertyChanged("SALDO")
        End Set
    End Property

    ''' <summary>
    ''' Non-nullable flag, which is why the factory takes it as an argument; an instance created
    ''' with New holds False until set.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property DESCONTADA As Boolean
        Get
            Return _DESCONTADA
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("DESCONTADA")
            _DESCONTADA = StructuralObject.SetValidValue(value, "DESCONTADA")
            ReportPropertyChanged("DESCONTADA")
        End Set
    End Property

#End Region

#Region "Navigation Properties"

    ''' <summary>
    ''' XmlIgnore and SoapIgnore drop the related NOMINAS object from XML and SOAP output.
    ''' DataMember keeps it in data-contract serialization, where IsReference True on the class lets
    ''' the links that point back serialize without endless recursion.
    ''' </summary>
    <XmlIgnoreAttribute()>
    <SoapIgnoreAttribute()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("Model", "DEDUCCIONESRETENCIONESJU_FK_01", "NOMINAS")>
    Public Property NOMINAS As NOMINAS
        Get
            ' Returns the Value of the EntityReference, which is Nothing when no related row is
            ' set or loaded.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of NOMINAS)("Model.DEDUCCIONESRETENCIONESJU_FK_01", "NOMINAS").Value
        End Get
        Set(value As NOMINAS)
            ' Assigning here changes the relationship held by the manager, not a field of this
            ' object.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of NOMINAS)("Model.DEDUCCIONESRETENCIONESJU_FK_01", "NOMINAS").Value = value
        End Set
    End Property

    ''' <summary>
    ''' Exposes the EntityReference itself so callers can Load the related row or read its
    ''' EntityKey; Browsable False hides it from designers.
    ''' </summary>
    <BrowsableAttribute(False)>
    <DataMemberAttribute()>
    Public Property NOMINASReference As EntityReference(Of NOMINAS)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of NOMINAS)("Model.DEDUCCIONESRETENCIONESJU_FK_01", "NOMINAS")
        End Get
        Set(value As EntityReference(Of NOMINAS))
            ' A Nothing value is ignored and keeps the reference the manager already has;
            ' otherwise the supplied reference is bound under the same association and role.
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of NOMINAS)("Model.DEDUCCIONESRETENCIONESJU_FK_01", "NOMINAS", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Follows the same pattern through DEDUCCIONESRETENCIONESJU_FK_02; the association string and
    ''' role name must match in the getter, the setter and the Reference property, or they would
    ''' address different relationships.
    ''' </summary>
    <XmlIgnoreAttribute()>
    <SoapIgnoreAttribute()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("Model", "DEDUCCIONESRETENCIONESJU_FK_02", "PERSONAS")>
    Public Property PERSONAS As PERSONAS
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERSONAS)("Model.DEDUCCIONESRETENCIONESJU_FK_02", "PERSONAS").Value
        End Get
        Set(value As PERSONAS)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERSONAS)("Model.DEDUCCIONESRETENCIONESJU_FK_02", "PERSONAS").Value = value
        End Set
    End Property

    <BrowsableAttribute(False)>
    <DataMemberAttribute()>
    Public Property PERSONASReference As EntityReference(Of PERSONAS)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERSONAS)("Model.DEDUCCIONESRETENCIONESJU_FK_02", "PERSONAS")
        End Get
        Set(value As EntityReference(Of PERSONAS))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of PERSONAS)("Model.DEDUCCIONESRETENCIONESJU_FK_02", "PERSONAS", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Third link, through DEDUCCIONESRETENCIONESJU_FK_03, using the Model.&lt;association&gt; form
    ''' that the RelationshipManager resolves against the model.
    ''' </summary>
    <XmlIgnoreAttribute()>
    <SoapIgnoreAttribute()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("Model", "DEDUCCIONESRETENCIONESJU_FK_03", "RETENCIONJUDICIAL")>
    Public Property RETENCIONJUDICIAL As RETENCIONJUDICIAL
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of RETENCIONJUDICIAL)("Model.DEDUCCIONESRETENCIONESJU_FK_03", "RETENCIONJUDICIAL").Value
        End Get
        Set(value As RETENCIONJUDICIAL)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of RETENCIONJUDICIAL)("Model.DEDUCCIONESRETENCIONESJU_FK_03", "RETENCIONJUDICIAL").Value = value
        End Set
    End Property

    <BrowsableAttribute(False)>
    <DataMemberAttribute()>
    Public Property RETENCIONJUDICIALReference As EntityReference(Of RETENCIONJUDICIAL)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of RETENCIONJUDICIAL)("Model.DEDUCCIONESRETENCIONESJU_FK_03", "RETENCIONJUDICIAL")
        End Get
        Set(value As EntityReference(Of RETENCIONJUDICIAL))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of RETENCIONJUDICIAL)("Model.DEDUCCIONESRETENCIONESJU_FK_03", "RETENCIONJUDICIAL", value)
            End If
        End Set
    End Property

#End Region

End Class
