' Defines an Entity Framework entity for the PROVISION model type, keyed by IDPROVISION, with two
' optional text columns, a required ACTIVO flag and the RPT_DESCRIP rows linked through
' "Model.RPT_DESCRIP_FK_6". Setters wrap each store in change notifications for the inherited
' tracker, and the factory sets the two non-nullable properties.
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

<Serializable()>
<EdmEntityType(NamespaceName:="Model", Name:="PROVISION")>
<DataContractAttribute(IsReference:=True)>
Public Class PROVISION
    Inherits EntityObject

    Private _IDPROVISION As Integer
    Private _PROVISION1 As String
    Private _DESCRIPCION As String
    Private _ACTIVO As Boolean

    ''' <summary>
    ''' For example, CreatePROVISION(3, False) sets the key to 3 with change events, then sets
    ''' ACTIVO to False; the ACTIVO setter still reports a change even though the field already held
    ''' False.
    ''' </summary>
    Public Shared Function CreatePROVISION(iDPROVISION As Integer, aCTIVO As Boolean) As PROVISION
        Dim e As PROVISION = New PROVISION()
        e.IDPROVISION = iDPROVISION
        e.ACTIVO = aCTIVO
        Return e
    End Function

    <EdmScalarProperty(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property IDPROVISION() As Integer
        Get
            Return _IDPROVISION
        End Get
        Set(value As Integer)
            ' Only a different key value triggers notifications and a store.
            If (_IDPROVISION <> value) Then
                ReportPropertyChanging("IDPROVISION")
                _IDPROVISION = StructuralObject.SetValidValue(value, "IDPROVISION")
                ReportPropertyChanged("IDPROVISION")
            End If
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property PROVISION1() As String
        Get
            Return _PROVISION1
        End Get
        Set(value As String)
            ReportPropertyChanging("PROVISION1")
            ' Nothing is permitted because SetValidValue is told the column is nullable.
            _PROVISION1 = StructuralObject.SetValidValue(value, True, "PROVISION1")
            ReportPropertyChanged("PROVISION1")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property DESCRIPCION() As String
        Get
            Return _DESCRIPCION
        End Get
        Set(value As String)
            ReportPropertyChanging("DESCRIPCION")
            _DESCRIPCION = StructuralObject.SetValidValue(value, True, "DESCRIPCION")
            ReportPropertyChanged("DESCRIPCION")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property ACTIVO() As Boolean
        Get
            Return _ACTIVO
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("ACTIVO")
            ' ACTIVO is a plain Boolean, so it can never be Nothing, and an unset entity reads
            ' False.
            _ACTIVO = StructuralObject.SetValidValue(value, "ACTIVO")
            ReportPropertyChanged("ACTIVO")
        End Set
    End Property

    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationProperty("Model", "RPT_DESCRIP_FK_6", "RPT_DESCRIP")>
    Public Property RPT_DESCRIP() As EntityCollection(Of RPT_DESCRIP)
        Get
            ' Each read fetches the related end from the relationship manager by relationship name
            ' and role, so it reflects items added through that same end elsewhere.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of RPT_DESCRIP)("Model.RPT_DESCRIP_FK_6", "RPT_DESCRIP")
        End Get
        Set(value As EntityCollection(Of RPT_DESCRIP))
            ' Assigning Nothing leaves the current collection in place.
            If (value IsNot Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of RPT_DESCRIP)("Model.RPT_DESCRIP_FK_6", "RPT_DESCRIP", value)
            End If
        End Set
    End Property

End Class
