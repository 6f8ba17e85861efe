' Maps one row of the INCIDENCIAS model entity to an Entity Framework EntityObject so that an
' ObjectContext can track, save and relate it. The key is IDINCIDENCIA. Every scalar property
' follows the same sequence: it calls its OnXChanging hook, reports the change to the tracker,
' stores the value through StructuralObject.SetValidValue, reports completion, then calls its
' OnXChanged hook. Four navigation pairs (CONCEPTOSGENERALES, NOMINATRABAJADORCABECERA, NOMINAS,
' PERSONAS) go through the RelationshipManager rather than through fields. The read-only
' NOMBREMES, TIPOPERSONALDESCRIPCION and NIF properties are built from MESNOMINA and from the
' loaded PERSONAS entity.
Option Strict Off

Imports System
Imports System.ComponentModel
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

'''<summary>
''' No Metadata Documentation available.
'''</summary>
<EdmEntityTypeAttribute(NamespaceName:="Model", Name:="INCIDENCIAS"),  _
 Serializable(),  _
 DataContract(IsReference:=true)>  _
Partial Public Class INCIDENCIAS
    Inherits EntityObject
    
    #Region "Factory Method"
    
    '''<summary>
    ''' Create a new INCIDENCIAS object.
    '''</summary>
    '''<param name="iDINCIDENCIA">Initial value of the IDINCIDENCIA property.</param>
    '''<param name="cANTIDAD">Initial value of the CANTIDAD property.</param>
    '''<param name="iMPORTE">Initial value of the IMPORTE property.</param>
    '''<param name="iDNOMINA">Initial value of the IDNOMINA property.</param>
    '''<param name="iDCONCEPTONOMINA">Initial value of the IDCONCEPTONOMINA property.</param>
    '''<param name="nOMINANORMAL">Initial value of the NOMINANORMAL property.</param>
    '''<param name="nOMINASEGURIDADSOCIAL">Initial value of the NOMINASEGURIDADSOCIAL property.</param>
    '''<param name="eSDELIQUIDACION">Initial value of the ESDELIQUIDACION property.</param>
    '''<param name="sUSTITUYECONCEPTO">Initial value of the SUSTITUYECONCEPTO property.</param>
    '''<param name="cOTIZASEGURIDADSOCIAL">Initial value of the COTIZASEGURIDADSOCIAL property.</param>
    '''<param name="iRPFFICHA">Initial value of the IRPFFICHA property.</param>
    '''<param name="nOPARAIRPF">Initial value of the NOPARAIRPF property.</param>
    Public Shared Function CreateINCIDENCIAS(ByVal iDINCIDENCIA As Integer, ByVal cANTIDAD As Decimal, ByVal iMPORTE As Decimal, ByVal iDNOMINA As Integer, ByVal iDCONCEPTONOMINA As Integer, ByVal nOMINANORMAL As Boolean, ByVal nOMINASEGURIDADSOCIAL As Boolean, ByVal eSDELIQUIDACION As Boolean, ByVal sUSTITUYECONCEPTO As Boolean, ByVal cOTIZASEGURIDADSOCIAL As Boolean, ByVal iRPFFICHA As Boolean, ByVal nOPARAIRPF As Boolean) As INCIDENCIAS
        ' Builds a detached entity with each of the 12 non-nullable scalar properties filled in.
        ' The 11 nullable ones (IDPERSONA, MESNOMINA, AÑONOMINA, IRPF, IDNOMINACABECERA,
        ' IDNOMINAORIGEN, FECHAINICIO, FECHAFIN, TEXTO, APLICACIONPRESUPUESTARIA,
        ' IDGRUPOINCIDENCIAS) are left as Nothing. No relationship is set here.
        Dim iNCIDENCIAS As INCIDENCIAS = New INCIDENCIAS()
        ' Each assignment goes through the public setter, so the Changing and Changed hooks run.
        ' The key setter has an equality guard, and a new object starts with 0, so passing 0
        ' leaves the key untouched and raises no notification.
        iNCIDENCIAS.IDINCIDENCIA = iDINCIDENCIA
        iNCIDENCIAS.CANTIDAD = cANTIDAD
        iNCIDENCIAS.IMPORTE = iMPORTE
        iNCIDENCIAS.IDNOMINA = iDNOMINA
        iNCIDENCIAS.IDCONCEPTONOMINA = iDCONCEPTONOMINA
        iNCIDENCIAS.NOMINANORMAL = nOMINANORMAL
        iNCIDENCIAS.NOMINASEGURIDADSOCIAL = nOMINASEGURIDADSOCIAL
        iNCIDENCIAS.ESDELIQUIDACION = eSDELIQUIDACION
        iNCIDENCIAS.SUSTITUYECONCEPTO = sUSTITUYECONCEPTO
        iNCIDENCIAS.COTIZASEGURIDADSOCIAL = cOTIZASEGURIDADSOCIAL
        iNCIDENCIAS.IRPFFICHA = iRPFFICHA
        iNCIDENCIAS.NOPARAIRPF = nOPARAIRPF
        ' The returned object belongs to no context. It is saved only after the caller adds it to
        ' an ObjectContext and calls SaveChanges.
        Return iNCIDENCIAS
    End Function
    
    #End Region
    
    #Region "Primitive Properties"
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property IDINCIDENCIA() As Integer
        Get
            ' Entity key. The class attribute marks this property as EntityKeyProperty, so the
            ' tracker uses it to identify the row.
            Return Me._IDINCIDENCIA
        End Get
        Set
            ' Only the key setter compares before writing. Assigning the current key again, for
            ' example setting 15 when the key is already 15, skips the whole notification
            ' sequence, so the tracker never sees a change to the identity column in that case.
            If (Me._IDINCIDENCIA <> value) Then
                ' The Changing hook runs before ReportPropertyChanging and before the field is
                ' written, so an implementation in another part of this partial class can still
                ' read the old value. The Changed hook runs last and sees the stored value.
                Me.OnIDINCIDENCIAChanging(value)
                Me.ReportPropertyChanging("IDINCIDENCIA")
                ' For a non-nullable value type, SetValidValue returns the value it was given. The
                ' call keeps every setter on the same pattern.
                Me._IDINCIDENCIA = StructuralObject.SetValidValue(value, "IDINCIDENCIA")
                Me.ReportPropertyChanged("IDINCIDENCIA")
                Me.OnIDINCIDENCIAChanged()
            End If
        End Set
    End Property
    ''' <summary>
    ''' Backing field. Code inside the class that writes it directly bypasses change tracking, and
    ''' that change will not be saved.
    ''' </summary>
    Private _IDINCIDENCIA As Integer
    Partial Private Sub OnIDINCIDENCIAChanging(ByVal value As Integer)
    End Sub
    Partial Private Sub OnIDINCIDENCIAChanged()
    End Sub
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property IDPERSONA() As Nullable(Of Integer)
        Get
            ' Nothing means the incidence is tied to no person. NIF and TIPOPERSONALDESCRIPCION do
            ' not read this value; they go through the PERSONAS navigation property instead.
            Return Me._IDPERSONA
        End Get
        Set
            ' Unlike the key, this setter and every later one has no equality guard. Assigning the
            ' value the property already holds still reports a change to the tracker.
            Me.OnIDPERSONAChanging(value)
            Me.ReportPropertyChanging("IDPERSONA")
            Me._IDPERSONA = StructuralObject.SetValidValue(value, "IDPERSONA")
            Me.ReportPropertyChanged("IDPERSONA")
            Me.OnIDPERSONAChanged()
        End Set
    End Property
    ''' <summary>
    ''' Backing field for IDPERSONA.
    ''' </summary>
    Private _IDPERSONA As Nullable(Of Integer)
    Partial Private Sub OnIDPERSONAChanging(ByVal value As Nullable(Of Integer))
    End Sub
    Partial Private Sub OnIDPERSONAChanged()
    End Sub
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property MESNOMINA() As Nullable(Of Integer)
        Get
            ' Month of the payroll as a number. NOMBREMES turns it into a label. Nothing and any
            ' value outside 1 to 12 are both accepted here.
            Return Me._MESNOMINA
        End Get
        Set
            Me.OnMESNOMINAChanging(value)
            Me.ReportPropertyChanging("MESNOMINA")
            ' SetValidValue only checks nullability, so 0 or 13 is stored unchanged. NOMBREMES
            ' then returns an empty string for such values instead of failing.
            Me._MESNOMINA = StructuralObject.SetValidValue(value, "MESNOMINA")
            Me.ReportPropertyChanged("MESNOMINA")
            Me.OnMESNOMINAChanged()
        End Set
    End Property
    ''' <summary>
    ''' Backing field for MESNOMINA. NOMBREMES reads it through the property, not through the field.
    ''' </summary>
    Private _MESNOMINA As Nullable(Of Integer)
    Partial Private Sub OnMESNOMINAChanging(ByVal value As Nullable(Of Integer))
    End Sub
    Partial Private Sub OnMESNOMINAChanged()
    End Sub
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property AÑONOMINA() As Nullable(Of Integer)
        Get
            ' Nullable year of the payroll. This class applies no range check to it and does not
            ' compare it with MESNOMINA.
            Return Me._AÑONOMINA
        End Get
        Set
            Me.OnAÑONOMINAChanging(value)
            Me.ReportPropertyChanging("AÑONOMINA")
            ' The value is stored exactly as given. Nothing and negative years both pass through
            ' SetValidValue.
            Me._AÑONOMINA = StructuralObject.SetValidValue(value, "AÑONOMINA")
            Me.ReportPropertyChanged("AÑONOMINA")
            Me.OnAÑONOMINAChanged()
        End Set
    End Property
    Private _AÑONOMINA As Nullable(Of Integer)
    Partial Private Sub OnAÑONOMINAChanging(ByVal value As Nullable(Of Integer))
    End Sub
    Partial Private Sub OnAÑONOMINAChanged()
    End Sub
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property CANTIDAD() As Decimal
        Get
            ' Required Decimal. A new instance holds 0 until assigned, and 0 is a valid stored
            ' value, so a factory call with 0 cannot be told apart from an unset value.
            Return Me._CANTIDAD
        End Get
        Set
            Me.OnCANTIDADChanging(value)
            Me.ReportPropertyChanging("CANTIDAD")
            ' Decimal is a value type, so this call cannot reject Nothing here. A Nothing assigned
            ' under Option Strict Off arrives as 0.
            Me._CANTIDAD = StructuralObject.SetValidValue(value, "CANTIDAD")
            Me.ReportPropertyChanged("CANTIDAD")
            Me.OnCANTIDADChanged()
        End Set
    End Property
    Private _CANTIDAD As Decimal
    Partial Private Sub OnCANTIDADChanging(ByVal value As Decimal)
    End Sub
    Partial Private Sub OnCANTIDADChanged()
    End Sub
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property IMPORTE() As Decimal
        Get
            ' Required Decimal amount. It is kept separately from CANTIDAD, and no member of this
            ' class derives one from the other.
            Return Me._IMPORTE
        End Get
        Set
            Me.OnIMPORTEChanging(value)
            Me.ReportPropertyChanging("IMPORTE")
            ' No rounding or scale is applied here, so the Decimal keeps whatever precision the
            ' caller supplied until the database stores it.
            Me._IMPORTE = StructuralObject.SetValidValue(value, "IMPORTE")
            Me.ReportPropertyChanged("IMPORTE")
            Me.OnIMPORTEChanged()
        End Set
    End Property
    Private _IMPORTE As Decimal
    Partial Private Sub OnIMPORTEChanging(ByVal value As Decimal)
    End Sub
    Partial Private Sub OnIMPORTEChanged()
    End Sub
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property IRPF() As Nullable(Of Decimal)
        Get
            ' Nullable Decimal, so Nothing and 0 are different stored states. It is independent of
            ' the Boolean flags IRPFFICHA and NOPARAIRPF, and no member here reconciles them.
            Return Me._IRPF
        End Get
        Set
            Me.OnIRPFChanging(value)
            Me.ReportPropertyChanging("IRPF")
            Me._IRPF = StructuralObject.SetValidValue(value, "IRPF")
            Me.ReportPropertyChanged("IRPF")
            Me.OnIRPFChanged()
        End Set
    End Property
    Private _IRPF As Nullable(Of Decimal)
    Partial Private Sub OnIRPFChanging(ByVal value As Nullable(Of Decimal))
    End Sub
    Partial Private Sub OnIRPFChanged()
    End Sub
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property IDNOMINA() As Integer
        Get
            ' Required integer kept alongside the NOMINAS navigation property. Setting this value
            ' does not load or change NOMINAS in this class, and setting NOMINAS does not write
            ' this field here.
            Return Me._IDNOMINA
        End Get
        Set
            Me.OnIDNOMINAChanging(value)
            Me.ReportPropertyChanging("IDNOMINA")
            Me._IDNOMINA = StructuralObject.SetValidValue(value, "IDNOMINA")
            Me.ReportPropertyChanged("IDNOMINA")
            Me.OnIDNOMINAChanged()
        End Set
    End Property
    Private _IDNOMINA As Integer
    Partial Private Sub OnIDNOMINAChanging(ByVal value As Integer)
    End Sub
    Partial Private Sub OnIDNOMINAChanged()
    End Sub
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property IDCONCEPTONOMINA() As Integer
        Get
            ' Required integer stored as given. The CONCEPTOSGENERALES navigation property is read
            ' and written separately through the RelationshipManager.
            Return Me._IDCONCEPTONOMINA
        End Get
        Set
            Me.OnIDCONCEPTONOMINAChanging(value)
            Me.ReportPropertyChanging("IDCONCEPTONOMINA")
            Me._IDCONCEPTONOMINA = StructuralObject.SetValidValue(value, "IDCONCEPTONOMINA")
            Me.ReportPropertyChanged("IDCONCEPTONOMINA")
            Me.OnIDCONCEPTONOMINAChanged()
        End Set
    End Property
    Private _IDCONCEPTONOMINA As Integer
    Partial Private Sub OnIDCONCEPTONOMINAChanging(ByVal value As Integer)
    End Sub
    Partial Private Sub OnIDCONCEPTONOMINAChanged()
    End Sub
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property IDNOMINACABECERA() As Nullable(Of Integer)
        Get
            ' Nullable integer. Nothing is stored as a null column, not as 0.
            Return Me._IDNOMINACABECERA
        End Get
        Set
            Me.OnIDNOMINACABECERAChanging(value)
            Me.ReportPropertyChanging("IDNOMINACABECERA")
            Me._IDNOMINACABECERA = StructuralObject.SetValidValue(value, "IDNOMINACABECERA")
            Me.ReportPropertyChanged("IDNOMINACABECERA")
            Me.OnIDNOMINACABECERAChanged()
        End Set
    End Property
    Private _IDNOMINACABECERA As Nullable(Of Integer)
    Partial Private Sub OnIDNOMINACABECERAChanging(ByVal value As Nullable(Of Integer))
    End Sub
    Partial Private Sub OnIDNOMINACABECERAChanged()
    End Sub
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property IDNOMINAORIGEN() As Nullable(Of Integer)
        Get
            ' Nullable integer with the same null handling as IDNOMINACABECERA. This class does
            ' not check it against IDNOMINA.
            Return Me._IDNOMINAORIGEN
        End Get
        Set
            Me.OnIDNOMINAORIGENChanging(value)
            Me.ReportPropertyChanging("IDNOMINAORIGEN")
            Me._IDNOMINAORIGEN = StructuralObject.SetValidValue(value, "IDNOMINAORIGEN")
            Me.ReportPropertyChanged("IDNOMINAORIGEN")
            Me.OnIDNOMINAORIGENChanged()
        End Set
    End Property
    Private _IDNOMINAORIGEN As Nullable(Of Integer)
    Partial Private Sub OnIDNOMINAORIGENChanging(ByVal value As Nullable(Of Integer))
    End Sub
    Partial Private Sub OnIDNOMINAORIGENChanged()
    End Sub
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property FECHAINICIO() As Nullable(Of Date)
        Get
            ' Nullable start date. Nothing means no start date is recorded.
            Return Me._FECHAINICIO
        End Get
        Set
            Me.OnFECHAINICIOChanging(value)
            Me.ReportPropertyChanging("FECHAINICIO")
            ' No ordering is enforced between FECHAINICIO and FECHAFIN. An end date earlier than
            ' the start date is stored without complaint.
            Me._FECHAINICIO = StructuralObject.SetValidValue(value, "FECHAINICIO")
            Me.ReportPropertyChanged("FECHAINICIO")
            Me.OnFECHAINICIOChanged()
        End Set
    End Property
    Private _FECHAINICIO As Nullable(Of Date)
    Partial Private Sub OnFECHAINICIOChanging(ByVal value As Nullable(Of Date))
    End Sub
    Partial Private Sub OnFECHAINICIOChanged()
    End Sub
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property FECHAFIN() As Nullable(Of Date)
        Get
            ' Nullable end date. Nothing means no end date is recorded.
            Return Me._FECHAFIN
        End Get
        Set
            Me.OnFECHAFINChanging(value)
            Me.ReportPropertyChanging("FECHAFIN")
            Me._FECHAFIN = StructuralObject.SetValidValue(value, "FECHAFIN")
            Me.ReportPropertyChanged("FECHAFIN")
            Me.OnFECHAFINChanged()
        End Set
    End Property
    Private _FECHAFIN As Nullable(Of Date)
    Partial Private Sub OnFECHAFINChanging(ByVal value As Nullable(Of Date))
    End Sub
    Partial Private Sub OnFECHAFINChanged()
    End Sub
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property NOMINANORMAL() As Boolean
        Get
            ' Required Boolean that defaults to False on a new instance. The factory method always
            ' sets it explicitly.
            Return Me._NOMINANORMAL
        End Get
        Set
            Me.OnNOMINANORMALChanging(value)
            Me.ReportPropertyChanging("NOMINANORMAL")
            Me._NOMINANORMAL = StructuralObject.SetValidValue(value, "NOMINANORMAL")
            Me.ReportPropertyChanged("NOMINANORMAL")
            Me.OnNOMINANORMALChanged()
        End Set
    End Property
    Private _NOMINANORMAL As Boolean
    Partial Private Sub OnNOMINANORMALChanging(ByVal value As Boolean)
    End Sub
    Partial Private Sub OnNOMINANORMALChanged()
    End Sub
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property NOMINASEGURIDADSOCIAL() As Boolean
        Get
            ' Required Boolean, set independently of NOMINANORMAL. Both flags may be True or both
            ' False, because this class does not make them exclusive.
            Return Me._NOMINASEGURIDADSOCIAL
        End Get
        Set
            Me.OnNOMINASEGURIDADSOCIALChanging(value)
            Me.ReportPropertyChanging("NOMINASEGURIDADSOCIAL")
            Me._NOMINASEGURIDADSOCIAL = StructuralObject.SetValidValue(value, "NOMINASEGURIDADSOCIAL")
            Me.ReportPropertyChanged("NOMINASEGURIDADSOCIAL")
            Me.OnNOMINASEGURIDADSOCIALChanged()
        End Set
    End Property
    Private _NOMINASEGURIDADSOCIAL As Boolean
    Partial Private Sub OnNOMINASEGURIDADSOCIALChanging(ByVal value As Boolean)
    End Sub
    Partial Private Sub OnNOMINASEGURIDADSOCIALChanged()
    End Sub
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property TEXTO() As String
        Get
            ' Free-text field that may hold Nothing, as the IsNullable flag on its attribute
            ' records.
            Return Me._TEXTO
        End Get
        Set
            Me.OnTEXTOChanging(value)
            Me.ReportPropertyChanging("TEXTO")
            ' The True argument declares the property nullable, so SetValidValue lets Nothing
            ' through. False would make it raise a constraint error on Nothing.
            Me._TEXTO = StructuralObject.SetValidValue(value, true, "TEXTO")
            Me.ReportPropertyChanged("TEXTO")
            Me.OnTEXTOChanged()
        End Set
    End Property
    Private _TEXTO As String
    Partial Private Sub OnTEXTOChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnTEXTOChanged()
    End Sub
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property ESDELIQUIDACION() As Boolean
        Get
            ' Required Boolean with the same setter sequence as the other flags. It defaults to
            ' False until assigned.
            Return Me._ESDELIQUIDACION
        End Get
        Set
            Me.OnESDELIQUIDACIONChanging(value)
            Me.ReportPropertyChanging("ESDELIQUIDACION")
            Me._ESDELIQUIDACION = StructuralObject.SetValidValue(value, "ESDELIQUIDACION")
            Me.ReportPropertyChanged("ESDELIQUIDACION")
            Me.OnESDELIQUIDACIONChanged()
        End Set
    End Property
    Private _ESDELIQUIDACION As Boolean
    Partial Private Sub OnESDELIQUIDACIONChanging(ByVal value As Boolean)
    End Sub
    Partial Private Sub OnESDELIQUIDACIONChanged()
    End Sub
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property SUSTITUYECONCEPTO() As Boolean
        Get
            ' Required Boolean. No member of this class reads it, so it has an effect only where
            ' other code interprets it.
            Return Me._SUSTITUYECONCEPTO
        End Get
        Set
            Me.OnSUSTITUYECONCEPTOChanging(value)
            Me.ReportPropertyChanging("SUSTITUYECONCEPTO")
            Me._SUSTITUYECONCEPTO = StructuralObject.SetValidValue(value, "SUSTITUYECONCEPTO")
            Me.ReportPropertyChanged("SUSTITUYECONCEPTO")
            Me.OnSUSTITUYECONCEPTOChanged()
        End Set
    End Property
    Private _SUSTITUYECONCEPTO As Boolean
    Partial Private Sub OnSUSTITUYECONCEPTOChanging(ByVal value As Boolean)
    End Sub
    Partial Private Sub OnSUSTITUYECONCEPTOChanged()
    End Sub
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property COTIZASEGURIDADSOCIAL() As Boolean
        Get
            ' Required Boolean. Like the other flags it is passed through SetValidValue unchanged,
            ' because a Boolean cannot be Nothing.
            Return Me._COTIZASEGURIDADSOCIAL
        End Get
        Set
            Me.OnCOTIZASEGURIDADSOCIALChanging(value)
            Me.ReportPropertyChanging("COTIZASEGURIDADSOCIAL")
            Me._COTIZASEGURIDADSOCIAL = StructuralObject.SetValidValue(value, "COTIZASEGURIDADSOCIAL")
            Me.ReportPropertyChanged("COTIZASEGURIDADSOCIAL")
            Me.OnCOTIZASEGURIDADSOCIALChanged()
        End Set
    End Property
    Private _COTIZASEGURIDADSOCIAL As Boolean
    Partial Private Sub OnCOTIZASEGURIDADSOCIALChanging(ByVal value As Boolean)
    End Sub
    Partial Private Sub OnCOTIZASEGURIDADSOCIALChanged()
    End Sub
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property IRPFFICHA() As Boolean
        Get
            ' Required Boolean, separate from both the nullable IRPF amount and NOPARAIRPF.
            Return Me._IRPFFICHA
        End Get
        Set
            Me.OnIRPFFICHAChanging(value)
            Me.ReportPropertyChanging("IRPFFICHA")
            Me._IRPFFICHA = StructuralObject.SetValidValue(value, "IRPFFICHA")
            Me.ReportPropertyChanged("IRPFFICHA")
            Me.OnIRPFFICHAChanged()
        End Set
    End Property
    Private _IRPFFICHA As Boolean
    Partial Private Sub OnIRPFFICHAChanging(ByVal value As Boolean)
    End Sub
    Partial Private Sub OnIRPFFICHAChanged()
    End Sub
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property NOPARAIRPF() As Boolean
        Get
            ' Required Boolean. Nothing in this class stops it from being True while IRPFFICHA is
            ' also True.
            Return Me._NOPARAIRPF
        End Get
        Set
            Me.OnNOPARAIRPFChanging(value)
            Me.ReportPropertyChanging("NOPARAIRPF")
            Me._NOPARAIRPF = StructuralObject.SetValidValue(value, "NOPARAIRPF")
            Me.ReportPropertyChanged("NOPARAIRPF")
            Me.OnNOPARAIRPFChanged()
        End Set
    End Property
    Private _NOPARAIRPF As Boolean
    Partial Private Sub OnNOPARAIRPFChanging(ByVal value As Boolean)
    End Sub
    Partial Private Sub OnNOPARAIRPFChanged()
    End Sub
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property APLICACIONPRESUPUESTARIA() As String
        Get
            ' Nullable string, stored as given with no trimming or length check in this class.
            Return Me._APLICACIONPRESUPUESTARIA
        End Get
        Set
            Me.OnAPLICACIONPRESUPUESTARIAChanging(value)
            Me.ReportPropertyChanging("APLICACIONPRESUPUESTARIA")
            ' As with TEXTO, True allows Nothing. An empty string is kept as an empty string and
            ' is not turned into Nothing.
            Me._APLICACIONPRESUPUESTARIA = StructuralObject.SetValidValue(value, true, "APLICACIONPRESUPUESTARIA")
            Me.ReportPropertyChanged("APLICACIONPRESUPUESTARIA")
            Me.OnAPLICACIONPRESUPUESTARIAChanged()
        End Set
    End Property
    Private _APLICACIONPRESUPUESTARIA As String
    Partial Private Sub OnAPLICACIONPRESUPUESTARIAChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnAPLICACIONPRESUPUESTARIAChanged()
    End Sub
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property IDGRUPOINCIDENCIAS() As Nullable(Of Integer)
        Get
            ' Nullable integer. Nothing means the incidence belongs to no group.
            Return Me._IDGRUPOINCIDENCIAS
        End Get
        Set
            Me.OnIDGRUPOINCIDENCIASChanging(value)
            Me.ReportPropertyChanging("IDGRUPOINCIDENCIAS")
            Me._IDGRUPOINCIDENCIAS = StructuralObject.SetValidValue(value, "IDGRUPOINCIDENCIAS")
            Me.ReportPropertyChanged("IDGRUPOINCIDENCIAS")
            Me.OnIDGRUPOINCIDENCIASChanged()
        End Set
    End Property
    Private _IDGRUPOINCIDENCIAS As Nullable(Of Integer)
    Partial Private Sub OnIDGRUPOINCIDENCIASChanging(ByVal value As Nullable(Of Integer))
    End Sub
    Partial Private Sub OnIDGRUPOINCIDENCIASChanged()
    End Sub
    
    #End Region
    
    #Region "Navigation Properties"
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "INCIDENCIAS_FK_01", "CONCEPTOSGENERALES")>  _
    Public Property CONCEPTOSGENERALES() As CONCEPTOSGENERALES
        Get
            ' Looks up the reference by relationship name and target role each time. Value is
            ' Nothing when the related entity has not been loaded or attached, so callers must
            ' load the reference first or include it in the query.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of CONCEPTOSGENERALES)("Model.INCIDENCIAS_FK_01", "CONCEPTOSGENERALES").Value
        End Get
        Set
            ' Assigning through Value changes the relationship in the tracker, and assigning
            ' Nothing removes the link. The IDCONCEPTONOMINA field is not written by this setter.
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of CONCEPTOSGENERALES)("Model.INCIDENCIAS_FK_01", "CONCEPTOSGENERALES").Value = value
        End Set
    End Property
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property CONCEPTOSGENERALESReference() As EntityReference(Of CONCEPTOSGENERALES)
        Get
            ' Returns the EntityReference itself rather than the entity, which gives callers the
            ' IsLoaded and Load members for explicit loading.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of CONCEPTOSGENERALES)("Model.INCIDENCIAS_FK_01", "CONCEPTOSGENERALES")
        End Get
        Set
            ' Assigning Nothing is ignored, so the setter cannot be used to clear the reference. A
            ' non-Nothing value is handed to InitializeRelatedReference, the path used when a
            ' serialized reference is restored.
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of CONCEPTOSGENERALES)("Model.INCIDENCIAS_FK_01", "CONCEPTOSGENERALES", value)
            End If
        End Set
    End Property
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "INCIDENCIAS_FK_02", "NOMINATRABAJADORCABECERA")>  _
    Public Property NOMINATRABAJADORCABECERA() As NOMINATRABAJADORCABECERA
        Get
            ' Same lookup pattern as CONCEPTOSGENERALES, over relationship INCIDENCIAS_FK_02. It
            ' returns Nothing until the header row is loaded.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of NOMINATRABAJADORCABECERA)("Model.INCIDENCIAS_FK_02", "NOMINATRABAJADORCABECERA").Value
        End Get
        Set
            ' Writes the link through the tracker. IDNOMINACABECERA is not touched by this class
            ' when this changes.
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of NOMINATRABAJADORCABECERA)("Model.INCIDENCIAS_FK_02", "NOMINATRABAJADORCABECERA").Value = value
        End Set
    End Property
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property NOMINATRABAJADORCABECERAReference() As EntityReference(Of NOMINATRABAJADORCABECERA)
        Get
            ' Exposes the reference object for INCIDENCIAS_FK_02. The Browsable(false) attribute
            ' hides it from designer property grids.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of NOMINATRABAJADORCABECERA)("Model.INCIDENCIAS_FK_02", "NOMINATRABAJADORCABECERA")
        End Get
        Set
            ' Nothing is skipped here as well, so only a real reference object is initialized.
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of NOMINATRABAJADORCABECERA)("Model.INCIDENCIAS_FK_02", "NOMINATRABAJADORCABECERA", value)
            End If
        End Set
    End Property
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "INCIDENCIAS_FK_03", "NOMINAS")>  _
    Public Property NOMINAS() As NOMINAS
        Get
            ' Reads the NOMINAS entity linked by INCIDENCIAS_FK_03. It is Nothing until loaded,
            ' even when IDNOMINA holds a value.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of NOMINAS)("Model.INCIDENCIAS_FK_03", "NOMINAS").Value
        End Get
        Set
            ' Changes the NOMINAS link in the tracker and leaves the IDNOMINA field in this class
            ' unchanged.
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of NOMINAS)("Model.INCIDENCIAS_FK_03", "NOMINAS").Value = value
        End Set
    End Property
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property NOMINASReference() As EntityReference(Of NOMINAS)
        Get
            ' Reference object for INCIDENCIAS_FK_03. Because it is a DataMember, it is also
            ' carried along in data-contract serialization.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of NOMINAS)("Model.INCIDENCIAS_FK_03", "NOMINAS")
        End Get
        Set
            ' A Nothing value is skipped, matching the other reference setters.
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of NOMINAS)("Model.INCIDENCIAS_FK_03", "NOMINAS", value)
            End If
        End Set
    End Property
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "INCIDENCIAS_FK_04", "PERSONAS")>  _
    Public Property PERSONAS() As PERSONAS
        Get
            ' Reads the linked PERSONAS entity over INCIDENCIAS_FK_04. NIF and
            ' TIPOPERSONALDESCRIPCION both depend on this getter returning a loaded entity.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERSONAS)("Model.INCIDENCIAS_FK_04", "PERSONAS").Value
        End Get
        Set
            ' Sets or clears the person link in the tracker. IDPERSONA is not written by this
            ' class.
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERSONAS)("Model.INCIDENCIAS_FK_04", "PERSONAS").Value = value
        End Set
    End Property
    
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property PERSONASReference() As EntityReference(Of PERSONAS)
        Get
            ' Reference object for INCIDENCIAS_FK_04. Calling Load on it before reading NIF keeps
            ' the getter from finding Nothing.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERSONAS)("Model.INCIDENCIAS_FK_04", "PERSONAS")
        End Get
        Set
            ' Nothing is skipped, so a serialized payload without this reference leaves the
            ' current one in place.
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of PERSONAS)("Model.INCIDENCIAS_FK_04", "PERSONAS", value)
            End If
        End Set
    End Property
    
    #End Region
    
    #Region "Additional"
    
    ''' <summary>
    ''' Turns MESNOMINA into a month label with a zero-padded month number in front. Because of the
    ''' padding, sorting the labels as text also puts them in calendar order: "02-Febrero" sorts
    ''' before "10-Octubre".
    ''' </summary>
    Public ReadOnly Property NOMBREMES As String
        Get
            ' Returns Nothing when no month is set, which keeps that case apart from an
            ' out-of-range month. That case returns an empty string.
            If (Me.MESNOMINA Is Nothing = True) Then
                Return Nothing
            End If
            ' Compares the underlying integer against each Case. For example, MESNOMINA = 3
            ' matches Case 3 and yields "03-Marzo".
            Select Case Me.MESNOMINA
                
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
                ' Reached for any value outside 1 to 12, such as 0 or 13. The result is an empty
                ' string, not Nothing.
                Case Else
                    Return ""
            End Select
        End Get
    End Property
    
    ''' <summary>
    ''' Reads a description two navigation steps away: PERSONAS, then ENUMERACIONES3.
    ''' </summary>
    Public ReadOnly Property TIPOPERSONALDESCRIPCION() As String
        Get
            ' Both PERSONAS and its ENUMERACIONES3 must be loaded. If either is Nothing, reading
            ' its member raises a NullReferenceException rather than returning Nothing.
            Return Me.PERSONAS.ENUMERACIONES3.DESCRIPCION
        End Get
    End Property
    
    ''' <summary>
    ''' Reads NIF from the related PERSONAS entity rather than from a column of this entity.
    ''' </summary>
    Public ReadOnly Property NIF() As String
        Get
            ' Requires PERSONAS to be loaded. When the reference is not loaded, Me.PERSONAS is
            ' Nothing and this line raises a NullReferenceException.
            Return Me.PERSONAS.NIF
        End Get
    End Property
    
    #End Region
End Class
