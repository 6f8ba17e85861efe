' Maps the TARJETAS entity of the "Model" namespace to an EntityObject whose scalar setters report
' every change to the object context's tracker. It also links through the RelationshipManager to
' at most one PERSONAS entity via TARJETAS_FK_01 and to a collection of PICADAS entities via
' PICADAS_FK_04. CreateTARJETAS sets the key and the two other non-nullable properties,
' NUMEROTARJETA and ESMAESTRA. The nullable IDPERSONA and the two dates start as Nothing.
Imports System
Imports System.ComponentModel
Imports System.Xml.Serialization
Imports System.Runtime.Serialization
Imports System.Data.Entity.Core.Objects
Imports System.Data.Entity.Core.Objects.DataClasses

''' <summary>
''' IsReference:=True lets DataContractSerializer keep the graph of TARJETAS, PERSONAS and PICADAS
''' intact when objects refer back to one another.
''' </summary>
<EdmEntityTypeAttribute(NamespaceName:="Model", Name:="TARJETAS")>
<Serializable()>
<DataContractAttribute(IsReference:=True)>
Public Class TARJETAS
    Inherits EntityObject

    '''<summary>
    ''' Create a new TARJETAS object.
    '''</summary>
    '''<param name="iDTARJETA">Initial value of the IDTARJETA property.</param>
    '''<param name="nUMEROTARJETA">Initial value of the NUMEROTARJETA property.</param>
    '''<param name="eSMAESTRA">Initial value of the ESMAESTRA property.</param>
    Public Shared Function CreateTARJETAS(ByVal iDTARJETA As Global.System.Int32, ByVal nUMEROTARJETA As Global.System.String, ByVal eSMAESTRA As Global.System.Boolean) As TARJETAS
        ' CreateTARJETAS(10, number, True) yields key 10, that number and ESMAESTRA True.
        ' IDPERSONA, FECHAALTA and FECHABAJA stay Nothing.
        Dim entity As New TARJETAS()
        entity.IDTARJETA = iDTARJETA
        ' Passing Nothing for nUMEROTARJETA throws here, before ESMAESTRA is set, so the factory
        ' never returns an entity without a NUMEROTARJETA.
        entity.NUMEROTARJETA = nUMEROTARJETA
        entity.ESMAESTRA = eSMAESTRA
        Return entity
    End Function

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property IDTARJETA() As Global.System.Int32
        Get
            Return _IDTARJETA
        End Get
        Set(ByVal value As Global.System.Int32)
            ' Reassigning the current key does nothing. Entity Framework rejects a real change on
            ' an entity it already tracks.
            If _IDTARJETA <> value Then
                ReportPropertyChanging("IDTARJETA")
                _IDTARJETA = StructuralObject.SetValidValue(value, "IDTARJETA")
                ReportPropertyChanged("IDTARJETA")
            End If
        End Set
    End Property
    Private _IDTARJETA As Global.System.Int32

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property NUMEROTARJETA() As Global.System.String
        Get
            Return _NUMEROTARJETA
        End Get
        Set(ByVal value As Global.System.String)
            ReportPropertyChanging("NUMEROTARJETA")
            ' False tells SetValidValue this property is not nullable, so assigning Nothing throws
            ' and the field keeps its old value. ReportPropertyChanging has already fired by then,
            ' but ReportPropertyChanged has not.
            _NUMEROTARJETA = StructuralObject.SetValidValue(value, False, "NUMEROTARJETA")
            ReportPropertyChanged("NUMEROTARJETA")
        End Set
    End Property
    Private _NUMEROTARJETA As Global.System.String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property IDPERSONA() As Global.System.Nullable(Of Global.System.Int32)
        Get
            Return _IDPERSONA
        End Get
        Set(ByVal value As Global.System.Nullable(Of Global.System.Int32))
            ' IDPERSONA is a separate scalar, and nothing in this class keeps it in step with the
            ' PERSONAS navigation property.
            ReportPropertyChanging("IDPERSONA")
            _IDPERSONA = StructuralObject.SetValidValue(value, "IDPERSONA")
            ReportPropertyChanged("IDPERSONA")
        End Set
    End Property
    Private _IDPERSONA As Global.System.Nullable(Of Global.System.Int32)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property ESMAESTRA() As Global.System.Boolean
        Get
            Return _ESMAESTRA
        End Get
        Set(ByVal value As Global.System.Boolean)
            ReportPropertyChanging("ESMAESTRA")
            _ESMAESTRA = StructuralObject.SetValidValue(value, "ESMAESTRA")
            ReportPropertyChanged("ESMAESTRA")
        End Set
    End Property
    Private _ESMAESTRA As Global.System.Boolean

    ''' <summary>
    ''' FECHAALTA and FECHABAJA are independent nullable dates. The setters neither compare them nor
    ''' require one before the other.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property FECHAALTA() As Global.System.Nullable(Of Global.System.DateTime)
        Get
            Return _FECHAALTA
        End Get
        Set(ByVal value As Global.System.Nullable(Of Global.System.DateTime))
            ReportPropertyChanging("FECHAALTA")
            _FECHAALTA = StructuralObject.SetValidValue(value, "FECHAALTA")
            ReportPropertyChanged("FECHAALTA")
        End Set
    End Property
    Private _FECHAALTA As Global.System.Nullable(Of Global.System.DateTime)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property FECHABAJA() As Global.System.Nullable(Of Global.System.DateTime)
        Get
            Return _FECHABAJA
        End Get
        Set(ByVal value As Global.System.Nullable(Of Global.System.DateTime))
            ReportPropertyChanging("FECHABAJA")
            _FECHABAJA = StructuralObject.SetValidValue(value, "FECHABAJA")
            ReportPropertyChanged("FECHABAJA")
        End Set
    End Property
    Private _FECHABAJA As Global.System.Nullable(Of Global.System.DateTime)

    ''' <summary>
    ''' Hidden from XML and SOAP serialization but included for DataContractSerializer. The
    ''' accessors must use the same association and role names, with the "Model." prefix.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("Model", "TARJETAS_FK_01", "PERSONAS")>
    Public Property PERSONAS() As PERSONAS
        Get
            ' Returns Nothing when the reference holds no PERSONAS.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERSONAS)("Model.TARJETAS_FK_01", "PERSONAS").Value
        End Get
        Set(ByVal value As PERSONAS)
            ' Assigning a PERSONAS relates this entity to it, and assigning Nothing removes that
            ' relationship.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERSONAS)("Model.TARJETAS_FK_01", "PERSONAS").Value = value
        End Set
    End Property

    <BrowsableAttribute(False), DataMemberAttribute()>
    Public Property PERSONASReference() As EntityReference(Of PERSONAS)
        Get
            ' Returns the EntityReference itself for callers that need Load, IsLoaded or
            ' EntityKey.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERSONAS)("Model.TARJETAS_FK_01", "PERSONAS")
        End Get
        Set(ByVal value As EntityReference(Of PERSONAS))
            ' Nothing is ignored. A non-null reference goes to InitializeRelatedReference, the
            ' path for a reference supplied from outside, such as by a serializer.
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of PERSONAS)("Model.TARJETAS_FK_01", "PERSONAS", value)
            End If
        End Set
    End Property

    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("Model", "PICADAS_FK_04", "PICADAS")>
    Public Property PICADAS() As EntityCollection(Of PICADAS)
        Get
            ' Add and Remove on this collection change which PICADAS relate to this entity.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of PICADAS)("Model.PICADAS_FK_04", "PICADAS")
        End Get
        Set(ByVal value As EntityCollection(Of PICADAS))
            ' As with the other navigation setters, Nothing is ignored and only a non-null
            ' collection is initialized.
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of PICADAS)("Model.PICADAS_FK_04", "PICADAS", value)
            End If
        End Set
    End Property

End Class
