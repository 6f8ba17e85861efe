' Represents one VALORESNOMINA entity for the Entity Framework ObjectContext API: an integer key,
' two nullable dates and a long run of nullable Decimal values, each exposed as a property that is
' also serialized as a data member. Every property uses the same pattern. The getter returns a
' private backing field. The setter calls an optional partial hook, reports the pending change
' through the inherited EntityObject, stores the value through StructuralObject.SetValidValue,
' calls a second hook and then reports the completed change. Reporting before and after the store
' lets an attached context see both the old and the new value. The shared factory
' CreateVALORESNOMINA builds an instance with only its key set, and all other properties stay
' Nothing until they are assigned. With Option Strict On, callers must convert explicitly when
' assigning to these properties, for example CDec(12.5) instead of a Double literal.
Option Strict On
Option Explicit On


Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization

#Region "VALORESNOMINA"
''' <summary>
''' No Metadata Documentation available.
''' </summary>
<EdmEntityTypeAttribute(NamespaceName:="Model", Name:="VALORESNOMINA")>
<Serializable()>
<DataContractAttribute(IsReference:=True)>
Partial Public Class VALORESNOMINA
    Inherits EntityObject

    ''' <summary>
    ''' Create a new VALORESNOMINA object.
    ''' </summary>
    Public Shared Function CreateVALORESNOMINA(iDVALNOMINA As Integer) As VALORESNOMINA
        ' New runs no validation and raises no notifications. The new object is detached from any
        ' context, its key field is 0, and every nullable field is Nothing.
        Dim entidad As VALORESNOMINA = New VALORESNOMINA
        ' Assigning through the property rather than the field means the normal change reporting
        ' runs, but only when the argument differs from the default 0. CreateVALORESNOMINA(12)
        ' raises the changing and changed notifications once each. CreateVALORESNOMINA(0) raises
        ' none, because the key setter's equality check skips the assignment.
        entidad.IDVALNOMINA = iDVALNOMINA
        ' The factory touches no context. The caller must still add the returned object to a
        ' context before it is tracked or saved.
        Return entidad
    End Function

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property IDVALNOMINA() As Integer
        Get
            ' Reads the backing field directly, so reading the key never raises notifications or
            ' calls the change tracker.
            Return Me._IDVALNOMINA
        End Get
        Set(value As Integer)
            ' The key setter is the only setter in this class with an equality guard. Re-assigning
            ' the current key, for example 7 over 7, raises no events and is never reported as a
            ' change.
            If (Me._IDVALNOMINA <> value) Then
                ' This partial hook receives the incoming value while _IDVALNOMINA still holds the
                ' old one. If no other part of this Partial class gives the hook a body, the call
                ' does nothing.
                Me.OnIDVALNOMINAChanging(value)
                ' This must run before the field is stored. The inherited EntityObject forwards
                ' the pending change to the tracker of any attached context, and the tracker needs
                ' the field to still hold the old value at that moment.
                Me.ReportPropertyChanging("IDVALNOMINA")
                ' SetValidValue is the library's validation step for scalar values. A non-nullable
                ' Integer passes straight through, including 0 and negatives, so no range is
                ' enforced on the key here.
                Me._IDVALNOMINA = StructuralObject.SetValidValue(value, "IDVALNOMINA")
                ' Runs after the store, so a hook implementation that reads IDVALNOMINA already
                ' sees the new key.
                Me.OnIDVALNOMINAChanged()
                ' Completes the pair opened by ReportPropertyChanging and raises PropertyChanged.
                ' Dropping or reordering either half would leave the tracker and PropertyChanged
                ' listeners out of step with the stored key.
                Me.ReportPropertyChanged("IDVALNOMINA")
            End If
        End Set
    End Property
    ''' <summary>
    ''' Backing store for the entity key. It starts at 0 on construction, which is why the factory's
    ''' equality check skips an argument of 0.
    ''' </summary>
    Private _IDVALNOMINA As Integer
    Private Partial Sub OnIDVALNOMINAChanging(value As Integer)
    End Sub
    Private Partial Sub OnIDVALNOMINAChanged()
    End Sub

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SUELDOA1() As Nullable(Of Decimal)
        Get
            ' Returns the stored Nullable(Of Decimal) unchanged. Nothing means either that no
            ' value was ever assigned or that Nothing was assigned explicitly. A caller that reads
            ' .Value without checking HasValue gets an InvalidOperationException in that case,
            ' while GetValueOrDefault() returns 0.
            Return Me._SUELDOA1
        End Get
        Set(value As Nullable(Of Decimal))
            ' This setter has no equality guard, unlike the key setter. Assigning 1500.50 over an
            ' existing 1500.50 still runs both hooks and both reports, so the tracker receives it
            ' as a change.
            Me.OnSUELDOA1Changing(value)
            ' The string passed must equal the property's own name. The tracker and listeners look
            ' the member up by this text at run time, not at build time.
            Me.ReportPropertyChanging("SUELDOA1")
            ' Nothing is accepted here because the property is mapped with IsNullable:=True.
            ' SetValidValue returns the nullable value it was given, so this step applies no
            ' rounding or scale limit.
            Me._SUELDOA1 = StructuralObject.SetValidValue(value, "SUELDOA1")
            ' Runs with the new value already in _SUELDOA1 but before listeners are notified. A
            ' hook that reads SUELDOA1 therefore sees the new amount ahead of any PropertyChanged
            ' subscriber.
            Me.OnSUELDOA1Changed()
            ' Raises PropertyChanged for SUELDOA1 and closes the change record that the tracker
            ' opened two steps earlier.
            Me.ReportPropertyChanged("SUELDOA1")
        End Set
    End Property
    ''' <summary>
    ''' Defaults to Nothing. Writes go through the reporting sequence only when they use the setter
    ''' above; an assignment to the field from inside this class would bypass it.
    ''' </summary>
    Private _SUELDOA1 As Nullable(Of Decimal)
    Private Partial Sub OnSUELDOA1Changing(value As Nullable(Of Decimal))
    End Sub
    Private Partial Sub OnSUELDOA1Changed()
    End Sub

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SUELDOA2() As Nullable(Of Decimal)
        Get
            Return Me._SUELDOA2
        End Get
        Set(value As Nullable(Of Decimal))
            ' Uses the same sequence as SUELDOA1, again without an equality guard. Assigning
            ' Nothing over Nothing still produces a full pair of change notifications.
            Me.OnSUELDOA2Changing(value)
            Me.ReportPropertyChanging("SUELDOA2")
            Me._SUELDOA2 = StructuralObject.SetValidValue(value, "SUELDOA2")
            Me.OnSUELDOA2Changed()
            Me.ReportPropertyChanged("SUELDOA2")
        End Set
    End Property
    ''' <summary>
    ''' Independent of _SUELDOA1. Nothing in this class keeps the SUELDO values consistent with each
    ''' other, sums them or derives one from another.
    ''' </summary>
    Private _SUELDOA2 As Nullable(Of Decimal)
    Private Partial Sub OnSUELDOA2Changing(value As Nullable(Of Decimal))
    End Sub
    Private Partial Sub OnSUELDOA2Changed()
    End Sub

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SUELDOB() As Nullable(Of Decimal)
        Get
            Return Me._SUELDOB
        End Get
        Set(value As Nullable(Of Decimal))
            ' OnSUELDOBChanging receives the incoming value while the getter still returns the old
            ' one. A hook can compare the two, for example an old Nothing against a new 0D, which
            ' are distinct states of this property.
            Me.OnSUELDOBChanging(value)
            Me.ReportPropertyChanging("SUELDOB")
            Me._SUELDOB = StructuralObject.SetValidValue(value, "SUELDOB")
            Me.OnSUELDOBChanged()
            Me.ReportPropertyChanged("SUELDOB")
        End Set
    End Property
    ''' <summary>
    ''' Nothing and 0 are different values here. HasValue is False for the first and True for the
    ''' second, and the two stay distinct when the object is serialized as a data contract.
    ''' </summary>
    Private _SUELDOB As Nullable(Of Decimal)
    Private Partial Sub OnSUELDOBChanging(value As Nullable(Of Decimal))
    End Sub
    Private Partial Sub OnSUELDOBChanged()
    End Sub

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SUELDOC1() As Nullable(Of Decimal)
        Get
            ' A plain field read with no side effects. A binding that reads the getter after
            ' PropertyChanged sees the value that was stored before the event fired.
            Return Me._SUELDOC1
        End Get
        Set(value As Nullable(Of Decimal))
            Me.OnSUELDOC1Changing(value)
            Me.ReportPropertyChanging("SUELDOC1")
            ' The name argument here must stay identical to the one in the two report calls.
            ' Otherwise validation, tracking and notifications would refer to different members.
            Me._SUELDOC1 = StructuralObject.SetValidValue(value, "SUELDOC1")
            Me.OnSUELDOC1Changed()
            Me.ReportPropertyChanged("SUELDOC1")
        End Set
    End Property
    Private _SUELDOC1 As Nullable(Of Decimal)
    Private Partial Sub OnSUELDOC1Changing(value As Nullable(Of Decimal))
    End Sub
    Private Partial Sub OnSUELDOC1Changed()
    End Sub

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SUELDOC2() As Nullable(Of Decimal)
        Get
            Return Me._SUELDOC2
        End Get
        Set(value As Nullable(Of Decimal))
            ' If an implementation of OnSUELDOC2Changing throws, the assignment stops before
            ' anything is reported. The field and the tracker are then left exactly as they were.
            Me.OnSUELDOC2Changing(value)
            Me.ReportPropertyChanging("SUELDOC2")
            Me._SUELDOC2 = StructuralObject.SetValidValue(value, "SUELDOC2")
            Me.OnSUELDOC2Changed()
            Me.ReportPropertyChanged("SUELDOC2")
        End Set
    End Property
    ''' <summary>
    ''' Serialized through the DataMember on its property, not directly. Because the contract uses
    ''' IsReference:=True, an instance reachable twice in one object graph is written once and
    ''' referenced afterwards.
    ''' </summary>
    Private _SUELDOC2 As Nullable(Of Decimal)
    Private Partial Sub OnSUELDOC2Changing(value As Nullable(Of Decimal))
    End Sub
    Private Partial Sub OnSUELDOC2Changed()
    End Sub

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SUELDOE() As Nullable(Of Decimal)
        Get
            Return Me._SUELDOE
        End Get
        Set(value As Nullable(Of Decimal))
            ' The changing hook runs first, so it sees the incoming amount and the old _SUELDOE
            ' together.
            Me.OnSUELDOEChanging(value)
            Me.ReportPropertyChanging("SUELDOE")
            Me._SUELDOE = StructuralObject.SetValidValue(value, "SUELDOE")
            ' If this hook throws, the field already holds the new value and the tracker has
            ' received the changing report, but the matching ReportPropertyChanged never runs.
            ' Hook bodies here should therefore not throw.
            Me.OnSUELDOEChanged()
            Me.ReportPropertyChanged("SUELDOE")
        End Set
    End Property
    ''' <summary>
    ''' Holds Nothing until assigned. Arithmetic on it lifts to Nothing in Visual Basic, so SUELDOE
    ''' + 10D evaluates to Nothing while SUELDOE is Nothing.
    ''' </summary>
    Private _SUELDOE As Nullable(Of Decimal)
    Private Partial Sub OnSUELDOEChanging(value As Nullable(Of Decimal))
    End Sub
    Private Partial Sub OnSUELDOEChanged()
    End Sub

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SUELDOA1X() As Nullable(Of Decimal)
        Get
            Return Me._SUELDOA1X
        End Get
        Set(value As Nullable(Of Decimal))
            ' The X-suffixed properties repeat the six SUELDO names with their own separate
            ' fields. Writing SUELDOA1 does not touch SUELDOA1X, and writing SUELDOA1X does not
            ' touch SUELDOA1.
            Me.OnSUELDOA1XChanging(value)
            Me.ReportPropertyChanging("SUELDOA1X")
            Me._SUELDOA1X = StructuralObject.SetValidValue(value, "SUELDOA1X")
            Me.OnSUELDOA1XChanged()
            Me.ReportPropertyChanged("SUELDOA1X")
        End Set
    End Property
    ''' <summary>
    ''' Starts as Nothing like every other nullable field. No constructor or factory in this class
    ''' gives it a value.
    ''' </summary>
    Private _SUELDOA1X As Nullable(Of Decimal)
    Private Partial Sub OnSUELDOA1XChanging(value As Nullable(Of Decimal))
    End Sub
    Private Partial Sub OnSUELDOA1XChanged()
    End Sub

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SUELDOA2X() As Nullable(Of Decimal)
        Get
            Return Me._SUELDOA2X
        End Get
        Set(value As Nullable(Of Decimal))
            ' Reports a change on every assignment, even when the value is unchanged. Code that
            ' writes the whole group in a loop therefore marks every member it touches.
            Me.OnSUELDOA2XChanging(value)
            Me.ReportPropertyChanging("SUELDOA2X")
            Me._SUELDOA2X = StructuralObject.SetValidValue(value, "SUELDOA2X")
            Me.OnSUELDOA2XChanged()
            Me.ReportPropertyChanged("SUELDOA2X")
        End Set
    End Property
    ''' <summary>
    ''' Separate storage from _SUELDOA2. The two can hold different values, or one can be Nothing
    ''' while the other holds an amount.
    ''' </summary>
    Private _SUELDOA2X As Nullable(Of Decimal)
    Private Partial Sub OnSUELDOA2XChanging(value As Nullable(Of Decimal))
    End Sub
    Private Partial Sub OnSUELDOA2XChanged()
    End Sub

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SUELDOBX() As Nullable(Of Decimal)
        Get
            Return Me._SUELDOBX
        End Get
        Set(value As Nullable(Of Decimal))
            ' The Changing hook receives the value before it passes through SetValidValue. For
            ' nullable Decimal the stored value is the same one the hook saw.
            Me.OnSUELDOBXChanging(value)
            Me.ReportPropertyChanging("SUELDOBX")
            Me._SUELDOBX = StructuralObject.SetValidValue(value, "SUELDOBX")
            Me.OnSUELDOBXChanged()
            Me.ReportPropertyChanged("SUELDOBX")
        End Set
    End Property
    ''' <summary>
    ''' Backing field for SUELDOBX. It is read only by its own getter and written only by its own
    ''' setter.
    ''' </summary>
    Private _SUELDOBX As Nullable(Of Decimal)
    Private Partial Sub OnSUELDOBXChanging(value As Nullable(Of Decimal))
    End Sub
    Private Partial Sub OnSUELDOBXChanged()
    End Sub

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SUELDOC1X() As Nullable(Of Decimal)
        Get
            ' Returns the field without a copy step. Nullable(Of Decimal) is a value type, so the
            ' caller gets its own value and cannot change the stored one through it.
            Return Me._SUELDOC1X
        End Get
        Set(value As Nullable(Of Decimal))
            Me.OnSUELDOC1XChanging(value)
            Me.ReportPropertyChanging("SUELDOC1X")
            ' Stores after ReportPropertyChanging, so an attached tracker can capture the old
            ' value of SUELDOC1X before it is overwritten.
            Me._SUELDOC1X = StructuralObject.SetValidValue(value, "SUELDOC1X")
            Me.OnSUELDOC1XChanged()
            Me.ReportPropertyChanged("SUELDOC1X")
        End Set
    End Property
    Private _SUELDOC1X As Nullable(Of Decimal)
    Private Partial Sub OnSUELDOC1XChanging(value As Nullable(Of Decimal))
    End Sub
    Private Partial Sub OnSUELDOC1XChanged()
    End Sub

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SUELDOC2X() As Nullable(Of Decimal)
        Get
            Return Me._SUELDOC2X
        End Get
        Set(value As Nullable(Of Decimal))
            ' The hook runs before any reporting. It can read the other properties of this object
            ' in their current, not-yet-notified state.
            Me.OnSUELDOC2XChanging(value)
            Me.ReportPropertyChanging("SUELDOC2X")
            Me._SUELDOC2X = StructuralObject.SetValidValue(value, "SUELDOC2X")
            Me.OnSUELDOC2XChanged()
            Me.ReportPropertyChanged("SUELDOC2X")
        End Set
    End Property
    ''' <summary>
    ''' Holds the last value written through SUELDOC2X, or Nothing if none has been written.
    ''' </summary>
    Private _SUELDOC2X As Nullable(Of Decimal)
    Private Partial Sub OnSUELDOC2XChanging(value As Nullable(Of Decimal))
    End Sub
    Private Partial Sub OnSUELDOC2XChanged()
    End Sub

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SUELDOEX() As Nullable(Of Decimal)
        Get
            Return Me._SUELDOEX
        End Get
        Set(value As Nullable(Of Decimal))
            Me.OnSUELDOEXChanging(value)
            Me.ReportPropertyChanging("SUELDOEX")
            ' Stores the value as given. A negative amount such as -250D is accepted, because no
            ' sign or range rule exists in this class.
            Me._SUELDOEX = StructuralObject.SetValidValue(value, "SUELDOEX")
            Me.OnSUELDOEXChanged()
            Me.ReportPropertyChanged("SUELDOEX")
        End Set
    End Property
    ''' <summary>
    ''' Last field of the SUELDO group. The next groups follow the same six-suffix layout with their
    ''' own fields.
    ''' </summary>
    Private _SUELDOEX As Nullable(Of Decimal)
    Private Partial Sub OnSUELDOEXChanging(value As Nullable(Of Decimal))
    End Sub
    Private Partial Sub OnSUELDOEXChanged()
    End Sub

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property TRIADMA1() As Nullable(Of Decimal)
        Get
            ' Reads _TRIADMA1 only. Like every getter here, it never consults the tracker or
            ' recomputes anything from the other properties.
            Return Me._TRIADMA1
        End Get
        Set(value As Nullable(Of Decimal))
            Me.OnTRIADMA1Changing(value)
            Me.ReportPropertyChanging("TRIADMA1")
            ' The property is declared IsNullable:=True, so Nothing passes validation. Assigning
            ' Nothing clears the value and is reported like any other change.
            Me._TRIADMA1 = StructuralObject.SetValidValue(value, "TRIADMA1")
            Me.OnTRIADMA1Changed()
            Me.ReportPropertyChanged("TRIADMA1")
        End Set
    End Property
    ''' <summary>
    ''' Nothing by default. GetValueOrDefault() on TRIADMA1 returns 0 until a value is assigned.
    ''' </summary>
    Private _TRIADMA1 As Nullable(Of Decimal)
    Private Partial Sub OnTRIADMA1Changing(value As Nullable(Of Decimal))
    End Sub
    Private Partial Sub OnTRIADMA1Changed()
    End Sub

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property TRIADMA2() As Nullable(Of Decimal)
        Get
            Return Me._TRIADMA2
        End Get
        Set(value As Nullable(Of Decimal))
            ' Runs the partial hook, then the changing report. That order lets a hook
            ' implementation see the change before the tracker or any listener does.
            Me.OnTRIADMA2Changing(value)
            Me.ReportPropertyChanging("TRIADMA2")
            Me._TRIADMA2 = StructuralObject.SetValidValue(value, "TRIADMA2")
            Me.OnTRIADMA2Changed()
            Me.ReportPropertyChanged("TRIADMA2")
        End Set
    End Property
    ''' <summary>
    ''' Storage for TRIADMA2. It is not linked to TRIADMA1 or to any SUELDO field.
    ''' </summary>
    Private _TRIADMA2 As Nullable(Of Decimal)
    Private Partial Sub OnTRIADMA2Changing(value As Nullable(Of Decimal))
    End Sub
    Private Partial Sub OnTRIADMA2Changed()
    End Sub

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property TRIADMB() As Nullable(Of Decimal)
        Get
            Return Me._TRIADMB
        End Get
        Set(value As Nullable(Of Decimal))
            ' No equality check precedes these calls. Writing TRIADMB twice with 3.5D raises two
            ' complete pairs of notifications.
            Me.OnTRIADMBChanging(value)
            Me.ReportPropertyChanging("TRIADMB")
            Me._TRIADMB = StructuralObject.SetValidValue(value, "TRIADMB")
            Me.OnTRIADMBChanged()
            Me.ReportPropertyChanged("TRIADMB")
        End Set
    End Property
    ''' <summary>
    ''' Backing field serialized through the TRIADMB DataMember. A Nothing value is written as a
    ''' null member rather than as 0.
    ''' </summary>
    Private _TRIADMB As Nullable(Of Decimal)
    Private Partial Sub OnTRIADMBChanging(value As Nullable(Of Decimal))
    End Sub
    Private Partial Sub OnTRIADMBChanged()
    End Sub

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property TRIADMC1() As Nullable(Of Decimal)
        Get
            Return Me._TRIADMC1
        End Get
        Set(value As Nullable(Of Decimal))
            ' An implementation of OnTRIADMC1Changing can reject a value by throwing. Nothing has
            ' been reported or stored at that point, so the object stays consistent.
            Me.OnTRIADMC1Changing(value)
            Me.ReportPropertyChanging("TRIADMC1")
            Me._TRIADMC1 = StructuralObject.SetValidValue(value, "TRIADMC1")
            Me.OnTRIADMC1Changed()
            Me.ReportPropertyChanged("TRIADMC1")
        End Set
    End Property
    ''' <summary>
    ''' Holds TRIADMC1 independently of the X-suffixed TRIADMC1X further down.
    ''' </summary>
    Private _TRIADMC1 As Nullable(Of Decimal)
    Private Partial Sub OnTRIADMC1Changing(value As Nullable(Of Decimal))
    End Sub
    Private Partial Sub OnTRIADMC1Changed()
    End Sub

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property TRIADMC2() As Nullable(Of Decimal)
        Get
            Return Me._TRIADMC2
        End Get
        Set(value As Nullable(Of Decimal))
            ' Starts the per-property notification sequence. Skipping this call while still
            ' storing the value would leave an attached tracker unaware that TRIADMC2 changed.
            Me.OnTRIADMC2Changing(value)
            Me.ReportPropertyChanging("TRIADMC2")
            Me._TRIADMC2 = StructuralObject.SetValidValue(value, "TRIADMC2")
            Me.OnTRIADMC2Changed()
            Me.ReportPropertyChanged("TRIADMC2")
        End Set
    End Property
    ''' <summary>
    ''' Backing field for TRIADMC2. It defaults to Nothing.
    ''' </summary>
    Private _TRIADMC2 As Nullable(Of Decimal)
    Private Partial Sub OnTRIADMC2Changing(value As Nullable(Of Decimal))
    End Sub
    Private Partial Sub OnTRIADMC2Changed()
    End Sub

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property TRIADME() As Nullable(Of Decimal)
        Get
            Return Me._TRIADME
        End Get
        Set(value As Nullable(Of Decimal))
            Me.OnTRIADMEChanging(value)
            Me.ReportPropertyChanging("TRIADME")
            ' The stored value keeps every digit of the Decimal it was given, for example
            ' 0.3333333333D. Any narrowing to a column's scale happens outside this class.
            Me._TRIADME = StructuralObject.SetValidValue(value, "TRIADME")
            Me.OnTRIADMEChanged()
            Me.ReportPropertyChanged("TRIADME")
        End Set
    End Property
    ''' <summary>
    ''' Last of the six base TRIADM fields. The X-suffixed variants follow.
    ''' </summary>
    Private _TRIADME As Nullable(Of Decimal)
    Private Partial Sub OnTRIADMEChanging(value As Nullable(Of Decimal))
    End Sub
    Private Partial Sub OnTRIADMEChanged()
    End Sub

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property TRIADMA1X() As Nullable(Of Decimal)
        Get
            Return Me._TRIADMA1X
        End Get
        Set(value As Nullable(Of Decimal))
            ' Same setter sequence as the base TRIADM properties. TRIADMA1X has its own hooks,
            ' OnTRIADMA1XChanging and OnTRIADMA1XChanged, so code hooked to TRIADMA1 does not run
            ' for it.
            Me.OnTRIADMA1XChanging(value)
            Me.ReportPropertyChanging("TRIADMA1X")
            Me._TRIADMA1X = StructuralObject.SetValidValue(value, "TRIADMA1X")
            Me.OnTRIADMA1XChanged()
            Me.ReportPropertyChanged("TRIADMA1X")
        End Set
    End Property
    ''' <summary>
    ''' Independent storage for TRIADMA1X. It starts as Nothing.
    ''' </summary>
    Private _TRIADMA1X As Nullable(Of Decimal)
    Private Partial Sub OnTRIADMA1XChanging(value As Nullable(Of Decimal))
    End Sub
    Private Partial Sub OnTRIADMA1XChanged()
    End Sub

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property TRIADMA2X() As Nullable(Of Decimal)
        Get
            Return Me._TRIADMA2X
        End Get
        Set(value As Nullable(Of Decimal))
            ' Raises the changing notification even when the incoming value equals the current
            ' one.
            Me.OnTRIADMA2XChanging(value)
            Me.ReportPropertyChanging("TRIADMA2X")
            Me._TRIADMA2X = StructuralObject.SetValidValue(value, "TRIADMA2X")
            Me.OnTRIADMA2XChanged()
            Me.ReportPropertyChanged("TRIADMA2X")
        End Set
    End Property
    ''' <summary>
    ''' Backing field for TRIADMA2X. No other member of this class reads it.
    ''' </summary>
    Private _TRIADMA2X As Nullable(Of Decimal)
    Private Partial Sub OnTRIADMA2XChanging(value As Nullable(Of Decimal))
    End Sub
    Private Partial Sub OnTRIADMA2XChanged()
    End Sub

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property TRIADMBX() As Nullable(Of Decimal)
        Get
            Return Me._TRIADMBX
        End Get
        Set(value As Nullable(Of Decimal))
            Me.OnTRIADMBXChanging(value)
            Me.ReportPropertyChanging("TRIADMBX")
            ' SetValidValue is given the property's own name. The name identifies the member in
            ' any exception this library step raises.
            Me._TRIADMBX = StructuralObject.SetValidValue(value, "TRIADMBX")
            Me.OnTRIADMBXChanged()
            Me.ReportPropertyChanged("TRIADMBX")
        End Set
    End Property
    ''' <summary>
    ''' Holds TRIADMBX and is Nothing until set.
    ''' </summary>
    Private _TRIADMBX As Nullable(Of Decimal)
    Private Partial Sub OnTRIADMBXChanging(value As Nullable(Of Decimal))
    End Sub
    Private Partial Sub OnTRIADMBXChanged()
    End Sub

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property TRIADMC1X() As Nullable(Of Decimal)
        Get
            Return Me._TRIADMC1X
        End Get
        Set(value As Nullable(Of Decimal))
            ' The hook sees the old value through the getter and the new value through its
            ' argument, for example old 10D and new 12D, from which a delta of 2D could be
            ' computed.
            Me.OnTRIADMC1XChanging(value)
            Me.ReportPropertyChanging("TRIADMC1X")
            Me._TRIADMC1X = StructuralObject.SetValidValue(value, "TRIADMC1X")
            Me.OnTRIADMC1XChanged()
            Me.ReportPropertyChanged("TRIADMC1X")
        End Set
    End Property
    ''' <summary>
    ''' Storage for TRIADMC1X, separate from _TRIADMC1.
    ''' </summary>
    Private _TRIADMC1X As Nullable(Of Decimal)
    Private Partial Sub OnTRIADMC1XChanging(value As Nullable(Of Decimal))
    End Sub
    Private Partial Sub OnTRIADMC1XChanged()
    End Sub

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property TRIADMC2X() As Nullable(Of Decimal)
        Get
            Return Me._TRIADMC2X
        End Get
        Set(value As Nullable(Of Decimal))
            Me.OnTRIADMC2XChanging(value)
            Me.ReportPropertyChanging("TRIADMC2X")
            ' Stored after both the hook and the changing report, so an exception in either leaves
            ' the previous value in place.
            Me._TRIADMC2X = StructuralObject.SetValidValue(value, "TRIADMC2X")
            Me.OnTRIADMC2XChanged()
            Me.ReportPropertyChanged("TRIADMC2X")
        End Set
    End Property
    ''' <summary>
    ''' Backing field for TRIADMC2X.
    ''' </summary>
    Private _TRIADMC2X As Nullable(Of Decimal)
    Private Partial Sub OnTRIADMC2XChanging(value As Nullable(Of Decimal))
    End Sub
    Private Partial Sub OnTRIADMC2XChanged()
    End Sub

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property TRIADMEX() As Nullable(Of Decimal)
        Get
            Return Me._TRIADMEX
        End Get
        Set(value As Nullable(Of Decimal))
            Me.OnTRIADMEXChanging(value)
            Me.ReportPropertyChanging("TRIADMEX")
            ' The changed hook and report follow the store, so both observe the new TRIADMEX
            ' value.
            Me._TRIADMEX = StructuralObject.SetValidValue(value, "TRIADMEX")
            Me.OnTRIADMEXChanged()
            Me.ReportPropertyChanged("TRIADMEX")
        End Set
    End Property
    ''' <summary>
    ''' Last field of the TRIADM group.
    ''' </summary>
    Private _TRIADMEX As Nullable(Of Decimal)
    Private Partial Sub OnTRIADMEXChanging(value As Nullable(Of Decimal))
    End Sub
    Private Partial Sub OnTRIADMEXChanged()
    End Sub

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property TRIPARA1() As Nullable(Of Decimal)
        Get
            ' A field read with no side effects, like every getter in the class. TRIPARA1 opens
            ' another twelve-property group that uses the same layout.
            Return Me._TRIPARA1
        End Get
        Set(value As Nullable(Of Decimal))
            Me.OnTRIPARA1Changing(value)
            Me.ReportPropertyChanging("TRIPARA1")
            ' Any Nullable(Of Decimal) is accepted, including Nothing, zero and negatives.
            Me._TRIPARA1 = StructuralObject.SetValidValue(value, "TRIPARA1")
            Me.OnTRIPARA1Changed()
            Me.ReportPropertyChanged("TRIPARA1")
        End Set
    End Property
    ''' <summary>
    ''' Backing store for TRIPARA1. It defaults to Nothing.
    ''' </summary>
    Private _TRIPARA1 As Nullable(Of Decimal)
    Private Partial Sub OnTRIPARA1Changing(value As Nullable(Of Decimal))
    End Sub
    Private Partial Sub OnTRIPARA1Changed()
    End Sub

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property TRIPARA2() As Nullable(Of Decimal)
        Get
            Return Me._TRIPARA2
        End Get
        Set(value As Nullable(Of Decimal))
            ' The hook runs before reporting, so an implementation can normalise related state
            ' before the tracker records the change.
            Me.OnTRIPARA2Changing(value)
            Me.ReportPropertyChanging("TRIPARA2")
            Me._TRIPARA2 = StructuralObject.SetValidValue(value, "TRIPARA2")
            Me.OnTRIPARA2Changed()
            Me.ReportPropertyChanged("TRIPARA2")
        End Set
    End Property
    ''' <summary>
    ''' Storage for TRIPARA2.
    ''' </summary>
    Private _TRIPARA2 As Nullable(Of Decimal)
    Private Partial Sub OnTRIPARA2Changing(value As Nullable(Of Decimal))
    End Sub
    Private Partial Sub OnTRIPARA2Changed()
    End Sub

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property TRIPARB() As Nullable(Of Decimal)
        Get
            Return Me._TRIPARB
        End Get
        Set(value As Nullable(Of Decimal))
            Me.OnTRIPARBChanging(value)
            Me.ReportPropertyChanging("TRIPARB")
            ' Assigning the current value again still reports a change, because no comparison with
            ' _TRIPARB is made first.
            Me._TRIPARB = StructuralObject.SetValidValue(value, "TRIPARB")
            Me.OnTRIPARBChanged()
            Me.ReportPropertyChanged("TRIPARB")
        End Set
    End Property
    ''' <summary>
    ''' Holds TRIPARB. It is separate from TRIADMB and SUELDOB even though the names share a suffix.
    ''' </summary>
    Private _TRIPARB As Nullable(Of Decimal)
    Private Partial Sub OnTRIPARBChanging(value As Nullable(Of Decimal))
    End Sub
    Private Partial Sub OnTRIPARBChanged()
    End Sub

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property TRIPARC1() As Nullable(Of Decimal)
        Get
            Return Me._TRIPARC1
        End Get
        Set(value As Nullable(Of Decimal))
            Me.OnTRIPARC1Changing(value)
            Me.ReportPropertyChanging("TRIPARC1")
            ' A nullable value is stored exactly as passed. Nothing replaces any earlier amount.
            Me._TRIPARC1 = StructuralObject.SetValidValue(value, "TRIPARC1")
            Me.OnTRIPARC1Changed()
            Me.ReportPropertyChanged("TRIPARC1")
        End Set
    End Property
    ''' <summary>
    ''' Storage for TRIPARC1. It starts as Nothing.
    ''' </summary>
    Private _TRIPARC1 As Nullable(Of Decimal)
    Private Partial Sub OnTRIPARC1Changing(value As Nullable(Of Decimal))
    End Sub
    Private Partial Sub OnTRIPARC1Changed()
    End Sub

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property TRIPARC2() As Nullable(Of Decimal)
        Get
            Return Me._TRIPARC2
        End Get
        Set(value As Nullable(Of Decimal))
            ' The changing notification is raised before the field changes. Listeners that read
            ' TRIPARC2 in response still see the old value.
            Me.OnTRIPARC2Changing(value)
            Me.ReportPropertyChanging("TRIPARC2")
            Me._TRIPARC2 = StructuralObject.SetValidValue(value, "TRIPARC2")
            Me.OnTRIPARC2Changed()
            Me.ReportPropertyChanged("TRIPARC2")
        End Set
    End Property
    ''' <summary>
    ''' Backing field for TRIPARC2.
    ''' </summary>
    Private _TRIPARC2 As Nullable(Of Decimal)
    Private Partial Sub OnTRIPARC2Changing(value As Nullable(Of Decimal))
    End Sub
    Private Partial Sub OnTRIPARC2Changed()
    End Sub

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property TRIPARE() As Nullable(Of Decimal)
        Get
            Return Me._TRIPARE
        End Get
        Set(value As Nullable(Of Decimal))
            Me.OnTRIPAREChanging(value)
            Me.ReportPropertyChanging("TRIPARE")
            Me._TRIPARE = StructuralObject.SetValidValue(value, "TRIPARE")
            ' The changed hook runs before PropertyChanged is raised. Side effects placed in it
            ' therefore happen before any UI binding refreshes.
            Me.OnTRIPAREChanged()
            Me.ReportPropertyChanged("TRIPARE")
        End Set
    End Property
    ''' <summary>
    ''' Last of the six base TRIPAR fields.
    ''' </summary>
    Private _TRIPARE As Nullable(Of Decimal)
    Private Partial Sub OnTRIPAREChanging(value As Nullable(Of Decimal))
    End Sub
    Private Partial Sub OnTRIPAREChanged()
    End Sub

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property TRIPARA1X() As Nullable(Of Decimal)
        Get
            Return Me._TRIPARA1X
        End Get
        Set(value As Nullable(Of Decimal))
            ' The X-suffixed TRIPAR properties follow the same sequence with their own hooks and
            ' fields.
            Me.OnTRIPARA1XChanging(value)
            Me.ReportPropertyChanging("TRIPARA1X")
            Me._TRIPARA1X = StructuralObject.SetValidValue(value, "TRIPARA1X")
            Me.OnTRIPARA1XChanged()
            Me.ReportPropertyChanged("TRIPARA1X")
        End Set
    End Property
    ''' <summary>
    ''' Storage for TRIPARA1X, independent of _TRIPARA1.
    ''' </summary>
    Private _TRIPARA1X As Nullable(Of Decimal)
    Private Partial Sub OnTRIPARA1XChanging(value As Nullable(Of Decimal))
    End Sub
    Private Partial Sub OnTRIPARA1XChanged()
    End Sub

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property TRIPARA2X() As Nullable(Of Decimal)
        Get
            Return Me._TRIPARA2X
        End Get
        Set(value As Nullable(Of Decimal))
            Me.OnTRIPARA2XChanging(value)
            Me.ReportPropertyChanging("TRIPARA2X")
            ' No value check beyond SetValidValue. Extreme Decimal values are kept as given.
            Me._TRIPARA2X = StructuralObject.SetValidValue(value, "TRIPARA2X")
            Me.OnTRIPARA2XChanged()
            Me.ReportPropertyChanged("TRIPARA2X")
        End Set
    End Property
    ''' <summary>
    ''' Backing field for TRIPARA2X.
    ''' </summary>
    Private _TRIPARA2X As Nullable(Of Decimal)
    Private Partial Sub OnTRIPARA2XChanging(value As Nullable(Of Decimal))
    End Sub
    Private Partial Sub OnTRIPARA2XChanged()
    End Sub

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property TRIPARBX() As Nullable(Of Decimal)
        Get
            Return Me._TRIPARBX
        End Get
        Set(value As Nullable(Of Decimal))
            Me.OnTRIPARBXChanging(value)
            Me.ReportPropertyChanging("TRIPARBX")
            ' Stores between the two reports. That ordering is what an attached tracker relies on
            ' to pair the before and after states.
            Me._TRIPARBX = StructuralObject.SetValidValue(value, "TRIPARBX")
            Me.OnTRIPARBXChanged()
            Me.ReportPropertyChanged("TRIPARBX")
        End Set
    End Property
    ''' <summary>
    ''' Holds TRIPARBX and defaults to Nothing.
    ''' </summary>
    Private _TRIPARBX As Nullable(Of Decimal)
    Private Partial Sub OnTRIPARBXChanging(value As Nullable(Of Decimal))
    End Sub
    Private Partial Sub OnTRIPARBXChanged()
    End Sub

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property TRIPARC1X() As Nullable(Of Decimal)
        Get
            Return Me._TRIPARC1X
        End Get
        Set(value As Nullable(Of Decimal))
            Me.OnTRIPARC1XChanging(value)
            Me.ReportPropertyChanging("TRIPARC1X")
            ' The name string must match TRIPARC1X in all three places. The other TRIPAR and
            ' TRIADM properties use different strings.
            Me._TRIPARC1X = StructuralObject.SetValidValue(value, "TRIPARC1X")
            Me.OnTRIPARC1XChanged()
            Me.ReportPropertyChanged("TRIPARC1X")
        End Set
    End Property
    ''' <summary>
    ''' Storage for TRIPARC1X.
    ''' </summary>
    Private _TRIPARC1X As Nullable(Of Decimal)
    Private Partial Sub OnTRIPARC1XChanging(value As Nullable(Of Decimal))
    End Sub
    Private Partial Sub OnTRIPARC1XChanged()
    End Sub

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property TRIPARC2X() As Nullable(Of Decimal)
        Get
            Return Me._TRIPARC2X
        End Get
        Set(value As Nullable(Of Decimal))
            Me.OnTRIPARC2XChanging(value)
            Me.ReportPropertyChanging("TRIPARC2X")
            ' Nothing is stored without complaint, and HasValue then returns False for TRIPARC2X.
            Me._TRIPARC2X = StructuralObject.SetValidValue(value, "TRIPARC2X")
            Me.OnTRIPARC2XChanged()
            Me.ReportPropertyChanged("TRIPARC2X")
        End Set
    End Property
    ''' <summary>
    ''' Backing field for TRIPARC2X.
    ''' </summary>
    Private _TRIPARC2X As Nullable(Of Decimal)
    Private Partial Sub OnTRIPARC2XChanging(value As Nullable(Of Decimal))
    End Sub
    Private Partial Sub OnTRIPARC2XChanged()
    End Sub

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property TRIPAREX() As Nullable(Of Decimal)
        Get
            Return Me._TRIPAREX
        End Get
        Set(value As Nullable(Of Decimal))
            Me.OnTRIPAREXChanging(value)
            Me.ReportPropertyChanging("TRIPAREX")
            ' Last setter store of the TRIPAR group. It follows the same unguarded hook, report,
            ' store, hook, report order.
            Me._TRIPAREX = StructuralObject.SetValidValue(value, "TRIPAREX")
            Me.OnTRIPAREXChanged()
            Me.ReportPropertyChanged("TRIPAREX")
        End Set
    End Property
    ''' <summary>
    ''' Storage for TRIPAREX.
    ''' </summary>
    Private _TRIPAREX As Nullable(Of Decimal)
    Private Partial Sub OnTRIPAREXChanging(value As Nullable(Of Decimal))
    End Sub
    Private Partial Sub OnTRIPAREXChanged()
    End Sub

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property COMCARRA1() As Nullable(Of Decimal)
        Get
            ' COMCARRA1 begins the COMCARR family. Its base set of six comes first, then the two
            ' dates, then further sets of six suffixed II, III, IV and V.
            Return Me._COMCARRA1
        End Get
        Set(value As Nullable(Of Decimal))
            Me.OnCOMCARRA1Changing(value)
            Me.ReportPropertyChanging("COMCARRA1")
            ' Accepts Nothing or any Decimal. Nothing links this value to the II to V variants of
            ' the same letter.
            Me._COMCARRA1 = StructuralObject.SetValidValue(value, "COMCARRA1")
            Me.OnCOMCARRA1Changed()
            Me.ReportPropertyChanged("COMCARRA1")
        End Set
    End Property
    ''' <summary>
    ''' Backing field for COMCARRA1. It starts as Nothing.
    ''' </summary>
    Private _COMCARRA1 As Nullable(Of Decimal)
    Private Partial Sub OnCOMCARRA1Changing(value As Nullable(Of Decimal))
    End Sub
    Private Partial Sub OnCOMCARRA1Changed()
    End Sub

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property COMCARRA2() As Nullable(Of Decimal)
        Get
            Return Me._COMCARRA2
        End Get
        Set(value As Nullable(Of Decimal))
            Me.OnCOMCARRA2Changing(value)
            Me.ReportPropertyChanging("COMCARRA2")
            ' Reported as a change on every assignment. A bulk copy from another VALORESNOMINA
            ' reports each COMCARR property it writes, even unchanged ones.
            Me._COMCARRA2 = StructuralObject.SetValidValue(value, "COMCARRA2")
            Me.OnCOMCARRA2Changed()
            Me.ReportPropertyChanged("COMCARRA2")
        End Set
    End Property
    ''' <summary>
    ''' Storage for COMCARRA2.
    ''' </summary>
    Private _COMCARRA2 As Nullable(Of Decimal)
    Private Partial Sub OnCOMCARRA2Changing(value As Nullable(Of Decimal))
    End Sub
    Private Partial Sub OnCOMCARRA2Changed()
    End Sub

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property COMCARRB() As Nullable(Of Decimal)
        Get
            Return Me._COMCARRB
        End Get
        Set(value As Nullable(Of Decimal))
            Me.OnCOMCARRBChanging(value)
            Me.ReportPropertyChanging("COMCARRB")
            ' Stored after the changing report, so the tracker can still read the previous
            ' COMCARRB.
            Me._COMCARRB = StructuralObject.SetValidValue(value, "COMCARRB")
            Me.OnCOMCARRBChanged()
            Me.ReportPropertyChanged("COMCARRB")
        End Set
    End Property
    ''' <summary>
    ''' Backing field for COMCARRB.
    ''' </summary>
    Private _COMCARRB As Nullable(Of Decimal)
    Private Partial Sub OnCOMCARRBChanging(value As Nullable(Of Decimal))
    End Sub
    Private Partial Sub OnCOMCARRBChanged()
    End Sub

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property COMCARRC1() As Nullable(Of Decimal)
        Get
            Return Me._COMCARRC1
        End Get
        Set(value As Nullable(Of Decimal))
            Me.OnCOMCARRC1Changing(value)
            Me.ReportPropertyChanging("COMCARRC1")
            ' The value passes through SetValidValue unchanged, because this nullable struct has
            ' no length or nullability rule to enforce.
            Me._COMCARRC1 = StructuralObject.SetValidValue(value, "COMCARRC1")
            Me.OnCOMCARRC1Changed()
            Me.ReportPropertyChanged("COMCARRC1")
        End Set
    End Property
    ''' <summary>
    ''' Storage for COMCARRC1.
    ''' </summary>
    Private _COMCARRC1 As Nullable(Of Decimal)
    Private Partial Sub OnCOMCARRC1Changing(value As Nullable(Of Decimal))
    End Sub
    Private Partial Sub OnCOMCARRC1Changed()
    End Sub

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property COMCARRC2() As Nullable(Of Decimal)
        Get
            Return Me._COMCARRC2
        End Get
        Set(value As Nullable(Of Decimal))
            Me.OnCOMCARRC2Changing(value)
            Me.ReportPropertyChanging("COMCARRC2")
            ' The hook, report and store order here matches every other decimal property, so code
            ' written against one property behaves the same on this one.
            Me._COMCARRC2 = StructuralObject.SetValidValue(value, "COMCARRC2")
            Me.OnCOMCARRC2Changed()
            Me.ReportPropertyChanged("COMCARRC2")
        End Set
    End Property
    ''' <summary>
    ''' Backing field for COMCARRC2.
    ''' </summary>
    Private _COMCARRC2 As Nullable(Of Decimal)
    Private Partial Sub OnCOMCARRC2Changing(value As Nullable(Of Decimal))
    End Sub
    Private Partial Sub OnCOMCARRC2Changed()
    End Sub

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property COMCARRE() As Nullable(Of Decimal)
        Get
            Return Me._COMCARRE
        End Get
        Set(value As Nullable(Of Decimal))
            Me.OnCOMCARREChanging(value)
            Me.ReportPropertyChanging("COMCARRE")
            ' Last base COMCARR store. The dates come next, and then the numbered variants
            ' continue the same family.
            Me._COMCARRE = StructuralObject.SetValidValue(value, "COMCARRE")
            Me.OnCOMCARREChanged()
            Me.ReportPropertyChanged("COMCARRE")
        End Set
    End Property
    ''' <summary>
    ''' Storage for COMCARRE.
    ''' </summary>
    Private _COMCARRE As Nullable(Of Decimal)
    Private Partial Sub OnCOMCARREChanging(value As Nullable(Of Decimal))
    End Sub
    Private Partial Sub OnCOMCARREChanged()
    End Sub

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property FECHAINCIO() As Nullable(Of Date)
        Get
            ' Returns Nullable(Of Date), where Nothing means no start date rather than
            ' Date.MinValue. With FECHAINCIO Nothing, the expression FECHAINCIO < FECHAFIN
            ' evaluates to Nothing, which an If treats as False.
            Return Me._FECHAINCIO
        End Get
        Set(value As Nullable(Of Date))
            Me.OnFECHAINCIOChanging(value)
            Me.ReportPropertyChanging("FECHAINCIO")
            ' Stores the Date as passed, including its time of day and Kind. The setter does not
            ' strip the time or compare the value with FECHAFIN, so a start later than the end is
            ' accepted.
            Me._FECHAINCIO = StructuralObject.SetValidValue(value, "FECHAINCIO")
            Me.OnFECHAINCIOChanged()
            Me.ReportPropertyChanged("FECHAINCIO")
        End Set
    End Property
    ''' <summary>
    ''' Backing field for the start date. It defaults to Nothing, not to a zero Date.
    ''' </summary>
    Private _FECHAINCIO As Nullable(Of Date)
    Private Partial Sub OnFECHAINCIOChanging(value As Nullable(Of Date))
    End Sub
    Private Partial Sub OnFECHAINCIOChanged()
    End Sub

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property FECHAFIN() As Nullable(Of Date)
        Get
            ' Returns the end date or Nothing. Code that computes a span, such as FECHAFIN -
            ' FECHAINCIO, gets Nothing when either side is Nothing.
            Return Me._FECHAFIN
        End Get
        Set(value As Nullable(Of Date))
            Me.OnFECHAFINChanging(value)
            Me.ReportPropertyChanging("FECHAFIN")
            ' No ordering rule ties the two dates together in this class. An end earlier than the
            ' start is stored and reported like any other value.
            Me._FECHAFIN = StructuralObject.SetValidValue(value, "FECHAFIN")
            Me.OnFECHAFINChanged()
            Me.ReportPropertyChanged("FECHAFIN")
        End Set
    End Property
    ''' <summary>
    ''' Backing field for the end date.
    ''' </summary>
    Private _FECHAFIN As Nullable(Of Date)
    Private Partial Sub OnFECHAFINChanging(value As Nullable(Of Date))
    End Sub
    Private Partial Sub OnFECHAFINChanged()
    End Sub

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property COMCARRA1II() As Nullable(Of Decimal)
        Get
            Return Me._COMCARRA1II
        End Get
        Set(value As Nullable(Of Decimal))
            ' The II-suffixed COMCARR properties reuse the same six suffix letters with their own
            ' fields and hooks. Assigning COMCARRA1II never changes COMCARRA1.
            Me.OnCOMCARRA1IIChanging(value)
            Me.ReportPropertyChanging("COMCARRA1II")
            Me._COMCARRA1II = StructuralObject.SetValidValue(value, "COMCARRA1II")
            Me.OnCOMCARRA1IIChanged()
            Me.ReportPropertyChanged("COMCARRA1II")
        End Set
    End Property
    ''' <summary>
    ''' Storage for COMCARRA1II. It starts as Nothing.
    ''' </summary>
    Private _COMCARRA1II As Nullable(Of Decimal)
    Private Partial Sub OnCOMCARRA1IIChanging(value As Nullable(Of Decimal))
    End Sub
    Private Partial Sub OnCOMCARRA1IIChanged()
    End Sub

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property COMCARRA2II() As Nullable(Of Decimal)
        Get
            Return Me._COMCARRA2II
        End Get
        Set(value As Nullable(Of Decimal))
            Me.OnCOMCARRA2IIChanging(value)
            Me.ReportPropertyChanging("COMCARRA2II")
            ' Nothing or any Decimal is accepted without range checks.
            Me._COMCARRA2II = StructuralObject.SetValidValue(value, "COMCARRA2II")
            Me.OnCOMCARRA2IIChanged()
            Me.ReportPropertyChanged("COMCARRA2II")
        End Set
    End Property
    ''' <summary>
    ''' Backing field for COMCARRA2II.
    ''' </summary>
    Private _COMCARRA2II As Nullable(Of Decimal)
    Private Partial Sub OnCOMCARRA2IIChanging(value As Nullable(Of Decimal))
    End Sub
    Private Partial Sub OnCOMCARRA2IIChanged()
    End Sub

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property COMCARRBII() As Nullable(Of Decimal)
        Get
            Return Me._COMCARRBII
        End Get
        Set(value As Nullable(Of Decimal))
            Me.OnCOMCARRBIIChanging(value)
            Me.ReportPropertyChanging("COMCARRBII")
            ' Stored between the two reports, like every other setter here.
            Me._COMCARRBII = StructuralObject.SetValidValue(value, "COMCARRBII")
            Me.OnCOMCARRBIIChanged()
            Me.ReportPropertyChanged("COMCARRBII")
        End Set
    End Property
    ''' <summary>
    ''' Storage for COMCARRBII.
    ''' </summary>
    Private _COMCARRBII As Nullable(Of Decimal)
    Private Partial Sub OnCOMCARRBIIChanging(value As Nullable(Of Decimal))
    End Sub
    Private Partial Sub OnCOMCARRBIIChanged()
    End Sub

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property COMCARRC1II() As Nullable(Of Decimal)
        Get
            Return Me._COMCARRC1II
        End Get
        Set(value As Nullable(Of Decimal))
            ' The changing hook can read COMCARRC1 and COMCARRC1II side by side, since neither
            ' setter writes the other's field.
            Me.OnCOMCARRC1IIChanging(value)
            Me.ReportPropertyChanging("COMCARRC1II")
            Me._COMCARRC1II = StructuralObject.SetValidValue(value, "COMCARRC1II")
            Me.OnCOMCARRC1IIChanged()
            Me.ReportPropertyChanged("COMCARRC1II")
        End Set
    End Property
    ''' <summary>
    ''' Backing field for COMCARRC1II.
    ''' </summary>
    Private _COMCARRC1II As Nullable(Of Decimal)
    Private Partial Sub OnCOMCARRC1IIChanging(value As Nullable(Of Decimal))
    End Sub
    Private Partial Sub OnCOMCARRC1IIChanged()
    End Sub

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property COMCARRC2II() As Nullable(Of Decimal)
        Get
            Return Me._COMCARRC2II
        End Get
        Set(value As Nullable(Of Decimal))
            Me.OnCOMCARRC2IIChanging(value)
            Me.ReportPropertyChanging("COMCARRC2II")
            ' A repeated assignment of the same amount still produces both notifications.
            Me._COMCARRC2II = StructuralObject.SetValidValue(value, "COMCARRC2II")
            Me.OnCOMCARRC2IIChanged()
            Me.ReportPropertyChanged("COMCARRC2II")
        End Set
    End Property
    ''' <summary>
    ''' Storage for COMCARRC2II.
    ''' </summary>
    Private _COMCARRC2II As Nullable(Of Decimal)
    Private Partial Sub OnCOMCARRC2IIChanging(value As Nullable(Of Decimal))
    End Sub
    Private Partial Sub OnCOMCARRC2IIChanged()
    End Sub

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property COMCARREII() As Nullable(Of Decimal)
        Get
            Return Me._COMCARREII
        End Get
        Set(value As Nullable(Of Decimal))
            Me.OnCOMCARREIIChanging(value)
            Me.ReportPropertyChanging("COMCARREII")
            ' Last store of the II set. The III set that follows repeats the layout.
            Me._COMCARREII = StructuralObject.SetValidValue(value, "COMCARREII")
            Me.OnCOMCARREIIChanged()
            Me.ReportPropertyChanged("COMCARREII")
        End Set
    End Property
    ''' <summary>
    ''' Backing field for COMCARREII.
    ''' </summary>
    Private _COMCARREII As Nullable(Of Decimal)
    Private Partial Sub OnCOMCARREIIChanging(value As Nullable(Of Decimal))
    End Sub
    Private Partial Sub OnCOMCARREIIChanged()
    End Sub

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property COMCARRA1III() As Nullable(Of Decimal)
        Get
            Return Me._COMCARRA1III
        End Get
        Set(value As Nullable(Of Decimal))
            ' Starts the III set. Its hooks and fields are separate from those of the II and IV
            ' sets.
            Me.OnCOMCARRA1IIIChanging(value)
            Me.ReportPropertyChanging("COMCARRA1III")
            Me._COMCARRA1III = StructuralObject.SetValidValue(value, "COMCARRA1III")
            Me.OnCOMCARRA1IIIChanged()
            Me.ReportPropertyChanged("COMCARRA1III")
        End Set
    End Property
    ''' <summary>
    ''' Storage for COMCARRA1III. It defaults to Nothing.
    ''' </summary>
    Private _COMCARRA1III As Nullable(Of Decimal)
    Private Partial Sub OnCOMCARRA1IIIChanging(value As Nullable(Of Decimal))
    End Sub
    Private Partial Sub OnCOMCARRA1IIIChanged()
    End Sub

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property COMCARRA2III() As Nullable(Of Decimal)
        Get
            Return Me._COMCARRA2III
        End Get
        Set(value As Nullable(Of Decimal))
            Me.OnCOMCARRA2IIIChanging(value)
            Me.ReportPropertyChanging("COMCARRA2III")
            ' Accepts Nothing, which clears any earlier amount and is reported as a change.
            Me._COMCARRA2III = StructuralObject.SetValidValue(value, "COMCARRA2III")
            Me.OnCOMCARRA2IIIChanged()
            Me.ReportPropertyChanged("COMCARRA2III")
        End Set
    End Property
    ''' <summary>
    ''' Backing field for COMCARRA2III.
    ''' </summary>
    Private _COMCARRA2III As Nullable(Of Decimal)
    Private Partial Sub OnCOMCARRA2IIIChanging(value As Nullable(Of Decimal))
    End Sub
    Private Partial Sub OnCOMCARRA2IIIChanged()
    End Sub

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property COMCARRBIII() As Nullable(Of Decimal)
        Get
            Return Me._COMCARRBIII
        End Get
        Set(value As Nullable(Of Decimal))
            Me.OnCOMCARRBIIIChanging(value)
            Me.ReportPropertyChanging("COMCARRBIII")
            ' The tracker's record of COMCARRBIII is opened by the preceding report and closed by
            ' the one after the changed hook.
            Me._COMCARRBIII = StructuralObject.SetValidValue(value, "COMCARRBIII")
            Me.OnCOMCARRBIIIChanged()
            Me.ReportPropertyChanged("COMCARRBIII")
        End Set
    End Property
    ''' <summary>
    ''' Storage for COMCARRBIII.
    ''' </summary>
    Private _COMCARRBIII As Nullable(Of Decimal)
    Private Partial Sub OnCOMCARRBIIIChanging(value As Nullable(Of Decimal))
    End Sub
    Private Partial Sub OnCOMCARRBIIIChanged()
    End Sub

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property COMCARRC1III() As Nullable(Of Decimal)
        Get
            Return Me._COMCARRC1III
        End Get
        Set(value As Nullable(Of Decimal))
            Me.OnCOMCARRC1IIIChanging(value)
            Me.ReportPropertyChanging("COMCARRC1III")
            ' Stores the Decimal unchanged. A value such as 0.125D keeps all three decimal places
            ' here.
            Me._COMCARRC1III = StructuralObject.SetValidValue(value, "COMCARRC1III")
            Me.OnCOMCARRC1IIIChanged()
            Me.ReportPropertyChanged("COMCARRC1III")
        End Set
    End Property
    ''' <summary>
    ''' Backing field for COMCARRC1III.
    ''' </summary>
    Private _COMCARRC1III As Nullable(Of Decimal)
    Private Partial Sub OnCOMCARRC1IIIChanging(value As Nullable(Of Decimal))
    End Sub
    Private Partial Sub OnCOMCARRC1IIIChanged()
    End Sub

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property COMCARRC2III() As Nullable(Of Decimal)
        Get
            Return Me._COMCARRC2III
        End Get
        Set(value As Nullable(Of Decimal))
            Me.OnCOMCARRC2IIIChanging(value)
            Me.ReportPropertyChanging("COMCARRC2III")
            ' No equality guard, so an unchanged write is still reported.
            Me._COMCARRC2III = StructuralObject.SetValidValue(value, "COMCARRC2III")
            Me.OnCOMCARRC2IIIChanged()
            Me.ReportPropertyChanged("COMCARRC2III")
        End Set
    End Property
    ''' <summary>
    ''' Storage for COMCARRC2III.
    ''' </summary>
    Private _COMCARRC2III As Nullable(Of Decimal)
    Private Partial Sub OnCOMCARRC2IIIChanging(value As Nullable(Of Decimal))
    End Sub
    Private Partial Sub OnCOMCARRC2IIIChanged()
    End Sub

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property COMCARREIII() As Nullable(Of Decimal)
        Get
            Return Me._COMCARREIII
        End Get
        Set(value As Nullable(Of Decimal))
            Me.OnCOMCARREIIIChanging(value)
            Me.ReportPropertyChanging("COMCARREIII")
            ' Last store of the III set.
            Me._COMCARREIII = StructuralObject.SetValidValue(value, "COMCARREIII")
            Me.OnCOMCARREIIIChanged()
            Me.ReportPropertyChanged("COMCARREIII")
        End Set
    End Property
    ''' <summary>
    ''' Backing field for COMCARREIII.
    ''' </summary>
    Private _COMCARREIII As Nullable(Of Decimal)
    Private Partial Sub OnCOMCARREIIIChanging(value As Nullable(Of Decimal))
    End Sub
    Private Partial Sub OnCOMCARREIIIChanged()
    End Sub

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property COMCARRA1IV() As Nullable(Of Decimal)
        Get
            Return Me._COMCARRA1IV
        End Get
        Set(value As Nullable(Of Decimal))
            ' The IV set begins here with its own six properties and hooks.
            Me.OnCOMCARRA1IVChanging(value)
            Me.ReportPropertyChanging("COMCARRA1IV")
            Me._COMCARRA1IV = StructuralObject.SetValidValue(value, "COMCARRA1IV")
            Me.OnCOMCARRA1IVChanged()
            Me.ReportPropertyChanged("COMCARRA1IV")
        End Set
    End Property
    ''' <summary>
    ''' Storage for COMCARRA1IV. It starts as Nothing.
    ''' </summary>
    Private _COMCARRA1IV As Nullable(Of Decimal)
    Private Partial Sub OnCOMCARRA1IVChanging(value As Nullable(Of Decimal))
    End Sub
    Private Partial Sub OnCOMCARRA1IVChanged()
    End Sub

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property COMCARRA2IV() As Nullable(Of Decimal)
        Get
            Return Me._COMCARRA2IV
        End Get
        Set(value As Nullable(Of Decimal))
            Me.OnCOMCARRA2IVChanging(value)
            Me.ReportPropertyChanging("COMCARRA2IV")
            ' Any nullable Decimal is accepted, including Nothing and negatives.
            Me._COMCARRA2IV = StructuralObject.SetValidValue(value, "COMCARRA2IV")
            Me.OnCOMCARRA2IVChanged()
            Me.ReportPropertyChanged("COMCARRA2IV")
        End Set
    End Property
    ''' <summary>
    ''' Backing field for COMCARRA2IV.
    ''' </summary>
    Private _COMCARRA2IV As Nullable(Of Decimal)
    Private Partial Sub OnCOMCARRA2IVChanging(value As Nullable(Of Decimal))
    End Sub
    Private Partial Sub OnCOMCARRA2IVChanged()
    End Sub

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property COMCARRBIV() As Nullable(Of Decimal)
        Get
            Return Me._COMCARRBIV
        End Get
        Set(value As Nullable(Of Decimal))
            Me.OnCOMCARRBIVChanging(value)
            Me.ReportPropertyChanging("COMCARRBIV")
            ' Stored after the changing report so that the old COMCARRBIV stays visible to the
            ' tracker until this line runs.
            Me._COMCARRBIV = StructuralObject.SetValidValue(value, "COMCARRBIV")
            Me.OnCOMCARRBIVChanged()
            Me.ReportPropertyChanged("COMCARRBIV")
        End Set
    End Property
    ''' <summary>
    ''' Storage for COMCARRBIV.
    ''' </summary>
    Private _COMCARRBIV As Nullable(Of Decimal)
    Private Partial Sub OnCOMCARRBIVChanging(value As Nullable(Of Decimal))
    End Sub
    Private Partial Sub OnCOMCARRBIVChanged()
    End Sub

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property COMCARRC1IV() As Nullable(Of Decimal)
        Get
            Return Me._COMCARRC1IV
        End Get
        Set(value As Nullable(Of Decimal))
            Me.OnCOMCARRC1IVChanging(value)
            Me.ReportPropertyChanging("COMCARRC1IV")
            ' If a hook implementation throws before this line, COMCARRC1IV keeps its previous
            ' value.
            Me._COMCARRC1IV = StructuralObject.SetValidValue(value, "COMCARRC1IV")
            Me.OnCOMCARRC1IVChanged()
            Me.ReportPropertyChanged("COMCARRC1IV")
        End Set
    End Property
    ''' <summary>
    ''' Backing field for COMCARRC1IV.
    ''' </summary>
    Private _COMCARRC1IV As Nullable(Of Decimal)
    Private Partial Sub OnCOMCARRC1IVChanging(value As Nullable(Of Decimal))
    End Sub
    Private Partial Sub OnCOMCARRC1IVChanged()
    End Sub

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property COMCARRC2IV() As Nullable(Of Decimal)
        Get
            Return Me._COMCARRC2IV
        End Get
        Set(value As Nullable(Of Decimal))
            Me.OnCOMCARRC2IVChanging(value)
            Me.ReportPropertyChanging("COMCARRC2IV")
            ' Writes are reported even when the value is unchanged.
            Me._COMCARRC2IV = StructuralObject.SetValidValue(value, "COMCARRC2IV")
            Me.OnCOMCARRC2IVChanged()
            Me.ReportPropertyChanged("COMCARRC2IV")
        End Set
    End Property
    ''' <summary>
    ''' Storage for COMCARRC2IV.
    ''' </summary>
    Private _COMCARRC2IV As Nullable(Of Decimal)
    Private Partial Sub OnCOMCARRC2IVChanging(value As Nullable(Of Decimal))
    End Sub
    Private Partial Sub OnCOMCARRC2IVChanged()
    End Sub

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property COMCARREIV() As Nullable(Of Decimal)
        Get
            Return Me._COMCARREIV
        End Get
        Set(value As Nullable(Of Decimal))
            Me.OnCOMCARREIVChanging(value)
            Me.ReportPropertyChanging("COMCARREIV")
            ' Last store of the IV set.
            Me._COMCARREIV = StructuralObject.SetValidValue(value, "COMCARREIV")
            Me.OnCOMCARREIVChanged()
            Me.ReportPropertyChanged("COMCARREIV")
        End Set
    End Property
    ''' <summary>
    ''' Backing field for COMCARREIV.
    ''' </summary>
    Private _COMCARREIV As Nullable(Of Decimal)
    Private Partial Sub OnCOMCARREIVChanging(value As Nullable(Of Decimal))
    End Sub
    Private Partial Sub OnCOMCARREIVChanged()
    End Sub

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property COMCARRA1V() As Nullable(Of Decimal)
        Get
            Return Me._COMCARRA1V
        End Get
        Set(value As Nullable(Of Decimal))
            ' The V set is the last group of six COMCARR properties and follows the same setter
            ' sequence.
            Me.OnCOMCARRA1VChanging(value)
            Me.ReportPropertyChanging("COMCARRA1V")
            Me._COMCARRA1V = StructuralObject.SetValidValue(value, "COMCARRA1V")
            Me.OnCOMCARRA1VChanged()
            Me.ReportPropertyChanged("COMCARRA1V")
        End Set
    End Property
    ''' <summary>
    ''' Storage for COMCARRA1V. It defaults to Nothing.
    ''' </summary>
    Private _COMCARRA1V As Nullable(Of Decimal)
    Private Partial Sub OnCOMCARRA1VChanging(value As Nullable(Of Decimal))
    End Sub
    Private Partial Sub OnCOMCARRA1VChanged()
    End Sub

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property COMCARRA2V() As Nullable(Of Decimal)
        Get
            Return Me._COMCARRA2V
        End Get
        Set(value As Nullable(Of Decimal))
            Me.OnCOMCARRA2VChanging(value)
            Me.ReportPropertyChanging("COMCARRA2V")
            ' Nothing is valid here and clears the stored amount.
            Me._COMCARRA2V = StructuralObject.SetValidValue(value, "COMCARRA2V")
            Me.OnCOMCARRA2VChanged()
            Me.ReportPropertyChanged("COMCARRA2V")
        End Set
    End Property
    ''' <summary>
    ''' Backing field for COMCARRA2V.
    ''' </summary>
    Private _COMCARRA2V As Nullable(Of Decimal)
    Private Partial Sub OnCOMCARRA2VChanging(value As Nullable(Of Decimal))
    End Sub
    Private Partial Sub OnCOMCARRA2VChanged()
    End Sub

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property COMCARRBV() As Nullable(Of Decimal)
        Get
            Return Me._COMCARRBV
        End Get
        Set(value As Nullable(Of Decimal))
            Me.OnCOMCARRBVChanging(value)
            Me.ReportPropertyChanging("COMCARRBV")
            ' Stored between the two reports, matching every other property in the class.
            Me._COMCARRBV = StructuralObject.SetValidValue(value, "COMCARRBV")
            Me.OnCOMCARRBVChanged()
            Me.ReportPropertyChanged("COMCARRBV")
        End Set
    End Property
    ''' <summary>
    ''' Storage for COMCARRBV.
    ''' </summary>
    Private _COMCARRBV As Nullable(Of Decimal)
    Private Partial Sub OnCOMCARRBVChanging(value As Nullable(Of Decimal))
    End Sub
    Private Partial Sub OnCOMCARRBVChanged()
    End Sub

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property COMCARRC1V() As Nullable(Of Decimal)
        Get
            Return Me._COMCARRC1V
        End Get
        Set(value As Nullable(Of Decimal))
            Me.OnCOMCARRC1VChanging(value)
            Me.ReportPropertyChanging("COMCARRC1V")
            ' Keeps the Decimal exactly as passed. No rounding happens in this class.
            Me._COMCARRC1V = StructuralObject.SetValidValue(value, "COMCARRC1V")
            Me.OnCOMCARRC1VChanged()
            Me.ReportPropertyChanged("COMCARRC1V")
        End Set
    End Property
    ''' <summary>
    ''' Backing field for COMCARRC1V.
    ''' </summary>
    Private _COMCARRC1V As Nullable(Of Decimal)
    Private Partial Sub OnCOMCARRC1VChanging(value As Nullable(Of Decimal))
    End Sub
    Private Partial Sub OnCOMCARRC1VChanged()
    End Sub

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property COMCARRC2V() As Nullable(Of Decimal)
        Get
            Return Me._COMCARRC2V
        End Get
        Set(value As Nullable(Of Decimal))
            Me.OnCOMCARRC2VChanging(value)
            Me.ReportPropertyChanging("COMCARRC2V")
            ' A same-value assignment is still reported, because no comparison with _COMCARRC2V is
            ' made first.
            Me._COMCARRC2V = StructuralObject.SetValidValue(value, "COMCARRC2V")
            Me.OnCOMCARRC2VChanged()
            Me.ReportPropertyChanged("COMCARRC2V")
        End Set
    End Property
    ''' <summary>
    ''' Storage for COMCARRC2V.
    ''' </summary>
    Private _COMCARRC2V As Nullable(Of Decimal)
    Private Partial Sub OnCOMCARRC2VChanging(value As Nullable(Of Decimal))
    End Sub
    Private Partial Sub OnCOMCARRC2VChanged()
    End Sub

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property COMCARREV() As Nullable(Of Decimal)
        Get
            Return Me._COMCARREV
        End Get
        Set(value As Nullable(Of Decimal))
            Me.OnCOMCARREVChanging(value)
            Me.ReportPropertyChanging("COMCARREV")
            ' Final property store in the class. It runs the same unguarded hook, report, store,
            ' hook, report sequence as all non-key properties.
            Me._COMCARREV = StructuralObject.SetValidValue(value, "COMCARREV")
            Me.OnCOMCARREVChanged()
            Me.ReportPropertyChanged("COMCARREV")
        End Set
    End Property
    ''' <summary>
    ''' Last backing field of the entity. It holds COMCARREV and starts as Nothing.
    ''' </summary>
    Private _COMCARREV As Nullable(Of Decimal)
    Private Partial Sub OnCOMCARREVChanging(value As Nullable(Of Decimal))
    End Sub
    Private Partial Sub OnCOMCARREVChanged()
    End Sub

End Class
#End Region
