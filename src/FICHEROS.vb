' Holds one FICHEROS row, made of descriptive text, a date, a type id, a byte array and a file
' name, for an Entity Framework ObjectContext model. Scalar setters notify the change tracker
' before and after storing through StructuralObject.SetValidValue. One reference, ENUMERACIONES
' over FICHEROS_FK_01, points to a single row. Six EntityCollection properties list the CORREOS,
' NOMINATRABAJADORCABECERA, PERSONAS, PLANTILLAS, PROCESOS and TIPOSDOCACTOSADMINPREP rows that
' relate to this one. TIPOFICHERO is a second name for the ENUMERACIONES reference and reads and
' writes the same relationship.
Option Strict Off
Option Explicit On

Imports System

''' <summary>
''' Mapped to the FICHEROS entity type in the Model namespace. IsReference True lets shared or
''' cyclic references serialize as references.
''' </summary>
<Global.System.Serializable()>  _
<Global.System.Data.Entity.Core.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="Model", Name:="FICHEROS")>  _
<Global.System.Runtime.Serialization.DataContractAttribute(IsReference:=True)>  _
Public Class FICHEROS
    Inherits Global.System.Data.Entity.Core.Objects.DataClasses.EntityObject
    #Region "Factory Method"

    '''<summary>
    '''Create a new FICHEROS object.
    '''</summary>
    '''<param name="iDFICHERO">Initial value of the IDFICHERO property.</param>
    Public Shared Function CreateFICHEROS(ByVal iDFICHERO As Global.System.Int32) As FICHEROS
        ' Only IDFICHERO is set; the other properties and collections start empty or Nothing.
        ' CreateFICHEROS(0) leaves the key untouched without notifying, because the guard sees 0 =
        ' 0.
        Dim entidad As New FICHEROS()
        entidad.IDFICHERO = iDFICHERO
        Return entidad
    End Function

    #End Region
    #Region "Primitive Properties"

    ''' <summary>
    ''' Non-nullable entity key.
    ''' </summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false)>  _
    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property IDFICHERO() As Global.System.Int32
        Get
            Return Me._IDFICHERO
        End Get
        Set
            ' Equal values skip the whole write, so only a real key change reaches the change
            ' tracker.
            If (Me._IDFICHERO <> value) Then
                Me.ReportPropertyChanging("IDFICHERO")
                Me._IDFICHERO = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "IDFICHERO")
                Me.ReportPropertyChanged("IDFICHERO")
            End If
        End Set
    End Property
    Private _IDFICHERO As Global.System.Int32

    ''' <summary>
    ''' Nullable text; every assignment notifies, even one that repeats the current value.
    ''' </summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property DESCRIPCION() As Global.System.String
        Get
            Return Me._DESCRIPCION
        End Get
        Set
            Me.ReportPropertyChanging("DESCRIPCION")
            ' With isNullable True, Nothing is stored rather than rejected.
            Me._DESCRIPCION = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, true, "DESCRIPCION")
            Me.ReportPropertyChanged("DESCRIPCION")
        End Set
    End Property
    Private _DESCRIPCION As Global.System.String

    ''' <summary>
    ''' Nullable date; the Nullable(Of DateTime) overload lets Nothing through unchecked.
    ''' </summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property FECHA() As Global.System.Nullable(Of Global.System.DateTime)
        Get
            Return Me._FECHA
        End Get
        Set
            Me.ReportPropertyChanging("FECHA")
            Me._FECHA = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "FECHA")
            Me.ReportPropertyChanged("FECHA")
        End Set
    End Property
    Private _FECHA As Global.System.Nullable(Of Global.System.DateTime)

    ''' <summary>
    ''' Nullable integer kept in this object. The ENUMERACIONES navigation property does not read
    ''' it.
    ''' </summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property IDTIPO() As Global.System.Nullable(Of Global.System.Int32)
        Get
            Return Me._IDTIPO
        End Get
        Set
            Me.ReportPropertyChanging("IDTIPO")
            Me._IDTIPO = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "IDTIPO")
            Me.ReportPropertyChanged("IDTIPO")
        End Set
    End Property
    Private _IDTIPO As Global.System.Nullable(Of Global.System.Int32)

    ''' <summary>
    ''' Nullable text handled like DESCRIPCION.
    ''' </summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property OBSERVACIONES() As Global.System.String
        Get
            Return Me._OBSERVACIONES
        End Get
        Set
            Me.ReportPropertyChanging("OBSERVACIONES")
            Me._OBSERVACIONES = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, true, "OBSERVACIONES")
            Me.ReportPropertyChanged("OBSERVACIONES")
        End Set
    End Property
    Private _OBSERVACIONES As Global.System.String

    ''' <summary>
    ''' Binary content of the file, nullable.
    ''' </summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property FICHERO() As Global.System.Byte()
        Get
            ' Unlike every other getter here, this one returns the field through
            ' StructuralObject.GetValidValue instead of returning it directly.
            Return Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.GetValidValue(Me._FICHERO)
        End Get
        Set
            Me.ReportPropertyChanging("FICHERO")
            ' True allows Nothing, so a FICHEROS row can exist with no content stored.
            Me._FICHERO = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, true, "FICHERO")
            Me.ReportPropertyChanged("FICHERO")
        End Set
    End Property
    Private _FICHERO As Global.System.Byte()

    ''' <summary>
    ''' Nullable text for the file name, stored with no format checks.
    ''' </summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property NOMBREFICHERO() As Global.System.String
        Get
            Return Me._NOMBREFICHERO
        End Get
        Set
            Me.ReportPropertyChanging("NOMBREFICHERO")
            Me._NOMBREFICHERO = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, true, "NOMBREFICHERO")
            Me.ReportPropertyChanged("NOMBREFICHERO")
        End Set
    End Property
    Private _NOMBREFICHERO As Global.System.String

    #End Region
    #Region "Navigation Properties"

    ''' <summary>
    ''' Collection side of CORREOS_FK_02: many CORREOS rows can relate to this one. The getter
    ''' returns the EntityCollection kept by the RelationshipManager, so callers add and remove
    ''' items through it.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlIgnoreAttribute(),  _
     Global.System.Xml.Serialization.SoapIgnoreAttribute(),  _
     Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("Model", "CORREOS_FK_02", "CORREOS")>  _
    Public Property CORREOS() As Global.System.Data.Entity.Core.Objects.DataClasses.EntityCollection(Of CORREOS)
        Get
            Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of CORREOS)("Model.CORREOS_FK_02", "CORREOS")
        End Get
        Set
            ' Assigning Nothing does nothing. A non-Nothing collection goes to
            ' InitializeRelatedCollection, which lets a serializer restore the collection.
            If (Not (value) Is Nothing) Then
                CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of CORREOS)("Model.CORREOS_FK_02", "CORREOS", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Single ENUMERACIONES row over FICHEROS_FK_01. Value is Nothing when the reference holds no
    ''' entity, and assigning Nothing unlinks it.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlIgnoreAttribute(),  _
     Global.System.Xml.Serialization.SoapIgnoreAttribute(),  _
     Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("Model", "FICHEROS_FK_01", "ENUMERACIONES")>  _
    Public Property ENUMERACIONES() As ENUMERACIONES
        Get
            Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.FICHEROS_FK_01", "ENUMERACIONES").Value
        End Get
        Set
            CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.FICHEROS_FK_01", "ENUMERACIONES").Value = value
        End Set
    End Property

    ''' <summary>
    ''' Reference object for FICHEROS_FK_01, hidden from designers. Its setter ignores Nothing.
    ''' </summary>
    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ENUMERACIONESReference() As Global.System.Data.Entity.Core.Objects.DataClasses.EntityReference(Of ENUMERACIONES)
        Get
            Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.FICHEROS_FK_01", "ENUMERACIONES")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ENUMERACIONES)("Model.FICHEROS_FK_01", "ENUMERACIONES", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Collection of NOMINATRABAJADORCABECERA rows over NOMINATRABAJADORCABECERA_FK1, with the same
    ''' getter and Nothing-ignoring setter as CORREOS.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlIgnoreAttribute(),  _
     Global.System.Xml.Serialization.SoapIgnoreAttribute(),  _
     Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("Model", "NOMINATRABAJADORCABECERA_FK1", "NOMINATRABAJADORCABECERA")>  _
    Public Property NOMINATRABAJADORCABECERA() As Global.System.Data.Entity.Core.Objects.DataClasses.EntityCollection(Of NOMINATRABAJADORCABECERA)
        Get
            Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of NOMINATRABAJADORCABECERA)("Model.NOMINATRABAJADORCABECERA_FK1", "NOMINATRABAJADORCABECERA")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of NOMINATRABAJADORCABECERA)("Model.NOMINATRABAJADORCABECERA_FK1", "NOMINATRABAJADORCABECERA", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Collection of PERSONAS rows over PERSONAS_FK_13.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlIgnoreAttribute(),  _
     Global.System.Xml.Serialization.SoapIgnoreAttribute(),  _
     Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("Model", "PERSONAS_FK_13", "PERSONAS")>  _
    Public Property PERSONAS() As Global.System.Data.Entity.Core.Objects.DataClasses.EntityCollection(Of PERSONAS)
        Get
            Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of PERSONAS)("Model.PERSONAS_FK_13", "PERSONAS")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of PERSONAS)("Model.PERSONAS_FK_13", "PERSONAS", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Collection of PLANTILLAS rows over PLANTILLAS_FK_01.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlIgnoreAttribute(),  _
     Global.System.Xml.Serialization.SoapIgnoreAttribute(),  _
     Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("Model", "PLANTILLAS_FK_01", "PLANTILLAS")>  _
    Public Property PLANTILLAS() As Global.System.Data.Entity.Core.Objects.DataClasses.EntityCollection(Of PLANTILLAS)
        Get
            Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of PLANTILLAS)("Model.PLANTILLAS_FK_01", "PLANTILLAS")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of PLANTILLAS)("Model.PLANTILLAS_FK_01", "PLANTILLAS", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Collection of PROCESOS rows over PROCESOS_FK4.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlIgnoreAttribute(),  _
     Global.System.Xml.Serialization.SoapIgnoreAttribute(),  _
     Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("Model", "PROCESOS_FK4", "PROCESOS")>  _
    Public Property PROCESOS() As Global.System.Data.Entity.Core.Objects.DataClasses.EntityCollection(Of PROCESOS)
        Get
            Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of PROCESOS)("Model.PROCESOS_FK4", "PROCESOS")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of PROCESOS)("Model.PROCESOS_FK4", "PROCESOS", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Collection of TIPOSDOCACTOSADMINPREP rows over TIPOSDOCACTOSADMINPREP_FK1, with the same
    ''' access pattern as the other collections.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlIgnoreAttribute(),  _
     Global.System.Xml.Serialization.SoapIgnoreAttribute(),  _
     Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("Model", "TIPOSDOCACTOSADMINPREP_FK1", "TIPOSDOCACTOSADMINPREP")>  _
    Public Property TIPOSDOCACTOSADMINPREP() As Global.System.Data.Entity.Core.Objects.DataClasses.EntityCollection(Of TIPOSDOCACTOSADMINPREP)
        Get
            Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of TIPOSDOCACTOSADMINPREP)("Model.TIPOSDOCACTOSADMINPREP_FK1", "TIPOSDOCACTOSADMINPREP")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of TIPOSDOCACTOSADMINPREP)("Model.TIPOSDOCACTOSADMINPREP_FK1", "TIPOSDOCACTOSADMINPREP", value)
            End If
        End Set
    End Property

    #End Region

    ''' <summary>
    ''' Second name for the ENUMERACIONES reference. Both names read and write the same
    ''' FICHEROS_FK_01 link, so they always show the same row. It has no EDM or DataMember
    ''' attribute, so the model mapping and DataContract serialization see only ENUMERACIONES.
    ''' </summary>
    Public Property TIPOFICHERO() As ENUMERACIONES
        Get
            Return Me.ENUMERACIONES
        End Get
        Set(value As ENUMERACIONES)
            ' Assigning here is the same as assigning ENUMERACIONES, and Nothing clears the link.
            Me.ENUMERACIONES = value
        End Set
    End Property


End Class
