' Maps one row of the PERMISOSSINRETRIBUCION table as an Entity Framework ObjectContext entity. It
' holds nine scalar columns and three references to related entities. Every scalar setter reports
' the change to the change tracker before and after storing the value, so a tracked instance
' records edits for saving. The navigation properties keep no fields of their own: they read and
' write through the entity's RelationshipManager, addressing each association by its name and
' target role. The shared factory fills the key and the two non-nullable Boolean columns; the
' remaining columns start as Nothing.
Imports System.ComponentModel
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

''' <summary>
''' Serializable and DataContract with IsReference:=True let instances be serialized, and an object
''' reached twice in one graph is written once and referenced after that.
''' </summary>
<Serializable()>
<EdmEntityTypeAttribute(NamespaceName:="Model", Name:="PERMISOSSINRETRIBUCION")>
<DataContractAttribute(IsReference:=True)>
Public Class PERMISOSSINRETRIBUCION
    Inherits EntityObject

#Region "Factory Method"

    ''' <summary>
    ''' Sets exactly the three members declared non-nullable in the model. For example,
    ''' CreatePERMISOSSINRETRIBUCION(5, True, False) gives key 5, NOMINANORMAL True,
    ''' NOMINASEGURIDADSOCIAL False, and leaves the nullable columns and all three references empty.
    ''' </summary>
    Public Shared Function CreatePERMISOSSINRETRIBUCION(idPermiso As Global.System.Int32, esNominaNormal As Global.System.Boolean, esNominaSeguridadSocial As Global.System.Boolean) As PERMISOSSINRETRIBUCION
        Dim permiso As PERMISOSSINRETRIBUCION = New PERMISOSSINRETRIBUCION
        ' Assigning through the properties rather than the backing fields means a new instance
        ' still passes through the change reporting. A key of 0 matches the field's default, so
        ' the key setter skips that assignment entirely.
        permiso.IDPERMISOSDERETRIBUCION = idPermiso
        permiso.NOMINANORMAL = esNominaNormal
        permiso.NOMINASEGURIDADSOCIAL = esNominaSeguridadSocial
        Return permiso
    End Function

#End Region

#Region "Primitive Properties"

#Region "IDPERMISOSDERETRIBUCION"
    ''' <summary>
    ''' Entity key of the row. It is the only column marked EntityKeyProperty:=True.
    ''' </summary>
    Private _IDPERMISOSDERETRIBUCION As Global.System.Int32
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property IDPERMISOSDERETRIBUCION() As Global.System.Int32
        Get
            Return _IDPERMISOSDERETRIBUCION
        End Get
        Set
            ' Only the key setter compares before reporting, so writing the current value again
            ' raises no change events. The other setters report a change even when the new value
            ' equals the old one.
            If _IDPERMISOSDERETRIBUCION <> Value Then
                ReportPropertyChanging("IDPERMISOSDERETRIBUCION")
                ' For a non-nullable Int32, SetValidValue passes the value through unchanged.
                _IDPERMISOSDERETRIBUCION = StructuralObject.SetValidValue(Value, "IDPERMISOSDERETRIBUCION")
                ReportPropertyChanged("IDPERMISOSDERETRIBUCION")
            End If
        End Set
    End Property
#End Region

#Region "IDPERSONA"
    ''' <summary>
    ''' Nullable column, so Nothing is a valid stored value. The related person is also reachable
    ''' through the PERSONAS navigation property.
    ''' </summary>
    Private _IDPERSONA As Global.System.Nullable(Of Global.System.Int32)
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property IDPERSONA() As Global.System.Nullable(Of Global.System.Int32)
        Get
            Return _IDPERSONA
        End Get
        Set
            ' The order is changing, store, changed. The tracker captures the original value
            ' before the field is overwritten.
            ReportPropertyChanging("IDPERSONA")
            _IDPERSONA = StructuralObject.SetValidValue(Value, "IDPERSONA")
            ReportPropertyChanged("IDPERSONA")
        End Set
    End Property
#End Region

#Region "FECHAINICIO"
    ''' <summary>
    ''' Start and end of the period are held as two independent nullable values. Neither setter
    ''' reads or compares the other.
    ''' </summary>
    Private _FECHAINICIO As Global.System.Nullable(Of Global.System.DateTime)
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property FECHAINICIO() As Global.System.Nullable(Of Global.System.DateTime)
        Get
            Return _FECHAINICIO
        End Get
        Set
            ReportPropertyChanging("FECHAINICIO")
            _FECHAINICIO = StructuralObject.SetValidValue(Value, "FECHAINICIO")
            ReportPropertyChanged("FECHAINICIO")
        End Set
    End Property
#End Region

#Region "FECHAFIN"
    ''' <summary>
    ''' Accepts Nothing independently of FECHAINICIO.
    ''' </summary>
    Private _FECHAFIN As Global.System.Nullable(Of Global.System.DateTime)
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property FECHAFIN() As Global.System.Nullable(Of Global.System.DateTime)
        Get
            Return _FECHAFIN
        End Get
        Set
            ReportPropertyChanging("FECHAFIN")
            _FECHAFIN = StructuralObject.SetValidValue(Value, "FECHAFIN")
            ReportPropertyChanged("FECHAFIN")
        End Set
    End Property
#End Region

#Region "OBSERVACIONES"
    Private _OBSERVACIONES As Global.System.String
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property OBSERVACIONES() As Global.System.String
        Get
            Return _OBSERVACIONES
        End Get
        Set
            ReportPropertyChanging("OBSERVACIONES")
            ' The True argument marks the string as nullable, so Nothing is accepted here instead
            ' of raising a constraint error.
            _OBSERVACIONES = StructuralObject.SetValidValue(Value, True, "OBSERVACIONES")
            ReportPropertyChanged("OBSERVACIONES")
        End Set
    End Property
#End Region

#Region "IDNOMINAAPLICACION"
    ''' <summary>
    ''' Nullable integer column. The nullable Int32 overload of SetValidValue accepts Nothing.
    ''' </summary>
    Private _IDNOMINAAPLICACION As Global.System.Nullable(Of Global.System.Int32)
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property IDNOMINAAPLICACION() As Global.System.Nullable(Of Global.System.Int32)
        Get
            Return _IDNOMINAAPLICACION
        End Get
        Set
            ReportPropertyChanging("IDNOMINAAPLICACION")
            _IDNOMINAAPLICACION = StructuralObject.SetValidValue(Value, "IDNOMINAAPLICACION")
            ReportPropertyChanged("IDNOMINAAPLICACION")
        End Set
    End Property
#End Region

#Region "IDNOMINAORIGENDEDATOS"
    ''' <summary>
    ''' Separate nullable integer column with the same handling as IDNOMINAAPLICACION.
    ''' </summary>
    Private _IDNOMINAORIGENDEDATOS As Global.System.Nullable(Of Global.System.Int32)
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property IDNOMINAORIGENDEDATOS() As Global.System.Nullable(Of Global.System.Int32)
        Get
            Return _IDNOMINAORIGENDEDATOS
        End Get
        Set
            ReportPropertyChanging("IDNOMINAORIGENDEDATOS")
            _IDNOMINAORIGENDEDATOS = StructuralObject.SetValidValue(Value, "IDNOMINAORIGENDEDATOS")
            ReportPropertyChanged("IDNOMINAORIGENDEDATOS")
        End Set
    End Property
#End Region

#Region "NOMINANORMAL"
    ''' <summary>
    ''' Non-nullable Boolean, which is why the factory requires a value for it. Its default is
    ''' False.
    ''' </summary>
    Private _NOMINANORMAL As Global.System.Boolean
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property NOMINANORMAL() As Global.System.Boolean
        Get
            Return _NOMINANORMAL
        End Get
        Set
            ReportPropertyChanging("NOMINANORMAL")
            _NOMINANORMAL = StructuralObject.SetValidValue(Value, "NOMINANORMAL")
            ReportPropertyChanged("NOMINANORMAL")
        End Set
    End Property
#End Region

#Region "NOMINASEGURIDADSOCIAL"
    ''' <summary>
    ''' Same handling as NOMINANORMAL. The two flags are stored independently, so both may be True
    ''' or both False.
    ''' </summary>
    Private _NOMINASEGURIDADSOCIAL As Global.System.Boolean
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property NOMINASEGURIDADSOCIAL() As Global.System.Boolean
        Get
            Return _NOMINASEGURIDADSOCIAL
        End Get
        Set
            ReportPropertyChanging("NOMINASEGURIDADSOCIAL")
            _NOMINASEGURIDADSOCIAL = StructuralObject.SetValidValue(Value, "NOMINASEGURIDADSOCIAL")
            ReportPropertyChanged("NOMINASEGURIDADSOCIAL")
        End Set
    End Property
#End Region

#End Region

#Region "Navigation Properties"

#Region "NOMINAS"
    ''' <summary>
    ''' First of two references to NOMINAS. The association name PERMISOSSINRETRIBUCION_FK_01 tells
    ''' it apart from NOMINAS1, since both use the target role "NOMINAS". XmlIgnore and SoapIgnore
    ''' keep it out of XML and SOAP output.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("Model", "PERMISOSSINRETRIBUCION_FK_01", "NOMINAS")>
    Public Property NOMINAS As NOMINAS
        Get
            ' Returns what the EntityReference currently holds, which is Nothing when no related
            ' NOMINAS has been attached or loaded.
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of NOMINAS)("Model.PERMISOSSINRETRIBUCION_FK_01", "NOMINAS").Value
        End Get
        Set
            ' Setting Value, including to Nothing, changes the relationship through the
            ' RelationshipManager. No field on this class is written.
            DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of NOMINAS)("Model.PERMISOSSINRETRIBUCION_FK_01", "NOMINAS").Value = Value
        End Set
    End Property
    ''' <summary>
    ''' Exposes the EntityReference itself so callers can load it or inspect its state.
    ''' Browsable(False) hides it from designer property grids.
    ''' </summary>
    <BrowsableAttribute(False), DataMemberAttribute()>
    Public Property NOMINASReference As EntityReference(Of NOMINAS)
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of NOMINAS)("Model.PERMISOSSINRETRIBUCION_FK_01", "NOMINAS")
        End Get
        Set
            ' A Nothing value is ignored, so the existing reference is never cleared this way. A
            ' non-Nothing value is handed to InitializeRelatedReference.
            If (value IsNot Nothing) Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of NOMINAS)("Model.PERMISOSSINRETRIBUCION_FK_01", "NOMINAS", value)
            End If
        End Set
    End Property
#End Region

#Region "NOMINAS1"
    ''' <summary>
    ''' Same pattern as NOMINAS, but bound to association PERMISOSSINRETRIBUCION_FK_02. Swapping the
    ''' association names between the two properties would silently exchange which NOMINAS each
    ''' returns.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("Model", "PERMISOSSINRETRIBUCION_FK_02", "NOMINAS")>
    Public Property NOMINAS1 As NOMINAS
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of NOMINAS)("Model.PERMISOSSINRETRIBUCION_FK_02", "NOMINAS").Value
        End Get
        Set
            DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of NOMINAS)("Model.PERMISOSSINRETRIBUCION_FK_02", "NOMINAS").Value = Value
        End Set
    End Property
    <BrowsableAttribute(False), DataMemberAttribute()>
    Public Property NOMINAS1Reference As EntityReference(Of NOMINAS)
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of NOMINAS)("Model.PERMISOSSINRETRIBUCION_FK_02", "NOMINAS")
        End Get
        Set
            If (value IsNot Nothing) Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of NOMINAS)("Model.PERMISOSSINRETRIBUCION_FK_02", "NOMINAS", value)
            End If
        End Set
    End Property
#End Region

#Region "PERSONAS"
    ''' <summary>
    ''' Reference to the related PERSONAS, bound to association PERMISOSSINRETRIBUCION_FK_03 and
    ''' read and written through the RelationshipManager in the same way.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("Model", "PERMISOSSINRETRIBUCION_FK_03", "PERSONAS")>
    Public Property PERSONAS As PERSONAS
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERSONAS)("Model.PERMISOSSINRETRIBUCION_FK_03", "PERSONAS").Value
        End Get
        Set
            DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERSONAS)("Model.PERMISOSSINRETRIBUCION_FK_03", "PERSONAS").Value = Value
        End Set
    End Property
    <BrowsableAttribute(False), DataMemberAttribute()>
    Public Property PERSONASReference As EntityReference(Of PERSONAS)
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERSONAS)("Model.PERMISOSSINRETRIBUCION_FK_03", "PERSONAS")
        End Get
        Set
            ' As with the NOMINAS references, only a non-Nothing value is passed on to initialize
            ' the relationship.
            If (value IsNot Nothing) Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of PERSONAS)("Model.PERMISOSSINRETRIBUCION_FK_03", "PERSONAS", value)
            End If
        End Set
    End Property
#End Region

#End Region
End Class
