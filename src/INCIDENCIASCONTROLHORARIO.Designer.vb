Imports System.ComponentModel
Imports System.Data.Entity.Core.Objects
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization
Imports tsl5.Extensiones


<EdmEntityTypeAttribute(NamespaceName:="Model", Name:="INCIDENCIASCONTROLHORARIO"),  _
 Serializable(),  _
 DataContractAttribute(IsReference:=true)>  _
Public Class INCIDENCIASCONTROLHORARIO
    Inherits EntityObject
    
    Public Shared Function CreateINCIDENCIASCONTROLHORARIO(ByVal iDINCIDENCIA As Integer, ByVal cONCURRENTECONPICADAS As Boolean, ByVal cUENTANFESTIVOS As Boolean, ByVal cOMPENSAHORASHORARIO As Boolean, ByVal eSINCIDENCIADERELOJ As Boolean, ByVal aDMITEDIASCOMPLETO As Boolean, ByVal rEQUIEREAPROBACION As Boolean, ByVal aDMITEINSTANTETEMPORAL As Boolean, ByVal aDMITEINTERVALOSDEDIAS As Boolean, ByVal aDMITEINTERVALOSHORARIOS As Boolean, ByVal eSINCIDENCIAFINTELETRABAJO As Boolean, ByVal eSINCIDENCIATELETRABAJO As Boolean, ByVal nOCUENTAPARALISTADO As Boolean, ByVal vISIBLEWEB As Boolean, ByVal aDMITEVARIOSINTERVALOSFECHA As Boolean, ByVal dESCUENTAPRODUCTIVIDAD As Boolean, ByVal aDMITELISTA As Boolean, ByVal aDMITENUMEROELEMENTOS As Boolean, ByVal aDMITEUNSOLOINTERVALOHORARIO As Boolean, ByVal cOGESALDODIASEXTRAS As Boolean, ByVal cOGESALDOHORASEXTRAS As Boolean, ByVal iNCORPORADIASEXTRAS As Boolean, ByVal iNCORPORAHORASEXTRAS As Boolean, ByVal mAXIMODIASCONSECUTIVOS As Boolean, ByVal pUEDECOINCIDIRCONOTRA As Boolean, ByVal aDJUNTONOVISIBLESUPERVISOR As Boolean) As INCIDENCIASCONTROLHORARIO
        Dim incidencia As New INCIDENCIASCONTROLHORARIO
        incidencia.IDINCIDENCIA = iDINCIDENCIA
        incidencia.CONCURRENTECONPICADAS = cONCURRENTECONPICADAS
        incidencia.CUENTANFESTIVOS = cUENTANFESTIVOS
        incidencia.COMPENSAHORASHORARIO = cOMPENSAHORASHORARIO
        incidencia.ESINCIDENCIADERELOJ = eSINCIDENCIADERELOJ
        incidencia.ADMITEDIASCOMPLETO = aDMITEDIASCOMPLETO
        incidencia.REQUIEREAPROBACION = rEQUIEREAPROBACION
        incidencia.ADMITEINSTANTETEMPORAL = aDMITEINSTANTETEMPORAL
        incidencia.ADMITEINTERVALOSDEDIAS = aDMITEINTERVALOSDEDIAS
        incidencia.ADMITEINTERVALOSHORARIOS = aDMITEINTERVALOSHORARIOS
        incidencia.ESINCIDENCIAFINTELETRABAJO = eSINCIDENCIAFINTELETRABAJO
        incidencia.ESINCIDENCIATELETRABAJO = eSINCIDENCIATELETRABAJO
        incidencia.NOCUENTAPARALISTADO = nOCUENTAPARALISTADO
        incidencia.VISIBLEWEB = vISIBLEWEB
        incidencia.ADMITEVARIOSINTERVALOSFECHA = aDMITEVARIOSINTERVALOSFECHA
        incidencia.DESCUENTAPRODUCTIVIDAD = dESCUENTAPRODUCTIVIDAD
        incidencia.ADMITELISTA = aDMITELISTA
        incidencia.ADMITENUMEROELEMENTOS = aDMITENUMEROELEMENTOS
        incidencia.ADMITEUNSOLOINTERVALOHORARIO = aDMITEUNSOLOINTERVALOHORARIO
        incidencia.COGESALDODIASEXTRAS = cOGESALDODIASEXTRAS
        incidencia.COGESALDOHORASEXTRAS = cOGESALDOHORASEXTRAS
        incidencia.INCORPORADIASEXTRAS = iNCORPORADIASEXTRAS
        incidencia.INCORPORAHORASEXTRAS = iNCORPORAHORASEXTRAS
        incidencia.MAXIMODIASCONSECUTIVOS = mAXIMODIASCONSECUTIVOS
        incidencia.PUEDECOINCIDIRCONOTRA = pUEDECOINCIDIRCONOTRA
        incidencia.ADJUNTONOVISIBLESUPERVISOR = aDJUNTONOVISIBLESUPERVISOR
        Return incidencia
    End Function

    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property IDINCIDENCIA() As Integer
        Get
            Return Me._IDINCIDENCIA
        End Get
        Set
            If (Me._IDINCIDENCIA <> value) Then
                Me.ReportPropertyChanging("IDINCIDENCIA")
                Me._IDINCIDENCIA = StructuralObject.SetValidValue(value, "IDINCIDENCIA")
                Me.ReportPropertyChanged("IDINCIDENCIA")
            End If
        End Set
    End Property
    Private _IDINCIDENCIA As Integer
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property DESCRIPCION() As String
        Get
            Return Me._DESCRIPCION
        End Get
        Set
            Me.ReportPropertyChanging("DESCRIPCION")
            Me._DESCRIPCION = StructuralObject.SetValidValue(value, true, "DESCRIPCION")
            Me.ReportPropertyChanged("DESCRIPCION")
        End Set
    End Property
    Private _DESCRIPCION As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property IDTIPO() As Nullable(Of Integer)
        Get
            Return Me._IDTIPO
        End Get
        Set
            Me.ReportPropertyChanging("IDTIPO")
            Me._IDTIPO = StructuralObject.SetValidValue(value, "IDTIPO")
            Me.ReportPropertyChanged("IDTIPO")
        End Set
    End Property
    Private _IDTIPO As Nullable(Of Integer)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property NUMEROMAXOCURRENCIASDIAS() As Nullable(Of Integer)
        Get
            Return Me._NUMEROMAXOCURRENCIASDIAS
        End Get
        Set
            Me.ReportPropertyChanging("NUMEROMAXOCURRENCIASDIAS")
            Me._NUMEROMAXOCURRENCIASDIAS = StructuralObject.SetValidValue(value, "NUMEROMAXOCURRENCIASDIAS")
            Me.ReportPropertyChanged("NUMEROMAXOCURRENCIASDIAS")
        End Set
    End Property
    Private _NUMEROMAXOCURRENCIASDIAS As Nullable(Of Integer)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property CONCURRENTECONPICADAS() As Boolean
        Get
            Return Me._CONCURRENTECONPICADAS
        End Get
        Set
            Me.ReportPropertyChanging("CONCURRENTECONPICADAS")
            Me._CONCURRENTECONPICADAS = StructuralObject.SetValidValue(value, "CONCURRENTECONPICADAS")
            Me.ReportPropertyChanged("CONCURRENTECONPICADAS")
        End Set
    End Property
    Private _CONCURRENTECONPICADAS As Boolean
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property CUENTANFESTIVOS() As Boolean
        Get
            Return Me._CUENTANFESTIVOS
        End Get
        Set
            Me.ReportPropertyChanging("CUENTANFESTIVOS")
            Me._CUENTANFESTIVOS = StructuralObject.SetValidValue(value, "CUENTANFESTIVOS")
            Me.ReportPropertyChanged("CUENTANFESTIVOS")
        End Set
    End Property
    Private _CUENTANFESTIVOS As Boolean
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property COMPENSAHORASHORARIO() As Boolean
        Get
            Return Me._COMPENSAHORASHORARIO
        End Get
        Set
            Me.ReportPropertyChanging("COMPENSAHORASHORARIO")
            Me._COMPENSAHORASHORARIO = StructuralObject.SetValidValue(value, "COMPENSAHORASHORARIO")
            Me.ReportPropertyChanged("COMPENSAHORASHORARIO")
        End Set
    End Property
    Private _COMPENSAHORASHORARIO As Boolean
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property ESINCIDENCIADERELOJ() As Boolean
        Get
            Return Me._ESINCIDENCIADERELOJ
        End Get
        Set
            Me.ReportPropertyChanging("ESINCIDENCIADERELOJ")
            Me._ESINCIDENCIADERELOJ = StructuralObject.SetValidValue(value, "ESINCIDENCIADERELOJ")
            Me.ReportPropertyChanged("ESINCIDENCIADERELOJ")
        End Set
    End Property
    Private _ESINCIDENCIADERELOJ As Boolean
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property CODIGO() As String
        Get
            Return Me._CODIGO
        End Get
        Set
            Me.ReportPropertyChanging("CODIGO")
            Me._CODIGO = StructuralObject.SetValidValue(value, true, "CODIGO")
            Me.ReportPropertyChanged("CODIGO")
        End Set
    End Property
    Private _CODIGO As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property NUMEROMAXOCURRENCIASHORAS_D() As Nullable(Of Decimal)
        Get
            Return Me._NUMEROMAXOCURRENCIASHORAS_D
        End Get
        Set
            Me.ReportPropertyChanging("NUMEROMAXOCURRENCIASHORAS_D")
            Me._NUMEROMAXOCURRENCIASHORAS_D = StructuralObject.SetValidValue(value, "NUMEROMAXOCURRENCIASHORAS_D")
            Me.ReportPropertyChanged("NUMEROMAXOCURRENCIASHORAS_D")
        End Set
    End Property
    Private _NUMEROMAXOCURRENCIASHORAS_D As Nullable(Of Decimal)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property HORASACOMPENSAR_D() As Nullable(Of Decimal)
        Get
            Return Me._HORASACOMPENSAR_D
        End Get
        Set
            Me.ReportPropertyChanging("HORASACOMPENSAR_D")
            Me._HORASACOMPENSAR_D = StructuralObject.SetValidValue(value, "HORASACOMPENSAR_D")
            Me.ReportPropertyChanged("HORASACOMPENSAR_D")
        End Set
    End Property
    Private _HORASACOMPENSAR_D As Nullable(Of Decimal)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property ADMITEDIASCOMPLETO() As Boolean
        Get
            Return Me._ADMITEDIASCOMPLETO
        End Get
        Set
            Me.ReportPropertyChanging("ADMITEDIASCOMPLETO")
            Me._ADMITEDIASCOMPLETO = StructuralObject.SetValidValue(value, "ADMITEDIASCOMPLETO")
            Me.ReportPropertyChanged("ADMITEDIASCOMPLETO")
        End Set
    End Property
    Private _ADMITEDIASCOMPLETO As Boolean
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property FECHABAJA() As Nullable(Of Date)
        Get
            Return Me._FECHABAJA
        End Get
        Set
            Me.ReportPropertyChanging("FECHABAJA")
            Me._FECHABAJA = StructuralObject.SetValidValue(value, "FECHABAJA")
            Me.ReportPropertyChanged("FECHABAJA")
        End Set
    End Property
    Private _FECHABAJA As Nullable(Of Date)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property IDADJUNTO() As Nullable(Of Integer)
        Get
            Return Me._IDADJUNTO
        End Get
        Set
            Me.ReportPropertyChanging("IDADJUNTO")
            Me._IDADJUNTO = StructuralObject.SetValidValue(value, "IDADJUNTO")
            Me.ReportPropertyChanged("IDADJUNTO")
        End Set
    End Property
    Private _IDADJUNTO As Nullable(Of Integer)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property IDGRUPO() As Nullable(Of Integer)
        Get
            Return Me._IDGRUPO
        End Get
        Set
            Me.ReportPropertyChanging("IDGRUPO")
            Me._IDGRUPO = StructuralObject.SetValidValue(value, "IDGRUPO")
            Me.ReportPropertyChanged("IDGRUPO")
        End Set
    End Property
    Private _IDGRUPO As Nullable(Of Integer)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property REQUIEREAPROBACION() As Boolean
        Get
            Return Me._REQUIEREAPROBACION
        End Get
        Set
            Me.ReportPropertyChanging("REQUIEREAPROBACION")
            Me._REQUIEREAPROBACION = StructuralObject.SetValidValue(value, "REQUIEREAPROBACION")
            Me.ReportPropertyChanged("REQUIEREAPROBACION")
        End Set
    End Property
    Private _REQUIEREAPROBACION As Boolean
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property ADMITEINSTANTETEMPORAL() As Boolean
        Get
            Return Me._ADMITEINSTANTETEMPORAL
        End Get
        Set
            Me.ReportPropertyChanging("ADMITEINSTANTETEMPORAL")
            Me._ADMITEINSTANTETEMPORAL = StructuralObject.SetValidValue(value, "ADMITEINSTANTETEMPORAL")
            Me.ReportPropertyChanged("ADMITEINSTANTETEMPORAL")
        End Set
    End Property
    Private _ADMITEINSTANTETEMPORAL As Boolean
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property ADMITEINTERVALOSDEDIAS() As Boolean
        Get
            Return Me._ADMITEINTERVALOSDEDIAS
        End Get
        Set
            Me.ReportPropertyChanging("ADMITEINTERVALOSDEDIAS")
            Me._ADMITEINTERVALOSDEDIAS = StructuralObject.SetValidValue(value, "ADMITEINTERVALOSDEDIAS")
            Me.ReportPropertyChanged("ADMITEINTERVALOSDEDIAS")
        End Set
    End Property
    Private _ADMITEINTERVALOSDEDIAS As Boolean
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property ADMITEINTERVALOSHORARIOS() As Boolean
        Get
            Return Me._ADMITEINTERVALOSHORARIOS
        End Get
        Set
            Me.ReportPropertyChanging("ADMITEINTERVALOSHORARIOS")
            Me._ADMITEINTERVALOSHORARIOS = StructuralObject.SetValidValue(value, "ADMITEINTERVALOSHORARIOS")
            Me.ReportPropertyChanged("ADMITEINTERVALOSHORARIOS")
        End Set
    End Property
    Private _ADMITEINTERVALOSHORARIOS As Boolean
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property ESINCIDENCIAFINTELETRABAJO() As Boolean
        Get
            Return Me._ESINCIDENCIAFINTELETRABAJO
        End Get
        Set
            Me.ReportPropertyChanging("ESINCIDENCIAFINTELETRABAJO")
            Me._ESINCIDENCIAFINTELETRABAJO = StructuralObject.SetValidValue(value, "ESINCIDENCIAFINTELETRABAJO")
            Me.ReportPropertyChanged("ESINCIDENCIAFINTELETRABAJO")
        End Set
    End Property
    Private _ESINCIDENCIAFINTELETRABAJO As Boolean
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property ESINCIDENCIATELETRABAJO() As Boolean
        Get
            Return Me._ESINCIDENCIATELETRABAJO
        End Get
        Set
            Me.ReportPropertyChanging("ESINCIDENCIATELETRABAJO")
            Me._ESINCIDENCIATELETRABAJO = StructuralObject.SetValidValue(value, "ESINCIDENCIATELETRABAJO")
            Me.ReportPropertyChanged("ESINCIDENCIATELETRABAJO")
        End Set
    End Property
    Private _ESINCIDENCIATELETRABAJO As Boolean
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property NOCUENTAPARALISTADO() As Boolean
        Get
            Return Me._NOCUENTAPARALISTADO
        End Get
        Set
            Me.ReportPropertyChanging("NOCUENTAPARALISTADO")
            Me._NOCUENTAPARALISTADO = StructuralObject.SetValidValue(value, "NOCUENTAPARALISTADO")
            Me.ReportPropertyChanged("NOCUENTAPARALISTADO")
        End Set
    End Property
    Private _NOCUENTAPARALISTADO As Boolean
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property VISIBLEWEB() As Boolean
        Get
            Return Me._VISIBLEWEB
        End Get
        Set
            Me.ReportPropertyChanging("VISIBLEWEB")
            Me._VISIBLEWEB = StructuralObject.SetValidValue(value, "VISIBLEWEB")
            Me.ReportPropertyChanged("VISIBLEWEB")
        End Set
    End Property
    Private _VISIBLEWEB As Boolean
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property ADMITEVARIOSINTERVALOSFECHA() As Boolean
        Get
            Return Me._ADMITEVARIOSINTERVALOSFECHA
        End Get
        Set
            Me.ReportPropertyChanging("ADMITEVARIOSINTERVALOSFECHA")
            Me._ADMITEVARIOSINTERVALOSFECHA = StructuralObject.SetValidValue(value, "ADMITEVARIOSINTERVALOSFECHA")
            Me.ReportPropertyChanged("ADMITEVARIOSINTERVALOSFECHA")
        End Set
    End Property
    Private _ADMITEVARIOSINTERVALOSFECHA As Boolean
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property AYUDAWEB() As String
        Get
            Return Me._AYUDAWEB
        End Get
        Set
            Me.ReportPropertyChanging("AYUDAWEB")
            Me._AYUDAWEB = StructuralObject.SetValidValue(value, true, "AYUDAWEB")
            Me.ReportPropertyChanged("AYUDAWEB")
        End Set
    End Property
    Private _AYUDAWEB As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property DESCRIPCIONWEB() As String
        Get
            Return Me._DESCRIPCIONWEB
        End Get
        Set
            Me.ReportPropertyChanging("DESCRIPCIONWEB")
            Me._DESCRIPCIONWEB = StructuralObject.SetValidValue(value, true, "DESCRIPCIONWEB")
            Me.ReportPropertyChanged("DESCRIPCIONWEB")
        End Set
    End Property
    Private _DESCRIPCIONWEB As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property DESCUENTAPRODUCTIVIDAD() As Boolean
        Get
            Return Me._DESCUENTAPRODUCTIVIDAD
        End Get
        Set
            Me.ReportPropertyChanging("DESCUENTAPRODUCTIVIDAD")
            Me._DESCUENTAPRODUCTIVIDAD = StructuralObject.SetValidValue(value, "DESCUENTAPRODUCTIVIDAD")
            Me.ReportPropertyChanged("DESCUENTAPRODUCTIVIDAD")
        End Set
    End Property
    Private _DESCUENTAPRODUCTIVIDAD As Boolean
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property IDGRUPOINCIDENCIA() As Nullable(Of Integer)
        Get
            Return Me._IDGRUPOINCIDENCIA
        End Get
        Set
            Me.ReportPropertyChanging("IDGRUPOINCIDENCIA")
            Me._IDGRUPOINCIDENCIA = StructuralObject.SetValidValue(value, "IDGRUPOINCIDENCIA")
            Me.ReportPropertyChanged("IDGRUPOINCIDENCIA")
        End Set
    End Property
    Private _IDGRUPOINCIDENCIA As Nullable(Of Integer)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property IDSUBGRUPOINCIDENCIA() As Nullable(Of Integer)
        Get
            Return Me._IDSUBGRUPOINCIDENCIA
        End Get
        Set
            Me.ReportPropertyChanging("IDSUBGRUPOINCIDENCIA")
            Me._IDSUBGRUPOINCIDENCIA = StructuralObject.SetValidValue(value, "IDSUBGRUPOINCIDENCIA")
            Me.ReportPropertyChanged("IDSUBGRUPOINCIDENCIA")
        End Set
    End Property
    Private _IDSUBGRUPOINCIDENCIA As Nullable(Of Integer)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ORDEN() As Nullable(Of Integer)
        Get
            Return Me._ORDEN
        End Get
        Set
            Me.ReportPropertyChanging("ORDEN")
            Me._ORDEN = StructuralObject.SetValidValue(value, "ORDEN")
            Me.ReportPropertyChanged("ORDEN")
        End Set
    End Property
    Private _ORDEN As Nullable(Of Integer)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property ADMITELISTA() As Boolean
        Get
            Return Me._ADMITELISTA
        End Get
        Set
            Me.ReportPropertyChanging("ADMITELISTA")
            Me._ADMITELISTA = StructuralObject.SetValidValue(value, "ADMITELISTA")
            Me.ReportPropertyChanged("ADMITELISTA")
        End Set
    End Property
    Private _ADMITELISTA As Boolean
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property ADMITENUMEROELEMENTOS() As Boolean
        Get
            Return Me._ADMITENUMEROELEMENTOS
        End Get
        Set
            Me.ReportPropertyChanging("ADMITENUMEROELEMENTOS")
            Me._ADMITENUMEROELEMENTOS = StructuralObject.SetValidValue(value, "ADMITENUMEROELEMENTOS")
            Me.ReportPropertyChanged("ADMITENUMEROELEMENTOS")
        End Set
    End Property
    Private _ADMITENUMEROELEMENTOS As Boolean
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property ADMITEUNSOLOINTERVALOHORARIO() As Boolean
        Get
            Return Me._ADMITEUNSOLOINTERVALOHORARIO
        End Get
        Set
            Me.ReportPropertyChanging("ADMITEUNSOLOINTERVALOHORARIO")
            Me._ADMITEUNSOLOINTERVALOHORARIO = StructuralObject.SetValidValue(value, "ADMITEUNSOLOINTERVALOHORARIO")
            Me.ReportPropertyChanged("ADMITEUNSOLOINTERVALOHORARIO")
        End Set
    End Property
    Private _ADMITEUNSOLOINTERVALOHORARIO As Boolean
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property COGESALDODIASEXTRAS() As Boolean
        Get
            Return Me._COGESALDODIASEXTRAS
        End Get
        Set
            Me.ReportPropertyChanging("COGESALDODIASEXTRAS")
            Me._COGESALDODIASEXTRAS = StructuralObject.SetValidValue(value, "COGESALDODIASEXTRAS")
            Me.ReportPropertyChanged("COGESALDODIASEXTRAS")
        End Set
    End Property
    Private _COGESALDODIASEXTRAS As Boolean
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property COGESALDOHORASEXTRAS() As Boolean
        Get
            Return Me._COGESALDOHORASEXTRAS
        End Get
        Set
            Me.ReportPropertyChanging("COGESALDOHORASEXTRAS")
            Me._COGESALDOHORASEXTRAS = StructuralObject.SetValidValue(value, "COGESALDOHORASEXTRAS")
            Me.ReportPropertyChanged("COGESALDOHORASEXTRAS")
        End Set
    End Property
    Private _COGESALDOHORASEXTRAS As Boolean
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property DESCRIPCIONELEMENTOS() As String
        Get
            Return Me._DESCRIPCIONELEMENTOS
        End Get
        Set
            Me.ReportPropertyChanging("DESCRIPCIONELEMENTOS")
            Me._DESCRIPCIONELEMENTOS = StructuralObject.SetValidValue(value, true, "DESCRIPCIONELEMENTOS")
            Me.ReportPropertyChanged("DESCRIPCIONELEMENTOS")
        End Set
    End Property
    Private _DESCRIPCIONELEMENTOS As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property INCORPORADIASEXTRAS() As Boolean
        Get
            Return Me._INCORPORADIASEXTRAS
        End Get
        Set
            Me.ReportPropertyChanging("INCORPORADIASEXTRAS")
            Me._INCORPORADIASEXTRAS = StructuralObject.SetValidValue(value, "INCORPORADIASEXTRAS")
            Me.ReportPropertyChanged("INCORPORADIASEXTRAS")
        End Set
    End Property
    Private _INCORPORADIASEXTRAS As Boolean
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property INCORPORAHORASEXTRAS() As Boolean
        Get
            Return Me._INCORPORAHORASEXTRAS
        End Get
        Set
            Me.ReportPropertyChanging("INCORPORAHORASEXTRAS")
            Me._INCORPORAHORASEXTRAS = StructuralObject.SetValidValue(value, "INCORPORAHORASEXTRAS")
            Me.ReportPropertyChanged("INCORPORAHORASEXTRAS")
        End Set
    End Property
    Private _INCORPORAHORASEXTRAS As Boolean
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property MAXIMODIASCONSECUTIVOS() As Boolean
        Get
            Return Me._MAXIMODIASCONSECUTIVOS
        End Get
        Set
            Me.ReportPropertyChanging("MAXIMODIASCONSECUTIVOS")
            Me._MAXIMODIASCONSECUTIVOS = StructuralObject.SetValidValue(value, "MAXIMODIASCONSECUTIVOS")
            Me.ReportPropertyChanged("MAXIMODIASCONSECUTIVOS")
        End Set
    End Property
    Private _MAXIMODIASCONSECUTIVOS As Boolean
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property PUEDECOINCIDIRCONOTRA() As Boolean
        Get
            Return Me._PUEDECOINCIDIRCONOTRA
        End Get
        Set
            Me.ReportPropertyChanging("PUEDECOINCIDIRCONOTRA")
            Me._PUEDECOINCIDIRCONOTRA = StructuralObject.SetValidValue(value, "PUEDECOINCIDIRCONOTRA")
            Me.ReportPropertyChanged("PUEDECOINCIDIRCONOTRA")
        End Set
    End Property
    Private _PUEDECOINCIDIRCONOTRA As Boolean
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property ADJUNTONOVISIBLESUPERVISOR() As Boolean
        Get
            Return Me._ADJUNTONOVISIBLESUPERVISOR
        End Get
        Set
            Me.ReportPropertyChanging("ADJUNTONOVISIBLESUPERVISOR")
            Me._ADJUNTONOVISIBLESUPERVISOR = StructuralObject.SetValidValue(value, "ADJUNTONOVISIBLESUPERVISOR")
            Me.ReportPropertyChanged("ADJUNTONOVISIBLESUPERVISOR")
        End Set
    End Property
    Private _ADJUNTONOVISIBLESUPERVISOR As Boolean
    
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "ASISTENCIAS_FK_01", "ASISTENCIAS")>  _
    Public Property ASISTENCIAS() As EntityCollection(Of ASISTENCIAS)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ASISTENCIAS)("Model.ASISTENCIAS_FK_01", "ASISTENCIAS")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ASISTENCIAS)("Model.ASISTENCIAS_FK_01", "ASISTENCIAS", value)
            End If
        End Set
    End Property
    
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "INCIDENCIASCONTROLHORARI_FK_01", "ENUMERACIONES")>  _
    Public Property ENUMERACIONES() As ENUMERACIONES
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.INCIDENCIASCONTROLHORARI_FK_01", "ENUMERACIONES").Value
        End Get
        Set
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.INCIDENCIASCONTROLHORARI_FK_01", "ENUMERACIONES").Value = value
        End Set
    End Property
    
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property ENUMERACIONESReference() As EntityReference(Of ENUMERACIONES)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.INCIDENCIASCONTROLHORARI_FK_01", "ENUMERACIONES")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ENUMERACIONES)("Model.INCIDENCIASCONTROLHORARI_FK_01", "ENUMERACIONES", value)
            End If
        End Set
    End Property
    
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "INCIDENCIASCONTROLHORARI_FK_02", "ENUMERACIONES")>  _
    Public Property ENUMERACIONES1() As ENUMERACIONES
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.INCIDENCIASCONTROLHORARI_FK_02", "ENUMERACIONES").Value
        End Get
        Set
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.INCIDENCIASCONTROLHORARI_FK_02", "ENUMERACIONES").Value = value
        End Set
    End Property
    
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property ENUMERACIONES1Reference() As EntityReference(Of ENUMERACIONES)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.INCIDENCIASCONTROLHORARI_FK_02", "ENUMERACIONES")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ENUMERACIONES)("Model.INCIDENCIASCONTROLHORARI_FK_02", "ENUMERACIONES", value)
            End If
        End Set
    End Property
    
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "INCIDENCIASCONTROLHORARI_FK_03", "ENUMERACIONES")>  _
    Public Property ENUMERACIONES2() As ENUMERACIONES
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.INCIDENCIASCONTROLHORARI_FK_03", "ENUMERACIONES").Value
        End Get
        Set
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.INCIDENCIASCONTROLHORARI_FK_03", "ENUMERACIONES").Value = value
        End Set
    End Property
    
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property ENUMERACIONES2Reference() As EntityReference(Of ENUMERACIONES)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.INCIDENCIASCONTROLHORARI_FK_03", "ENUMERACIONES")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ENUMERACIONES)("Model.INCIDENCIASCONTROLHORARI_FK_03", "ENUMERACIONES", value)
            End If
        End Set
    End Property
    
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "EXCEPCIONESINCIDENCIAS_FK2", "EXCEPCIONESINCIDENCIAS")>  _
    Public Property EXCEPCIONESINCIDENCIAS() As EntityCollection(Of EXCEPCIONESINCIDENCIAS)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of EXCEPCIONESINCIDENCIAS)("Model.EXCEPCIONESINCIDENCIAS_FK2", "EXCEPCIONESINCIDENCIAS")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of EXCEPCIONESINCIDENCIAS)("Model.EXCEPCIONESINCIDENCIAS_FK2", "EXCEPCIONESINCIDENCIAS", value)
            End If
        End Set
    End Property
    
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "INCIDENCIASCONTROLHORARIO_FK1", "GRUPOSINCIDENCIAS")>  _
    Public Property GRUPOSINCIDENCIAS() As GRUPOSINCIDENCIAS
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of GRUPOSINCIDENCIAS)("Model.INCIDENCIASCONTROLHORARIO_FK1", "GRUPOSINCIDENCIAS").Value
        End Get
        Set
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of GRUPOSINCIDENCIAS)("Model.INCIDENCIASCONTROLHORARIO_FK1", "GRUPOSINCIDENCIAS").Value = value
        End Set
    End Property
    
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property GRUPOSINCIDENCIASReference() As EntityReference(Of GRUPOSINCIDENCIAS)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of GRUPOSINCIDENCIAS)("Model.INCIDENCIASCONTROLHORARIO_FK1", "GRUPOSINCIDENCIAS")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of GRUPOSINCIDENCIAS)("Model.INCIDENCIASCONTROLHORARIO_FK1", "GRUPOSINCIDENCIAS", value)
            End If
        End Set
    End Property
    
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "INCIDENCIASCONTROLHORARIO_FK2", "SUBGRUPOSINCIDENCIAS")>  _
    Public Property SUBGRUPOSINCIDENCIAS() As SUBGRUPOSINCIDENCIAS
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of SUBGRUPOSINCIDENCIAS)("Model.INCIDENCIASCONTROLHORARIO_FK2", "SUBGRUPOSINCIDENCIAS").Value
        End Get
        Set
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of SUBGRUPOSINCIDENCIAS)("Model.INCIDENCIASCONTROLHORARIO_FK2", "SUBGRUPOSINCIDENCIAS").Value = value
        End Set
    End Property
    
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property SUBGRUPOSINCIDENCIASReference() As EntityReference(Of SUBGRUPOSINCIDENCIAS)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of SUBGRUPOSINCIDENCIAS)("Model.INCIDENCIASCONTROLHORARIO_FK2", "SUBGRUPOSINCIDENCIAS")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of SUBGRUPOSINCIDENCIAS)("Model.INCIDENCIASCONTROLHORARIO_FK2", "SUBGRUPOSINCIDENCIAS", value)
            End If
        End Set
    End Property
    
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("Model", "PICADAS_FK_01", "PICADAS")>  _
    Public Property PICADAS() As EntityCollection(Of PICADAS)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of PICADAS)("Model.PICADAS_FK_01", "PICADAS")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of PICADAS)("Model.PICADAS_FK_01", "PICADAS", value)
            End If
        End Set
    End Property
    
    Public Property TIPOINCIDENCIA() As ENUMERACIONES
        Get
            Return Me.ENUMERACIONES
        End Get
        Set
            Me.ENUMERACIONES = value
        End Set
    End Property
    
    Public Property HORASACOMPENSARSTRING() As String
        Get
            Return TimeSpanExtensions.TimeSpanAHoraString(Me.HORASACOMPENSAR)
        End Get
        Set
            Me.HORASACOMPENSAR = StringExtensions.HoraStringATimeSpan(value)
        End Set
    End Property
    
    Public ReadOnly Property DESCRIPCIONCODIGO() As String
        Get
            Return Me.DESCRIPCION & "- " & Me.CODIGO
        End Get
    End Property
    
    Public Property NUMEROMAXOCURRENCIASHORASSTRING() As String
        Get
            Return TimeSpanExtensions.TimeSpanAHoraString(Me.NUMEROMAXOCURRENCIASHORAS)
        End Get
        Set
            Me.NUMEROMAXOCURRENCIASHORAS = StringExtensions.HoraStringATimeSpan(value)
            OnPropertyChanged("NUMEROMAXOCURRENCIASHORASSTRING")
        End Set
    End Property
    
    Public Property NUMEROMAXOCURRENCIASHORAS() As Nullable(Of System.TimeSpan)
        Get
            If Me.NUMEROMAXOCURRENCIASHORAS_D.HasValue Then
                Return New System.TimeSpan(System.Convert.ToInt64(Me.NUMEROMAXOCURRENCIASHORAS_D.Value))
            Else
                Return Nothing
            End If
        End Get
        Set
            If value.HasValue Then
                Me.NUMEROMAXOCURRENCIASHORAS_D = New Decimal(value.Value.Ticks)
            Else
                Me.NUMEROMAXOCURRENCIASHORAS_D = Nothing
            End If
        End Set
    End Property
    
    Public Property HORASACOMPENSAR() As Nullable(Of System.TimeSpan)
        Get
            If Me.HORASACOMPENSAR_D.HasValue Then
                Return New System.TimeSpan(System.Convert.ToInt64(Me.HORASACOMPENSAR_D.Value))
            Else
                Return Nothing
            End If
        End Get
        Set
            If value.HasValue Then
                Me.HORASACOMPENSAR_D = New Decimal(value.Value.Ticks)
            Else
                Me.HORASACOMPENSAR_D = Nothing
            End If
        End Set
    End Property
End Class
