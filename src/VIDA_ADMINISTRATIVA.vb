Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data.Entity
Imports System.Data.Entity.Core.EntityClient
Imports System.Data.Entity.Core.Objects
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

'''<summary>
'''No Metadata Documentation available.
'''</summary>
<EdmEntityTypeAttribute(NamespaceName:="Model", Name:="VIDA_ADMINISTRATIVA"),
    Serializable(),
    DataContract(IsReference:=True)>
Partial Public Class VIDA_ADMINISTRATIVA
    Inherits EntityObject

#Region "Factory Method"

    '''<summary>
    ''' Create a new VIDA_ADMINISTRATIVA object.
    '''</summary>
    '''<param name="iDVIDA">Initial value of the IDVIDA property.</param>
    Public Shared Function CreateVIDA_ADMINISTRATIVA(ByVal iDVIDA As Int32) As VIDA_ADMINISTRATIVA
        ' Builds a detached entity with only the key filled in; every other scalar keeps its
        ' default, so the nullable numbers, dates and strings all read as Nothing. The new
        ' object's key field already holds 0, so CreateVIDA_ADMINISTRATIVA(0) hits the equality
        ' guard in the IDVIDA setter and raises no change notifications.
        ' CreateVIDA_ADMINISTRATIVA(7) goes through the full changing and changed sequence.
        Dim vIDA_ADMINISTRATIVA As New VIDA_ADMINISTRATIVA()
        ' Assigns through the property rather than the backing field, so the partial hooks and the
        ' change reports run for any non-zero key.
        vIDA_ADMINISTRATIVA.IDVIDA = iDVIDA
        Return vIDA_ADMINISTRATIVA
    End Function

#End Region

#Region "Primitive Properties"

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False),
        DataMemberAttribute()>
    Public Property IDVIDA() As Int32
        Get
            ' Reads the backing field directly, with no relationship or context lookup, so the key
            ' can be read on an instance that no context tracks.
            Return Me._IDVIDA
        End Get
        Set(ByVal value As Int32)
            ' Only the key setter compares the old and new values. Reassigning the current key,
            ' for example 7 over 7, skips both hooks and both change reports. The nullable setters
            ' below have no such check and report a change on every assignment, even of the same
            ' value.
            If Me._IDVIDA <> value Then
                ' Runs before the field changes, so an implementation of this partial method sees
                ' the old key in _IDVIDA and the incoming one in value. When no part of the class
                ' implements the method, Visual Basic removes the call, so it costs nothing.
                Me.OnIDVIDAChanging(value)
                ' Must come before the store so the change tracker can capture the original value.
                ' The string has to match the property name exactly, because the tracker resolves
                ' the member by that name.
                Me.ReportPropertyChanging("IDVIDA")
                ' An Int32 has nothing to reject, so SetValidValue hands the value back unchanged;
                ' the name only feeds any error message it builds.
                Me._IDVIDA = StructuralObject.SetValidValue(value, "IDVIDA")
                ' Paired with the changing report above. Raising it after the store lets
                ' PropertyChanged listeners read the new key.
                Me.ReportPropertyChanged("IDVIDA")
                ' Post-change hook. It fires after both reports, so an implementation sees the
                ' stored value and the completed notification.
                Me.OnIDVIDAChanged()
            End If
        End Set
    End Property
    ''' <summary>
    ''' Holds 0 until a key is assigned. The attribute marks it as the entity key with IsNullable
    ''' false, so, unlike the other scalars, it has no Nothing state.
    ''' </summary>
    Private _IDVIDA As Int32
    Partial Private Sub OnIDVIDAChanging(ByVal value As Int32)
    End Sub
    Partial Private Sub OnIDVIDAChanged()
    End Sub

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),
        DataMemberAttribute()>
    Public Property IDPERSONAL() As Nullable(Of Int32)
        Get
            ' Returns Nothing until a value is stored, which matches the IsNullable true mapping
            ' declared on the property.
            Return Me._IDPERSONAL
        End Get
        Set(ByVal value As Nullable(Of Int32))
            ' Assigning Nothing is allowed and goes through the same hook-report-store-report-hook
            ' sequence as a number. Keep that order when adding scalar properties.
            Me.OnIDPERSONALChanging(value)
            Me.ReportPropertyChanging("IDPERSONAL")
            ' The Nullable(Of Int32) overload accepts Nothing as well as any Int32, so this line
            ' never narrows or rejects the value.
            Me._IDPERSONAL = StructuralObject.SetValidValue(value, "IDPERSONAL")
            Me.ReportPropertyChanged("IDPERSONAL")
            Me.OnIDPERSONALChanged()
        End Set
    End Property
    ''' <summary>
    ''' Stays Nothing on objects built by CreateVIDA_ADMINISTRATIVA, because the factory sets only
    ''' the key.
    ''' </summary>
    Private _IDPERSONAL As Nullable(Of Int32)
    Partial Private Sub OnIDPERSONALChanging(ByVal value As Nullable(Of Int32))
    End Sub
    Partial Private Sub OnIDPERSONALChanged()
    End Sub

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),
        DataMemberAttribute()>
    Public Property NUM_REG() As Nullable(Of Int32)
        Get
            Return Me._NUM_REG
        End Get
        Set(ByVal value As Nullable(Of Int32))
            ' The same unguarded sequence as IDPERSONAL: writing 3 over an existing 3 still calls
            ' both hooks and both change reports.
            Me.OnNUM_REGChanging(value)
            Me.ReportPropertyChanging("NUM_REG")
            Me._NUM_REG = StructuralObject.SetValidValue(value, "NUM_REG")
            Me.ReportPropertyChanged("NUM_REG")
            Me.OnNUM_REGChanged()
        End Set
    End Property
    Private _NUM_REG As Nullable(Of Int32)
    Partial Private Sub OnNUM_REGChanging(ByVal value As Nullable(Of Int32))
    End Sub
    Partial Private Sub OnNUM_REGChanged()
    End Sub

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),
        DataMemberAttribute()>
    Public Property IDMOTIVO() As Nullable(Of Int32)
        Get
            Return Me._IDMOTIVO
        End Get
        Set(ByVal value As Nullable(Of Int32))
            ' Nothing in this class copies this id into or out of the MOTIVOS_ADMINISTRATIVOS
            ' navigation property. CAUSA reads the navigation property, not this field, so any
            ' link between the two comes from the model mapping and not from this setter.
            Me.OnIDMOTIVOChanging(value)
            Me.ReportPropertyChanging("IDMOTIVO")
            Me._IDMOTIVO = StructuralObject.SetValidValue(value, "IDMOTIVO")
            Me.ReportPropertyChanged("IDMOTIVO")
            Me.OnIDMOTIVOChanged()
        End Set
    End Property
    Private _IDMOTIVO As Nullable(Of Int32)
    Partial Private Sub OnIDMOTIVOChanging(ByVal value As Nullable(Of Int32))
    End Sub
    Partial Private Sub OnIDMOTIVOChanged()
    End Sub

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),
        DataMemberAttribute()>
    Public Property FECHA() As Nullable(Of Date)
        Get
            Return Me._FECHA
        End Get
        Set(ByVal value As Nullable(Of Date))
            Me.OnFECHAChanging(value)
            Me.ReportPropertyChanging("FECHA")
            ' The Nullable(Of Date) overload returns the value untouched, including its time of
            ' day, so no truncation to the date happens here.
            Me._FECHA = StructuralObject.SetValidValue(value, "FECHA")
            Me.ReportPropertyChanged("FECHA")
            Me.OnFECHAChanged()
        End Set
    End Property
    Private _FECHA As Nullable(Of Date)
    Partial Private Sub OnFECHAChanging(ByVal value As Nullable(Of Date))
    End Sub
    Partial Private Sub OnFECHAChanged()
    End Sub

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),
        DataMemberAttribute()>
    Public Property NRP() As String
        Get
            Return Me._NRP
        End Get
        Set(ByVal value As String)
            Me.OnNRPChanging(value)
            Me.ReportPropertyChanging("NRP")
            ' The True argument marks the string as nullable, so Nothing is stored as given. With
            ' False, SetValidValue would throw a ConstraintException for Nothing. String length is
            ' not checked at this point.
            Me._NRP = StructuralObject.SetValidValue(value, True, "NRP")
            Me.ReportPropertyChanged("NRP")
            Me.OnNRPChanged()
        End Set
    End Property
    ''' <summary>
    ''' Raw NRP text. DESGRU1 parses it by fixed character positions, so any change to how NRP is
    ''' filled changes that derived value.
    ''' </summary>
    Private _NRP As String
    Partial Private Sub OnNRPChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnNRPChanged()
    End Sub

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),
        DataMemberAttribute()>
    Public Property IDPUESTO() As Nullable(Of Int32)
        Get
            Return Me._IDPUESTO
        End Get
        Set(ByVal value As Nullable(Of Int32))
            Me.OnIDPUESTOChanging(value)
            Me.ReportPropertyChanging("IDPUESTO")
            ' Like IDMOTIVO, this id is stored on its own. The PUESTOS navigation property below
            ' is read and written through RelationshipManager, not through this field.
            Me._IDPUESTO = StructuralObject.SetValidValue(value, "IDPUESTO")
            Me.ReportPropertyChanged("IDPUESTO")
            Me.OnIDPUESTOChanged()
        End Set
    End Property
    Private _IDPUESTO As Nullable(Of Int32)
    Partial Private Sub OnIDPUESTOChanging(ByVal value As Nullable(Of Int32))
    End Sub
    Partial Private Sub OnIDPUESTOChanged()
    End Sub

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),
        DataMemberAttribute()>
    Public Property DENOMINACION_OLD() As String
        Get
            Return Me._DENOMINACION_OLD
        End Get
        Set(ByVal value As String)
            Me.OnDENOMINACION_OLDChanging(value)
            Me.ReportPropertyChanging("DENOMINACION_OLD")
            ' As a nullable string, Nothing and "" are both accepted and kept distinct;
            ' SetValidValue does not turn one into the other.
            Me._DENOMINACION_OLD = StructuralObject.SetValidValue(value, True, "DENOMINACION_OLD")
            Me.ReportPropertyChanged("DENOMINACION_OLD")
            Me.OnDENOMINACION_OLDChanged()
        End Set
    End Property
    Private _DENOMINACION_OLD As String
    Partial Private Sub OnDENOMINACION_OLDChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnDENOMINACION_OLDChanged()
    End Sub

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),
        DataMemberAttribute()>
    Public Property NIVEL_OLD() As Nullable(Of Int32)
        Get
            Return Me._NIVEL_OLD
        End Get
        Set(ByVal value As Nullable(Of Int32))
            Me.OnNIVEL_OLDChanging(value)
            Me.ReportPropertyChanging("NIVEL_OLD")
            ' Stored as given. Neither NIVEL nor NIVEL1 below reads this field, because both
            ' navigation properties go through RelationshipManager.
            Me._NIVEL_OLD = StructuralObject.SetValidValue(value, "NIVEL_OLD")
            Me.ReportPropertyChanged("NIVEL_OLD")
            Me.OnNIVEL_OLDChanged()
        End Set
    End Property
    Private _NIVEL_OLD As Nullable(Of Int32)
    Partial Private Sub OnNIVEL_OLDChanging(ByVal value As Nullable(Of Int32))
    End Sub
    Partial Private Sub OnNIVEL_OLDChanged()
    End Sub

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),
        DataMemberAttribute()>
    Public Property OCUPACION_OLD() As Nullable(Of Int32)
        Get
            Return Me._OCUPACION_OLD
        End Get
        Set(ByVal value As Nullable(Of Int32))
            Me.OnOCUPACION_OLDChanging(value)
            Me.ReportPropertyChanging("OCUPACION_OLD")
            Me._OCUPACION_OLD = StructuralObject.SetValidValue(value, "OCUPACION_OLD")
            Me.ReportPropertyChanged("OCUPACION_OLD")
            Me.OnOCUPACION_OLDChanged()
        End Set
    End Property
    Private _OCUPACION_OLD As Nullable(Of Int32)
    Partial Private Sub OnOCUPACION_OLDChanging(ByVal value As Nullable(Of Int32))
    End Sub
    Partial Private Sub OnOCUPACION_OLDChanged()
    End Sub

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),
        DataMemberAttribute()>
    Public Property GRUPOT() As Nullable(Of Int32)
        Get
            Return Me._GRUPOT
        End Get
        Set(ByVal value As Nullable(Of Int32))
            Me.OnGRUPOTChanging(value)
            Me.ReportPropertyChanging("GRUPOT")
            ' GRUPOT is a plain nullable integer. DESGRU1 works from NRP and never reads this
            ' field, so the two can disagree.
            Me._GRUPOT = StructuralObject.SetValidValue(value, "GRUPOT")
            Me.ReportPropertyChanged("GRUPOT")
            Me.OnGRUPOTChanged()
        End Set
    End Property
    Private _GRUPOT As Nullable(Of Int32)
    Partial Private Sub OnGRUPOTChanging(ByVal value As Nullable(Of Int32))
    End Sub
    Partial Private Sub OnGRUPOTChanged()
    End Sub

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),
        DataMemberAttribute()>
    Public Property NTRIENIO() As Nullable(Of Int32)
        Get
            Return Me._NTRIENIO
        End Get
        Set(ByVal value As Nullable(Of Int32))
            Me.OnNTRIENIOChanging(value)
            Me.ReportPropertyChanging("NTRIENIO")
            Me._NTRIENIO = StructuralObject.SetValidValue(value, "NTRIENIO")
            Me.ReportPropertyChanged("NTRIENIO")
            Me.OnNTRIENIOChanged()
        End Set
    End Property
    Private _NTRIENIO As Nullable(Of Int32)
    Partial Private Sub OnNTRIENIOChanging(ByVal value As Nullable(Of Int32))
    End Sub
    Partial Private Sub OnNTRIENIOChanged()
    End Sub

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),
        DataMemberAttribute()>
    Public Property NIVELC() As Nullable(Of Int32)
        Get
            Return Me._NIVELC
        End Get
        Set(ByVal value As Nullable(Of Int32))
            Me.OnNIVELCChanging(value)
            Me.ReportPropertyChanging("NIVELC")
            ' Same unguarded sequence; Nothing is a legal value and clears the column on the next
            ' save of a tracked entity.
            Me._NIVELC = StructuralObject.SetValidValue(value, "NIVELC")
            Me.ReportPropertyChanged("NIVELC")
            Me.OnNIVELCChanged()
        End Set
    End Property
    Private _NIVELC As Nullable(Of Int32)
    Partial Private Sub OnNIVELCChanging(ByVal value As Nullable(Of Int32))
    End Sub
    Partial Private Sub OnNIVELCChanged()
    End Sub

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),
        DataMemberAttribute()>
    Public Property TITULO() As String
        Get
            Return Me._TITULO
        End Get
        Set(ByVal value As String)
            Me.OnTITULOChanging(value)
            Me.ReportPropertyChanging("TITULO")
            ' Nullable string: the True flag lets Nothing through instead of raising a
            ' ConstraintException.
            Me._TITULO = StructuralObject.SetValidValue(value, True, "TITULO")
            Me.ReportPropertyChanged("TITULO")
            Me.OnTITULOChanged()
        End Set
    End Property
    Private _TITULO As String
    Partial Private Sub OnTITULOChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnTITULOChanged()
    End Sub

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),
        DataMemberAttribute()>
    Public Property CENTRO() As String
        Get
            Return Me._CENTRO
        End Get
        Set(ByVal value As String)
            Me.OnCENTROChanging(value)
            Me.ReportPropertyChanging("CENTRO")
            ' Nullable string stored without trimming or length checks, so surrounding spaces are
            ' kept as entered.
            Me._CENTRO = StructuralObject.SetValidValue(value, True, "CENTRO")
            Me.ReportPropertyChanged("CENTRO")
            Me.OnCENTROChanged()
        End Set
    End Property
    Private _CENTRO As String
    Partial Private Sub OnCENTROChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnCENTROChanged()
    End Sub

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),
        DataMemberAttribute()>
    Public Property FECHAT() As Nullable(Of Date)
        Get
            Return Me._FECHAT
        End Get
        Set(ByVal value As Nullable(Of Date))
            Me.OnFECHATChanging(value)
            Me.ReportPropertyChanging("FECHAT")
            ' The date is stored unchanged, just like FECHA; nothing here relates the two dates or
            ' orders them.
            Me._FECHAT = StructuralObject.SetValidValue(value, "FECHAT")
            Me.ReportPropertyChanged("FECHAT")
            Me.OnFECHATChanged()
        End Set
    End Property
    Private _FECHAT As Nullable(Of Date)
    Partial Private Sub OnFECHATChanging(ByVal value As Nullable(Of Date))
    End Sub
    Partial Private Sub OnFECHATChanged()
    End Sub

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),
        DataMemberAttribute()>
    Public Property OBSERVACIONES() As String
        Get
            Return Me._OBSERVACIONES
        End Get
        Set(ByVal value As String)
            Me.OnOBSERVACIONESChanging(value)
            Me.ReportPropertyChanging("OBSERVACIONES")
            ' Free-text nullable string. SetValidValue with True accepts Nothing and any length.
            Me._OBSERVACIONES = StructuralObject.SetValidValue(value, True, "OBSERVACIONES")
            Me.ReportPropertyChanged("OBSERVACIONES")
            Me.OnOBSERVACIONESChanged()
        End Set
    End Property
    Private _OBSERVACIONES As String
    Partial Private Sub OnOBSERVACIONESChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnOBSERVACIONESChanged()
    End Sub

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),
        DataMemberAttribute()>
    Public Property FECHARESOLUCION() As Nullable(Of Date)
        Get
            Return Me._FECHARESOLUCION
        End Get
        Set(ByVal value As Nullable(Of Date))
            Me.OnFECHARESOLUCIONChanging(value)
            Me.ReportPropertyChanging("FECHARESOLUCION")
            ' Passed through unchanged like the other date properties; Nothing stays Nothing.
            Me._FECHARESOLUCION = StructuralObject.SetValidValue(value, "FECHARESOLUCION")
            Me.ReportPropertyChanged("FECHARESOLUCION")
            Me.OnFECHARESOLUCIONChanged()
        End Set
    End Property
    Private _FECHARESOLUCION As Nullable(Of Date)
    Partial Private Sub OnFECHARESOLUCIONChanging(ByVal value As Nullable(Of Date))
    End Sub
    Partial Private Sub OnFECHARESOLUCIONChanged()
    End Sub

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),
        DataMemberAttribute()>
    Public Property IDTRAMOCARRERAHORIZONTAL() As Nullable(Of Int32)
        Get
            Return Me._IDTRAMOCARRERAHORIZONTAL
        End Get
        Set(ByVal value As Nullable(Of Int32))
            Me.OnIDTRAMOCARRERAHORIZONTALChanging(value)
            Me.ReportPropertyChanging("IDTRAMOCARRERAHORIZONTAL")
            ' Stored as given. No navigation property in this class uses this id, so it is read
            ' only as a raw value here.
            Me._IDTRAMOCARRERAHORIZONTAL = StructuralObject.SetValidValue(value, "IDTRAMOCARRERAHORIZONTAL")
            Me.ReportPropertyChanged("IDTRAMOCARRERAHORIZONTAL")
            Me.OnIDTRAMOCARRERAHORIZONTALChanged()
        End Set
    End Property
    Private _IDTRAMOCARRERAHORIZONTAL As Nullable(Of Int32)
    Partial Private Sub OnIDTRAMOCARRERAHORIZONTALChanging(ByVal value As Nullable(Of Int32))
    End Sub
    Partial Private Sub OnIDTRAMOCARRERAHORIZONTALChanged()
    End Sub

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),
        DataMemberAttribute()>
    Public Property IDTIPOPERSONAL() As Nullable(Of Int32)
        Get
            Return Me._IDTIPOPERSONAL
        End Get
        Set(ByVal value As Nullable(Of Int32))
            Me.OnIDTIPOPERSONALChanging(value)
            Me.ReportPropertyChanging("IDTIPOPERSONAL")
            ' Kept separately from the TIPOS_PERSONAL navigation property below. Setting one does
            ' not, in this class, assign the other.
            Me._IDTIPOPERSONAL = StructuralObject.SetValidValue(value, "IDTIPOPERSONAL")
            Me.ReportPropertyChanged("IDTIPOPERSONAL")
            Me.OnIDTIPOPERSONALChanged()
        End Set
    End Property
    Private _IDTIPOPERSONAL As Nullable(Of Int32)
    Partial Private Sub OnIDTIPOPERSONALChanging(ByVal value As Nullable(Of Int32))
    End Sub
    Partial Private Sub OnIDTIPOPERSONALChanged()
    End Sub

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),
        DataMemberAttribute()>
    Public Property IDSERVICIOADSCRITO() As Nullable(Of Int32)
        Get
            Return Me._IDSERVICIOADSCRITO
        End Get
        Set(ByVal value As Nullable(Of Int32))
            Me.OnIDSERVICIOADSCRITOChanging(value)
            Me.ReportPropertyChanging("IDSERVICIOADSCRITO")
            ' Raw id next to the SERVICIOS navigation property; this setter only stores it and
            ' reports the change.
            Me._IDSERVICIOADSCRITO = StructuralObject.SetValidValue(value, "IDSERVICIOADSCRITO")
            Me.ReportPropertyChanged("IDSERVICIOADSCRITO")
            Me.OnIDSERVICIOADSCRITOChanged()
        End Set
    End Property
    Private _IDSERVICIOADSCRITO As Nullable(Of Int32)
    Partial Private Sub OnIDSERVICIOADSCRITOChanging(ByVal value As Nullable(Of Int32))
    End Sub
    Partial Private Sub OnIDSERVICIOADSCRITOChanged()
    End Sub

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),
        DataMemberAttribute()>
    Public Property IDSUBUNIDADADMINISTRATIVA() As Nullable(Of Int32)
        Get
            Return Me._IDSUBUNIDADADMINISTRATIVA
        End Get
        Set(ByVal value As Nullable(Of Int32))
            Me.OnIDSUBUNIDADADMINISTRATIVAChanging(value)
            Me.ReportPropertyChanging("IDSUBUNIDADADMINISTRATIVA")
            ' Raw id next to SUBUNIDADADMINISTRATIVA; stored and reported like the other nullable
            ' ids.
            Me._IDSUBUNIDADADMINISTRATIVA = StructuralObject.SetValidValue(value, "IDSUBUNIDADADMINISTRATIVA")
            Me.ReportPropertyChanged("IDSUBUNIDADADMINISTRATIVA")
            Me.OnIDSUBUNIDADADMINISTRATIVAChanged()
        End Set
    End Property
    Private _IDSUBUNIDADADMINISTRATIVA As Nullable(Of Int32)
    Partial Private Sub OnIDSUBUNIDADADMINISTRATIVAChanging(ByVal value As Nullable(Of Int32))
    End Sub
    Partial Private Sub OnIDSUBUNIDADADMINISTRATIVAChanged()
    End Sub

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),
        DataMemberAttribute()>
    Public Property IDUNIDADADMINISTRATIVA() As Nullable(Of Int32)
        Get
            Return Me._IDUNIDADADMINISTRATIVA
        End Get
        Set(ByVal value As Nullable(Of Int32))
            Me.OnIDUNIDADADMINISTRATIVAChanging(value)
            Me.ReportPropertyChanging("IDUNIDADADMINISTRATIVA")
            ' Raw id next to UNIDADADMINISTRATIVA; the last scalar, and it follows the same hook
            ' and report order.
            Me._IDUNIDADADMINISTRATIVA = StructuralObject.SetValidValue(value, "IDUNIDADADMINISTRATIVA")
            Me.ReportPropertyChanged("IDUNIDADADMINISTRATIVA")
            Me.OnIDUNIDADADMINISTRATIVAChanged()
        End Set
    End Property
    Private _IDUNIDADADMINISTRATIVA As Nullable(Of Int32)
    Partial Private Sub OnIDUNIDADADMINISTRATIVAChanging(ByVal value As Nullable(Of Int32))
    End Sub
    Partial Private Sub OnIDUNIDADADMINISTRATIVAChanged()
    End Sub

#End Region

#Region "Navigation Properties"

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <XmlIgnoreAttribute(),
        SoapIgnoreAttribute(),
        DataMemberAttribute(),
        EdmRelationshipNavigationPropertyAttribute("Model", "VIDA_ADMINISTRATIVA_FK3", "ENUMERACIONES")>
    Public Property ENUMERACIONES() As ENUMERACIONES
        Get
            ' Returns the entity held by the reference for role ENUMERACIONES of association
            ' Model.VIDA_ADMINISTRATIVA_FK3, or Nothing when the reference holds none. The
            ' association string must match the model exactly; FK3 here and FK_3 on NIVEL differ
            ' only by an underscore.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.VIDA_ADMINISTRATIVA_FK3", "ENUMERACIONES").Value
        End Get
        Set(ByVal value As ENUMERACIONES)
            ' Writing Value relinks this entity to another ENUMERACIONES, and assigning Nothing
            ' removes the link. The related scalar id is not touched by this code.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.VIDA_ADMINISTRATIVA_FK3", "ENUMERACIONES").Value = value
        End Set
    End Property

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <BrowsableAttribute(False),
        DataMemberAttribute()>
    Public Property ENUMERACIONESReference() As EntityReference(Of ENUMERACIONES)
        Get
            ' Exposes the EntityReference itself, which callers use to check or load the related
            ' entity or to read its key without the full object.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.VIDA_ADMINISTRATIVA_FK3", "ENUMERACIONES")
        End Get
        Set(ByVal value As EntityReference(Of ENUMERACIONES))
            ' A Nothing value is ignored, so this setter cannot clear the link; clearing goes
            ' through the ENUMERACIONES property. Non-Nothing values are handed to
            ' InitializeRelatedReference, which attaches a reference, such as one rebuilt by
            ' serialization, to this entity.
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ENUMERACIONES)("Model.VIDA_ADMINISTRATIVA_FK3", "ENUMERACIONES", value)
            End If
        End Set
    End Property

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <XmlIgnoreAttribute(),
        SoapIgnoreAttribute(),
        DataMemberAttribute(),
        EdmRelationshipNavigationPropertyAttribute("Model", "VIDA_ADMINISTRATIVA_FK_5", "GRUPO")>
    Public Property GRUPO() As GRUPO
        Get
            ' Same pattern through association Model.VIDA_ADMINISTRATIVA_FK_5 for GRUPO; returns
            ' Nothing when no group is related.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of GRUPO)("Model.VIDA_ADMINISTRATIVA_FK_5", "GRUPO").Value
        End Get
        Set(ByVal value As GRUPO)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of GRUPO)("Model.VIDA_ADMINISTRATIVA_FK_5", "GRUPO").Value = value
        End Set
    End Property

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <BrowsableAttribute(False),
        DataMemberAttribute()>
    Public Property GRUPOReference() As EntityReference(Of GRUPO)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of GRUPO)("Model.VIDA_ADMINISTRATIVA_FK_5", "GRUPO")
        End Get
        Set(ByVal value As EntityReference(Of GRUPO))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of GRUPO)("Model.VIDA_ADMINISTRATIVA_FK_5", "GRUPO", value)
            End If
        End Set
    End Property

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <XmlIgnoreAttribute(),
        SoapIgnoreAttribute(),
        DataMemberAttribute(),
        EdmRelationshipNavigationPropertyAttribute("Model", "LINEASVIDAADMINISTRATIVA_FK2", "LINEASVIDAADMINISTRATIVA")>
    Public Property LINEASVIDAADMINISTRATIVA() As EntityCollection(Of LINEASVIDAADMINISTRATIVA)
        Get
            ' Returns the EntityCollection for LINEASVIDAADMINISTRATIVA_FK2, the one to-many link
            ' in this class. Adding or removing items through it changes which lines are related
            ' to this entity.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of LINEASVIDAADMINISTRATIVA)("Model.LINEASVIDAADMINISTRATIVA_FK2", "LINEASVIDAADMINISTRATIVA")
        End Get
        Set(ByVal value As EntityCollection(Of LINEASVIDAADMINISTRATIVA))
            ' Like the reference setters, a Nothing collection is ignored, so the collection
            ' cannot be replaced with Nothing. A non-Nothing one is attached with
            ' InitializeRelatedCollection.
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of LINEASVIDAADMINISTRATIVA)("Model.LINEASVIDAADMINISTRATIVA_FK2", "LINEASVIDAADMINISTRATIVA", value)
            End If
        End Set
    End Property

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <XmlIgnoreAttribute(),
        SoapIgnoreAttribute(),
        DataMemberAttribute(),
        EdmRelationshipNavigationPropertyAttribute("Model", "VIDA_ADMINISTRATIVA_FK_1", "MOTIVOS_ADMINISTRATIVOS")>
    Public Property MOTIVOS_ADMINISTRATIVOS() As MOTIVOS_ADMINISTRATIVOS
        Get
            ' Reads the motive through Model.VIDA_ADMINISTRATIVA_FK_1. CAUSA relies on this getter
            ' returning Nothing when no motive is related.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of MOTIVOS_ADMINISTRATIVOS)("Model.VIDA_ADMINISTRATIVA_FK_1", "MOTIVOS_ADMINISTRATIVOS").Value
        End Get
        Set(ByVal value As MOTIVOS_ADMINISTRATIVOS)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of MOTIVOS_ADMINISTRATIVOS)("Model.VIDA_ADMINISTRATIVA_FK_1", "MOTIVOS_ADMINISTRATIVOS").Value = value
        End Set
    End Property

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <BrowsableAttribute(False),
        DataMemberAttribute()>
    Public Property MOTIVOS_ADMINISTRATIVOSReference() As EntityReference(Of MOTIVOS_ADMINISTRATIVOS)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of MOTIVOS_ADMINISTRATIVOS)("Model.VIDA_ADMINISTRATIVA_FK_1", "MOTIVOS_ADMINISTRATIVOS")
        End Get
        Set(ByVal value As EntityReference(Of MOTIVOS_ADMINISTRATIVOS))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of MOTIVOS_ADMINISTRATIVOS)("Model.VIDA_ADMINISTRATIVA_FK_1", "MOTIVOS_ADMINISTRATIVOS", value)
            End If
        End Set
    End Property

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <XmlIgnoreAttribute(),
        SoapIgnoreAttribute(),
        DataMemberAttribute(),
        EdmRelationshipNavigationPropertyAttribute("Model", "VIDA_ADMINISTRATIVA_FK_3", "NIVEL")>
    Public Property NIVEL() As NIVEL
        Get
            ' NIVEL uses association Model.VIDA_ADMINISTRATIVA_FK_3, while NIVEL1 below uses
            ' Model.VIDA_ADMINISTRATIVA_FK2. Both point to a NIVEL entity, but they are separate
            ' links that can hold different levels, and the property names do not say which is
            ' which.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of NIVEL)("Model.VIDA_ADMINISTRATIVA_FK_3", "NIVEL").Value
        End Get
        Set(ByVal value As NIVEL)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of NIVEL)("Model.VIDA_ADMINISTRATIVA_FK_3", "NIVEL").Value = value
        End Set
    End Property

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <BrowsableAttribute(False),
        DataMemberAttribute()>
    Public Property NIVELReference() As EntityReference(Of NIVEL)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of NIVEL)("Model.VIDA_ADMINISTRATIVA_FK_3", "NIVEL")
        End Get
        Set(ByVal value As EntityReference(Of NIVEL))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of NIVEL)("Model.VIDA_ADMINISTRATIVA_FK_3", "NIVEL", value)
            End If
        End Set
    End Property

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <XmlIgnoreAttribute(),
        SoapIgnoreAttribute(),
        DataMemberAttribute(),
        EdmRelationshipNavigationPropertyAttribute("Model", "VIDA_ADMINISTRATIVA_FK2", "NIVEL")>
    Public Property NIVEL1() As NIVEL
        Get
            ' The second NIVEL link, through FK2. Writing it leaves the NIVEL property untouched,
            ' and the other way round.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of NIVEL)("Model.VIDA_ADMINISTRATIVA_FK2", "NIVEL").Value
        End Get
        Set(ByVal value As NIVEL)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of NIVEL)("Model.VIDA_ADMINISTRATIVA_FK2", "NIVEL").Value = value
        End Set
    End Property

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <BrowsableAttribute(False),
        DataMemberAttribute()>
    Public Property NIVEL1Reference() As EntityReference(Of NIVEL)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of NIVEL)("Model.VIDA_ADMINISTRATIVA_FK2", "NIVEL")
        End Get
        Set(ByVal value As EntityReference(Of NIVEL))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of NIVEL)("Model.VIDA_ADMINISTRATIVA_FK2", "NIVEL", value)
            End If
        End Set
    End Property

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <XmlIgnoreAttribute(),
        SoapIgnoreAttribute(),
        DataMemberAttribute(),
        EdmRelationshipNavigationPropertyAttribute("Model", "VIDA_ADMINISTRATIVA_FK_4", "OCUPACION")>
    Public Property OCUPACION() As OCUPACION
        Get
            ' Reads the related OCUPACION through Model.VIDA_ADMINISTRATIVA_FK_4; Nothing when
            ' none is held.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of OCUPACION)("Model.VIDA_ADMINISTRATIVA_FK_4", "OCUPACION").Value
        End Get
        Set(ByVal value As OCUPACION)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of OCUPACION)("Model.VIDA_ADMINISTRATIVA_FK_4", "OCUPACION").Value = value
        End Set
    End Property

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <BrowsableAttribute(False),
        DataMemberAttribute()>
    Public Property OCUPACIONReference() As EntityReference(Of OCUPACION)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of OCUPACION)("Model.VIDA_ADMINISTRATIVA_FK_4", "OCUPACION")
        End Get
        Set(ByVal value As EntityReference(Of OCUPACION))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of OCUPACION)("Model.VIDA_ADMINISTRATIVA_FK_4", "OCUPACION", value)
            End If
        End Set
    End Property

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <XmlIgnoreAttribute(),
        SoapIgnoreAttribute(),
        DataMemberAttribute(),
        EdmRelationshipNavigationPropertyAttribute("Model", "VIDA_ADMINISTRATIVA_FK1", "PERSONAS")>
    Public Property PERSONAS() As PERSONAS
        Get
            ' Reads the related person through Model.VIDA_ADMINISTRATIVA_FK1, the same pattern
            ' with the PERSONAS role name.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERSONAS)("Model.VIDA_ADMINISTRATIVA_FK1", "PERSONAS").Value
        End Get
        Set(ByVal value As PERSONAS)
            ' Assigning a different PERSONAS moves this entity to that person; Nothing detaches it
            ' from any person.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERSONAS)("Model.VIDA_ADMINISTRATIVA_FK1", "PERSONAS").Value = value
        End Set
    End Property

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <BrowsableAttribute(False),
        DataMemberAttribute()>
    Public Property PERSONASReference() As EntityReference(Of PERSONAS)
        Get
            ' Reference accessor for the person link, used when a caller needs to load or inspect
            ' the link rather than the entity.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERSONAS)("Model.VIDA_ADMINISTRATIVA_FK1", "PERSONAS")
        End Get
        Set(ByVal value As EntityReference(Of PERSONAS))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of PERSONAS)("Model.VIDA_ADMINISTRATIVA_FK1", "PERSONAS", value)
            End If
        End Set
    End Property

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <XmlIgnoreAttribute(),
        SoapIgnoreAttribute(),
        DataMemberAttribute(),
        EdmRelationshipNavigationPropertyAttribute("Model", "VIDA_ADMINISTRATIVA_FK_2", "PUESTOS")>
    Public Property PUESTOS() As PUESTOS
        Get
            ' Reads the related PUESTOS through Model.VIDA_ADMINISTRATIVA_FK_2; Nothing when no
            ' post is linked.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PUESTOS)("Model.VIDA_ADMINISTRATIVA_FK_2", "PUESTOS").Value
        End Get
        Set(ByVal value As PUESTOS)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PUESTOS)("Model.VIDA_ADMINISTRATIVA_FK_2", "PUESTOS").Value = value
        End Set
    End Property

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <BrowsableAttribute(False),
        DataMemberAttribute()>
    Public Property PUESTOSReference() As EntityReference(Of PUESTOS)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PUESTOS)("Model.VIDA_ADMINISTRATIVA_FK_2", "PUESTOS")
        End Get
        Set(ByVal value As EntityReference(Of PUESTOS))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of PUESTOS)("Model.VIDA_ADMINISTRATIVA_FK_2", "PUESTOS", value)
            End If
        End Set
    End Property

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <XmlIgnoreAttribute(),
        SoapIgnoreAttribute(),
        DataMemberAttribute(),
        EdmRelationshipNavigationPropertyAttribute("Model", "VIDA_ADMINISTRATIVA_FK_8", "SERVICIOS")>
    Public Property SERVICIOS() As SERVICIOS
        Get
            ' Reads the related SERVICIOS through Model.VIDA_ADMINISTRATIVA_FK_8; Nothing when
            ' none is linked.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of SERVICIOS)("Model.VIDA_ADMINISTRATIVA_FK_8", "SERVICIOS").Value
        End Get
        Set(ByVal value As SERVICIOS)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of SERVICIOS)("Model.VIDA_ADMINISTRATIVA_FK_8", "SERVICIOS").Value = value
        End Set
    End Property

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <BrowsableAttribute(False),
        DataMemberAttribute()>
    Public Property SERVICIOSReference() As EntityReference(Of SERVICIOS)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of SERVICIOS)("Model.VIDA_ADMINISTRATIVA_FK_8", "SERVICIOS")
        End Get
        Set(ByVal value As EntityReference(Of SERVICIOS))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of SERVICIOS)("Model.VIDA_ADMINISTRATIVA_FK_8", "SERVICIOS", value)
            End If
        End Set
    End Property

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <XmlIgnoreAttribute(),
        SoapIgnoreAttribute(),
        DataMemberAttribute(),
        EdmRelationshipNavigationPropertyAttribute("Model", "VIDA_ADMINISTRATIVA_FK_7", "SUBUNIDADADMINISTRATIVA")>
    Public Property SUBUNIDADADMINISTRATIVA() As SUBUNIDADADMINISTRATIVA
        Get
            ' Reads the related SUBUNIDADADMINISTRATIVA through Model.VIDA_ADMINISTRATIVA_FK_7.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of SUBUNIDADADMINISTRATIVA)("Model.VIDA_ADMINISTRATIVA_FK_7", "SUBUNIDADADMINISTRATIVA").Value
        End Get
        Set(ByVal value As SUBUNIDADADMINISTRATIVA)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of SUBUNIDADADMINISTRATIVA)("Model.VIDA_ADMINISTRATIVA_FK_7", "SUBUNIDADADMINISTRATIVA").Value = value
        End Set
    End Property

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <BrowsableAttribute(False),
        DataMemberAttribute()>
    Public Property SUBUNIDADADMINISTRATIVAReference() As EntityReference(Of SUBUNIDADADMINISTRATIVA)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of SUBUNIDADADMINISTRATIVA)("Model.VIDA_ADMINISTRATIVA_FK_7", "SUBUNIDADADMINISTRATIVA")
        End Get
        Set(ByVal value As EntityReference(Of SUBUNIDADADMINISTRATIVA))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of SUBUNIDADADMINISTRATIVA)("Model.VIDA_ADMINISTRATIVA_FK_7", "SUBUNIDADADMINISTRATIVA", value)
            End If
        End Set
    End Property

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <XmlIgnoreAttribute(),
        SoapIgnoreAttribute(),
        DataMemberAttribute(),
        EdmRelationshipNavigationPropertyAttribute("Model", "VIDA_ADMINISTRATIVA_FK4", "TIPOS_PERSONAL")>
    Public Property TIPOS_PERSONAL() As TIPOS_PERSONAL
        Get
            ' Reads the related TIPOS_PERSONAL through Model.VIDA_ADMINISTRATIVA_FK4, which has no
            ' underscore, unlike most links here.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of TIPOS_PERSONAL)("Model.VIDA_ADMINISTRATIVA_FK4", "TIPOS_PERSONAL").Value
        End Get
        Set(ByVal value As TIPOS_PERSONAL)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of TIPOS_PERSONAL)("Model.VIDA_ADMINISTRATIVA_FK4", "TIPOS_PERSONAL").Value = value
        End Set
    End Property

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <BrowsableAttribute(False),
        DataMemberAttribute()>
    Public Property TIPOS_PERSONALReference() As EntityReference(Of TIPOS_PERSONAL)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of TIPOS_PERSONAL)("Model.VIDA_ADMINISTRATIVA_FK4", "TIPOS_PERSONAL")
        End Get
        Set(ByVal value As EntityReference(Of TIPOS_PERSONAL))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of TIPOS_PERSONAL)("Model.VIDA_ADMINISTRATIVA_FK4", "TIPOS_PERSONAL", value)
            End If
        End Set
    End Property

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <XmlIgnoreAttribute(),
        SoapIgnoreAttribute(),
        DataMemberAttribute(),
        EdmRelationshipNavigationPropertyAttribute("Model", "VIDA_ADMINISTRATIVA_FK_6", "UNIDADADMINISTRATIVA")>
    Public Property UNIDADADMINISTRATIVA() As UNIDADADMINISTRATIVA
        Get
            ' Reads the related UNIDADADMINISTRATIVA through Model.VIDA_ADMINISTRATIVA_FK_6.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of UNIDADADMINISTRATIVA)("Model.VIDA_ADMINISTRATIVA_FK_6", "UNIDADADMINISTRATIVA").Value
        End Get
        Set(ByVal value As UNIDADADMINISTRATIVA)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of UNIDADADMINISTRATIVA)("Model.VIDA_ADMINISTRATIVA_FK_6", "UNIDADADMINISTRATIVA").Value = value
        End Set
    End Property

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <BrowsableAttribute(False),
        DataMemberAttribute()>
    Public Property UNIDADADMINISTRATIVAReference() As EntityReference(Of UNIDADADMINISTRATIVA)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of UNIDADADMINISTRATIVA)("Model.VIDA_ADMINISTRATIVA_FK_6", "UNIDADADMINISTRATIVA")
        End Get
        Set(ByVal value As EntityReference(Of UNIDADADMINISTRATIVA))
            ' A Nothing reference is skipped here as well, so this property cannot be used to
            ' unlink the unit.
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of UNIDADADMINISTRATIVA)("Model.VIDA_ADMINISTRATIVA_FK_6", "UNIDADADMINISTRATIVA", value)
            End If
        End Set
    End Property

#End Region

End Class

Partial Class VIDA_ADMINISTRATIVA
    ''' <summary>
    ''' Derived value that is not mapped: the property has no EdmScalar attribute, so it is never
    ''' stored. Because the class is a DataContract and this property has no DataMember, it is also
    ''' left out of data-contract serialization.
    ''' </summary>
    Public ReadOnly Property CAUSA As String
        Get
            ' Starts as "" so callers get an empty string, not Nothing, when no motive is related.
            Dim _CAUSA As String = ""


            ' Guards the dereference. Without it, an entity with no related motive would throw a
            ' NullReferenceException instead of returning "".
            If MOTIVOS_ADMINISTRATIVOS IsNot Nothing Then
                ' Copies DESCRIPCION as it is, so a related motive with a Nothing description
                ' makes CAUSA return Nothing despite the "" default.
                _CAUSA = MOTIVOS_ADMINISTRATIVOS.DESCRIPCION
            End If

            Return _CAUSA
        End Get
    End Property

    ''' <summary>
    ''' Derives a group code from fixed positions in NRP. The trimmed length picks the rule: more
    ''' than 12 and at least 17 characters copies characters 13 and 14; 13 to 16 characters maps the
    ''' single character at index 12; 12 or fewer, or Nothing, gives "". Like CAUSA, it is neither
    ''' mapped nor serialized.
    ''' </summary>
    Public ReadOnly Property DESGRU1 As String
        Get
            Dim _desgru As String = ""

            ' The length is measured on trimmed text, but the substrings below index the untrimmed
            ' NRP. A trimmed length above 12 implies the raw string has at least 13 characters, so
            ' index 12 always exists.
            If NRP IsNot Nothing AndAlso NRP.Trim.Length > 12 Then
                ' A trimmed length of 17 or more implies the raw text is at least that long, so
                ' Substring(12, 2) cannot run past the end. For example, an NRP of 18 characters
                ' whose characters at indexes 12 and 13 are "C1" yields "C1" with no mapping.
                If NRP.Trim.Length >= 17 Then
                    _desgru = NRP.Substring(12, 2)
                Else
                    ' Reached only when the trimmed length is 13 to 16, so one letter carries the
                    ' group. For example, "B" at index 12 gives "A2".
                    Dim _cod As String = NRP.Substring(12, 1)
                    ' The match is case-sensitive and has no Case Else, so a lowercase letter or
                    ' any character not listed leaves the result at "".
                    Select Case _cod
                        Case "A"
                            _desgru = "A1"
                        Case "B"
                            _desgru = "A2"
                        Case "C"
                            _desgru = "C1"
                        Case "D"
                            _desgru = "C2"
                        Case "E"
                            _desgru = "E"
                        Case "I"
                            _desgru = "I"

                            ' Checks Length before reading index 13, so a 13-character NRP with
                            ' "I" at index 12 safely stays "I". With 14 or more characters, "I1"
                            ' at indexes 12 and 13 gives "I", while "I2" gives "I2", because any
                            ' second character other than "1" is kept.
                            If NRP.Length > 13 AndAlso NRP.Substring(13, 1) <> "1" Then
                                _desgru = NRP.Substring(12, 2)
                            End If
                        Case "V"
                            _desgru = "V"
                    End Select
                End If
            End If

            ' Always returns a string, never Nothing: "" when no rule applies, otherwise one or
            ' two characters.
            Return _desgru
        End Get
    End Property

End Class
