' Defines four Entity Framework ObjectContext entity classes, mapped to the SALAS, SERVICIOS,
' SESIONES and SITUACION entity types of the Model conceptual namespace. Each class derives from
' EntityObject, so the context tracks its changes. Every scalar setter runs the same sequence: a
' partial Changing hook, ReportPropertyChanging, SetValidValue, ReportPropertyChanged, then a
' partial Changed hook, which keeps change tracking and property-change events in step. Navigation
' properties keep no fields of their own; they read and write related entities through the
' RelationshipManager, using a relationship name and a target role. SESIONES also adds unmapped
' read-only text derived from its start time and two aliases for its enumeration references.
Imports System
Imports System.Data.Entity.Core.Objects
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Data.Entity.Core.EntityClient
Imports System.ComponentModel
Imports System.Xml.Serialization
Imports System.Runtime.Serialization

<Serializable()> _
<EdmEntityTypeAttribute(NamespaceName:="Model", Name:="SALAS")> _
<DataContractAttribute(IsReference:=True)> _
Partial Public Class SALAS
    Inherits EntityObject
    
    #Region "Factory Method"
    
    ''' <summary>
    ''' Create a new SALAS object.
    ''' </summary>
    ''' <param name="iDSALA">Initial value of IDSALA.</param>
    Public Shared Function CreateSALAS(iDSALA As Integer) As SALAS
        ' A new instance starts with _IDSALA at 0. Passing 0 therefore leaves the key at 0 and
        ' raises no notifications, because the setter's guard sees no change; any other value goes
        ' through the full tracked setter. Only the key is set here; every other scalar of SALAS
        ' is nullable and starts as Nothing.
        Dim salaSALAS As New SALAS()
        salaSALAS.IDSALA = iDSALA
        Return salaSALAS
    End Function

    #End Region

    #Region "Primitive Properties"
    
    ''' <summary>
    ''' There are no comments for Property IDSALA in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property IDSALA As Integer
        Get
            Return _IDSALA
        End Get
        Set
            ' The inequality guard makes reassigning the current key a no-op with no events or
            ' hooks. The change tracker rejects key changes on entities it already tracks as
            ' unchanged or modified, so key changes only work before the entity is attached.
            If (_IDSALA <> Value) Then
                ' OnIDSALAChanging receives the new value before anything changes, and
                ' OnIDSALAChanged runs after the tracker has been notified. Both are empty partial
                ' declarations here, so another part of this partial class can add checks or side
                ' effects at exactly these two points.
                OnIDSALAChanging(Value)
                ReportPropertyChanging("IDSALA")
                ' For value types SetValidValue returns the value unchanged; the call keeps the
                ' same pattern as the nullable string setters.
                _IDSALA = StructuralObject.SetValidValue(Value, "IDSALA")
                ReportPropertyChanged("IDSALA")
                OnIDSALAChanged()
            End If
        End Set
    End Property
    ''' <summary>
    ''' Backing field that the getter reads directly. Writing it from anywhere other than the
    ''' property bypasses ReportPropertyChanging and ReportPropertyChanged, so the context would not
    ''' see the change.
    ''' </summary>
    Private _IDSALA As Integer
    Partial Private Sub OnIDSALAChanging(value As Integer)
    End Sub
    Partial Private Sub OnIDSALAChanged()
    End Sub
    
    ''' <summary>
    ''' There are no comments for Property DENOMINACION in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property DENOMINACION As String
        Get
            Return _DENOMINACION
        End Get
        Set
            ' Unlike the key setter, this setter has no equality guard. Assigning the current
            ' value still raises both notifications and both partial hooks, and the tracker can
            ' mark the property as modified.
            OnDENOMINACIONChanging(Value)
            ReportPropertyChanging("DENOMINACION")
            ' The True argument declares the string nullable, so Nothing is stored as is. With
            ' False, SetValidValue would throw a ConstraintException when given Nothing.
            _DENOMINACION = StructuralObject.SetValidValue(Value, True, "DENOMINACION")
            ReportPropertyChanged("DENOMINACION")
            OnDENOMINACIONChanged()
        End Set
    End Property
    Private _DENOMINACION As String
    Partial Private Sub OnDENOMINACIONChanging(value As String)
    End Sub
    Partial Private Sub OnDENOMINACIONChanged()
    End Sub
    
    ''' <summary>
    ''' There are no comments for Property IDUBICACION in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property IDUBICACION As Global.System.Nullable(Of Integer)
        Get
            Return _IDUBICACION
        End Get
        Set
            OnIDUBICACIONChanging(Value)
            ReportPropertyChanging("IDUBICACION")
            ' Nothing is a valid value for this Nullable(Of Integer) and passes through
            ' SetValidValue unchanged.
            _IDUBICACION = StructuralObject.SetValidValue(Value, "IDUBICACION")
            ReportPropertyChanged("IDUBICACION")
            OnIDUBICACIONChanged()
        End Set
    End Property
    Private _IDUBICACION As Global.System.Nullable(Of Integer)
    Partial Private Sub OnIDUBICACIONChanging(value As Global.System.Nullable(Of Integer))
    End Sub
    Partial Private Sub OnIDUBICACIONChanged()
    End Sub
    
    ''' <summary>
    ''' There are no comments for Property NUMEROPLAZAS in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property NUMEROPLAZAS As Global.System.Nullable(Of Integer)
        Get
            Return _NUMEROPLAZAS
        End Get
        Set
            OnNUMEROPLAZASChanging(Value)
            ReportPropertyChanging("NUMEROPLAZAS")
            ' Same unguarded pattern as the other nullable integers: every assignment, even of the
            ' current value, notifies the tracker.
            _NUMEROPLAZAS = StructuralObject.SetValidValue(Value, "NUMEROPLAZAS")
            ReportPropertyChanged("NUMEROPLAZAS")
            OnNUMEROPLAZASChanged()
        End Set
    End Property
    Private _NUMEROPLAZAS As Global.System.Nullable(Of Integer)
    Partial Private Sub OnNUMEROPLAZASChanging(value As Global.System.Nullable(Of Integer))
    End Sub
    Partial Private Sub OnNUMEROPLAZASChanged()
    End Sub
    
    ''' <summary>
    ''' There are no comments for Property NUMEROORDENADORES in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property NUMEROORDENADORES As Global.System.Nullable(Of Integer)
        Get
            Return _NUMEROORDENADORES
        End Get
        Set
            OnNUMEROORDENADORESChanging(Value)
            ReportPropertyChanging("NUMEROORDENADORES")
            _NUMEROORDENADORES = StructuralObject.SetValidValue(Value, "NUMEROORDENADORES")
            ReportPropertyChanged("NUMEROORDENADORES")
            OnNUMEROORDENADORESChanged()
        End Set
    End Property
    Private _NUMEROORDENADORES As Global.System.Nullable(Of Integer)
    Partial Private Sub OnNUMEROORDENADORESChanging(value As Global.System.Nullable(Of Integer))
    End Sub
    Partial Private Sub OnNUMEROORDENADORESChanged()
    End Sub

    #End Region

    #Region "Navigation Properties"
    
    ''' <summary>
    ''' There are no comments for CURSOS in the schema.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("Model", "CURSOS_FK2", "CURSOS")> _
    Public Property CURSOS As EntityCollection(Of CURSOS)
        Get
            ' Each read asks the RelationshipManager for the collection of relationship
            ' Model.CURSOS_FK2 with target role CURSOS. Adding entities to it or removing them
            ' from it is tracked as a relationship change, not as a change to a scalar.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of CURSOS)("Model.CURSOS_FK2", "CURSOS")
        End Get
        Set
            ' Nothing is ignored, so the existing collection stays in place. A non-null collection
            ' is attached through InitializeRelatedCollection; DataContract deserialization
            ' assigns through this setter because the property is a DataMember.
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of CURSOS)("Model.CURSOS_FK2", "CURSOS", value)
            End If
        End Set
    End Property

    
    ''' <summary>
    ''' There are no comments for ENUMERACIONES in the schema.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("Model", "SALAS_FK1", "ENUMERACIONES")> _
    Public Property ENUMERACIONES As ENUMERACIONES
        Get
            ' Returns the entity at the other end of Model.SALAS_FK1, or Nothing when the
            ' reference holds no related entity.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.SALAS_FK1", "ENUMERACIONES").Value
        End Get
        Set
            ' Assigning an entity sets the related end. Assigning Nothing removes the
            ' relationship, whereas the Reference setter below ignores Nothing.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.SALAS_FK1", "ENUMERACIONES").Value = value
        End Set
    End Property
    
    ''' <summary>
    ''' Exposes the EntityReference itself rather than its Value. Browsable False hides it from
    ''' designer property grids, while DataMember keeps it in DataContract serialization.
    ''' </summary>
    <BrowsableAttribute(False), DataMemberAttribute()> _
    Public Property ENUMERACIONESReference As EntityReference(Of ENUMERACIONES)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.SALAS_FK1", "ENUMERACIONES")
        End Get
        Set
            ' As with the collection setter, Nothing is ignored and a non-null reference is
            ' attached through InitializeRelatedReference.
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ENUMERACIONES)("Model.SALAS_FK1", "ENUMERACIONES", value)
            End If
        End Set
    End Property

    #End Region

End Class

<Serializable()> _
<EdmEntityTypeAttribute(NamespaceName:="Model", Name:="SERVICIOS")> _
<DataContractAttribute(IsReference:=True)> _
Partial Public Class SERVICIOS
    Inherits EntityObject
    
    #Region "Factory Method"
    
    ''' <summary>
    ''' Create a new SERVICIOS object.
    ''' </summary>
    ''' <param name="iDSERVICIO">Initial value of IDSERVICIO.</param>
    ''' <param name="aCTIVO">Initial value of ACTIVO.</param>
    Public Shared Function CreateSERVICIOS(iDSERVICIO As Integer, aCTIVO As Boolean) As SERVICIOS
        ' ACTIVO is the only non-key scalar of SERVICIOS declared non-nullable, which is why it is
        ' the one extra argument. Its setter has no guard, so setting it always raises
        ' notifications, while a key of 0 raises none.
        Dim servicioSERVICIOS As New SERVICIOS()
        servicioSERVICIOS.IDSERVICIO = iDSERVICIO
        servicioSERVICIOS.ACTIVO = aCTIVO
        Return servicioSERVICIOS
    End Function

    #End Region

    #Region "Primitive Properties"
    
    ''' <summary>
    ''' There are no comments for Property IDSERVICIO in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property IDSERVICIO As Integer
        Get
            Return _IDSERVICIO
        End Get
        Set
            ' Same key guard as the other entities: an equal value skips both hooks and both
            ' notifications.
            If (_IDSERVICIO <> Value) Then
                OnIDSERVICIOChanging(Value)
                ReportPropertyChanging("IDSERVICIO")
                _IDSERVICIO = StructuralObject.SetValidValue(Value, "IDSERVICIO")
                ReportPropertyChanged("IDSERVICIO")
                OnIDSERVICIOChanged()
            End If
        End Set
    End Property
    Private _IDSERVICIO As Integer
    Partial Private Sub OnIDSERVICIOChanging(value As Integer)
    End Sub
    Partial Private Sub OnIDSERVICIOChanged()
    End Sub
    
    ''' <summary>
    ''' There are no comments for Property DESCRIPCION in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property DESCRIPCION As String
        Get
            Return _DESCRIPCION
        End Get
        Set
            OnDESCRIPCIONChanging(Value)
            ReportPropertyChanging("DESCRIPCION")
            ' True allows Nothing, so a service without a description is stored with a null
            ' DESCRIPCION.
            _DESCRIPCION = StructuralObject.SetValidValue(Value, True, "DESCRIPCION")
            ReportPropertyChanged("DESCRIPCION")
            OnDESCRIPCIONChanged()
        End Set
    End Property
    Private _DESCRIPCION As String
    Partial Private Sub OnDESCRIPCIONChanging(value As String)
    End Sub
    Partial Private Sub OnDESCRIPCIONChanged()
    End Sub
    
    ''' <summary>
    ''' There are no comments for Property ORDEN in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property ORDEN As Global.System.Nullable(Of Integer)
        Get
            Return _ORDEN
        End Get
        Set
            OnORDENChanging(Value)
            ReportPropertyChanging("ORDEN")
            ' ORDEN is a nullable integer, so Nothing is kept as is and no default order is filled
            ' in.
            _ORDEN = StructuralObject.SetValidValue(Value, "ORDEN")
            ReportPropertyChanged("ORDEN")
            OnORDENChanged()
        End Set
    End Property
    Private _ORDEN As Global.System.Nullable(Of Integer)
    Partial Private Sub OnORDENChanging(value As Global.System.Nullable(Of Integer))
    End Sub
    Partial Private Sub OnORDENChanged()
    End Sub
    
    ''' <summary>
    ''' There are no comments for Property ACTIVO in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property ACTIVO As Boolean
        Get
            Return _ACTIVO
        End Get
        Set
            ' ACTIVO is a plain Boolean, so it can only hold True or False. On a new instance it
            ' is False until CreateSERVICIOS or a caller sets it.
            OnACTIVOChanging(Value)
            ReportPropertyChanging("ACTIVO")
            _ACTIVO = StructuralObject.SetValidValue(Value, "ACTIVO")
            ReportPropertyChanged("ACTIVO")
            OnACTIVOChanged()
        End Set
    End Property
    Private _ACTIVO As Boolean
    Partial Private Sub OnACTIVOChanging(value As Boolean)
    End Sub
    Partial Private Sub OnACTIVOChanged()
    End Sub

    #End Region

    #Region "Navigation Properties"
    
    ''' <summary>
    ''' There are no comments for PUESTOS in the schema.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("Model", "PUESTOS_FK7", "PUESTOS")> _
    Public Property PUESTOS As EntityCollection(Of PUESTOS)
        Get
            ' Each read returns the collection for relationship Model.PUESTOS_FK7 with role
            ' PUESTOS; the class keeps no separate list.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of PUESTOS)("Model.PUESTOS_FK7", "PUESTOS")
        End Get
        Set
            ' Nothing is ignored; a non-null collection, typically one supplied by
            ' deserialization, is attached as the related end.
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of PUESTOS)("Model.PUESTOS_FK7", "PUESTOS", value)
            End If
        End Set
    End Property

    
    ''' <summary>
    ''' There are no comments for VIDA_ADMINISTRATIVA in the schema.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("Model", "VIDA_ADMINISTRATIVA_FK_8", "VIDA_ADMINISTRATIVA")> _
    Public Property VIDA_ADMINISTRATIVA As EntityCollection(Of VIDA_ADMINISTRATIVA)
        Get
            ' Each read returns the related collection for Model.VIDA_ADMINISTRATIVA_FK_8; the
            ' role name matches the entity type name.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of VIDA_ADMINISTRATIVA)("Model.VIDA_ADMINISTRATIVA_FK_8", "VIDA_ADMINISTRATIVA")
        End Get
        Set
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of VIDA_ADMINISTRATIVA)("Model.VIDA_ADMINISTRATIVA_FK_8", "VIDA_ADMINISTRATIVA", value)
            End If
        End Set
    End Property

    #End Region

End Class

<Serializable()> _
<EdmEntityTypeAttribute(NamespaceName:="Model", Name:="SESIONES")> _
<DataContractAttribute(IsReference:=True)> _
Partial Public Class SESIONES
    Inherits EntityObject
    
    #Region "Factory Method"
    
    ''' <summary>
    ''' Create a new SESIONES object.
    ''' </summary>
    ''' <param name="iDSESION">Initial value of IDSESION.</param>
    Public Shared Function CreateSESIONES(iDSESION As Integer) As SESIONES
        ' As in the other factories, only the key is set; the description, start time and both
        ' integer columns of SESIONES stay Nothing.
        Dim sesioneSESIONES As New SESIONES()
        sesioneSESIONES.IDSESION = iDSESION
        Return sesioneSESIONES
    End Function

    #End Region

    #Region "Primitive Properties"
    
    ''' <summary>
    ''' There are no comments for Property IDSESION in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property IDSESION As Integer
        Get
            Return _IDSESION
        End Get
        Set
            ' Same key guard as the other entities; the key can only change before the context
            ' tracks the entity as unchanged or modified.
            If (_IDSESION <> Value) Then
                OnIDSESIONChanging(Value)
                ReportPropertyChanging("IDSESION")
                _IDSESION = StructuralObject.SetValidValue(Value, "IDSESION")
                ReportPropertyChanged("IDSESION")
                OnIDSESIONChanged()
            End If
        End Set
    End Property
    Private _IDSESION As Integer
    Partial Private Sub OnIDSESIONChanging(value As Integer)
    End Sub
    Partial Private Sub OnIDSESIONChanged()
    End Sub
    
    ''' <summary>
    ''' There are no comments for Property DESCRIPCION in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property DESCRIPCION As String
        Get
            Return _DESCRIPCION
        End Get
        Set
            OnDESCRIPCIONChanging(Value)
            ReportPropertyChanging("DESCRIPCION")
            ' True permits Nothing for the description.
            _DESCRIPCION = StructuralObject.SetValidValue(Value, True, "DESCRIPCION")
            ReportPropertyChanged("DESCRIPCION")
            OnDESCRIPCIONChanged()
        End Set
    End Property
    Private _DESCRIPCION As String
    Partial Private Sub OnDESCRIPCIONChanging(value As String)
    End Sub
    Partial Private Sub OnDESCRIPCIONChanged()
    End Sub
    
    ''' <summary>
    ''' There are no comments for Property FECHAHORAINICIO in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property FECHAHORAINICIO As Global.System.Nullable(Of Date)
        Get
            Return _FECHAHORAINICIO
        End Get
        Set
            OnFECHAHORAINICIOChanging(Value)
            ReportPropertyChanging("FECHAHORAINICIO")
            ' Every derived text property further down reads this value on each access and returns
            ' an empty result when it is Nothing. Those properties are not EDM members, so
            ' assigning here raises PropertyChanged only for FECHAHORAINICIO and not for them.
            _FECHAHORAINICIO = StructuralObject.SetValidValue(Value, "FECHAHORAINICIO")
            ReportPropertyChanged("FECHAHORAINICIO")
            OnFECHAHORAINICIOChanged()
        End Set
    End Property
    Private _FECHAHORAINICIO As Global.System.Nullable(Of Date)
    Partial Private Sub OnFECHAHORAINICIOChanging(value As Global.System.Nullable(Of Date))
    End Sub
    Partial Private Sub OnFECHAHORAINICIOChanged()
    End Sub
    
    ''' <summary>
    ''' There are no comments for Property IDTIPO in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property IDTIPO As Global.System.Nullable(Of Integer)
        Get
            Return _IDTIPO
        End Get
        Set
            OnIDTIPOChanging(Value)
            ReportPropertyChanging("IDTIPO")
            ' IDTIPO is stored as a plain nullable integer, and assigning it does not touch either
            ' ENUMERACIONES reference.
            _IDTIPO = StructuralObject.SetValidValue(Value, "IDTIPO")
            ReportPropertyChanged("IDTIPO")
            OnIDTIPOChanged()
        End Set
    End Property
    Private _IDTIPO As Global.System.Nullable(Of Integer)
    Partial Private Sub OnIDTIPOChanging(value As Global.System.Nullable(Of Integer))
    End Sub
    Partial Private Sub OnIDTIPOChanged()
    End Sub
    
    ''' <summary>
    ''' There are no comments for Property IDTURNO in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property IDTURNO As Global.System.Nullable(Of Integer)
        Get
            Return _IDTURNO
        End Get
        Set
            OnIDTURNOChanging(Value)
            ReportPropertyChanging("IDTURNO")
            ' IDTURNO, like IDTIPO, is an independent nullable scalar, and its setter leaves the
            ' navigation references unchanged.
            _IDTURNO = StructuralObject.SetValidValue(Value, "IDTURNO")
            ReportPropertyChanged("IDTURNO")
            OnIDTURNOChanged()
        End Set
    End Property
    Private _IDTURNO As Global.System.Nullable(Of Integer)
    Partial Private Sub OnIDTURNOChanging(value As Global.System.Nullable(Of Integer))
    End Sub
    Partial Private Sub OnIDTURNOChanged()
    End Sub

    #End Region

    #Region "Navigation Properties"
    
    ''' <summary>
    ''' There are no comments for ASISTENCIASSESIONES in the schema.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("Model", "ASISTENCIASSESIONES_FK_03", "ASISTENCIASSESIONES")> _
    Public Property ASISTENCIASSESIONES As EntityCollection(Of ASISTENCIASSESIONES)
        Get
            ' Each read returns the collection for Model.ASISTENCIASSESIONES_FK_03.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ASISTENCIASSESIONES)("Model.ASISTENCIASSESIONES_FK_03", "ASISTENCIASSESIONES")
        End Get
        Set
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ASISTENCIASSESIONES)("Model.ASISTENCIASSESIONES_FK_03", "ASISTENCIASSESIONES", value)
            End If
        End Set
    End Property

    
    ''' <summary>
    ''' There are no comments for ENUMERACIONES in the schema.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("Model", "SESIONES_FK_01", "ENUMERACIONES")> _
    Public Property ENUMERACIONES As ENUMERACIONES
        Get
            ' Both ENUMERACIONES and ENUMERACIONES1 target the ENUMERACIONES type, but through
            ' different relationships, so each holds its own related entity.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.SESIONES_FK_01", "ENUMERACIONES").Value
        End Get
        Set
            ' Assigning Nothing clears only the SESIONES_FK_01 relationship.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.SESIONES_FK_01", "ENUMERACIONES").Value = value
        End Set
    End Property
    
    <BrowsableAttribute(False), DataMemberAttribute()> _
    Public Property ENUMERACIONESReference As EntityReference(Of ENUMERACIONES)
        Get
            ' Reference object for SESIONES_FK_01, hidden from designers but still serialized as a
            ' DataMember.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.SESIONES_FK_01", "ENUMERACIONES")
        End Get
        Set
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ENUMERACIONES)("Model.SESIONES_FK_01", "ENUMERACIONES", value)
            End If
        End Set
    End Property

    
    ''' <summary>
    ''' There are no comments for ENUMERACIONES1 in the schema.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("Model", "SESIONES_FK_02", "ENUMERACIONES")> _
    Public Property ENUMERACIONES1 As ENUMERACIONES
        Get
            ' Reads through Model.SESIONES_FK_02. Setting it leaves the SESIONES_FK_01 reference
            ' unchanged, even when both end up pointing to the same enumeration row.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.SESIONES_FK_02", "ENUMERACIONES").Value
        End Get
        Set
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.SESIONES_FK_02", "ENUMERACIONES").Value = value
        End Set
    End Property
    
    <BrowsableAttribute(False), DataMemberAttribute()> _
    Public Property ENUMERACIONES1Reference As EntityReference(Of ENUMERACIONES)
        Get
            ' Reference object for SESIONES_FK_02.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.SESIONES_FK_02", "ENUMERACIONES")
        End Get
        Set
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ENUMERACIONES)("Model.SESIONES_FK_02", "ENUMERACIONES", value)
            End If
        End Set
    End Property

    #End Region

    ''' <summary>
    ''' Only the month is padded. Month 3 becomes "03", so the text is the unpadded year digits, a
    ''' hyphen, then "03". The property has no EDM or DataMember attribute, so it is neither mapped
    ''' nor included in DataContract serialization, and it is recomputed on every read.
    ''' </summary>
    Public ReadOnly Property AÑOMES() As String
        Get
            ' With no start time the result is the empty string, not Nothing.
            If Me.FECHAHORAINICIO.HasValue Then
                Return Me.FECHAHORAINICIO.Value.Year.ToString & "-" & Me.FECHAHORAINICIO.Value.Month.ToString.PadLeft(2, "0"c)
            Else
                Return ""
            End If
        End Get
    End Property

    Public ReadOnly Property AÑO() As String
        Get
            If Me.FECHAHORAINICIO.HasValue Then
                ' The year is not padded; its length is simply the number of digits in the Year
                ' value.
                Return Me.FECHAHORAINICIO.Value.Year.ToString
            Else
                Return ""
            End If
        End Get
    End Property

    Public ReadOnly Property MES() As String
        Get
            If Me.FECHAHORAINICIO.HasValue Then
                ' PadLeft(2, "0"c) turns months 1 to 9 into "01" to "09" and leaves 10 to 12
                ' unchanged.
                Return Me.FECHAHORAINICIO.Value.Month.ToString.PadLeft(2, "0"c)
            Else
                Return ""
            End If
        End Get
    End Property

    Public ReadOnly Property DIA() As String
        Get
            If Me.FECHAHORAINICIO.HasValue Then
                ' Day 7 becomes "07", while day 15 stays "15", so the result is always two
                ' characters.
                Return Me.FECHAHORAINICIO.Value.Day.ToString.PadLeft(2, "0"c)
            Else
                Return ""
            End If
        End Get
    End Property

    Public ReadOnly Property NOMBREMES() As String
        Get
            ' Without a start time this property returns Nothing, whereas the other derived
            ' properties return the empty string, so callers need to handle both.
            If Me.FECHAHORAINICIO.HasValue Then
                ' Each month maps to its two-digit number, a hyphen and the Spanish month name.
                ' The numeric prefix makes ordinary string order match month order, so
                ' "02-Febrero" sorts before "10-Octubre".
                Select Case Me.FECHAHORAINICIO.Value.Month
                    Case 1
                        Return "01-Enero"
                    Case 2
                        Return "02-Febrero"
                    Case 3
                        Return "03-Marzo"
                    Case 4
                        Return "04-Abril"
                    Case 5
                        Return "05-Mayo"
                    Case 6
                        Return "06-Junio"
                    Case 7
                        Return "07-Julio"
                    Case 8
                        Return "08-Agosto"
                    Case 9
                        Return "09-Septiembre"
                    Case 10
                        Return "10-Octubre"
                    Case 11
                        Return "11-Noviembre"
                    Case 12
                        Return "12-Diciembre"
                    Case Else
                        Return ""
                End Select
            Else
                Return Nothing
            End If
        End Get
    End Property

    ''' <summary>
    ''' Alias that reads and writes the same reference as ENUMERACIONES (Model.SESIONES_FK_01), so
    ''' assigning Nothing here also clears that relationship. It adds no mapped or serialized member
    ''' of its own.
    ''' </summary>
    Public Property TIPOSESION As ENUMERACIONES
        Get
            Return Me.ENUMERACIONES
        End Get
        Set(value As ENUMERACIONES)
            Me.ENUMERACIONES = value
        End Set
    End Property

    ''' <summary>
    ''' Alias of ENUMERACIONES1 (Model.SESIONES_FK_02), with the same behaviour as TIPOSESION but
    ''' for the second relationship.
    ''' </summary>
    Public Property TIPOTURNO As ENUMERACIONES
        Get
            Return ENUMERACIONES1
        End Get
        Set(value As ENUMERACIONES)
            ENUMERACIONES1 = value
        End Set
    End Property

End Class

<Serializable()> _
<EdmEntityTypeAttribute(NamespaceName:="Model", Name:="SITUACION")> _
<DataContractAttribute(IsReference:=True)> _
Partial Public Class SITUACION
    Inherits EntityObject
    
    #Region "Factory Method"
    
    ''' <summary>
    ''' Create a new SITUACION object.
    ''' </summary>
    ''' <param name="iDSITUACION">Initial value of IDSITUACION.</param>
    Public Shared Function CreateSITUACION(iDSITUACION As Integer) As SITUACION
        ' Only the key is set; the code, literal and active flag of SITUACION all start as
        ' Nothing.
        Dim situacionSITUACION As New SITUACION()
        situacionSITUACION.IDSITUACION = iDSITUACION
        Return situacionSITUACION
    End Function

    #End Region

    #Region "Primitive Properties"
    
    ''' <summary>
    ''' There are no comments for Property IDSITUACION in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property IDSITUACION As Integer
        Get
            Return _IDSITUACION
        End Get
        Set
            ' Same key guard: reassigning an equal value is silently skipped.
            If (_IDSITUACION <> Value) Then
                OnIDSITUACIONChanging(Value)
                ReportPropertyChanging("IDSITUACION")
                _IDSITUACION = StructuralObject.SetValidValue(Value, "IDSITUACION")
                ReportPropertyChanged("IDSITUACION")
                OnIDSITUACIONChanged()
            End If
        End Set
    End Property
    Private _IDSITUACION As Integer
    Partial Private Sub OnIDSITUACIONChanging(value As Integer)
    End Sub
    Partial Private Sub OnIDSITUACIONChanged()
    End Sub
    
    ''' <summary>
    ''' There are no comments for Property CLAVE_SITUACION in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property CLAVE_SITUACION As String
        Get
            Return _CLAVE_SITUACION
        End Get
        Set
            OnCLAVE_SITUACIONChanging(Value)
            ReportPropertyChanging("CLAVE_SITUACION")
            ' True lets CLAVE_SITUACION hold Nothing.
            _CLAVE_SITUACION = StructuralObject.SetValidValue(Value, True, "CLAVE_SITUACION")
            ReportPropertyChanged("CLAVE_SITUACION")
            OnCLAVE_SITUACIONChanged()
        End Set
    End Property
    Private _CLAVE_SITUACION As String
    Partial Private Sub OnCLAVE_SITUACIONChanging(value As String)
    End Sub
    Partial Private Sub OnCLAVE_SITUACIONChanged()
    End Sub
    
    ''' <summary>
    ''' There are no comments for Property LITERAL_SITUACION in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property LITERAL_SITUACION As String
        Get
            Return _LITERAL_SITUACION
        End Get
        Set
            OnLITERAL_SITUACIONChanging(Value)
            ReportPropertyChanging("LITERAL_SITUACION")
            ' True lets LITERAL_SITUACION hold Nothing.
            _LITERAL_SITUACION = StructuralObject.SetValidValue(Value, True, "LITERAL_SITUACION")
            ReportPropertyChanged("LITERAL_SITUACION")
            OnLITERAL_SITUACIONChanged()
        End Set
    End Property
    Private _LITERAL_SITUACION As String
    Partial Private Sub OnLITERAL_SITUACIONChanging(value As String)
    End Sub
    Partial Private Sub OnLITERAL_SITUACIONChanged()
    End Sub
    
    ''' <summary>
    ''' There are no comments for Property ACTIVO_SITUACION in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property ACTIVO_SITUACION As Global.System.Nullable(Of Boolean)
        Get
            Return _ACTIVO_SITUACION
        End Get
        Set
            OnACTIVO_SITUACIONChanging(Value)
            ReportPropertyChanging("ACTIVO_SITUACION")
            ' As a Nullable(Of Boolean), ACTIVO_SITUACION has three states, Nothing, True and
            ' False, so a test on it must handle Nothing separately from False.
            _ACTIVO_SITUACION = StructuralObject.SetValidValue(Value, "ACTIVO_SITUACION")
            ReportPropertyChanged("ACTIVO_SITUACION")
            OnACTIVO_SITUACIONChanged()
        End Set
    End Property
    Private _ACTIVO_SITUACION As Global.System.Nullable(Of Boolean)
    Partial Private Sub OnACTIVO_SITUACIONChanging(value As Global.System.Nullable(Of Boolean))
    End Sub
    Partial Private Sub OnACTIVO_SITUACIONChanged()
    End Sub

    #End Region

    #Region "Navigation Properties"
    
    ''' <summary>
    ''' There are no comments for PERSONAS in the schema.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("Model", "PERSONAS_FK2", "PERSONAS")> _
    Public Property PERSONAS As EntityCollection(Of PERSONAS)
        Get
            ' Each read returns the collection for Model.PERSONAS_FK2. As in every other
            ' navigation setter here, assigning Nothing to it leaves that collection in place.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of PERSONAS)("Model.PERSONAS_FK2", "PERSONAS")
        End Get
        Set
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of PERSONAS)("Model.PERSONAS_FK2", "PERSONAS", value)
            End If
        End Set
    End Property

    #End Region

End Class
