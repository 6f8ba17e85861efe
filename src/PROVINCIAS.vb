Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

''' <summary>
''' Province keyed by a string code. It owns three separate child collections, each through its own
''' association.
''' </summary>
<Serializable()>
<EdmEntityType(NamespaceName:="Model", Name:="PROVINCIAS")>
<DataContractAttribute(IsReference:=True)>
Public Class PROVINCIAS
    Inherits EntityObject

    ''' <summary>
    ''' Backing field for the entity key; only the CODIGOPROVINCIA setter writes it, so the change
    ''' check and notifications there cover every change to the key.
    ''' </summary>
    Private _CODIGOPROVINCIA As String
    Private _NOMBRE As String

    ''' <summary>
    ''' Sets only the key, so NOMBRE starts as Nothing and the three collections stay empty until
    ''' the relationship manager supplies them.
    ''' </summary>
    Public Shared Function CreatePROVINCIAS(cODIGOPROVINCIA As String) As PROVINCIAS
        Dim e As PROVINCIAS = New PROVINCIAS()
        e.CODIGOPROVINCIA = cODIGOPROVINCIA
        Return e
    End Function

    <EdmScalarProperty(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property CODIGOPROVINCIA() As String
        Get
            Return _CODIGOPROVINCIA
        End Get
        Set(value As String)
            ' VB string comparison treats Nothing and "" as equal, so assigning "" to a new entity
            ' skips the setter body and the key stays Nothing. Assigning an equal value raises no
            ' change events.
            If (_CODIGOPROVINCIA <> value) Then
                ' Changing must come before the field write and Changed after it, so the change
                ' tracker sees the old value and then the new one.
                ReportPropertyChanging("CODIGOPROVINCIA")
                ' False marks the key as non-nullable, so reaching this line with Nothing raises a
                ' ConstraintException.
                _CODIGOPROVINCIA = StructuralObject.SetValidValue(value, False, "CODIGOPROVINCIA")
                ReportPropertyChanged("CODIGOPROVINCIA")
            End If
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property NOMBRE() As String
        Get
            Return _NOMBRE
        End Get
        Set(value As String)
            ' NOMBRE has no equality check, so every assignment, even of the current value, raises
            ' both notifications.
            ReportPropertyChanging("NOMBRE")
            ' Unlike the key, NOMBRE passes True and accepts Nothing.
            _NOMBRE = StructuralObject.SetValidValue(value, True, "NOMBRE")
            ReportPropertyChanged("NOMBRE")
        End Set
    End Property

    ''' <summary>
    ''' COMARCAS, MUNICIPIOS and PERCEPTORES share one pattern. Each is excluded from XML and SOAP
    ''' but kept for data contracts. Assigning Nothing leaves its collection unchanged.
    ''' </summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationProperty("Model", "COMARCAS_FK_01", "COMARCAS")>
    Public Property COMARCAS() As EntityCollection(Of COMARCAS)
        Get
            ' The relationship name and the target role must match the
            ' EdmRelationshipNavigationProperty attribute above. A mismatch points the getter at a
            ' different association from the one the attribute declares.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of COMARCAS)("Model.COMARCAS_FK_01", "COMARCAS")
        End Get
        Set(value As EntityCollection(Of COMARCAS))
            If (value IsNot Nothing) Then
                ' Passes a supplied collection, such as one rebuilt during data-contract
                ' deserialization, to the relationship manager as this association's collection.
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of COMARCAS)("Model.COMARCAS_FK_01", "COMARCAS", value)
            End If
        End Set
    End Property

    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationProperty("Model", "MUNICIPIOS_FK_01", "MUNICIPIOS")>
    Public Property MUNICIPIOS() As EntityCollection(Of MUNICIPIOS)
        Get
            ' Same lookup as COMARCAS, through the MUNICIPIOS_FK_01 association and its MUNICIPIOS
            ' role.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of MUNICIPIOS)("Model.MUNICIPIOS_FK_01", "MUNICIPIOS")
        End Get
        Set(value As EntityCollection(Of MUNICIPIOS))
            If (value IsNot Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of MUNICIPIOS)("Model.MUNICIPIOS_FK_01", "MUNICIPIOS", value)
            End If
        End Set
    End Property

    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationProperty("Model", "PERCEPTORES_FK_01", "PERCEPTORES")>
    Public Property PERCEPTORES() As EntityCollection(Of PERCEPTORES)
        Get
            ' Same lookup through PERCEPTORES_FK_01, so these children are tracked apart from the
            ' other two collections.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of PERCEPTORES)("Model.PERCEPTORES_FK_01", "PERCEPTORES")
        End Get
        Set(value As EntityCollection(Of PERCEPTORES))
            If (value IsNot Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of PERCEPTORES)("Model.PERCEPTORES_FK_01", "PERCEPTORES", value)
            End If
        End Set
    End Property

End Class
