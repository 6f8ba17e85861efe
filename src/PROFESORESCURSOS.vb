' Defines an Entity Framework entity for the PROFESORESCURSOS model type, keyed by IDPROFESOR,
' with optional text columns, a nullable decimal NOTA, and the CURSOS collection reached through
' "Model.CURSOS_FK4". Each setter notifies the inherited change tracker before and after storing
' the value, and the factory fills only the key because every other scalar is nullable.
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

<Serializable()>
<EdmEntityType(NamespaceName:="Model", Name:="PROFESORESCURSOS")>
<DataContractAttribute(IsReference:=True)>
Public Class PROFESORESCURSOS
    Inherits EntityObject

    Private _IDPROFESOR As Integer
    Private _NIF As String
    Private _APELLIDOS As String
    Private _NOMBRE As String
    Private _DIASIMPARTICION As String
    Private _NOTA As Nullable(Of Decimal)

    ''' <summary>
    ''' Only the key is required, so the text fields and NOTA start as Nothing; passing 0 raises no
    ''' events, since the field already defaults to 0.
    ''' </summary>
    Public Shared Function CreatePROFESORESCURSOS(iDPROFESOR As Integer) As PROFESORESCURSOS
        Dim e As PROFESORESCURSOS = New PROFESORESCURSOS()
        e.IDPROFESOR = iDPROFESOR
        Return e
    End Function

    <EdmScalarProperty(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property IDPROFESOR() As Integer
        Get
            Return _IDPROFESOR
        End Get
        Set(value As Integer)
            ' Skipping equal values keeps a same-key assignment from being reported as a
            ' modification.
            If (_IDPROFESOR <> value) Then
                ReportPropertyChanging("IDPROFESOR")
                _IDPROFESOR = StructuralObject.SetValidValue(value, "IDPROFESOR")
                ReportPropertyChanged("IDPROFESOR")
            End If
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property NIF() As String
        Get
            Return _NIF
        End Get
        Set(value As String)
            ReportPropertyChanging("NIF")
            ' The True argument tells SetValidValue that Nothing is allowed for this string; with
            ' False, SetValidValue would throw on Nothing.
            _NIF = StructuralObject.SetValidValue(value, True, "NIF")
            ReportPropertyChanged("NIF")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property APELLIDOS() As String
        Get
            Return _APELLIDOS
        End Get
        Set(value As String)
            ReportPropertyChanging("APELLIDOS")
            _APELLIDOS = StructuralObject.SetValidValue(value, True, "APELLIDOS")
            ReportPropertyChanged("APELLIDOS")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property NOMBRE() As String
        Get
            Return _NOMBRE
        End Get
        Set(value As String)
            ReportPropertyChanging("NOMBRE")
            _NOMBRE = StructuralObject.SetValidValue(value, True, "NOMBRE")
            ReportPropertyChanged("NOMBRE")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property DIASIMPARTICION() As String
        Get
            Return _DIASIMPARTICION
        End Get
        Set(value As String)
            ReportPropertyChanging("DIASIMPARTICION")
            ' DIASIMPARTICION is stored as free text, and no format is checked here.
            _DIASIMPARTICION = StructuralObject.SetValidValue(value, True, "DIASIMPARTICION")
            ReportPropertyChanged("DIASIMPARTICION")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property NOTA() As Nullable(Of Decimal)
        Get
            Return _NOTA
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("NOTA")
            ' NOTA accepts Nothing and any Decimal, and no range is enforced.
            _NOTA = StructuralObject.SetValidValue(value, "NOTA")
            ReportPropertyChanged("NOTA")
        End Set
    End Property

    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationProperty("Model", "CURSOS_FK4", "CURSOS")>
    Public Property CURSOS() As EntityCollection(Of CURSOS)
        Get
            ' Returns the collection the relationship manager keeps for this end, so Add and
            ' Remove on it change the relationship itself.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of CURSOS)("Model.CURSOS_FK4", "CURSOS")
        End Get
        Set(value As EntityCollection(Of CURSOS))
            ' Nothing is ignored; a non-null collection is installed as the related end, which is
            ' how data contract deserialization attaches the deserialized CURSOS.
            If (value IsNot Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of CURSOS)("Model.CURSOS_FK4", "CURSOS", value)
            End If
        End Set
    End Property

End Class
