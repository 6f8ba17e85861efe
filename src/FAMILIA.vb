' Holds one FAMILIA row for an Entity Framework ObjectContext model: a key, personal and date
' fields, flags, and links to ENUMERACIONES and PERSONAS rows. Every scalar setter runs the same
' three steps: ReportPropertyChanging, then store the value through
' StructuralObject.SetValidValue, then ReportPropertyChanged. That order lets the context's change
' tracker and any PropertyChanged listeners see each write. The navigation properties keep no
' fields of their own and read and write through the RelationshipManager that EntityObject
' supplies, selected by relationship name and target role. CreateFAMILIA returns a new, unattached
' instance with only the key set.
Option Strict Off
Option Explicit On

Imports System

''' <summary>
''' EdmEntityType ties the class to the FAMILIA type in the Model namespace. DataContract with
''' IsReference True writes an object reached twice in a graph only once and refers back to it after
''' that, so entity graphs with cycles can be serialized.
''' </summary>
<Global.System.Serializable()>  _
<Global.System.Data.Entity.Core.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="Model", Name:="FAMILIA")>  _
<Global.System.Runtime.Serialization.DataContractAttribute(IsReference:=True)>  _
Public Class FAMILIA
    Inherits Global.System.Data.Entity.Core.Objects.DataClasses.EntityObject
    #Region "Factory Method"

    '''<summary>
    '''Create a new FAMILIA object.
    '''</summary>
    '''<param name="iDFAMILIA">Initial value of the IDFAMILIA property.</param>
    Public Shared Function CreateFAMILIA(ByVal iDFAMILIA As Global.System.Int32) As FAMILIA
        ' Only the key is assigned and every other property stays Nothing. Because the key setter
        ' skips equal values, CreateFAMILIA(0) raises no notifications, since the field already
        ' holds 0. CreateFAMILIA(5) raises Changing, stores 5, then raises Changed.
        Dim entidad As New FAMILIA()
        entidad.IDFAMILIA = iDFAMILIA
        Return entidad
    End Function

    #End Region
    #Region "Primitive Properties"

    ''' <summary>
    ''' Entity key of the row: EntityKeyProperty is true and IsNullable is false, so it is a plain
    ''' Int32 with no Nothing state.
    ''' </summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false)>  _
    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property IDFAMILIA() As Global.System.Int32
        Get
            Return Me._IDFAMILIA
        End Get
        Set
            ' Only the key setter has this inequality guard, so reassigning the current key is a
            ' no-op that raises no notifications.
            If (Me._IDFAMILIA <> value) Then
                ' ReportPropertyChanging must run while the field still holds the old value, and
                ' ReportPropertyChanged only after the new value is stored; that is how
                ' EntityObject lets the change tracker see both values.
                Me.ReportPropertyChanging("IDFAMILIA")
                ' The Int32 overload of SetValidValue has nothing to reject, so the value is
                ' stored as given. The name argument only labels the property for the framework.
                Me._IDFAMILIA = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "IDFAMILIA")
                Me.ReportPropertyChanged("IDFAMILIA")
            End If
        End Set
    End Property
    Private _IDFAMILIA As Global.System.Int32

    ''' <summary>
    ''' Nullable text column. Like every non-key setter here it has no equality check, so assigning
    ''' the same text again still raises both notifications.
    ''' </summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property DNI() As Global.System.String
        Get
            Return Me._DNI
        End Get
        Set
            Me.ReportPropertyChanging("DNI")
            ' The True argument is isNullable, so SetValidValue accepts Nothing and stores it;
            ' passing False would make it throw on Nothing instead.
            Me._DNI = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, true, "DNI")
            Me.ReportPropertyChanged("DNI")
        End Set
    End Property
    Private _DNI As Global.System.String

    ''' <summary>
    ''' Same pattern as DNI: Nothing is accepted and every assignment notifies, even an unchanged
    ''' one.
    ''' </summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property NOMBRE() As Global.System.String
        Get
            Return Me._NOMBRE
        End Get
        Set
            Me.ReportPropertyChanging("NOMBRE")
            Me._NOMBRE = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, true, "NOMBRE")
            Me.ReportPropertyChanged("NOMBRE")
        End Set
    End Property
    Private _NOMBRE As Global.System.String

    ''' <summary>
    ''' Same pattern as DNI and NOMBRE.
    ''' </summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property APELLIDOS() As Global.System.String
        Get
            Return Me._APELLIDOS
        End Get
        Set
            Me.ReportPropertyChanging("APELLIDOS")
            Me._APELLIDOS = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, true, "APELLIDOS")
            Me.ReportPropertyChanged("APELLIDOS")
        End Set
    End Property
    Private _APELLIDOS As Global.System.String

    ''' <summary>
    ''' The SetValidValue overload for Nullable(Of DateTime) takes no isNullable flag, so Nothing
    ''' goes straight into the field.
    ''' </summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property FECHANACIMIENTO() As Global.System.Nullable(Of Global.System.DateTime)
        Get
            Return Me._FECHANACIMIENTO
        End Get
        Set
            Me.ReportPropertyChanging("FECHANACIMIENTO")
            Me._FECHANACIMIENTO = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "FECHANACIMIENTO")
            Me.ReportPropertyChanged("FECHANACIMIENTO")
        End Set
    End Property
    Private _FECHANACIMIENTO As Global.System.Nullable(Of Global.System.DateTime)

    ''' <summary>
    ''' Plain nullable integer stored in this object. The navigation properties below resolve
    ''' related rows through the RelationshipManager, not by reading this field.
    ''' </summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property IDPARENTESCO() As Global.System.Nullable(Of Global.System.Int32)
        Get
            Return Me._IDPARENTESCO
        End Get
        Set
            Me.ReportPropertyChanging("IDPARENTESCO")
            Me._IDPARENTESCO = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "IDPARENTESCO")
            Me.ReportPropertyChanged("IDPARENTESCO")
        End Set
    End Property
    Private _IDPARENTESCO As Global.System.Nullable(Of Global.System.Int32)

    ''' <summary>
    ''' Nullable integer handled like IDPARENTESCO. The PERSONAS navigation property does not read
    ''' this field.
    ''' </summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property IDPERSONA() As Global.System.Nullable(Of Global.System.Int32)
        Get
            Return Me._IDPERSONA
        End Get
        Set
            Me.ReportPropertyChanging("IDPERSONA")
            Me._IDPERSONA = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "IDPERSONA")
            Me.ReportPropertyChanged("IDPERSONA")
        End Set
    End Property
    Private _IDPERSONA As Global.System.Nullable(Of Global.System.Int32)

    ''' <summary>
    ''' Three states: True, False and Nothing. In a VB If test Nothing behaves as False, so code
    ''' that must tell an unknown value from False has to check HasValue.
    ''' </summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ACTIVO() As Global.System.Nullable(Of Global.System.Boolean)
        Get
            Return Me._ACTIVO
        End Get
        Set
            Me.ReportPropertyChanging("ACTIVO")
            Me._ACTIVO = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "ACTIVO")
            Me.ReportPropertyChanged("ACTIVO")
        End Set
    End Property
    Private _ACTIVO As Global.System.Nullable(Of Global.System.Boolean)

    ''' <summary>
    ''' Nullable start date.
    ''' </summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property FECHAINICIO() As Global.System.Nullable(Of Global.System.DateTime)
        Get
            Return Me._FECHAINICIO
        End Get
        Set
            Me.ReportPropertyChanging("FECHAINICIO")
            Me._FECHAINICIO = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "FECHAINICIO")
            Me.ReportPropertyChanged("FECHAINICIO")
        End Set
    End Property
    Private _FECHAINICIO As Global.System.Nullable(Of Global.System.DateTime)

    ''' <summary>
    ''' Nullable end date. This class enforces no order between the two dates, so a FECHAFIN earlier
    ''' than FECHAINICIO is stored without complaint.
    ''' </summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property FECHAFIN() As Global.System.Nullable(Of Global.System.DateTime)
        Get
            Return Me._FECHAFIN
        End Get
        Set
            Me.ReportPropertyChanging("FECHAFIN")
            Me._FECHAFIN = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "FECHAFIN")
            Me.ReportPropertyChanged("FECHAFIN")
        End Set
    End Property
    Private _FECHAFIN As Global.System.Nullable(Of Global.System.DateTime)

    ''' <summary>
    ''' Nullable integer with the same store-and-notify setter as the other columns.
    ''' </summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property IDDISCAPACIDAD() As Global.System.Nullable(Of Global.System.Int32)
        Get
            Return Me._IDDISCAPACIDAD
        End Get
        Set
            Me.ReportPropertyChanging("IDDISCAPACIDAD")
            Me._IDDISCAPACIDAD = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "IDDISCAPACIDAD")
            Me.ReportPropertyChanged("IDDISCAPACIDAD")
        End Set
    End Property
    Private _IDDISCAPACIDAD As Global.System.Nullable(Of Global.System.Int32)

    ''' <summary>
    ''' Nullable Boolean; as with ACTIVO, Nothing reads as False in an If test.
    ''' </summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ENTEROIRPF() As Global.System.Nullable(Of Global.System.Boolean)
        Get
            Return Me._ENTEROIRPF
        End Get
        Set
            Me.ReportPropertyChanging("ENTEROIRPF")
            Me._ENTEROIRPF = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "ENTEROIRPF")
            Me.ReportPropertyChanged("ENTEROIRPF")
        End Set
    End Property
    Private _ENTEROIRPF As Global.System.Nullable(Of Global.System.Boolean)

    ''' <summary>
    ''' Nullable Boolean with the same three-state behaviour as ACTIVO.
    ''' </summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property MOVILIDADREDUCIDA() As Global.System.Nullable(Of Global.System.Boolean)
        Get
            Return Me._MOVILIDADREDUCIDA
        End Get
        Set
            Me.ReportPropertyChanging("MOVILIDADREDUCIDA")
            Me._MOVILIDADREDUCIDA = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "MOVILIDADREDUCIDA")
            Me.ReportPropertyChanged("MOVILIDADREDUCIDA")
        End Set
    End Property
    Private _MOVILIDADREDUCIDA As Global.System.Nullable(Of Global.System.Boolean)

    #End Region
    #Region "Navigation Properties"

    ''' <summary>
    ''' Single ENUMERACIONES row over relationship Model.FAMILIA_FK_01. The getter returns the
    ''' reference's Value, which is Nothing when the reference holds no entity. XmlIgnore and
    ''' SoapIgnore stop the XML and SOAP serializers from following the graph, while DataMember
    ''' keeps it in DataContract serialization.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlIgnoreAttribute(),  _
     Global.System.Xml.Serialization.SoapIgnoreAttribute(),  _
     Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("Model", "FAMILIA_FK_01", "ENUMERACIONES")>  _
    Public Property ENUMERACIONES() As ENUMERACIONES
        Get
            ' The interface cast reaches the RelationshipManager. The relationship name and role
            ' name together pick which of the several references below is used.
            Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.FAMILIA_FK_01", "ENUMERACIONES").Value
        End Get
        Set
            ' Assigning an entity links it over FAMILIA_FK_01, and assigning Nothing clears the
            ' link.
            CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.FAMILIA_FK_01", "ENUMERACIONES").Value = value
        End Set
    End Property

    ''' <summary>
    ''' Exposes the EntityReference itself so callers can Load it, check IsLoaded or use its
    ''' EntityKey. Browsable false hides it from designers and property grids.
    ''' </summary>
    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ENUMERACIONESReference() As Global.System.Data.Entity.Core.Objects.DataClasses.EntityReference(Of ENUMERACIONES)
        Get
            Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.FAMILIA_FK_01", "ENUMERACIONES")
        End Get
        Set
            ' A Nothing value is ignored silently and the existing reference stays in place. Only
            ' a real reference is handed to InitializeRelatedReference.
            If (Not (value) Is Nothing) Then
                CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ENUMERACIONES)("Model.FAMILIA_FK_01", "ENUMERACIONES", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' A second, separate relationship, FAMILIA_FK1, to the same target type and role name. Only
    ''' the relationship name tells the two apart, so ENUMERACIONES and ENUMERACIONES1 can point to
    ''' different rows, and changing one leaves the other alone.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlIgnoreAttribute(),  _
     Global.System.Xml.Serialization.SoapIgnoreAttribute(),  _
     Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("Model", "FAMILIA_FK1", "ENUMERACIONES")>  _
    Public Property ENUMERACIONES1() As ENUMERACIONES
        Get
            Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.FAMILIA_FK1", "ENUMERACIONES").Value
        End Get
        Set
            CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.FAMILIA_FK1", "ENUMERACIONES").Value = value
        End Set
    End Property

    ''' <summary>
    ''' Reference object for FAMILIA_FK1, with the same Nothing-ignoring setter as
    ''' ENUMERACIONESReference.
    ''' </summary>
    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ENUMERACIONES1Reference() As Global.System.Data.Entity.Core.Objects.DataClasses.EntityReference(Of ENUMERACIONES)
        Get
            Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.FAMILIA_FK1", "ENUMERACIONES")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ENUMERACIONES)("Model.FAMILIA_FK1", "ENUMERACIONES", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Single PERSONAS row over Model.FAMILIA_FK_02, read and written through the reference's Value
    ''' in the same way as ENUMERACIONES.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlIgnoreAttribute(),  _
     Global.System.Xml.Serialization.SoapIgnoreAttribute(),  _
     Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("Model", "FAMILIA_FK_02", "PERSONAS")>  _
    Public Property PERSONAS() As PERSONAS
        Get
            Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERSONAS)("Model.FAMILIA_FK_02", "PERSONAS").Value
        End Get
        Set
            CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERSONAS)("Model.FAMILIA_FK_02", "PERSONAS").Value = value
        End Set
    End Property

    ''' <summary>
    ''' Reference object for FAMILIA_FK_02. Its setter also ignores Nothing.
    ''' </summary>
    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property PERSONASReference() As Global.System.Data.Entity.Core.Objects.DataClasses.EntityReference(Of PERSONAS)
        Get
            Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERSONAS)("Model.FAMILIA_FK_02", "PERSONAS")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of PERSONAS)("Model.FAMILIA_FK_02", "PERSONAS", value)
            End If
        End Set
    End Property

    #End Region

End Class
