' Defines an Entity Framework entity that holds one key, two nullable integer references and a set
' of decimal percentage and amount fields, with links to a related PERIODOSSILTRA and TIPOSTRAMOS.
' Every scalar setter reports the change before and after writing its backing field, so an
' ObjectContext tracking the object can record which columns changed. The navigation properties do
' not store the related objects themselves; they fetch or replace them through the entity's
' RelationshipManager by association and role name. The last region adds Double views over eight
' of the decimal fields and a read-only description reached through the related period, so that
' region only works once the period relationship has been loaded or assigned.
Imports System
Imports System.ComponentModel
Imports System.Data.Entity.Core.Objects
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization


''' <summary>
''' The EDM attribute binds this class to the entity type "TRAMOSSILTRA" in namespace "Model", so
''' the class name and that mapping must change together. DataContract with IsReference true makes
''' the serializer write each instance once and refer back to it, which lets graphs that point back
''' to this object serialize without endless recursion.
''' </summary>
<EdmEntityTypeAttribute(NamespaceName:="Model", Name:="TRAMOSSILTRA"),  _
 Serializable,  _
 DataContractAttribute(IsReference:=true)>  _
Public Class TRAMOSSILTRA
    Inherits EntityObject
    
    #Region "Factory Method"
    
    '''<summary>
    '''Create a new TRAMOSSILTRA object.
    '''</summary>
    '''<param name="iDTRAMOSILTRA">Initial value of the IDTRAMOSILTRA property.</param>
    '''<param name="iMPORTE">Initial value of the IMPORTE property.</param>
    '''<param name="cONTCOMUNPORCENTEMPR">Initial value of the CONTCOMUNPORCENTEMPR property.</param>
    '''<param name="cONTCOMUNPORCENTTRAB">Initial value of the CONTCOMUNPORCENTTRAB property.</param>
    '''<param name="cONTCOMUNIMPORTEEMPR">Initial value of the CONTCOMUNIMPORTEEMPR property.</param>
    '''<param name="cONTCOMUNIMPORTETRAB">Initial value of the CONTCOMUNIMPORTETRAB property.</param>
    '''<param name="fORMACIONPROFPORCENTEMPR">Initial value of the FORMACIONPROFPORCENTEMPR property.</param>
    '''<param name="fORMACIONPROFPORCENTTRAB">Initial value of the FORMACIONPROFPORCENTTRAB property.</param>
    '''<param name="fORMACIONPROFIMPORTEEMPR">Initial value of the FORMACIONPROFIMPORTEEMPR property.</param>
    '''<param name="fORMACIONPROFIMPORTETRAB">Initial value of the FORMACIONPROFIMPORTETRAB property.</param>
    '''<param name="iTEMPRESA">Initial value of the ITEMPRESA property.</param>
    '''<param name="iMSEMPRESA">Initial value of the IMSEMPRESA property.</param>
    '''<param name="iTIMPORTEEMPRESA">Initial value of the ITIMPORTEEMPRESA property.</param>
    '''<param name="iMSIMPORTEEMPRESA">Initial value of the IMSIMPORTEEMPRESA property.</param>
    '''<param name="dESEMPLEOPORCENTAJEEMPRESA">Initial value of the DESEMPLEOPORCENTAJEEMPRESA property.</param>
    '''<param name="dESEMPLEOPORCENTAJETRABAJADOR">Initial value of the DESEMPLEOPORCENTAJETRABAJADOR property.</param>
    '''<param name="dESEMPLEOIMPORTEEMPRESA">Initial value of the DESEMPLEOIMPORTEEMPRESA property.</param>
    '''<param name="dESEMPLEOIMPORTETRABAJADOR">Initial value of the DESEMPLEOIMPORTETRABAJADOR property.</param>
    '''<param name="fOGASAPORCENTAJEEMPRESA">Initial value of the FOGASAPORCENTAJEEMPRESA property.</param>
    '''<param name="fOGASAPORCENTAJETRABAJADOR">Initial value of the FOGASAPORCENTAJETRABAJADOR property.</param>
    '''<param name="fOGASAIMPORTEEMPRESA">Initial value of the FOGASAIMPORTEEMPRESA property.</param>
    '''<param name="fOGASAIMPORTETRABAJADOR">Initial value of the FOGASAIMPORTETRABAJADOR property.</param>
    '''<param name="pORCENTAJEEMPRESA">Initial value of the PORCENTAJEEMPRESA property.</param>
    '''<param name="iMPORTEEMPRESA">Initial value of the IMPORTEEMPRESA property.</param>
    '''<param name="pORCENTAJETRABAJADOR">Initial value of the PORCENTAJETRABAJADOR property.</param>
    '''<param name="iMPORTETRABAJADOR">Initial value of the IMPORTETRABAJADOR property.</param>
    '''<param name="iMPORTEGLOBAL">Initial value of the IMPORTEGLOBAL property.</param>
    Public Shared Function CreateTRAMOSSILTRA (iDTRAMOSILTRA As Integer, iMPORTE As Decimal, cONTCOMUNPORCENTEMPR As Decimal, cONTCOMUNPORCENTTRAB As Decimal, cONTCOMUNIMPORTEEMPR As Decimal, cONTCOMUNIMPORTETRAB As Decimal, fORMACIONPROFPORCENTEMPR As Decimal, fORMACIONPROFPORCENTTRAB As Decimal, fORMACIONPROFIMPORTEEMPR As Decimal, fORMACIONPROFIMPORTETRAB As Decimal, iTEMPRESA As Decimal, iMSEMPRESA As Decimal, iTIMPORTEEMPRESA As Decimal, iMSIMPORTEEMPRESA As Decimal, dESEMPLEOPORCENTAJEEMPRESA As Decimal, dESEMPLEOPORCENTAJETRABAJADOR As Decimal, dESEMPLEOIMPORTEEMPRESA As Decimal, dESEMPLEOIMPORTETRABAJADOR As Decimal, fOGASAPORCENTAJEEMPRESA As Decimal, fOGASAPORCENTAJETRABAJADOR As Decimal, fOGASAIMPORTEEMPRESA As Decimal, fOGASAIMPORTETRABAJADOR As Decimal, pORCENTAJEEMPRESA As Decimal, iMPORTEEMPRESA As Decimal, pORCENTAJETRABAJADOR As Decimal, iMPORTETRABAJADOR As Decimal, iMPORTEGLOBAL As Decimal) As TRAMOSSILTRA
        ' Only the non-nullable scalars are parameters, so IDPERIODO and IDTIPOTRAMO start as
        ' Nothing and neither navigation property is set. Each assignment below goes through its
        ' public setter, so the same change reporting and SetValidValue calls run here as for any
        ' later edit.
        Dim tRAMOSSILTRA1 As TRAMOSSILTRA = New TRAMOSSILTRA()
        ' Because a new object's key field already holds 0, passing 0 here makes the key setter's
        ' equality check skip its whole body, and no change is reported for the key. Any other
        ' value, such as 17, goes through the Changing, assign and Changed sequence.
        tRAMOSSILTRA1.IDTRAMOSILTRA = iDTRAMOSILTRA
        tRAMOSSILTRA1.IMPORTE = iMPORTE
        tRAMOSSILTRA1.CONTCOMUNPORCENTEMPR = cONTCOMUNPORCENTEMPR
        tRAMOSSILTRA1.CONTCOMUNPORCENTTRAB = cONTCOMUNPORCENTTRAB
        tRAMOSSILTRA1.CONTCOMUNIMPORTEEMPR = cONTCOMUNIMPORTEEMPR
        tRAMOSSILTRA1.CONTCOMUNIMPORTETRAB = cONTCOMUNIMPORTETRAB
        tRAMOSSILTRA1.FORMACIONPROFPORCENTEMPR = fORMACIONPROFPORCENTEMPR
        tRAMOSSILTRA1.FORMACIONPROFPORCENTTRAB = fORMACIONPROFPORCENTTRAB
        tRAMOSSILTRA1.FORMACIONPROFIMPORTEEMPR = fORMACIONPROFIMPORTEEMPR
        tRAMOSSILTRA1.FORMACIONPROFIMPORTETRAB = fORMACIONPROFIMPORTETRAB
        tRAMOSSILTRA1.ITEMPRESA = iTEMPRESA
        tRAMOSSILTRA1.IMSEMPRESA = iMSEMPRESA
        tRAMOSSILTRA1.ITIMPORTEEMPRESA = iTIMPORTEEMPRESA
        tRAMOSSILTRA1.IMSIMPORTEEMPRESA = iMSIMPORTEEMPRESA
        tRAMOSSILTRA1.DESEMPLEOPORCENTAJEEMPRESA = dESEMPLEOPORCENTAJEEMPRESA
        tRAMOSSILTRA1.DESEMPLEOPORCENTAJETRABAJADOR = dESEMPLEOPORCENTAJETRABAJADOR
        tRAMOSSILTRA1.DESEMPLEOIMPORTEEMPRESA = dESEMPLEOIMPORTEEMPRESA
        tRAMOSSILTRA1.DESEMPLEOIMPORTETRABAJADOR = dESEMPLEOIMPORTETRABAJADOR
        tRAMOSSILTRA1.FOGASAPORCENTAJEEMPRESA = fOGASAPORCENTAJEEMPRESA
        tRAMOSSILTRA1.FOGASAPORCENTAJETRABAJADOR = fOGASAPORCENTAJETRABAJADOR
        tRAMOSSILTRA1.FOGASAIMPORTEEMPRESA = fOGASAIMPORTEEMPRESA
        tRAMOSSILTRA1.FOGASAIMPORTETRABAJADOR = fOGASAIMPORTETRABAJADOR
        tRAMOSSILTRA1.PORCENTAJEEMPRESA = pORCENTAJEEMPRESA
        tRAMOSSILTRA1.IMPORTEEMPRESA = iMPORTEEMPRESA
        tRAMOSSILTRA1.PORCENTAJETRABAJADOR = pORCENTAJETRABAJADOR
        tRAMOSSILTRA1.IMPORTETRABAJADOR = iMPORTETRABAJADOR
        tRAMOSSILTRA1.IMPORTEGLOBAL = iMPORTEGLOBAL
        Return tRAMOSSILTRA1
    End Function
    
    #End Region
    
    #Region "Primitive Properties"
    
    ''' <summary>
    ''' EntityKeyProperty true marks this as the entity's identity, and IsNullable false matches the
    ''' plain Integer type; it is the only key member in the class.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property IDTRAMOSILTRA() As Integer
        Get
            Return Me._IDTRAMOSILTRA
        End Get
        Set
            ' This is the only setter in the class that compares against the current value first,
            ' so reassigning the same key raises no change events at all.
            If (Me._IDTRAMOSILTRA <> value) Then
                ' The Changing notice must come before the field is written so the tracker can
                ' capture the old value; the Changed notice after the write completes the pair.
                ' Removing either, or swapping their order, would leave the tracker with a wrong
                ' or missing original value.
                Me.ReportPropertyChanging("IDTRAMOSILTRA")
                ' For a non-nullable Integer, SetValidValue returns the value as given; the
                ' property name string only labels any error it would raise.
                Me._IDTRAMOSILTRA = StructuralObject.SetValidValue(value, "IDTRAMOSILTRA")
                Me.ReportPropertyChanged("IDTRAMOSILTRA")
            End If
        End Set
    End Property
    Private _IDTRAMOSILTRA As Integer
    
    ''' <summary>
    ''' Nullable in both the EDM attribute and the CLR type, so Nothing is a valid stored value here
    ''' and is written through as a null.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property IDPERIODO() As Global.System.Nullable(Of Integer)
        Get
            Return Me._IDPERIODO
        End Get
        Set
            ' Unlike the key, this setter has no equality guard, so every assignment reports a
            ' change even when the new value equals the old one, for example setting 5 over 5.
            Me.ReportPropertyChanging("IDPERIODO")
            ' SetValidValue passes a Nullable(Of Integer), including Nothing, straight through,
            ' because the property is declared nullable.
            Me._IDPERIODO = StructuralObject.SetValidValue(value, "IDPERIODO")
            Me.ReportPropertyChanged("IDPERIODO")
        End Set
    End Property
    Private _IDPERIODO As Global.System.Nullable(Of Integer)
    
    ''' <summary>
    ''' Follows the same pattern as IDPERIODO: nullable, not part of the key, and with no equality
    ''' check in its setter.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property IDTIPOTRAMO() As Global.System.Nullable(Of Integer)
        Get
            Return Me._IDTIPOTRAMO
        End Get
        Set
            Me.ReportPropertyChanging("IDTIPOTRAMO")
            Me._IDTIPOTRAMO = StructuralObject.SetValidValue(value, "IDTIPOTRAMO")
            Me.ReportPropertyChanged("IDTIPOTRAMO")
        End Set
    End Property
    Private _IDTIPOTRAMO As Global.System.Nullable(Of Integer)
    
    ''' <summary>
    ''' From here on, every Decimal property is declared with IsNullable false, so each always holds
    ''' a number, with 0 as the default on a new instance.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property IMPORTE() As Decimal
        Get
            Return Me._IMPORTE
        End Get
        Set
            ' The setter order is the same as in every other scalar property: report Changing,
            ' validate and store, then report Changed.
            Me.ReportPropertyChanging("IMPORTE")
            Me._IMPORTE = StructuralObject.SetValidValue(value, "IMPORTE")
            Me.ReportPropertyChanged("IMPORTE")
        End Set
    End Property
    Private _IMPORTE As Decimal
    
    ''' <summary>
    ''' The Double property CONTINGENCIASCOMUNESPORCENTAJEEMPRESA reads and writes this property, so
    ''' edits made through either one reach the same backing field and raise the same change
    ''' notices.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property CONTCOMUNPORCENTEMPR() As Decimal
        Get
            Return Me._CONTCOMUNPORCENTEMPR
        End Get
        Set
            Me.ReportPropertyChanging("CONTCOMUNPORCENTEMPR")
            Me._CONTCOMUNPORCENTEMPR = StructuralObject.SetValidValue(value, "CONTCOMUNPORCENTEMPR")
            Me.ReportPropertyChanged("CONTCOMUNPORCENTEMPR")
        End Set
    End Property
    Private _CONTCOMUNPORCENTEMPR As Decimal
    
    ''' <summary>
    ''' CONTINGENCIASCOMUNESPORCENTAJETRABAJADOR wraps this property, so any value assigned through
    ''' that Double wrapper arrives here after passing through CDec.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property CONTCOMUNPORCENTTRAB() As Decimal
        Get
            Return Me._CONTCOMUNPORCENTTRAB
        End Get
        Set
            Me.ReportPropertyChanging("CONTCOMUNPORCENTTRAB")
            Me._CONTCOMUNPORCENTTRAB = StructuralObject.SetValidValue(value, "CONTCOMUNPORCENTTRAB")
            Me.ReportPropertyChanged("CONTCOMUNPORCENTTRAB")
        End Set
    End Property
    Private _CONTCOMUNPORCENTTRAB As Decimal
    
    ''' <summary>
    ''' CONTINGENCIASCOMUNESIMPORTEEMPRESA converts to and from this property, so this decimal field
    ''' stays the stored value and the wrapper only offers a Double view of it.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property CONTCOMUNIMPORTEEMPR() As Decimal
        Get
            Return Me._CONTCOMUNIMPORTEEMPR
        End Get
        Set
            Me.ReportPropertyChanging("CONTCOMUNIMPORTEEMPR")
            Me._CONTCOMUNIMPORTEEMPR = StructuralObject.SetValidValue(value, "CONTCOMUNIMPORTEEMPR")
            Me.ReportPropertyChanged("CONTCOMUNIMPORTEEMPR")
        End Set
    End Property
    Private _CONTCOMUNIMPORTEEMPR As Decimal
    
    ''' <summary>
    ''' CONTINGENCIASCOMUNESIMPORTETRAB is not the wrapper's name; the wrapper is
    ''' CONTINGENCIASCOMUNESIMPORTETRABAJADOR, and it reads and writes this property.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property CONTCOMUNIMPORTETRAB() As Decimal
        Get
            Return Me._CONTCOMUNIMPORTETRAB
        End Get
        Set
            Me.ReportPropertyChanging("CONTCOMUNIMPORTETRAB")
            Me._CONTCOMUNIMPORTETRAB = StructuralObject.SetValidValue(value, "CONTCOMUNIMPORTETRAB")
            Me.ReportPropertyChanged("CONTCOMUNIMPORTETRAB")
        End Set
    End Property
    Private _CONTCOMUNIMPORTETRAB As Decimal
    
    ''' <summary>
    ''' FORMACIONPROFESIONALPORCENTAJEEMPRESA is the Double view over this property.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property FORMACIONPROFPORCENTEMPR() As Decimal
        Get
            Return Me._FORMACIONPROFPORCENTEMPR
        End Get
        Set
            Me.ReportPropertyChanging("FORMACIONPROFPORCENTEMPR")
            Me._FORMACIONPROFPORCENTEMPR = StructuralObject.SetValidValue(value, "FORMACIONPROFPORCENTEMPR")
            Me.ReportPropertyChanged("FORMACIONPROFPORCENTEMPR")
        End Set
    End Property
    Private _FORMACIONPROFPORCENTEMPR As Decimal
    
    ''' <summary>
    ''' FORMACIONPROFESIONALPORCENTAJETRABAJADOR is the Double view over this property.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property FORMACIONPROFPORCENTTRAB() As Decimal
        Get
            Return Me._FORMACIONPROFPORCENTTRAB
        End Get
        Set
            Me.ReportPropertyChanging("FORMACIONPROFPORCENTTRAB")
            Me._FORMACIONPROFPORCENTTRAB = StructuralObject.SetValidValue(value, "FORMACIONPROFPORCENTTRAB")
            Me.ReportPropertyChanged("FORMACIONPROFPORCENTTRAB")
        End Set
    End Property
    Private _FORMACIONPROFPORCENTTRAB As Decimal
    
    ''' <summary>
    ''' FORMACIONPROFESIONALIMPORTEEMPRESA is the Double view over this property.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property FORMACIONPROFIMPORTEEMPR() As Decimal
        Get
            Return Me._FORMACIONPROFIMPORTEEMPR
        End Get
        Set
            Me.ReportPropertyChanging("FORMACIONPROFIMPORTEEMPR")
            Me._FORMACIONPROFIMPORTEEMPR = StructuralObject.SetValidValue(value, "FORMACIONPROFIMPORTEEMPR")
            Me.ReportPropertyChanged("FORMACIONPROFIMPORTEEMPR")
        End Set
    End Property
    Private _FORMACIONPROFIMPORTEEMPR As Decimal
    
    ''' <summary>
    ''' FORMACIONPROFESIONALIMPORTETRABAJADOR is the Double view over this property, and it is the
    ''' last field that has such a wrapper.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property FORMACIONPROFIMPORTETRAB() As Decimal
        Get
            Return Me._FORMACIONPROFIMPORTETRAB
        End Get
        Set
            Me.ReportPropertyChanging("FORMACIONPROFIMPORTETRAB")
            Me._FORMACIONPROFIMPORTETRAB = StructuralObject.SetValidValue(value, "FORMACIONPROFIMPORTETRAB")
            Me.ReportPropertyChanged("FORMACIONPROFIMPORTETRAB")
        End Set
    End Property
    Private _FORMACIONPROFIMPORTETRAB As Decimal
    
    ''' <summary>
    ''' From ITEMPRESA onward, none of the decimal fields has a Double wrapper, so they can only be
    ''' set as Decimal.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property ITEMPRESA() As Decimal
        Get
            Return Me._ITEMPRESA
        End Get
        Set
            Me.ReportPropertyChanging("ITEMPRESA")
            Me._ITEMPRESA = StructuralObject.SetValidValue(value, "ITEMPRESA")
            Me.ReportPropertyChanged("ITEMPRESA")
        End Set
    End Property
    Private _ITEMPRESA As Decimal
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property IMSEMPRESA() As Decimal
        Get
            Return Me._IMSEMPRESA
        End Get
        Set
            Me.ReportPropertyChanging("IMSEMPRESA")
            Me._IMSEMPRESA = StructuralObject.SetValidValue(value, "IMSEMPRESA")
            Me.ReportPropertyChanged("IMSEMPRESA")
        End Set
    End Property
    Private _IMSEMPRESA As Decimal
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property ITIMPORTEEMPRESA() As Decimal
        Get
            Return Me._ITIMPORTEEMPRESA
        End Get
        Set
            Me.ReportPropertyChanging("ITIMPORTEEMPRESA")
            Me._ITIMPORTEEMPRESA = StructuralObject.SetValidValue(value, "ITIMPORTEEMPRESA")
            Me.ReportPropertyChanged("ITIMPORTEEMPRESA")
        End Set
    End Property
    Private _ITIMPORTEEMPRESA As Decimal
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property IMSIMPORTEEMPRESA() As Decimal
        Get
            Return Me._IMSIMPORTEEMPRESA
        End Get
        Set
            Me.ReportPropertyChanging("IMSIMPORTEEMPRESA")
            Me._IMSIMPORTEEMPRESA = StructuralObject.SetValidValue(value, "IMSIMPORTEEMPRESA")
            Me.ReportPropertyChanged("IMSIMPORTEEMPRESA")
        End Set
    End Property
    Private _IMSIMPORTEEMPRESA As Decimal
    
    ''' <summary>
    ''' The fields from here through FOGASAIMPORTETRABAJADOR are set only through the factory or
    ''' their own setters; no code in this class derives one value from another.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property DESEMPLEOPORCENTAJEEMPRESA() As Decimal
        Get
            Return Me._DESEMPLEOPORCENTAJEEMPRESA
        End Get
        Set
            Me.ReportPropertyChanging("DESEMPLEOPORCENTAJEEMPRESA")
            Me._DESEMPLEOPORCENTAJEEMPRESA = StructuralObject.SetValidValue(value, "DESEMPLEOPORCENTAJEEMPRESA")
            Me.ReportPropertyChanged("DESEMPLEOPORCENTAJEEMPRESA")
        End Set
    End Property
    Private _DESEMPLEOPORCENTAJEEMPRESA As Decimal
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property DESEMPLEOPORCENTAJETRABAJADOR() As Decimal
        Get
            Return Me._DESEMPLEOPORCENTAJETRABAJADOR
        End Get
        Set
            Me.ReportPropertyChanging("DESEMPLEOPORCENTAJETRABAJADOR")
            Me._DESEMPLEOPORCENTAJETRABAJADOR = StructuralObject.SetValidValue(value, "DESEMPLEOPORCENTAJETRABAJADOR")
            Me.ReportPropertyChanged("DESEMPLEOPORCENTAJETRABAJADOR")
        End Set
    End Property
    Private _DESEMPLEOPORCENTAJETRABAJADOR As Decimal
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property DESEMPLEOIMPORTEEMPRESA() As Decimal
        Get
            Return Me._DESEMPLEOIMPORTEEMPRESA
        End Get
        Set
            Me.ReportPropertyChanging("DESEMPLEOIMPORTEEMPRESA")
            Me._DESEMPLEOIMPORTEEMPRESA = StructuralObject.SetValidValue(value, "DESEMPLEOIMPORTEEMPRESA")
            Me.ReportPropertyChanged("DESEMPLEOIMPORTEEMPRESA")
        End Set
    End Property
    Private _DESEMPLEOIMPORTEEMPRESA As Decimal
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property DESEMPLEOIMPORTETRABAJADOR() As Decimal
        Get
            Return Me._DESEMPLEOIMPORTETRABAJADOR
        End Get
        Set
            Me.ReportPropertyChanging("DESEMPLEOIMPORTETRABAJADOR")
            Me._DESEMPLEOIMPORTETRABAJADOR = StructuralObject.SetValidValue(value, "DESEMPLEOIMPORTETRABAJADOR")
            Me.ReportPropertyChanged("DESEMPLEOIMPORTETRABAJADOR")
        End Set
    End Property
    Private _DESEMPLEOIMPORTETRABAJADOR As Decimal
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property FOGASAPORCENTAJEEMPRESA() As Decimal
        Get
            Return Me._FOGASAPORCENTAJEEMPRESA
        End Get
        Set
            Me.ReportPropertyChanging("FOGASAPORCENTAJEEMPRESA")
            Me._FOGASAPORCENTAJEEMPRESA = StructuralObject.SetValidValue(value, "FOGASAPORCENTAJEEMPRESA")
            Me.ReportPropertyChanged("FOGASAPORCENTAJEEMPRESA")
        End Set
    End Property
    Private _FOGASAPORCENTAJEEMPRESA As Decimal
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property FOGASAPORCENTAJETRABAJADOR() As Decimal
        Get
            Return Me._FOGASAPORCENTAJETRABAJADOR
        End Get
        Set
            Me.ReportPropertyChanging("FOGASAPORCENTAJETRABAJADOR")
            Me._FOGASAPORCENTAJETRABAJADOR = StructuralObject.SetValidValue(value, "FOGASAPORCENTAJETRABAJADOR")
            Me.ReportPropertyChanged("FOGASAPORCENTAJETRABAJADOR")
        End Set
    End Property
    Private _FOGASAPORCENTAJETRABAJADOR As Decimal
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property FOGASAIMPORTEEMPRESA() As Decimal
        Get
            Return Me._FOGASAIMPORTEEMPRESA
        End Get
        Set
            Me.ReportPropertyChanging("FOGASAIMPORTEEMPRESA")
            Me._FOGASAIMPORTEEMPRESA = StructuralObject.SetValidValue(value, "FOGASAIMPORTEEMPRESA")
            Me.ReportPropertyChanged("FOGASAIMPORTEEMPRESA")
        End Set
    End Property
    Private _FOGASAIMPORTEEMPRESA As Decimal
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property FOGASAIMPORTETRABAJADOR() As Decimal
        Get
            Return Me._FOGASAIMPORTETRABAJADOR
        End Get
        Set
            Me.ReportPropertyChanging("FOGASAIMPORTETRABAJADOR")
            Me._FOGASAIMPORTETRABAJADOR = StructuralObject.SetValidValue(value, "FOGASAIMPORTETRABAJADOR")
            Me.ReportPropertyChanged("FOGASAIMPORTETRABAJADOR")
        End Set
    End Property
    Private _FOGASAIMPORTETRABAJADOR As Decimal
    
    ''' <summary>
    ''' The class neither computes nor checks PORCENTAJEEMPRESA, IMPORTEEMPRESA,
    ''' PORCENTAJETRABAJADOR, IMPORTETRABAJADOR or IMPORTEGLOBAL against the other fields; each
    ''' stores exactly what it is given.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property PORCENTAJEEMPRESA() As Decimal
        Get
            Return Me._PORCENTAJEEMPRESA
        End Get
        Set
            Me.ReportPropertyChanging("PORCENTAJEEMPRESA")
            Me._PORCENTAJEEMPRESA = StructuralObject.SetValidValue(value, "PORCENTAJEEMPRESA")
            Me.ReportPropertyChanged("PORCENTAJEEMPRESA")
        End Set
    End Property
    Private _PORCENTAJEEMPRESA As Decimal
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property IMPORTEEMPRESA() As Decimal
        Get
            Return Me._IMPORTEEMPRESA
        End Get
        Set
            Me.ReportPropertyChanging("IMPORTEEMPRESA")
            Me._IMPORTEEMPRESA = StructuralObject.SetValidValue(value, "IMPORTEEMPRESA")
            Me.ReportPropertyChanged("IMPORTEEMPRESA")
        End Set
    End Property
    Private _IMPORTEEMPRESA As Decimal
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property PORCENTAJETRABAJADOR() As Decimal
        Get
            Return Me._PORCENTAJETRABAJADOR
        End Get
        Set
            Me.ReportPropertyChanging("PORCENTAJETRABAJADOR")
            Me._PORCENTAJETRABAJADOR = StructuralObject.SetValidValue(value, "PORCENTAJETRABAJADOR")
            Me.ReportPropertyChanged("PORCENTAJETRABAJADOR")
        End Set
    End Property
    Private _PORCENTAJETRABAJADOR As Decimal
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property IMPORTETRABAJADOR() As Decimal
        Get
            Return Me._IMPORTETRABAJADOR
        End Get
        Set
            Me.ReportPropertyChanging("IMPORTETRABAJADOR")
            Me._IMPORTETRABAJADOR = StructuralObject.SetValidValue(value, "IMPORTETRABAJADOR")
            Me.ReportPropertyChanged("IMPORTETRABAJADOR")
        End Set
    End Property
    Private _IMPORTETRABAJADOR As Decimal
    
    ''' <summary>
    ''' IMPORTEGLOBAL is the last mapped scalar property, and like the others it is required by
    ''' CreateTRAMOSSILTRA.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property IMPORTEGLOBAL() As Decimal
        Get
            Return Me._IMPORTEGLOBAL
        End Get
        Set
            Me.ReportPropertyChanging("IMPORTEGLOBAL")
            Me._IMPORTEGLOBAL = StructuralObject.SetValidValue(value, "IMPORTEGLOBAL")
            Me.ReportPropertyChanged("IMPORTEGLOBAL")
        End Set
    End Property
    Private _IMPORTEGLOBAL As Decimal
    
    #End Region
    
    #Region "Navigation Properties"
    
    ''' <summary>
    ''' XmlIgnore and SoapIgnore keep the related period out of XmlSerializer and SOAP output, while
    ''' DataMember keeps it in DataContract serialization. The association name and role in the
    ''' attribute must match the strings passed to the RelationshipManager below.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "TRAMOSSILTRA_FK_01", "PERIODOSSILTRA")>  _
    Public Property PERIODOSSILTRA() As PERIODOSSILTRA
        Get
            ' The lookup name carries the "Model." namespace prefix, while the attribute above
            ' gives the namespace and the association separately. Value returns the related entity
            ' the reference currently holds, or Nothing when it holds none.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERIODOSSILTRA)("Model.TRAMOSSILTRA_FK_01", "PERIODOSSILTRA").Value
        End Get
        Set
            ' Assigning Value makes the given period the related entity through the relationship
            ' manager, and assigning Nothing clears the link.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERIODOSSILTRA)("Model.TRAMOSSILTRA_FK_01", "PERIODOSSILTRA").Value = value
        End Set
    End Property
    
    ''' <summary>
    ''' Browsable false hides the raw EntityReference from designer property grids. The getter gives
    ''' callers the reference object itself, for loading it or checking it, instead of only its
    ''' Value.
    ''' </summary>
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property PERIODOSSILTRAReference() As EntityReference(Of PERIODOSSILTRA)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERIODOSSILTRA)("Model.TRAMOSSILTRA_FK_01", "PERIODOSSILTRA")
        End Get
        Set
            ' A Nothing value is ignored rather than clearing anything. A non-Nothing reference,
            ' such as one rebuilt by DataContract deserialization, is attached to this entity's
            ' relationship manager under the same association and role.
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of PERIODOSSILTRA)("Model.TRAMOSSILTRA_FK_01", "PERIODOSSILTRA", value)
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Mirrors PERIODOSSILTRA for the second association, TRAMOSSILTRA_FK_02, with the same
    ''' serialization attributes.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "TRAMOSSILTRA_FK_02", "TIPOSTRAMOS")>  _
    Public Property TIPOSTRAMOS() As TIPOSTRAMOS
        Get
            ' Returns Nothing when the TIPOSTRAMOS reference holds no entity, the same way the
            ' period getter does.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of TIPOSTRAMOS)("Model.TRAMOSSILTRA_FK_02", "TIPOSTRAMOS").Value
        End Get
        Set
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of TIPOSTRAMOS)("Model.TRAMOSSILTRA_FK_02", "TIPOSTRAMOS").Value = value
        End Set
    End Property
    
    ''' <summary>
    ''' Gives access to the EntityReference for TIPOSTRAMOS and is hidden from designers the same
    ''' way as PERIODOSSILTRAReference.
    ''' </summary>
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property TIPOSTRAMOSReference() As EntityReference(Of TIPOSTRAMOS)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of TIPOSTRAMOS)("Model.TRAMOSSILTRA_FK_02", "TIPOSTRAMOS")
        End Get
        Set
            ' As with the period reference, assigning Nothing leaves the existing reference
            ' untouched.
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of TIPOSTRAMOS)("Model.TRAMOSSILTRA_FK_02", "TIPOSTRAMOS", value)
            End If
        End Set
    End Property
    
    #End Region
    
    #Region "XmlProperty"
    
    ''' <summary>
    ''' Reads through two links with no null checks, so both PERIODOSSILTRA and its ENUMERACIONES
    ''' must be present, or the getter raises NullReferenceException. The result is typed Object, so
    ''' callers get no compile-time type for VALORALFABETICO1. This property has no EDM or
    ''' DataMember attribute, so it is not a mapped column.
    ''' </summary>
    Public ReadOnly Property DESCRIPCIONTRAMOXML() As Object
        Get
            Return Me.PERIODOSSILTRA.ENUMERACIONES.VALORALFABETICO1
        End Get
    End Property
    
    'Estos campos son necesarios para guardar los rellenos del xml. Pensado para ser usado solo en las listas del xml
    Public Property CONTINGENCIASCOMUNESPORCENTAJEEMPRESA() As Double
        Get
            ' Converting Decimal to Double can lose digits beyond about fifteen significant
            ' figures. A value such as 23.6 comes back as the nearest binary double, which prints
            ' as 23.6 but is not exactly equal to it.
            Return Convert.ToDouble(CONTCOMUNPORCENTEMPR)
        End Get
        Set(ByVal value As Double)
            ' CDec turns the Double back into a Decimal and throws OverflowException for NaN,
            ' infinity, or values outside the Decimal range. Setting 4.7 stores 4.7D through the
            ' decimal setter, which then reports the change.
            CONTCOMUNPORCENTEMPR = CDec(value)
        End Set
    End Property
    
    Public Property CONTINGENCIASCOMUNESPORCENTAJETRABAJADOR() As Double
        Get
            ' Reading gives a Double copy of the decimal, so changing the returned number does not
            ' touch the entity unless it is assigned back through this property.
            Return Convert.ToDouble(CONTCOMUNPORCENTTRAB)
        End Get
        Set(ByVal value As Double)
            ' Writing here goes through the CONTCOMUNPORCENTTRAB setter, so the entity is reported
            ' as modified even when the converted value equals the current one.
            CONTCOMUNPORCENTTRAB = CDec(value)
        End Set
    End Property
    
    Public Property CONTINGENCIASCOMUNESIMPORTEEMPRESA() As Double
        Get
            ' Each read converts the stored decimal again; nothing is cached in this wrapper.
            Return Convert.ToDouble(CONTCOMUNIMPORTEEMPR)
        End Get
        Set(ByVal value As Double)
            ' A Double such as 1234.56 is stored as 1234.56D, since CDec keeps it to about fifteen
            ' significant digits.
            CONTCOMUNIMPORTEEMPR = CDec(value)
        End Set
    End Property
    
    Public Property CONTINGENCIASCOMUNESIMPORTETRABAJADOR() As Double
        Get
            ' Returns the stored CONTCOMUNIMPORTETRAB as a Double, with the same precision limits
            ' as the other wrappers.
            Return Convert.ToDouble(CONTCOMUNIMPORTETRAB)
        End Get
        Set(ByVal value As Double)
            ' Out-of-range or non-finite Doubles fail here with OverflowException before any
            ' change is reported, so the field keeps its old value.
            CONTCOMUNIMPORTETRAB = CDec(value)
        End Set
    End Property
    
    Public Property FORMACIONPROFESIONALPORCENTAJEEMPRESA() As Double
        Get
            ' Returns a Double converted from FORMACIONPROFPORCENTEMPR.
            Return Convert.ToDouble(FORMACIONPROFPORCENTEMPR)
        End Get
        Set(ByVal value As Double)
            ' Stores through FORMACIONPROFPORCENTEMPR, so change reporting happens there and not
            ' in this wrapper.
            FORMACIONPROFPORCENTEMPR = CDec(value)
        End Set
    End Property
    
    Public Property FORMACIONPROFESIONALPORCENTAJETRABAJADOR() As Double
        Get
            ' Returns a Double converted from FORMACIONPROFPORCENTTRAB.
            Return Convert.ToDouble(FORMACIONPROFPORCENTTRAB)
        End Get
        Set(ByVal value As Double)
            ' Stores through FORMACIONPROFPORCENTTRAB after conversion with CDec.
            FORMACIONPROFPORCENTTRAB = CDec(value)
        End Set
    End Property
    
    Public Property FORMACIONPROFESIONALIMPORTEEMPRESA() As Double
        Get
            ' Returns a Double converted from FORMACIONPROFIMPORTEEMPR.
            Return Convert.ToDouble(FORMACIONPROFIMPORTEEMPR)
        End Get
        Set(ByVal value As Double)
            ' Stores through FORMACIONPROFIMPORTEEMPR; a Double of 0 becomes 0D and still reports
            ' a change.
            FORMACIONPROFIMPORTEEMPR = CDec(value)
        End Set
    End Property
    
    Public Property FORMACIONPROFESIONALIMPORTETRABAJADOR() As Double
        Get
            ' Returns a Double converted from FORMACIONPROFIMPORTETRAB, the last of the eight
            ' wrapped fields.
            Return Convert.ToDouble(FORMACIONPROFIMPORTETRAB)
        End Get
        Set(ByVal value As Double)
            ' Stores through FORMACIONPROFIMPORTETRAB with the same conversion and overflow
            ' behaviour as the other seven wrappers.
            FORMACIONPROFIMPORTETRAB = CDec(value)
        End Set
    End Property
    
    #End Region
End Class
