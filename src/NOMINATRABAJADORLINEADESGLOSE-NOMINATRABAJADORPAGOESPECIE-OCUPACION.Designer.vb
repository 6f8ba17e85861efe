Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data.Entity.Core.Objects
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.Xml.Serialization


<Global.System.Serializable(),  _
 Global.System.Data.Entity.Core.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="Model", Name:="NOMINATRABAJADORLINEADESGLOSE"),  _
 Global.System.Runtime.Serialization.DataContractAttribute(IsReference:=true)>  _
Public Class NOMINATRABAJADORLINEADESGLOSE
    Inherits Global.System.Data.Entity.Core.Objects.DataClasses.EntityObject
    
    '''<summary>
    '''Crear un nuevo objeto NOMINATRABAJADORLINEADESGLOSE.
    '''</summary>
    '''<param name="iDNOMTRABLINDESGL">Valor inicial de la propiedad IDNOMTRABLINDESGL.</param>
    '''<param name="iDNOMINATRABAJADORLINEA">Valor inicial de la propiedad IDNOMINATRABAJADORLINEA.</param>
    '''<param name="dESCRIPCIONCONCEPTO">Valor inicial de la propiedad DESCRIPCIONCONCEPTO.</param>
    '''<param name="cANTIDAD">Valor inicial de la propiedad CANTIDAD.</param>
    '''<param name="iMPORTE">Valor inicial de la propiedad IMPORTE.</param>
    '''<param name="tOTALRETRIBUCIONES">Valor inicial de la propiedad TOTALRETRIBUCIONES.</param>
    '''<param name="tOTALDEDUCCIONES">Valor inicial de la propiedad TOTALDEDUCCIONES.</param>
    '''<param name="pORCENTAJEIRPF">Valor inicial de la propiedad PORCENTAJEIRPF.</param>
    '''<param name="rEDUCCIONJORNADA">Valor inicial de la propiedad REDUCCIONJORNADA.</param>
    '''<param name="tRABAJOATIEMPOPARCIAL">Valor inicial de la propiedad TRABAJOATIEMPOPARCIAL.</param>
    '''<param name="cONCEPTOAL100">Valor inicial de la propiedad CONCEPTOAL100.</param>
    '''<param name="aPLICACIONPRESUPUESTARIA">Valor inicial de la propiedad APLICACIONPRESUPUESTARIA.</param>
    '''<param name="iDCONCEPTOSPUESTODETRABAJO">Valor inicial de la propiedad IDCONCEPTOSPUESTODETRABAJO.</param>
    '''<param name="cANTIDADMODIFICADA">Valor inicial de la propiedad CANTIDADMODIFICADA.</param>
    '''<param name="iMPORTEMODIFICADO">Valor inicial de la propiedad IMPORTEMODIFICADO.</param>
    '''<param name="tOTALRETRIBUCIONESMODIFICADA">Valor inicial de la propiedad TOTALRETRIBUCIONESMODIFICADA.</param>
    '''<param name="tOTALDEDUCCIONESMODIFICADA">Valor inicial de la propiedad TOTALDEDUCCIONESMODIFICADA.</param>
    '''<param name="iDTIPOPERSONA">Valor inicial de la propiedad IDTIPOPERSONA.</param>
    '''<param name="iDPUESTOTRABAJO">Valor inicial de la propiedad IDPUESTOTRABAJO.</param>
    Public Shared Function CreateNOMINATRABAJADORLINEADESGLOSE( _
                    ByVal iDNOMTRABLINDESGL As Integer, _
                    ByVal iDNOMINATRABAJADORLINEA As Integer, _
                    ByVal dESCRIPCIONCONCEPTO As String, _
                    ByVal cANTIDAD As Decimal, _
                    ByVal iMPORTE As Decimal, _
                    ByVal tOTALRETRIBUCIONES As Decimal, _
                    ByVal tOTALDEDUCCIONES As Decimal, _
                    ByVal pORCENTAJEIRPF As Decimal, _
                    ByVal rEDUCCIONJORNADA As Decimal, _
                    ByVal tRABAJOATIEMPOPARCIAL As Decimal, _
                    ByVal cONCEPTOAL100 As Decimal, _
                    ByVal aPLICACIONPRESUPUESTARIA As String, _
                    ByVal iDCONCEPTOSPUESTODETRABAJO As Integer, _
                    ByVal cANTIDADMODIFICADA As Decimal, _
                    ByVal iMPORTEMODIFICADO As Decimal, _
                    ByVal tOTALRETRIBUCIONESMODIFICADA As Decimal, _
                    ByVal tOTALDEDUCCIONESMODIFICADA As Decimal, _
                    ByVal iDTIPOPERSONA As Integer, _
                    ByVal iDPUESTOTRABAJO As Integer) As NOMINATRABAJADORLINEADESGLOSE
        Dim nOMINATRABAJADORLINEADESGLOSE As New NOMINATRABAJADORLINEADESGLOSE
        nOMINATRABAJADORLINEADESGLOSE.IDNOMTRABLINDESGL = iDNOMTRABLINDESGL
        nOMINATRABAJADORLINEADESGLOSE.IDNOMINATRABAJADORLINEA = iDNOMINATRABAJADORLINEA
        nOMINATRABAJADORLINEADESGLOSE.DESCRIPCIONCONCEPTO = dESCRIPCIONCONCEPTO
        nOMINATRABAJADORLINEADESGLOSE.CANTIDAD = cANTIDAD
        nOMINATRABAJADORLINEADESGLOSE.IMPORTE = iMPORTE
        nOMINATRABAJADORLINEADESGLOSE.TOTALRETRIBUCIONES = tOTALRETRIBUCIONES
        nOMINATRABAJADORLINEADESGLOSE.TOTALDEDUCCIONES = tOTALDEDUCCIONES
        nOMINATRABAJADORLINEADESGLOSE.PORCENTAJEIRPF = pORCENTAJEIRPF
        nOMINATRABAJADORLINEADESGLOSE.REDUCCIONJORNADA = rEDUCCIONJORNADA
        nOMINATRABAJADORLINEADESGLOSE.TRABAJOATIEMPOPARCIAL = tRABAJOATIEMPOPARCIAL
        nOMINATRABAJADORLINEADESGLOSE.CONCEPTOAL100 = cONCEPTOAL100
        nOMINATRABAJADORLINEADESGLOSE.APLICACIONPRESUPUESTARIA = aPLICACIONPRESUPUESTARIA
        nOMINATRABAJADORLINEADESGLOSE.IDCONCEPTOSPUESTODETRABAJO = iDCONCEPTOSPUESTODETRABAJO
        nOMINATRABAJADORLINEADESGLOSE.CANTIDADMODIFICADA = cANTIDADMODIFICADA
        nOMINATRABAJADORLINEADESGLOSE.IMPORTEMODIFICADO = iMPORTEMODIFICADO
        nOMINATRABAJADORLINEADESGLOSE.TOTALRETRIBUCIONESMODIFICADA = tOTALRETRIBUCIONESMODIFICADA
        nOMINATRABAJADORLINEADESGLOSE.TOTALDEDUCCIONESMODIFICADA = tOTALDEDUCCIONESMODIFICADA
        nOMINATRABAJADORLINEADESGLOSE.IDTIPOPERSONA = iDTIPOPERSONA
        nOMINATRABAJADORLINEADESGLOSE.IDPUESTOTRABAJO = iDPUESTOTRABAJO
        Return nOMINATRABAJADORLINEADESGLOSE
    End Function

    '''<summary>
    '''Obtiene o establece el valor de la propiedad IDNOMTRABLINDESGL.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property IDNOMTRABLINDESGL() As Integer
        Get
            Return Me._IDNOMTRABLINDESGL
        End Get
        Set
                If (Me._IDNOMTRABLINDESGL <> value) Then
                    Me.ReportPropertyChanging("IDNOMTRABLINDESGL")
                    Me._IDNOMTRABLINDESGL = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "IDNOMTRABLINDESGL")
                    Me.ReportPropertyChanged("IDNOMTRABLINDESGL")
                End If
            End Set
    End Property
    Private _IDNOMTRABLINDESGL As Integer

    '''<summary>
    '''Obtiene o establece el valor de la propiedad IDNOMINATRABAJADORLINEA.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property IDNOMINATRABAJADORLINEA() As Integer
        Get
            Return Me._IDNOMINATRABAJADORLINEA
        End Get
        Set
                Me.ReportPropertyChanging("IDNOMINATRABAJADORLINEA")
                Me._IDNOMINATRABAJADORLINEA = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "IDNOMINATRABAJADORLINEA")
                Me.ReportPropertyChanged("IDNOMINATRABAJADORLINEA")
            End Set
    End Property
    Private _IDNOMINATRABAJADORLINEA As Integer

    '''<summary>
    '''Obtiene o establece el valor de la propiedad DESCRIPCIONCONCEPTO.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property DESCRIPCIONCONCEPTO() As String
        Get
            Return Me._DESCRIPCIONCONCEPTO
        End Get
        Set
                Me.ReportPropertyChanging("DESCRIPCIONCONCEPTO")
                Me._DESCRIPCIONCONCEPTO = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, false, "DESCRIPCIONCONCEPTO")
                Me.ReportPropertyChanged("DESCRIPCIONCONCEPTO")
            End Set
    End Property
    Private _DESCRIPCIONCONCEPTO As String

    '''<summary>
    '''Obtiene o establece el valor de la propiedad CANTIDAD.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property CANTIDAD() As Decimal
        Get
            Return Me._CANTIDAD
        End Get
        Set
                Me.ReportPropertyChanging("CANTIDAD")
                Me._CANTIDAD = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "CANTIDAD")
                Me.ReportPropertyChanged("CANTIDAD")
            End Set
    End Property
    Private _CANTIDAD As Decimal

    '''<summary>
    '''Obtiene o establece el valor de la propiedad IMPORTE.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property IMPORTE() As Decimal
        Get
            Return Me._IMPORTE
        End Get
        Set
                Me.ReportPropertyChanging("IMPORTE")
                Me._IMPORTE = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "IMPORTE")
                Me.ReportPropertyChanged("IMPORTE")
            End Set
    End Property
    Private _IMPORTE As Decimal

    '''<summary>
    '''Obtiene o establece el valor de la propiedad TOTALRETRIBUCIONES.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property TOTALRETRIBUCIONES() As Decimal
        Get
            Return Me._TOTALRETRIBUCIONES
        End Get
        Set
                Me.ReportPropertyChanging("TOTALRETRIBUCIONES")
                Me._TOTALRETRIBUCIONES = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "TOTALRETRIBUCIONES")
                Me.ReportPropertyChanged("TOTALRETRIBUCIONES")
            End Set
    End Property
    Private _TOTALRETRIBUCIONES As Decimal

    '''<summary>
    '''Obtiene o establece el valor de la propiedad TOTALDEDUCCIONES.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property TOTALDEDUCCIONES() As Decimal
        Get
            Return Me._TOTALDEDUCCIONES
        End Get
        Set
                Me.ReportPropertyChanging("TOTALDEDUCCIONES")
                Me._TOTALDEDUCCIONES = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "TOTALDEDUCCIONES")
                Me.ReportPropertyChanged("TOTALDEDUCCIONES")
            End Set
    End Property
    Private _TOTALDEDUCCIONES As Decimal

    '''<summary>
    '''Obtiene o establece el valor de la propiedad PORCENTAJEIRPF.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property PORCENTAJEIRPF() As Decimal
        Get
            Return Me._PORCENTAJEIRPF
        End Get
        Set
                Me.ReportPropertyChanging("PORCENTAJEIRPF")
                Me._PORCENTAJEIRPF = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "PORCENTAJEIRPF")
                Me.ReportPropertyChanged("PORCENTAJEIRPF")
            End Set
    End Property
    Private _PORCENTAJEIRPF As Decimal

    '''<summary>
    '''Obtiene o establece el valor de la propiedad REDUCCIONJORNADA.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property REDUCCIONJORNADA() As Decimal
        Get
            Return Me._REDUCCIONJORNADA
        End Get
        Set
                Me.ReportPropertyChanging("REDUCCIONJORNADA")
                Me._REDUCCIONJORNADA = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "REDUCCIONJORNADA")
                Me.ReportPropertyChanged("REDUCCIONJORNADA")
            End Set
    End Property
    Private _REDUCCIONJORNADA As Decimal

    '''<summary>
    '''Obtiene o establece el valor de la propiedad TRABAJOATIEMPOPARCIAL.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property TRABAJOATIEMPOPARCIAL() As Decimal
        Get
            Return Me._TRABAJOATIEMPOPARCIAL
        End Get
        Set
                Me.ReportPropertyChanging("TRABAJOATIEMPOPARCIAL")
                Me._TRABAJOATIEMPOPARCIAL = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "TRABAJOATIEMPOPARCIAL")
                Me.ReportPropertyChanged("TRABAJOATIEMPOPARCIAL")
            End Set
    End Property
    Private _TRABAJOATIEMPOPARCIAL As Decimal

    '''<summary>
    '''Obtiene o establece el valor de la propiedad CONCEPTOAL100.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property CONCEPTOAL100() As Decimal
        Get
            Return Me._CONCEPTOAL100
        End Get
        Set
                Me.ReportPropertyChanging("CONCEPTOAL100")
                Me._CONCEPTOAL100 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "CONCEPTOAL100")
                Me.ReportPropertyChanged("CONCEPTOAL100")
            End Set
    End Property
    Private _CONCEPTOAL100 As Decimal

    '''<summary>
    '''Obtiene o establece el valor de la propiedad APLICACIONPRESUPUESTARIA.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property APLICACIONPRESUPUESTARIA() As String
        Get
            Return Me._APLICACIONPRESUPUESTARIA
        End Get
        Set
                Me.ReportPropertyChanging("APLICACIONPRESUPUESTARIA")
                Me._APLICACIONPRESUPUESTARIA = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, false, "APLICACIONPRESUPUESTARIA")
                Me.ReportPropertyChanged("APLICACIONPRESUPUESTARIA")
            End Set
    End Property
    Private _APLICACIONPRESUPUESTARIA As String

    '''<summary>
    '''Obtiene o establece el valor de la propiedad IDCONCEPTOSPUESTODETRABAJO.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property IDCONCEPTOSPUESTODETRABAJO() As Integer
        Get
            Return Me._IDCONCEPTOSPUESTODETRABAJO
        End Get
        Set
                Me.ReportPropertyChanging("IDCONCEPTOSPUESTODETRABAJO")
                Me._IDCONCEPTOSPUESTODETRABAJO = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "IDCONCEPTOSPUESTODETRABAJO")
                Me.ReportPropertyChanged("IDCONCEPTOSPUESTODETRABAJO")
            End Set
    End Property
    Private _IDCONCEPTOSPUESTODETRABAJO As Integer

    '''<summary>
    '''Obtiene o establece el valor de la propiedad CANTIDADMODIFICADA.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property CANTIDADMODIFICADA() As Decimal
        Get
            Return Me._CANTIDADMODIFICADA
        End Get
        Set
                Me.ReportPropertyChanging("CANTIDADMODIFICADA")
                Me._CANTIDADMODIFICADA = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "CANTIDADMODIFICADA")
                Me.ReportPropertyChanged("CANTIDADMODIFICADA")
            End Set
    End Property
    Private _CANTIDADMODIFICADA As Decimal

    '''<summary>
    '''Obtiene o establece el valor de la propiedad IMPORTEMODIFICADO.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property IMPORTEMODIFICADO() As Decimal
        Get
            Return Me._IMPORTEMODIFICADO
        End Get
        Set
                Me.ReportPropertyChanging("IMPORTEMODIFICADO")
                Me._IMPORTEMODIFICADO = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "IMPORTEMODIFICADO")
                Me.ReportPropertyChanged("IMPORTEMODIFICADO")
            End Set
    End Property
    Private _IMPORTEMODIFICADO As Decimal

    '''<summary>
    '''Obtiene o establece el valor de la propiedad TOTALRETRIBUCIONESMODIFICADA.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property TOTALRETRIBUCIONESMODIFICADA() As Decimal
        Get
            Return Me._TOTALRETRIBUCIONESMODIFICADA
        End Get
        Set
                Me.ReportPropertyChanging("TOTALRETRIBUCIONESMODIFICADA")
                Me._TOTALRETRIBUCIONESMODIFICADA = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "TOTALRETRIBUCIONESMODIFICADA")
                Me.ReportPropertyChanged("TOTALRETRIBUCIONESMODIFICADA")
            End Set
    End Property
    Private _TOTALRETRIBUCIONESMODIFICADA As Decimal

    '''<summary>
    '''Obtiene o establece el valor de la propiedad TOTALDEDUCCIONESMODIFICADA.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property TOTALDEDUCCIONESMODIFICADA() As Decimal
        Get
            Return Me._TOTALDEDUCCIONESMODIFICADA
        End Get
        Set
                Me.ReportPropertyChanging("TOTALDEDUCCIONESMODIFICADA")
                Me._TOTALDEDUCCIONESMODIFICADA = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "TOTALDEDUCCIONESMODIFICADA")
                Me.ReportPropertyChanged("TOTALDEDUCCIONESMODIFICADA")
            End Set
    End Property
    Private _TOTALDEDUCCIONESMODIFICADA As Decimal

    '''<summary>
    '''Obtiene o establece el valor de la propiedad IDTIPOPERSONA.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property IDTIPOPERSONA() As Integer
        Get
            Return Me._IDTIPOPERSONA
        End Get
        Set
                Me.ReportPropertyChanging("IDTIPOPERSONA")
                Me._IDTIPOPERSONA = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "IDTIPOPERSONA")
                Me.ReportPropertyChanged("IDTIPOPERSONA")
            End Set
    End Property
    Private _IDTIPOPERSONA As Integer

    '''<summary>
    '''Obtiene o establece el valor de la propiedad IDPUESTOTRABAJO.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property IDPUESTOTRABAJO() As Integer
        Get
            Return Me._IDPUESTOTRABAJO
        End Get
        Set
                Me.ReportPropertyChanging("IDPUESTOTRABAJO")
                Me._IDPUESTOTRABAJO = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "IDPUESTOTRABAJO")
                Me.ReportPropertyChanged("IDPUESTOTRABAJO")
            End Set
    End Property
    Private _IDPUESTOTRABAJO As Integer

    '''<summary>
    '''Obtiene o establece el valor de la propiedad CODIGOCONCEPTOGENERAL.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property CODIGOCONCEPTOGENERAL() As String
        Get
            Return Me._CODIGOCONCEPTOGENERAL
        End Get
        Set
                Me.ReportPropertyChanging("CODIGOCONCEPTOGENERAL")
                Me._CODIGOCONCEPTOGENERAL = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, true, "CODIGOCONCEPTOGENERAL")
                Me.ReportPropertyChanged("CODIGOCONCEPTOGENERAL")
            End Set
    End Property
    Private _CODIGOCONCEPTOGENERAL As String

    '''<summary>
    '''No hay documentación disponible de la propiedad.
    '''</summary>
    <Global.System.Xml.Serialization.XmlIgnoreAttribute(),  _
     Global.System.Xml.Serialization.SoapIgnoreAttribute(),  _
     Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("Model", "NOMINATRABAJADORLINEADES_FK_01", "NOMINATRABAJADORLINEA")>  _
    Public Property NOMINATRABAJADORLINEA() As NOMINATRABAJADORLINEA
        Get
            Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of NOMINATRABAJADORLINEA)("Model.NOMINATRABAJADORLINEADES_FK_01", "NOMINATRABAJADORLINEA").Value
        End Get
        Set
            CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of NOMINATRABAJADORLINEA)("Model.NOMINATRABAJADORLINEADES_FK_01", "NOMINATRABAJADORLINEA").Value = value
        End Set
    End Property

    '''<summary>
    '''No hay documentación disponible de la propiedad.
    '''</summary>
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property NOMINATRABAJADORLINEAReference() As Global.System.Data.Entity.Core.Objects.DataClasses.EntityReference(Of NOMINATRABAJADORLINEA)
        Get
            Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of NOMINATRABAJADORLINEA)("Model.NOMINATRABAJADORLINEADES_FK_01", "NOMINATRABAJADORLINEA")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of NOMINATRABAJADORLINEA)("Model.NOMINATRABAJADORLINEADES_FK_01", "NOMINATRABAJADORLINEA", value)
            End If
        End Set
    End Property
    Public Property IDNOMINATRABAJADORLINEADESGLOSE() As Integer
        Get
            Return IDNOMTRABLINDESGL
        End Get
        Set
            IDNOMTRABLINDESGL = value
        End Set
    End Property

End Class

<Global.System.Serializable(),  _
 Global.System.Data.Entity.Core.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="Model", Name:="NOMINATRABAJADORPAGOESPECIE"),  _
 Global.System.Runtime.Serialization.DataContractAttribute(IsReference:=true)>  _
Public Class NOMINATRABAJADORPAGOESPECIE
    Inherits Global.System.Data.Entity.Core.Objects.DataClasses.EntityObject
    
    '''<summary>
    '''Crear un nuevo objeto NOMINATRABAJADORPAGOESPECIE.
    '''</summary>
    '''<param name="iDPAGOESPECIE">Valor inicial de la propiedad IDPAGOESPECIE.</param>
    '''<param name="dESCRIPCION">Valor inicial de la propiedad DESCRIPCION.</param>
    '''<param name="iMPORTE">Valor inicial de la propiedad IMPORTE.</param>
    '''<param name="sEGURIDADSOCIAL">Valor inicial de la propiedad SEGURIDADSOCIAL.</param>
    Public Shared Function CreateNOMINATRABAJADORPAGOESPECIE( _
                    ByVal iDPAGOESPECIE As Integer, _
                    ByVal dESCRIPCION As String, _
                    ByVal iMPORTE As Decimal, _
                    ByVal sEGURIDADSOCIAL As Boolean) As NOMINATRABAJADORPAGOESPECIE
        Dim nOMINATRABAJADORPAGOESPECIE As New NOMINATRABAJADORPAGOESPECIE
        nOMINATRABAJADORPAGOESPECIE.IDPAGOESPECIE = iDPAGOESPECIE
        nOMINATRABAJADORPAGOESPECIE.DESCRIPCION = dESCRIPCION
        nOMINATRABAJADORPAGOESPECIE.IMPORTE = iMPORTE
        nOMINATRABAJADORPAGOESPECIE.SEGURIDADSOCIAL = sEGURIDADSOCIAL
        Return nOMINATRABAJADORPAGOESPECIE
    End Function

    '''<summary>
    '''Obtiene o establece el valor de la propiedad IDPAGOESPECIE.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property IDPAGOESPECIE() As Integer
        Get
            Return Me._IDPAGOESPECIE
        End Get
        Set
                If (Me._IDPAGOESPECIE <> value) Then
                    Me.ReportPropertyChanging("IDPAGOESPECIE")
                    Me._IDPAGOESPECIE = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "IDPAGOESPECIE")
                    Me.ReportPropertyChanged("IDPAGOESPECIE")
                End If
            End Set
    End Property
    Private _IDPAGOESPECIE As Integer

    '''<summary>
    '''Obtiene o establece el valor de la propiedad IDNOMINATRABAJADORCABECERA.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property IDNOMINATRABAJADORCABECERA() As Global.System.Nullable(Of Integer)
        Get
            Return Me._IDNOMINATRABAJADORCABECERA
        End Get
        Set
                Me.ReportPropertyChanging("IDNOMINATRABAJADORCABECERA")
                Me._IDNOMINATRABAJADORCABECERA = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "IDNOMINATRABAJADORCABECERA")
                Me.ReportPropertyChanged("IDNOMINATRABAJADORCABECERA")
            End Set
    End Property
    Private _IDNOMINATRABAJADORCABECERA As Global.System.Nullable(Of Integer)

    '''<summary>
    '''Obtiene o establece el valor de la propiedad DESCRIPCION.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property DESCRIPCION() As String
        Get
            Return Me._DESCRIPCION
        End Get
        Set
                Me.ReportPropertyChanging("DESCRIPCION")
                Me._DESCRIPCION = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, false, "DESCRIPCION")
                Me.ReportPropertyChanged("DESCRIPCION")
            End Set
    End Property
    Private _DESCRIPCION As String

    '''<summary>
    '''Obtiene o establece el valor de la propiedad IMPORTE.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property IMPORTE() As Decimal
        Get
            Return Me._IMPORTE
        End Get
        Set
                Me.ReportPropertyChanging("IMPORTE")
                Me._IMPORTE = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "IMPORTE")
                Me.ReportPropertyChanged("IMPORTE")
            End Set
    End Property
    Private _IMPORTE As Decimal

    '''<summary>
    '''Obtiene o establece el valor de la propiedad SEGURIDADSOCIAL.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property SEGURIDADSOCIAL() As Boolean
        Get
            Return Me._SEGURIDADSOCIAL
        End Get
        Set
                Me.ReportPropertyChanging("SEGURIDADSOCIAL")
                Me._SEGURIDADSOCIAL = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "SEGURIDADSOCIAL")
                Me.ReportPropertyChanged("SEGURIDADSOCIAL")
            End Set
    End Property
    Private _SEGURIDADSOCIAL As Boolean

    '''<summary>
    '''Obtiene o establece el valor de la propiedad CUOTA.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property CUOTA() As Global.System.Nullable(Of Decimal)
        Get
            Return Me._CUOTA
        End Get
        Set
                Me.ReportPropertyChanging("CUOTA")
                Me._CUOTA = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "CUOTA")
                Me.ReportPropertyChanged("CUOTA")
            End Set
    End Property
    Private _CUOTA As Global.System.Nullable(Of Decimal)

    '''<summary>
    '''No hay documentación disponible de la propiedad.
    '''</summary>
    <Global.System.Xml.Serialization.XmlIgnoreAttribute(),  _
     Global.System.Xml.Serialization.SoapIgnoreAttribute(),  _
     Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("Model", "NOMINATRABAJADORPAGOESPE_FK_01", "NOMINATRABAJADORCABECERA")>  _
    Public Property NOMINATRABAJADORCABECERA() As NOMINATRABAJADORCABECERA
        Get
            Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of NOMINATRABAJADORCABECERA)("Model.NOMINATRABAJADORPAGOESPE_FK_01", "NOMINATRABAJADORCABECERA").Value
        End Get
        Set
            CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of NOMINATRABAJADORCABECERA)("Model.NOMINATRABAJADORPAGOESPE_FK_01", "NOMINATRABAJADORCABECERA").Value = value
        End Set
    End Property

    '''<summary>
    '''No hay documentación disponible de la propiedad.
    '''</summary>
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property NOMINATRABAJADORCABECERAReference() As Global.System.Data.Entity.Core.Objects.DataClasses.EntityReference(Of NOMINATRABAJADORCABECERA)
        Get
            Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of NOMINATRABAJADORCABECERA)("Model.NOMINATRABAJADORPAGOESPE_FK_01", "NOMINATRABAJADORCABECERA")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of NOMINATRABAJADORCABECERA)("Model.NOMINATRABAJADORPAGOESPE_FK_01", "NOMINATRABAJADORCABECERA", value)
            End If
        End Set
    End Property

End Class

<Global.System.Serializable(),  _
 Global.System.Data.Entity.Core.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="Model", Name:="OCUPACION"),  _
 Global.System.Runtime.Serialization.DataContractAttribute(IsReference:=true)>  _
Public Class OCUPACION
    Inherits Global.System.Data.Entity.Core.Objects.DataClasses.EntityObject
    
    '''<summary>
    '''Crear un nuevo objeto OCUPACION.
    '''</summary>
    '''<param name="iDOCUPACION">Valor inicial de la propiedad IDOCUPACION.</param>
    '''<param name="aCTIVO">Valor inicial de la propiedad ACTIVO.</param>
    Public Shared Function CreateOCUPACION(ByVal iDOCUPACION As Integer, ByVal aCTIVO As Boolean) As OCUPACION
        Dim oCUPACION As New OCUPACION
        oCUPACION.IDOCUPACION = iDOCUPACION
        oCUPACION.ACTIVO = aCTIVO
        Return oCUPACION
    End Function

    '''<summary>
    '''Obtiene o establece el valor de la propiedad IDOCUPACION.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property IDOCUPACION() As Integer
        Get
            Return Me._IDOCUPACION
        End Get
        Set
                If (Me._IDOCUPACION <> value) Then
                    Me.ReportPropertyChanging("IDOCUPACION")
                    Me._IDOCUPACION = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "IDOCUPACION")
                    Me.ReportPropertyChanged("IDOCUPACION")
                End If
            End Set
    End Property
    Private _IDOCUPACION As Integer

    '''<summary>
    '''Obtiene o establece el valor de la propiedad OCUPACION1.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property OCUPACION1() As String
        Get
            Return Me._OCUPACION1
        End Get
        Set
                Me.ReportPropertyChanging("OCUPACION1")
                Me._OCUPACION1 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, true, "OCUPACION1")
                Me.ReportPropertyChanged("OCUPACION1")
            End Set
    End Property
    Private _OCUPACION1 As String

    '''<summary>
    '''Obtiene o establece el valor de la propiedad DESCRIPCION.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property DESCRIPCION() As String
        Get
            Return Me._DESCRIPCION
        End Get
        Set
                Me.ReportPropertyChanging("DESCRIPCION")
                Me._DESCRIPCION = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, true, "DESCRIPCION")
                Me.ReportPropertyChanged("DESCRIPCION")
            End Set
    End Property
    Private _DESCRIPCION As String

    '''<summary>
    '''Obtiene o establece el valor de la propiedad OCU_RES.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property OCU_RES() As String
        Get
            Return Me._OCU_RES
        End Get
        Set
                Me.ReportPropertyChanging("OCU_RES")
                Me._OCU_RES = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, true, "OCU_RES")
                Me.ReportPropertyChanged("OCU_RES")
            End Set
    End Property
    Private _OCU_RES As String

    '''<summary>
    '''Obtiene o establece el valor de la propiedad ACTIVO.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ACTIVO() As Boolean
        Get
            Return Me._ACTIVO
        End Get
        Set
                Me.ReportPropertyChanging("ACTIVO")
                Me._ACTIVO = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "ACTIVO")
                Me.ReportPropertyChanged("ACTIVO")
            End Set
    End Property
    Private _ACTIVO As Boolean

    '''<summary>
    '''Obtiene o establece el valor de la propiedad DESCRIPCION_ANEXO.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property DESCRIPCION_ANEXO() As String
        Get
            Return Me._DESCRIPCION_ANEXO
        End Get
        Set
                Me.ReportPropertyChanging("DESCRIPCION_ANEXO")
                Me._DESCRIPCION_ANEXO = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, true, "DESCRIPCION_ANEXO")
                Me.ReportPropertyChanged("DESCRIPCION_ANEXO")
            End Set
    End Property
    Private _DESCRIPCION_ANEXO As String

    '''<summary>
    '''No hay documentación disponible de la propiedad.
    '''</summary>
    <Global.System.Xml.Serialization.XmlIgnoreAttribute(),  _
     Global.System.Xml.Serialization.SoapIgnoreAttribute(),  _
     Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("Model", "PUESTOS_FK6", "PUESTOS")>  _
    Public Property PUESTOS() As Global.System.Data.Entity.Core.Objects.DataClasses.EntityCollection(Of PUESTOS)
        Get
            Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of PUESTOS)("Model.PUESTOS_FK6", "PUESTOS")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of PUESTOS)("Model.PUESTOS_FK6", "PUESTOS", value)
            End If
        End Set
    End Property

    '''<summary>
    '''No hay documentación disponible de la propiedad.
    '''</summary>
    <Global.System.Xml.Serialization.XmlIgnoreAttribute(),  _
     Global.System.Xml.Serialization.SoapIgnoreAttribute(),  _
     Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("Model", "VIDA_ADMINISTRATIVA_FK_4", "VIDA_ADMINISTRATIVA")>  _
    Public Property VIDA_ADMINISTRATIVA() As Global.System.Data.Entity.Core.Objects.DataClasses.EntityCollection(Of VIDA_ADMINISTRATIVA)
        Get
            Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of VIDA_ADMINISTRATIVA)("Model.VIDA_ADMINISTRATIVA_FK_4", "VIDA_ADMINISTRATIVA")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of VIDA_ADMINISTRATIVA)("Model.VIDA_ADMINISTRATIVA_FK_4", "VIDA_ADMINISTRATIVA", value)
            End If
        End Set
    End Property

End Class
