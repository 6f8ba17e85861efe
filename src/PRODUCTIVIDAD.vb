' Defines an Entity Framework entity for the PRODUCTIVIDAD type of the conceptual model "Model",
' keyed by IDPRODUCTIVIDAD, with a year, a month, an optional person id and three decimal amounts.
' Each scalar setter stores its value between ReportPropertyChanging and ReportPropertyChanged so
' the inherited EntityObject change tracking records the edit. PERSONAS and PERSONASReference both
' resolve the same related end, "Model.PRODUCTIVIDAD_FK_01" with role "PERSONAS", so they always
' show the same object. The factory fills only the non-nullable columns, and instances serialize
' through data contracts with object references preserved.
Imports System.ComponentModel
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

''' <summary>
''' IsReference:=True makes the data contract serializer write each shared instance once and refer
''' back to it, so graphs that include the PERSONAS navigation can contain cycles.
''' </summary>
<Serializable()>
<EdmEntityType(NamespaceName:="Model", Name:="PRODUCTIVIDAD")>
<DataContractAttribute(IsReference:=True)>
Public Class PRODUCTIVIDAD
    Inherits EntityObject

    Private _IDPRODUCTIVIDAD As Integer
    Private _IDPERSONA As Nullable(Of Integer)
    Private _AÑO As Integer
    Private _MES As Integer
    Private _IMPORTETOTAL As Decimal
    Private _IMPORTEMES As Nullable(Of Decimal)
    Private _IMPORTEPAGADO As Nullable(Of Decimal)

    ''' <summary>
    ''' Sets only the non-nullable properties, so IDPERSONA, IMPORTEMES and IMPORTEPAGADO stay
    ''' Nothing. For example, CreatePRODUCTIVIDAD(0, a, m, t) raises no key events, because the
    ''' field already defaults to 0 and the key setter skips equal values.
    ''' </summary>
    Public Shared Function CreatePRODUCTIVIDAD(iDPRODUCTIVIDAD As Integer, aÑO As Integer, mES As Integer, iMPORTETOTAL As Decimal) As PRODUCTIVIDAD
        Dim e As PRODUCTIVIDAD = New PRODUCTIVIDAD()
        e.IDPRODUCTIVIDAD = iDPRODUCTIVIDAD
        e.AÑO = aÑO
        e.MES = mES
        e.IMPORTETOTAL = iMPORTETOTAL
        Return e
    End Function

    <EdmScalarProperty(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property IDPRODUCTIVIDAD() As Integer
        Get
            Return _IDPRODUCTIVIDAD
        End Get
        Set(value As Integer)
            ' The equality guard turns assigning the current key into a no-op, so only a real key
            ' change is reported to the tracker.
            If (_IDPRODUCTIVIDAD <> value) Then
                ReportPropertyChanging("IDPRODUCTIVIDAD")
                _IDPRODUCTIVIDAD = StructuralObject.SetValidValue(value, "IDPRODUCTIVIDAD")
                ReportPropertyChanged("IDPRODUCTIVIDAD")
            End If
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property IDPERSONA() As Nullable(Of Integer)
        Get
            Return _IDPERSONA
        End Get
        Set(value As Nullable(Of Integer))
            ' Unlike the key setter, this one reports a change even when the same value is
            ' assigned; Nothing is accepted because the column is nullable.
            ReportPropertyChanging("IDPERSONA")
            _IDPERSONA = StructuralObject.SetValidValue(value, "IDPERSONA")
            ReportPropertyChanged("IDPERSONA")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property AÑO() As Integer
        Get
            Return _AÑO
        End Get
        Set(value As Integer)
            ReportPropertyChanging("AÑO")
            _AÑO = StructuralObject.SetValidValue(value, "AÑO")
            ReportPropertyChanged("AÑO")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property MES() As Integer
        Get
            Return _MES
        End Get
        Set(value As Integer)
            ' No range is enforced, so any Integer is stored, not only 1 through 12.
            ReportPropertyChanging("MES")
            _MES = StructuralObject.SetValidValue(value, "MES")
            ReportPropertyChanged("MES")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property IMPORTETOTAL() As Decimal
        Get
            Return _IMPORTETOTAL
        End Get
        Set(value As Decimal)
            ReportPropertyChanging("IMPORTETOTAL")
            _IMPORTETOTAL = StructuralObject.SetValidValue(value, "IMPORTETOTAL")
            ReportPropertyChanged("IMPORTETOTAL")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property IMPORTEMES() As Nullable(Of Decimal)
        Get
            Return _IMPORTEMES
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("IMPORTEMES")
            _IMPORTEMES = StructuralObject.SetValidValue(value, "IMPORTEMES")
            ReportPropertyChanged("IMPORTEMES")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property IMPORTEPAGADO() As Nullable(Of Decimal)
        Get
            Return _IMPORTEPAGADO
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("IMPORTEPAGADO")
            _IMPORTEPAGADO = StructuralObject.SetValidValue(value, "IMPORTEPAGADO")
            ReportPropertyChanged("IMPORTEPAGADO")
        End Set
    End Property

    ''' <summary>
    ''' XmlIgnore and SoapIgnore keep the navigation out of XML and SOAP serialization, while
    ''' DataMember keeps it in data contract serialization.
    ''' </summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationProperty("Model", "PRODUCTIVIDAD_FK_01", "PERSONAS")>
    Public Property PERSONAS() As PERSONAS
        Get
            ' Value is Nothing when no related PERSONAS is attached to this end.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERSONAS)("Model.PRODUCTIVIDAD_FK_01", "PERSONAS").Value
        End Get
        Set(value As PERSONAS)
            ' Assigning through the EntityReference lets Entity Framework fix up both ends;
            ' assigning Nothing removes the association.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERSONAS)("Model.PRODUCTIVIDAD_FK_01", "PERSONAS").Value = value
        End Set
    End Property

    <Browsable(False)>
    <DataMemberAttribute()>
    Public Property PERSONASReference() As EntityReference(Of PERSONAS)
        Get
            ' Exposes the EntityReference itself, for calls such as Load or for reading the
            ' related EntityKey without the related object.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERSONAS)("Model.PRODUCTIVIDAD_FK_01", "PERSONAS")
        End Get
        Set(value As EntityReference(Of PERSONAS))
            ' A Nothing value is ignored and the current reference kept; a non-null one is
            ' installed as this entity's related end, which is how a deserialized reference is
            ' attached.
            If (value IsNot Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of PERSONAS)("Model.PRODUCTIVIDAD_FK_01", "PERSONAS", value)
            End If
        End Set
    End Property

End Class
