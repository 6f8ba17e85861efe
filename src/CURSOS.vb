' Represents a CURSOS row in the Entity Framework ObjectContext model. Scalar columns are kept in
' private fields, and relationships are served through the entity's RelationshipManager rather
' than stored in the class. Scalar setters wrap each write in ReportPropertyChanging and
' ReportPropertyChanged so the context records every edit. Five single-valued relationships each
' get a pair of members: one returns the related object, and a Reference property exposes the
' EntityReference used for loading and serialization. Two collection properties expose the many
' side of relationships whose other rows point back at this course. CreateCURSOS sets only the
' key, and everything else starts as Nothing.
Imports System
Imports System.ComponentModel
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

<Serializable()>
<EdmEntityType(NamespaceName:="Model", Name:="CURSOS")>
<DataContract(IsReference:=True)>
Public Class CURSOS
    Inherits EntityObject

    ''' <summary>
    ''' Key field. IDCURSO is the only non-nullable scalar, so CreateCURSOS needs no other argument.
    ''' </summary>
    Private _IDCURSO As Integer
    Private _DENOMINACION As String
    ''' <summary>
    ''' This and the other ID fields below are plain nullable integers held here. The navigation
    ''' properties further down read related objects from the RelationshipManager, not from these
    ''' fields, and nothing in this class copies values between the two.
    ''' </summary>
    Private _IDMODOIMPARTICION As Nullable(Of Integer)
    Private _IDSALA As Nullable(Of Integer)
    Private _FECHAINICIOCURSO As Nullable(Of Date)
    Private _FECHAFINCURSO As Nullable(Of Date)
    Private _FECHAINICIOINSCRIPCION As Nullable(Of Date)
    Private _FECHAFININSCRIPCION As Nullable(Of Date)
    Private _IDHORARIOCURSO As Nullable(Of Integer)
    Private _FECHAEXPEDICIONCERTIFICADO As Nullable(Of Date)
    Private _IDPROFESOR As Nullable(Of Integer)
    Private _CONVOCATORIA As String
    Private _IDPERSONACURSO As Nullable(Of Integer)

    ''' <summary>
    ''' Creates a detached course with only the key assigned. Going through the IDCURSO setter means
    ''' the usual change notifications fire.
    ''' </summary>
    Public Shared Function CreateCURSOS(ByVal iDCURSO As Integer) As CURSOS
        Dim e As CURSOS = New CURSOS()
        e.IDCURSO = iDCURSO
        Return e
    End Function

    <EdmScalarProperty(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMember()>
    Public Property IDCURSO As Integer
        Get
            Return _IDCURSO
        End Get
        Set(ByVal value As Integer)
            ' An unchanged key is not reported again. The non-key setters below report a change on
            ' every assignment, including one with an equal value.
            If Not (_IDCURSO = value) Then
                ReportPropertyChanging("IDCURSO")
                _IDCURSO = StructuralObject.SetValidValue(value, "IDCURSO")
                ReportPropertyChanged("IDCURSO")
            End If
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property DENOMINACION As String
        Get
            Return _DENOMINACION
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("DENOMINACION")
            ' Passing True lets SetValidValue accept Nothing, as IsNullable:=True declares.
            ' CONVOCATORIA uses the same call.
            _DENOMINACION = StructuralObject.SetValidValue(value, True, "DENOMINACION")
            ReportPropertyChanged("DENOMINACION")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property IDMODOIMPARTICION As Nullable(Of Integer)
        Get
            Return _IDMODOIMPARTICION
        End Get
        Set(ByVal value As Nullable(Of Integer))
            ReportPropertyChanging("IDMODOIMPARTICION")
            _IDMODOIMPARTICION = StructuralObject.SetValidValue(value, "IDMODOIMPARTICION")
            ReportPropertyChanged("IDMODOIMPARTICION")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property IDSALA As Nullable(Of Integer)
        Get
            Return _IDSALA
        End Get
        Set(ByVal value As Nullable(Of Integer))
            ReportPropertyChanging("IDSALA")
            _IDSALA = StructuralObject.SetValidValue(value, "IDSALA")
            ReportPropertyChanged("IDSALA")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property FECHAINICIOCURSO As Nullable(Of Date)
        Get
            Return _FECHAINICIOCURSO
        End Get
        Set(ByVal value As Nullable(Of Date))
            ReportPropertyChanging("FECHAINICIOCURSO")
            _FECHAINICIOCURSO = StructuralObject.SetValidValue(value, "FECHAINICIOCURSO")
            ReportPropertyChanged("FECHAINICIOCURSO")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property FECHAFINCURSO As Nullable(Of Date)
        Get
            Return _FECHAFINCURSO
        End Get
        Set(ByVal value As Nullable(Of Date))
            ReportPropertyChanging("FECHAFINCURSO")
            _FECHAFINCURSO = StructuralObject.SetValidValue(value, "FECHAFINCURSO")
            ReportPropertyChanged("FECHAFINCURSO")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property FECHAINICIOINSCRIPCION As Nullable(Of Date)
        Get
            Return _FECHAINICIOINSCRIPCION
        End Get
        Set(ByVal value As Nullable(Of Date))
            ReportPropertyChanging("FECHAINICIOINSCRIPCION")
            _FECHAINICIOINSCRIPCION = StructuralObject.SetValidValue(value, "FECHAINICIOINSCRIPCION")
            ReportPropertyChanged("FECHAINICIOINSCRIPCION")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property FECHAFININSCRIPCION As Nullable(Of Date)
        Get
            Return _FECHAFININSCRIPCION
        End Get
        Set(ByVal value As Nullable(Of Date))
            ReportPropertyChanging("FECHAFININSCRIPCION")
            _FECHAFININSCRIPCION = StructuralObject.SetValidValue(value, "FECHAFININSCRIPCION")
            ReportPropertyChanged("FECHAFININSCRIPCION")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property IDHORARIOCURSO As Nullable(Of Integer)
        Get
            Return _IDHORARIOCURSO
        End Get
        Set(ByVal value As Nullable(Of Integer))
            ReportPropertyChanging("IDHORARIOCURSO")
            _IDHORARIOCURSO = StructuralObject.SetValidValue(value, "IDHORARIOCURSO")
            ReportPropertyChanged("IDHORARIOCURSO")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property FECHAEXPEDICIONCERTIFICADO As Nullable(Of Date)
        Get
            Return _FECHAEXPEDICIONCERTIFICADO
        End Get
        Set(ByVal value As Nullable(Of Date))
            ReportPropertyChanging("FECHAEXPEDICIONCERTIFICADO")
            _FECHAEXPEDICIONCERTIFICADO = StructuralObject.SetValidValue(value, "FECHAEXPEDICIONCERTIFICADO")
            ReportPropertyChanged("FECHAEXPEDICIONCERTIFICADO")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property IDPROFESOR As Nullable(Of Integer)
        Get
            Return _IDPROFESOR
        End Get
        Set(ByVal value As Nullable(Of Integer))
            ReportPropertyChanging("IDPROFESOR")
            _IDPROFESOR = StructuralObject.SetValidValue(value, "IDPROFESOR")
            ReportPropertyChanged("IDPROFESOR")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property CONVOCATORIA As String
        Get
            Return _CONVOCATORIA
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("CONVOCATORIA")
            _CONVOCATORIA = StructuralObject.SetValidValue(value, True, "CONVOCATORIA")
            ReportPropertyChanged("CONVOCATORIA")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property IDPERSONACURSO As Nullable(Of Integer)
        Get
            Return _IDPERSONACURSO
        End Get
        Set(ByVal value As Nullable(Of Integer))
            ReportPropertyChanging("IDPERSONACURSO")
            _IDPERSONACURSO = StructuralObject.SetValidValue(value, "IDPERSONACURSO")
            ReportPropertyChanged("IDPERSONACURSO")
        End Set
    End Property

    ''' <summary>
    ''' XmlIgnore and SoapIgnore drop this navigation from XML and SOAP serialization, while
    ''' DataMember keeps it for DataContractSerializer. With IsReference:=True on the class, that
    ''' serializer can write cycles between related entities by reference.
    ''' </summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMember()>
    <EdmRelationshipNavigationProperty("Model", "CURSOS_FK1", "ENUMERACIONES")>
    Public Property ENUMERACIONES As ENUMERACIONES
        Get
            ' Asks the RelationshipManager for the ENUMERACIONES end of Model.CURSOS_FK1 on each
            ' call and returns the entity it currently holds. The result is Nothing when no
            ' related entity is attached.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.CURSOS_FK1", "ENUMERACIONES").Value
        End Get
        Set(ByVal value As ENUMERACIONES)
            ' Assigning through the reference end lets the RelationshipManager update both sides
            ' of the relationship. Assigning Nothing removes the association.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.CURSOS_FK1", "ENUMERACIONES").Value = value
        End Set
    End Property

    <Browsable(False)>
    <DataMember()>
    Public Property ENUMERACIONESReference As EntityReference(Of ENUMERACIONES)
        Get
            ' Returns the EntityReference itself, so callers can call Load, check IsLoaded or read
            ' its EntityKey without going through the Value.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.CURSOS_FK1", "ENUMERACIONES")
        End Get
        Set(ByVal value As EntityReference(Of ENUMERACIONES))
            ' Unlike the ENUMERACIONES setter, Nothing here is ignored rather than clearing
            ' anything. Otherwise InitializeRelatedReference adopts a reference object built
            ' elsewhere, as when a serializer restores this DataMember.
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ENUMERACIONES)("Model.CURSOS_FK1", "ENUMERACIONES", value)
            End If
        End Set
    End Property

    <XmlIgnore()>
    <SoapIgnore()>
    <DataMember()>
    <EdmRelationshipNavigationProperty("Model", "CURSOS_FK2", "SALAS")>
    Public Property SALAS As SALAS
        Get
            ' Same lookup as ENUMERACIONES, but for the SALAS end of Model.CURSOS_FK2. Both the
            ' relationship name and the end name must match the model exactly, or the
            ' RelationshipManager cannot resolve the end.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of SALAS)("Model.CURSOS_FK2", "SALAS").Value
        End Get
        Set(ByVal value As SALAS)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of SALAS)("Model.CURSOS_FK2", "SALAS").Value = value
        End Set
    End Property

    <Browsable(False)>
    <DataMember()>
    Public Property SALASReference As EntityReference(Of SALAS)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of SALAS)("Model.CURSOS_FK2", "SALAS")
        End Get
        Set(ByVal value As EntityReference(Of SALAS))
            ' Nothing leaves the current SALAS reference in place. Any other value is adopted as
            ' the reference object for this relationship end.
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of SALAS)("Model.CURSOS_FK2", "SALAS", value)
            End If
        End Set
    End Property

    <XmlIgnore()>
    <SoapIgnore()>
    <DataMember()>
    <EdmRelationshipNavigationProperty("Model", "CURSOS_FK3", "HORARIOSCURSOS")>
    Public Property HORARIOSCURSOS As HORARIOSCURSOS
        Get
            ' Follows Model.CURSOS_FK3 from this course to a single HORARIOSCURSOS entity. This is
            ' a different relationship from the HORARIOSCURSOS1 collection below, even though both
            ' involve the same entity type.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of HORARIOSCURSOS)("Model.CURSOS_FK3", "HORARIOSCURSOS").Value
        End Get
        Set(ByVal value As HORARIOSCURSOS)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of HORARIOSCURSOS)("Model.CURSOS_FK3", "HORARIOSCURSOS").Value = value
        End Set
    End Property

    <Browsable(False)>
    <DataMember()>
    Public Property HORARIOSCURSOSReference As EntityReference(Of HORARIOSCURSOS)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of HORARIOSCURSOS)("Model.CURSOS_FK3", "HORARIOSCURSOS")
        End Get
        Set(ByVal value As EntityReference(Of HORARIOSCURSOS))
            If value IsNot Nothing Then
                ' Nothing is ignored. Any other reference is adopted as the object backing the
                ' Model.CURSOS_FK3 end.
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of HORARIOSCURSOS)("Model.CURSOS_FK3", "HORARIOSCURSOS", value)
            End If
        End Set
    End Property

    <XmlIgnore()>
    <SoapIgnore()>
    <DataMember()>
    <EdmRelationshipNavigationProperty("Model", "CURSOS_FK4", "PROFESORESCURSOS")>
    Public Property PROFESORESCURSOS As PROFESORESCURSOS
        Get
            ' Reads the single PROFESORESCURSOS entity across Model.CURSOS_FK4, with the same
            ' lookup-per-call behaviour as the other reference properties.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PROFESORESCURSOS)("Model.CURSOS_FK4", "PROFESORESCURSOS").Value
        End Get
        Set(ByVal value As PROFESORESCURSOS)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PROFESORESCURSOS)("Model.CURSOS_FK4", "PROFESORESCURSOS").Value = value
        End Set
    End Property

    <Browsable(False)>
    <DataMember()>
    Public Property PROFESORESCURSOSReference As EntityReference(Of PROFESORESCURSOS)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PROFESORESCURSOS)("Model.CURSOS_FK4", "PROFESORESCURSOS")
        End Get
        Set(ByVal value As EntityReference(Of PROFESORESCURSOS))
            If value IsNot Nothing Then
                ' Nothing is skipped. Otherwise the supplied reference is adopted for the
                ' Model.CURSOS_FK4 end.
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of PROFESORESCURSOS)("Model.CURSOS_FK4", "PROFESORESCURSOS", value)
            End If
        End Set
    End Property

    <XmlIgnore()>
    <SoapIgnore()>
    <DataMember()>
    <EdmRelationshipNavigationProperty("Model", "CURSOS_FK5", "PERSONASCURSOS")>
    Public Property PERSONASCURSOS As PERSONASCURSOS
        Get
            ' Reads the single PERSONASCURSOS entity across Model.CURSOS_FK5.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERSONASCURSOS)("Model.CURSOS_FK5", "PERSONASCURSOS").Value
        End Get
        Set(ByVal value As PERSONASCURSOS)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERSONASCURSOS)("Model.CURSOS_FK5", "PERSONASCURSOS").Value = value
        End Set
    End Property

    <Browsable(False)>
    <DataMember()>
    Public Property PERSONASCURSOSReference As EntityReference(Of PERSONASCURSOS)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERSONASCURSOS)("Model.CURSOS_FK5", "PERSONASCURSOS")
        End Get
        Set(ByVal value As EntityReference(Of PERSONASCURSOS))
            If value IsNot Nothing Then
                ' As with the other Reference setters, a Nothing value changes nothing. Any other
                ' value is adopted through InitializeRelatedReference.
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of PERSONASCURSOS)("Model.CURSOS_FK5", "PERSONASCURSOS", value)
            End If
        End Set
    End Property

    <XmlIgnore()>
    <SoapIgnore()>
    <DataMember()>
    <EdmRelationshipNavigationProperty("Model", "FORMACION_FK1", "FORMACION")>
    Public Property FORMACION() As EntityCollection(Of FORMACION)
        Get
            ' Returns the EntityCollection for the FORMACION end of Model.FORMACION_FK1. Adding to
            ' or removing from it changes relationships tracked by the context, rather than just a
            ' local list.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FORMACION)("Model.FORMACION_FK1", "FORMACION")
        End Get
        Set(ByVal value As EntityCollection(Of FORMACION))
            ' A Nothing collection is ignored. Otherwise InitializeRelatedCollection adopts the
            ' given collection for this end, which suits restoring this DataMember during
            ' deserialization.
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FORMACION)("Model.FORMACION_FK1", "FORMACION", value)
            End If
        End Set
    End Property

    <XmlIgnore()>
    <SoapIgnore()>
    <DataMember()>
    <EdmRelationshipNavigationProperty("Model", "HORARIOSCURSOS_FK1", "HORARIOSCURSOS")>
    Public Property HORARIOSCURSOS1() As EntityCollection(Of HORARIOSCURSOS)
        Get
            ' Reads the many side of Model.HORARIOSCURSOS_FK1, whereas the single-valued
            ' HORARIOSCURSOS property follows Model.CURSOS_FK3. The trailing 1 in the property
            ' name only keeps the two members apart, since a class cannot declare two properties
            ' with the same name.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of HORARIOSCURSOS)("Model.HORARIOSCURSOS_FK1", "HORARIOSCURSOS")
        End Get
        Set(ByVal value As EntityCollection(Of HORARIOSCURSOS))
            If value IsNot Nothing Then
                ' Nothing is ignored. Any other collection is adopted for the
                ' Model.HORARIOSCURSOS_FK1 end.
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of HORARIOSCURSOS)("Model.HORARIOSCURSOS_FK1", "HORARIOSCURSOS", value)
            End If
        End Set
    End Property

End Class
