Option Strict Off
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

''' <summary>
''' Maps one row of the CONCEPTOSGENERALES entity in the Entity Framework model "Model" to an object
''' that the context's change tracker can follow. Each mapped scalar property keeps its value in a
''' private field. On assignment it runs, in this order: an optional partial hook, a change report
''' to the tracker, validation through StructuralObject.SetValidValue, a second change report and a
''' second hook. The four navigation properties return related collections held by the
''' RelationshipManager, looked up by relationship and role names that must match the model. The
''' unmapped properties at the end are longer-named aliases that read and write the mapped string
''' properties, so writes through them follow the same tracking path. The shared factory builds an
''' instance with the key and every non-nullable Boolean column set.
''' </summary>
<Serializable(), _
 EdmEntityTypeAttribute(NamespaceName:="Model", Name:="CONCEPTOSGENERALES"), _
 DataContractAttribute(IsReference:=True)> _
Public Class CONCEPTOSGENERALES
    Inherits System.Data.Entity.Core.Objects.DataClasses.EntityObject

    #Region "Factory Method"

    ''' <summary>
    ''' Create a new CONCEPTOSGENERALES object.
    ''' </summary>
    ''' <param name="iDCONCEPTOSGENERALES">Initial value of IDCONCEPTOSGENERALES.</param>
    ''' <param name="rETRIBUCIONES">Initial value of RETRIBUCIONES.</param>
    ''' <param name="dEDUCCIONES">Initial value of DEDUCCIONES.</param>
    ''' <param name="cOTIZASEGURIDADSOCIAL">Initial value of COTIZASEGURIDADSOCIAL.</param>
    ''' <param name="cOTIZAIRPF">Initial value of COTIZAIRPF.</param>
    ''' <param name="eXTRA">Initial value of EXTRA.</param>
    ''' <param name="iNTERVIENEENPAGODIRECTO">Initial value of INTERVIENEENPAGODIRECTO.</param>
    ''' <param name="pERTENECENOMINA">Initial value of PERTENECENOMINA.</param>
    ''' <param name="pERTENECELIQUIDACIONES">Initial value of PERTENECELIQUIDACIONES.</param>
    Public Shared Function CreateCONCEPTOSGENERALES(ByVal iDCONCEPTOSGENERALES As Integer, ByVal rETRIBUCIONES As Boolean, ByVal dEDUCCIONES As Boolean, ByVal cOTIZASEGURIDADSOCIAL As Boolean, ByVal cOTIZAIRPF As Boolean, ByVal eXTRA As Boolean, ByVal iNTERVIENEENPAGODIRECTO As Boolean, ByVal pERTENECENOMINA As Boolean, ByVal pERTENECELIQUIDACIONES As Boolean) As CONCEPTOSGENERALES
        ' Only the key and the eight Boolean columns marked IsNullable:=false are parameters. The
        ' string columns and ORDEN stay Nothing until assigned, which their nullable attributes
        ' allow.
        Dim conceptoGeneral As New CONCEPTOSGENERALES()
        ' This goes through the property setter, not the field. The key field of a new object
        ' already holds 0, so passing 0 hits the setter's equality guard and runs no hooks or
        ' notifications. Passing 7 runs the full sequence.
        conceptoGeneral.IDCONCEPTOSGENERALES = iDCONCEPTOSGENERALES
        ' This and each Boolean assignment below run the setter's hooks and change reports even
        ' when the argument is False, because these setters have no equality guard.
        conceptoGeneral.RETRIBUCIONES = rETRIBUCIONES
        conceptoGeneral.DEDUCCIONES = dEDUCCIONES
        conceptoGeneral.COTIZASEGURIDADSOCIAL = cOTIZASEGURIDADSOCIAL
        conceptoGeneral.COTIZAIRPF = cOTIZAIRPF
        conceptoGeneral.EXTRA = eXTRA
        conceptoGeneral.INTERVIENEENPAGODIRECTO = iNTERVIENEENPAGODIRECTO
        conceptoGeneral.PERTENECENOMINA = pERTENECENOMINA
        conceptoGeneral.PERTENECELIQUIDACIONES = pERTENECELIQUIDACIONES
        ' Nothing here adds the object to a context or entity set. It is only a populated new
        ' instance.
        Return conceptoGeneral
    End Function

    #End Region

    #Region "Primitive Properties"

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false)> _
    <DataMemberAttribute()> _
    Public Property IDCONCEPTOSGENERALES() As Integer
        Get
            ' Reads return the backing field directly with no tracking call. Only writes are
            ' reported to the tracker.
            Return Me._IDCONCEPTOSGENERALES
        End Get
        Set(ByVal value As Integer)
            ' Only the key setter compares before writing. Assigning the current key again
            ' therefore raises no PropertyChanging or PropertyChanged and leaves the tracker state
            ' as it was.
            If Not Me._IDCONCEPTOSGENERALES = value Then
                ' This is a partial method, so it does nothing unless another part of the partial
                ' class supplies a body. It runs before the field changes, so an implementation
                ' sees both the old value and the proposed one.
                Me.OnIDCONCEPTOSGENERALESChanging(value)
                ' This has to come before the field write. It tells the tracker and
                ' PropertyChanging listeners that the named property is about to change, and it
                ' pairs with ReportPropertyChanged under the same name below.
                Me.ReportPropertyChanging("IDCONCEPTOSGENERALES")
                ' For a non-nullable Integer, SetValidValue returns the value unchanged. The name
                ' string is used only in error reporting and must stay equal to the property name
                ' used in the report calls.
                Me._IDCONCEPTOSGENERALES = StructuralObject.SetValidValue(value, "IDCONCEPTOSGENERALES")
                ' This raises PropertyChanged and has the tracker record the property as modified,
                ' so the next save includes this column.
                Me.ReportPropertyChanged("IDCONCEPTOSGENERALES")
                ' This runs after the field holds the new value, so an implementation that reads
                ' the property sees the updated key.
                Me.OnIDCONCEPTOSGENERALESChanged()
            End If
        End Set
    End Property
    ''' <summary>
    ''' Backing field for the entity key. It is 0 until a value is assigned.
    ''' </summary>
    Private _IDCONCEPTOSGENERALES As Integer
    Partial Private Sub OnIDCONCEPTOSGENERALESChanging(ByVal value As Integer)
    End Sub
    Partial Private Sub OnIDCONCEPTOSGENERALESChanged()
    End Sub

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property NOMBRE() As String
        Get
            Return Me._NOMBRE
        End Get
        Set(ByVal value As String)
            ' From here on, no scalar setter checks for equality. Assigning the same string again
            ' still runs both hooks and reports a change.
            Me.OnNOMBREChanging(value)
            Me.ReportPropertyChanging("NOMBRE")
            ' The true argument allows Nothing, matching IsNullable:=true, so Nothing is stored as
            ' it is. With false, SetValidValue would throw on Nothing.
            Me._NOMBRE = StructuralObject.SetValidValue(value, true, "NOMBRE")
            Me.ReportPropertyChanged("NOMBRE")
            Me.OnNOMBREChanged()
        End Set
    End Property
    ''' <summary>
    ''' Holds Nothing until assigned, because the factory never sets the string columns.
    ''' </summary>
    Private _NOMBRE As String
    Partial Private Sub OnNOMBREChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnNOMBREChanged()
    End Sub

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property DESCRIPCION() As String
        Get
            Return Me._DESCRIPCION
        End Get
        Set(ByVal value As String)
            Me.OnDESCRIPCIONChanging(value)
            Me.ReportPropertyChanging("DESCRIPCION")
            ' As with NOMBRE, an empty string and Nothing are both accepted and stored as given.
            ' Nothing here trims or converts between them.
            Me._DESCRIPCION = StructuralObject.SetValidValue(value, true, "DESCRIPCION")
            Me.ReportPropertyChanged("DESCRIPCION")
            Me.OnDESCRIPCIONChanged()
        End Set
    End Property
    Private _DESCRIPCION As String
    Partial Private Sub OnDESCRIPCIONChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnDESCRIPCIONChanged()
    End Sub

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property CONCEPTOAPLPRES() As String
        Get
            Return Me._CONCEPTOAPLPRES
        End Get
        Set(ByVal value As String)
            ' The CONCEPTOAPLICACIONPRESUPUESTARIA alias near the end of the class also writes
            ' this property. A change made through the alias therefore reaches this setter and
            ' runs these hooks.
            Me.OnCONCEPTOAPLPRESChanging(value)
            Me.ReportPropertyChanging("CONCEPTOAPLPRES")
            ' The name passed here, and to both report calls, is the mapped name CONCEPTOAPLPRES.
            ' Listeners never see a change named after the alias.
            Me._CONCEPTOAPLPRES = StructuralObject.SetValidValue(value, true, "CONCEPTOAPLPRES")
            Me.ReportPropertyChanged("CONCEPTOAPLPRES")
            Me.OnCONCEPTOAPLPRESChanged()
        End Set
    End Property
    Private _CONCEPTOAPLPRES As String
    Partial Private Sub OnCONCEPTOAPLPRESChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnCONCEPTOAPLPRESChanged()
    End Sub

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property APLPRESALTOSCARGOS() As String
        Get
            Return Me._APLPRESALTOSCARGOS
        End Get
        Set(ByVal value As String)
            ' This and the following APLPRES columns (EVENTUAL, FUNCIONARIO A1, A2, C1, C2, E,
            ' LABORAL, and later B) share this setter pattern. Each has one alias near the end of
            ' the class that writes it.
            Me.OnAPLPRESALTOSCARGOSChanging(value)
            Me.ReportPropertyChanging("APLPRESALTOSCARGOS")
            Me._APLPRESALTOSCARGOS = StructuralObject.SetValidValue(value, true, "APLPRESALTOSCARGOS")
            Me.ReportPropertyChanged("APLPRESALTOSCARGOS")
            Me.OnAPLPRESALTOSCARGOSChanged()
        End Set
    End Property
    Private _APLPRESALTOSCARGOS As String
    Partial Private Sub OnAPLPRESALTOSCARGOSChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnAPLPRESALTOSCARGOSChanged()
    End Sub

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property APLPRESEVENTUAL() As String
        Get
            Return Me._APLPRESEVENTUAL
        End Get
        Set(ByVal value As String)
            Me.OnAPLPRESEVENTUALChanging(value)
            Me.ReportPropertyChanging("APLPRESEVENTUAL")
            ' A nullable string, so Nothing clears the value instead of throwing.
            Me._APLPRESEVENTUAL = StructuralObject.SetValidValue(value, true, "APLPRESEVENTUAL")
            Me.ReportPropertyChanged("APLPRESEVENTUAL")
            Me.OnAPLPRESEVENTUALChanged()
        End Set
    End Property
    Private _APLPRESEVENTUAL As String
    Partial Private Sub OnAPLPRESEVENTUALChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnAPLPRESEVENTUALChanged()
    End Sub

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property APLPRESFUNCIONARIOA1() As String
        Get
            Return Me._APLPRESFUNCIONARIOA1
        End Get
        Set(ByVal value As String)
            Me.OnAPLPRESFUNCIONARIOA1Changing(value)
            Me.ReportPropertyChanging("APLPRESFUNCIONARIOA1")
            ' As in the other APLPRES setters, the literal name must match both the property name
            ' and the model property. A mismatch would report a change for a property the tracker
            ' cannot match.
            Me._APLPRESFUNCIONARIOA1 = StructuralObject.SetValidValue(value, true, "APLPRESFUNCIONARIOA1")
            Me.ReportPropertyChanged("APLPRESFUNCIONARIOA1")
            Me.OnAPLPRESFUNCIONARIOA1Changed()
        End Set
    End Property
    Private _APLPRESFUNCIONARIOA1 As String
    Partial Private Sub OnAPLPRESFUNCIONARIOA1Changing(ByVal value As String)
    End Sub
    Partial Private Sub OnAPLPRESFUNCIONARIOA1Changed()
    End Sub

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property APLPRESFUNCIONARIOA2() As String
        Get
            Return Me._APLPRESFUNCIONARIOA2
        End Get
        Set(ByVal value As String)
            Me.OnAPLPRESFUNCIONARIOA2Changing(value)
            Me.ReportPropertyChanging("APLPRESFUNCIONARIOA2")
            Me._APLPRESFUNCIONARIOA2 = StructuralObject.SetValidValue(value, true, "APLPRESFUNCIONARIOA2")
            Me.ReportPropertyChanged("APLPRESFUNCIONARIOA2")
            Me.OnAPLPRESFUNCIONARIOA2Changed()
        End Set
    End Property
    Private _APLPRESFUNCIONARIOA2 As String
    Partial Private Sub OnAPLPRESFUNCIONARIOA2Changing(ByVal value As String)
    End Sub
    Partial Private Sub OnAPLPRESFUNCIONARIOA2Changed()
    End Sub

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property APLPRESFUNCIONARIOC1() As String
        Get
            Return Me._APLPRESFUNCIONARIOC1
        End Get
        Set(ByVal value As String)
            Me.OnAPLPRESFUNCIONARIOC1Changing(value)
            Me.ReportPropertyChanging("APLPRESFUNCIONARIOC1")
            ' Same nullable-string validation as the other APLPRES columns. No length or format
            ' check happens here.
            Me._APLPRESFUNCIONARIOC1 = StructuralObject.SetValidValue(value, true, "APLPRESFUNCIONARIOC1")
            Me.ReportPropertyChanged("APLPRESFUNCIONARIOC1")
            Me.OnAPLPRESFUNCIONARIOC1Changed()
        End Set
    End Property
    Private _APLPRESFUNCIONARIOC1 As String
    Partial Private Sub OnAPLPRESFUNCIONARIOC1Changing(ByVal value As String)
    End Sub
    Partial Private Sub OnAPLPRESFUNCIONARIOC1Changed()
    End Sub

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property APLPRESFUNCIONARIOC2() As String
        Get
            Return Me._APLPRESFUNCIONARIOC2
        End Get
        Set(ByVal value As String)
            Me.OnAPLPRESFUNCIONARIOC2Changing(value)
            Me.ReportPropertyChanging("APLPRESFUNCIONARIOC2")
            Me._APLPRESFUNCIONARIOC2 = StructuralObject.SetValidValue(value, true, "APLPRESFUNCIONARIOC2")
            Me.ReportPropertyChanged("APLPRESFUNCIONARIOC2")
            Me.OnAPLPRESFUNCIONARIOC2Changed()
        End Set
    End Property
    Private _APLPRESFUNCIONARIOC2 As String
    Partial Private Sub OnAPLPRESFUNCIONARIOC2Changing(ByVal value As String)
    End Sub
    Partial Private Sub OnAPLPRESFUNCIONARIOC2Changed()
    End Sub

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property APLPRESFUNCIONARIOE() As String
        Get
            Return Me._APLPRESFUNCIONARIOE
        End Get
        Set(ByVal value As String)
            Me.OnAPLPRESFUNCIONARIOEChanging(value)
            Me.ReportPropertyChanging("APLPRESFUNCIONARIOE")
            ' APLPRESFUNCIONARIOE follows the same sequence. Its alias is
            ' APLICACIONPRESUPUESTARIAFUNCIONARIOE.
            Me._APLPRESFUNCIONARIOE = StructuralObject.SetValidValue(value, true, "APLPRESFUNCIONARIOE")
            Me.ReportPropertyChanged("APLPRESFUNCIONARIOE")
            Me.OnAPLPRESFUNCIONARIOEChanged()
        End Set
    End Property
    Private _APLPRESFUNCIONARIOE As String
    Partial Private Sub OnAPLPRESFUNCIONARIOEChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnAPLPRESFUNCIONARIOEChanged()
    End Sub

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property APLPRESLABORAL() As String
        Get
            Return Me._APLPRESLABORAL
        End Get
        Set(ByVal value As String)
            Me.OnAPLPRESLABORALChanging(value)
            Me.ReportPropertyChanging("APLPRESLABORAL")
            ' APLPRESLABORAL is written both here and through APLICACIONPRESUPUESTARIALABORAL, the
            ' last alias in the class.
            Me._APLPRESLABORAL = StructuralObject.SetValidValue(value, true, "APLPRESLABORAL")
            Me.ReportPropertyChanged("APLPRESLABORAL")
            Me.OnAPLPRESLABORALChanged()
        End Set
    End Property
    Private _APLPRESLABORAL As String
    Partial Private Sub OnAPLPRESLABORALChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnAPLPRESLABORALChanged()
    End Sub

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property RETRIBUCIONES() As Boolean
        Get
            Return Me._RETRIBUCIONES
        End Get
        Set(ByVal value As Boolean)
            ' The Boolean columns start here. All of them are non-nullable and set by the factory,
            ' so a new instance holds exactly the flags passed to CreateCONCEPTOSGENERALES.
            Me.OnRETRIBUCIONESChanging(value)
            Me.ReportPropertyChanging("RETRIBUCIONES")
            ' For a Boolean, SetValidValue returns the value unchanged. Nothing cannot reach here
            ' because the parameter type is a non-nullable Boolean, which matches
            ' IsNullable:=false.
            Me._RETRIBUCIONES = StructuralObject.SetValidValue(value, "RETRIBUCIONES")
            Me.ReportPropertyChanged("RETRIBUCIONES")
            Me.OnRETRIBUCIONESChanged()
        End Set
    End Property
    ''' <summary>
    ''' False until assigned. The factory sets it from its rETRIBUCIONES argument.
    ''' </summary>
    Private _RETRIBUCIONES As Boolean
    Partial Private Sub OnRETRIBUCIONESChanging(ByVal value As Boolean)
    End Sub
    Partial Private Sub OnRETRIBUCIONESChanged()
    End Sub

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property DEDUCCIONES() As Boolean
        Get
            Return Me._DEDUCCIONES
        End Get
        Set(ByVal value As Boolean)
            Me.OnDEDUCCIONESChanging(value)
            Me.ReportPropertyChanging("DEDUCCIONES")
            ' Same Boolean handling as RETRIBUCIONES. These flags are independent, and nothing in
            ' this class stops two of them from being True together.
            Me._DEDUCCIONES = StructuralObject.SetValidValue(value, "DEDUCCIONES")
            Me.ReportPropertyChanged("DEDUCCIONES")
            Me.OnDEDUCCIONESChanged()
        End Set
    End Property
    Private _DEDUCCIONES As Boolean
    Partial Private Sub OnDEDUCCIONESChanging(ByVal value As Boolean)
    End Sub
    Partial Private Sub OnDEDUCCIONESChanged()
    End Sub

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property COTIZASEGURIDADSOCIAL() As Boolean
        Get
            Return Me._COTIZASEGURIDADSOCIAL
        End Get
        Set(ByVal value As Boolean)
            Me.OnCOTIZASEGURIDADSOCIALChanging(value)
            Me.ReportPropertyChanging("COTIZASEGURIDADSOCIAL")
            ' This is assigned from the factory's cOTIZASEGURIDADSOCIAL argument through this
            ' setter, so the hooks run during construction as well.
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

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property COTIZAIRPF() As Boolean
        Get
            Return Me._COTIZAIRPF
        End Get
        Set(ByVal value As Boolean)
            Me.OnCOTIZAIRPFChanging(value)
            Me.ReportPropertyChanging("COTIZAIRPF")
            ' Like the other Boolean columns, this setter has no equality guard, so writing False
            ' over False still reports a change.
            Me._COTIZAIRPF = StructuralObject.SetValidValue(value, "COTIZAIRPF")
            Me.ReportPropertyChanged("COTIZAIRPF")
            Me.OnCOTIZAIRPFChanged()
        End Set
    End Property
    Private _COTIZAIRPF As Boolean
    Partial Private Sub OnCOTIZAIRPFChanging(ByVal value As Boolean)
    End Sub
    Partial Private Sub OnCOTIZAIRPFChanged()
    End Sub

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property EXTRA() As Boolean
        Get
            Return Me._EXTRA
        End Get
        Set(ByVal value As Boolean)
            Me.OnEXTRAChanging(value)
            Me.ReportPropertyChanging("EXTRA")
            ' The factory sets EXTRA from its eXTRA argument. There is no default other than the
            ' Boolean False.
            Me._EXTRA = StructuralObject.SetValidValue(value, "EXTRA")
            Me.ReportPropertyChanged("EXTRA")
            Me.OnEXTRAChanged()
        End Set
    End Property
    Private _EXTRA As Boolean
    Partial Private Sub OnEXTRAChanging(ByVal value As Boolean)
    End Sub
    Partial Private Sub OnEXTRAChanged()
    End Sub

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property TIPO() As String
        Get
            Return Me._TIPO
        End Get
        Set(ByVal value As String)
            Me.OnTIPOChanging(value)
            Me.ReportPropertyChanging("TIPO")
            ' TIPO is nullable text with no alias property, unlike the APLPRES columns.
            Me._TIPO = StructuralObject.SetValidValue(value, true, "TIPO")
            Me.ReportPropertyChanged("TIPO")
            Me.OnTIPOChanged()
        End Set
    End Property
    Private _TIPO As String
    Partial Private Sub OnTIPOChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnTIPOChanged()
    End Sub

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ORDEN() As Nullable(Of Integer)
        Get
            ' Returns a Nullable(Of Integer) with no value when none has been stored. Callers must
            ' check HasValue before reading Value.
            Return Me._ORDEN
        End Get
        Set(ByVal value As Nullable(Of Integer))
            Me.OnORDENChanging(value)
            Me.ReportPropertyChanging("ORDEN")
            ' The Nullable(Of Integer) overload accepts Nothing, matching IsNullable:=true. No
            ' range check applies, so any Integer or no value is stored.
            Me._ORDEN = StructuralObject.SetValidValue(value, "ORDEN")
            Me.ReportPropertyChanged("ORDEN")
            Me.OnORDENChanged()
        End Set
    End Property
    ''' <summary>
    ''' The factory does not set this, so a new instance has no ORDEN value until one is assigned.
    ''' </summary>
    Private _ORDEN As Nullable(Of Integer)
    Partial Private Sub OnORDENChanging(ByVal value As Nullable(Of Integer))
    End Sub
    Partial Private Sub OnORDENChanged()
    End Sub

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property INTERVIENEENPAGODIRECTO() As Boolean
        Get
            Return Me._INTERVIENEENPAGODIRECTO
        End Get
        Set(ByVal value As Boolean)
            Me.OnINTERVIENEENPAGODIRECTOChanging(value)
            Me.ReportPropertyChanging("INTERVIENEENPAGODIRECTO")
            ' Set by the factory from iNTERVIENEENPAGODIRECTO. It uses the same non-nullable
            ' Boolean path as the columns above.
            Me._INTERVIENEENPAGODIRECTO = StructuralObject.SetValidValue(value, "INTERVIENEENPAGODIRECTO")
            Me.ReportPropertyChanged("INTERVIENEENPAGODIRECTO")
            Me.OnINTERVIENEENPAGODIRECTOChanged()
        End Set
    End Property
    Private _INTERVIENEENPAGODIRECTO As Boolean
    Partial Private Sub OnINTERVIENEENPAGODIRECTOChanging(ByVal value As Boolean)
    End Sub
    Partial Private Sub OnINTERVIENEENPAGODIRECTOChanged()
    End Sub

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property PERTENECENOMINA() As Boolean
        Get
            Return Me._PERTENECENOMINA
        End Get
        Set(ByVal value As Boolean)
            Me.OnPERTENECENOMINAChanging(value)
            Me.ReportPropertyChanging("PERTENECENOMINA")
            ' PERTENECENOMINA and PERTENECELIQUIDACIONES are separate flags. Both are passed in by
            ' the factory, and neither is derived from the other here.
            Me._PERTENECENOMINA = StructuralObject.SetValidValue(value, "PERTENECENOMINA")
            Me.ReportPropertyChanged("PERTENECENOMINA")
            Me.OnPERTENECENOMINAChanged()
        End Set
    End Property
    Private _PERTENECENOMINA As Boolean
    Partial Private Sub OnPERTENECENOMINAChanging(ByVal value As Boolean)
    End Sub
    Partial Private Sub OnPERTENECENOMINAChanged()
    End Sub

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property PERTENECELIQUIDACIONES() As Boolean
        Get
            Return Me._PERTENECELIQUIDACIONES
        End Get
        Set(ByVal value As Boolean)
            Me.OnPERTENECELIQUIDACIONESChanging(value)
            Me.ReportPropertyChanging("PERTENECELIQUIDACIONES")
            Me._PERTENECELIQUIDACIONES = StructuralObject.SetValidValue(value, "PERTENECELIQUIDACIONES")
            Me.ReportPropertyChanged("PERTENECELIQUIDACIONES")
            Me.OnPERTENECELIQUIDACIONESChanged()
        End Set
    End Property
    Private _PERTENECELIQUIDACIONES As Boolean
    Partial Private Sub OnPERTENECELIQUIDACIONESChanging(ByVal value As Boolean)
    End Sub
    Partial Private Sub OnPERTENECELIQUIDACIONESChanged()
    End Sub

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property APLPRESFUNCIONARIOB() As String
        Get
            Return Me._APLPRESFUNCIONARIOB
        End Get
        Set(ByVal value As String)
            ' This column is declared after the Boolean columns. Its alias,
            ' APLICACIONPRESUPUESTARIAFUNCIONARIOB, sits among the other FUNCIONARIO aliases at
            ' the end.
            Me.OnAPLPRESFUNCIONARIOBChanging(value)
            Me.ReportPropertyChanging("APLPRESFUNCIONARIOB")
            Me._APLPRESFUNCIONARIOB = StructuralObject.SetValidValue(value, true, "APLPRESFUNCIONARIOB")
            Me.ReportPropertyChanged("APLPRESFUNCIONARIOB")
            Me.OnAPLPRESFUNCIONARIOBChanged()
        End Set
    End Property
    Private _APLPRESFUNCIONARIOB As String
    Partial Private Sub OnAPLPRESFUNCIONARIOBChanging(ByVal value As String)
    End Sub
    Partial Private Sub OnAPLPRESFUNCIONARIOBChanged()
    End Sub

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property CODIGO() As String
        Get
            Return Me._CODIGO
        End Get
        Set(ByVal value As String)
            ' CODIGO has no Changing or Changed partial hooks, so only the tracker notifications
            ' run. Code that needs to react to CODIGO changes has to listen to PropertyChanged.
            Me.ReportPropertyChanging("CODIGO")
            ' Nullable text like the other string columns, so Nothing is accepted.
            Me._CODIGO = StructuralObject.SetValidValue(value, true, "CODIGO")
            Me.ReportPropertyChanged("CODIGO")
        End Set
    End Property
    ''' <summary>
    ''' The factory does not set this, and no alias exists for it.
    ''' </summary>
    Private _CODIGO As String

    #End Region

    #Region "Navigation Properties"

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "CONCEPTOSPUESTOSDETRABAJ_FK_01", "CONCEPTOSPUESTOSDETRABAJO")>  _
    Public Property CONCEPTOSPUESTOSDETRABAJO() As EntityCollection(Of CONCEPTOSPUESTOSDETRABAJO)
        Get
            ' The relationship name must carry the "Model." namespace prefix, and the role name
            ' must match the attribute above. Adding items to or removing them from the returned
            ' collection changes the relationship that the context saves.
            Return CType(Me, System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of CONCEPTOSPUESTOSDETRABAJO)("Model.CONCEPTOSPUESTOSDETRABAJ_FK_01", "CONCEPTOSPUESTOSDETRABAJO")
        End Get
        Set(ByVal value As EntityCollection(Of CONCEPTOSPUESTOSDETRABAJO))
            ' Assigning Nothing is ignored and the current related collection stays. This setter
            ' cannot clear or detach the relationship.
            If (Not value Is Nothing) Then
                ' This hands an existing collection to the RelationshipManager, which is how a
                ' deserializer restores it. DataMember lets data-contract serialization carry the
                ' collection, while XmlIgnore and SoapIgnore keep it out of XML and SOAP output.
                CType(Me, System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of CONCEPTOSPUESTOSDETRABAJO)("Model.CONCEPTOSPUESTOSDETRABAJ_FK_01", "CONCEPTOSPUESTOSDETRABAJO", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "CONCEPTOSTIPOSPUESTOSTRA_FK_02", "CONCEPTOSTIPOSPUESTOSTRABAJO")>  _
    Public Property CONCEPTOSTIPOSPUESTOSTRABAJO() As EntityCollection(Of CONCEPTOSTIPOSPUESTOSTRABAJO)
        Get
            ' In this relationship the relationship name differs from the role name
            ' CONCEPTOSTIPOSPUESTOSTRABAJO. Both strings must stay in step with the attribute and
            ' the model.
            Return CType(Me, System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of CONCEPTOSTIPOSPUESTOSTRABAJO)("Model.CONCEPTOSTIPOSPUESTOSTRA_FK_02", "CONCEPTOSTIPOSPUESTOSTRABAJO")
        End Get
        Set(ByVal value As EntityCollection(Of CONCEPTOSTIPOSPUESTOSTRABAJO))
            ' Same null guard as the other navigation setters, so Nothing leaves the current
            ' collection in place.
            If (Not value Is Nothing) Then
                CType(Me, System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of CONCEPTOSTIPOSPUESTOSTRABAJO)("Model.CONCEPTOSTIPOSPUESTOSTRA_FK_02", "CONCEPTOSTIPOSPUESTOSTRABAJO", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "INCIDENCIAS_FK_01", "INCIDENCIAS")>  _
    Public Property INCIDENCIAS() As EntityCollection(Of INCIDENCIAS)
        Get
            ' The INCIDENCIAS rows linked through INCIDENCIAS_FK_01. The get and set rules are the
            ' same as for the other collections.
            Return CType(Me, System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of INCIDENCIAS)("Model.INCIDENCIAS_FK_01", "INCIDENCIAS")
        End Get
        Set(ByVal value As EntityCollection(Of INCIDENCIAS))
            If (Not value Is Nothing) Then
                CType(Me, System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of INCIDENCIAS)("Model.INCIDENCIAS_FK_01", "INCIDENCIAS", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "NOMINATRABAJADORLINEA_FK_01", "NOMINATRABAJADORLINEA")>  _
    Public Property NOMINATRABAJADORLINEA() As EntityCollection(Of NOMINATRABAJADORLINEA)
        Get
            ' The NOMINATRABAJADORLINEA rows linked through NOMINATRABAJADORLINEA_FK_01. Both the
            ' get and the initialize calls must use the same relationship and role strings.
            Return CType(Me, System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of NOMINATRABAJADORLINEA)("Model.NOMINATRABAJADORLINEA_FK_01", "NOMINATRABAJADORLINEA")
        End Get
        Set(ByVal value As EntityCollection(Of NOMINATRABAJADORLINEA))
            If (Not value Is Nothing) Then
                CType(Me, System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of NOMINATRABAJADORLINEA)("Model.NOMINATRABAJADORLINEA_FK_01", "NOMINATRABAJADORLINEA", value)
            End If
        End Set
    End Property

#End Region

    ''' <summary>
    ''' This alias has no Edm or DataMember attribute. The model does not map it to a column, and
    ''' data-contract serialization, which is opt-in under DataContractAttribute, leaves it out.
    ''' Queries translated to SQL must use the mapped name.
    ''' </summary>
    Public Property CONCEPTOAPLICACIONPRESUPUESTARIA As String
        Get
            ' Assigning to the property name sets the return value in Visual Basic. The read goes
            ' through CONCEPTOAPLPRES, so both names return the same value.
            CONCEPTOAPLICACIONPRESUPUESTARIA = CONCEPTOAPLPRES
        End Get
        Set(value As String)
            ' The write goes through the mapped property. Setting this alias to "X" runs
            ' CONCEPTOAPLPRES's hooks and reports a change named "CONCEPTOAPLPRES".
            CONCEPTOAPLPRES = value
        End Set
    End Property

    ''' <summary>
    ''' Same alias pattern: reads and writes go to APLPRESALTOSCARGOS, and change reports use that
    ''' mapped name.
    ''' </summary>
    Public Property APLICACIONPRESUPUESTARIAALTOSCARGOS As String
        Get
            APLICACIONPRESUPUESTARIAALTOSCARGOS = APLPRESALTOSCARGOS
        End Get
        Set(value As String)
            APLPRESALTOSCARGOS = value
        End Set
    End Property

    ''' <summary>
    ''' Alias for APLPRESEVENTUAL. It holds no storage of its own, so it always reflects the mapped
    ''' value.
    ''' </summary>
    Public Property APLICACIONPRESUPUESTARIAEVENTUAL As String
        Get
            APLICACIONPRESUPUESTARIAEVENTUAL = APLPRESEVENTUAL
        End Get
        Set(value As String)
            APLPRESEVENTUAL = value
        End Set
    End Property

    ''' <summary>
    ''' Alias for APLPRESFUNCIONARIOA1. Writing Nothing here stores Nothing in the mapped column,
    ''' which allows it.
    ''' </summary>
    Public Property APLICACIONPRESUPUESTARIAFUNCIONARIOA1 As String
        Get
            APLICACIONPRESUPUESTARIAFUNCIONARIOA1 = APLPRESFUNCIONARIOA1
        End Get
        Set(value As String)
            APLPRESFUNCIONARIOA1 = value
        End Set
    End Property

    ''' <summary>
    ''' Alias for APLPRESFUNCIONARIOA2, following the same get and set delegation.
    ''' </summary>
    Public Property APLICACIONPRESUPUESTARIAFUNCIONARIOA2 As String
        Get
            APLICACIONPRESUPUESTARIAFUNCIONARIOA2 = APLPRESFUNCIONARIOA2
        End Get
        Set(value As String)
            APLPRESFUNCIONARIOA2 = value
        End Set
    End Property

    ''' <summary>
    ''' Alias for APLPRESFUNCIONARIOB, the column declared after the Boolean flags.
    ''' </summary>
    Public Property APLICACIONPRESUPUESTARIAFUNCIONARIOB As String
        Get
            APLICACIONPRESUPUESTARIAFUNCIONARIOB = APLPRESFUNCIONARIOB
        End Get
        Set(value As String)
            APLPRESFUNCIONARIOB = value
        End Set
    End Property

    ''' <summary>
    ''' Alias for APLPRESFUNCIONARIOC1, which goes through that property's tracked setter.
    ''' </summary>
    Public Property APLICACIONPRESUPUESTARIAFUNCIONARIOC1 As String
        Get
            APLICACIONPRESUPUESTARIAFUNCIONARIOC1 = APLPRESFUNCIONARIOC1
        End Get
        Set(value As String)
            APLPRESFUNCIONARIOC1 = value
        End Set
    End Property

    ''' <summary>
    ''' Alias for APLPRESFUNCIONARIOC2. It is not serialized and not mapped, like the other aliases.
    ''' </summary>
    Public Property APLICACIONPRESUPUESTARIAFUNCIONARIOC2 As String
        Get
            APLICACIONPRESUPUESTARIAFUNCIONARIOC2 = APLPRESFUNCIONARIOC2
        End Get
        Set(value As String)
            APLPRESFUNCIONARIOC2 = value
        End Set
    End Property

    ''' <summary>
    ''' Alias for APLPRESFUNCIONARIOE. Its reads and writes behave exactly like the mapped
    ''' property's.
    ''' </summary>
    Public Property APLICACIONPRESUPUESTARIAFUNCIONARIOE As String
        Get
            APLICACIONPRESUPUESTARIAFUNCIONARIOE = APLPRESFUNCIONARIOE
        End Get
        Set(value As String)
            APLPRESFUNCIONARIOE = value
        End Set
    End Property

    ''' <summary>
    ''' The last alias, for APLPRESLABORAL. Only NOMBRE, DESCRIPCION, TIPO, ORDEN, CODIGO and the
    ''' Boolean columns have no alias.
    ''' </summary>
    Public Property APLICACIONPRESUPUESTARIALABORAL As String
        Get
            APLICACIONPRESUPUESTARIALABORAL = APLPRESLABORAL
        End Get
        Set(value As String)
            APLPRESLABORAL = value
        End Set
    End Property

End Class
