' Maps one row of the model's NOMINATRABAJADORLINEA entity onto an Entity Framework object that an
' ObjectContext can track, serialize and relate to other entities. Each scalar property keeps its
' value in a private backing field. Each setter follows the same three steps: announce the change,
' pass the value through StructuralObject.SetValidValue, then announce completion. This lets the
' change tracker and any PropertyChanged listeners see the assignment. Three navigation members,
' all looked up by association and role name through the RelationshipManager, reach related rows:
' a CONCEPTOSGENERALES row and a NOMINATRABAJADORCABECERA row on the single side, and a collection
' of NOMINATRABAJADORLINEADESGLOSE rows on the many side. The shared factory fills every
' non-nullable scalar in one call and leaves the nullable scalars and all relationships unset.
Imports System
Imports System.ComponentModel
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

''' <summary>
''' The framework pairs this class with the conceptual model by the NamespaceName and Name strings,
''' so they must match the model's entity type. IsReference on the data contract lets the
''' DataContract serializer keep shared references and object cycles reached through the navigation
''' properties below.
''' </summary>
<EdmEntityTypeAttribute(NamespaceName:="Model", Name:="NOMINATRABAJADORLINEA")>
<Serializable()>
<DataContractAttribute(IsReference:=True)>
Public Class NOMINATRABAJADORLINEA
    Inherits EntityObject
    ''' <summary>
    ''' EntityKeyProperty makes this the identity the ObjectStateManager uses to tell tracked
    ''' instances apart, so two lines with the same value cannot both be attached to one context.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property IDNOMINATRABAJADORLINEA() As Integer
        Get
            Return Me._IDNOMINATRABAJADORLINEA
        End Get
        Set
            ' Only the key setter compares first, so reassigning the current value skips change
            ' reporting entirely. A real change to the key of an entity the context already tracks
            ' as unchanged or modified is refused by the framework inside ReportPropertyChanging.
            ' New keys therefore belong on detached or newly added instances, as in
            ' CreateNOMINATRABAJADORLINEA.
            If (Me._IDNOMINATRABAJADORLINEA <> value) Then
                Me.ReportPropertyChanging("IDNOMINATRABAJADORLINEA")
                ' For a non-nullable Integer, SetValidValue returns the value unchanged, so zero
                ' and negative keys are stored as given.
                Me._IDNOMINATRABAJADORLINEA = StructuralObject.SetValidValue(value, "IDNOMINATRABAJADORLINEA")
                Me.ReportPropertyChanged("IDNOMINATRABAJADORLINEA")
            End If
        End Set
    End Property
    ''' <summary>
    ''' Holds 0 until a setter or the factory assigns it; reading it never involves the tracker.
    ''' </summary>
    Private _IDNOMINATRABAJADORLINEA As Integer
    ''' <summary>
    ''' Unlike the key, this setter and every later one raises both notifications even when the new
    ''' value equals the old one, so listeners fire on no-op assignments too.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property IDNOMINACABECERA() As Integer
        Get
            Return Me._IDNOMINACABECERA
        End Get
        Set
            ' The change is reported before the field is written so the tracker can capture the
            ' original value first. Swapping the order would leave it recording the new value as
            ' the original.
            Me.ReportPropertyChanging("IDNOMINACABECERA")
            Me._IDNOMINACABECERA = StructuralObject.SetValidValue(value, "IDNOMINACABECERA")
            Me.ReportPropertyChanged("IDNOMINACABECERA")
        End Set
    End Property
    Private _IDNOMINACABECERA As Integer
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property DESCRIPCIONCONCEPTO() As String
        Get
            Return Me._DESCRIPCIONCONCEPTO
        End Get
        Set
            Me.ReportPropertyChanging("DESCRIPCIONCONCEPTO")
            ' Passing False as the nullability flag makes SetValidValue throw a
            ' ConstraintException when value is Nothing; only Nothing is rejected, not short or
            ' blank text.
            Me._DESCRIPCIONCONCEPTO = StructuralObject.SetValidValue(value, False, "DESCRIPCIONCONCEPTO")
            Me.ReportPropertyChanged("DESCRIPCIONCONCEPTO")
        End Set
    End Property
    Private _DESCRIPCIONCONCEPTO As String
    ''' <summary>
    ''' Decimal setters like this one do no range or precision check, so negative amounts, or more
    ''' decimal places than the column holds, are not rejected here.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property CANTIDAD() As Decimal
        Get
            Return Me._CANTIDAD
        End Get
        Set
            Me.ReportPropertyChanging("CANTIDAD")
            Me._CANTIDAD = StructuralObject.SetValidValue(value, "CANTIDAD")
            Me.ReportPropertyChanged("CANTIDAD")
        End Set
    End Property
    Private _CANTIDAD As Decimal
    ''' <summary>
    ''' IMPORTE is stored independently of CANTIDAD. Nothing in this class multiplies or derives one
    ''' from the other, so any relation between them is kept outside the class.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property IMPORTE() As Decimal
        Get
            Return Me._IMPORTE
        End Get
        Set
            Me.ReportPropertyChanging("IMPORTE")
            Me._IMPORTE = StructuralObject.SetValidValue(value, "IMPORTE")
            Me.ReportPropertyChanged("IMPORTE")
        End Set
    End Property
    Private _IMPORTE As Decimal
    ''' <summary>
    ''' TOTALRETRIBUCIONES and TOTALDEDUCCIONES are stored values, not sums. The class never
    ''' recalculates them when CANTIDAD or IMPORTE changes.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property TOTALRETRIBUCIONES() As Decimal
        Get
            Return Me._TOTALRETRIBUCIONES
        End Get
        Set
            Me.ReportPropertyChanging("TOTALRETRIBUCIONES")
            Me._TOTALRETRIBUCIONES = StructuralObject.SetValidValue(value, "TOTALRETRIBUCIONES")
            Me.ReportPropertyChanged("TOTALRETRIBUCIONES")
        End Set
    End Property
    Private _TOTALRETRIBUCIONES As Decimal
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property TOTALDEDUCCIONES() As Decimal
        Get
            Return Me._TOTALDEDUCCIONES
        End Get
        Set
            Me.ReportPropertyChanging("TOTALDEDUCCIONES")
            Me._TOTALDEDUCCIONES = StructuralObject.SetValidValue(value, "TOTALDEDUCCIONES")
            Me.ReportPropertyChanged("TOTALDEDUCCIONES")
        End Set
    End Property
    Private _TOTALDEDUCCIONES As Decimal
    ''' <summary>
    ''' The class does not fix whether 15 or 0.15 stands for a given rate, and it does not bound the
    ''' value to 0 through 100; whatever Decimal is assigned is stored.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property PORCENTAJEIRPF() As Decimal
        Get
            Return Me._PORCENTAJEIRPF
        End Get
        Set
            Me.ReportPropertyChanging("PORCENTAJEIRPF")
            Me._PORCENTAJEIRPF = StructuralObject.SetValidValue(value, "PORCENTAJEIRPF")
            Me.ReportPropertyChanged("PORCENTAJEIRPF")
        End Set
    End Property
    Private _PORCENTAJEIRPF As Decimal
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property REDUCCIONJORNADA() As Decimal
        Get
            Return Me._REDUCCIONJORNADA
        End Get
        Set
            Me.ReportPropertyChanging("REDUCCIONJORNADA")
            Me._REDUCCIONJORNADA = StructuralObject.SetValidValue(value, "REDUCCIONJORNADA")
            Me.ReportPropertyChanged("REDUCCIONJORNADA")
        End Set
    End Property
    Private _REDUCCIONJORNADA As Decimal
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property TRABAJOATIEMPOPARCIAL() As Decimal
        Get
            Return Me._TRABAJOATIEMPOPARCIAL
        End Get
        Set
            Me.ReportPropertyChanging("TRABAJOATIEMPOPARCIAL")
            Me._TRABAJOATIEMPOPARCIAL = StructuralObject.SetValidValue(value, "TRABAJOATIEMPOPARCIAL")
            Me.ReportPropertyChanged("TRABAJOATIEMPOPARCIAL")
        End Set
    End Property
    Private _TRABAJOATIEMPOPARCIAL As Decimal
    ''' <summary>
    ''' REDUCCIONJORNADA, TRABAJOATIEMPOPARCIAL and this value default to 0 on a bare instance and
    ''' get exactly what the factory is passed otherwise.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property CONCEPTOAL100() As Decimal
        Get
            Return Me._CONCEPTOAL100
        End Get
        Set
            Me.ReportPropertyChanging("CONCEPTOAL100")
            Me._CONCEPTOAL100 = StructuralObject.SetValidValue(value, "CONCEPTOAL100")
            Me.ReportPropertyChanged("CONCEPTOAL100")
        End Set
    End Property
    Private _CONCEPTOAL100 As Decimal
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property APLICACIONPRESUPUESTARIA() As String
        Get
            Return Me._APLICACIONPRESUPUESTARIA
        End Get
        Set
            Me.ReportPropertyChanging("APLICACIONPRESUPUESTARIA")
            ' Same null rule as DESCRIPCIONCONCEPTO: Nothing throws a ConstraintException, and the
            ' field keeps its previous value because the throw happens before the write.
            Me._APLICACIONPRESUPUESTARIA = StructuralObject.SetValidValue(value, False, "APLICACIONPRESUPUESTARIA")
            Me.ReportPropertyChanged("APLICACIONPRESUPUESTARIA")
        End Set
    End Property
    Private _APLICACIONPRESUPUESTARIA As String
    ''' <summary>
    ''' A bare Integer with no navigation property in this class; the setter does not check that a
    ''' matching row exists.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property IDCONCEPTOSPUESTODETRABAJO() As Integer
        Get
            Return Me._IDCONCEPTOSPUESTODETRABAJO
        End Get
        Set
            Me.ReportPropertyChanging("IDCONCEPTOSPUESTODETRABAJO")
            Me._IDCONCEPTOSPUESTODETRABAJO = StructuralObject.SetValidValue(value, "IDCONCEPTOSPUESTODETRABAJO")
            Me.ReportPropertyChanged("IDCONCEPTOSPUESTODETRABAJO")
        End Set
    End Property
    Private _IDCONCEPTOSPUESTODETRABAJO As Integer
    ''' <summary>
    ''' The values with the MODIFICADA or MODIFICADO suffix sit beside their counterparts as
    ''' separate fields. Setting CANTIDADMODIFICADA never touches CANTIDAD, so both survive side by
    ''' side until saved.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property CANTIDADMODIFICADA() As Decimal
        Get
            Return Me._CANTIDADMODIFICADA
        End Get
        Set
            Me.ReportPropertyChanging("CANTIDADMODIFICADA")
            Me._CANTIDADMODIFICADA = StructuralObject.SetValidValue(value, "CANTIDADMODIFICADA")
            Me.ReportPropertyChanged("CANTIDADMODIFICADA")
        End Set
    End Property
    Private _CANTIDADMODIFICADA As Decimal
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property IMPORTEMODIFICADO() As Decimal
        Get
            Return Me._IMPORTEMODIFICADO
        End Get
        Set
            Me.ReportPropertyChanging("IMPORTEMODIFICADO")
            Me._IMPORTEMODIFICADO = StructuralObject.SetValidValue(value, "IMPORTEMODIFICADO")
            Me.ReportPropertyChanged("IMPORTEMODIFICADO")
        End Set
    End Property
    Private _IMPORTEMODIFICADO As Decimal
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property TOTALRETRIBUCIONESMODIFICADA() As Decimal
        Get
            Return Me._TOTALRETRIBUCIONESMODIFICADA
        End Get
        Set
            Me.ReportPropertyChanging("TOTALRETRIBUCIONESMODIFICADA")
            Me._TOTALRETRIBUCIONESMODIFICADA = StructuralObject.SetValidValue(value, "TOTALRETRIBUCIONESMODIFICADA")
            Me.ReportPropertyChanged("TOTALRETRIBUCIONESMODIFICADA")
        End Set
    End Property
    Private _TOTALRETRIBUCIONESMODIFICADA As Decimal
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property TOTALDEDUCCIONESMODIFICADA() As Decimal
        Get
            Return Me._TOTALDEDUCCIONESMODIFICADA
        End Get
        Set
            Me.ReportPropertyChanging("TOTALDEDUCCIONESMODIFICADA")
            Me._TOTALDEDUCCIONESMODIFICADA = StructuralObject.SetValidValue(value, "TOTALDEDUCCIONESMODIFICADA")
            Me.ReportPropertyChanged("TOTALDEDUCCIONESMODIFICADA")
        End Set
    End Property
    Private _TOTALDEDUCCIONESMODIFICADA As Decimal
    ''' <summary>
    ''' IDTIPOPERSONA and IDPUESTOTRABAJO, like IDCONCEPTOSPUESTODETRABAJO, are plain numbers here
    ''' with no related-entity lookup.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property IDTIPOPERSONA() As Integer
        Get
            Return Me._IDTIPOPERSONA
        End Get
        Set
            Me.ReportPropertyChanging("IDTIPOPERSONA")
            Me._IDTIPOPERSONA = StructuralObject.SetValidValue(value, "IDTIPOPERSONA")
            Me.ReportPropertyChanged("IDTIPOPERSONA")
        End Set
    End Property
    Private _IDTIPOPERSONA As Integer
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property IDPUESTOTRABAJO() As Integer
        Get
            Return Me._IDPUESTOTRABAJO
        End Get
        Set
            Me.ReportPropertyChanging("IDPUESTOTRABAJO")
            Me._IDPUESTOTRABAJO = StructuralObject.SetValidValue(value, "IDPUESTOTRABAJO")
            Me.ReportPropertyChanged("IDPUESTOTRABAJO")
        End Set
    End Property
    Private _IDPUESTOTRABAJO As Integer
    ''' <summary>
    ''' Kept apart from the CONCEPTOSGENERALES navigation below, which the relationship manager
    ''' resolves on its own; this class never copies one into the other.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property IDCONCEPTOGENERAL() As Integer
        Get
            Return Me._IDCONCEPTOGENERAL
        End Get
        Set
            Me.ReportPropertyChanging("IDCONCEPTOGENERAL")
            Me._IDCONCEPTOGENERAL = StructuralObject.SetValidValue(value, "IDCONCEPTOGENERAL")
            Me.ReportPropertyChanged("IDCONCEPTOGENERAL")
        End Set
    End Property
    Private _IDCONCEPTOGENERAL As Integer
    ''' <summary>
    ''' One of three nullable columns. Nothing is valid here and is what a factory-built line holds
    ''' until a caller sets it.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property ORDEN() As Global.System.Nullable(Of Integer)
        Get
            Return Me._ORDEN
        End Get
        Set
            Me.ReportPropertyChanging("ORDEN")
            ' The Nullable overload of SetValidValue accepts Nothing, so unlike the string setters
            ' this assignment does not throw on an empty value.
            Me._ORDEN = StructuralObject.SetValidValue(value, "ORDEN")
            Me.ReportPropertyChanged("ORDEN")
        End Set
    End Property
    Private _ORDEN As Global.System.Nullable(Of Integer)
    ''' <summary>
    ''' The class never compares this flag with whether the NOMINATRABAJADORLINEADESGLOSE collection
    ''' below actually holds rows.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property TIENEDESGLOSE() As Boolean
        Get
            Return Me._TIENEDESGLOSE
        End Get
        Set
            Me.ReportPropertyChanging("TIENEDESGLOSE")
            Me._TIENEDESGLOSE = StructuralObject.SetValidValue(value, "TIENEDESGLOSE")
            Me.ReportPropertyChanged("TIENEDESGLOSE")
        End Set
    End Property
    Private _TIENEDESGLOSE As Boolean
    ''' <summary>
    ''' Defaults to False on a new instance and is a required argument of the factory.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property VIENEDEINCIDENCIA() As Boolean
        Get
            Return Me._VIENEDEINCIDENCIA
        End Get
        Set
            Me.ReportPropertyChanging("VIENEDEINCIDENCIA")
            Me._VIENEDEINCIDENCIA = StructuralObject.SetValidValue(value, "VIENEDEINCIDENCIA")
            Me.ReportPropertyChanged("VIENEDEINCIDENCIA")
        End Set
    End Property
    Private _VIENEDEINCIDENCIA As Boolean
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property FECHAINICIOCONCEPTO() As Global.System.Nullable(Of Date)
        Get
            Return Me._FECHAINICIOCONCEPTO
        End Get
        Set
            Me.ReportPropertyChanging("FECHAINICIOCONCEPTO")
            Me._FECHAINICIOCONCEPTO = StructuralObject.SetValidValue(value, "FECHAINICIOCONCEPTO")
            Me.ReportPropertyChanged("FECHAINICIOCONCEPTO")
        End Set
    End Property
    Private _FECHAINICIOCONCEPTO As Global.System.Nullable(Of Date)
    ''' <summary>
    ''' There is no check that FECHAINICIOCONCEPTO comes before this date. Either may be Nothing,
    ''' and both are stored as given, including any time-of-day part.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property FECHAFINCONCEPTO() As Global.System.Nullable(Of Date)
        Get
            Return Me._FECHAFINCONCEPTO
        End Get
        Set
            Me.ReportPropertyChanging("FECHAFINCONCEPTO")
            Me._FECHAFINCONCEPTO = StructuralObject.SetValidValue(value, "FECHAFINCONCEPTO")
            Me.ReportPropertyChanged("FECHAFINCONCEPTO")
        End Set
    End Property
    Private _FECHAFINCONCEPTO As Global.System.Nullable(Of Date)

    ''' <summary>
    ''' XmlIgnore and SoapIgnore stop the XML and SOAP serializers from following this link into the
    ''' related graph, while DataMember still lets the DataContract serializer include it.
    ''' </summary>
    <XmlIgnoreAttribute()>
    <SoapIgnoreAttribute()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("Model", "NOMINATRABAJADORLINEA_FK_01", "CONCEPTOSGENERALES")>
    Public Property CONCEPTOSGENERALES() As CONCEPTOSGENERALES
        Get
            ' The association and role strings must match the model exactly, since the
            ' relationship manager looks the related end up by these strings alone.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of CONCEPTOSGENERALES)("Model.NOMINATRABAJADORLINEA_FK_01", "CONCEPTOSGENERALES").Value
        End Get
        Set
            ' Assigning Value links or relinks this line to the given entity, and the relationship
            ' manager updates the other end; assigning Nothing removes the link.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of CONCEPTOSGENERALES)("Model.NOMINATRABAJADORLINEA_FK_01", "CONCEPTOSGENERALES").Value = value
        End Set
    End Property
    ''' <summary>
    ''' Exposes the EntityReference wrapper itself, which carries loading and the related row's key.
    ''' Browsable False hides it from designer grids, and DataMember lets it travel over WCF so the
    ''' link survives deserialization.
    ''' </summary>
    <BrowsableAttribute(False)>
    <DataMemberAttribute()>
    Public Property CONCEPTOSGENERALESReference() As EntityReference(Of CONCEPTOSGENERALES)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of CONCEPTOSGENERALES)("Model.NOMINATRABAJADORLINEA_FK_01", "CONCEPTOSGENERALES")
        End Get
        Set
            ' A Nothing assignment is ignored, so rebuilding an entity from a message that lacks
            ' this member keeps whatever reference it already had.
            If (value IsNot Nothing) Then
                ' InitializeRelatedReference installs a reference built outside the manager, as on
                ' the deserialization path; the framework refuses it once the reference has
                ' already been initialized.
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of CONCEPTOSGENERALES)("Model.NOMINATRABAJADORLINEA_FK_01", "CONCEPTOSGENERALES", value)
            End If
        End Set
    End Property

    <XmlIgnoreAttribute()>
    <SoapIgnoreAttribute()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("Model", "NOMINATRABAJADORLINEA_FK_02", "NOMINATRABAJADORCABECERA")>
    Public Property NOMINATRABAJADORCABECERA() As NOMINATRABAJADORCABECERA
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of NOMINATRABAJADORCABECERA)("Model.NOMINATRABAJADORLINEA_FK_02", "NOMINATRABAJADORCABECERA").Value
        End Get
        Set
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of NOMINATRABAJADORCABECERA)("Model.NOMINATRABAJADORLINEA_FK_02", "NOMINATRABAJADORCABECERA").Value = value
        End Set
    End Property
    <BrowsableAttribute(False)>
    <DataMemberAttribute()>
    Public Property NOMINATRABAJADORCABECERAReference() As EntityReference(Of NOMINATRABAJADORCABECERA)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of NOMINATRABAJADORCABECERA)("Model.NOMINATRABAJADORLINEA_FK_02", "NOMINATRABAJADORCABECERA")
        End Get
        Set
            ' Same Nothing guard and deserialization path as the CONCEPTOSGENERALESReference
            ' setter.
            If (value IsNot Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of NOMINATRABAJADORCABECERA)("Model.NOMINATRABAJADORLINEA_FK_02", "NOMINATRABAJADORCABECERA", value)
            End If
        End Set
    End Property

    <XmlIgnoreAttribute()>
    <SoapIgnoreAttribute()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("Model", "NOMINATRABAJADORLINEADES_FK_01", "NOMINATRABAJADORLINEADESGLOSE")>
    Public Property NOMINATRABAJADORLINEADESGLOSE() As EntityCollection(Of NOMINATRABAJADORLINEADESGLOSE)
        Get
            ' The manager hands back its own EntityCollection, so adding or removing items on it
            ' changes the relationship itself.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of NOMINATRABAJADORLINEADESGLOSE)("Model.NOMINATRABAJADORLINEADES_FK_01", "NOMINATRABAJADORLINEADESGLOSE")
        End Get
        Set
            ' A Nothing collection is skipped; any other one is installed through
            ' InitializeRelatedCollection for the same rebuild path as the references.
            If (value IsNot Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of NOMINATRABAJADORLINEADESGLOSE)("Model.NOMINATRABAJADORLINEADES_FK_01", "NOMINATRABAJADORLINEADESGLOSE", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Builds a detached line with every non-nullable scalar set. ORDEN and both concept dates stay
    ''' Nothing, and no relationship is linked, so the caller still has to connect header or concept
    ''' objects and add the line to a context.
    ''' </summary>
    Public Shared Function CreateNOMINATRABAJADORLINEA(ByVal iDNOMINATRABAJADORLINEA As Integer, ByVal iDNOMINACABECERA As Integer, ByVal dESCRIPCIONCONCEPTO As String, ByVal cANTIDAD As Decimal, ByVal iMPORTE As Decimal, ByVal tOTALRETRIBUCIONES As Decimal, ByVal tOTALDEDUCCIONES As Decimal, ByVal pORCENTAJEIRPF As Decimal, ByVal rEDUCCIONJORNADA As Decimal, ByVal tRABAJOATIEMPOPARCIAL As Decimal, ByVal cONCEPTOAL100 As Decimal, ByVal aPLICACIONPRESUPUESTARIA As String, ByVal iDCONCEPTOSPUESTODETRABAJO As Integer, ByVal cANTIDADMODIFICADA As Decimal, ByVal iMPORTEMODIFICADO As Decimal, ByVal tOTALRETRIBUCIONESMODIFICADA As Decimal, ByVal tOTALDEDUCCIONESMODIFICADA As Decimal, ByVal iDTIPOPERSONA As Integer, ByVal iDPUESTOTRABAJO As Integer, ByVal iDCONCEPTOGENERAL As Integer, ByVal tIENEDESGLOSE As Boolean, ByVal vIENEDEINCIDENCIA As Boolean) As NOMINATRABAJADORLINEA
        Dim NOMINATRABAJADORLINEA As New NOMINATRABAJADORLINEA()
        ' Each assignment goes through the public setter. Passing 0 as the key makes the key
        ' setter's comparison find no change and skip notification, but the field already holds 0,
        ' so the result is the same.
        NOMINATRABAJADORLINEA.IDNOMINATRABAJADORLINEA = iDNOMINATRABAJADORLINEA
        NOMINATRABAJADORLINEA.IDNOMINACABECERA = iDNOMINACABECERA
        ' A Nothing description throws a ConstraintException here, so, for example,
        ' CreateNOMINATRABAJADORLINEA(1, 7, Nothing, ...) fails on this line and no partly filled
        ' entity is returned. The same holds for the string on the APLICACIONPRESUPUESTARIA line.
        NOMINATRABAJADORLINEA.DESCRIPCIONCONCEPTO = dESCRIPCIONCONCEPTO
        NOMINATRABAJADORLINEA.CANTIDAD = cANTIDAD
        NOMINATRABAJADORLINEA.IMPORTE = iMPORTE
        NOMINATRABAJADORLINEA.TOTALRETRIBUCIONES = tOTALRETRIBUCIONES
        NOMINATRABAJADORLINEA.TOTALDEDUCCIONES = tOTALDEDUCCIONES
        NOMINATRABAJADORLINEA.PORCENTAJEIRPF = pORCENTAJEIRPF
        NOMINATRABAJADORLINEA.REDUCCIONJORNADA = rEDUCCIONJORNADA
        NOMINATRABAJADORLINEA.TRABAJOATIEMPOPARCIAL = tRABAJOATIEMPOPARCIAL
        NOMINATRABAJADORLINEA.CONCEPTOAL100 = cONCEPTOAL100
        NOMINATRABAJADORLINEA.APLICACIONPRESUPUESTARIA = aPLICACIONPRESUPUESTARIA
        NOMINATRABAJADORLINEA.IDCONCEPTOSPUESTODETRABAJO = iDCONCEPTOSPUESTODETRABAJO
        NOMINATRABAJADORLINEA.CANTIDADMODIFICADA = cANTIDADMODIFICADA
        NOMINATRABAJADORLINEA.IMPORTEMODIFICADO = iMPORTEMODIFICADO
        NOMINATRABAJADORLINEA.TOTALRETRIBUCIONESMODIFICADA = tOTALRETRIBUCIONESMODIFICADA
        NOMINATRABAJADORLINEA.TOTALDEDUCCIONESMODIFICADA = tOTALDEDUCCIONESMODIFICADA
        NOMINATRABAJADORLINEA.IDTIPOPERSONA = iDTIPOPERSONA
        NOMINATRABAJADORLINEA.IDPUESTOTRABAJO = iDPUESTOTRABAJO
        NOMINATRABAJADORLINEA.IDCONCEPTOGENERAL = iDCONCEPTOGENERAL
        NOMINATRABAJADORLINEA.TIENEDESGLOSE = tIENEDESGLOSE
        NOMINATRABAJADORLINEA.VIENEDEINCIDENCIA = vIENEDEINCIDENCIA
        ' The instance is returned untracked; nothing reaches the database until a caller adds it
        ' to a context and saves.
        Return NOMINATRABAJADORLINEA
    End Function

End Class
