' Three Entity Framework entity classes (CONCEPTOSPUESTOSDETRABAJO, CONCEPTOSTIPOSPUESTOSTRABAJO,
' CONEXIONES) are mapped to the "Model" conceptual namespace through EdmEntityType and
' EdmScalarProperty attributes. Each scalar property keeps its value in a private field. Its
' setter brackets the write with ReportPropertyChanging and ReportPropertyChanged, so the change
' tracker and any PropertyChanged listeners see every assignment. Navigation properties hold no
' fields; they go through the RelationshipManager, using association names that must match the
' model exactly. A shared Create factory fills in the non-nullable columns, and the parameterless
' constructor serves materialization and deserialization.
Imports System.ComponentModel
Imports System.Linq.Expressions
Imports System.Data.Entity.Core.Objects
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

''' <summary>
''' DataContract with IsReference preserves object identity, so a graph in which related entities
''' point back at this one can be serialized without infinite recursion. Serializable lets binary
''' serialization copy the private fields directly.
''' </summary>
<Serializable()>
<EdmEntityType(NamespaceName:="Model", Name:="CONCEPTOSPUESTOSDETRABAJO")>
<DataContract(IsReference:=True)>
Public Class CONCEPTOSPUESTOSDETRABAJO
    Inherits EntityObject

    ''' <summary>
    ''' Entity key field, 0 until assigned. It is compared in the key setter, so its default matters
    ''' for the first assignment.
    ''' </summary>
    Private _IDCONCEPTOSPUESTOSDETRABAJO As Integer
    ''' <summary>
    ''' Nullable link value that the factory does not set, so instances built through
    ''' CreateCONCEPTOSPUESTOSDETRABAJO start with Nothing here.
    ''' </summary>
    Private _IDPUESTOSDETRABAJO As Nullable(Of Integer)
    ''' <summary>
    ''' The string fields start as Nothing. Each of their setters passes True to SetValidValue, so
    ''' Nothing is accepted and stored.
    ''' </summary>
    Private _NOMBRE As String
    Private _DESCRIPCION As String
    Private _IMPORTE As Decimal
    Private _CONCEPTOAPLPRES As String
    Private _APLICACIONPRESUPUESTARIA As String
    ''' <summary>
    ''' The five Boolean flags start False and are mapped as non-nullable, so the factory takes an
    ''' explicit value for each.
    ''' </summary>
    Private _RETRIBUCIONES As Boolean
    Private _DEDUCCIONES As Boolean
    Private _COTIZASEGURIDADSOCIAL As Boolean
    Private _COTIZAIRPF As Boolean
    Private _EXTRA As Boolean
    ''' <summary>
    ''' Nullable value stored independently of the CONCEPTOSGENERALES navigation property. This
    ''' class does not copy between them.
    ''' </summary>
    Private _IDCONCEPTOGENERAL As Nullable(Of Integer)

    ''' <summary>
    ''' Entity Framework and the serializers need a parameterless constructor to create instances
    ''' before filling their properties.
    ''' </summary>
    Public Sub New()
    End Sub

    ''' <summary>
    ''' Builds an instance with every non-nullable mapped property set. The nullable ones
    ''' (IDPUESTOSDETRABAJO, the strings, IDCONCEPTOGENERAL) stay Nothing. The object is not
    ''' attached to any context, so the change reports raised by these assignments only reach event
    ''' listeners, and there are none yet.
    ''' </summary>
    Public Shared Function CreateCONCEPTOSPUESTOSDETRABAJO(iDCONCEPTOSPUESTOSDETRABAJO As Integer, iMPORTE As Decimal, rETRIBUCIONES As Boolean, dEDUCCIONES As Boolean, cOTIZASEGURIDADSOCIAL As Boolean, cOTIZAIRPF As Boolean, eXTRA As Boolean) As CONCEPTOSPUESTOSDETRABAJO
        Dim e As New CONCEPTOSPUESTOSDETRABAJO()
        ' With a key of 0 this assignment is skipped by the setter's equality test, because the
        ' field already holds 0. No change events fire in that case.
        e.IDCONCEPTOSPUESTOSDETRABAJO = iDCONCEPTOSPUESTOSDETRABAJO
        e.IMPORTE = iMPORTE
        e.RETRIBUCIONES = rETRIBUCIONES
        e.DEDUCCIONES = dEDUCCIONES
        e.COTIZASEGURIDADSOCIAL = cOTIZASEGURIDADSOCIAL
        e.COTIZAIRPF = cOTIZAIRPF
        e.EXTRA = eXTRA
        Return e
    End Function

    ''' <summary>
    ''' EntityKeyProperty True marks this as the identity used by the ObjectStateManager to match
    ''' tracked instances to rows.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMember()>
    Public Property IDCONCEPTOSPUESTOSDETRABAJO As Integer
        Get
            Return _IDCONCEPTOSPUESTOSDETRABAJO
        End Get
        Set(value As Integer)
            ' Entity Framework refuses a reported change to a key property on an attached entity.
            ' The equality test lets callers reassign the same key, for example 7 onto a key of 7,
            ' without reporting anything.
            If Not (_IDCONCEPTOSPUESTOSDETRABAJO = value) Then
                ReportPropertyChanging("IDCONCEPTOSPUESTOSDETRABAJO")
                ' For a non-nullable value type, SetValidValue returns the value as given. Calling
                ' it keeps all setters on the same pattern.
                _IDCONCEPTOSPUESTOSDETRABAJO = StructuralObject.SetValidValue(value, "IDCONCEPTOSPUESTOSDETRABAJO")
                ReportPropertyChanged("IDCONCEPTOSPUESTOSDETRABAJO")
            End If
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property IDPUESTOSDETRABAJO As Nullable(Of Integer)
        Get
            Return _IDPUESTOSDETRABAJO
        End Get
        Set(value As Nullable(Of Integer))
            ' Unlike the key setter, there is no equality test. Assigning the current value still
            ' reports a change, so a tracked entity can be flagged as modified even when nothing
            ' differs.
            ReportPropertyChanging("IDPUESTOSDETRABAJO")
            ' The Nullable(Of Integer) overload passes Nothing through, matching IsNullable True
            ' in the attribute above.
            _IDPUESTOSDETRABAJO = StructuralObject.SetValidValue(value, "IDPUESTOSDETRABAJO")
            ReportPropertyChanged("IDPUESTOSDETRABAJO")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property NOMBRE As String
        Get
            Return _NOMBRE
        End Get
        Set(value As String)
            ReportPropertyChanging("NOMBRE")
            ' The True argument is the isNullable flag. With False, SetValidValue would throw on
            ' Nothing instead of storing it.
            _NOMBRE = StructuralObject.SetValidValue(value, True, "NOMBRE")
            ReportPropertyChanged("NOMBRE")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property DESCRIPCION As String
        Get
            Return _DESCRIPCION
        End Get
        Set(value As String)
            ReportPropertyChanging("DESCRIPCION")
            _DESCRIPCION = StructuralObject.SetValidValue(value, True, "DESCRIPCION")
            ReportPropertyChanged("DESCRIPCION")
        End Set
    End Property

    ''' <summary>
    ''' IMPORTE is mapped non-nullable, so it always holds a Decimal, 0 by default.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property IMPORTE As Decimal
        Get
            Return _IMPORTE
        End Get
        Set(value As Decimal)
            ReportPropertyChanging("IMPORTE")
            ' Decimal is stored as given. No range or scale check happens on this side, so any
            ' limits come from the database column.
            _IMPORTE = StructuralObject.SetValidValue(value, "IMPORTE")
            ReportPropertyChanged("IMPORTE")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property CONCEPTOAPLPRES As String
        Get
            Return _CONCEPTOAPLPRES
        End Get
        Set(value As String)
            ReportPropertyChanging("CONCEPTOAPLPRES")
            ' CONCEPTOAPLICACIONPRESUPUESTARIA below writes through this setter, so changes made
            ' via the alias are reported under the name "CONCEPTOAPLPRES".
            _CONCEPTOAPLPRES = StructuralObject.SetValidValue(value, True, "CONCEPTOAPLPRES")
            ReportPropertyChanged("CONCEPTOAPLPRES")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property APLICACIONPRESUPUESTARIA As String
        Get
            Return _APLICACIONPRESUPUESTARIA
        End Get
        Set(value As String)
            ReportPropertyChanging("APLICACIONPRESUPUESTARIA")
            _APLICACIONPRESUPUESTARIA = StructuralObject.SetValidValue(value, True, "APLICACIONPRESUPUESTARIA")
            ReportPropertyChanged("APLICACIONPRESUPUESTARIA")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property RETRIBUCIONES As Boolean
        Get
            Return _RETRIBUCIONES
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("RETRIBUCIONES")
            ' The flag setters follow the same unconditional notify, store, notify sequence as the
            ' other non-key scalars.
            _RETRIBUCIONES = StructuralObject.SetValidValue(value, "RETRIBUCIONES")
            ReportPropertyChanged("RETRIBUCIONES")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property DEDUCCIONES As Boolean
        Get
            Return _DEDUCCIONES
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("DEDUCCIONES")
            _DEDUCCIONES = StructuralObject.SetValidValue(value, "DEDUCCIONES")
            ReportPropertyChanged("DEDUCCIONES")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property COTIZASEGURIDADSOCIAL As Boolean
        Get
            Return _COTIZASEGURIDADSOCIAL
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("COTIZASEGURIDADSOCIAL")
            _COTIZASEGURIDADSOCIAL = StructuralObject.SetValidValue(value, "COTIZASEGURIDADSOCIAL")
            ReportPropertyChanged("COTIZASEGURIDADSOCIAL")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property COTIZAIRPF As Boolean
        Get
            Return _COTIZAIRPF
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("COTIZAIRPF")
            _COTIZAIRPF = StructuralObject.SetValidValue(value, "COTIZAIRPF")
            ReportPropertyChanged("COTIZAIRPF")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property EXTRA As Boolean
        Get
            Return _EXTRA
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("EXTRA")
            _EXTRA = StructuralObject.SetValidValue(value, "EXTRA")
            ReportPropertyChanged("EXTRA")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property IDCONCEPTOGENERAL As Nullable(Of Integer)
        Get
            Return _IDCONCEPTOGENERAL
        End Get
        Set(value As Nullable(Of Integer))
            ' Changing this value does not touch the CONCEPTOSGENERALES reference held by the
            ' RelationshipManager.
            ReportPropertyChanging("IDCONCEPTOGENERAL")
            _IDCONCEPTOGENERAL = StructuralObject.SetValidValue(value, "IDCONCEPTOGENERAL")
            ReportPropertyChanged("IDCONCEPTOGENERAL")
        End Set
    End Property

    ''' <summary>
    ''' XmlIgnore and SoapIgnore keep the XML and SOAP serializers from walking into related
    ''' entities. DataMember still includes the navigation in DataContract serialization, where
    ''' IsReference handles cycles.
    ''' </summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMember()>
    <EdmRelationshipNavigationProperty("Model", "CONCEPTOSPUESTOSDETRABAJ_FK_01", "CONCEPTOSGENERALES")>
    Public Property CONCEPTOSGENERALES As CONCEPTOSGENERALES
        Get
            ' Returns the entity currently held by the EntityReference. The result is Nothing when
            ' no related entity has been loaded or attached, so callers must check before
            ' dereferencing.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of CONCEPTOSGENERALES)("Model.CONCEPTOSPUESTOSDETRABAJ_FK_01", "CONCEPTOSGENERALES").Value
        End Get
        Set(value As CONCEPTOSGENERALES)
            ' Assigning through the reference changes the relationship in the RelationshipManager.
            ' Assigning Nothing clears it. No scalar property of this class is written by this
            ' setter.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of CONCEPTOSGENERALES)("Model.CONCEPTOSPUESTOSDETRABAJ_FK_01", "CONCEPTOSGENERALES").Value = value
        End Set
    End Property

    ''' <summary>
    ''' Browsable False hides the raw EntityReference from designers and property grids. The getter
    ''' exposes it so callers can call Load or test IsLoaded.
    ''' </summary>
    <Browsable(False)>
    <DataMember()>
    Public Property CONCEPTOSGENERALESReference As EntityReference(Of CONCEPTOSGENERALES)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of CONCEPTOSGENERALES)("Model.CONCEPTOSPUESTOSDETRABAJ_FK_01", "CONCEPTOSGENERALES")
        End Get
        Set(value As EntityReference(Of CONCEPTOSGENERALES))
            ' A Nothing value is ignored, so deserialization that supplies no reference leaves the
            ' existing one in place.
            If value IsNot Nothing Then
                ' InitializeRelatedReference attaches an EntityReference built elsewhere,
                ' typically by a deserializer, to this entity's relationship manager under the
                ' same association and role names used by the getter.
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of CONCEPTOSGENERALES)("Model.CONCEPTOSPUESTOSDETRABAJ_FK_01", "CONCEPTOSGENERALES", value)
            End If
        End Set
    End Property

    <XmlIgnore()>
    <SoapIgnore()>
    <DataMember()>
    <EdmRelationshipNavigationProperty("Model", "CONCEPTOSPUESTOSDETRABAJ_FK_02", "PUESTOSTRABAJO")>
    Public Property PUESTOSTRABAJO As PUESTOSTRABAJO
        Get
            ' Same pattern as CONCEPTOSGENERALES but over association
            ' CONCEPTOSPUESTOSDETRABAJ_FK_02. The "Model." prefix must match the namespace given
            ' in the attribute.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PUESTOSTRABAJO)("Model.CONCEPTOSPUESTOSDETRABAJ_FK_02", "PUESTOSTRABAJO").Value
        End Get
        Set(value As PUESTOSTRABAJO)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PUESTOSTRABAJO)("Model.CONCEPTOSPUESTOSDETRABAJ_FK_02", "PUESTOSTRABAJO").Value = value
        End Set
    End Property

    <Browsable(False)>
    <DataMember()>
    Public Property PUESTOSTRABAJOReference As EntityReference(Of PUESTOSTRABAJO)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PUESTOSTRABAJO)("Model.CONCEPTOSPUESTOSDETRABAJ_FK_02", "PUESTOSTRABAJO")
        End Get
        Set(value As EntityReference(Of PUESTOSTRABAJO))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of PUESTOSTRABAJO)("Model.CONCEPTOSPUESTOSDETRABAJ_FK_02", "PUESTOSTRABAJO", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' This alias carries no Edm or DataMember attribute. It is therefore not a mapped column, is
    ''' not written by DataContract serialization, and has no field of its own; it only forwards to
    ''' CONCEPTOAPLPRES.
    ''' </summary>
    Public Property CONCEPTOAPLICACIONPRESUPUESTARIA As String
        Set(value As String)
            Me.CONCEPTOAPLPRES = value
        End Set
        Get
            Return Me.CONCEPTOAPLPRES
        End Get
    End Property
End Class

''' <summary>
''' Second entity with the same concept columns as CONCEPTOSPUESTOSDETRABAJO. Its parent link
''' IDTIPOPUESTOSTRABAJO is non-nullable, and its association numbering is reversed (FK_01 is the
''' parent, FK_02 is CONCEPTOSGENERALES).
''' </summary>
<Serializable()>
<EdmEntityType(NamespaceName:="Model", Name:="CONCEPTOSTIPOSPUESTOSTRABAJO")>
<DataContract(IsReference:=True)>
Public Class CONCEPTOSTIPOSPUESTOSTRABAJO
    Inherits EntityObject

    Private _IDCONCEPTOSTIPOSPUESTOTRABAJO As Integer
    ''' <summary>
    ''' Non-nullable, unlike IDPUESTOSDETRABAJO in the other class, so the factory requires it. A
    ''' plain New leaves it 0.
    ''' </summary>
    Private _IDTIPOPUESTOSTRABAJO As Integer
    Private _NOMBRE As String
    Private _DESCRIPCION As String
    Private _IMPORTE As Decimal
    Private _CONCEPTOAPLPRES As String
    Private _APLICACIONPRESUPUESTARIA As String
    Private _COTIZASEGURIDADSOCIAL As Boolean
    Private _COTIZAIRPF As Boolean
    Private _RETRIBUCIONES As Boolean
    Private _DEDUCCIONES As Boolean
    Private _EXTRA As Boolean
    Private _IDCONCEPTOGENERAL As Nullable(Of Integer)

    Public Sub New()
    End Sub

    ''' <summary>
    ''' Parameter order differs from the other factory: the Social Security and IRPF flags come
    ''' before RETRIBUCIONES and DEDUCCIONES. Positional callers must follow this signature.
    ''' </summary>
    Public Shared Function CreateCONCEPTOSTIPOSPUESTOSTRABAJO(iDCONCEPTOSTIPOSPUESTOTRABAJO As Integer, iDTIPOPUESTOSTRABAJO As Integer, iMPORTE As Decimal, cOTIZASEGURIDADSOCIAL As Boolean, cOTIZAIRPF As Boolean, rETRIBUCIONES As Boolean, dEDUCCIONES As Boolean, eXTRA As Boolean) As CONCEPTOSTIPOSPUESTOSTRABAJO
        Dim e As New CONCEPTOSTIPOSPUESTOSTRABAJO()
        e.IDCONCEPTOSTIPOSPUESTOTRABAJO = iDCONCEPTOSTIPOSPUESTOTRABAJO
        e.IDTIPOPUESTOSTRABAJO = iDTIPOPUESTOSTRABAJO
        e.IMPORTE = iMPORTE
        e.COTIZASEGURIDADSOCIAL = cOTIZASEGURIDADSOCIAL
        e.COTIZAIRPF = cOTIZAIRPF
        e.RETRIBUCIONES = rETRIBUCIONES
        e.DEDUCCIONES = dEDUCCIONES
        e.EXTRA = eXTRA
        Return e
    End Function

    <EdmScalarProperty(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMember()>
    Public Property IDCONCEPTOSTIPOSPUESTOTRABAJO As Integer
        Get
            Return _IDCONCEPTOSTIPOSPUESTOTRABAJO
        End Get
        Set(value As Integer)
            ' Same key guard as in CONCEPTOSPUESTOSDETRABAJO. Only a different value reaches
            ' ReportPropertyChanging.
            If Not (_IDCONCEPTOSTIPOSPUESTOTRABAJO = value) Then
                ReportPropertyChanging("IDCONCEPTOSTIPOSPUESTOTRABAJO")
                _IDCONCEPTOSTIPOSPUESTOTRABAJO = StructuralObject.SetValidValue(value, "IDCONCEPTOSTIPOSPUESTOTRABAJO")
                ReportPropertyChanged("IDCONCEPTOSTIPOSPUESTOTRABAJO")
            End If
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property IDTIPOPUESTOSTRABAJO As Integer
        Get
            Return _IDTIPOPUESTOSTRABAJO
        End Get
        Set(value As Integer)
            ' No equality test, so reassigning the same parent id still reports a change on a
            ' tracked entity.
            ReportPropertyChanging("IDTIPOPUESTOSTRABAJO")
            _IDTIPOPUESTOSTRABAJO = StructuralObject.SetValidValue(value, "IDTIPOPUESTOSTRABAJO")
            ReportPropertyChanged("IDTIPOPUESTOSTRABAJO")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property NOMBRE As String
        Get
            Return _NOMBRE
        End Get
        Set(value As String)
            ReportPropertyChanging("NOMBRE")
            ' Nothing is accepted here too. Leaving NOMBRE empty is allowed on this side.
            _NOMBRE = StructuralObject.SetValidValue(value, True, "NOMBRE")
            ReportPropertyChanged("NOMBRE")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property DESCRIPCION As String
        Get
            Return _DESCRIPCION
        End Get
        Set(value As String)
            ReportPropertyChanging("DESCRIPCION")
            _DESCRIPCION = StructuralObject.SetValidValue(value, True, "DESCRIPCION")
            ReportPropertyChanged("DESCRIPCION")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property IMPORTE As Decimal
        Get
            Return _IMPORTE
        End Get
        Set(value As Decimal)
            ReportPropertyChanging("IMPORTE")
            ' As in the other class, the Decimal passes through unchecked.
            _IMPORTE = StructuralObject.SetValidValue(value, "IMPORTE")
            ReportPropertyChanged("IMPORTE")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property CONCEPTOAPLPRES As String
        Get
            Return _CONCEPTOAPLPRES
        End Get
        Set(value As String)
            ReportPropertyChanging("CONCEPTOAPLPRES")
            _CONCEPTOAPLPRES = StructuralObject.SetValidValue(value, True, "CONCEPTOAPLPRES")
            ReportPropertyChanged("CONCEPTOAPLPRES")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property APLICACIONPRESUPUESTARIA As String
        Get
            Return _APLICACIONPRESUPUESTARIA
        End Get
        Set(value As String)
            ReportPropertyChanging("APLICACIONPRESUPUESTARIA")
            ' Stored independently of CONCEPTOAPLPRES. Neither setter writes the other.
            _APLICACIONPRESUPUESTARIA = StructuralObject.SetValidValue(value, True, "APLICACIONPRESUPUESTARIA")
            ReportPropertyChanged("APLICACIONPRESUPUESTARIA")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property COTIZASEGURIDADSOCIAL As Boolean
        Get
            Return _COTIZASEGURIDADSOCIAL
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("COTIZASEGURIDADSOCIAL")
            _COTIZASEGURIDADSOCIAL = StructuralObject.SetValidValue(value, "COTIZASEGURIDADSOCIAL")
            ReportPropertyChanged("COTIZASEGURIDADSOCIAL")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property COTIZAIRPF As Boolean
        Get
            Return _COTIZAIRPF
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("COTIZAIRPF")
            _COTIZAIRPF = StructuralObject.SetValidValue(value, "COTIZAIRPF")
            ReportPropertyChanged("COTIZAIRPF")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property RETRIBUCIONES As Boolean
        Get
            Return _RETRIBUCIONES
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("RETRIBUCIONES")
            _RETRIBUCIONES = StructuralObject.SetValidValue(value, "RETRIBUCIONES")
            ReportPropertyChanged("RETRIBUCIONES")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property DEDUCCIONES As Boolean
        Get
            Return _DEDUCCIONES
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("DEDUCCIONES")
            _DEDUCCIONES = StructuralObject.SetValidValue(value, "DEDUCCIONES")
            ReportPropertyChanged("DEDUCCIONES")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property EXTRA As Boolean
        Get
            Return _EXTRA
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("EXTRA")
            _EXTRA = StructuralObject.SetValidValue(value, "EXTRA")
            ReportPropertyChanged("EXTRA")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property IDCONCEPTOGENERAL As Nullable(Of Integer)
        Get
            Return _IDCONCEPTOGENERAL
        End Get
        Set(value As Nullable(Of Integer))
            ReportPropertyChanging("IDCONCEPTOGENERAL")
            _IDCONCEPTOGENERAL = StructuralObject.SetValidValue(value, "IDCONCEPTOGENERAL")
            ReportPropertyChanged("IDCONCEPTOGENERAL")
        End Set
    End Property

    ''' <summary>
    ''' Association CONCEPTOSTIPOSPUESTOSTRA_FK_02 is spelled out in both the attribute and the
    ''' string literals below. Renaming one without the others breaks the lookup at run time, not at
    ''' compile time.
    ''' </summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMember()>
    <EdmRelationshipNavigationProperty("Model", "CONCEPTOSTIPOSPUESTOSTRA_FK_02", "CONCEPTOSGENERALES")>
    Public Property CONCEPTOSGENERALES As CONCEPTOSGENERALES
        Get
            ' Nothing until the related CONCEPTOSGENERALES is loaded or attached.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of CONCEPTOSGENERALES)("Model.CONCEPTOSTIPOSPUESTOSTRA_FK_02", "CONCEPTOSGENERALES").Value
        End Get
        Set(value As CONCEPTOSGENERALES)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of CONCEPTOSGENERALES)("Model.CONCEPTOSTIPOSPUESTOSTRA_FK_02", "CONCEPTOSGENERALES").Value = value
        End Set
    End Property

    <Browsable(False)>
    <DataMember()>
    Public Property CONCEPTOSGENERALESReference As EntityReference(Of CONCEPTOSGENERALES)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of CONCEPTOSGENERALES)("Model.CONCEPTOSTIPOSPUESTOSTRA_FK_02", "CONCEPTOSGENERALES")
        End Get
        Set(value As EntityReference(Of CONCEPTOSGENERALES))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of CONCEPTOSGENERALES)("Model.CONCEPTOSTIPOSPUESTOSTRA_FK_02", "CONCEPTOSGENERALES", value)
            End If
        End Set
    End Property

    <XmlIgnore()>
    <SoapIgnore()>
    <DataMember()>
    <EdmRelationshipNavigationProperty("Model", "CONCEPTOSTIPOSPUESTOSTRA_FK_01", "TIPOSPUESTOSTRABAJO")>
    Public Property TIPOSPUESTOSTRABAJO As TIPOSPUESTOSTRABAJO
        Get
            ' The parent entity reached through FK_01. Its value is independent of the
            ' IDTIPOPUESTOSTRABAJO scalar as far as this class is concerned.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of TIPOSPUESTOSTRABAJO)("Model.CONCEPTOSTIPOSPUESTOSTRA_FK_01", "TIPOSPUESTOSTRABAJO").Value
        End Get
        Set(value As TIPOSPUESTOSTRABAJO)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of TIPOSPUESTOSTRABAJO)("Model.CONCEPTOSTIPOSPUESTOSTRA_FK_01", "TIPOSPUESTOSTRABAJO").Value = value
        End Set
    End Property

    <Browsable(False)>
    <DataMember()>
    Public Property TIPOSPUESTOSTRABAJOReference As EntityReference(Of TIPOSPUESTOSTRABAJO)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of TIPOSPUESTOSTRABAJO)("Model.CONCEPTOSTIPOSPUESTOSTRA_FK_01", "TIPOSPUESTOSTRABAJO")
        End Get
        Set(value As EntityReference(Of TIPOSPUESTOSTRABAJO))
            ' Ignoring Nothing keeps the reference already set up by the relationship manager.
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of TIPOSPUESTOSTRABAJO)("Model.CONCEPTOSTIPOSPUESTOSTRA_FK_01", "TIPOSPUESTOSTRABAJO", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Unmapped forwarding alias, identical in behaviour to the one in CONCEPTOSPUESTOSDETRABAJO.
    ''' </summary>
    Public Property CONCEPTOAPLICACIONPRESUPUESTARIA As String
        Set(value As String)
            Me.CONCEPTOAPLPRES = value
        End Set
        Get
            Return Me.CONCEPTOAPLPRES
        End Get
    End Property
End Class

''' <summary>
''' Entity holding a connection record: start and authentication times, user and IP, plus the
''' BLOQUEOS rows related through BLOQUEOS_FK_01.
''' </summary>
<Serializable()>
<EdmEntityType(NamespaceName:="Model", Name:="CONEXIONES")>
<DataContract(IsReference:=True)>
Public Class CONEXIONES
    Inherits EntityObject

    Private _IDCONEXION As Integer
    ''' <summary>
    ''' Both timestamps are nullable. A record can exist before either time is known, and the
    ''' factory sets neither.
    ''' </summary>
    Private _FECHAINICIO As Nullable(Of DateTime)
    Private _FECHAAUTENTICACION As Nullable(Of DateTime)
    Private _USUARIO As String
    Private _IP As String

    Public Sub New()
    End Sub

    ''' <summary>
    ''' Only the key is required, so the result has both dates, USUARIO and IP set to Nothing and an
    ''' empty BLOQUEOS collection until related rows are added or loaded.
    ''' </summary>
    Public Shared Function CreateCONEXIONES(iDCONEXION As Integer) As CONEXIONES
        Dim e As New CONEXIONES()
        e.IDCONEXION = iDCONEXION
        Return e
    End Function

    <EdmScalarProperty(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMember()>
    Public Property IDCONEXION As Integer
        Get
            Return _IDCONEXION
        End Get
        Set(value As Integer)
            ' Key guard: CreateCONEXIONES(0) triggers no change report, because the field already
            ' holds 0.
            If Not (_IDCONEXION = value) Then
                ReportPropertyChanging("IDCONEXION")
                _IDCONEXION = StructuralObject.SetValidValue(value, "IDCONEXION")
                ReportPropertyChanged("IDCONEXION")
            End If
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property FECHAINICIO As Nullable(Of DateTime)
        Get
            Return _FECHAINICIO
        End Get
        Set(value As Nullable(Of DateTime))
            ReportPropertyChanging("FECHAINICIO")
            ' The DateTime? value is stored as given, with no time-zone or range adjustment on
            ' this side.
            _FECHAINICIO = StructuralObject.SetValidValue(value, "FECHAINICIO")
            ReportPropertyChanged("FECHAINICIO")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property FECHAAUTENTICACION As Nullable(Of DateTime)
        Get
            Return _FECHAAUTENTICACION
        End Get
        Set(value As Nullable(Of DateTime))
            ReportPropertyChanging("FECHAAUTENTICACION")
            _FECHAAUTENTICACION = StructuralObject.SetValidValue(value, "FECHAAUTENTICACION")
            ReportPropertyChanged("FECHAAUTENTICACION")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property USUARIO As String
        Get
            Return _USUARIO
        End Get
        Set(value As String)
            ReportPropertyChanging("USUARIO")
            ' Nothing is allowed, matching IsNullable True.
            _USUARIO = StructuralObject.SetValidValue(value, True, "USUARIO")
            ReportPropertyChanged("USUARIO")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property IP As String
        Get
            Return _IP
        End Get
        Set(value As String)
            ReportPropertyChanging("IP")
            ' IP is kept as free text. No format check happens here.
            _IP = StructuralObject.SetValidValue(value, True, "IP")
            ReportPropertyChanged("IP")
        End Set
    End Property

    ''' <summary>
    ''' Collection-valued navigation, the many side of BLOQUEOS_FK_01. It has the same XmlIgnore,
    ''' SoapIgnore and DataMember treatment as the reference navigations.
    ''' </summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMember()>
    <EdmRelationshipNavigationProperty("Model", "BLOQUEOS_FK_01", "BLOQUEOS")>
    Public Property BLOQUEOS As EntityCollection(Of BLOQUEOS)
        Get
            ' GetRelatedCollection hands back the relationship manager's collection for this
            ' association. Items added to it are tracked as related rows, and its contents reflect
            ' only what has been loaded or attached.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of BLOQUEOS)("Model.BLOQUEOS_FK_01", "BLOQUEOS")
        End Get
        Set(value As EntityCollection(Of BLOQUEOS))
            ' A Nothing value is ignored, so the existing collection stays in place. A non-Nothing
            ' one, typically from a deserializer, is attached through InitializeRelatedCollection
            ' under the same association and role names.
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of BLOQUEOS)("Model.BLOQUEOS_FK_01", "BLOQUEOS", value)
            End If
        End Set
    End Property
End Class
