'''<summary>
''' No Metadoc Available
'''</summary>
<Global.System.Serializable(),  _
 Global.System.Data.Entity.Core.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="Model", Name:="TIPOSDOCACTOSADMINPREP"),  _
 Global.System.Runtime.Serialization.DataContractAttribute(IsReference:=true)>  _
Public Class TIPOSDOCACTOSADMINPREP
    Inherits Global.System.Data.Entity.Core.Objects.DataClasses.EntityObject
    
    #Region "Factory Method"
    
    '''<summary>
    ''' Create a new TIPOSDOCACTOSADMINPREP object.
    '''</summary>
    '''<param name="iDTIPOFICHERO">Initial value of the IDTIPOFICHERO property.</param>
    Public Shared Function CreateTIPOSDOCACTOSADMINPREP(ByVal iDTIPOFICHERO As Global.System.Int32) As TIPOSDOCACTOSADMINPREP
        ' Only the key IDTIPOFICHERO is required. IDFICHERO, IDPERSONA and FECHA start as Nothing,
        ' and both navigation references start empty.
        Dim preparedActDocument As New TIPOSDOCACTOSADMINPREP()
        ' A key of 0 matches the field's starting value, so the guarded setter raises nothing. A
        ' non-zero key raises one Changing/Changed pair.
        preparedActDocument.IDTIPOFICHERO = iDTIPOFICHERO
        Return preparedActDocument
    End Function
    
    #End Region
    
    #Region "Scalar Properties"
    
    '''<summary>
    ''' No Metadoc Available
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property IDTIPOFICHERO() As Global.System.Int32
        Get
            Return Me._IDTIPOFICHERO
        End Get
        Set
            ' Re-assigning the current key skips ReportPropertyChanging, which would throw for a
            ' key property on a tracked entity. A different key on a tracked entity still throws.
            If (Me._IDTIPOFICHERO <> value) Then
                Me.ReportPropertyChanging("IDTIPOFICHERO")
                Me._IDTIPOFICHERO = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "IDTIPOFICHERO")
                Me.ReportPropertyChanged("IDTIPOFICHERO")
            End If
        End Set
    End Property
    Private _IDTIPOFICHERO As Global.System.Int32
    
    '''<summary>
    ''' No Metadoc Available
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property IDFICHERO() As Global.System.Nullable(Of Global.System.Int32)
        Get
            ' Nothing means no value is stored in this column.
            Return Me._IDFICHERO
        End Get
        Set
            ' Unconditional reporting: an identical assignment still marks IDFICHERO modified.
            Me.ReportPropertyChanging("IDFICHERO")
            Me._IDFICHERO = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "IDFICHERO")
            Me.ReportPropertyChanged("IDFICHERO")
        End Set
    End Property
    Private _IDFICHERO As Global.System.Nullable(Of Global.System.Int32)
    
    '''<summary>
    ''' No Metadoc Available
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property IDPERSONA() As Global.System.Nullable(Of Global.System.Int32)
        Get
            Return Me._IDPERSONA
        End Get
        Set
            Me.ReportPropertyChanging("IDPERSONA")
            ' For Nullable(Of Int32), SetValidValue returns the value as given, including Nothing.
            Me._IDPERSONA = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "IDPERSONA")
            Me.ReportPropertyChanged("IDPERSONA")
        End Set
    End Property
    Private _IDPERSONA As Global.System.Nullable(Of Global.System.Int32)
    
    '''<summary>
    ''' No Metadoc Available
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property FECHA() As Global.System.Nullable(Of Global.System.DateTime)
        Get
            ' Nothing when unset.
            Return Me._FECHA
        End Get
        Set
            Me.ReportPropertyChanging("FECHA")
            ' Changing precedes the write so the original value is captured. Changed follows so
            ' the property is flagged modified.
            Me._FECHA = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "FECHA")
            Me.ReportPropertyChanged("FECHA")
        End Set
    End Property
    Private _FECHA As Global.System.Nullable(Of Global.System.DateTime)
    
    #End Region
    
    #Region "Navigation Properties"
    
    '''<summary>
    ''' No Metadoc Available
    '''</summary>
    <Global.System.Xml.Serialization.XmlIgnoreAttribute(),  _
     Global.System.Xml.Serialization.SoapIgnoreAttribute(),  _
     Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("Model", "TIPOSDOCACTOSADMINPREP_FK1", "FICHEROS")>  _
    Public Property FICHEROS() As FICHEROS
        Get
            ' Reads Value of the reference for association Model.TIPOSDOCACTOSADMINPREP_FK1, role
            ' FICHEROS. The result is Nothing when the reference holds no related object.
            Return CType(Me,Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FICHEROS)("Model.TIPOSDOCACTOSADMINPREP_FK1", "FICHEROS").Value
        End Get
        Set
            ' Setting Value replaces or, with Nothing, removes the related FICHEROS through the
            ' relationship manager.
            CType(Me,Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FICHEROS)("Model.TIPOSDOCACTOSADMINPREP_FK1", "FICHEROS").Value = value
        End Set
    End Property
    
    '''<summary>
    ''' No Metadoc Available
    '''</summary>
    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property FICHEROSReference() As Global.System.Data.Entity.Core.Objects.DataClasses.EntityReference(Of FICHEROS)
        Get
            ' Returns the EntityReference itself. The association and role strings must match
            ' those used by the FICHEROS property.
            Return CType(Me,Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FICHEROS)("Model.TIPOSDOCACTOSADMINPREP_FK1", "FICHEROS")
        End Get
        Set
            ' A Nothing value is ignored, keeping the existing reference.
            If (Not (value) Is Nothing) Then
                CType(Me,Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of FICHEROS)("Model.TIPOSDOCACTOSADMINPREP_FK1", "FICHEROS", value)
            End If
        End Set
    End Property
    
    '''<summary>
    ''' No Metadoc Available
    '''</summary>
    <Global.System.Xml.Serialization.XmlIgnoreAttribute(),  _
     Global.System.Xml.Serialization.SoapIgnoreAttribute(),  _
     Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("Model", "TIPOSDOCACTOSADMINPREP_FK2", "PERSONAS")>  _
    Public Property PERSONAS() As PERSONAS
        Get
            ' Uses a second association, Model.TIPOSDOCACTOSADMINPREP_FK2, so this PERSONAS
            ' reference is tracked separately from the FICHEROS reference above. It returns
            ' Nothing when no related PERSONAS is held.
            Return CType(Me,Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERSONAS)("Model.TIPOSDOCACTOSADMINPREP_FK2", "PERSONAS").Value
        End Get
        Set
            ' Assigning Nothing clears the relationship. Any other value replaces it.
            CType(Me,Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERSONAS)("Model.TIPOSDOCACTOSADMINPREP_FK2", "PERSONAS").Value = value
        End Set
    End Property
    
    '''<summary>
    ''' No Metadoc Available
    '''</summary>
    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property PERSONASReference() As Global.System.Data.Entity.Core.Objects.DataClasses.EntityReference(Of PERSONAS)
        Get
            ' Returns the reference object for FK2. It must use the same association and role
            ' strings as the PERSONAS property.
            Return CType(Me,Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PERSONAS)("Model.TIPOSDOCACTOSADMINPREP_FK2", "PERSONAS")
        End Get
        Set
            ' Nothing is skipped, so deserialization that supplies no reference leaves the current
            ' one in place.
            If (Not (value) Is Nothing) Then
                CType(Me,Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of PERSONAS)("Model.TIPOSDOCACTOSADMINPREP_FK2", "PERSONAS", value)
            End If
        End Set
    End Property
    
    #End Region
    
End Class
