' Exposes each association of a PERSONAS entity as a property that forwards to the Entity
' Framework relationship manager, which the entity gets through EntityObject. Most single-valued
' links have two properties. One reads or writes the related entity through the reference's Value,
' and a matching Reference property hands out the EntityReference itself. Many-valued links return
' an EntityCollection instead. No property keeps its own field, so every read and write goes to
' the state the relationship manager holds for this entity, keyed by relationship name and target
' role, and links that reach the same entity type through different relationships stay independent
' of one another.
Partial Public Class PERSONAS
    Inherits Global.System.Data.Entity.Core.Objects.DataClasses.EntityObject
    ''' <summary>
    ''' Hands out the EntityReference for relationship PERSONAS_FK_22 rather than the related
    ''' ENUMERACIONES row. Callers can use it to check IsLoaded, call Load or read EntityKey on that
    ''' link. DataMember includes it in data-contract serialization, and Browsable(False) hides it
    ''' from designers and property grids.
    ''' </summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute()> _
    <Global.System.ComponentModel.Browsable(False)> _
    Public Property ENUMERACIONES13Reference() As Global.System.Data.Entity.Core.Objects.DataClasses.EntityReference(Of ENUMERACIONES)
        Get
            ' The relationship name passed here is the model namespace plus the relationship,
            ' "Model." followed by "PERSONAS_FK_22", and "ENUMERACIONES" is the role at the far
            ' end. Both strings must name a relationship and role defined in the conceptual model,
            ' so renaming either in the model means editing the literal here too.
            Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.PERSONAS_FK_22", "ENUMERACIONES")
        End Get
        Set(ByVal value As Global.System.Data.Entity.Core.Objects.DataClasses.EntityReference(Of ENUMERACIONES))
            ' A Nothing assignment is ignored, so the reference already held for PERSONAS_FK_22
            ' stays in place and the link is not cleared. Having a writable member is what lets
            ' data-contract deserialization assign the reference it rebuilt.
            If (Not (value) Is Nothing) Then
                ' Binds the supplied reference to this entity under PERSONAS_FK_22 and the
                ' ENUMERACIONES role. To change which ENUMERACIONES row is linked in ordinary
                ' code, set Value on the reference the getter returns rather than passing a new
                ' reference here.
                CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ENUMERACIONES)("Model.PERSONAS_FK_22", "ENUMERACIONES", value)
            End If
        End Set
    End Property
    ''' <summary>
    ''' Navigation property for relationship PERSONAS_FK_27. XmlIgnore and SoapIgnore keep the
    ''' related ENUMERACIONES object out of XML and SOAP output, while DataMember still lets
    ''' data-contract serialization carry it. The namespace, relationship and role given in the
    ''' attribute must match the strings used in the getter and setter.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlIgnoreAttribute(), _
     Global.System.Xml.Serialization.SoapIgnoreAttribute(), _
     Global.System.Runtime.Serialization.DataMemberAttribute(), _
     Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("Model", "PERSONAS_FK_27", "ENUMERACIONES")> _
    Public Property ENUMERACIONES14() As ENUMERACIONES
        Get
            ' Reads the single related ENUMERACIONES through the reference's Value. The result is
            ' Nothing when the reference holds no related entity, for example when the link is
            ' empty or the row has not been loaded.
            Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.PERSONAS_FK_27", "ENUMERACIONES").Value
        End Get
        Set(ByVal value As ENUMERACIONES)
            ' Assigning an ENUMERACIONES points PERSONAS_FK_27 at it, and assigning Nothing
            ' removes the link. ENUMERACIONES15 and ENUMERACIONES16 reach the same type through
            ' other relationships, so setting ENUMERACIONES14 to row A leaves those two exactly as
            ' they were.
            CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.PERSONAS_FK_27", "ENUMERACIONES").Value = value
        End Set
    End Property
    ''' <summary>
    ''' Gives the same PERSONAS_FK_27 link as ENUMERACIONES14, but as the EntityReference object.
    ''' This lets a caller load the related row explicitly or read its key without going through
    ''' Value.
    ''' </summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute()> _
    <Global.System.ComponentModel.Browsable(False)> _
    Public Property ENUMERACIONES14Reference() As Global.System.Data.Entity.Core.Objects.DataClasses.EntityReference(Of ENUMERACIONES)
        Get
            ' This getter and ENUMERACIONES14 ask the relationship manager with the same two
            ' strings, so both work on one reference, and a change made through either is seen by
            ' the other.
            Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.PERSONAS_FK_27", "ENUMERACIONES")
        End Get
        Set(ByVal value As Global.System.Data.Entity.Core.Objects.DataClasses.EntityReference(Of ENUMERACIONES))
            ' Same guard as ENUMERACIONES13Reference: Nothing keeps the current reference for
            ' PERSONAS_FK_27 rather than detaching it.
            If (Not (value) Is Nothing) Then
                CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ENUMERACIONES)("Model.PERSONAS_FK_27", "ENUMERACIONES", value)
            End If
        End Set
    End Property
    ''' <summary>
    ''' Second ENUMERACIONES link, relationship PERSONAS_FK_28. It ends at the same role name as
    ''' PERSONAS_FK_27 and PERSONAS_FK1, so only the relationship name tells the three apart in
    ''' every call below.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlIgnoreAttribute(), _
     Global.System.Xml.Serialization.SoapIgnoreAttribute(), _
     Global.System.Runtime.Serialization.DataMemberAttribute(), _
     Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("Model", "PERSONAS_FK_28", "ENUMERACIONES")> _
    Public Property ENUMERACIONES15() As ENUMERACIONES
        Get
            ' Returns Nothing when PERSONAS_FK_28 has no related ENUMERACIONES in the reference,
            ' independent of what ENUMERACIONES14 or ENUMERACIONES16 hold.
            Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.PERSONAS_FK_28", "ENUMERACIONES").Value
        End Get
        Set(ByVal value As ENUMERACIONES)
            ' Replaces the row linked through PERSONAS_FK_28 only. Assigning the same
            ' ENUMERACIONES that ENUMERACIONES14 holds is allowed, because the two relationships
            ' are tracked as separate links.
            CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.PERSONAS_FK_28", "ENUMERACIONES").Value = value
        End Set
    End Property
    ''' <summary>
    ''' Reference form of ENUMERACIONES15. Copying one of these blocks for a new link means changing
    ''' the relationship name in the getter and in the setter together, or the two would address
    ''' different links.
    ''' </summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute()> _
    <Global.System.ComponentModel.Browsable(False)> _
    Public Property ENUMERACIONES15Reference() As Global.System.Data.Entity.Core.Objects.DataClasses.EntityReference(Of ENUMERACIONES)
        Get
            ' Uses "Model.PERSONAS_FK_28", the same string as ENUMERACIONES15, so both properties
            ' share one EntityReference.
            Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.PERSONAS_FK_28", "ENUMERACIONES")
        End Get
        Set(ByVal value As Global.System.Data.Entity.Core.Objects.DataClasses.EntityReference(Of ENUMERACIONES))
            If (Not (value) Is Nothing) Then
                ' Binds a deserialized reference to PERSONAS_FK_28. A Nothing value never reaches
                ' this call because of the guard above.
                CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ENUMERACIONES)("Model.PERSONAS_FK_28", "ENUMERACIONES", value)
            End If
        End Set
    End Property
    ''' <summary>
    ''' Third ENUMERACIONES link, relationship PERSONAS_FK1. Its name follows a different pattern
    ''' from the PERSONAS_FK_nn relationships above, and the attribute must spell it exactly as the
    ''' model does.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlIgnoreAttribute(), _
     Global.System.Xml.Serialization.SoapIgnoreAttribute(), _
     Global.System.Runtime.Serialization.DataMemberAttribute(), _
     Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("Model", "PERSONAS_FK1", "ENUMERACIONES")> _
    Public Property ENUMERACIONES16() As ENUMERACIONES
        Get
            ' Reads the ENUMERACIONES at the far end of PERSONAS_FK1, or Nothing when the
            ' reference holds none.
            Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.PERSONAS_FK1", "ENUMERACIONES").Value
        End Get
        Set(ByVal value As ENUMERACIONES)
            ' Assigning Nothing clears PERSONAS_FK1 only. ENUMERACIONES14 and ENUMERACIONES15 keep
            ' their rows.
            CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.PERSONAS_FK1", "ENUMERACIONES").Value = value
        End Set
    End Property
    ''' <summary>
    ''' EntityReference for PERSONAS_FK1, hidden from designers like the other Reference properties.
    ''' </summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute()> _
    <Global.System.ComponentModel.Browsable(False)> _
    Public Property ENUMERACIONES16Reference() As Global.System.Data.Entity.Core.Objects.DataClasses.EntityReference(Of ENUMERACIONES)
        Get
            Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.PERSONAS_FK1", "ENUMERACIONES")
        End Get
        Set(ByVal value As Global.System.Data.Entity.Core.Objects.DataClasses.EntityReference(Of ENUMERACIONES))
            ' Nothing is skipped, so deserializing a payload without this member leaves the
            ' reference already held for PERSONAS_FK1 untouched.
            If (Not (value) Is Nothing) Then
                CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ENUMERACIONES)("Model.PERSONAS_FK1", "ENUMERACIONES", value)
            End If
        End Set
    End Property
    ''' <summary>
    ''' Many-valued link over EXCEPCIONESINCIDENCIAS_FK1. The property returns an EntityCollection,
    ''' and adding or removing items on it creates or breaks the link between those rows and this
    ''' PERSONAS.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlIgnoreAttribute(), _
     Global.System.Xml.Serialization.SoapIgnoreAttribute(), _
     Global.System.Runtime.Serialization.DataMemberAttribute(), _
     Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("Model", "EXCEPCIONESINCIDENCIAS_FK1", "EXCEPCIONESINCIDENCIAS")> _
    Public Property EXCEPCIONESINCIDENCIAS() As Global.System.Data.Entity.Core.Objects.DataClasses.EntityCollection(Of EXCEPCIONESINCIDENCIAS)
        Get
            ' Returns the collection the relationship manager holds for this relationship, so
            ' callers change membership through Add, Remove or Clear on it rather than by
            ' replacing it. An empty collection can mean either that no rows are related or that
            ' they have not been loaded yet, and IsLoaded tells the two apart.
            Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of EXCEPCIONESINCIDENCIAS)("Model.EXCEPCIONESINCIDENCIAS_FK1", "EXCEPCIONESINCIDENCIAS")
        End Get
        Set(ByVal value As Global.System.Data.Entity.Core.Objects.DataClasses.EntityCollection(Of EXCEPCIONESINCIDENCIAS))
            ' A Nothing assignment is ignored and the existing collection stays bound to this
            ' entity.
            If (Not (value) Is Nothing) Then
                ' Binds a collection produced by deserialization to this relationship. In ordinary
                ' code, add rows to the collection the getter returns instead of assigning a new
                ' one here.
                CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of EXCEPCIONESINCIDENCIAS)("Model.EXCEPCIONESINCIDENCIAS_FK1", "EXCEPCIONESINCIDENCIAS", value)
            End If
        End Set
    End Property
    ''' <summary>
    ''' First of two EXCEPCIONESPERMISOS collections, over relationship EXCEPCIONESPERMISOS_FK_01.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlIgnoreAttribute(), _
     Global.System.Xml.Serialization.SoapIgnoreAttribute(), _
     Global.System.Runtime.Serialization.DataMemberAttribute(), _
     Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("Model", "EXCEPCIONESPERMISOS_FK_01", "EXCEPCIONESPERMISOS")> _
    Public Property EXCEPCIONESPERMISOS() As Global.System.Data.Entity.Core.Objects.DataClasses.EntityCollection(Of EXCEPCIONESPERMISOS)
        Get
            ' Holds only rows related through EXCEPCIONESPERMISOS_FK_01. A row whose FK_01 end is
            ' person P and whose FK_03 end is person Q appears in P.EXCEPCIONESPERMISOS and in
            ' Q.EXCEPCIONESPERMISOS1, but not in P.EXCEPCIONESPERMISOS1 unless P is also its FK_03
            ' end.
            Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of EXCEPCIONESPERMISOS)("Model.EXCEPCIONESPERMISOS_FK_01", "EXCEPCIONESPERMISOS")
        End Get
        Set(ByVal value As Global.System.Data.Entity.Core.Objects.DataClasses.EntityCollection(Of EXCEPCIONESPERMISOS))
            If (Not (value) Is Nothing) Then
                CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of EXCEPCIONESPERMISOS)("Model.EXCEPCIONESPERMISOS_FK_01", "EXCEPCIONESPERMISOS", value)
            End If
        End Set
    End Property
    ''' <summary>
    ''' Second EXCEPCIONESPERMISOS collection, over relationship EXCEPCIONESPERMISOS_FK_03. Adding a
    ''' row here sets its FK_03 end to this PERSONAS and does not touch its FK_01 end.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlIgnoreAttribute(), _
     Global.System.Xml.Serialization.SoapIgnoreAttribute(), _
     Global.System.Runtime.Serialization.DataMemberAttribute(), _
     Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("Model", "EXCEPCIONESPERMISOS_FK_03", "EXCEPCIONESPERMISOS")> _
    Public Property EXCEPCIONESPERMISOS1() As Global.System.Data.Entity.Core.Objects.DataClasses.EntityCollection(Of EXCEPCIONESPERMISOS)
        Get
            ' The relationship string differs from the one in EXCEPCIONESPERMISOS only in its
            ' suffix, which is the only thing keeping these two collections apart.
            Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of EXCEPCIONESPERMISOS)("Model.EXCEPCIONESPERMISOS_FK_03", "EXCEPCIONESPERMISOS")
        End Get
        Set(ByVal value As Global.System.Data.Entity.Core.Objects.DataClasses.EntityCollection(Of EXCEPCIONESPERMISOS))
            If (Not (value) Is Nothing) Then
                CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of EXCEPCIONESPERMISOS)("Model.EXCEPCIONESPERMISOS_FK_03", "EXCEPCIONESPERMISOS", value)
            End If
        End Set
    End Property
    ''' <summary>
    ''' Collection of EXPEDIENTESPERSONAS linked through EXPEDIENTESPERSONAS_FK_02.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlIgnoreAttribute(), _
     Global.System.Xml.Serialization.SoapIgnoreAttribute(), _
     Global.System.Runtime.Serialization.DataMemberAttribute(), _
     Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("Model", "EXPEDIENTESPERSONAS_FK_02", "EXPEDIENTESPERSONAS")> _
    Public Property EXPEDIENTESPERSONAS() As Global.System.Data.Entity.Core.Objects.DataClasses.EntityCollection(Of EXPEDIENTESPERSONAS)
        Get
            ' Removing a row from this collection breaks its link to this PERSONAS. What then
            ' happens to the row itself is decided by the model and the database, not here.
            Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of EXPEDIENTESPERSONAS)("Model.EXPEDIENTESPERSONAS_FK_02", "EXPEDIENTESPERSONAS")
        End Get
        Set(ByVal value As Global.System.Data.Entity.Core.Objects.DataClasses.EntityCollection(Of EXPEDIENTESPERSONAS))
            If (Not (value) Is Nothing) Then
                ' Deserialization path for the EXPEDIENTESPERSONAS_FK_02 collection, reached only
                ' with a non-Nothing value.
                CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of EXPEDIENTESPERSONAS)("Model.EXPEDIENTESPERSONAS_FK_02", "EXPEDIENTESPERSONAS", value)
            End If
        End Set
    End Property
    ''' <summary>
    ''' Collection of FAMILIA linked through FAMILIA_FK_02. The property name matches its element
    ''' type, so inside this class FAMILIA can mean either one depending on context.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlIgnoreAttribute(), _
     Global.System.Xml.Serialization.SoapIgnoreAttribute(), _
     Global.System.Runtime.Serialization.DataMemberAttribute(), _
     Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("Model", "FAMILIA_FK_02", "FAMILIA")> _
    Public Property FAMILIA() As Global.System.Data.Entity.Core.Objects.DataClasses.EntityCollection(Of FAMILIA)
        Get
            ' Like the other collection getters, this returns the EntityCollection kept by the
            ' relationship manager, so its contents reflect whatever has been loaded or added so
            ' far.
            Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FAMILIA)("Model.FAMILIA_FK_02", "FAMILIA")
        End Get
        Set(ByVal value As Global.System.Data.Entity.Core.Objects.DataClasses.EntityCollection(Of FAMILIA))
            If (Not (value) Is Nothing) Then
                CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FAMILIA)("Model.FAMILIA_FK_02", "FAMILIA", value)
            End If
        End Set
    End Property
    ''' <summary>
    ''' Single-valued link to FICHEROS through relationship PERSONAS_FK_13. Here the property name,
    ''' element type and role name are all the same word.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlIgnoreAttribute(), _
     Global.System.Xml.Serialization.SoapIgnoreAttribute(), _
     Global.System.Runtime.Serialization.DataMemberAttribute(), _
     Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("Model", "PERSONAS_FK_13", "FICHEROS")> _
    Public Property FICHEROS() As FICHEROS
        Get
            ' Nothing means no FICHEROS is held in the PERSONAS_FK_13 reference.
            Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FICHEROS)("Model.PERSONAS_FK_13", "FICHEROS").Value
        End Get
        Set(ByVal value As FICHEROS)
            ' Assigning a FICHEROS replaces any previous one on this link, because a reference
            ' holds at most one related entity. Assigning Nothing removes the link.
            CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FICHEROS)("Model.PERSONAS_FK_13", "FICHEROS").Value = value
        End Set
    End Property
    ''' <summary>
    ''' EntityReference for PERSONAS_FK_13, useful for explicit loading of the FICHEROS without
    ''' reading Value first.
    ''' </summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute()> _
    <Global.System.ComponentModel.Browsable(False)> _
    Public Property FICHEROSReference() As Global.System.Data.Entity.Core.Objects.DataClasses.EntityReference(Of FICHEROS)
        Get
            Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FICHEROS)("Model.PERSONAS_FK_13", "FICHEROS")
        End Get
        Set(ByVal value As Global.System.Data.Entity.Core.Objects.DataClasses.EntityReference(Of FICHEROS))
            ' Nothing is ignored, as in every Reference setter in this class.
            If (Not (value) Is Nothing) Then
                CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of FICHEROS)("Model.PERSONAS_FK_13", "FICHEROS", value)
            End If
        End Set
    End Property
    ''' <summary>
    ''' Collection of FORMACION linked through FORMACION_FK_1. This relationship has a single-digit
    ''' suffix with an underscore, unlike IDIOMAS_FK3 or HORASSINDICALES_FK1.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlIgnoreAttribute(), _
     Global.System.Xml.Serialization.SoapIgnoreAttribute(), _
     Global.System.Runtime.Serialization.DataMemberAttribute(), _
     Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("Model", "FORMACION_FK_1", "FORMACION")> _
    Public Property FORMACION() As Global.System.Data.Entity.Core.Objects.DataClasses.EntityCollection(Of FORMACION)
        Get
            ' Reading this property does not by itself bring rows from the database unless the
            ' context is set up to load them; call Load on the collection when its contents are
            ' needed and IsLoaded is False.
            Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FORMACION)("Model.FORMACION_FK_1", "FORMACION")
        End Get
        Set(ByVal value As Global.System.Data.Entity.Core.Objects.DataClasses.EntityCollection(Of FORMACION))
            If (Not (value) Is Nothing) Then
                CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FORMACION)("Model.FORMACION_FK_1", "FORMACION", value)
            End If
        End Set
    End Property
    ''' <summary>
    ''' Collection of HIJOS linked through HIJOS_FK_02.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlIgnoreAttribute(), _
     Global.System.Xml.Serialization.SoapIgnoreAttribute(), _
     Global.System.Runtime.Serialization.DataMemberAttribute(), _
     Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("Model", "HIJOS_FK_02", "HIJOS")> _
    Public Property HIJOS() As Global.System.Data.Entity.Core.Objects.DataClasses.EntityCollection(Of HIJOS)
        Get
            ' The role string "HIJOS" is the far end of HIJOS_FK_02, not this PERSONAS end.
            Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of HIJOS)("Model.HIJOS_FK_02", "HIJOS")
        End Get
        Set(ByVal value As Global.System.Data.Entity.Core.Objects.DataClasses.EntityCollection(Of HIJOS))
            If (Not (value) Is Nothing) Then
                CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of HIJOS)("Model.HIJOS_FK_02", "HIJOS", value)
            End If
        End Set
    End Property
    ''' <summary>
    ''' Collection of HISTORICOIRPF linked through HISTORICOIRPF_FK_01.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlIgnoreAttribute(), _
     Global.System.Xml.Serialization.SoapIgnoreAttribute(), _
     Global.System.Runtime.Serialization.DataMemberAttribute(), _
     Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("Model", "HISTORICOIRPF_FK_01", "HISTORICOIRPF")> _
    Public Property HISTORICOIRPF() As Global.System.Data.Entity.Core.Objects.DataClasses.EntityCollection(Of HISTORICOIRPF)
        Get
            ' Add on this collection links a HISTORICOIRPF to this PERSONAS; the same row cannot
            ' belong to two PERSONAS through this one relationship, so adding it here takes it off
            ' its previous owner's collection.
            Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of HISTORICOIRPF)("Model.HISTORICOIRPF_FK_01", "HISTORICOIRPF")
        End Get
        Set(ByVal value As Global.System.Data.Entity.Core.Objects.DataClasses.EntityCollection(Of HISTORICOIRPF))
            If (Not (value) Is Nothing) Then
                CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of HISTORICOIRPF)("Model.HISTORICOIRPF_FK_01", "HISTORICOIRPF", value)
            End If
        End Set
    End Property
    ''' <summary>
    ''' Collection of HORARIOSPERSONAS linked through HORARIOSPERSONAS_FK_04.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlIgnoreAttribute(), _
     Global.System.Xml.Serialization.SoapIgnoreAttribute(), _
     Global.System.Runtime.Serialization.DataMemberAttribute(), _
     Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("Model", "HORARIOSPERSONAS_FK_04", "HORARIOSPERSONAS")> _
    Public Property HORARIOSPERSONAS() As Global.System.Data.Entity.Core.Objects.DataClasses.EntityCollection(Of HORARIOSPERSONAS)
        Get
            ' Membership changes made here and in the related rows' own navigation back to
            ' PERSONAS, if they have one, are kept consistent by the relationship manager rather
            ' than by this class.
            Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of HORARIOSPERSONAS)("Model.HORARIOSPERSONAS_FK_04", "HORARIOSPERSONAS")
        End Get
        Set(ByVal value As Global.System.Data.Entity.Core.Objects.DataClasses.EntityCollection(Of HORARIOSPERSONAS))
            If (Not (value) Is Nothing) Then
                CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of HORARIOSPERSONAS)("Model.HORARIOSPERSONAS_FK_04", "HORARIOSPERSONAS", value)
            End If
        End Set
    End Property
    ''' <summary>
    ''' Collection of HORASEXTRAS linked through HORASEXTRAS_PERSONAS_FK1. Its relationship name
    ''' embeds both entity names, unlike most others in this class.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlIgnoreAttribute(), _
     Global.System.Xml.Serialization.SoapIgnoreAttribute(), _
     Global.System.Runtime.Serialization.DataMemberAttribute(), _
     Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("Model", "HORASEXTRAS_PERSONAS_FK1", "HORASEXTRAS")> _
    Public Property HORASEXTRAS() As Global.System.Data.Entity.Core.Objects.DataClasses.EntityCollection(Of HORASEXTRAS)
        Get
            ' The string must stay "Model.HORASEXTRAS_PERSONAS_FK1" to match the attribute above;
            ' a mismatch would make the attribute and the accessors describe different links.
            Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of HORASEXTRAS)("Model.HORASEXTRAS_PERSONAS_FK1", "HORASEXTRAS")
        End Get
        Set(ByVal value As Global.System.Data.Entity.Core.Objects.DataClasses.EntityCollection(Of HORASEXTRAS))
            If (Not (value) Is Nothing) Then
                CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of HORASEXTRAS)("Model.HORASEXTRAS_PERSONAS_FK1", "HORASEXTRAS", value)
            End If
        End Set
    End Property
    ''' <summary>
    ''' Collection of HORASMES linked through HORASMES_FK_02.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlIgnoreAttribute(), _
     Global.System.Xml.Serialization.SoapIgnoreAttribute(), _
     Global.System.Runtime.Serialization.DataMemberAttribute(), _
     Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("Model", "HORASMES_FK_02", "HORASMES")> _
    Public Property HORASMES() As Global.System.Data.Entity.Core.Objects.DataClasses.EntityCollection(Of HORASMES)
        Get
            ' Returns the same EntityCollection object for this relationship that the setter below
            ' may have initialized during deserialization.
            Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of HORASMES)("Model.HORASMES_FK_02", "HORASMES")
        End Get
        Set(ByVal value As Global.System.Data.Entity.Core.Objects.DataClasses.EntityCollection(Of HORASMES))
            If (Not (value) Is Nothing) Then
                CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of HORASMES)("Model.HORASMES_FK_02", "HORASMES", value)
            End If
        End Set
    End Property
    ''' <summary>
    ''' First HORASSINDICALES collection, over relationship HORASSINDICALES_FK1.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlIgnoreAttribute(), _
     Global.System.Xml.Serialization.SoapIgnoreAttribute(), _
     Global.System.Runtime.Serialization.DataMemberAttribute(), _
     Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("Model", "HORASSINDICALES_FK1", "HORASSINDICALES")> _
    Public Property HORASSINDICALES() As Global.System.Data.Entity.Core.Objects.DataClasses.EntityCollection(Of HORASSINDICALES)
        Get
            ' Holds only the rows whose HORASSINDICALES_FK1 end is this PERSONAS, regardless of
            ' their HORASSINDICALES_FK2 end.
            Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of HORASSINDICALES)("Model.HORASSINDICALES_FK1", "HORASSINDICALES")
        End Get
        Set(ByVal value As Global.System.Data.Entity.Core.Objects.DataClasses.EntityCollection(Of HORASSINDICALES))
            If (Not (value) Is Nothing) Then
                CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of HORASSINDICALES)("Model.HORASSINDICALES_FK1", "HORASSINDICALES", value)
            End If
        End Set
    End Property
    ''' <summary>
    ''' Second HORASSINDICALES collection, over relationship HORASSINDICALES_FK2. A row can sit in
    ''' HORASSINDICALES of one PERSONAS and in HORASSINDICALES1 of another, or of the same one if
    ''' both ends point here.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlIgnoreAttribute(), _
     Global.System.Xml.Serialization.SoapIgnoreAttribute(), _
     Global.System.Runtime.Serialization.DataMemberAttribute(), _
     Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("Model", "HORASSINDICALES_FK2", "HORASSINDICALES")> _
    Public Property HORASSINDICALES1() As Global.System.Data.Entity.Core.Objects.DataClasses.EntityCollection(Of HORASSINDICALES)
        Get
            ' Uses "HORASSINDICALES_FK2"; swapping the suffix with HORASSINDICALES would quietly
            ' exchange the meaning of the two properties.
            Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of HORASSINDICALES)("Model.HORASSINDICALES_FK2", "HORASSINDICALES")
        End Get
        Set(ByVal value As Global.System.Data.Entity.Core.Objects.DataClasses.EntityCollection(Of HORASSINDICALES))
            If (Not (value) Is Nothing) Then
                CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of HORASSINDICALES)("Model.HORASSINDICALES_FK2", "HORASSINDICALES", value)
            End If
        End Set
    End Property
    ''' <summary>
    ''' Collection of HUELGAS linked through HUELGAS_FK_01.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlIgnoreAttribute(), _
     Global.System.Xml.Serialization.SoapIgnoreAttribute(), _
     Global.System.Runtime.Serialization.DataMemberAttribute(), _
     Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("Model", "HUELGAS_FK_01", "HUELGAS")> _
    Public Property HUELGAS() As Global.System.Data.Entity.Core.Objects.DataClasses.EntityCollection(Of HUELGAS)
        Get
            ' The collection may be empty on a freshly created PERSONAS; it is still usable for
            ' Add before the entity is attached to a context.
            Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of HUELGAS)("Model.HUELGAS_FK_01", "HUELGAS")
        End Get
        Set(ByVal value As Global.System.Data.Entity.Core.Objects.DataClasses.EntityCollection(Of HUELGAS))
            If (Not (value) Is Nothing) Then
                CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of HUELGAS)("Model.HUELGAS_FK_01", "HUELGAS", value)
            End If
        End Set
    End Property
    ''' <summary>
    ''' Collection of IDIOMAS linked through IDIOMAS_FK3.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlIgnoreAttribute(), _
     Global.System.Xml.Serialization.SoapIgnoreAttribute(), _
     Global.System.Runtime.Serialization.DataMemberAttribute(), _
     Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("Model", "IDIOMAS_FK3", "IDIOMAS")> _
    Public Property IDIOMAS() As Global.System.Data.Entity.Core.Objects.DataClasses.EntityCollection(Of IDIOMAS)
        Get
            ' Like every getter here, this performs a lookup in the relationship manager on each
            ' call rather than reading a cached field, so keep a local variable when touching the
            ' collection several times in a loop.
            Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of IDIOMAS)("Model.IDIOMAS_FK3", "IDIOMAS")
        End Get
        Set(ByVal value As Global.System.Data.Entity.Core.Objects.DataClasses.EntityCollection(Of IDIOMAS))
            If (Not (value) Is Nothing) Then
                CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of IDIOMAS)("Model.IDIOMAS_FK3", "IDIOMAS", value)
            End If
        End Set
    End Property
    ''' <summary>
    ''' Collection of INCIDENCIAS linked through INCIDENCIAS_FK_04.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlIgnoreAttribute(), _
     Global.System.Xml.Serialization.SoapIgnoreAttribute(), _
     Global.System.Runtime.Serialization.DataMemberAttribute(), _
     Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("Model", "INCIDENCIAS_FK_04", "INCIDENCIAS")> _
    Public Property INCIDENCIAS() As Global.System.Data.Entity.Core.Objects.DataClasses.EntityCollection(Of INCIDENCIAS)
        Get
            ' Only rows related through INCIDENCIAS_FK_04 appear here. Rows tied to this PERSONAS
            ' by any other relationship do not.
            Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of INCIDENCIAS)("Model.INCIDENCIAS_FK_04", "INCIDENCIAS")
        End Get
        Set(ByVal value As Global.System.Data.Entity.Core.Objects.DataClasses.EntityCollection(Of INCIDENCIAS))
            If (Not (value) Is Nothing) Then
                CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of INCIDENCIAS)("Model.INCIDENCIAS_FK_04", "INCIDENCIAS", value)
            End If
        End Set
    End Property
    ''' <summary>
    ''' Collection of MAPEOSUSUARIOS linked through MAPEOSUSUARIOS_FK1.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlIgnoreAttribute(), _
     Global.System.Xml.Serialization.SoapIgnoreAttribute(), _
     Global.System.Runtime.Serialization.DataMemberAttribute(), _
     Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("Model", "MAPEOSUSUARIOS_FK1", "MAPEOSUSUARIOS")> _
    Public Property MAPEOSUSUARIOS() As Global.System.Data.Entity.Core.Objects.DataClasses.EntityCollection(Of MAPEOSUSUARIOS)
        Get
            ' Clearing this collection unlinks every loaded MAPEOSUSUARIOS from this PERSONAS.
            ' Rows that were never loaded are not affected by Clear.
            Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of MAPEOSUSUARIOS)("Model.MAPEOSUSUARIOS_FK1", "MAPEOSUSUARIOS")
        End Get
        Set(ByVal value As Global.System.Data.Entity.Core.Objects.DataClasses.EntityCollection(Of MAPEOSUSUARIOS))
            If (Not (value) Is Nothing) Then
                CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of MAPEOSUSUARIOS)("Model.MAPEOSUSUARIOS_FK1", "MAPEOSUSUARIOS", value)
            End If
        End Set
    End Property
    ''' <summary>
    ''' Collection of MATERNIDADES linked through MATERNIDADES_FK_01.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlIgnoreAttribute(), _
     Global.System.Xml.Serialization.SoapIgnoreAttribute(), _
     Global.System.Runtime.Serialization.DataMemberAttribute(), _
     Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("Model", "MATERNIDADES_FK_01", "MATERNIDADES")> _
    Public Property MATERNIDADES() As Global.System.Data.Entity.Core.Objects.DataClasses.EntityCollection(Of MATERNIDADES)
        Get
            ' Both the XmlIgnore attribute and the collection type mean this set is not written by
            ' the XmlSerializer, only by data-contract serialization.
            Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of MATERNIDADES)("Model.MATERNIDADES_FK_01", "MATERNIDADES")
        End Get
        Set(ByVal value As Global.System.Data.Entity.Core.Objects.DataClasses.EntityCollection(Of MATERNIDADES))
            If (Not (value) Is Nothing) Then
                CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of MATERNIDADES)("Model.MATERNIDADES_FK_01", "MATERNIDADES", value)
            End If
        End Set
    End Property
    ''' <summary>
    ''' First MUNICIPIOS link, relationship PERSONAS_FK_14. MUNICIPIOS1 targets the same type
    ''' through PERSONAS_FK_17, and the two are set independently.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlIgnoreAttribute(), _
     Global.System.Xml.Serialization.SoapIgnoreAttribute(), _
     Global.System.Runtime.Serialization.DataMemberAttribute(), _
     Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("Model", "PERSONAS_FK_14", "MUNICIPIOS")> _
    Public Property MUNICIPIOS() As MUNICIPIOS
        Get
            ' Reads the MUNICIPIOS held for PERSONAS_FK_14, or Nothing when there is none.
            Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of MUNICIPIOS)("Model.PERSONAS_FK_14", "MUNICIPIOS").Value
        End Get
        Set(ByVal value As MUNICIPIOS)
            ' Setting row M here and leaving MUNICIPIOS1 alone gives MUNICIPIOS = M and
            ' MUNICIPIOS1 unchanged; both may also hold the same row.
            CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of MUNICIPIOS)("Model.PERSONAS_FK_14", "MUNICIPIOS").Value = value
        End Set
    End Property
    ''' <summary>
    ''' EntityReference for PERSONAS_FK_14, paired with MUNICIPIOS.
    ''' </summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute()> _
    <Global.System.ComponentModel.Browsable(False)> _
    Public Property MUNICIPIOSReference() As Global.System.Data.Entity.Core.Objects.DataClasses.EntityReference(Of MUNICIPIOS)
        Get
            Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of MUNICIPIOS)("Model.PERSONAS_FK_14", "MUNICIPIOS")
        End Get
        Set(ByVal value As Global.System.Data.Entity.Core.Objects.DataClasses.EntityReference(Of MUNICIPIOS))
            ' Nothing keeps the existing PERSONAS_FK_14 reference in place.
            If (Not (value) Is Nothing) Then
                CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of MUNICIPIOS)("Model.PERSONAS_FK_14", "MUNICIPIOS", value)
            End If
        End Set
    End Property
    ''' <summary>
    ''' Second MUNICIPIOS link, relationship PERSONAS_FK_17. The trailing 1 in the property name
    ''' distinguishes it from MUNICIPIOS and does not match the relationship number.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlIgnoreAttribute(), _
     Global.System.Xml.Serialization.SoapIgnoreAttribute(), _
     Global.System.Runtime.Serialization.DataMemberAttribute(), _
     Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("Model", "PERSONAS_FK_17", "MUNICIPIOS")> _
    Public Property MUNICIPIOS1() As MUNICIPIOS
        Get
            ' Reads through "Model.PERSONAS_FK_17" only; nothing in this getter consults
            ' PERSONAS_FK_14.
            Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of MUNICIPIOS)("Model.PERSONAS_FK_17", "MUNICIPIOS").Value
        End Get
        Set(ByVal value As MUNICIPIOS)
            ' Assigning Nothing removes only the PERSONAS_FK_17 link.
            CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of MUNICIPIOS)("Model.PERSONAS_FK_17", "MUNICIPIOS").Value = value
        End Set
    End Property
    ''' <summary>
    ''' EntityReference for PERSONAS_FK_17, paired with MUNICIPIOS1.
    ''' </summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute()> _
    <Global.System.ComponentModel.Browsable(False)> _
    Public Property MUNICIPIOS1Reference() As Global.System.Data.Entity.Core.Objects.DataClasses.EntityReference(Of MUNICIPIOS)
        Get
            Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of MUNICIPIOS)("Model.PERSONAS_FK_17", "MUNICIPIOS")
        End Get
        Set(ByVal value As Global.System.Data.Entity.Core.Objects.DataClasses.EntityReference(Of MUNICIPIOS))
            If (Not (value) Is Nothing) Then
                ' Binds a deserialized reference to PERSONAS_FK_17 under the MUNICIPIOS role.
                CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of MUNICIPIOS)("Model.PERSONAS_FK_17", "MUNICIPIOS", value)
            End If
        End Set
    End Property
    ''' <summary>
    ''' First NIVEL link, relationship PERSONAS_FK_23. The property is NIVEL1 rather than NIVEL, and
    ''' NIVEL2 uses PERSONAS_FK_25.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlIgnoreAttribute(), _
     Global.System.Xml.Serialization.SoapIgnoreAttribute(), _
     Global.System.Runtime.Serialization.DataMemberAttribute(), _
     Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("Model", "PERSONAS_FK_23", "NIVEL")> _
    Public Property NIVEL1() As NIVEL
        Get
            ' Returns the NIVEL held for PERSONAS_FK_23, or Nothing when the reference holds none.
            Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of NIVEL)("Model.PERSONAS_FK_23", "NIVEL").Value
        End Get
        Set(ByVal value As NIVEL)
            ' Changes only PERSONAS_FK_23. Setting NIVEL1 to row N leaves NIVEL2 as it was, even
            ' if NIVEL2 also holds N.
            CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of NIVEL)("Model.PERSONAS_FK_23", "NIVEL").Value = value
        End Set
    End Property
    ''' <summary>
    ''' EntityReference for PERSONAS_FK_23, paired with NIVEL1.
    ''' </summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute()> _
    <Global.System.ComponentModel.Browsable(False)> _
    Public Property NIVEL1Reference() As Global.System.Data.Entity.Core.Objects.DataClasses.EntityReference(Of NIVEL)
        Get
            Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of NIVEL)("Model.PERSONAS_FK_23", "NIVEL")
        End Get
        Set(ByVal value As Global.System.Data.Entity.Core.Objects.DataClasses.EntityReference(Of NIVEL))
            ' Nothing is ignored here too, so a payload without this member leaves the
            ' PERSONAS_FK_23 reference as it was.
            If (Not (value) Is Nothing) Then
                CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of NIVEL)("Model.PERSONAS_FK_23", "NIVEL", value)
            End If
        End Set
    End Property
    ''' <summary>
    ''' Second NIVEL link, relationship PERSONAS_FK_25.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlIgnoreAttribute(), _
     Global.System.Xml.Serialization.SoapIgnoreAttribute(), _
     Global.System.Runtime.Serialization.DataMemberAttribute(), _
     Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("Model", "PERSONAS_FK_25", "NIVEL")> _
    Public Property NIVEL2() As NIVEL
        Get
            ' Reads through "Model.PERSONAS_FK_25"; keep this string identical to the one in
            ' NIVEL2Reference so both share one reference.
            Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of NIVEL)("Model.PERSONAS_FK_25", "NIVEL").Value
        End Get
        Set(ByVal value As NIVEL)
            ' Assigning Nothing clears PERSONAS_FK_25 without affecting NIVEL1.
            CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of NIVEL)("Model.PERSONAS_FK_25", "NIVEL").Value = value
        End Set
    End Property
    ''' <summary>
    ''' EntityReference for PERSONAS_FK_25, paired with NIVEL2.
    ''' </summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute()> _
    <Global.System.ComponentModel.Browsable(False)> _
    Public Property NIVEL2Reference() As Global.System.Data.Entity.Core.Objects.DataClasses.EntityReference(Of NIVEL)
        Get
            Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of NIVEL)("Model.PERSONAS_FK_25", "NIVEL")
        End Get
        Set(ByVal value As Global.System.Data.Entity.Core.Objects.DataClasses.EntityReference(Of NIVEL))
            If (Not (value) Is Nothing) Then
                ' Binds a deserialized reference to PERSONAS_FK_25 under the NIVEL role.
                CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of NIVEL)("Model.PERSONAS_FK_25", "NIVEL", value)
            End If
        End Set
    End Property
    ''' <summary>
    ''' Collection of NOMINATRABAJADORCABECERA linked through NOMINATRABAJADORCABECERA_FK_07.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlIgnoreAttribute(), _
     Global.System.Xml.Serialization.SoapIgnoreAttribute(), _
     Global.System.Runtime.Serialization.DataMemberAttribute(), _
     Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("Model", "NOMINATRABAJADORCABECERA_FK_07", "NOMINATRABAJADORCABECERA")> _
    Public Property NOMINATRABAJADORCABECERA() As Global.System.Data.Entity.Core.Objects.DataClasses.EntityCollection(Of NOMINATRABAJADORCABECERA)
        Get
            ' Holds only the rows related through NOMINATRABAJADORCABECERA_FK_07, and like the
            ' other collections here it shows only rows that have been loaded or added in memory.
            Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of NOMINATRABAJADORCABECERA)("Model.NOMINATRABAJADORCABECERA_FK_07", "NOMINATRABAJADORCABECERA")
        End Get
        Set(ByVal value As Global.System.Data.Entity.Core.Objects.DataClasses.EntityCollection(Of NOMINATRABAJADORCABECERA))
            ' A Nothing assignment leaves the existing NOMINATRABAJADORCABECERA collection bound
            ' to this entity.
            If (Not (value) Is Nothing) Then
                ' Binds a deserialized collection to NOMINATRABAJADORCABECERA_FK_07. In ordinary
                ' code, add rows to the collection the getter returns instead.
                CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of NOMINATRABAJADORCABECERA)("Model.NOMINATRABAJADORCABECERA_FK_07", "NOMINATRABAJADORCABECERA", value)
            End If
        End Set
    End Property
End Class
