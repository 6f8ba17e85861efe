Imports tsl5.Extensiones

''' <summary>
''' Entity Framework ObjectContext entity. Times are kept as Decimal tick counts in the _D columns;
''' the last region wraps each one as Nullable(Of TimeSpan), and the STRING properties wrap those
''' again as hour text. IsReference:=True makes the data-contract serializer keep shared references,
''' so a graph that refers back to this entity serializes it once.
''' </summary>
<System.Serializable()>
<System.Data.Entity.Core.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="Model", Name:="EXCEPCIONESHORARIOS")>
<System.Runtime.Serialization.DataContractAttribute(IsReference:=True)>
Public Class EXCEPCIONESHORARIOS
    Inherits System.Data.Entity.Core.Objects.DataClasses.EntityObject

#Region "Factory Method"

    ''' <summary>
    ''' Sets only the key and the fourteen non-nullable weekday flags. Dates, description, factors,
    ''' IDHORARIO and every tick column are left as Nothing. Values go through the property setters,
    ''' so each assignment raises its change events.
    ''' </summary>
    Public Shared Function CreateEXCEPCIONESHORARIOS(iDEXCEPCIONHORARIO As Integer, mAÑANALUNES As Boolean, mAÑANAMARTES As Boolean, mAÑANAMIERCOLES As Boolean, mAÑANAJUEVES As Boolean, mAÑANAVIERNES As Boolean, mAÑANASABADO As Boolean, mAÑANADOMINGO As Boolean, tARDELUNES As Boolean, tARDEMARTES As Boolean, tARDEMIERCOLES As Boolean, tARDEJUEVES As Boolean, tARDEVIERNES As Boolean, tARDESABADO As Boolean, tARDEDOMINGO As Boolean) As EXCEPCIONESHORARIOS
        ' The new instance belongs to no context, so the change events raised by the assignments
        ' below reach no state manager yet. The caller still has to add or attach the returned
        ' object before it can be saved.
        Dim excepcion As EXCEPCIONESHORARIOS = New EXCEPCIONESHORARIOS
        ' The key is assigned first, while nothing tracks the entity. The field starts at 0, so
        ' passing 0 makes the key setter see no change and raise no events: 0 <> 0 is False, and
        ' the field simply stays 0.
        excepcion.IDEXCEPCIONHORARIO = iDEXCEPCIONHORARIO
        ' All fourteen flags are Boolean and passed by position, the seven MAÑANA flags first and
        ' then the seven TARDE flags. Swapping two arguments still compiles, so a call must follow
        ' the parameter list order exactly.
        excepcion.MAÑANALUNES = mAÑANALUNES
        excepcion.MAÑANAMARTES = mAÑANAMARTES
        excepcion.MAÑANAMIERCOLES = mAÑANAMIERCOLES
        excepcion.MAÑANAJUEVES = mAÑANAJUEVES
        excepcion.MAÑANAVIERNES = mAÑANAVIERNES
        excepcion.MAÑANASABADO = mAÑANASABADO
        excepcion.MAÑANADOMINGO = mAÑANADOMINGO
        ' The TARDE flags start here, in the same weekday order as the MAÑANA block above. If a
        ' parameter is added or moved, keep both blocks and the parameter list in step.
        excepcion.TARDELUNES = tARDELUNES
        excepcion.TARDEMARTES = tARDEMARTES
        excepcion.TARDEMIERCOLES = tARDEMIERCOLES
        excepcion.TARDEJUEVES = tARDEJUEVES
        excepcion.TARDEVIERNES = tARDEVIERNES
        excepcion.TARDESABADO = tARDESABADO
        excepcion.TARDEDOMINGO = tARDEDOMINGO
        ' HORARIOS is never set here, so the HORARIOS getter returns Nothing. AÑO returns "Sin
        ' Asignar" until FECHAINICIO is assigned, and every time and STRING property reads from an
        ' empty _D column.
        Return excepcion
    End Function

#End Region

#Region "Primitive Properties"

    ''' <summary>
    ''' This is the only member marked as EntityKeyProperty, so the entity key is this single
    ''' Integer. Two instances with the same value cannot both be attached to one context.
    ''' </summary>
    <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <System.Runtime.Serialization.DataMember()>
    Public Property IDEXCEPCIONHORARIO As Integer
        Get
            Return _IDEXCEPCIONHORARIO
        End Get
        Set(value As Integer)
            ' Only the key setter skips its events when the value is unchanged. Every other setter
            ' in this class raises the changing and changed events on each assignment, even with
            ' an equal value, so an equal value is still reported to the change tracker.
            If _IDEXCEPCIONHORARIO <> value Then
                ' The changing report must come before the field write and the changed report
                ' after it. The tracker is told before the write so it can keep the value about to
                ' be replaced; reordering the calls would record the wrong original.
                ReportPropertyChanging("IDEXCEPCIONHORARIO")
                ' This is the entity key. Entity Framework rejects changing the key of an entity
                ' it already tracks as persisted, so set it before the entity is attached.
                _IDEXCEPCIONHORARIO = System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "IDEXCEPCIONHORARIO")
                ' In a tracking context this marks the key as modified. The same call also raises
                ' PropertyChanged for any bindings.
                ReportPropertyChanged("IDEXCEPCIONHORARIO")
            End If
        End Set
    End Property
    ''' <summary>
    ''' Backing store for the key. A new instance holds 0 here until the factory or the setter
    ''' assigns a value.
    ''' </summary>
    Private _IDEXCEPCIONHORARIO As Integer

    ''' <summary>
    ''' Nothing is accepted. Assigning it does not go through the HORARIOS navigation property in
    ''' this class.
    ''' </summary>
    <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <System.Runtime.Serialization.DataMember()>
    Public Property IDHORARIO As System.Nullable(Of Integer)
        Get
            ' Returns only the stored id. Reading it never loads the related HORARIOS and needs no
            ' query.
            Return _IDHORARIO
        End Get
        Set(value As System.Nullable(Of Integer))
            ReportPropertyChanging("IDHORARIO")
            ' Both Nothing and any Integer pass straight through. Nothing in this class checks
            ' that the id matches an existing HORARIOS row.
            _IDHORARIO = System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "IDHORARIO")
            ReportPropertyChanged("IDHORARIO")
        End Set
    End Property
    ''' <summary>
    ''' Holds the foreign-key id read by IDHORARIO. It can have a value while the HORARIOS getter
    ''' returns Nothing, because that getter only sees a related entity that has been loaded or set.
    ''' </summary>
    Private _IDHORARIO As System.Nullable(Of Integer)

    ''' <summary>
    ''' Nothing is accepted and means no start date. These setters enforce no order between
    ''' FECHAINICIO and FECHAFIN.
    ''' </summary>
    <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <System.Runtime.Serialization.DataMember()>
    Public Property FECHAINICIO As System.Nullable(Of Date)
        Get
            ' Returns the stored date together with whatever time part it was given. No conversion
            ' between local and UTC time happens in this class.
            Return _FECHAINICIO
        End Get
        Set(value As System.Nullable(Of Date))
            ReportPropertyChanging("FECHAINICIO")
            ' The full Date, time part included, is stored as given. AÑO reads only its Year.
            _FECHAINICIO = System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "FECHAINICIO")
            ReportPropertyChanged("FECHAINICIO")
        End Set
    End Property
    Private _FECHAINICIO As System.Nullable(Of Date)

    ''' <summary>
    ''' Nothing is accepted. FECHAFIN plays no part in AÑO.
    ''' </summary>
    <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <System.Runtime.Serialization.DataMember()>
    Public Property FECHAFIN As System.Nullable(Of Date)
        Get
            Return _FECHAFIN
        End Get
        Set(value As System.Nullable(Of Date))
            ReportPropertyChanging("FECHAFIN")
            _FECHAFIN = System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "FECHAFIN")
            ReportPropertyChanged("FECHAFIN")
        End Set
    End Property
    Private _FECHAFIN As System.Nullable(Of Date)

    ''' <summary>
    ''' IsNullable:=True here must match the True passed to SetValidValue below, and the two have to
    ''' change together. With False, SetValidValue rejects Nothing by throwing a
    ''' ConstraintException.
    ''' </summary>
    <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <System.Runtime.Serialization.DataMember()>
    Public Property DESCRIPCION As String
        Get
            ' Returns Nothing when no description is stored. Visual Basic's & operator treats
            ' Nothing as an empty string, but calling a String method on the result throws
            ' NullReferenceException.
            Return _DESCRIPCION
        End Get
        Set(value As String)
            ReportPropertyChanging("DESCRIPCION")
            ' The True argument allows Nothing. The text is stored as given; no trimming or length
            ' check is done here.
            _DESCRIPCION = System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, True, "DESCRIPCION")
            ReportPropertyChanged("DESCRIPCION")
        End Set
    End Property
    Private _DESCRIPCION As String

    ''' <summary>
    ''' Nothing is accepted and is distinct from zero. No range is enforced on the factor in this
    ''' class.
    ''' </summary>
    <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <System.Runtime.Serialization.DataMember()>
    Public Property TRAMO1FACTOR As System.Nullable(Of Decimal)
        Get
            Return _TRAMO1FACTOR
        End Get
        Set(value As System.Nullable(Of Decimal))
            ReportPropertyChanging("TRAMO1FACTOR")
            ' The Decimal is kept exactly as assigned. Negative, zero and very large factors all
            ' pass this setter unchanged.
            _TRAMO1FACTOR = System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "TRAMO1FACTOR")
            ReportPropertyChanged("TRAMO1FACTOR")
        End Set
    End Property
    Private _TRAMO1FACTOR As System.Nullable(Of Decimal)

    ''' <summary>
    ''' Same rules as TRAMO1FACTOR: nullable and unchecked.
    ''' </summary>
    <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <System.Runtime.Serialization.DataMember()>
    Public Property TRAMO2FACTOR As System.Nullable(Of Decimal)
        Get
            Return _TRAMO2FACTOR
        End Get
        Set(value As System.Nullable(Of Decimal))
            ReportPropertyChanging("TRAMO2FACTOR")
            ' Set independently of TRAMO1FACTOR, and assigning one never touches the other. The
            ' TRAMO2 start and end columns are likewise not tied to this factor by anything in
            ' this class.
            _TRAMO2FACTOR = System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "TRAMO2FACTOR")
            ReportPropertyChanged("TRAMO2FACTOR")
        End Set
    End Property
    Private _TRAMO2FACTOR As System.Nullable(Of Decimal)

    ''' <summary>
    ''' Mapped as non-nullable, so the column cannot hold NULL. A new instance starts at False
    ''' unless the factory or a setter assigns it; the other thirteen weekday flags follow the same
    ''' rule.
    ''' </summary>
    <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <System.Runtime.Serialization.DataMember()>
    Public Property MAÑANALUNES As Boolean
        Get
            Return _MAÑANALUNES
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("MAÑANALUNES")
            ' SetValidValue returns the Boolean unchanged. A flag cannot be Nothing, so unlike the
            ' time columns there is no empty state to tell apart from False.
            _MAÑANALUNES = System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "MAÑANALUNES")
            ReportPropertyChanged("MAÑANALUNES")
        End Set
    End Property
    Private _MAÑANALUNES As Boolean

    <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <System.Runtime.Serialization.DataMember()>
    Public Property MAÑANAMARTES As Boolean
        Get
            Return _MAÑANAMARTES
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("MAÑANAMARTES")
            _MAÑANAMARTES = System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "MAÑANAMARTES")
            ReportPropertyChanged("MAÑANAMARTES")
        End Set
    End Property
    Private _MAÑANAMARTES As Boolean

    <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <System.Runtime.Serialization.DataMember()>
    Public Property MAÑANAMIERCOLES As Boolean
        Get
            Return _MAÑANAMIERCOLES
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("MAÑANAMIERCOLES")
            _MAÑANAMIERCOLES = System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "MAÑANAMIERCOLES")
            ReportPropertyChanged("MAÑANAMIERCOLES")
        End Set
    End Property
    Private _MAÑANAMIERCOLES As Boolean

    <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <System.Runtime.Serialization.DataMember()>
    Public Property MAÑANAJUEVES As Boolean
        Get
            Return _MAÑANAJUEVES
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("MAÑANAJUEVES")
            _MAÑANAJUEVES = System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "MAÑANAJUEVES")
            ReportPropertyChanged("MAÑANAJUEVES")
        End Set
    End Property
    Private _MAÑANAJUEVES As Boolean

    <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <System.Runtime.Serialization.DataMember()>
    Public Property MAÑANAVIERNES As Boolean
        Get
            Return _MAÑANAVIERNES
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("MAÑANAVIERNES")
            _MAÑANAVIERNES = System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "MAÑANAVIERNES")
            ReportPropertyChanged("MAÑANAVIERNES")
        End Set
    End Property
    Private _MAÑANAVIERNES As Boolean

    <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <System.Runtime.Serialization.DataMember()>
    Public Property MAÑANASABADO As Boolean
        Get
            Return _MAÑANASABADO
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("MAÑANASABADO")
            _MAÑANASABADO = System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "MAÑANASABADO")
            ReportPropertyChanged("MAÑANASABADO")
        End Set
    End Property
    Private _MAÑANASABADO As Boolean

    <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <System.Runtime.Serialization.DataMember()>
    Public Property MAÑANADOMINGO As Boolean
        Get
            Return _MAÑANADOMINGO
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("MAÑANADOMINGO")
            _MAÑANADOMINGO = System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "MAÑANADOMINGO")
            ReportPropertyChanged("MAÑANADOMINGO")
        End Set
    End Property
    Private _MAÑANADOMINGO As Boolean

    ''' <summary>
    ''' This is the first of the seven TARDE flags, stored apart from the MAÑANA flags. A day can be
    ''' on for one half and off for the other, and no check links the two.
    ''' </summary>
    <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <System.Runtime.Serialization.DataMember()>
    Public Property TARDELUNES As Boolean
        Get
            Return _TARDELUNES
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("TARDELUNES")
            _TARDELUNES = System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "TARDELUNES")
            ReportPropertyChanged("TARDELUNES")
        End Set
    End Property
    Private _TARDELUNES As Boolean

    <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <System.Runtime.Serialization.DataMember()>
    Public Property TARDEMARTES As Boolean
        Get
            Return _TARDEMARTES
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("TARDEMARTES")
            _TARDEMARTES = System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "TARDEMARTES")
            ReportPropertyChanged("TARDEMARTES")
        End Set
    End Property
    Private _TARDEMARTES As Boolean

    <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <System.Runtime.Serialization.DataMember()>
    Public Property TARDEMIERCOLES As Boolean
        Get
            Return _TARDEMIERCOLES
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("TARDEMIERCOLES")
            _TARDEMIERCOLES = System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "TARDEMIERCOLES")
            ReportPropertyChanged("TARDEMIERCOLES")
        End Set
    End Property
    Private _TARDEMIERCOLES As Boolean

    <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <System.Runtime.Serialization.DataMember()>
    Public Property TARDEJUEVES As Boolean
        Get
            Return _TARDEJUEVES
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("TARDEJUEVES")
            _TARDEJUEVES = System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "TARDEJUEVES")
            ReportPropertyChanged("TARDEJUEVES")
        End Set
    End Property
    Private _TARDEJUEVES As Boolean

    <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <System.Runtime.Serialization.DataMember()>
    Public Property TARDEVIERNES As Boolean
        Get
            Return _TARDEVIERNES
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("TARDEVIERNES")
            _TARDEVIERNES = System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "TARDEVIERNES")
            ReportPropertyChanged("TARDEVIERNES")
        End Set
    End Property
    Private _TARDEVIERNES As Boolean

    <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <System.Runtime.Serialization.DataMember()>
    Public Property TARDESABADO As Boolean
        Get
            Return _TARDESABADO
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("TARDESABADO")
            _TARDESABADO = System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "TARDESABADO")
            ReportPropertyChanged("TARDESABADO")
        End Set
    End Property
    Private _TARDESABADO As Boolean

    <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <System.Runtime.Serialization.DataMember()>
    Public Property TARDEDOMINGO As Boolean
        Get
            Return _TARDEDOMINGO
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("TARDEDOMINGO")
            _TARDEDOMINGO = System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "TARDEDOMINGO")
            ReportPropertyChanged("TARDEDOMINGO")
        End Set
    End Property
    Private _TARDEDOMINGO As Boolean

    ''' <summary>
    ''' Tick count behind POSIBLEINICIOMAÑANA. Decimal is only the column type; the TimeSpan setter
    ''' writes whole ticks, and anything fractional written here directly is rounded when read back.
    ''' </summary>
    <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <System.Runtime.Serialization.DataMember()>
    Public Property POSIBLEINICIOMAÑANA_D As System.Nullable(Of Decimal)
        Get
            Return _POSIBLEINICIOMAÑANA_D
        End Get
        Set(value As System.Nullable(Of Decimal))
            ReportPropertyChanging("POSIBLEINICIOMAÑANA_D")
            ' Writing the Decimal directly skips the TimeSpan and text layers. Any value the
            ' Nullable holds is accepted here, including fractions and numbers outside the Long
            ' range that the TimeSpan getter cannot read back.
            _POSIBLEINICIOMAÑANA_D = System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "POSIBLEINICIOMAÑANA_D")
            ReportPropertyChanged("POSIBLEINICIOMAÑANA_D")
        End Set
    End Property
    Private _POSIBLEINICIOMAÑANA_D As System.Nullable(Of Decimal)

    <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <System.Runtime.Serialization.DataMember()>
    Public Property POSIBLEFINMAÑANA_D As System.Nullable(Of Decimal)
        Get
            ' Returns the raw ticks. LINQ to Entities filters and sorts on this column, and
            ' because the tick count grows with the time it encodes, ordering by ticks matches
            ' ordering by TimeSpan.
            Return _POSIBLEFINMAÑANA_D
        End Get
        Set(value As System.Nullable(Of Decimal))
            ReportPropertyChanging("POSIBLEFINMAÑANA_D")
            _POSIBLEFINMAÑANA_D = System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "POSIBLEFINMAÑANA_D")
            ReportPropertyChanged("POSIBLEFINMAÑANA_D")
        End Set
    End Property
    Private _POSIBLEFINMAÑANA_D As System.Nullable(Of Decimal)

    <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <System.Runtime.Serialization.DataMember()>
    Public Property HABITUALINICIOMAÑANA_D As System.Nullable(Of Decimal)
        Get
            ' An empty value here is what makes both HABITUALINICIOMAÑANA and
            ' HABITUALINICIOMAÑANASTRING empty as well.
            Return _HABITUALINICIOMAÑANA_D
        End Get
        Set(value As System.Nullable(Of Decimal))
            ReportPropertyChanging("HABITUALINICIOMAÑANA_D")
            _HABITUALINICIOMAÑANA_D = System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "HABITUALINICIOMAÑANA_D")
            ReportPropertyChanged("HABITUALINICIOMAÑANA_D")
        End Set
    End Property
    Private _HABITUALINICIOMAÑANA_D As System.Nullable(Of Decimal)

    <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <System.Runtime.Serialization.DataMember()>
    Public Property HABITUALFINMAÑANA_D As System.Nullable(Of Decimal)
        Get
            Return _HABITUALFINMAÑANA_D
        End Get
        Set(value As System.Nullable(Of Decimal))
            ReportPropertyChanging("HABITUALFINMAÑANA_D")
            ' Nothing is accepted because the column is nullable. No start-before-end check is
            ' made against HABITUALINICIOMAÑANA_D.
            _HABITUALFINMAÑANA_D = System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "HABITUALFINMAÑANA_D")
            ReportPropertyChanged("HABITUALFINMAÑANA_D")
        End Set
    End Property
    Private _HABITUALFINMAÑANA_D As System.Nullable(Of Decimal)

    <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <System.Runtime.Serialization.DataMember()>
    Public Property OBLIGADOINICIOMAÑANA_D As System.Nullable(Of Decimal)
        Get
            ' Stored independently of the POSIBLE and HABITUAL columns. Nothing here keeps any
            ' ordering among the three start times.
            Return _OBLIGADOINICIOMAÑANA_D
        End Get
        Set(value As System.Nullable(Of Decimal))
            ReportPropertyChanging("OBLIGADOINICIOMAÑANA_D")
            _OBLIGADOINICIOMAÑANA_D = System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "OBLIGADOINICIOMAÑANA_D")
            ReportPropertyChanged("OBLIGADOINICIOMAÑANA_D")
        End Set
    End Property
    Private _OBLIGADOINICIOMAÑANA_D As System.Nullable(Of Decimal)

    <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <System.Runtime.Serialization.DataMember()>
    Public Property OBLIGADOFINMAÑANA_D As System.Nullable(Of Decimal)
        Get
            Return _OBLIGADOFINMAÑANA_D
        End Get
        Set(value As System.Nullable(Of Decimal))
            ReportPropertyChanging("OBLIGADOFINMAÑANA_D")
            _OBLIGADOFINMAÑANA_D = System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "OBLIGADOFINMAÑANA_D")
            ReportPropertyChanged("OBLIGADOFINMAÑANA_D")
        End Set
    End Property
    Private _OBLIGADOFINMAÑANA_D As System.Nullable(Of Decimal)

    <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <System.Runtime.Serialization.DataMember()>
    Public Property POSIBLEINICIOTARDE_D As System.Nullable(Of Decimal)
        Get
            Return _POSIBLEINICIOTARDE_D
        End Get
        Set(value As System.Nullable(Of Decimal))
            ReportPropertyChanging("POSIBLEINICIOTARDE_D")
            ' The TARDE columns use the same tick scale as the MAÑANA ones. The split exists only
            ' in the names; nothing here limits a TARDE value to any part of the day.
            _POSIBLEINICIOTARDE_D = System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "POSIBLEINICIOTARDE_D")
            ReportPropertyChanged("POSIBLEINICIOTARDE_D")
        End Set
    End Property
    Private _POSIBLEINICIOTARDE_D As System.Nullable(Of Decimal)

    <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <System.Runtime.Serialization.DataMember()>
    Public Property POSIBLEFINTARDE_D As System.Nullable(Of Decimal)
        Get
            Return _POSIBLEFINTARDE_D
        End Get
        Set(value As System.Nullable(Of Decimal))
            ReportPropertyChanging("POSIBLEFINTARDE_D")
            _POSIBLEFINTARDE_D = System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "POSIBLEFINTARDE_D")
            ReportPropertyChanged("POSIBLEFINTARDE_D")
        End Set
    End Property
    Private _POSIBLEFINTARDE_D As System.Nullable(Of Decimal)

    <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <System.Runtime.Serialization.DataMember()>
    Public Property HABITUALINICIOTARDE_D As System.Nullable(Of Decimal)
        Get
            Return _HABITUALINICIOTARDE_D
        End Get
        Set(value As System.Nullable(Of Decimal))
            ReportPropertyChanging("HABITUALINICIOTARDE_D")
            _HABITUALINICIOTARDE_D = System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "HABITUALINICIOTARDE_D")
            ReportPropertyChanged("HABITUALINICIOTARDE_D")
        End Set
    End Property
    Private _HABITUALINICIOTARDE_D As System.Nullable(Of Decimal)

    <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <System.Runtime.Serialization.DataMember()>
    Public Property HABITUALFINTARDE_D As System.Nullable(Of Decimal)
        Get
            Return _HABITUALFINTARDE_D
        End Get
        Set(value As System.Nullable(Of Decimal))
            ReportPropertyChanging("HABITUALFINTARDE_D")
            _HABITUALFINTARDE_D = System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "HABITUALFINTARDE_D")
            ReportPropertyChanged("HABITUALFINTARDE_D")
        End Set
    End Property
    Private _HABITUALFINTARDE_D As System.Nullable(Of Decimal)

    <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <System.Runtime.Serialization.DataMember()>
    Public Property OBLIGADOINICIOTARDE_D As System.Nullable(Of Decimal)
        Get
            Return _OBLIGADOINICIOTARDE_D
        End Get
        Set(value As System.Nullable(Of Decimal))
            ReportPropertyChanging("OBLIGADOINICIOTARDE_D")
            ' The events are raised under the _D name only. A binding on OBLIGADOINICIOTARDE or
            ' OBLIGADOINICIOTARDESTRING is not told about a direct write here.
            _OBLIGADOINICIOTARDE_D = System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "OBLIGADOINICIOTARDE_D")
            ReportPropertyChanged("OBLIGADOINICIOTARDE_D")
        End Set
    End Property
    Private _OBLIGADOINICIOTARDE_D As System.Nullable(Of Decimal)

    <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <System.Runtime.Serialization.DataMember()>
    Public Property OBLIGADOFINTARDE_D As System.Nullable(Of Decimal)
        Get
            Return _OBLIGADOFINTARDE_D
        End Get
        Set(value As System.Nullable(Of Decimal))
            ReportPropertyChanging("OBLIGADOFINTARDE_D")
            _OBLIGADOFINTARDE_D = System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "OBLIGADOFINTARDE_D")
            ReportPropertyChanged("OBLIGADOFINTARDE_D")
        End Set
    End Property
    Private _OBLIGADOFINTARDE_D As System.Nullable(Of Decimal)

    ''' <summary>
    ''' Tick count behind TRAMO1INICIO, with the same encoding and rounding as the other _D columns.
    ''' </summary>
    <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <System.Runtime.Serialization.DataMember()>
    Public Property TRAMO1INICIO_D As System.Nullable(Of Decimal)
        Get
            Return _TRAMO1INICIO_D
        End Get
        Set(value As System.Nullable(Of Decimal))
            ReportPropertyChanging("TRAMO1INICIO_D")
            ' Direct writes keep whatever scale the caller uses, so a value meant as minutes or
            ' hours is still read as ticks. Only the TimeSpan setter guarantees the tick encoding.
            _TRAMO1INICIO_D = System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "TRAMO1INICIO_D")
            ReportPropertyChanged("TRAMO1INICIO_D")
        End Set
    End Property
    Private _TRAMO1INICIO_D As System.Nullable(Of Decimal)

    <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <System.Runtime.Serialization.DataMember()>
    Public Property TRAMO1FIN_D As System.Nullable(Of Decimal)
        Get
            Return _TRAMO1FIN_D
        End Get
        Set(value As System.Nullable(Of Decimal))
            ReportPropertyChanging("TRAMO1FIN_D")
            _TRAMO1FIN_D = System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "TRAMO1FIN_D")
            ReportPropertyChanged("TRAMO1FIN_D")
        End Set
    End Property
    Private _TRAMO1FIN_D As System.Nullable(Of Decimal)

    <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <System.Runtime.Serialization.DataMember()>
    Public Property TRAMO2INICIO_D As System.Nullable(Of Decimal)
        Get
            Return _TRAMO2INICIO_D
        End Get
        Set(value As System.Nullable(Of Decimal))
            ReportPropertyChanging("TRAMO2INICIO_D")
            _TRAMO2INICIO_D = System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "TRAMO2INICIO_D")
            ReportPropertyChanged("TRAMO2INICIO_D")
        End Set
    End Property
    Private _TRAMO2INICIO_D As System.Nullable(Of Decimal)

    <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <System.Runtime.Serialization.DataMember()>
    Public Property TRAMO2FIN_D As System.Nullable(Of Decimal)
        Get
            Return _TRAMO2FIN_D
        End Get
        Set(value As System.Nullable(Of Decimal))
            ReportPropertyChanging("TRAMO2FIN_D")
            _TRAMO2FIN_D = System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "TRAMO2FIN_D")
            ReportPropertyChanged("TRAMO2FIN_D")
        End Set
    End Property
    Private _TRAMO2FIN_D As System.Nullable(Of Decimal)

    ''' <summary>
    ''' Tick count behind HORASTRABAJOMAÑANA, with the same encoding as the time columns; 4 hours is
    ''' stored as 144000000000.
    ''' </summary>
    <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <System.Runtime.Serialization.DataMember()>
    Public Property HORASTRABAJOMAÑANA_D As System.Nullable(Of Decimal)
        Get
            ' Stored on its own. Nothing in this class computes it from the MAÑANA start and end
            ' columns, so it can differ from their difference.
            Return _HORASTRABAJOMAÑANA_D
        End Get
        Set(value As System.Nullable(Of Decimal))
            ReportPropertyChanging("HORASTRABAJOMAÑANA_D")
            _HORASTRABAJOMAÑANA_D = System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "HORASTRABAJOMAÑANA_D")
            ReportPropertyChanged("HORASTRABAJOMAÑANA_D")
        End Set
    End Property
    Private _HORASTRABAJOMAÑANA_D As System.Nullable(Of Decimal)

    <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <System.Runtime.Serialization.DataMember()>
    Public Property HORASTRABAJOTARDE_D As System.Nullable(Of Decimal)
        Get
            Return _HORASTRABAJOTARDE_D
        End Get
        Set(value As System.Nullable(Of Decimal))
            ReportPropertyChanging("HORASTRABAJOTARDE_D")
            ' Same independence for the TARDE hours. Eight hours would be 288000000000 here, so
            ' any sum of the two hours columns must be done in ticks or through the TimeSpan
            ' properties.
            _HORASTRABAJOTARDE_D = System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "HORASTRABAJOTARDE_D")
            ReportPropertyChanged("HORASTRABAJOTARDE_D")
        End Set
    End Property
    Private _HORASTRABAJOTARDE_D As System.Nullable(Of Decimal)

#End Region

#Region "Navigation Properties"

    ''' <summary>
    ''' XmlIgnore and SoapIgnore keep the related HORARIOS out of XML and SOAP serialization, while
    ''' DataMember keeps it in data-contract serialization. The getter returns Nothing when the
    ''' related entity has not been loaded or set.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnore(), System.Xml.Serialization.SoapIgnore()>
    <System.Runtime.Serialization.DataMember()>
    <System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("Model", "EXCEPCIONESHORARIOS_FK_01", "HORARIOS")>
    Public Property HORARIOS As HORARIOS
        Get
            ' The association name "Model.EXCEPCIONESHORARIOS_FK_01" and the role "HORARIOS" must
            ' match the model, or the lookup throws. The same pair is used in all three accessors
            ' below and must be changed together.
            Return CType(Me, System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of HORARIOS)("Model.EXCEPCIONESHORARIOS_FK_01", "HORARIOS").Value
        End Get
        Set(value As HORARIOS)
            ' Assigning an entity sets the related end, and assigning Nothing clears it. This
            ' differs from the HORARIOSReference setter, which ignores Nothing. The write does not
            ' go through IDHORARIO.
            CType(Me, System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of HORARIOS)("Model.EXCEPCIONESHORARIOS_FK_01", "HORARIOS").Value = value
        End Set
    End Property
    ''' <summary>
    ''' Exposes the EntityReference itself, for loading it or reading its key. Browsable(False)
    ''' hides it from property grids.
    ''' </summary>
    <System.ComponentModel.Browsable(False)>
    <System.Runtime.Serialization.DataMember()>
    Public Property HORARIOSReference As System.Data.Entity.Core.Objects.DataClasses.EntityReference(Of HORARIOS)
        Get
            ' Returns the EntityReference for this association. Calling Load on it fetches the
            ' related HORARIOS when the entity is attached to a context, and IsLoaded shows
            ' whether that has happened.
            Return CType(Me, System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of HORARIOS)("Model.EXCEPCIONESHORARIOS_FK_01", "HORARIOS")
        End Get
        Set(value As System.Data.Entity.Core.Objects.DataClasses.EntityReference(Of HORARIOS))
            ' Assigning Nothing is ignored and leaves the current reference in place.
            ' InitializeRelatedReference links a reference that was created apart from this
            ' entity, such as one deserialized with it.
            If value IsNot Nothing Then
                CType(Me, System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of HORARIOS)("Model.EXCEPCIONESHORARIOS_FK_01", "HORARIOS", value)
            End If
        End Set
    End Property

#End Region

    ''' <summary>
    ''' Computed on each read, with no EdmScalarProperty or DataMember attribute. It is therefore
    ''' not persisted, not carried by data-contract serialization, and not usable in LINQ to
    ''' Entities queries.
    ''' </summary>
    Public ReadOnly Property AÑO As String
        Get
            ' The year comes from FECHAINICIO only; FECHAFIN is not consulted. With no start date
            ' the text "Sin Asignar" is returned instead of a year. The FECHAINICIO setter raises
            ' no event for AÑO, so a binding to AÑO is not refreshed when the start date changes.
            Return If(FECHAINICIO.HasValue, FECHAINICIO.Value.Year.ToString, "Sin Asignar")
        End Get
    End Property

    ''' <summary>
    ''' Hour-text form of POSIBLEINICIOMAÑANA, formatted by TimeSpanAHoraString. Its change event is
    ''' raised only by this setter, so a binding to this text is not refreshed when
    ''' POSIBLEINICIOMAÑANA or POSIBLEINICIOMAÑANA_D is assigned directly. Every STRING property
    ''' below follows the same rule for its own pair.
    ''' </summary>
    Public Property POSIBLEINICIOMAÑANASTRING As String
        Get
            ' The read goes from the _D column to Nullable(Of TimeSpan) to text, with nothing
            ' cached. An empty Nullable is passed to TimeSpanAHoraString as it is, and that method
            ' decides what text it becomes. An out-of-range tick count throws in the TimeSpan
            ' getter before formatting is reached.
            Return POSIBLEINICIOMAÑANA.TimeSpanAHoraString
        End Get
        Set(value As String)
            ' The write goes string to Nullable(Of TimeSpan) to Decimal ticks. Assigning the _D
            ' property raises the change events for POSIBLEINICIOMAÑANA_D, and that is what the
            ' change tracker records; the string name is raised afterwards for bindings only. The
            ' TimeSpan property itself raises nothing. How an empty or malformed string is handled
            ' is up to HoraStringATimeSpan.
            POSIBLEINICIOMAÑANA = value.HoraStringATimeSpan
            ' If HoraStringATimeSpan throws on the input, the assignment above never runs and this
            ' event is not raised, so POSIBLEINICIOMAÑANA_D keeps its old value.
            OnPropertyChanged("POSIBLEINICIOMAÑANASTRING")
        End Set
    End Property

    Public Property POSIBLEFINMAÑANASTRING As String
        Get
            ' Computed from POSIBLEFINMAÑANA_D on every read, so it always reflects the current
            ' column. No event for this name is raised when the column changes by another path.
            Return POSIBLEFINMAÑANA.TimeSpanAHoraString
        End Get
        Set(value As String)
            ' If HoraStringATimeSpan returns an empty Nullable, the TimeSpan setter clears
            ' POSIBLEFINMAÑANA_D to NULL instead of storing zero ticks.
            POSIBLEFINMAÑANA = value.HoraStringATimeSpan
            OnPropertyChanged("POSIBLEFINMAÑANASTRING")
        End Set
    End Property

    Public Property HABITUALINICIOMAÑANASTRING As String
        Get
            Return HABITUALINICIOMAÑANA.TimeSpanAHoraString
        End Get
        Set(value As String)
            ' Text goes to ticks here and comes back through TimeSpanAHoraString. Whether the text
            ' read back equals the text written depends on those two conversions, not on this
            ' class.
            HABITUALINICIOMAÑANA = value.HoraStringATimeSpan
            OnPropertyChanged("HABITUALINICIOMAÑANASTRING")
        End Set
    End Property

    Public Property HABITUALFINMAÑANASTRING As String
        Get
            Return HABITUALFINMAÑANA.TimeSpanAHoraString
        End Get
        Set(value As String)
            HABITUALFINMAÑANA = value.HoraStringATimeSpan
            OnPropertyChanged("HABITUALFINMAÑANASTRING")
        End Set
    End Property

    Public Property OBLIGADOINICIOMAÑANASTRING As String
        Get
            Return OBLIGADOINICIOMAÑANA.TimeSpanAHoraString
        End Get
        Set(value As String)
            ' Same two-step path for the OBLIGADO start. A form editing the POSIBLE, HABITUAL and
            ' OBLIGADO texts is only notified under the name it actually edited.
            OBLIGADOINICIOMAÑANA = value.HoraStringATimeSpan
            OnPropertyChanged("OBLIGADOINICIOMAÑANASTRING")
        End Set
    End Property

    Public Property OBLIGADOFINMAÑANASTRING As String
        Get
            Return OBLIGADOFINMAÑANA.TimeSpanAHoraString
        End Get
        Set(value As String)
            OBLIGADOFINMAÑANA = value.HoraStringATimeSpan
            OnPropertyChanged("OBLIGADOFINMAÑANASTRING")
        End Set
    End Property

    Public Property POSIBLEINICIOTARDESTRING As String
        Get
            Return POSIBLEINICIOTARDE.TimeSpanAHoraString
        End Get
        Set(value As String)
            ' TARDE text is parsed exactly like the MAÑANA texts. No afternoon offset is added
            ' here; the ticks stored are whatever HoraStringATimeSpan returns.
            POSIBLEINICIOTARDE = value.HoraStringATimeSpan
            OnPropertyChanged("POSIBLEINICIOTARDESTRING")
        End Set
    End Property

    Public Property POSIBLEFINTARDESTRING As String
        Get
            Return POSIBLEFINTARDE.TimeSpanAHoraString
        End Get
        Set(value As String)
            POSIBLEFINTARDE = value.HoraStringATimeSpan
            OnPropertyChanged("POSIBLEFINTARDESTRING")
        End Set
    End Property

    Public Property HABITUALINICIOTARDESTRING As String
        Get
            Return HABITUALINICIOTARDE.TimeSpanAHoraString
        End Get
        Set(value As String)
            HABITUALINICIOTARDE = value.HoraStringATimeSpan
            OnPropertyChanged("HABITUALINICIOTARDESTRING")
        End Set
    End Property

    Public Property HABITUALFINTARDESTRING As String
        Get
            Return HABITUALFINTARDE.TimeSpanAHoraString
        End Get
        Set(value As String)
            HABITUALFINTARDE = value.HoraStringATimeSpan
            OnPropertyChanged("HABITUALFINTARDESTRING")
        End Set
    End Property

    Public Property OBLIGADOINICIOTARDESTRING As String
        Get
            Return OBLIGADOINICIOTARDE.TimeSpanAHoraString
        End Get
        Set(value As String)
            OBLIGADOINICIOTARDE = value.HoraStringATimeSpan
            OnPropertyChanged("OBLIGADOINICIOTARDESTRING")
        End Set
    End Property

    Public Property OBLIGADOFINTARDESTRING As String
        Get
            Return OBLIGADOFINTARDE.TimeSpanAHoraString
        End Get
        Set(value As String)
            ' Visual Basic allows an extension method to be called on Nothing. A Nothing value
            ' therefore reaches HoraStringATimeSpan, and the outcome depends on that method.
            OBLIGADOFINTARDE = value.HoraStringATimeSpan
            OnPropertyChanged("OBLIGADOFINTARDESTRING")
        End Set
    End Property

    ''' <summary>
    ''' Same pattern as POSIBLEINICIOMAÑANASTRING. A write reaches TRAMO1INICIO_D through
    ''' TRAMO1INICIO, and the text binding is told last.
    ''' </summary>
    Public Property TRAMO1INICIOSTRING As String
        Get
            Return TRAMO1INICIO.TimeSpanAHoraString
        End Get
        Set(value As String)
            TRAMO1INICIO = value.HoraStringATimeSpan
            OnPropertyChanged("TRAMO1INICIOSTRING")
        End Set
    End Property

    Public Property TRAMO1FINSTRING As String
        Get
            Return TRAMO1FIN.TimeSpanAHoraString
        End Get
        Set(value As String)
            TRAMO1FIN = value.HoraStringATimeSpan
            OnPropertyChanged("TRAMO1FINSTRING")
        End Set
    End Property

    Public Property TRAMO2INICIOSTRING As String
        Get
            Return TRAMO2INICIO.TimeSpanAHoraString
        End Get
        Set(value As String)
            TRAMO2INICIO = value.HoraStringATimeSpan
            OnPropertyChanged("TRAMO2INICIOSTRING")
        End Set
    End Property

    Public Property TRAMO2FINSTRING As String
        Get
            Return TRAMO2FIN.TimeSpanAHoraString
        End Get
        Set(value As String)
            TRAMO2FIN = value.HoraStringATimeSpan
            OnPropertyChanged("TRAMO2FINSTRING")
        End Set
    End Property

    ''' <summary>
    ''' Same pattern, over HORASTRABAJOMAÑANA. The text is produced by the same formatter as the
    ''' time-of-day fields.
    ''' </summary>
    Public Property HORASTRABAJOMAÑANASTRING As String
        Get
            ' A working-hours span is formatted like a time of day. A span of a day or more
            ' reaches TimeSpanAHoraString unchanged, and how it is shown is decided there.
            Return HORASTRABAJOMAÑANA.TimeSpanAHoraString
        End Get
        Set(value As String)
            HORASTRABAJOMAÑANA = value.HoraStringATimeSpan
            OnPropertyChanged("HORASTRABAJOMAÑANASTRING")
        End Set
    End Property

    Public Property HORASTRABAJOTARDESTRING As String
        Get
            Return HORASTRABAJOTARDE.TimeSpanAHoraString
        End Get
        Set(value As String)
            ' The hours text is parsed by the same HoraStringATimeSpan as the start and end texts,
            ' so the same input forms apply here.
            HORASTRABAJOTARDE = value.HoraStringATimeSpan
            OnPropertyChanged("HORASTRABAJOTARDESTRING")
        End Set
    End Property


#Region "Propiedades Implementadas"

    ''' <summary>
    ''' These TimeSpan properties have no EdmScalarProperty attribute, so Entity Framework does not
    ''' map or persist them and LINQ to Entities queries cannot use them; filter and sort on the
    ''' matching _D column. They also have no DataMember, so data-contract serialization carries
    ''' only the _D value.
    ''' </summary>
    Public Property POSIBLEINICIOMAÑANA As System.Nullable(Of TimeSpan)
        Get
            ' A NULL column comes back as an empty Nullable, not as TimeSpan.Zero. Zero ticks is a
            ' real value meaning 00:00 and stays distinct from NULL in both directions.
            If POSIBLEINICIOMAÑANA_D.HasValue Then
                ' CLng rounds any fractional Decimal to the nearest whole tick, with ties going to
                ' the even value. It throws OverflowException if the stored number lies outside
                ' the Long range. Values written through the setter below are always whole ticks,
                ' so they read back unchanged; 342000000000 ticks reads back as 09:30:00.
                Return New TimeSpan(CLng(POSIBLEINICIOMAÑANA_D.Value))
            Else
                ' Return Nothing from a Nullable(Of TimeSpan) property gives an empty value, not a
                ' zero span.
                Return Nothing
            End If
        End Get
        Set(ByVal value As System.Nullable(Of TimeSpan))
            If value.HasValue Then
                ' Every Long fits exactly in a Decimal, so the tick count is stored without loss.
                ' At 36000000000 ticks per hour, 09:30 becomes 342000000000 and 14:15 becomes
                ' 513000000000. Negative spans and spans longer than a day are stored as they are;
                ' nothing here limits the range.
                POSIBLEINICIOMAÑANA_D = New Decimal(value.Value.Ticks)
            Else
                ' Assigning Nothing clears the column to NULL rather than storing zero ticks.
                POSIBLEINICIOMAÑANA_D = Nothing
            End If
        End Set
    End Property

    ''' <summary>
    ''' Same tick encoding as POSIBLEINICIOMAÑANA, over POSIBLEFINMAÑANA_D.
    ''' </summary>
    Public Property POSIBLEFINMAÑANA As System.Nullable(Of TimeSpan)
        Get
            If POSIBLEFINMAÑANA_D.HasValue Then
                ' A stored 612000000000 reads back as 17:00:00.
                Return New TimeSpan(CLng(POSIBLEFINMAÑANA_D.Value))
            Else
                Return Nothing
            End If
        End Get
        Set(ByVal value As System.Nullable(Of TimeSpan))
            If value.HasValue Then
                ' The span's Ticks are written as they are; 13:45 becomes 495000000000.
                POSIBLEFINMAÑANA_D = New Decimal(value.Value.Ticks)
            Else
                POSIBLEFINMAÑANA_D = Nothing
            End If
        End Set
    End Property

    ''' <summary>
    ''' Same tick encoding, over HABITUALINICIOMAÑANA_D.
    ''' </summary>
    Public Property HABITUALINICIOMAÑANA As System.Nullable(Of TimeSpan)
        Get
            If HABITUALINICIOMAÑANA_D.HasValue Then
                ' A stored 288000000000 reads back as 08:00:00.
                Return New TimeSpan(CLng(HABITUALINICIOMAÑANA_D.Value))
            Else
                Return Nothing
            End If
        End Get
        Set(ByVal value As System.Nullable(Of TimeSpan))
            If value.HasValue Then
                HABITUALINICIOMAÑANA_D = New Decimal(value.Value.Ticks)
            Else
                HABITUALINICIOMAÑANA_D = Nothing
            End If
        End Set
    End Property

    Public Property HABITUALFINMAÑANA As System.Nullable(Of TimeSpan)
        Get
            If HABITUALFINMAÑANA_D.HasValue Then
                Return New TimeSpan(CLng(HABITUALFINMAÑANA_D.Value))
            Else
                Return Nothing
            End If
        End Get
        Set(ByVal value As System.Nullable(Of TimeSpan))
            If value.HasValue Then
                ' 13:00 is written as 468000000000.
                HABITUALFINMAÑANA_D = New Decimal(value.Value.Ticks)
            Else
                HABITUALFINMAÑANA_D = Nothing
            End If
        End Set
    End Property

    Public Property OBLIGADOINICIOMAÑANA As System.Nullable(Of TimeSpan)
        Get
            If OBLIGADOINICIOMAÑANA_D.HasValue Then
                ' A stored 360000000000 reads back as 10:00:00.
                Return New TimeSpan(CLng(OBLIGADOINICIOMAÑANA_D.Value))
            Else
                Return Nothing
            End If
        End Get
        Set(ByVal value As System.Nullable(Of TimeSpan))
            If value.HasValue Then
                OBLIGADOINICIOMAÑANA_D = New Decimal(value.Value.Ticks)
            Else
                OBLIGADOINICIOMAÑANA_D = Nothing
            End If
        End Set
    End Property

    Public Property OBLIGADOFINMAÑANA As System.Nullable(Of TimeSpan)
        Get
            If OBLIGADOFINMAÑANA_D.HasValue Then
                ' A directly written 450000000000.5 reads back as 450000000000 ticks, which is
                ' 12:30:00, because the tie rounds to the even neighbour. A stored 450000000001.5
                ' rounds up to 450000000002.
                Return New TimeSpan(CLng(OBLIGADOFINMAÑANA_D.Value))
            Else
                Return Nothing
            End If
        End Get
        Set(ByVal value As System.Nullable(Of TimeSpan))
            If value.HasValue Then
                OBLIGADOFINMAÑANA_D = New Decimal(value.Value.Ticks)
            Else
                OBLIGADOFINMAÑANA_D = Nothing
            End If
        End Set
    End Property

    ''' <summary>
    ''' Same tick encoding, over POSIBLEINICIOTARDE_D; 16:00 is stored as 576000000000.
    ''' </summary>
    Public Property POSIBLEINICIOTARDE As System.Nullable(Of TimeSpan)
        Get
            If POSIBLEINICIOTARDE_D.HasValue Then
                Return New TimeSpan(CLng(POSIBLEINICIOTARDE_D.Value))
            Else
                Return Nothing
            End If
        End Get
        Set(ByVal value As System.Nullable(Of TimeSpan))
            If value.HasValue Then
                POSIBLEINICIOTARDE_D = New Decimal(value.Value.Ticks)
            Else
                POSIBLEINICIOTARDE_D = Nothing
            End If
        End Set
    End Property

    Public Property POSIBLEFINTARDE As System.Nullable(Of TimeSpan)
        Get
            If POSIBLEFINTARDE_D.HasValue Then
                ' A stored 0 returns TimeSpan.Zero, 00:00:00, which is a real value. Only an empty
                ' column returns Nothing.
                Return New TimeSpan(CLng(POSIBLEFINTARDE_D.Value))
            Else
                Return Nothing
            End If
        End Get
        Set(ByVal value As System.Nullable(Of TimeSpan))
            If value.HasValue Then
                ' 20:00 is written as 720000000000.
                POSIBLEFINTARDE_D = New Decimal(value.Value.Ticks)
            Else
                POSIBLEFINTARDE_D = Nothing
            End If
        End Set
    End Property

    Public Property HABITUALINICIOTARDE As System.Nullable(Of TimeSpan)
        Get
            ' A stored 558000000000 reads back as 15:30:00.
            If HABITUALINICIOTARDE_D.HasValue Then
                Return New TimeSpan(CLng(HABITUALINICIOTARDE_D.Value))
            Else
                Return Nothing
            End If
        End Get
        Set(ByVal value As System.Nullable(Of TimeSpan))
            If value.HasValue Then
                HABITUALINICIOTARDE_D = New Decimal(value.Value.Ticks)
            Else
                HABITUALINICIOTARDE_D = Nothing
            End If
        End Set
    End Property

    Public Property HABITUALFINTARDE As System.Nullable(Of TimeSpan)
        Get
            If HABITUALFINTARDE_D.HasValue Then
                Return New TimeSpan(CLng(HABITUALFINTARDE_D.Value))
            Else
                Return Nothing
            End If
        End Get
        Set(ByVal value As System.Nullable(Of TimeSpan))
            If value.HasValue Then
                ' 19:00 is written as 684000000000.
                HABITUALFINTARDE_D = New Decimal(value.Value.Ticks)
            Else
                HABITUALFINTARDE_D = Nothing
            End If
        End Set
    End Property

    Public Property OBLIGADOINICIOTARDE As System.Nullable(Of TimeSpan)
        Get
            If OBLIGADOINICIOTARDE_D.HasValue Then
                ' A stored 594000000000 reads back as 16:30:00.
                Return New TimeSpan(CLng(OBLIGADOINICIOTARDE_D.Value))
            Else
                Return Nothing
            End If
        End Get
        Set(ByVal value As System.Nullable(Of TimeSpan))
            If value.HasValue Then
                OBLIGADOINICIOTARDE_D = New Decimal(value.Value.Ticks)
            Else
                OBLIGADOINICIOTARDE_D = Nothing
            End If
        End Set
    End Property

    Public Property OBLIGADOFINTARDE As System.Nullable(Of TimeSpan)
        Get
            If OBLIGADOFINTARDE_D.HasValue Then
                ' A value beyond the Long range can only be stored by writing OBLIGADOFINTARDE_D
                ' directly. CLng then throws OverflowException here, so reading
                ' OBLIGADOFINTARDESTRING throws as well.
                Return New TimeSpan(CLng(OBLIGADOFINTARDE_D.Value))
            Else
                Return Nothing
            End If
        End Get
        Set(ByVal value As System.Nullable(Of TimeSpan))
            If value.HasValue Then
                OBLIGADOFINTARDE_D = New Decimal(value.Value.Ticks)
            Else
                OBLIGADOFINTARDE_D = Nothing
            End If
        End Set
    End Property

    ''' <summary>
    ''' Same tick encoding, over TRAMO1INICIO_D. Nothing here checks that a start comes before its
    ''' end.
    ''' </summary>
    Public Property TRAMO1INICIO As System.Nullable(Of TimeSpan)
        Get
            ' If TRAMO1INICIO_D holds 9 from a direct write, this returns a span of 9 ticks, under
            ' one microsecond, not 9 hours.
            If TRAMO1INICIO_D.HasValue Then
                Return New TimeSpan(CLng(TRAMO1INICIO_D.Value))
            Else
                Return Nothing
            End If
        End Get
        Set(ByVal value As System.Nullable(Of TimeSpan))
            If value.HasValue Then
                ' 22:00 is written as 792000000000. A start of 22:00 with an end of 06:00 is
                ' stored exactly as given, even though the end's tick count is smaller.
                TRAMO1INICIO_D = New Decimal(value.Value.Ticks)
            Else
                TRAMO1INICIO_D = Nothing
            End If
        End Set
    End Property

    Public Property TRAMO1FIN As System.Nullable(Of TimeSpan)
        Get
            If TRAMO1FIN_D.HasValue Then
                Return New TimeSpan(CLng(TRAMO1FIN_D.Value))
            Else
                Return Nothing
            End If
        End Get
        Set(ByVal value As System.Nullable(Of TimeSpan))
            If value.HasValue Then
                ' A 30-hour span is written as 1080000000000 and reads back as 1.06:00:00; it is
                ' not wrapped round to 06:00.
                TRAMO1FIN_D = New Decimal(value.Value.Ticks)
            Else
                TRAMO1FIN_D = Nothing
            End If
        End Set
    End Property

    Public Property TRAMO2INICIO As System.Nullable(Of TimeSpan)
        Get
            If TRAMO2INICIO_D.HasValue Then
                Return New TimeSpan(CLng(TRAMO2INICIO_D.Value))
            Else
                Return Nothing
            End If
        End Get
        Set(ByVal value As System.Nullable(Of TimeSpan))
            If value.HasValue Then
                ' One minute past midnight is written as 600000000 ticks, since each minute is
                ' 600000000 ticks.
                TRAMO2INICIO_D = New Decimal(value.Value.Ticks)
            Else
                TRAMO2INICIO_D = Nothing
            End If
        End Set
    End Property

    Public Property TRAMO2FIN As System.Nullable(Of TimeSpan)
        Get
            If TRAMO2FIN_D.HasValue Then
                ' Each read builds a new TimeSpan from the column. Changing the returned value
                ' does not change TRAMO2FIN_D; only assigning the property does.
                Return New TimeSpan(CLng(TRAMO2FIN_D.Value))
            Else
                Return Nothing
            End If
        End Get
        Set(ByVal value As System.Nullable(Of TimeSpan))
            If value.HasValue Then
                ' A negative span such as minus one hour is written as -36000000000 and reads back
                ' as -01:00:00.
                TRAMO2FIN_D = New Decimal(value.Value.Ticks)
            Else
                TRAMO2FIN_D = Nothing
            End If
        End Set
    End Property

    ''' <summary>
    ''' Same tick encoding, over HORASTRABAJOMAÑANA_D. A span such as 3 hours 45 minutes reads back
    ''' from 135000000000 ticks.
    ''' </summary>
    Public Property HORASTRABAJOMAÑANA As System.Nullable(Of TimeSpan)
        Get
            If HORASTRABAJOMAÑANA_D.HasValue Then
                Return New TimeSpan(CLng(HORASTRABAJOMAÑANA_D.Value))
            Else
                Return Nothing
            End If
        End Get
        Set(ByVal value As System.Nullable(Of TimeSpan))
            If value.HasValue Then
                HORASTRABAJOMAÑANA_D = New Decimal(value.Value.Ticks)
            Else
                HORASTRABAJOMAÑANA_D = Nothing
            End If
        End Set
    End Property

    Public Property HORASTRABAJOTARDE As System.Nullable(Of TimeSpan)
        Get
            If HORASTRABAJOTARDE_D.HasValue Then
                ' A fractional Decimal written straight to HORASTRABAJOTARDE_D is rounded to a
                ' whole tick here. The TimeSpan can therefore differ from the stored number by up
                ' to half a tick.
                Return New TimeSpan(CLng(HORASTRABAJOTARDE_D.Value))
            Else
                Return Nothing
            End If
        End Get
        Set(ByVal value As System.Nullable(Of TimeSpan))
            If value.HasValue Then
                ' 4 hours 30 minutes is written as 162000000000. Assigning Nothing clears the
                ' column instead of storing zero.
                HORASTRABAJOTARDE_D = New Decimal(value.Value.Ticks)
            Else
                HORASTRABAJOTARDE_D = Nothing
            End If
        End Set
    End Property
#End Region

End Class
