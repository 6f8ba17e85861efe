' Entity Framework entity of the Model namespace linking a person to courses, with an integer key,
' an optional IDPERSONA, an optional decimal NOTA, a required ASISTENCIA flag and a CURSOS
' collection. Each scalar setter runs the same sequence: the partial Changing hook with the
' incoming value, ReportPropertyChanging so the change tracker can record the old state, storage
' through StructuralObject.SetValidValue, ReportPropertyChanged, then the partial Changed hook.
' The CURSOS collection is held by the inherited RelationshipManager, not by a field of this
' class.
Option Strict Off
Option Explicit On

Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

'''<summary>
'''No Metadata Documentation available.
'''</summary>
<EdmEntityTypeAttribute(NamespaceName:="Model", Name:="PERSONASCURSOS")>
<Serializable()>
<DataContractAttribute(IsReference:=True)>
Public Class PERSONASCURSOS
    Inherits EntityObject
    
    '''<summary>
    '''Create a new PERSONASCURSOS object.
    '''</summary>
    '''<param name="iDPERSONACURSO">Initial value of the IDPERSONACURSO property.</param>
    '''<param name="aSISTENCIA">Initial value of the ASISTENCIA property.</param>
    Public Shared Function CreatePERSONASCURSOS(ByVal iDPERSONACURSO As Global.System.Int32, ByVal aSISTENCIA As Global.System.Boolean) As PERSONASCURSOS
        ' Assigns through the public setters rather than the fields, so each value passes through
        ' change reporting; only the two non-nullable scalars are required, and the nullable ones
        ' stay Nothing. Example: CreatePERSONASCURSOS(0, False) makes the key setter do nothing
        ' because the field already holds 0, while ASISTENCIA still reports a change because its
        ' setter has no equality guard.
        Dim newPersonasCursos As New PERSONASCURSOS
        newPersonasCursos.IDPERSONACURSO = iDPERSONACURSO
        newPersonasCursos.ASISTENCIA = aSISTENCIA
        Return newPersonasCursos
    End Function
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false)>
    <DataMemberAttribute()>
    Public Property IDPERSONACURSO() As Global.System.Int32
        Get
            Return Me._IDPERSONACURSO
        End Get
        Set
            ' Only the key setter compares first, so assigning the current value reports nothing;
            ' Entity Framework rejects a reported change to a key property of an attached entity,
            ' so without this guard even a same-value assignment would fail once the entity is
            ' tracked.
            If (Me._IDPERSONACURSO <> value) Then
                Me.OnIDPERSONACURSOChanging(value)
                Me.ReportPropertyChanging("IDPERSONACURSO")
                Me._IDPERSONACURSO = StructuralObject.SetValidValue(value, "IDPERSONACURSO")
                Me.ReportPropertyChanged("IDPERSONACURSO")
                Me.OnIDPERSONACURSOChanged
            End If
        End Set
    End Property
    Private _IDPERSONACURSO As Global.System.Int32
    Partial Private Sub OnIDPERSONACURSOChanging(ByVal value As Global.System.Int32)
    End Sub
    Partial Private Sub OnIDPERSONACURSOChanged()
    End Sub
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>
    <DataMemberAttribute()>
    Public Property IDPERSONA() As Global.System.Nullable(Of Global.System.Int32)
        Get
            Return Me._IDPERSONA
        End Get
        Set
            ' There is no equality check here, so every assignment, even of the current value,
            ' reports a change and calls both hooks.
            Me.OnIDPERSONAChanging(value)
            Me.ReportPropertyChanging("IDPERSONA")
            Me._IDPERSONA = StructuralObject.SetValidValue(value, "IDPERSONA")
            Me.ReportPropertyChanged("IDPERSONA")
            Me.OnIDPERSONAChanged
        End Set
    End Property
    Private _IDPERSONA As Global.System.Nullable(Of Global.System.Int32)
    Partial Private Sub OnIDPERSONAChanging(ByVal value As Global.System.Nullable(Of Global.System.Int32))
    End Sub
    Partial Private Sub OnIDPERSONAChanged()
    End Sub
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>
    <DataMemberAttribute()>
    Public Property NOTA() As Global.System.Nullable(Of Global.System.Decimal)
        Get
            Return Me._NOTA
        End Get
        Set
            ' NOTA is stored as given; nothing in this class bounds its range, and Nothing is
            ' accepted because the property is nullable.
            Me.OnNOTAChanging(value)
            Me.ReportPropertyChanging("NOTA")
            Me._NOTA = StructuralObject.SetValidValue(value, "NOTA")
            Me.ReportPropertyChanged("NOTA")
            Me.OnNOTAChanged
        End Set
    End Property
    Private _NOTA As Global.System.Nullable(Of Global.System.Decimal)
    Partial Private Sub OnNOTAChanging(ByVal value As Global.System.Nullable(Of Global.System.Decimal))
    End Sub
    Partial Private Sub OnNOTAChanged()
    End Sub
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>
    <DataMemberAttribute()>
    Public Property ASISTENCIA() As Global.System.Boolean
        Get
            Return Me._ASISTENCIA
        End Get
        Set
            Me.OnASISTENCIAChanging(value)
            Me.ReportPropertyChanging("ASISTENCIA")
            Me._ASISTENCIA = StructuralObject.SetValidValue(value, "ASISTENCIA")
            Me.ReportPropertyChanged("ASISTENCIA")
            Me.OnASISTENCIAChanged
        End Set
    End Property
    Private _ASISTENCIA As Global.System.Boolean
    Partial Private Sub OnASISTENCIAChanging(ByVal value As Global.System.Boolean)
    End Sub
    Partial Private Sub OnASISTENCIAChanged()
    End Sub
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "CURSOS_FK5", "CURSOS")>  _
    Public Property CURSOS() As Global.System.Data.Entity.Core.Objects.DataClasses.EntityCollection(Of CURSOS)
        Get
            ' The manager returns the collection it tracks for this relationship name and target
            ' role, creating it on first use, so callers add or remove related rows through this
            ' object rather than building their own list.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of CURSOS)("Model.CURSOS_FK5", "CURSOS")
        End Get
        Set
            ' A Nothing value is ignored, so the existing collection stays in place; any other
            ' value goes to InitializeRelatedCollection, which attaches a supplied collection to
            ' an entity that does not yet have one, as happens after deserialization.
            If (Not (value) is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of CURSOS)("Model.CURSOS_FK5", "CURSOS", value)
            End If
        End Set
    End Property
End Class
