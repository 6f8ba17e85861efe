' Defines an Entity Framework entity class bound to the conceptual model's RETRIBUCIONBASICA
' entity: an integer key, a flat block of required decimal amounts, an optional integer IDRPT and
' a single-valued link to an RPT entity. Values arrive either through the shared factory, which
' fills every required scalar in one call, or through the individual properties. Each setter wraps
' its field write between change-reporting calls to the EntityObject base, so a context tracking
' the instance learns of every edit. The two navigation properties read and write the RPT link
' through the relationship manager under one relationship name and role.
Imports System.ComponentModel
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

''' <summary>
''' The namespace and name here must match the model metadata for the context to map this class to
''' its entity. Serializable admits binary serialization, and DataContract with IsReference True
''' makes the data-contract serializer write each instance once and refer back to it afterwards.
''' That lets a graph in which this entity and its related RPT point at each other serialize without
''' looping.
''' </summary>
<EdmEntityTypeAttribute(NamespaceName:="Model", Name:="RETRIBUCIONBASICA")>
<Serializable()>
<DataContractAttribute(IsReference:=True)>
Public Class RETRIBUCIONBASICA
    Inherits EntityObject
    
    #Region "Factory Method"
    
    '''<summary>
    ''' Create a new RETRIBUCIONBASICA object.
    '''</summary>
    '''<param name="iDRETRIBUCION">Initial value of the IDRETRIBUCION property.</param>
    '''<param name="cOMCARRA1T1">Initial value of the COMCARRA1T1 property.</param>
    '''<param name="cOMCARRA2T1">Initial value of the COMCARRA2T1 property.</param>
    '''<param name="cOMCARRBT1">Initial value of the COMCARRBT1 property.</param>
    '''<param name="cOMCARRC1T1">Initial value of the COMCARRC1T1 property.</param>
    '''<param name="cOMCARRC2T1">Initial value of the COMCARRC2T1 property.</param>
    '''<param name="cOMCARRET1">Initial value of the COMCARRET1 property.</param>
    '''<param name="sUELDOA1">Initial value of the SUELDOA1 property.</param>
    '''<param name="sUELDOA1X">Initial value of the SUELDOA1X property.</param>
    '''<param name="sUELDOA2">Initial value of the SUELDOA2 property.</param>
    '''<param name="sUELDOA2X">Initial value of the SUELDOA2X property.</param>
    '''<param name="sUELDOB">Initial value of the SUELDOB property.</param>
    '''<param name="sUELDOBX">Initial value of the SUELDOBX property.</param>
    '''<param name="sUELDOC1">Initial value of the SUELDOC1 property.</param>
    '''<param name="sUELDOC1X">Initial value of the SUELDOC1X property.</param>
    '''<param name="sUELDOC2">Initial value of the SUELDOC2 property.</param>
    '''<param name="sUELDOC2X">Initial value of the SUELDOC2X property.</param>
    '''<param name="sUELDOE">Initial value of the SUELDOE property.</param>
    '''<param name="sUELDOEX">Initial value of the SUELDOEX property.</param>
    '''<param name="tRIADMA1">Initial value of the TRIADMA1 property.</param>
    '''<param name="tRIADMA1X">Initial value of the TRIADMA1X property.</param>
    '''<param name="tRIADMA2">Initial value of the TRIADMA2 property.</param>
    '''<param name="tRIADMA2X">Initial value of the TRIADMA2X property.</param>
    '''<param name="tRIADMB">Initial value of the TRIADMB property.</param>
    '''<param name="tRIADMBX">Initial value of the TRIADMBX property.</param>
    '''<param name="tRIADMC1">Initial value of the TRIADMC1 property.</param>
    '''<param name="tRIADMC1X">Initial value of the TRIADMC1X property.</param>
    '''<param name="tRIADMC2">Initial value of the TRIADMC2 property.</param>
    '''<param name="tRIADMC2X">Initial value of the TRIADMC2X property.</param>
    '''<param name="tRIADME">Initial value of the TRIADME property.</param>
    '''<param name="tRIADMEX">Initial value of the TRIADMEX property.</param>
    '''<param name="tRICAMA1">Initial value of the TRICAMA1 property.</param>
    '''<param name="tRICAMA1X">Initial value of the TRICAMA1X property.</param>
    '''<param name="tRICAMA2">Initial value of the TRICAMA2 property.</param>
    '''<param name="tRICAMA2X">Initial value of the TRICAMA2X property.</param>
    '''<param name="tRICAMB">Initial value of the TRICAMB property.</param>
    '''<param name="tRICAMBX">Initial value of the TRICAMBX property.</param>
    '''<param name="tRICAMC1">Initial value of the TRICAMC1 property.</param>
    '''<param name="tRICAMC1X">Initial value of the TRICAMC1X property.</param>
    '''<param name="tRICAMC2">Initial value of the TRICAMC2 property.</param>
    '''<param name="tRICAMC2X">Initial value of the TRICAMC2X property.</param>
    '''<param name="tRICAME">Initial value of the TRICAME property.</param>
    '''<param name="tRICAMEX">Initial value of the TRICAMEX property.</param>
    '''<param name="cOMCARRA1T2">Initial value of the COMCARRA1T2 property.</param>
    '''<param name="cOMCARRA2T2">Initial value of the COMCARRA2T2 property.</param>
    '''<param name="cOMCARRBT2">Initial value of the COMCARRBT2 property.</param>
    '''<param name="cOMCARRC1T2">Initial value of the COMCARRC1T2 property.</param>
    '''<param name="cOMCARRC2T2">Initial value of the COMCARRC2T2 property.</param>
    '''<param name="cOMCARRET2">Initial value of the COMCARRET2 property.</param>
    '''<param name="cOMCARRA1T3">Initial value of the COMCARRA1T3 property.</param>
    '''<param name="cOMCARRA2T3">Initial value of the COMCARRA2T3 property.</param>
    '''<param name="cOMCARRBT3">Initial value of the COMCARRBT3 property.</param>
    '''<param name="cOMCARRC1T3">Initial value of the COMCARRC1T3 property.</param>
    '''<param name="cOMCARRC2T3">Initial value of the COMCARRC2T3 property.</param>
    '''<param name="cOMCARRET3">Initial value of the COMCARRET3 property.</param>
    '''<param name="cOMCARRA1T4">Initial value of the COMCARRA1T4 property.</param>
    '''<param name="cOMCARRA2T4">Initial value of the COMCARRA2T4 property.</param>
    '''<param name="cOMCARRBT4">Initial value of the COMCARRBT4 property.</param>
    '''<param name="cOMCARRC1T4">Initial value of the COMCARRC1T4 property.</param>
    '''<param name="cOMCARRC2T4">Initial value of the COMCARRC2T4 property.</param>
    '''<param name="cOMCARRET4">Initial value of the COMCARRET4 property.</param>
    '''<param name="cOMCARRA1T5">Initial value of the COMCARRA1T5 property.</param>
    '''<param name="cOMCARRA2T5">Initial value of the COMCARRA2T5 property.</param>
    '''<param name="cOMCARRBT5">Initial value of the COMCARRBT5 property.</param>
    '''<param name="cOMCARRC1T5">Initial value of the COMCARRC1T5 property.</param>
    '''<param name="cOMCARRC2T5">Initial value of the COMCARRC2T5 property.</param>
    '''<param name="cOMCARRET5">Initial value of the COMCARRET5 property.</param>
    Public Shared Function CreateRETRIBUCIONBASICA(ByVal iDRETRIBUCION As Global.System.Int32, ByVal cOMCARRA1T1 As Global.System.Decimal, ByVal cOMCARRA2T1 As Global.System.Decimal, ByVal cOMCARRBT1 As Global.System.Decimal, ByVal cOMCARRC1T1 As Global.System.Decimal, ByVal cOMCARRC2T1 As Global.System.Decimal, ByVal cOMCARRET1 As Global.System.Decimal, ByVal sUELDOA1 As Global.System.Decimal, ByVal sUELDOA1X As Global.System.Decimal, ByVal sUELDOA2 As Global.System.Decimal, ByVal sUELDOA2X As Global.System.Decimal, ByVal sUELDOB As Global.System.Decimal, ByVal sUELDOBX As Global.System.Decimal, ByVal sUELDOC1 As Global.System.Decimal, ByVal sUELDOC1X As Global.System.Decimal, ByVal sUELDOC2 As Global.System.Decimal, ByVal sUELDOC2X As Global.System.Decimal, ByVal sUELDOE As Global.System.Decimal, ByVal sUELDOEX As Global.System.Decimal, ByVal tRIADMA1 As Global.System.Decimal, ByVal tRIADMA1X As Global.System.Decimal, ByVal tRIADMA2 As Global.System.Decimal, ByVal tRIADMA2X As Global.System.Decimal, ByVal tRIADMB As Global.System.Decimal, ByVal tRIADMBX As Global.System.Decimal, ByVal tRIADMC1 As Global.System.Decimal, ByVal tRIADMC1X As Global.System.Decimal, ByVal tRIADMC2 As Global.System.Decimal, ByVal tRIADMC2X As Global.System.Decimal, ByVal tRIADME As Global.System.Decimal, ByVal tRIADMEX As Global.System.Decimal, ByVal tRICAMA1 As Global.System.Decimal, ByVal tRICAMA1X As Global.System.Decimal, ByVal tRICAMA2 As Global.System.Decimal, ByVal tRICAMA2X As Global.System.Decimal, ByVal tRICAMB As Global.System.Decimal, ByVal tRICAMBX As Global.System.Decimal, ByVal tRICAMC1 As Global.System.Decimal, ByVal tRICAMC1X As Global.System.Decimal, ByVal tRICAMC2 As Global.System.Decimal, ByVal tRICAMC2X As Global.System.Decimal, ByVal tRICAME As Global.System.Decimal, ByVal tRICAMEX As Global.System.Decimal, ByVal cOMCARRA1T2 As Global.System.Decimal, ByVal cOMCARRA2T2 As Global.System.Decimal, ByVal cOMCARRBT2 As Global.System.Decimal, ByVal cOMCARRC1T2 As Global.System.Decimal, ByVal cOMCARRC2T2 As Global.System.Decimal, ByVal cOMCARRET2 As Global.System.Decimal, ByVal cOMCARRA1T3 As Global.System.Decimal, ByVal cOMCARRA2T3 As Global.System.Decimal, ByVal cOMCARRBT3 As Global.System.Decimal, ByVal cOMCARRC1T3 As Global.System.Decimal, ByVal cOMCARRC2T3 As Global.System.Decimal, ByVal cOMCARRET3 As Global.System.Decimal, ByVal cOMCARRA1T4 As Global.System.Decimal, ByVal cOMCARRA2T4 As Global.System.Decimal, ByVal cOMCARRBT4 As Global.System.Decimal, ByVal cOMCARRC1T4 As Global.System.Decimal, ByVal cOMCARRC2T4 As Global.System.Decimal, ByVal cOMCARRET4 As Global.System.Decimal, ByVal cOMCARRA1T5 As Global.System.Decimal, ByVal cOMCARRA2T5 As Global.System.Decimal, ByVal cOMCARRBT5 As Global.System.Decimal, ByVal cOMCARRC1T5 As Global.System.Decimal, ByVal cOMCARRC2T5 As Global.System.Decimal, ByVal cOMCARRET5 As Global.System.Decimal) As RETRIBUCIONBASICA
        ' New leaves every decimal field at 0, the key at 0 and IDRPT at Nothing until the
        ' assignments below overwrite them.
        Dim rETRIBUCIONBASICA As New RETRIBUCIONBASICA
        ' A new instance's key field starts at 0, so passing 0 skips the notifications in the key
        ' setter, while any other value, say 7, goes through them. The object is not attached yet,
        ' so the rule that blocks key changes on tracked entities does not apply here.
        rETRIBUCIONBASICA.IDRETRIBUCION = iDRETRIBUCION
        ' Assignments go through the public setters rather than the fields, so each one raises
        ' both change reports. On an instance that no context tracks yet, those reports reach only
        ' the object's own change events, which nothing has subscribed to at this point.
        rETRIBUCIONBASICA.COMCARRA1T1 = cOMCARRA1T1
        rETRIBUCIONBASICA.COMCARRA2T1 = cOMCARRA2T1
        rETRIBUCIONBASICA.COMCARRBT1 = cOMCARRBT1
        rETRIBUCIONBASICA.COMCARRC1T1 = cOMCARRC1T1
        rETRIBUCIONBASICA.COMCARRC2T1 = cOMCARRC2T1
        rETRIBUCIONBASICA.COMCARRET1 = cOMCARRET1
        ' The SUELDO block pairs each suffix A1, A2, B, C1, C2 and E with an X-ended twin. That is
        ' the same suffix order the COMCARR tier above uses.
        rETRIBUCIONBASICA.SUELDOA1 = sUELDOA1
        rETRIBUCIONBASICA.SUELDOA1X = sUELDOA1X
        rETRIBUCIONBASICA.SUELDOA2 = sUELDOA2
        rETRIBUCIONBASICA.SUELDOA2X = sUELDOA2X
        rETRIBUCIONBASICA.SUELDOB = sUELDOB
        rETRIBUCIONBASICA.SUELDOBX = sUELDOBX
        rETRIBUCIONBASICA.SUELDOC1 = sUELDOC1
        rETRIBUCIONBASICA.SUELDOC1X = sUELDOC1X
        rETRIBUCIONBASICA.SUELDOC2 = sUELDOC2
        rETRIBUCIONBASICA.SUELDOC2X = sUELDOC2X
        rETRIBUCIONBASICA.SUELDOE = sUELDOE
        rETRIBUCIONBASICA.SUELDOEX = sUELDOEX
        ' The TRIADM block repeats the SUELDO layout exactly: six suffixes, each followed by its X
        ' twin.
        rETRIBUCIONBASICA.TRIADMA1 = tRIADMA1
        rETRIBUCIONBASICA.TRIADMA1X = tRIADMA1X
        rETRIBUCIONBASICA.TRIADMA2 = tRIADMA2
        rETRIBUCIONBASICA.TRIADMA2X = tRIADMA2X
        rETRIBUCIONBASICA.TRIADMB = tRIADMB
        rETRIBUCIONBASICA.TRIADMBX = tRIADMBX
        rETRIBUCIONBASICA.TRIADMC1 = tRIADMC1
        rETRIBUCIONBASICA.TRIADMC1X = tRIADMC1X
        rETRIBUCIONBASICA.TRIADMC2 = tRIADMC2
        rETRIBUCIONBASICA.TRIADMC2X = tRIADMC2X
        rETRIBUCIONBASICA.TRIADME = tRIADME
        rETRIBUCIONBASICA.TRIADMEX = tRIADMEX
        ' The TRICAM block is the third with the same twelve-member layout, so these three blocks
        ' can be handled by the same suffix loop if one is ever written.
        rETRIBUCIONBASICA.TRICAMA1 = tRICAMA1
        rETRIBUCIONBASICA.TRICAMA1X = tRICAMA1X
        rETRIBUCIONBASICA.TRICAMA2 = tRICAMA2
        rETRIBUCIONBASICA.TRICAMA2X = tRICAMA2X
        rETRIBUCIONBASICA.TRICAMB = tRICAMB
        rETRIBUCIONBASICA.TRICAMBX = tRICAMBX
        rETRIBUCIONBASICA.TRICAMC1 = tRICAMC1
        rETRIBUCIONBASICA.TRICAMC1X = tRICAMC1X
        rETRIBUCIONBASICA.TRICAMC2 = tRICAMC2
        rETRIBUCIONBASICA.TRICAMC2X = tRICAMC2X
        rETRIBUCIONBASICA.TRICAME = tRICAME
        rETRIBUCIONBASICA.TRICAMEX = tRICAMEX
        ' The COMCARR tiers T2 to T5 come last because the parameters follow the property
        ' declaration order, and those properties are declared after TRICAMEX and IDRPT. Every
        ' parameter after the key is a Decimal, so a caller who shifts one argument still compiles
        ' and silently stores amounts in the wrong members. Named arguments guard against that.
        rETRIBUCIONBASICA.COMCARRA1T2 = cOMCARRA1T2
        rETRIBUCIONBASICA.COMCARRA2T2 = cOMCARRA2T2
        rETRIBUCIONBASICA.COMCARRBT2 = cOMCARRBT2
        rETRIBUCIONBASICA.COMCARRC1T2 = cOMCARRC1T2
        rETRIBUCIONBASICA.COMCARRC2T2 = cOMCARRC2T2
        rETRIBUCIONBASICA.COMCARRET2 = cOMCARRET2
        ' Tier T3 uses the same six suffixes in the same order as T1 and T2.
        rETRIBUCIONBASICA.COMCARRA1T3 = cOMCARRA1T3
        rETRIBUCIONBASICA.COMCARRA2T3 = cOMCARRA2T3
        rETRIBUCIONBASICA.COMCARRBT3 = cOMCARRBT3
        rETRIBUCIONBASICA.COMCARRC1T3 = cOMCARRC1T3
        rETRIBUCIONBASICA.COMCARRC2T3 = cOMCARRC2T3
        rETRIBUCIONBASICA.COMCARRET3 = cOMCARRET3
        ' Tier T4 follows the same pattern; only the trailing digit changes.
        rETRIBUCIONBASICA.COMCARRA1T4 = cOMCARRA1T4
        rETRIBUCIONBASICA.COMCARRA2T4 = cOMCARRA2T4
        rETRIBUCIONBASICA.COMCARRBT4 = cOMCARRBT4
        rETRIBUCIONBASICA.COMCARRC1T4 = cOMCARRC1T4
        rETRIBUCIONBASICA.COMCARRC2T4 = cOMCARRC2T4
        rETRIBUCIONBASICA.COMCARRET4 = cOMCARRET4
        ' T5 is the highest tier this class declares. Code that walks the COMCARR tiers must stop
        ' at 5, since no COMCARR member ends in T6.
        rETRIBUCIONBASICA.COMCARRA1T5 = cOMCARRA1T5
        rETRIBUCIONBASICA.COMCARRA2T5 = cOMCARRA2T5
        rETRIBUCIONBASICA.COMCARRBT5 = cOMCARRBT5
        rETRIBUCIONBASICA.COMCARRC1T5 = cOMCARRC1T5
        rETRIBUCIONBASICA.COMCARRC2T5 = cOMCARRC2T5
        rETRIBUCIONBASICA.COMCARRET5 = cOMCARRET5
        ' The returned object is detached and unsaved, with IDRPT Nothing and no RPT linked. It
        ' must be added to a context before SaveChanges will insert it, and any RPT link has to be
        ' set separately afterwards.
        Return rETRIBUCIONBASICA
    End Function
    
    #End Region
    
    #Region "Scalar Properties"
    
    ''' <summary>
    ''' This is the only entity-key member. While a context tracks the object, its value identifies
    ''' the object within that context, so two attached instances cannot share a key value.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
    Public Property IDRETRIBUCION() As Global.System.Int32
        Get
            ' Returns the field as stored; nothing is computed or loaded on read.
            Return Me._IDRETRIBUCION
        End Get
        Set
            ' This guard is the one place the class compares old and new values. For a tracked
            ' entity the framework rejects any attempt to change a key member, so writing the
            ' key's current value must not reach the report below. An assignment of 7 over 7
            ' therefore does nothing, while 7 to 8 on a tracked entity fails inside the change
            ' report.
            If (Me._IDRETRIBUCION <> value) Then
                ' Reporting before the write lets the change tracker capture the value still in
                ' the field as the original. The order of changing report, write, then changed
                ' report must therefore be kept.
                Me.ReportPropertyChanging("IDRETRIBUCION")
                ' SetValidValue is the framework's validation helper. For a non-nullable Int32
                ' there is no null to reject, so the stored value equals the one passed in.
                Me._IDRETRIBUCION = StructuralObject.SetValidValue(value, "IDRETRIBUCION")
                ' Reported after the write so that listeners and the tracker read the new value.
                Me.ReportPropertyChanged("IDRETRIBUCION")
            End If
        End Set
    End Property
    ''' <summary>
    ''' Holds 0 until the factory, a setter or loading from the store assigns it.
    ''' </summary>
    Private _IDRETRIBUCION As Global.System.Int32
    
    ''' <summary>
    ''' Not a key and not nullable, which is why the property type is a plain Decimal rather than a
    ''' nullable one: the row must always carry a value.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
    Public Property COMCARRA1T1() As Global.System.Decimal
        Get
            ' Reads the raw field. Decimal keeps its scale in memory, so 10.50 assigned here reads
            ' back as 10.50 with its trailing zero.
            Return Me._COMCARRA1T1
        End Get
        Set
            ' Unlike the key setter, this one has no equality guard, so every assignment is
            ' reported even when it writes the same amount.
            Me.ReportPropertyChanging("COMCARRA1T1")
            ' The helper returns the decimal unchanged, because a value type can never be the null
            ' that the helper rejects for non-nullable members.
            Me._COMCARRA1T1 = StructuralObject.SetValidValue(value, "COMCARRA1T1")
            ' On a tracked entity in the Unchanged state this report moves it to Modified, so
            ' SaveChanges sends an update that includes this column.
            Me.ReportPropertyChanged("COMCARRA1T1")
        End Set
    End Property
    ''' <summary>
    ''' Backing field, 0D until assigned.
    ''' </summary>
    Private _COMCARRA1T1 As Global.System.Decimal
    
    ''' <summary>
    ''' A2 is the second of the six suffixes A1, A2, B, C1, C2 and E that each COMCARR tier repeats.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
    Public Property COMCARRA2T1() As Global.System.Decimal
        Get
            Return Me._COMCARRA2T1
        End Get
        Set
            ' Same report, write, report sequence as every decimal setter; skipping the first call
            ' would leave the tracker without an original value for this member.
            Me.ReportPropertyChanging("COMCARRA2T1")
            Me._COMCARRA2T1 = StructuralObject.SetValidValue(value, "COMCARRA2T1")
            Me.ReportPropertyChanged("COMCARRA2T1")
        End Set
    End Property
    Private _COMCARRA2T1 As Global.System.Decimal
    
    ''' <summary>
    ''' B is the only suffix in each tier without a digit; otherwise it behaves like its siblings.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
    Public Property COMCARRBT1() As Global.System.Decimal
        Get
            Return Me._COMCARRBT1
        End Get
        Set
            Me.ReportPropertyChanging("COMCARRBT1")
            Me._COMCARRBT1 = StructuralObject.SetValidValue(value, "COMCARRBT1")
            Me.ReportPropertyChanged("COMCARRBT1")
        End Set
    End Property
    Private _COMCARRBT1 As Global.System.Decimal
    
    ''' <summary>
    ''' C1 and C2 form a numbered pair in the same way A1 and A2 do.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
    Public Property COMCARRC1T1() As Global.System.Decimal
        Get
            Return Me._COMCARRC1T1
        End Get
        Set
            Me.ReportPropertyChanging("COMCARRC1T1")
            Me._COMCARRC1T1 = StructuralObject.SetValidValue(value, "COMCARRC1T1")
            Me.ReportPropertyChanged("COMCARRC1T1")
        End Set
    End Property
    Private _COMCARRC1T1 As Global.System.Decimal
    
    ''' <summary>
    ''' C2 is the fifth suffix of the T1 tier.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
    Public Property COMCARRC2T1() As Global.System.Decimal
        Get
            Return Me._COMCARRC2T1
        End Get
        Set
            Me.ReportPropertyChanging("COMCARRC2T1")
            Me._COMCARRC2T1 = StructuralObject.SetValidValue(value, "COMCARRC2T1")
            Me.ReportPropertyChanged("COMCARRC2T1")
        End Set
    End Property
    Private _COMCARRC2T1 As Global.System.Decimal
    
    ''' <summary>
    ''' E closes the T1 tier. The next COMCARR member in declaration order is COMCARRA1T2, which is
    ''' declared after IDRPT.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
    Public Property COMCARRET1() As Global.System.Decimal
        Get
            Return Me._COMCARRET1
        End Get
        Set
            ' Assigning 0 here on a new object still raises both notifications, because nothing
            ' compares the value with the 0 already in the field.
            Me.ReportPropertyChanging("COMCARRET1")
            Me._COMCARRET1 = StructuralObject.SetValidValue(value, "COMCARRET1")
            Me.ReportPropertyChanged("COMCARRET1")
        End Set
    End Property
    Private _COMCARRET1 As Global.System.Decimal
    
    ''' <summary>
    ''' The SUELDO members carry no tier digit. Each of the six suffixes has a base member and an
    ''' X-ended twin, twelve members in all.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
    Public Property SUELDOA1() As Global.System.Decimal
        Get
            ' Getter with no side effects; reading it never marks the entity as changed.
            Return Me._SUELDOA1
        End Get
        Set
            Me.ReportPropertyChanging("SUELDOA1")
            Me._SUELDOA1 = StructuralObject.SetValidValue(value, "SUELDOA1")
            Me.ReportPropertyChanged("SUELDOA1")
        End Set
    End Property
    Private _SUELDOA1 As Global.System.Decimal
    
    ''' <summary>
    ''' The X twin is an independent column. Nothing in the class derives one member from the other,
    ''' so setting SUELDOA1 to 1500.50 leaves SUELDOA1X at whatever it held, which is 0 on a new
    ''' object.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
    Public Property SUELDOA1X() As Global.System.Decimal
        Get
            Return Me._SUELDOA1X
        End Get
        Set
            ' Each twin is reported under its own member name, so the tracker marks only the
            ' column that was actually assigned.
            Me.ReportPropertyChanging("SUELDOA1X")
            Me._SUELDOA1X = StructuralObject.SetValidValue(value, "SUELDOA1X")
            Me.ReportPropertyChanged("SUELDOA1X")
        End Set
    End Property
    Private _SUELDOA1X As Global.System.Decimal
    
    ''' <summary>
    ''' A2 plays in the SUELDO block the same role it plays in the COMCARR tiers.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
    Public Property SUELDOA2() As Global.System.Decimal
        Get
            Return Me._SUELDOA2
        End Get
        Set
            Me.ReportPropertyChanging("SUELDOA2")
            Me._SUELDOA2 = StructuralObject.SetValidValue(value, "SUELDOA2")
            Me.ReportPropertyChanged("SUELDOA2")
        End Set
    End Property
    Private _SUELDOA2 As Global.System.Decimal
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
    Public Property SUELDOA2X() As Global.System.Decimal
        Get
            Return Me._SUELDOA2X
        End Get
        Set
            Me.ReportPropertyChanging("SUELDOA2X")
            Me._SUELDOA2X = StructuralObject.SetValidValue(value, "SUELDOA2X")
            Me.ReportPropertyChanged("SUELDOA2X")
        End Set
    End Property
    Private _SUELDOA2X As Global.System.Decimal
    
    ''' <summary>
    ''' The SUELDO block reuses the COMCARR suffix set, with B again having no digit.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
    Public Property SUELDOB() As Global.System.Decimal
        Get
            Return Me._SUELDOB
        End Get
        Set
            Me.ReportPropertyChanging("SUELDOB")
            Me._SUELDOB = StructuralObject.SetValidValue(value, "SUELDOB")
            Me.ReportPropertyChanged("SUELDOB")
        End Set
    End Property
    Private _SUELDOB As Global.System.Decimal
    
    ''' <summary>
    ''' BX is the X twin of SUELDOB and is stored and reported separately from it.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
    Public Property SUELDOBX() As Global.System.Decimal
        Get
            Return Me._SUELDOBX
        End Get
        Set
            Me.ReportPropertyChanging("SUELDOBX")
            Me._SUELDOBX = StructuralObject.SetValidValue(value, "SUELDOBX")
            Me.ReportPropertyChanged("SUELDOBX")
        End Set
    End Property
    Private _SUELDOBX As Global.System.Decimal
    
    ''' <summary>
    ''' Same pattern for C1 and its X twin below.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
    Public Property SUELDOC1() As Global.System.Decimal
        Get
            Return Me._SUELDOC1
        End Get
        Set
            Me.ReportPropertyChanging("SUELDOC1")
            Me._SUELDOC1 = StructuralObject.SetValidValue(value, "SUELDOC1")
            Me.ReportPropertyChanged("SUELDOC1")
        End Set
    End Property
    Private _SUELDOC1 As Global.System.Decimal
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
    Public Property SUELDOC1X() As Global.System.Decimal
        Get
            Return Me._SUELDOC1X
        End Get
        Set
            Me.ReportPropertyChanging("SUELDOC1X")
            Me._SUELDOC1X = StructuralObject.SetValidValue(value, "SUELDOC1X")
            Me.ReportPropertyChanged("SUELDOC1X")
        End Set
    End Property
    Private _SUELDOC1X As Global.System.Decimal
    
    ''' <summary>
    ''' Declared in the same relative position as COMCARRC2T1 within its group.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
    Public Property SUELDOC2() As Global.System.Decimal
        Get
            Return Me._SUELDOC2
        End Get
        Set
            Me.ReportPropertyChanging("SUELDOC2")
            Me._SUELDOC2 = StructuralObject.SetValidValue(value, "SUELDOC2")
            Me.ReportPropertyChanged("SUELDOC2")
        End Set
    End Property
    Private _SUELDOC2 As Global.System.Decimal
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
    Public Property SUELDOC2X() As Global.System.Decimal
        Get
            Return Me._SUELDOC2X
        End Get
        Set
            Me.ReportPropertyChanging("SUELDOC2X")
            Me._SUELDOC2X = StructuralObject.SetValidValue(value, "SUELDOC2X")
            Me.ReportPropertyChanged("SUELDOC2X")
        End Set
    End Property
    Private _SUELDOC2X As Global.System.Decimal
    
    ''' <summary>
    ''' E is the last suffix of the SUELDO block; its X twin follows.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
    Public Property SUELDOE() As Global.System.Decimal
        Get
            Return Me._SUELDOE
        End Get
        Set
            Me.ReportPropertyChanging("SUELDOE")
            Me._SUELDOE = StructuralObject.SetValidValue(value, "SUELDOE")
            Me.ReportPropertyChanged("SUELDOE")
        End Set
    End Property
    Private _SUELDOE As Global.System.Decimal
    
    ''' <summary>
    ''' SUELDOEX is the final SUELDO member, and the TRIADM block starts right after it.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
    Public Property SUELDOEX() As Global.System.Decimal
        Get
            Return Me._SUELDOEX
        End Get
        Set
            Me.ReportPropertyChanging("SUELDOEX")
            Me._SUELDOEX = StructuralObject.SetValidValue(value, "SUELDOEX")
            Me.ReportPropertyChanged("SUELDOEX")
        End Set
    End Property
    Private _SUELDOEX As Global.System.Decimal
    
    ''' <summary>
    ''' The TRIADM block repeats the twelve-member base and X layout used by SUELDO.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
    Public Property TRIADMA1() As Global.System.Decimal
        Get
            Return Me._TRIADMA1
        End Get
        Set
            ' The member-name strings passed to the reports must equal the property name exactly.
            ' A mismatched string would make the framework look up a member that does not exist.
            Me.ReportPropertyChanging("TRIADMA1")
            Me._TRIADMA1 = StructuralObject.SetValidValue(value, "TRIADMA1")
            Me.ReportPropertyChanged("TRIADMA1")
        End Set
    End Property
    Private _TRIADMA1 As Global.System.Decimal
    
    ''' <summary>
    ''' This X twin is independent of TRIADMA1, just as the SUELDO twins are independent of each
    ''' other.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
    Public Property TRIADMA1X() As Global.System.Decimal
        Get
            Return Me._TRIADMA1X
        End Get
        Set
            Me.ReportPropertyChanging("TRIADMA1X")
            Me._TRIADMA1X = StructuralObject.SetValidValue(value, "TRIADMA1X")
            Me.ReportPropertyChanged("TRIADMA1X")
        End Set
    End Property
    Private _TRIADMA1X As Global.System.Decimal
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
    Public Property TRIADMA2() As Global.System.Decimal
        Get
            Return Me._TRIADMA2
        End Get
        Set
            Me.ReportPropertyChanging("TRIADMA2")
            Me._TRIADMA2 = StructuralObject.SetValidValue(value, "TRIADMA2")
            Me.ReportPropertyChanged("TRIADMA2")
        End Set
    End Property
    Private _TRIADMA2 As Global.System.Decimal
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
    Public Property TRIADMA2X() As Global.System.Decimal
        Get
            Return Me._TRIADMA2X
        End Get
        Set
            Me.ReportPropertyChanging("TRIADMA2X")
            Me._TRIADMA2X = StructuralObject.SetValidValue(value, "TRIADMA2X")
            Me.ReportPropertyChanged("TRIADMA2X")
        End Set
    End Property
    Private _TRIADMA2X As Global.System.Decimal
    
    ''' <summary>
    ''' B with its X twin BX, matching SUELDOB and SUELDOBX.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
    Public Property TRIADMB() As Global.System.Decimal
        Get
            Return Me._TRIADMB
        End Get
        Set
            Me.ReportPropertyChanging("TRIADMB")
            Me._TRIADMB = StructuralObject.SetValidValue(value, "TRIADMB")
            Me.ReportPropertyChanged("TRIADMB")
        End Set
    End Property
    Private _TRIADMB As Global.System.Decimal
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
    Public Property TRIADMBX() As Global.System.Decimal
        Get
            Return Me._TRIADMBX
        End Get
        Set
            Me.ReportPropertyChanging("TRIADMBX")
            Me._TRIADMBX = StructuralObject.SetValidValue(value, "TRIADMBX")
            Me.ReportPropertyChanged("TRIADMBX")
        End Set
    End Property
    Private _TRIADMBX As Global.System.Decimal
    
    ''' <summary>
    ''' TRIADM C1 and C2 follow the same numbered-pair convention as the other blocks.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
    Public Property TRIADMC1() As Global.System.Decimal
        Get
            Return Me._TRIADMC1
        End Get
        Set
            Me.ReportPropertyChanging("TRIADMC1")
            Me._TRIADMC1 = StructuralObject.SetValidValue(value, "TRIADMC1")
            Me.ReportPropertyChanged("TRIADMC1")
        End Set
    End Property
    Private _TRIADMC1 As Global.System.Decimal
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
    Public Property TRIADMC1X() As Global.System.Decimal
        Get
            Return Me._TRIADMC1X
        End Get
        Set
            Me.ReportPropertyChanging("TRIADMC1X")
            Me._TRIADMC1X = StructuralObject.SetValidValue(value, "TRIADMC1X")
            Me.ReportPropertyChanged("TRIADMC1X")
        End Set
    End Property
    Private _TRIADMC1X As Global.System.Decimal
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
    Public Property TRIADMC2() As Global.System.Decimal
        Get
            Return Me._TRIADMC2
        End Get
        Set
            Me.ReportPropertyChanging("TRIADMC2")
            Me._TRIADMC2 = StructuralObject.SetValidValue(value, "TRIADMC2")
            Me.ReportPropertyChanged("TRIADMC2")
        End Set
    End Property
    Private _TRIADMC2 As Global.System.Decimal
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
    Public Property TRIADMC2X() As Global.System.Decimal
        Get
            Return Me._TRIADMC2X
        End Get
        Set
            Me.ReportPropertyChanging("TRIADMC2X")
            Me._TRIADMC2X = StructuralObject.SetValidValue(value, "TRIADMC2X")
            Me.ReportPropertyChanged("TRIADMC2X")
        End Set
    End Property
    Private _TRIADMC2X As Global.System.Decimal
    
    ''' <summary>
    ''' E and EX close the TRIADM block.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
    Public Property TRIADME() As Global.System.Decimal
        Get
            Return Me._TRIADME
        End Get
        Set
            Me.ReportPropertyChanging("TRIADME")
            Me._TRIADME = StructuralObject.SetValidValue(value, "TRIADME")
            Me.ReportPropertyChanged("TRIADME")
        End Set
    End Property
    Private _TRIADME As Global.System.Decimal
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
    Public Property TRIADMEX() As Global.System.Decimal
        Get
            Return Me._TRIADMEX
        End Get
        Set
            Me.ReportPropertyChanging("TRIADMEX")
            Me._TRIADMEX = StructuralObject.SetValidValue(value, "TRIADMEX")
            Me.ReportPropertyChanged("TRIADMEX")
        End Set
    End Property
    Private _TRIADMEX As Global.System.Decimal
    
    ''' <summary>
    ''' The TRICAM block is the third twelve-member base and X block, laid out like TRIADM.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
    Public Property TRICAMA1() As Global.System.Decimal
        Get
            Return Me._TRICAMA1
        End Get
        Set
            ' Like all decimal setters, no range check is applied here, so negative amounts and
            ' zero are stored as given.
            Me.ReportPropertyChanging("TRICAMA1")
            Me._TRICAMA1 = StructuralObject.SetValidValue(value, "TRICAMA1")
            Me.ReportPropertyChanged("TRICAMA1")
        End Set
    End Property
    Private _TRICAMA1 As Global.System.Decimal
    
    ''' <summary>
    ''' TRICAMA1X is paired by name only; no code keeps it in step with TRICAMA1.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
    Public Property TRICAMA1X() As Global.System.Decimal
        Get
            Return Me._TRICAMA1X
        End Get
        Set
            Me.ReportPropertyChanging("TRICAMA1X")
            Me._TRICAMA1X = StructuralObject.SetValidValue(value, "TRICAMA1X")
            Me.ReportPropertyChanged("TRICAMA1X")
        End Set
    End Property
    Private _TRICAMA1X As Global.System.Decimal
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
    Public Property TRICAMA2() As Global.System.Decimal
        Get
            Return Me._TRICAMA2
        End Get
        Set
            Me.ReportPropertyChanging("TRICAMA2")
            Me._TRICAMA2 = StructuralObject.SetValidValue(value, "TRICAMA2")
            Me.ReportPropertyChanged("TRICAMA2")
        End Set
    End Property
    Private _TRICAMA2 As Global.System.Decimal
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
    Public Property TRICAMA2X() As Global.System.Decimal
        Get
            Return Me._TRICAMA2X
        End Get
        Set
            Me.ReportPropertyChanging("TRICAMA2X")
            Me._TRICAMA2X = StructuralObject.SetValidValue(value, "TRICAMA2X")
            Me.ReportPropertyChanged("TRICAMA2X")
        End Set
    End Property
    Private _TRICAMA2X As Global.System.Decimal
    
    ''' <summary>
    ''' B and BX again, in the same slot as in the SUELDO and TRIADM blocks.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
    Public Property TRICAMB() As Global.System.Decimal
        Get
            Return Me._TRICAMB
        End Get
        Set
            Me.ReportPropertyChanging("TRICAMB")
            Me._TRICAMB = StructuralObject.SetValidValue(value, "TRICAMB")
            Me.ReportPropertyChanged("TRICAMB")
        End Set
    End Property
    Private _TRICAMB As Global.System.Decimal
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
    Public Property TRICAMBX() As Global.System.Decimal
        Get
            Return Me._TRICAMBX
        End Get
        Set
            Me.ReportPropertyChanging("TRICAMBX")
            Me._TRICAMBX = StructuralObject.SetValidValue(value, "TRICAMBX")
            Me.ReportPropertyChanged("TRICAMBX")
        End Set
    End Property
    Private _TRICAMBX As Global.System.Decimal
    
    ''' <summary>
    ''' C1 of TRICAM, followed by its X twin.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
    Public Property TRICAMC1() As Global.System.Decimal
        Get
            Return Me._TRICAMC1
        End Get
        Set
            Me.ReportPropertyChanging("TRICAMC1")
            Me._TRICAMC1 = StructuralObject.SetValidValue(value, "TRICAMC1")
            Me.ReportPropertyChanged("TRICAMC1")
        End Set
    End Property
    Private _TRICAMC1 As Global.System.Decimal
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
    Public Property TRICAMC1X() As Global.System.Decimal
        Get
            Return Me._TRICAMC1X
        End Get
        Set
            Me.ReportPropertyChanging("TRICAMC1X")
            Me._TRICAMC1X = StructuralObject.SetValidValue(value, "TRICAMC1X")
            Me.ReportPropertyChanged("TRICAMC1X")
        End Set
    End Property
    Private _TRICAMC1X As Global.System.Decimal
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
    Public Property TRICAMC2() As Global.System.Decimal
        Get
            Return Me._TRICAMC2
        End Get
        Set
            Me.ReportPropertyChanging("TRICAMC2")
            Me._TRICAMC2 = StructuralObject.SetValidValue(value, "TRICAMC2")
            Me.ReportPropertyChanged("TRICAMC2")
        End Set
    End Property
    Private _TRICAMC2 As Global.System.Decimal
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
    Public Property TRICAMC2X() As Global.System.Decimal
        Get
            Return Me._TRICAMC2X
        End Get
        Set
            Me.ReportPropertyChanging("TRICAMC2X")
            Me._TRICAMC2X = StructuralObject.SetValidValue(value, "TRICAMC2X")
            Me.ReportPropertyChanged("TRICAMC2X")
        End Set
    End Property
    Private _TRICAMC2X As Global.System.Decimal
    
    ''' <summary>
    ''' E and EX are the last TRICAM members; IDRPT follows them in declaration order.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
    Public Property TRICAME() As Global.System.Decimal
        Get
            Return Me._TRICAME
        End Get
        Set
            Me.ReportPropertyChanging("TRICAME")
            Me._TRICAME = StructuralObject.SetValidValue(value, "TRICAME")
            Me.ReportPropertyChanged("TRICAME")
        End Set
    End Property
    Private _TRICAME As Global.System.Decimal
    
    ''' <summary>
    ''' TRICAMEX is the final member of the three base and X blocks.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
    Public Property TRICAMEX() As Global.System.Decimal
        Get
            Return Me._TRICAMEX
        End Get
        Set
            Me.ReportPropertyChanging("TRICAMEX")
            Me._TRICAMEX = StructuralObject.SetValidValue(value, "TRICAMEX")
            Me.ReportPropertyChanged("TRICAMEX")
        End Set
    End Property
    Private _TRICAMEX As Global.System.Decimal
    
    ''' <summary>
    ''' This is the one nullable scalar, typed Nullable(Of Int32), so Nothing is a legal stored
    ''' value. The factory takes no parameter for it, so a factory-made object has IDRPT.HasValue
    ''' False.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property IDRPT() As Global.System.Nullable(Of Global.System.Int32)
        Get
            ' Returns Nothing when no value has been set; callers must test HasValue before
            ' reading Value.
            Return Me._IDRPT
        End Get
        Set
            ' No guard here either: setting 12 and then Nothing produces two pairs of reports, and
            ' each marks the member changed on a tracked entity.
            Me.ReportPropertyChanging("IDRPT")
            ' Because the member is declared nullable, the helper lets Nothing through instead of
            ' rejecting it.
            Me._IDRPT = StructuralObject.SetValidValue(value, "IDRPT")
            Me.ReportPropertyChanged("IDRPT")
        End Set
    End Property
    Private _IDRPT As Global.System.Nullable(Of Global.System.Int32)
    
    ''' <summary>
    ''' The COMCARR tiers resume here with T2. Each of T2 to T5 again has the six suffixes in T1
    ''' order, 30 COMCARR members across the five tiers.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
    Public Property COMCARRA1T2() As Global.System.Decimal
        Get
            Return Me._COMCARRA1T2
        End Get
        Set
            ' Reporting unconditionally means that writing 0 over 0 still moves a tracked
            ' Unchanged entity to Modified.
            Me.ReportPropertyChanging("COMCARRA1T2")
            Me._COMCARRA1T2 = StructuralObject.SetValidValue(value, "COMCARRA1T2")
            Me.ReportPropertyChanged("COMCARRA1T2")
        End Set
    End Property
    Private _COMCARRA1T2 As Global.System.Decimal
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
    Public Property COMCARRA2T2() As Global.System.Decimal
        Get
            Return Me._COMCARRA2T2
        End Get
        Set
            Me.ReportPropertyChanging("COMCARRA2T2")
            Me._COMCARRA2T2 = StructuralObject.SetValidValue(value, "COMCARRA2T2")
            Me.ReportPropertyChanged("COMCARRA2T2")
        End Set
    End Property
    Private _COMCARRA2T2 As Global.System.Decimal
    
    ''' <summary>
    ''' Tier T2, suffix B.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
    Public Property COMCARRBT2() As Global.System.Decimal
        Get
            Return Me._COMCARRBT2
        End Get
        Set
            Me.ReportPropertyChanging("COMCARRBT2")
            Me._COMCARRBT2 = StructuralObject.SetValidValue(value, "COMCARRBT2")
            Me.ReportPropertyChanged("COMCARRBT2")
        End Set
    End Property
    Private _COMCARRBT2 As Global.System.Decimal
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
    Public Property COMCARRC1T2() As Global.System.Decimal
        Get
            Return Me._COMCARRC1T2
        End Get
        Set
            Me.ReportPropertyChanging("COMCARRC1T2")
            Me._COMCARRC1T2 = StructuralObject.SetValidValue(value, "COMCARRC1T2")
            Me.ReportPropertyChanged("COMCARRC1T2")
        End Set
    End Property
    Private _COMCARRC1T2 As Global.System.Decimal
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
    Public Property COMCARRC2T2() As Global.System.Decimal
        Get
            Return Me._COMCARRC2T2
        End Get
        Set
            Me.ReportPropertyChanging("COMCARRC2T2")
            Me._COMCARRC2T2 = StructuralObject.SetValidValue(value, "COMCARRC2T2")
            Me.ReportPropertyChanged("COMCARRC2T2")
        End Set
    End Property
    Private _COMCARRC2T2 As Global.System.Decimal
    
    ''' <summary>
    ''' COMCARRET2 ends tier T2.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
    Public Property COMCARRET2() As Global.System.Decimal
        Get
            Return Me._COMCARRET2
        End Get
        Set
            Me.ReportPropertyChanging("COMCARRET2")
            Me._COMCARRET2 = StructuralObject.SetValidValue(value, "COMCARRET2")
            Me.ReportPropertyChanged("COMCARRET2")
        End Set
    End Property
    Private _COMCARRET2 As Global.System.Decimal
    
    ''' <summary>
    ''' Tier T3 starts with A1, exactly as T1 and T2 do.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
    Public Property COMCARRA1T3() As Global.System.Decimal
        Get
            Return Me._COMCARRA1T3
        End Get
        Set
            Me.ReportPropertyChanging("COMCARRA1T3")
            Me._COMCARRA1T3 = StructuralObject.SetValidValue(value, "COMCARRA1T3")
            Me.ReportPropertyChanged("COMCARRA1T3")
        End Set
    End Property
    Private _COMCARRA1T3 As Global.System.Decimal
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
    Public Property COMCARRA2T3() As Global.System.Decimal
        Get
            Return Me._COMCARRA2T3
        End Get
        Set
            Me.ReportPropertyChanging("COMCARRA2T3")
            Me._COMCARRA2T3 = StructuralObject.SetValidValue(value, "COMCARRA2T3")
            Me.ReportPropertyChanged("COMCARRA2T3")
        End Set
    End Property
    Private _COMCARRA2T3 As Global.System.Decimal
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
    Public Property COMCARRBT3() As Global.System.Decimal
        Get
            Return Me._COMCARRBT3
        End Get
        Set
            Me.ReportPropertyChanging("COMCARRBT3")
            Me._COMCARRBT3 = StructuralObject.SetValidValue(value, "COMCARRBT3")
            Me.ReportPropertyChanged("COMCARRBT3")
        End Set
    End Property
    Private _COMCARRBT3 As Global.System.Decimal
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
    Public Property COMCARRC1T3() As Global.System.Decimal
        Get
            Return Me._COMCARRC1T3
        End Get
        Set
            Me.ReportPropertyChanging("COMCARRC1T3")
            Me._COMCARRC1T3 = StructuralObject.SetValidValue(value, "COMCARRC1T3")
            Me.ReportPropertyChanged("COMCARRC1T3")
        End Set
    End Property
    Private _COMCARRC1T3 As Global.System.Decimal
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
    Public Property COMCARRC2T3() As Global.System.Decimal
        Get
            Return Me._COMCARRC2T3
        End Get
        Set
            Me.ReportPropertyChanging("COMCARRC2T3")
            Me._COMCARRC2T3 = StructuralObject.SetValidValue(value, "COMCARRC2T3")
            Me.ReportPropertyChanged("COMCARRC2T3")
        End Set
    End Property
    Private _COMCARRC2T3 As Global.System.Decimal
    
    ''' <summary>
    ''' COMCARRET3 ends tier T3.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
    Public Property COMCARRET3() As Global.System.Decimal
        Get
            Return Me._COMCARRET3
        End Get
        Set
            Me.ReportPropertyChanging("COMCARRET3")
            Me._COMCARRET3 = StructuralObject.SetValidValue(value, "COMCARRET3")
            Me.ReportPropertyChanged("COMCARRET3")
        End Set
    End Property
    Private _COMCARRET3 As Global.System.Decimal
    
    ''' <summary>
    ''' Tier T4 begins; its members differ from T3 only in the digit.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
    Public Property COMCARRA1T4() As Global.System.Decimal
        Get
            Return Me._COMCARRA1T4
        End Get
        Set
            Me.ReportPropertyChanging("COMCARRA1T4")
            Me._COMCARRA1T4 = StructuralObject.SetValidValue(value, "COMCARRA1T4")
            Me.ReportPropertyChanged("COMCARRA1T4")
        End Set
    End Property
    Private _COMCARRA1T4 As Global.System.Decimal
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
    Public Property COMCARRA2T4() As Global.System.Decimal
        Get
            Return Me._COMCARRA2T4
        End Get
        Set
            Me.ReportPropertyChanging("COMCARRA2T4")
            Me._COMCARRA2T4 = StructuralObject.SetValidValue(value, "COMCARRA2T4")
            Me.ReportPropertyChanged("COMCARRA2T4")
        End Set
    End Property
    Private _COMCARRA2T4 As Global.System.Decimal
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
    Public Property COMCARRBT4() As Global.System.Decimal
        Get
            Return Me._COMCARRBT4
        End Get
        Set
            Me.ReportPropertyChanging("COMCARRBT4")
            Me._COMCARRBT4 = StructuralObject.SetValidValue(value, "COMCARRBT4")
            Me.ReportPropertyChanged("COMCARRBT4")
        End Set
    End Property
    Private _COMCARRBT4 As Global.System.Decimal
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
    Public Property COMCARRC1T4() As Global.System.Decimal
        Get
            Return Me._COMCARRC1T4
        End Get
        Set
            Me.ReportPropertyChanging("COMCARRC1T4")
            Me._COMCARRC1T4 = StructuralObject.SetValidValue(value, "COMCARRC1T4")
            Me.ReportPropertyChanged("COMCARRC1T4")
        End Set
    End Property
    Private _COMCARRC1T4 As Global.System.Decimal
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
    Public Property COMCARRC2T4() As Global.System.Decimal
        Get
            Return Me._COMCARRC2T4
        End Get
        Set
            Me.ReportPropertyChanging("COMCARRC2T4")
            Me._COMCARRC2T4 = StructuralObject.SetValidValue(value, "COMCARRC2T4")
            Me.ReportPropertyChanged("COMCARRC2T4")
        End Set
    End Property
    Private _COMCARRC2T4 As Global.System.Decimal
    
    ''' <summary>
    ''' COMCARRET4 ends tier T4.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
    Public Property COMCARRET4() As Global.System.Decimal
        Get
            Return Me._COMCARRET4
        End Get
        Set
            Me.ReportPropertyChanging("COMCARRET4")
            Me._COMCARRET4 = StructuralObject.SetValidValue(value, "COMCARRET4")
            Me.ReportPropertyChanged("COMCARRET4")
        End Set
    End Property
    Private _COMCARRET4 As Global.System.Decimal
    
    ''' <summary>
    ''' Tier T5, the last COMCARR tier in the class.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
    Public Property COMCARRA1T5() As Global.System.Decimal
        Get
            Return Me._COMCARRA1T5
        End Get
        Set
            Me.ReportPropertyChanging("COMCARRA1T5")
            Me._COMCARRA1T5 = StructuralObject.SetValidValue(value, "COMCARRA1T5")
            Me.ReportPropertyChanged("COMCARRA1T5")
        End Set
    End Property
    Private _COMCARRA1T5 As Global.System.Decimal
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
    Public Property COMCARRA2T5() As Global.System.Decimal
        Get
            Return Me._COMCARRA2T5
        End Get
        Set
            Me.ReportPropertyChanging("COMCARRA2T5")
            Me._COMCARRA2T5 = StructuralObject.SetValidValue(value, "COMCARRA2T5")
            Me.ReportPropertyChanged("COMCARRA2T5")
        End Set
    End Property
    Private _COMCARRA2T5 As Global.System.Decimal
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
    Public Property COMCARRBT5() As Global.System.Decimal
        Get
            Return Me._COMCARRBT5
        End Get
        Set
            Me.ReportPropertyChanging("COMCARRBT5")
            Me._COMCARRBT5 = StructuralObject.SetValidValue(value, "COMCARRBT5")
            Me.ReportPropertyChanged("COMCARRBT5")
        End Set
    End Property
    Private _COMCARRBT5 As Global.System.Decimal
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
    Public Property COMCARRC1T5() As Global.System.Decimal
        Get
            Return Me._COMCARRC1T5
        End Get
        Set
            Me.ReportPropertyChanging("COMCARRC1T5")
            Me._COMCARRC1T5 = StructuralObject.SetValidValue(value, "COMCARRC1T5")
            Me.ReportPropertyChanged("COMCARRC1T5")
        End Set
    End Property
    Private _COMCARRC1T5 As Global.System.Decimal
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
    Public Property COMCARRC2T5() As Global.System.Decimal
        Get
            Return Me._COMCARRC2T5
        End Get
        Set
            Me.ReportPropertyChanging("COMCARRC2T5")
            Me._COMCARRC2T5 = StructuralObject.SetValidValue(value, "COMCARRC2T5")
            Me.ReportPropertyChanged("COMCARRC2T5")
        End Set
    End Property
    Private _COMCARRC2T5 As Global.System.Decimal
    
    ''' <summary>
    ''' COMCARRET5 is the final scalar property, and its factory parameter is the last one.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
    Public Property COMCARRET5() As Global.System.Decimal
        Get
            Return Me._COMCARRET5
        End Get
        Set
            Me.ReportPropertyChanging("COMCARRET5")
            Me._COMCARRET5 = StructuralObject.SetValidValue(value, "COMCARRET5")
            Me.ReportPropertyChanged("COMCARRET5")
        End Set
    End Property
    ''' <summary>
    ''' Backing field for the last tier's E amount, 0 until assigned.
    ''' </summary>
    Private _COMCARRET5 As Global.System.Decimal
    
    #End Region
    
    #Region "Navigation Properties"
    
    ''' <summary>
    ''' XmlIgnore and SoapIgnore keep the related RPT out of XML and SOAP output, so those
    ''' serializers do not walk into the other entity. DataMember keeps it in data-contract output,
    ''' where IsReference on the class handles the cycle. Here the model namespace and relationship
    ''' name are passed as separate arguments, while the code below joins them into
    ''' "Model.RETRIBUCIONBASICA_FK1".
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "RETRIBUCIONBASICA_FK1", "RPT")>  _
    Public Property RPT() As RPT
        Get
            ' Looks up the EntityReference for this relationship and the RPT role, and returns its
            ' Value. The result is Nothing when no RPT is related or none has been loaded into the
            ' reference.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of RPT)("Model.RETRIBUCIONBASICA_FK1", "RPT").Value
        End Get
        Set
            ' Assigning an RPT relates it to this entity, and assigning Nothing removes the link.
            ' This property and RPTReference use the same relationship and role strings, so a
            ' change made through either one is visible through the other.
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of RPT)("Model.RETRIBUCIONBASICA_FK1", "RPT").Value = value
        End Set
    End Property
    
    ''' <summary>
    ''' Browsable False hides the raw reference from designer property grids. DataMember keeps it in
    ''' data-contract output, so the related key can travel with a detached copy of this entity.
    ''' </summary>
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property RPTReference() As EntityReference(Of RPT)
        Get
            ' Returns the reference object itself, which exposes members such as Load, IsLoaded
            ' and EntityKey that the RPT property does not.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of RPT)("Model.RETRIBUCIONBASICA_FK1", "RPT")
        End Get
        Set
            ' A Nothing assignment is ignored silently, so the link cannot be cleared through this
            ' property; assign Nothing to RPT instead.
            If (Not (value) Is Nothing) Then
                ' InitializeRelatedReference binds a reference created elsewhere, such as one
                ' produced by data-contract deserialization, to this entity's relationship
                ' manager. The relationship and role strings must stay identical to those in the
                ' other three calls, or the lookup fails at runtime.
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of RPT)("Model.RETRIBUCIONBASICA_FK1", "RPT", value)
            End If
        End Set
    End Property
    
    #End Region

End Class
