Imports System.Data.Entity.Core.Objects.DataClasses

<Global.System.Serializable(),
 Global.System.Data.Entity.Core.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="Model", Name:="HORASMES"),
 Global.System.Runtime.Serialization.DataContractAttribute(IsReference:=True)>
Partial Public Class HORASMES
    Inherits Global.System.Data.Entity.Core.Objects.DataClasses.EntityObject
    '''<summary>
    '''Crear un nuevo objeto HORASMES
    '''</summary>
    '''<param name="iDHORAMES">Valor inicial de la propiedad IDHORAMES</param>
    Public Shared Function CreateHORASMES(ByVal iDHORAMES As Integer) As HORASMES
        Dim nuevoRegistro As HORASMES = New HORASMES()
        nuevoRegistro.IDHORAMES = iDHORAMES
        Return nuevoRegistro
    End Function

#Region "Propiedades primitivas"

    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False),
     Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property IDHORAMES() As Integer
        Get
            Return _IDHORAMES
        End Get
        Set(ByVal value As Integer)
            If (_IDHORAMES <> value) Then
                OnIDHORAMESChanging(value)
                ReportPropertyChanging("IDHORAMES")
                _IDHORAMES = StructuralObject.SetValidValue(value, "IDHORAMES")
                ReportPropertyChanged("IDHORAMES")
                OnIDHORAMESChanged()
            End If
        End Set
    End Property
    Private _IDHORAMES As Integer
    Partial Private Sub OnIDHORAMESChanging(ByVal value As Integer)
    End Sub
    Partial Private Sub OnIDHORAMESChanged()
    End Sub

    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),
     Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property FECHAINICIO() As Global.System.Nullable(Of Date)
        Get
            Return _FECHAINICIO
        End Get
        Set(ByVal value As Global.System.Nullable(Of Date))
            OnFECHAINICIOChanging(value)
            ReportPropertyChanging("FECHAINICIO")
            _FECHAINICIO = StructuralObject.SetValidValue(value, "FECHAINICIO")
            ReportPropertyChanged("FECHAINICIO")
            OnFECHAINICIOChanged()
        End Set
    End Property
    Private _FECHAINICIO As Global.System.Nullable(Of Date)
    Partial Private Sub OnFECHAINICIOChanging(ByVal value As Global.System.Nullable(Of Date))
    End Sub
    Partial Private Sub OnFECHAINICIOChanged()
    End Sub

    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),
     Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property FECHAFIN() As Global.System.Nullable(Of Date)
        Get
            Return _FECHAFIN
        End Get
        Set(ByVal value As Global.System.Nullable(Of Date))
            OnFECHAFINChanging(value)
            ReportPropertyChanging("FECHAFIN")
            _FECHAFIN = StructuralObject.SetValidValue(value, "FECHAFIN")
            ReportPropertyChanged("FECHAFIN")
            OnFECHAFINChanged()
        End Set
    End Property
    Private _FECHAFIN As Global.System.Nullable(Of Date)
    Partial Private Sub OnFECHAFINChanging(ByVal value As Global.System.Nullable(Of Date))
    End Sub
    Partial Private Sub OnFECHAFINChanged()
    End Sub

    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),
     Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property IDSITUACIONMES() As Global.System.Nullable(Of Integer)
        Get
            Return _IDSITUACIONMES
        End Get
        Set(ByVal value As Global.System.Nullable(Of Integer))
            OnIDSITUACIONMESChanging(value)
            ReportPropertyChanging("IDSITUACIONMES")
            _IDSITUACIONMES = StructuralObject.SetValidValue(value, "IDSITUACIONMES")
            ReportPropertyChanged("IDSITUACIONMES")
            OnIDSITUACIONMESChanged()
        End Set
    End Property
    Private _IDSITUACIONMES As Global.System.Nullable(Of Integer)
    Partial Private Sub OnIDSITUACIONMESChanging(ByVal value As Global.System.Nullable(Of Integer))
    End Sub
    Partial Private Sub OnIDSITUACIONMESChanged()
    End Sub

    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),
     Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property IDPERSONA() As Global.System.Nullable(Of Integer)
        Get
            Return _IDPERSONA
        End Get
        Set(ByVal value As Global.System.Nullable(Of Integer))
            OnIDPERSONAChanging(value)
            ReportPropertyChanging("IDPERSONA")
            _IDPERSONA = StructuralObject.SetValidValue(value, "IDPERSONA")
            ReportPropertyChanged("IDPERSONA")
            OnIDPERSONAChanged()
        End Set
    End Property
    Private _IDPERSONA As Global.System.Nullable(Of Integer)
    Partial Private Sub OnIDPERSONAChanging(ByVal value As Global.System.Nullable(Of Integer))
    End Sub
    Partial Private Sub OnIDPERSONAChanged()
    End Sub

    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),
     Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property HORASJORNADAHABITUAL_D() As Global.System.Nullable(Of Decimal)
        Get
            Return _HORASJORNADAHABITUAL_D
        End Get
        Set(ByVal value As Global.System.Nullable(Of Decimal))
            OnHORASJORNADAHABITUAL_DChanging(value)
            ReportPropertyChanging("HORASJORNADAHABITUAL_D")
            _HORASJORNADAHABITUAL_D = StructuralObject.SetValidValue(value, "HORASJORNADAHABITUAL_D")
            ReportPropertyChanged("HORASJORNADAHABITUAL_D")
            OnHORASJORNADAHABITUAL_DChanged()
        End Set
    End Property
    Private _HORASJORNADAHABITUAL_D As Global.System.Nullable(Of Decimal)
    Partial Private Sub OnHORASJORNADAHABITUAL_DChanging(ByVal value As Global.System.Nullable(Of Decimal))
    End Sub
    Partial Private Sub OnHORASJORNADAHABITUAL_DChanged()
    End Sub

    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),
     Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property HTJORNADAHABITUAL_D() As Global.System.Nullable(Of Decimal)
        Get
            Return _HTJORNADAHABITUAL_D
        End Get
        Set(ByVal value As Global.System.Nullable(Of Decimal))
            OnHTJORNADAHABITUAL_DChanging(value)
            ReportPropertyChanging("HTJORNADAHABITUAL_D")
            _HTJORNADAHABITUAL_D = StructuralObject.SetValidValue(value, "HTJORNADAHABITUAL_D")
            ReportPropertyChanged("HTJORNADAHABITUAL_D")
            OnHTJORNADAHABITUAL_DChanged()
        End Set
    End Property
    Private _HTJORNADAHABITUAL_D As Global.System.Nullable(Of Decimal)
    Partial Private Sub OnHTJORNADAHABITUAL_DChanging(ByVal value As Global.System.Nullable(Of Decimal))
    End Sub
    Partial Private Sub OnHTJORNADAHABITUAL_DChanged()
    End Sub

    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),
     Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property HTFUERAJORNHAB_D() As Global.System.Nullable(Of Decimal)
        Get
            Return _HTFUERAJORNHAB_D
        End Get
        Set(ByVal value As Global.System.Nullable(Of Decimal))
            OnHTFUERAJORNHAB_DChanging(value)
            ReportPropertyChanging("HTFUERAJORNHAB_D")
            _HTFUERAJORNHAB_D = StructuralObject.SetValidValue(value, "HTFUERAJORNHAB_D")
            ReportPropertyChanged("HTFUERAJORNHAB_D")
            OnHTFUERAJORNHAB_DChanged()
        End Set
    End Property
    Private _HTFUERAJORNHAB_D As Global.System.Nullable(Of Decimal)
    Partial Private Sub OnHTFUERAJORNHAB_DChanging(ByVal value As Global.System.Nullable(Of Decimal))
    End Sub
    Partial Private Sub OnHTFUERAJORNHAB_DChanged()
    End Sub

    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),
     Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property HTFUERAJORNHABEXTX1_D() As Global.System.Nullable(Of Decimal)
        Get
            Return _HTFUERAJORNHABEXTX1_D
        End Get
        Set(ByVal value As Global.System.Nullable(Of Decimal))
            OnHTFUERAJORNHABEXTX1_DChanging(value)
            ReportPropertyChanging("HTFUERAJORNHABEXTX1_D")
            _HTFUERAJORNHABEXTX1_D = StructuralObject.SetValidValue(value, "HTFUERAJORNHABEXTX1_D")
            ReportPropertyChanged("HTFUERAJORNHABEXTX1_D")
            OnHTFUERAJORNHABEXTX1_DChanged()
        End Set
    End Property
    Private _HTFUERAJORNHABEXTX1_D As Global.System.Nullable(Of Decimal)
    Partial Private Sub OnHTFUERAJORNHABEXTX1_DChanging(ByVal value As Global.System.Nullable(Of Decimal))
    End Sub
    Partial Private Sub OnHTFUERAJORNHABEXTX1_DChanged()
    End Sub

    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),
     Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property HTFUERAJORNHABEXTX2_D() As Global.System.Nullable(Of Decimal)
        Get
            Return _HTFUERAJORNHABEXTX2_D
        End Get
        Set(ByVal value As Global.System.Nullable(Of Decimal))
            OnHTFUERAJORNHABEXTX2_DChanging(value)
            ReportPropertyChanging("HTFUERAJORNHABEXTX2_D")
            _HTFUERAJORNHABEXTX2_D = StructuralObject.SetValidValue(value, "HTFUERAJORNHABEXTX2_D")
            ReportPropertyChanged("HTFUERAJORNHABEXTX2_D")
            OnHTFUERAJORNHABEXTX2_DChanged()
        End Set
    End Property
    Private _HTFUERAJORNHABEXTX2_D As Global.System.Nullable(Of Decimal)
    Partial Private Sub OnHTFUERAJORNHABEXTX2_DChanging(ByVal value As Global.System.Nullable(Of Decimal))
    End Sub
    Partial Private Sub OnHTFUERAJORNHABEXTX2_DChanged()
    End Sub


    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),
     Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property QUECOMPENSASEMANAANTERIOR_D() As Global.System.Nullable(Of Decimal)
        Get
            Return _QUECOMPENSASEMANAANTERIOR_D
        End Get
        Set(ByVal value As Global.System.Nullable(Of Decimal))
            OnQUECOMPENSASEMANAANTERIOR_DChanging(value)
            ReportPropertyChanging("QUECOMPENSASEMANAANTERIOR_D")
            _QUECOMPENSASEMANAANTERIOR_D = StructuralObject.SetValidValue(value, "QUECOMPENSASEMANAANTERIOR_D")
            ReportPropertyChanged("QUECOMPENSASEMANAANTERIOR_D")
            OnQUECOMPENSASEMANAANTERIOR_DChanged()
        End Set
    End Property
    Private _QUECOMPENSASEMANAANTERIOR_D As Global.System.Nullable(Of Decimal)
    Partial Private Sub OnQUECOMPENSASEMANAANTERIOR_DChanging(ByVal value As Global.System.Nullable(Of Decimal))
    End Sub
    Partial Private Sub OnQUECOMPENSASEMANAANTERIOR_DChanged()
    End Sub

    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),
     Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property SALDOJORNADAHABITUAL_D() As Global.System.Nullable(Of Decimal)
        Get
            Return _SALDOJORNADAHABITUAL_D
        End Get
        Set(ByVal value As Global.System.Nullable(Of Decimal))
            OnSALDOJORNADAHABITUAL_DChanging(value)
            ReportPropertyChanging("SALDOJORNADAHABITUAL_D")
            _SALDOJORNADAHABITUAL_D = StructuralObject.SetValidValue(value, "SALDOJORNADAHABITUAL_D")
            ReportPropertyChanged("SALDOJORNADAHABITUAL_D")
            OnSALDOJORNADAHABITUAL_DChanged()
        End Set
    End Property
    Private _SALDOJORNADAHABITUAL_D As Global.System.Nullable(Of Decimal)
    Partial Private Sub OnSALDOJORNADAHABITUAL_DChanging(ByVal value As Global.System.Nullable(Of Decimal))
    End Sub
    Partial Private Sub OnSALDOJORNADAHABITUAL_DChanged()
    End Sub

    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),
     Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property SALDOREALJORNADAHABITUAL_D() As Global.System.Nullable(Of Decimal)
        Get
            Return _SALDOREALJORNADAHABITUAL_D
        End Get
        Set(ByVal value As Global.System.Nullable(Of Decimal))
            OnSALDOREALJORNADAHABITUAL_DChanging(value)
            ReportPropertyChanging("SALDOREALJORNADAHABITUAL_D")
            _SALDOREALJORNADAHABITUAL_D = StructuralObject.SetValidValue(value, "SALDOREALJORNADAHABITUAL_D")
            ReportPropertyChanged("SALDOREALJORNADAHABITUAL_D")
            OnSALDOREALJORNADAHABITUAL_DChanged()
        End Set
    End Property
    Private _SALDOREALJORNADAHABITUAL_D As Global.System.Nullable(Of Decimal)
    Partial Private Sub OnSALDOREALJORNADAHABITUAL_DChanging(ByVal value As Global.System.Nullable(Of Decimal))
    End Sub
    Partial Private Sub OnSALDOREALJORNADAHABITUAL_DChanged()
    End Sub


    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),
     Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property SALDOFUERAJORNADAHABITUAL_D() As Global.System.Nullable(Of Decimal)
        Get
            Return _SALDOFUERAJORNADAHABITUAL_D
        End Get
        Set(ByVal value As Global.System.Nullable(Of Decimal))
            OnSALDOFUERAJORNADAHABITUAL_DChanging(value)
            ReportPropertyChanging("SALDOFUERAJORNADAHABITUAL_D")
            _SALDOFUERAJORNADAHABITUAL_D = StructuralObject.SetValidValue(value, "SALDOFUERAJORNADAHABITUAL_D")
            ReportPropertyChanged("SALDOFUERAJORNADAHABITUAL_D")
            OnSALDOFUERAJORNADAHABITUAL_DChanged()
        End Set
    End Property
    Private _SALDOFUERAJORNADAHABITUAL_D As Global.System.Nullable(Of Decimal)
    Partial Private Sub OnSALDOFUERAJORNADAHABITUAL_DChanging(ByVal value As Global.System.Nullable(Of Decimal))
    End Sub
    Partial Private Sub OnSALDOFUERAJORNADAHABITUAL_DChanged()
    End Sub

    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),
     Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property COMPENSADASSEMANASIGUIENTE_D() As Global.System.Nullable(Of Decimal)
        Get
            Return _COMPENSADASSEMANASIGUIENTE_D
        End Get
        Set(ByVal value As Global.System.Nullable(Of Decimal))
            OnCOMPENSADASSEMANASIGUIENTE_DChanging(value)
            ReportPropertyChanging("COMPENSADASSEMANASIGUIENTE_D")
            _COMPENSADASSEMANASIGUIENTE_D = StructuralObject.SetValidValue(value, "COMPENSADASSEMANASIGUIENTE_D")
            ReportPropertyChanged("COMPENSADASSEMANASIGUIENTE_D")
            OnCOMPENSADASSEMANASIGUIENTE_DChanged()
        End Set
    End Property
    Private _COMPENSADASSEMANASIGUIENTE_D As Global.System.Nullable(Of Decimal)
    Partial Private Sub OnCOMPENSADASSEMANASIGUIENTE_DChanging(ByVal value As Global.System.Nullable(Of Decimal))
    End Sub
    Partial Private Sub OnCOMPENSADASSEMANASIGUIENTE_DChanged()
    End Sub

    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),
     Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property HORASPARACOMPENSAR_D() As Global.System.Nullable(Of Decimal)
        Get
            Return _HORASPARACOMPENSAR_D
        End Get
        Set(ByVal value As Global.System.Nullable(Of Decimal))
            OnHORASPARACOMPENSAR_DChanging(value)
            ReportPropertyChanging("HORASPARACOMPENSAR_D")
            _HORASPARACOMPENSAR_D = StructuralObject.SetValidValue(value, "HORASPARACOMPENSAR_D")
            ReportPropertyChanged("HORASPARACOMPENSAR_D")
            OnHORASPARACOMPENSAR_DChanged()
        End Set
    End Property
    Private _HORASPARACOMPENSAR_D As Global.System.Nullable(Of Decimal)
    Partial Private Sub OnHORASPARACOMPENSAR_DChanging(ByVal value As Global.System.Nullable(Of Decimal))
    End Sub
    Partial Private Sub OnHORASPARACOMPENSAR_DChanged()
    End Sub

    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),
     Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property HORASCOMPENSADAS_D() As Global.System.Nullable(Of Decimal)
        Get
            Return _HORASCOMPENSADAS_D
        End Get
        Set(ByVal value As Global.System.Nullable(Of Decimal))
            OnHORASCOMPENSADAS_DChanging(value)
            ReportPropertyChanging("HORASCOMPENSADAS_D")
            _HORASCOMPENSADAS_D = StructuralObject.SetValidValue(value, "HORASCOMPENSADAS_D")
            ReportPropertyChanged("HORASCOMPENSADAS_D")
            OnHORASCOMPENSADAS_DChanged()
        End Set
    End Property
    Private _HORASCOMPENSADAS_D As Global.System.Nullable(Of Decimal)
    Partial Private Sub OnHORASCOMPENSADAS_DChanging(ByVal value As Global.System.Nullable(Of Decimal))
    End Sub
    Partial Private Sub OnHORASCOMPENSADAS_DChanged()
    End Sub


    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),
     Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property SALDOHORASCOMPENSADAS_D() As Global.System.Nullable(Of Decimal)
        Get
            Return _SALDOHORASCOMPENSADAS_D
        End Get
        Set(ByVal value As Global.System.Nullable(Of Decimal))
            OnSALDOHORASCOMPENSADAS_DChanging(value)
            ReportPropertyChanging("SALDOHORASCOMPENSADAS_D")
            _SALDOHORASCOMPENSADAS_D = StructuralObject.SetValidValue(value, "SALDOHORASCOMPENSADAS_D")
            ReportPropertyChanged("SALDOHORASCOMPENSADAS_D")
            OnSALDOHORASCOMPENSADAS_DChanged()
        End Set
    End Property
    Private _SALDOHORASCOMPENSADAS_D As Global.System.Nullable(Of Decimal)
    Partial Private Sub OnSALDOHORASCOMPENSADAS_DChanging(ByVal value As Global.System.Nullable(Of Decimal))
    End Sub
    Partial Private Sub OnSALDOHORASCOMPENSADAS_DChanged()
    End Sub

    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),
     Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property HORASCURSOS_D() As Global.System.Nullable(Of Decimal)
        Get
            Return _HORASCURSOS_D
        End Get
        Set(ByVal value As Global.System.Nullable(Of Decimal))
            OnHORASCURSOS_DChanging(value)
            ReportPropertyChanging("HORASCURSOS_D")
            _HORASCURSOS_D = StructuralObject.SetValidValue(value, "HORASCURSOS_D")
            ReportPropertyChanged("HORASCURSOS_D")
            OnHORASCURSOS_DChanged()
        End Set
    End Property
    Private _HORASCURSOS_D As Global.System.Nullable(Of Decimal)
    Partial Private Sub OnHORASCURSOS_DChanging(ByVal value As Global.System.Nullable(Of Decimal))
    End Sub
    Partial Private Sub OnHORASCURSOS_DChanged()
    End Sub

    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),
     Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property SALDOHORARECUPERABLES() As Global.System.Nullable(Of Decimal)
        Get
            Return _SALDOHORARECUPERABLES
        End Get
        Set(ByVal value As Global.System.Nullable(Of Decimal))
            OnSALDOHORARECUPERABLESChanging(value)
            ReportPropertyChanging("SALDOHORARECUPERABLES")
            _SALDOHORARECUPERABLES = StructuralObject.SetValidValue(value, "SALDOHORARECUPERABLES")
            ReportPropertyChanged("SALDOHORARECUPERABLES")
            OnSALDOHORARECUPERABLESChanged()
        End Set
    End Property
    Private _SALDOHORARECUPERABLES As Global.System.Nullable(Of Decimal)
    Partial Private Sub OnSALDOHORARECUPERABLESChanging(ByVal value As Global.System.Nullable(Of Decimal))
    End Sub
    Partial Private Sub OnSALDOHORARECUPERABLESChanged()
    End Sub

    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),
     Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property SALDOSEMESTRE_D() As Global.System.Nullable(Of Decimal)
        Get
            Return _SALDOSEMESTRE_D
        End Get
        Set(ByVal value As Global.System.Nullable(Of Decimal))
            OnSALDOSEMESTRE_DChanging(value)
            ReportPropertyChanging("SALDOSEMESTRE_D")
            _SALDOSEMESTRE_D = StructuralObject.SetValidValue(value, "SALDOSEMESTRE_D")
            ReportPropertyChanged("SALDOSEMESTRE_D")
            OnSALDOSEMESTRE_DChanged()
        End Set
    End Property
    Private _SALDOSEMESTRE_D As Global.System.Nullable(Of Decimal)
    Partial Private Sub OnSALDOSEMESTRE_DChanging(ByVal value As Global.System.Nullable(Of Decimal))
    End Sub
    Partial Private Sub OnSALDOSEMESTRE_DChanged()
    End Sub

    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),
     Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property SALDOADETRAER_D() As Global.System.Nullable(Of Decimal)
        Get
            Return _SALDOADETRAER_D
        End Get
        Set(ByVal value As Global.System.Nullable(Of Decimal))
            OnSALDOADETRAER_DChanging(value)
            ReportPropertyChanging("SALDOADETRAER_D")
            _SALDOADETRAER_D = StructuralObject.SetValidValue(value, "SALDOADETRAER_D")
            ReportPropertyChanged("SALDOADETRAER_D")
            OnSALDOADETRAER_DChanged()
        End Set
    End Property
    Private _SALDOADETRAER_D As Global.System.Nullable(Of Decimal)
    Partial Private Sub OnSALDOADETRAER_DChanging(ByVal value As Global.System.Nullable(Of Decimal))
    End Sub
    Partial Private Sub OnSALDOADETRAER_DChanged()
    End Sub

    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),
     Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property SALDOSEMESTREHORASRECUP_D() As Global.System.Nullable(Of Decimal)
        Get
            Return _SALDOSEMESTREHORASRECUP_D
        End Get
        Set(ByVal value As Global.System.Nullable(Of Decimal))
            OnSALDOSEMESTREHORASRECUP_DChanging(value)
            ReportPropertyChanging("SALDOSEMESTREHORASRECUP_D")
            _SALDOSEMESTREHORASRECUP_D = StructuralObject.SetValidValue(value, "SALDOSEMESTREHORASRECUP_D")
            ReportPropertyChanged("SALDOSEMESTREHORASRECUP_D")
            OnSALDOSEMESTREHORASRECUP_DChanged()
        End Set
    End Property
    Private _SALDOSEMESTREHORASRECUP_D As Global.System.Nullable(Of Decimal)
    Partial Private Sub OnSALDOSEMESTREHORASRECUP_DChanging(ByVal value As Global.System.Nullable(Of Decimal))
    End Sub
    Partial Private Sub OnSALDOSEMESTREHORASRECUP_DChanged()
    End Sub
#End Region

#Region "Propiedades de navegación"

    <Global.System.Xml.Serialization.XmlIgnoreAttribute(),
     Global.System.Xml.Serialization.SoapIgnoreAttribute(),
     Global.System.Runtime.Serialization.DataMemberAttribute(),
     Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("Model", "DIASCOMPENSACION_FK_01", "DIASCOMPENSACION")>
    Public Property DIASCOMPENSACION() As Global.System.Data.Entity.Core.Objects.DataClasses.EntityCollection(Of DIASCOMPENSACION)
        Get
            Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of DIASCOMPENSACION)("Model.DIASCOMPENSACION_FK_01", "DIASCOMPENSACION")
        End Get
        Set(ByVal value As Global.System.Data.Entity.Core.Objects.DataClasses.EntityCollection(Of DIASCOMPENSACION))
            If (value IsNot Nothing) Then
                CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of DIASCOMPENSACION)("Model.DIASCOMPENSACION_FK_01", "DIASCOMPENSACION", value)
            End If
        End Set
    End Property

    <Global.System.Xml.Serialization.XmlIgnoreAttribute(),
     Global.System.Xml.Serialization.SoapIgnoreAttribute(),
     Global.System.Runtime.Serialization.DataMemberAttribute(),
     Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("Model", "HORASMES_FK_01", "ENUMERACIONES")>
    Public Property ENUMERACIONES() As ENUMERACIONES
        Get
            Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.HORASMES_FK_01", "ENUMERACIONES").Value
        End Get
        Set(ByVal value As ENUMERACIONES)
            CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.HORASMES_FK_01", "ENUMERACIONES").Value = value
        End Set
    End Property

    <Global.System.ComponentModel.BrowsableAttribute(False),
     Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property ENUMERACIONESReference() As Global.System.Data.Entity.Core.Objects.DataClasses.EntityReference(Of ENUMERACIONES)
        Get
            Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.HORASMES_FK_01", "ENUMERACIONES")
        End Get
        Set(ByVal value As Global.System.Data.Entity.Core.Objects.DataClasses.EntityReference(Of ENUMERACIONES))
            If (value IsNot Nothing) Then
                CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ENUMERACIONES)("Model.HORASMES_FK_01", "ENUMERACIONES", value)
            End If
        End Set
    End Property

    <Global.System.Xml.Serialization.XmlIgnoreAttribute(),
     Global.System.Xml.Serialization.SoapIgnoreAttribute(),
     Global.System.Runtime.Serialization.DataMemberAttribute(),
     Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("Model", "HORASMES_FK_02", "PERSONAS")>
    Public Property PERSONAS() As PERSONAS
        Get
            Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERSONAS)("Model.HORASMES_FK_02", "PERSONAS").Value
        End Get
        Set(ByVal value As PERSONAS)
            CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERSONAS)("Model.HORASMES_FK_02", "PERSONAS").Value = value
        End Set
    End Property

    <Global.System.ComponentModel.BrowsableAttribute(False),
     Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property PERSONASReference() As Global.System.Data.Entity.Core.Objects.DataClasses.EntityReference(Of PERSONAS)
        Get
            Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERSONAS)("Model.HORASMES_FK_02", "PERSONAS")
        End Get
        Set(ByVal value As Global.System.Data.Entity.Core.Objects.DataClasses.EntityReference(Of PERSONAS))
            If (value IsNot Nothing) Then
                CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of PERSONAS)("Model.HORASMES_FK_02", "PERSONAS", value)
            End If
        End Set
    End Property

#End Region

End Class
