' Gives each PERSONAS entity typed navigation properties to its related rows, all resolved through
' the Entity Framework relationship manager that the EntityObject base keeps for the entity.
' Collection properties return the EntityCollection for a one-to-many link. Each single-valued
' link comes as a pair: one property reads or writes the related entity itself, and a Reference
' property exposes the EntityReference used to load it or read its key. Every accessor finds its
' related end by a namespace-qualified association name plus a target role name, so those strings
' must match the model or the lookup fails at run time. No state is held here; the relationship
' manager owns the related ends, and the getters return what it tracks.
Imports System.ComponentModel
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization


Partial Public Class PERSONAS

    Inherits EntityObject

#Region "Propiedades de navegación"

    ''' <summary>
    ''' XmlIgnore and SoapIgnore make the XML and SOAP serializers skip the related CORREOS rows,
    ''' while DataMember still lets the data contract serializer carry them. The
    ''' EdmRelationshipNavigationProperty arguments ("Model", CORREOS_FK_03, CORREOS) must agree
    ''' with the "Model.CORREOS_FK_03" and "CORREOS" strings passed to the relationship manager
    ''' below.
    ''' </summary>
    <XmlIgnore()> _
    <SoapIgnore()> _
    <DataMember()> _
    <EdmRelationshipNavigationProperty("Model", "CORREOS_FK_03", "CORREOS")> _
    Public Property CORREOS() As EntityCollection(Of CORREOS)
        Get
            ' The cast is needed because EntityObject implements IEntityWithRelationships
            ' explicitly, so RelationshipManager is not reachable from Me directly. The collection
            ' comes back empty rather than Nothing when no rows are loaded, so callers add or
            ' remove CORREOS rows on it instead of replacing it.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of CORREOS)("Model.CORREOS_FK_03", "CORREOS")
        End Get
        Set(ByVal value As EntityCollection(Of CORREOS))
            ' A Nothing value is ignored, so assigning Nothing never clears the collection; to
            ' empty it, remove the items from the collection the getter returns.
            If value IsNot Nothing Then
                ' Because the property is a DataMember with a setter, this is how a data contract
                ' deserializer attaches the collection it rebuilt. InitializeRelatedCollection
                ' installs that collection as this entity's end of CORREOS_FK_03.
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of CORREOS)("Model.CORREOS_FK_03", "CORREOS", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Single-valued link to CUENTASCOTIZACIONPATRONAL through PERSONAS_FK_12. This property and
    ''' CUENTASCOTIZACIONPATRONALReference below address the same related end, so a value set
    ''' through one is seen through the other.
    ''' </summary>
    <XmlIgnore()> _
    <SoapIgnore()> _
    <DataMember()> _
    <EdmRelationshipNavigationProperty("Model", "PERSONAS_FK_12", "CUENTASCOTIZACIONPATRONAL")> _
    Public Property CUENTASCOTIZACIONPATRONAL() As CUENTASCOTIZACIONPATRONAL
        Get
            ' Value is Nothing when no row is linked, and also when the linked row has not been
            ' loaded yet. With lazy loading off, call CUENTASCOTIZACIONPATRONALReference.Load or
            ' include the navigation in the query first.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of CUENTASCOTIZACIONPATRONAL)("Model.PERSONAS_FK_12", "CUENTASCOTIZACIONPATRONAL").Value
        End Get
        Set(ByVal value As CUENTASCOTIZACIONPATRONAL)
            ' Assigning Value re-points the link. Assigning Nothing removes the link instead of
            ' being ignored, unlike the Reference setter below.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of CUENTASCOTIZACIONPATRONAL)("Model.PERSONAS_FK_12", "CUENTASCOTIZACIONPATRONAL").Value = value
        End Set
    End Property

    ''' <summary>
    ''' Browsable(False) hides the EntityReference from property grids and designers. DataMember
    ''' still lets the reference travel with data contract serialization alongside the entity.
    ''' </summary>
    <Browsable(False)>
    <DataMember()>
    Public Property CUENTASCOTIZACIONPATRONALReference() As EntityReference(Of CUENTASCOTIZACIONPATRONAL)
        Get
            ' Returns the EntityReference itself rather than its Value. It offers Load, IsLoaded
            ' and EntityKey, so callers can fetch the row on demand or tell an unloaded link apart
            ' from a missing one.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of CUENTASCOTIZACIONPATRONAL)("Model.PERSONAS_FK_12", "CUENTASCOTIZACIONPATRONAL")
        End Get
        Set(ByVal value As EntityReference(Of CUENTASCOTIZACIONPATRONAL))
            ' As with the collections, Nothing is ignored, so the reference already held by the
            ' relationship manager stays in place.
            If value IsNot Nothing Then
                ' InitializeRelatedReference installs the given reference as this entity's end of
                ' PERSONAS_FK_12. This is the path a data contract deserializer takes when it sets
                ' this DataMember.
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of CUENTASCOTIZACIONPATRONAL)("Model.PERSONAS_FK_12", "CUENTASCOTIZACIONPATRONAL", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Same entity-plus-Reference pattern for CUERPO through PERSONAS_FK_24. The strings in the
    ''' attribute and in all four accessors below must stay identical.
    ''' </summary>
    <XmlIgnore()> _
    <SoapIgnore()> _
    <DataMember()> _
    <EdmRelationshipNavigationProperty("Model", "PERSONAS_FK_24", "CUERPO")> _
    Public Property CUERPO() As CUERPO
        Get
            ' Returns Nothing until the CUERPO row is loaded or attached. Check
            ' CUERPOReference.IsLoaded when Nothing could mean either no link or a link not yet
            ' loaded.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of CUERPO)("Model.PERSONAS_FK_24", "CUERPO").Value
        End Get
        Set(ByVal value As CUERPO)
            ' Setting Nothing detaches the current CUERPO, and setting another instance swaps it.
            ' The relationship manager records the change, so it is saved with the owning context.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of CUERPO)("Model.PERSONAS_FK_24", "CUERPO").Value = value
        End Set
    End Property

    ''' <summary>
    ''' Hidden from designers but serialized. CUERPOReference.Load fetches the related row when the
    ''' entity is attached to a context.
    ''' </summary>
    <Browsable(False)>
    <DataMember()>
    Public Property CUERPOReference() As EntityReference(Of CUERPO)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of CUERPO)("Model.PERSONAS_FK_24", "CUERPO")
        End Get
        Set(ByVal value As EntityReference(Of CUERPO))
            ' Nothing is ignored here, so this setter cannot be used to clear the CUERPO link; set
            ' CUERPO to Nothing instead.
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of CUERPO)("Model.PERSONAS_FK_24", "CUERPO", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' One-to-many link through DEDUCCIONESRETENCIONESJU_FK_02. The association name and the role
    ''' name are spelled differently, and each must match the model exactly, so do not align one
    ''' with the other.
    ''' </summary>
    <XmlIgnore()> _
    <SoapIgnore()> _
    <DataMember()> _
    <EdmRelationshipNavigationProperty("Model", "DEDUCCIONESRETENCIONESJU_FK_02", "DEDUCCIONESRETENCIONESJUDICI")> _
    Public Property DEDUCCIONESRETENCIONESJUDICI() As EntityCollection(Of DEDUCCIONESRETENCIONESJUDICI)
        Get
            ' Enumerating the collection yields only the rows the context has loaded. Call Load on
            ' it, or include it in the query, to fetch the rest when lazy loading is off.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of DEDUCCIONESRETENCIONESJUDICI)("Model.DEDUCCIONESRETENCIONESJU_FK_02", "DEDUCCIONESRETENCIONESJUDICI")
        End Get
        Set(ByVal value As EntityCollection(Of DEDUCCIONESRETENCIONESJUDICI))
            ' Nothing is ignored; only a real collection replaces this end of the association.
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of DEDUCCIONESRETENCIONESJUDICI)("Model.DEDUCCIONESRETENCIONESJU_FK_02", "DEDUCCIONESRETENCIONESJUDICI", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' The association name DIASACOMPENSARPERSONAS_FK1 follows a different pattern from the other
    ''' association names and must be kept exactly as written.
    ''' </summary>
    <XmlIgnore()> _
    <SoapIgnore()> _
    <DataMember()> _
    <EdmRelationshipNavigationProperty("Model", "DIASACOMPENSARPERSONAS_FK1", "DIASACOMPENSARPERSONAS")> _
    Public Property DIASACOMPENSARPERSONAS() As EntityCollection(Of DIASACOMPENSARPERSONAS)
        Get
            ' Adding an entity to this collection makes this PERSONAS its end of
            ' DIASACOMPENSARPERSONAS_FK1, and removing it clears that end, because the
            ' relationship manager keeps both sides in step.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of DIASACOMPENSARPERSONAS)("Model.DIASACOMPENSARPERSONAS_FK1", "DIASACOMPENSARPERSONAS")
        End Get
        Set(ByVal value As EntityCollection(Of DIASACOMPENSARPERSONAS))
            ' Nothing is ignored here as in every collection setter in this class, so clearing the
            ' link means removing items rather than assigning Nothing.
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of DIASACOMPENSARPERSONAS)("Model.DIASACOMPENSARPERSONAS_FK1", "DIASACOMPENSARPERSONAS", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Collection of DIFERENCIAPAGODELEGADO rows through DIFERENCIAPAGODELEGADO_FK_01, excluded
    ''' from XML and SOAP output and included in data contract output like the other collections.
    ''' </summary>
    <XmlIgnore()> _
    <SoapIgnore()> _
    <DataMember()> _
    <EdmRelationshipNavigationProperty("Model", "DIFERENCIAPAGODELEGADO_FK_01", "DIFERENCIAPAGODELEGADO")> _
    Public Property DIFERENCIAPAGODELEGADO() As EntityCollection(Of DIFERENCIAPAGODELEGADO)
        Get
            ' IsLoaded on the returned collection tells whether Load has already filled it. A
            ' second Load is only needed to refresh from the database.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of DIFERENCIAPAGODELEGADO)("Model.DIFERENCIAPAGODELEGADO_FK_01", "DIFERENCIAPAGODELEGADO")
        End Get
        Set(ByVal value As EntityCollection(Of DIFERENCIAPAGODELEGADO))
            ' The deserialized collection arrives through this branch; any other caller passing
            ' Nothing has no effect.
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of DIFERENCIAPAGODELEGADO)("Model.DIFERENCIAPAGODELEGADO_FK_01", "DIFERENCIAPAGODELEGADO", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Collection of DIFERENCIATRIENIOS rows through DIFERENCIATRIENIOS_FK_01. The role name passed
    ''' below equals the entity type name, and both come from the model.
    ''' </summary>
    <XmlIgnore()> _
    <SoapIgnore()> _
    <DataMember()> _
    <EdmRelationshipNavigationProperty("Model", "DIFERENCIATRIENIOS_FK_01", "DIFERENCIATRIENIOS")> _
    Public Property DIFERENCIATRIENIOS() As EntityCollection(Of DIFERENCIATRIENIOS)
        Get
            ' Returns the tracked collection, so a change made to it is what the context saves; no
            ' copy is made here.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of DIFERENCIATRIENIOS)("Model.DIFERENCIATRIENIOS_FK_01", "DIFERENCIATRIENIOS")
        End Get
        Set(ByVal value As EntityCollection(Of DIFERENCIATRIENIOS))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of DIFERENCIATRIENIOS)("Model.DIFERENCIATRIENIOS_FK_01", "DIFERENCIATRIENIOS", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Collection of DIPUTADOS rows through DIPUTADOS_FK_01. The role string below must stay
    ''' identical to the third attribute argument.
    ''' </summary>
    <XmlIgnore()> _
    <SoapIgnore()> _
    <DataMember()> _
    <EdmRelationshipNavigationProperty("Model", "DIPUTADOS_FK_01", "DIPUTADOS")> _
    Public Property DIPUTADOS() As EntityCollection(Of DIPUTADOS)
        Get
            ' Adding a DIPUTADOS row that belongs to another PERSONAS moves it here, since each
            ' entity on the many side has a single PERSONAS end in a one-to-many link.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of DIPUTADOS)("Model.DIPUTADOS_FK_01", "DIPUTADOS")
        End Get
        Set(ByVal value As EntityCollection(Of DIPUTADOS))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of DIPUTADOS)("Model.DIPUTADOS_FK_01", "DIPUTADOS", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Collection of ENFERMEDADES rows through ENFERMEDADES_FK_02, handled exactly like the other
    ''' collections above.
    ''' </summary>
    <XmlIgnore()> _
    <SoapIgnore()> _
    <DataMember()> _
    <EdmRelationshipNavigationProperty("Model", "ENFERMEDADES_FK_02", "ENFERMEDADES")> _
    Public Property ENFERMEDADES() As EntityCollection(Of ENFERMEDADES)
        Get
            ' Returns an empty collection when nothing is loaded, so Count = 0 does not by itself
            ' mean the person has no ENFERMEDADES rows in the database.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ENFERMEDADES)("Model.ENFERMEDADES_FK_02", "ENFERMEDADES")
        End Get
        Set(ByVal value As EntityCollection(Of ENFERMEDADES))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ENFERMEDADES)("Model.ENFERMEDADES_FK_02", "ENFERMEDADES", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' The next fourteen single-valued properties all target ENUMERACIONES, each through a
    ''' different association. The role name is the same for all of them, so only the association
    ''' name tells them apart, and swapping those strings between properties would make one silently
    ''' read another's link.
    ''' </summary>
    <XmlIgnore()> _
    <SoapIgnore()> _
    <DataMember()> _
    <EdmRelationshipNavigationProperty("Model", "PERSONAS_FK_02", "ENUMERACIONES")> _
    Public Property ENUMERACIONES() As ENUMERACIONES
        Get
            ' ENUMERACIONES reads PERSONAS_FK_02 while ENUMERACIONES1 reads PERSONAS_FK_03, so one
            ' ENUMERACIONES row can sit behind both properties as two independent links.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.PERSONAS_FK_02", "ENUMERACIONES").Value
        End Get
        Set(ByVal value As ENUMERACIONES)
            ' Setting Nothing here clears only the PERSONAS_FK_02 link and leaves the other
            ' ENUMERACIONES links untouched.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.PERSONAS_FK_02", "ENUMERACIONES").Value = value
        End Set
    End Property

    ''' <summary>
    ''' Reference companion of ENUMERACIONES, bound to the same PERSONAS_FK_02 end.
    ''' </summary>
    <Browsable(False)>
    <DataMember()>
    Public Property ENUMERACIONESReference() As EntityReference(Of ENUMERACIONES)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.PERSONAS_FK_02", "ENUMERACIONES")
        End Get
        Set(ByVal value As EntityReference(Of ENUMERACIONES))
            ' Nothing is ignored, keeping the reference already held for PERSONAS_FK_02.
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ENUMERACIONES)("Model.PERSONAS_FK_02", "ENUMERACIONES", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' ENUMERACIONES1 is bound to PERSONAS_FK_03; its property number is one less than its
    ''' association number up to ENUMERACIONES8.
    ''' </summary>
    <XmlIgnore()> _
    <SoapIgnore()> _
    <DataMember()> _
    <EdmRelationshipNavigationProperty("Model", "PERSONAS_FK_03", "ENUMERACIONES")> _
    Public Property ENUMERACIONES1() As ENUMERACIONES
        Get
            ' Nothing until the related row for PERSONAS_FK_03 is loaded or attached;
            ' ENUMERACIONES1Reference.Load fetches it.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.PERSONAS_FK_03", "ENUMERACIONES").Value
        End Get
        Set(ByVal value As ENUMERACIONES)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.PERSONAS_FK_03", "ENUMERACIONES").Value = value
        End Set
    End Property

    ''' <summary>
    ''' Reference companion of ENUMERACIONES1 over PERSONAS_FK_03.
    ''' </summary>
    <Browsable(False)>
    <DataMember()>
    Public Property ENUMERACIONES1Reference() As EntityReference(Of ENUMERACIONES)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.PERSONAS_FK_03", "ENUMERACIONES")
        End Get
        Set(ByVal value As EntityReference(Of ENUMERACIONES))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ENUMERACIONES)("Model.PERSONAS_FK_03", "ENUMERACIONES", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' ENUMERACIONES2 is bound to PERSONAS_FK_04.
    ''' </summary>
    <XmlIgnore()> _
    <SoapIgnore()> _
    <DataMember()> _
    <EdmRelationshipNavigationProperty("Model", "PERSONAS_FK_04", "ENUMERACIONES")> _
    Public Property ENUMERACIONES2() As ENUMERACIONES
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.PERSONAS_FK_04", "ENUMERACIONES").Value
        End Get
        Set(ByVal value As ENUMERACIONES)
            ' Re-points or, with Nothing, removes the PERSONAS_FK_04 link.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.PERSONAS_FK_04", "ENUMERACIONES").Value = value
        End Set
    End Property

    ''' <summary>
    ''' Reference companion over PERSONAS_FK_04; its setter ignores Nothing like the others.
    ''' </summary>
    <Browsable(False)>
    <DataMember()>
    Public Property ENUMERACIONES2Reference() As EntityReference(Of ENUMERACIONES)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.PERSONAS_FK_04", "ENUMERACIONES")
        End Get
        Set(ByVal value As EntityReference(Of ENUMERACIONES))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ENUMERACIONES)("Model.PERSONAS_FK_04", "ENUMERACIONES", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' ENUMERACIONES3 is bound to PERSONAS_FK_05.
    ''' </summary>
    <XmlIgnore()> _
    <SoapIgnore()> _
    <DataMember()> _
    <EdmRelationshipNavigationProperty("Model", "PERSONAS_FK_05", "ENUMERACIONES")> _
    Public Property ENUMERACIONES3() As ENUMERACIONES
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.PERSONAS_FK_05", "ENUMERACIONES").Value
        End Get
        Set(ByVal value As ENUMERACIONES)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.PERSONAS_FK_05", "ENUMERACIONES").Value = value
        End Set
    End Property

    ''' <summary>
    ''' Reference companion over PERSONAS_FK_05.
    ''' </summary>
    <Browsable(False)>
    <DataMember()>
    Public Property ENUMERACIONES3Reference() As EntityReference(Of ENUMERACIONES)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.PERSONAS_FK_05", "ENUMERACIONES")
        End Get
        Set(ByVal value As EntityReference(Of ENUMERACIONES))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ENUMERACIONES)("Model.PERSONAS_FK_05", "ENUMERACIONES", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' ENUMERACIONES4 is bound to PERSONAS_FK_06.
    ''' </summary>
    <XmlIgnore()> _
    <SoapIgnore()> _
    <DataMember()> _
    <EdmRelationshipNavigationProperty("Model", "PERSONAS_FK_06", "ENUMERACIONES")> _
    Public Property ENUMERACIONES4() As ENUMERACIONES
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.PERSONAS_FK_06", "ENUMERACIONES").Value
        End Get
        Set(ByVal value As ENUMERACIONES)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.PERSONAS_FK_06", "ENUMERACIONES").Value = value
        End Set
    End Property

    ''' <summary>
    ''' Reference companion over PERSONAS_FK_06.
    ''' </summary>
    <Browsable(False)>
    <DataMember()>
    Public Property ENUMERACIONES4Reference() As EntityReference(Of ENUMERACIONES)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.PERSONAS_FK_06", "ENUMERACIONES")
        End Get
        Set(ByVal value As EntityReference(Of ENUMERACIONES))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ENUMERACIONES)("Model.PERSONAS_FK_06", "ENUMERACIONES", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' ENUMERACIONES5 is bound to PERSONAS_FK_07.
    ''' </summary>
    <XmlIgnore()> _
    <SoapIgnore()> _
    <DataMember()> _
    <EdmRelationshipNavigationProperty("Model", "PERSONAS_FK_07", "ENUMERACIONES")> _
    Public Property ENUMERACIONES5() As ENUMERACIONES
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.PERSONAS_FK_07", "ENUMERACIONES").Value
        End Get
        Set(ByVal value As ENUMERACIONES)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.PERSONAS_FK_07", "ENUMERACIONES").Value = value
        End Set
    End Property

    ''' <summary>
    ''' Reference companion over PERSONAS_FK_07.
    ''' </summary>
    <Browsable(False)>
    <DataMember()>
    Public Property ENUMERACIONES5Reference() As EntityReference(Of ENUMERACIONES)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.PERSONAS_FK_07", "ENUMERACIONES")
        End Get
        Set(ByVal value As EntityReference(Of ENUMERACIONES))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ENUMERACIONES)("Model.PERSONAS_FK_07", "ENUMERACIONES", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' ENUMERACIONES6 is bound to PERSONAS_FK_08.
    ''' </summary>
    <XmlIgnore()> _
    <SoapIgnore()> _
    <DataMember()> _
    <EdmRelationshipNavigationProperty("Model", "PERSONAS_FK_08", "ENUMERACIONES")> _
    Public Property ENUMERACIONES6() As ENUMERACIONES
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.PERSONAS_FK_08", "ENUMERACIONES").Value
        End Get
        Set(ByVal value As ENUMERACIONES)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.PERSONAS_FK_08", "ENUMERACIONES").Value = value
        End Set
    End Property

    ''' <summary>
    ''' Reference companion over PERSONAS_FK_08.
    ''' </summary>
    <Browsable(False)>
    <DataMember()>
    Public Property ENUMERACIONES6Reference() As EntityReference(Of ENUMERACIONES)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.PERSONAS_FK_08", "ENUMERACIONES")
        End Get
        Set(ByVal value As EntityReference(Of ENUMERACIONES))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ENUMERACIONES)("Model.PERSONAS_FK_08", "ENUMERACIONES", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' ENUMERACIONES7 is bound to PERSONAS_FK_09.
    ''' </summary>
    <XmlIgnore()> _
    <SoapIgnore()> _
    <DataMember()> _
    <EdmRelationshipNavigationProperty("Model", "PERSONAS_FK_09", "ENUMERACIONES")> _
    Public Property ENUMERACIONES7() As ENUMERACIONES
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.PERSONAS_FK_09", "ENUMERACIONES").Value
        End Get
        Set(ByVal value As ENUMERACIONES)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.PERSONAS_FK_09", "ENUMERACIONES").Value = value
        End Set
    End Property

    ''' <summary>
    ''' Reference companion over PERSONAS_FK_09.
    ''' </summary>
    <Browsable(False)>
    <DataMember()>
    Public Property ENUMERACIONES7Reference() As EntityReference(Of ENUMERACIONES)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.PERSONAS_FK_09", "ENUMERACIONES")
        End Get
        Set(ByVal value As EntityReference(Of ENUMERACIONES))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ENUMERACIONES)("Model.PERSONAS_FK_09", "ENUMERACIONES", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' ENUMERACIONES8 is bound to PERSONAS_FK_10, the last property whose number is one less than
    ''' its association number.
    ''' </summary>
    <XmlIgnore()> _
    <SoapIgnore()> _
    <DataMember()> _
    <EdmRelationshipNavigationProperty("Model", "PERSONAS_FK_10", "ENUMERACIONES")> _
    Public Property ENUMERACIONES8() As ENUMERACIONES
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.PERSONAS_FK_10", "ENUMERACIONES").Value
        End Get
        Set(ByVal value As ENUMERACIONES)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.PERSONAS_FK_10", "ENUMERACIONES").Value = value
        End Set
    End Property

    ''' <summary>
    ''' Reference companion over PERSONAS_FK_10.
    ''' </summary>
    <Browsable(False)>
    <DataMember()>
    Public Property ENUMERACIONES8Reference() As EntityReference(Of ENUMERACIONES)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.PERSONAS_FK_10", "ENUMERACIONES")
        End Get
        Set(ByVal value As EntityReference(Of ENUMERACIONES))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ENUMERACIONES)("Model.PERSONAS_FK_10", "ENUMERACIONES", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' From here the property number no longer follows the association number. ENUMERACIONES9 uses
    ''' PERSONAS_FK_16, not FK_11, so read the association from the attribute instead of deriving it
    ''' from the name.
    ''' </summary>
    <XmlIgnore()> _
    <SoapIgnore()> _
    <DataMember()> _
    <EdmRelationshipNavigationProperty("Model", "PERSONAS_FK_16", "ENUMERACIONES")> _
    Public Property ENUMERACIONES9() As ENUMERACIONES
        Get
            ' Reads the PERSONAS_FK_16 link; Nothing until that row is loaded or attached.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.PERSONAS_FK_16", "ENUMERACIONES").Value
        End Get
        Set(ByVal value As ENUMERACIONES)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.PERSONAS_FK_16", "ENUMERACIONES").Value = value
        End Set
    End Property

    ''' <summary>
    ''' Reference companion over PERSONAS_FK_16.
    ''' </summary>
    <Browsable(False)>
    <DataMember()>
    Public Property ENUMERACIONES9Reference() As EntityReference(Of ENUMERACIONES)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.PERSONAS_FK_16", "ENUMERACIONES")
        End Get
        Set(ByVal value As EntityReference(Of ENUMERACIONES))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ENUMERACIONES)("Model.PERSONAS_FK_16", "ENUMERACIONES", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' ENUMERACIONES10 is bound to PERSONAS_FK_18.
    ''' </summary>
    <XmlIgnore()> _
    <SoapIgnore()> _
    <DataMember()> _
    <EdmRelationshipNavigationProperty("Model", "PERSONAS_FK_18", "ENUMERACIONES")> _
    Public Property ENUMERACIONES10() As ENUMERACIONES
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.PERSONAS_FK_18", "ENUMERACIONES").Value
        End Get
        Set(ByVal value As ENUMERACIONES)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.PERSONAS_FK_18", "ENUMERACIONES").Value = value
        End Set
    End Property

    ''' <summary>
    ''' Reference companion over PERSONAS_FK_18.
    ''' </summary>
    <Browsable(False)>
    <DataMember()>
    Public Property ENUMERACIONES10Reference() As EntityReference(Of ENUMERACIONES)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.PERSONAS_FK_18", "ENUMERACIONES")
        End Get
        Set(ByVal value As EntityReference(Of ENUMERACIONES))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ENUMERACIONES)("Model.PERSONAS_FK_18", "ENUMERACIONES", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' ENUMERACIONES11 is bound to PERSONAS_FK_19.
    ''' </summary>
    <XmlIgnore()> _
    <SoapIgnore()> _
    <DataMember()> _
    <EdmRelationshipNavigationProperty("Model", "PERSONAS_FK_19", "ENUMERACIONES")> _
    Public Property ENUMERACIONES11() As ENUMERACIONES
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.PERSONAS_FK_19", "ENUMERACIONES").Value
        End Get
        Set(ByVal value As ENUMERACIONES)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.PERSONAS_FK_19", "ENUMERACIONES").Value = value
        End Set
    End Property

    ''' <summary>
    ''' Reference companion over PERSONAS_FK_19.
    ''' </summary>
    <Browsable(False)>
    <DataMember()>
    Public Property ENUMERACIONES11Reference() As EntityReference(Of ENUMERACIONES)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.PERSONAS_FK_19", "ENUMERACIONES")
        End Get
        Set(ByVal value As EntityReference(Of ENUMERACIONES))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ENUMERACIONES)("Model.PERSONAS_FK_19", "ENUMERACIONES", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' ENUMERACIONES12 is bound to PERSONAS_FK_21.
    ''' </summary>
    <XmlIgnore()> _
    <SoapIgnore()> _
    <DataMember()> _
    <EdmRelationshipNavigationProperty("Model", "PERSONAS_FK_21", "ENUMERACIONES")> _
    Public Property ENUMERACIONES12() As ENUMERACIONES
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.PERSONAS_FK_21", "ENUMERACIONES").Value
        End Get
        Set(ByVal value As ENUMERACIONES)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.PERSONAS_FK_21", "ENUMERACIONES").Value = value
        End Set
    End Property

    ''' <summary>
    ''' Reference companion over PERSONAS_FK_21.
    ''' </summary>
    <Browsable(False)>
    <DataMember()>
    Public Property ENUMERACIONES12Reference() As EntityReference(Of ENUMERACIONES)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.PERSONAS_FK_21", "ENUMERACIONES")
        End Get
        Set(ByVal value As EntityReference(Of ENUMERACIONES))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ENUMERACIONES)("Model.PERSONAS_FK_21", "ENUMERACIONES", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' ENUMERACIONES13 is bound to PERSONAS_FK_22.
    ''' </summary>
    <XmlIgnore()> _
    <SoapIgnore()> _
    <DataMember()> _
    <EdmRelationshipNavigationProperty("Model", "PERSONAS_FK_22", "ENUMERACIONES")> _
    Public Property ENUMERACIONES13() As ENUMERACIONES
        Get
            ' Reads the PERSONAS_FK_22 link; a Nothing result may mean the row is not loaded yet.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.PERSONAS_FK_22", "ENUMERACIONES").Value
        End Get
        Set(ByVal value As ENUMERACIONES)
            ' Assigning Nothing removes the PERSONAS_FK_22 link; any other value re-points it.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ENUMERACIONES)("Model.PERSONAS_FK_22", "ENUMERACIONES").Value = value
        End Set
    End Property

#End Region

End Class
