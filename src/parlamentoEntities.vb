' Wraps one entity-model context: a typed ObjectSet per entity set for queries, an AddTo method
' per set that queues an insert, and wrappers that run the RESET_SEQUENCE function imports with a
' nullable name and value. A shared constructor installs the data configuration once, before any
' instance exists, and each instance constructor turns on lazy loading. Each set property creates
' its ObjectSet on first read and caches it in a private field, while the AddTo methods reach the
' same sets by name without that cache. Friend properties hold values that other assembly code
' sets, and ObtieneIPCliente asks the store for the client address.
Imports System.Data.Entity.Core.Objects
Imports System.Data.Entity.Core.EntityClient

''' <summary>
''' Inherits the ObjectContext state manager, so every set, AddTo call and function wrapper on one
''' instance shares one identity map, one connection and one SaveChanges; an instance is a unit of
''' work and, being IDisposable, is disposed when that work is done.
''' </summary>
Public Class parlamentoEntities
    Inherits ObjectContext

    ''' <summary>
    ''' Each backing field stays Nothing until its property is first read; the constructors leave
    ''' these fields alone, so creating a context builds no ObjectSet, and a field whose property is
    ''' never read never gets one.
    ''' </summary>
    Private _ACTOSADMINPREP As ObjectSet(Of ACTOSADMINPREP)
    Private _ADSCRIPCION As ObjectSet(Of ADSCRIPCION)
    Private _ALTOS_CARGOS As ObjectSet(Of ALTOS_CARGOS)
    Private _AMORTIZACIONESPRESTAMOS As ObjectSet(Of AMORTIZACIONESPRESTAMOS)
    Private _APLICACION_PRESUPUESTARIA As ObjectSet(Of APLICACION_PRESUPUESTARIA)
    Private _ASCENDIENTES As ObjectSet(Of ASCENDIENTES)
    Private _ASCENDIENTESHISTORICOIRPF As ObjectSet(Of ASCENDIENTESHISTORICOIRPF)
    Private _ASIGNACIONTEMPORALCOBRADA As ObjectSet(Of ASIGNACIONTEMPORALCOBRADA)
    Private _ASISTENCIAS As ObjectSet(Of ASISTENCIAS)
    Private _ASISTENCIASSESIONES As ObjectSet(Of ASISTENCIASSESIONES)
    Private _AUTORIZACIONESGRUPOS As ObjectSet(Of AUTORIZACIONESGRUPOS)
    Private _AUTORIZACIONESUSUARIOS As ObjectSet(Of AUTORIZACIONESUSUARIOS)
    Private _BANCOS As ObjectSet(Of BANCOS)
    Private _BLOQUEOS As ObjectSet(Of BLOQUEOS)
    Private _CODIGOSPOSTALES As ObjectSet(Of CODIGOSPOSTALES)
    Private _COMARCAS As ObjectSet(Of COMARCAS)
    Private _COMPLEMENTONIVEL As ObjectSet(Of COMPLEMENTONIVEL)
    Private _COMPLEMENTOSCARRERA As ObjectSet(Of COMPLEMENTOSCARRERA)
    Private _CONCEPTOSGENERALES As ObjectSet(Of CONCEPTOSGENERALES)
    Private _CONCEPTOSPUESTOSDETRABAJO As ObjectSet(Of CONCEPTOSPUESTOSDETRABAJO)
    Private _CONCEPTOSTIPOSPUESTOSTRABAJO As ObjectSet(Of CONCEPTOSTIPOSPUESTOSTRABAJO)
    Private _CONEXIONES As ObjectSet(Of CONEXIONES)
    Private _CONEXIONESBD As ObjectSet(Of CONEXIONESBD)
    Private _CONSOLIDACION_GRADO As ObjectSet(Of CONSOLIDACION_GRADO)
    Private _CONTRATOS As ObjectSet(Of CONTRATOS)
    Private _CORREOS As ObjectSet(Of CORREOS)
    Private _CUENTASCORREO As ObjectSet(Of CUENTASCORREO)
    Private _CUENTASCOTIZACIONPATRONAL As ObjectSet(Of CUENTASCOTIZACIONPATRONAL)
    Private _CUERPO As ObjectSet(Of CUERPO)
    Private _CUMPLIMIENTO_TRIENIOS As ObjectSet(Of CUMPLIMIENTO_TRIENIOS)
    Private _CURSOS As ObjectSet(Of CURSOS)
    Private _DECLARACIONESDEVENGOS As ObjectSet(Of DECLARACIONESDEVENGOS)
    Private _DEDUCCIONESRETENCIONESJUDICI As ObjectSet(Of DEDUCCIONESRETENCIONESJUDICI)
    Private _DEPARTAMENTOSCH As ObjectSet(Of DEPARTAMENTOSCH)
    Private _DESGLOSETRIYCOMPLANTIGUEDAD As ObjectSet(Of DESGLOSETRIYCOMPLANTIGUEDAD)
    Private _DEVENGOS As ObjectSet(Of DEVENGOS)
    Private _DIASACOMPENSARPERSONAS As ObjectSet(Of DIASACOMPENSARPERSONAS)
    Private _DIASCOMPENSACION As ObjectSet(Of DIASCOMPENSACION)
    Private _DIFERENCIAPAGODELEGADO As ObjectSet(Of DIFERENCIAPAGODELEGADO)
    Private _DIFERENCIATRIENIOS As ObjectSet(Of DIFERENCIATRIENIOS)
    Private _DIPUTADOS As ObjectSet(Of DIPUTADOS)
    Private _DOTACION As ObjectSet(Of DOTACION)
    Private _ENFERMEDADES As ObjectSet(Of ENFERMEDADES)
    Private _ENLACES As ObjectSet(Of ENLACES)
    Private _ENUMERACIONES As ObjectSet(Of ENUMERACIONES)
    Private _ESPECIFICOS As ObjectSet(Of ESPECIFICOS)
    Private _ESTADOSASISTENCIA As ObjectSet(Of ESTADOSASISTENCIA)
    Private _EXCEPCIONESHORARIOS As ObjectSet(Of EXCEPCIONESHORARIOS)
    Private _EXCEPCIONESINCIDENCIAS As ObjectSet(Of EXCEPCIONESINCIDENCIAS)
    Private _EXCEPCIONESPERMISOS As ObjectSet(Of EXCEPCIONESPERMISOS)
    Private _EXPEDIENTESPERSONAS As ObjectSet(Of EXPEDIENTESPERSONAS)
    Private _FAMILIA As ObjectSet(Of FAMILIA)
    Private _FICHEROS As ObjectSet(Of FICHEROS)
    Private _FICHEROSCONFIGURACION As ObjectSet(Of FICHEROSCONFIGURACION)
    Private _FIESTAS As ObjectSet(Of FIESTAS)
    Private _FORMACION As ObjectSet(Of FORMACION)
    Private _FORMACIONIMPARTIDA As ObjectSet(Of FORMACIONIMPARTIDA)
    Private _GRUPO As ObjectSet(Of GRUPO)
    Private _GRUPO_ALTOCARGO As ObjectSet(Of GRUPO_ALTOCARGO)
    Private _GRUPOBD As ObjectSet(Of GRUPOBD)
    Private _GRUPOSENUMERACIONES As ObjectSet(Of GRUPOSENUMERACIONES)
    Private _GRUPOSINCIDENCIAS As ObjectSet(Of GRUPOSINCIDENCIAS)
    Private _GRUPOSMENUS As ObjectSet(Of GRUPOSMENUS)
    Private _GRUPOSUSUARIOS As ObjectSet(Of GRUPOSUSUARIOS)
    Private _HIJOS As ObjectSet(Of HIJOS)
    Private _HIJOSHISTORICOIRPF As ObjectSet(Of HIJOSHISTORICOIRPF)
    Private _HISTORICOIRPF As ObjectSet(Of HISTORICOIRPF)
    Private _HORARIOS As ObjectSet(Of HORARIOS)
    Private _HORARIOSCURSOS As ObjectSet(Of HORARIOSCURSOS)
    Private _HORARIOSPERSONAS As ObjectSet(Of HORARIOSPERSONAS)
    Private _HORASEXTRAS As ObjectSet(Of HORASEXTRAS)
    Private _HORASMES As ObjectSet(Of HORASMES)
    Private _HORASSINDICALES As ObjectSet(Of HORASSINDICALES)
    Private _HUELGAS As ObjectSet(Of HUELGAS)
    Private _IDIOMAS As ObjectSet(Of IDIOMAS)
    Private _INCIDENCIAS As ObjectSet(Of INCIDENCIAS)
    Private _INCIDENCIASCONTROLHORARIO As ObjectSet(Of INCIDENCIASCONTROLHORARIO)
    Private _LEGISLATURAS As ObjectSet(Of LEGISLATURAS)
    Private _LINEASVIDAADMINISTRATIVA As ObjectSet(Of LINEASVIDAADMINISTRATIVA)
    Private _LOGS As ObjectSet(Of LOGS)
    Private _MAPEOSUSUARIOS As ObjectSet(Of MAPEOSUSUARIOS)
    Private _MATERNIDADES As ObjectSet(Of MATERNIDADES)
    Private _MENUS As ObjectSet(Of MENUS)
    Private _MOTIVOS_ADMINISTRATIVOS As ObjectSet(Of MOTIVOS_ADMINISTRATIVOS)
    Private _MUNICIPIOS As ObjectSet(Of MUNICIPIOS)
    Private _NIVEL As ObjectSet(Of NIVEL)
    Private _NOMINAS As ObjectSet(Of NOMINAS)
    Private _NOMINATRABAJADORCABECERA As ObjectSet(Of NOMINATRABAJADORCABECERA)
    Private _NOMINATRABAJADORLINEA As ObjectSet(Of NOMINATRABAJADORLINEA)
    Private _NOMINATRABAJADORLINEADESGLOSE As ObjectSet(Of NOMINATRABAJADORLINEADESGLOSE)
    Private _NOMINATRABAJADORPAGOESPECIE As ObjectSet(Of NOMINATRABAJADORPAGOESPECIE)
    Private _OCUPACION As ObjectSet(Of OCUPACION)
    Private _OTRASRETRIBUCIONES As ObjectSet(Of OTRASRETRIBUCIONES)
    Private _PAGINASWEBINTRANET As ObjectSet(Of PAGINASWEBINTRANET)
    Private _PARTIDOSPOLITICOS As ObjectSet(Of PARTIDOSPOLITICOS)
    Private _PERCEPTORES As ObjectSet(Of PERCEPTORES)
    Private _PERIODOSSILTRA As ObjectSet(Of PERIODOSSILTRA)
    Private _PERMISOS As ObjectSet(Of PERMISOS)
    Private _PERMISOSSINRETRIBUCION As ObjectSet(Of PERMISOSSINRETRIBUCION)
    Private _PERSONAS As ObjectSet(Of PERSONAS)
    Private _PERSONASCURSOS As ObjectSet(Of PERSONASCURSOS)
    Private _PERSONASLEGISLATURAS As ObjectSet(Of PERSONASLEGISLATURAS)
    Private _PICADAS As ObjectSet(Of PICADAS)
    Private _PLANTILLAS As ObjectSet(Of PLANTILLAS)
    Private _POSIBLESESTADOSASISTENCIA As ObjectSet(Of POSIBLESESTADOSASISTENCIA)
    Private _PRESTAMOS As ObjectSet(Of PRESTAMOS)
    Private _PROCESOS As ObjectSet(Of PROCESOS)
    Private _PRODUCTIVIDAD As ObjectSet(Of PRODUCTIVIDAD)
    Private _PROFESORESCURSOS As ObjectSet(Of PROFESORESCURSOS)
    Private _PROVINCIAS As ObjectSet(Of PROVINCIAS)
    Private _PROVISION As ObjectSet(Of PROVISION)
    Private _PUESTOS As ObjectSet(Of PUESTOS)
    Private _PUESTOSTRABAJO As ObjectSet(Of PUESTOSTRABAJO)
    Private _REDUCCIONDEJORNADA As ObjectSet(Of REDUCCIONDEJORNADA)
    Private _REGISTRODEACTIVIDADREST As ObjectSet(Of REGISTRODEACTIVIDADREST)
    Private _RELOJES As ObjectSet(Of RELOJES)
    Private _RETENCIONJUDICIAL As ObjectSet(Of RETENCIONJUDICIAL)
    Private _RETRIBUCIONBASICA As ObjectSet(Of RETRIBUCIONBASICA)
    Private _ROLESDEPARTAMENTOSCH As ObjectSet(Of ROLESDEPARTAMENTOSCH)
    Private _RPT As ObjectSet(Of RPT)
    Private _RPT_DESCRIP As ObjectSet(Of RPT_DESCRIP)
    Private _SALAS As ObjectSet(Of SALAS)
    Private _SERVICIOS As ObjectSet(Of SERVICIOS)
    Private _SESIONES As ObjectSet(Of SESIONES)
    Private _SITUACION As ObjectSet(Of SITUACION)
    Private _SITUACIONACTUALIRPF As ObjectSet(Of SITUACIONACTUALIRPF)
    Private _SUBGRUPOSINCIDENCIAS As ObjectSet(Of SUBGRUPOSINCIDENCIAS)
    Private _SUBUNIDADADMINISTRATIVA As ObjectSet(Of SUBUNIDADADMINISTRATIVA)
    Private _SUPERVISORES As ObjectSet(Of SUPERVISORES)
    Private _TARIFACOTIZACION As ObjectSet(Of TARIFACOTIZACION)
    Private _TARJETAS As ObjectSet(Of TARJETAS)
    Private _TELETRABAJO As ObjectSet(Of TELETRABAJO)
    Private _TIPOACTOSADMINISTRATIVOS As ObjectSet(Of TIPOACTOSADMINISTRATIVOS)
    Private _TIPOAPTOSADMINISTRATIVOS As ObjectSet(Of TIPOAPTOSADMINISTRATIVOS)
    Private _TIPOS_ALTOCARGO As ObjectSet(Of TIPOS_ALTOCARGO)
    Private _TIPOS_PERSONAL As ObjectSet(Of TIPOS_PERSONAL)
    Private _TIPOS_PERSONAS As ObjectSet(Of TIPOS_PERSONAS)
    Private _TIPOSDOCACTOSADMINPREP As ObjectSet(Of TIPOSDOCACTOSADMINPREP)
    Private _TIPOSESTADOSASISTENCIA As ObjectSet(Of TIPOSESTADOSASISTENCIA)
    Private _TIPOSOCUPACIONES As ObjectSet(Of TIPOSOCUPACIONES)
    Private _TIPOSPUESTOSTRABAJO As ObjectSet(Of TIPOSPUESTOSTRABAJO)
    Private _TIPOSSESIONES As ObjectSet(Of TIPOSSESIONES)
    Private _TIPOSTRAMOS As ObjectSet(Of TIPOSTRAMOS)
    Private _TITULACIONES As ObjectSet(Of TITULACIONES)
    Private _TRABAJADORTIEMPOPARCIAL As ObjectSet(Of TRABAJADORTIEMPOPARCIAL)
    Private _TRAMOSSILTRA As ObjectSet(Of TRAMOSSILTRA)
    Private _TRIENIOS As ObjectSet(Of TRIENIOS)
    Private _TRIENIOS_ALTOCARGO As ObjectSet(Of TRIENIOS_ALTOCARGO)
    Private _TURNOSTEMPORALES As ObjectSet(Of TURNOSTEMPORALES)
    Private _UNIDADADMINISTRATIVA As ObjectSet(Of UNIDADADMINISTRATIVA)
    Private _USUARIOS As ObjectSet(Of USUARIOS)
    Private _VALIDACIONDOCUMENTOS As ObjectSet(Of VALIDACIONDOCUMENTOS)
    Private _VALORESNOMINA As ObjectSet(Of VALORESNOMINA)
    Private _VEHICULOS As ObjectSet(Of VEHICULOS)
    Private _VIDA_ADMINISTRATIVA As ObjectSet(Of VIDA_ADMINISTRATIVA)
    ''' <summary>
    ''' Last of the backing fields; each pairs with the read-only property of the same name below
    ''' and with an AddTo method that adds by set name without reading the field.
    ''' </summary>
    Private _V_ASISTENCIAS_EXTENDIDA As ObjectSet(Of V_ASISTENCIAS_EXTENDIDA)

    ''' <summary>
    ''' A Shared Sub New runs once, before the first instance constructor or shared access, so all
    ''' three constructors below rely on it without calling it; if SetConfiguration throws, every
    ''' later use of the class fails with TypeInitializationException.
    ''' </summary>
    Shared Sub New()
        ' The SQLite provider must be in force before the first context opens its connection.
        Global.System.Data.Entity.DbConfiguration.SetConfiguration(New ConfiguracionSQLite)
    End Sub

    ''' <summary>
    ''' The "name=" form makes the base class look up a connection string entry called
    ''' parlamentoEntities in the application configuration; the second argument names the default
    ''' container, which lets CreateObjectSet and AddObject below use bare set names.
    ''' </summary>
    Public Sub New()
        MyBase.New("name=parlamentoEntities", "parlamentoEntities")
        ' With lazy loading on, touching an unloaded navigation property of a tracked entity
        ' issues its own query; this works only while the context is undisposed, so entities used
        ' after disposal need their relations loaded beforehand.
        MyBase.ContextOptions.LazyLoadingEnabled = True
    End Sub

    ''' <summary>
    ''' Takes the connection string text itself, either a full entity connection string with
    ''' metadata and provider parts or a "name=" reference, and keeps the same default container as
    ''' the other constructors.
    ''' </summary>
    Public Sub New(ByVal connectionString As String)
        MyBase.New(connectionString, "parlamentoEntities")
        ' Set separately in each constructor; a constructor that skipped this line would leave
        ' related entities unloaded until loaded explicitly.
        MyBase.ContextOptions.LazyLoadingEnabled = True
    End Sub

    ''' <summary>
    ''' Builds the context over an EntityConnection the caller already holds, so the caller decides
    ''' how that connection is created and opened.
    ''' </summary>
    Public Sub New(ByVal connection As EntityConnection)
        MyBase.New(connection, "parlamentoEntities")
        ' Same lazy-loading switch as the other two constructors, so contexts built from a
        ' connection behave like the rest.
        MyBase.ContextOptions.LazyLoadingEnabled = True
    End Sub

    ''' <summary>
    ''' First read finds _ACTOSADMINPREP Nothing, builds the set with CreateObjectSet and stores it;
    ''' a second read returns that stored set. Within one context every caller therefore shares one
    ''' ObjectSet object, including any MergeOption set on it.
    ''' </summary>
    Public ReadOnly Property ACTOSADMINPREP() As ObjectSet(Of ACTOSADMINPREP)
        Get
            ' The literal must equal an entity set name in the default container; CreateObjectSet
            ' checks it only now, on first read, and throws if the model has no such set, so a
            ' typo compiles and fails at run time.
            If _ACTOSADMINPREP Is Nothing Then _ACTOSADMINPREP = MyBase.CreateObjectSet(Of ACTOSADMINPREP)("ACTOSADMINPREP")
            Return _ACTOSADMINPREP
        End Get
    End Property

    ''' <summary>
    ''' Queries composed on this set are deferred: LINQ operators only build an expression, and SQL
    ''' runs when the result is enumerated or a method such as First or ToList forces it.
    ''' </summary>
    Public ReadOnly Property ADSCRIPCION() As ObjectSet(Of ADSCRIPCION)
        Get
            If _ADSCRIPCION Is Nothing Then _ADSCRIPCION = MyBase.CreateObjectSet(Of ADSCRIPCION)("ADSCRIPCION")
            Return _ADSCRIPCION
        End Get
    End Property

    ''' <summary>
    ''' Entities materialised through this set are tracked; under the default AppendOnly merge
    ''' option, a row whose key is already tracked keeps its in-memory values when read again, so an
    ''' unsaved edit is not overwritten by the store.
    ''' </summary>
    Public ReadOnly Property ALTOS_CARGOS() As ObjectSet(Of ALTOS_CARGOS)
        Get
            If _ALTOS_CARGOS Is Nothing Then _ALTOS_CARGOS = MyBase.CreateObjectSet(Of ALTOS_CARGOS)("ALTOS_CARGOS")
            Return _ALTOS_CARGOS
        End Get
    End Property

    ''' <summary>
    ''' The cache lives per context instance: two parlamentoEntities objects each build their own
    ''' set, and an entity tracked by one is unknown to the other.
    ''' </summary>
    Public ReadOnly Property AMORTIZACIONESPRESTAMOS() As ObjectSet(Of AMORTIZACIONESPRESTAMOS)
        Get
            If _AMORTIZACIONESPRESTAMOS Is Nothing Then _AMORTIZACIONESPRESTAMOS = MyBase.CreateObjectSet(Of AMORTIZACIONESPRESTAMOS)("AMORTIZACIONESPRESTAMOS")
            Return _AMORTIZACIONESPRESTAMOS
        End Get
    End Property

    ''' <summary>
    ''' Like ObjectContext itself, this check-then-assign cache assumes one thread at a time uses
    ''' the context.
    ''' </summary>
    Public ReadOnly Property APLICACION_PRESUPUESTARIA() As ObjectSet(Of APLICACION_PRESUPUESTARIA)
        Get
            If _APLICACION_PRESUPUESTARIA Is Nothing Then _APLICACION_PRESUPUESTARIA = MyBase.CreateObjectSet(Of APLICACION_PRESUPUESTARIA)("APLICACION_PRESUPUESTARIA")
            Return _APLICACION_PRESUPUESTARIA
        End Get
    End Property

    ''' <summary>
    ''' Because every constructor enables lazy loading, navigation properties of entities read from
    ''' this set run their own query on first access, as long as the context has not been disposed.
    ''' </summary>
    Public ReadOnly Property ASCENDIENTES() As ObjectSet(Of ASCENDIENTES)
        Get
            If _ASCENDIENTES Is Nothing Then _ASCENDIENTES = MyBase.CreateObjectSet(Of ASCENDIENTES)("ASCENDIENTES")
            Return _ASCENDIENTES
        End Get
    End Property

    ''' <summary>
    ''' Reading the property does not fetch rows; a database round trip happens only when a query
    ''' built from the returned set executes.
    ''' </summary>
    Public ReadOnly Property ASCENDIENTESHISTORICOIRPF() As ObjectSet(Of ASCENDIENTESHISTORICOIRPF)
        Get
            If _ASCENDIENTESHISTORICOIRPF Is Nothing Then _ASCENDIENTESHISTORICOIRPF = MyBase.CreateObjectSet(Of ASCENDIENTESHISTORICOIRPF)("ASCENDIENTESHISTORICOIRPF")
            Return _ASCENDIENTESHISTORICOIRPF
        End Get
    End Property

    ''' <summary>
    ''' Property, field, type argument and literal all repeat one identifier; the property name is
    ''' free to change, but the literal has to keep matching the model's set name.
    ''' </summary>
    Public ReadOnly Property ASIGNACIONTEMPORALCOBRADA() As ObjectSet(Of ASIGNACIONTEMPORALCOBRADA)
        Get
            If _ASIGNACIONTEMPORALCOBRADA Is Nothing Then _ASIGNACIONTEMPORALCOBRADA = MyBase.CreateObjectSet(Of ASIGNACIONTEMPORALCOBRADA)("ASIGNACIONTEMPORALCOBRADA")
            Return _ASIGNACIONTEMPORALCOBRADA
        End Get
    End Property

    ''' <summary>
    ''' Deleting uses the same tracking: DeleteObject on this set marks a tracked entity Deleted,
    ''' and the row is removed only at SaveChanges.
    ''' </summary>
    Public ReadOnly Property ASISTENCIAS() As ObjectSet(Of ASISTENCIAS)
        Get
            If _ASISTENCIAS Is Nothing Then _ASISTENCIAS = MyBase.CreateObjectSet(Of ASISTENCIAS)("ASISTENCIAS")
            Return _ASISTENCIAS
        End Get
    End Property

    ''' <summary>
    ''' Calling AddObject on this set has the same effect as AddToASISTENCIASSESIONES below; both
    ''' end up adding the object to the set named ASISTENCIASSESIONES.
    ''' </summary>
    Public ReadOnly Property ASISTENCIASSESIONES() As ObjectSet(Of ASISTENCIASSESIONES)
        Get
            If _ASISTENCIASSESIONES Is Nothing Then _ASISTENCIASSESIONES = MyBase.CreateObjectSet(Of ASISTENCIASSESIONES)("ASISTENCIASSESIONES")
            Return _ASISTENCIASSESIONES
        End Get
    End Property

    ''' <summary>
    ''' A LINQ query on this set goes to the store and returns only what the store holds, so an
    ''' entity added to the context but not yet saved is absent from its results.
    ''' </summary>
    Public ReadOnly Property AUTORIZACIONESGRUPOS() As ObjectSet(Of AUTORIZACIONESGRUPOS)
        Get
            If _AUTORIZACIONESGRUPOS Is Nothing Then _AUTORIZACIONESGRUPOS = MyBase.CreateObjectSet(Of AUTORIZACIONESGRUPOS)("AUTORIZACIONESGRUPOS")
            Return _AUTORIZACIONESGRUPOS
        End Get
    End Property

    ''' <summary>
    ''' Once the context is disposed, enumerating a query from this cached set throws
    ''' ObjectDisposedException; the cached set is only usable while its context is.
    ''' </summary>
    Public ReadOnly Property AUTORIZACIONESUSUARIOS() As ObjectSet(Of AUTORIZACIONESUSUARIOS)
        Get
            If _AUTORIZACIONESUSUARIOS Is Nothing Then _AUTORIZACIONESUSUARIOS = MyBase.CreateObjectSet(Of AUTORIZACIONESUSUARIOS)("AUTORIZACIONESUSUARIOS")
            Return _AUTORIZACIONESUSUARIOS
        End Get
    End Property

    ''' <summary>
    ''' If two queries on this set return a row with the same key, both yield the same object
    ''' reference, because the context keeps one tracked instance per key.
    ''' </summary>
    Public ReadOnly Property BANCOS() As ObjectSet(Of BANCOS)
        Get
            If _BANCOS Is Nothing Then _BANCOS = MyBase.CreateObjectSet(Of BANCOS)("BANCOS")
            Return _BANCOS
        End Get
    End Property

    ''' <summary>
    ''' Setting MergeOption on the returned set changes it for every later read of this property in
    ''' the same context, since the same instance is handed out each time.
    ''' </summary>
    Public ReadOnly Property BLOQUEOS() As ObjectSet(Of BLOQUEOS)
        Get
            If _BLOQUEOS Is Nothing Then _BLOQUEOS = MyBase.CreateObjectSet(Of BLOQUEOS)("BLOQUEOS")
            Return _BLOQUEOS
        End Get
    End Property

    ''' <summary>
    ''' Include paths on queries from this set fetch related rows in the same command instead of one
    ''' lazy-load query per relation touched.
    ''' </summary>
    Public ReadOnly Property CODIGOSPOSTALES() As ObjectSet(Of CODIGOSPOSTALES)
        Get
            If _CODIGOSPOSTALES Is Nothing Then _CODIGOSPOSTALES = MyBase.CreateObjectSet(Of CODIGOSPOSTALES)("CODIGOSPOSTALES")
            Return _CODIGOSPOSTALES
        End Get
    End Property

    ''' <summary>
    ''' ApplyCurrentValues on this set copies scalar values from a detached object onto the tracked
    ''' entity with the same key, which is then saved as Modified.
    ''' </summary>
    Public ReadOnly Property COMARCAS() As ObjectSet(Of COMARCAS)
        Get
            If _COMARCAS Is Nothing Then _COMARCAS = MyBase.CreateObjectSet(Of COMARCAS)("COMARCAS")
            Return _COMARCAS
        End Get
    End Property

    ''' <summary>
    ''' Attach on this set adds an existing entity as Unchanged, so unlike AddToCOMPLEMENTONIVEL it
    ''' produces no INSERT at SaveChanges.
    ''' </summary>
    Public ReadOnly Property COMPLEMENTONIVEL() As ObjectSet(Of COMPLEMENTONIVEL)
        Get
            If _COMPLEMENTONIVEL Is Nothing Then _COMPLEMENTONIVEL = MyBase.CreateObjectSet(Of COMPLEMENTONIVEL)("COMPLEMENTONIVEL")
            Return _COMPLEMENTONIVEL
        End Get
    End Property

    Public ReadOnly Property COMPLEMENTOSCARRERA() As ObjectSet(Of COMPLEMENTOSCARRERA)
        Get
            If _COMPLEMENTOSCARRERA Is Nothing Then _COMPLEMENTOSCARRERA = MyBase.CreateObjectSet(Of COMPLEMENTOSCARRERA)("COMPLEMENTOSCARRERA")
            Return _COMPLEMENTOSCARRERA
        End Get
    End Property

    Public ReadOnly Property CONCEPTOSGENERALES() As ObjectSet(Of CONCEPTOSGENERALES)
        Get
            If _CONCEPTOSGENERALES Is Nothing Then _CONCEPTOSGENERALES = MyBase.CreateObjectSet(Of CONCEPTOSGENERALES)("CONCEPTOSGENERALES")
            Return _CONCEPTOSGENERALES
        End Get
    End Property

    Public ReadOnly Property CONCEPTOSPUESTOSDETRABAJO() As ObjectSet(Of CONCEPTOSPUESTOSDETRABAJO)
        Get
            If _CONCEPTOSPUESTOSDETRABAJO Is Nothing Then _CONCEPTOSPUESTOSDETRABAJO = MyBase.CreateObjectSet(Of CONCEPTOSPUESTOSDETRABAJO)("CONCEPTOSPUESTOSDETRABAJO")
            Return _CONCEPTOSPUESTOSDETRABAJO
        End Get
    End Property

    Public ReadOnly Property CONCEPTOSTIPOSPUESTOSTRABAJO() As ObjectSet(Of CONCEPTOSTIPOSPUESTOSTRABAJO)
        Get
            If _CONCEPTOSTIPOSPUESTOSTRABAJO Is Nothing Then _CONCEPTOSTIPOSPUESTOSTRABAJO = MyBase.CreateObjectSet(Of CONCEPTOSTIPOSPUESTOSTRABAJO)("CONCEPTOSTIPOSPUESTOSTRABAJO")
            Return _CONCEPTOSTIPOSPUESTOSTRABAJO
        End Get
    End Property

    Public ReadOnly Property CONEXIONES() As ObjectSet(Of CONEXIONES)
        Get
            If _CONEXIONES Is Nothing Then _CONEXIONES = MyBase.CreateObjectSet(Of CONEXIONES)("CONEXIONES")
            Return _CONEXIONES
        End Get
    End Property

    Public ReadOnly Property CONEXIONESBD() As ObjectSet(Of CONEXIONESBD)
        Get
            If _CONEXIONESBD Is Nothing Then _CONEXIONESBD = MyBase.CreateObjectSet(Of CONEXIONESBD)("CONEXIONESBD")
            Return _CONEXIONESBD
        End Get
    End Property

    Public ReadOnly Property CONSOLIDACION_GRADO() As ObjectSet(Of CONSOLIDACION_GRADO)
        Get
            If _CONSOLIDACION_GRADO Is Nothing Then _CONSOLIDACION_GRADO = MyBase.CreateObjectSet(Of CONSOLIDACION_GRADO)("CONSOLIDACION_GRADO")
            Return _CONSOLIDACION_GRADO
        End Get
    End Property

    ''' <summary>
    ''' Read-only: the field is assigned only inside this getter and only once, so nothing else can
    ''' replace the cached set.
    ''' </summary>
    Public ReadOnly Property CONTRATOS() As ObjectSet(Of CONTRATOS)
        Get
            If _CONTRATOS Is Nothing Then _CONTRATOS = MyBase.CreateObjectSet(Of CONTRATOS)("CONTRATOS")
            Return _CONTRATOS
        End Get
    End Property

    Public ReadOnly Property CORREOS() As ObjectSet(Of CORREOS)
        Get
            If _CORREOS Is Nothing Then _CORREOS = MyBase.CreateObjectSet(Of CORREOS)("CORREOS")
            Return _CORREOS
        End Get
    End Property

    Public ReadOnly Property CUENTASCORREO() As ObjectSet(Of CUENTASCORREO)
        Get
            If _CUENTASCORREO Is Nothing Then _CUENTASCORREO = MyBase.CreateObjectSet(Of CUENTASCORREO)("CUENTASCORREO")
            Return _CUENTASCORREO
        End Get
    End Property

    Public ReadOnly Property CUENTASCOTIZACIONPATRONAL() As ObjectSet(Of CUENTASCOTIZACIONPATRONAL)
        Get
            If _CUENTASCOTIZACIONPATRONAL Is Nothing Then _CUENTASCOTIZACIONPATRONAL = MyBase.CreateObjectSet(Of CUENTASCOTIZACIONPATRONAL)("CUENTASCOTIZACIONPATRONAL")
            Return _CUENTASCOTIZACIONPATRONAL
        End Get
    End Property

    ''' <summary>
    ''' Detach on this set removes a tracked entity from the context; the object keeps its values,
    ''' but later changes to it are no longer saved.
    ''' </summary>
    Public ReadOnly Property CUERPO() As ObjectSet(Of CUERPO)
        Get
            If _CUERPO Is Nothing Then _CUERPO = MyBase.CreateObjectSet(Of CUERPO)("CUERPO")
            Return _CUERPO
        End Get
    End Property

    Public ReadOnly Property CUMPLIMIENTO_TRIENIOS() As ObjectSet(Of CUMPLIMIENTO_TRIENIOS)
        Get
            If _CUMPLIMIENTO_TRIENIOS Is Nothing Then _CUMPLIMIENTO_TRIENIOS = MyBase.CreateObjectSet(Of CUMPLIMIENTO_TRIENIOS)("CUMPLIMIENTO_TRIENIOS")
            Return _CUMPLIMIENTO_TRIENIOS
        End Get
    End Property

    Public ReadOnly Property CURSOS() As ObjectSet(Of CURSOS)
        Get
            If _CURSOS Is Nothing Then _CURSOS = MyBase.CreateObjectSet(Of CURSOS)("CURSOS")
            Return _CURSOS
        End Get
    End Property

    Public ReadOnly Property DECLARACIONESDEVENGOS() As ObjectSet(Of DECLARACIONESDEVENGOS)
        Get
            If _DECLARACIONESDEVENGOS Is Nothing Then _DECLARACIONESDEVENGOS = MyBase.CreateObjectSet(Of DECLARACIONESDEVENGOS)("DECLARACIONESDEVENGOS")
            Return _DECLARACIONESDEVENGOS
        End Get
    End Property

    Public ReadOnly Property DEDUCCIONESRETENCIONESJUDICI() As ObjectSet(Of DEDUCCIONESRETENCIONESJUDICI)
        Get
            If _DEDUCCIONESRETENCIONESJUDICI Is Nothing Then _DEDUCCIONESRETENCIONESJUDICI = MyBase.CreateObjectSet(Of DEDUCCIONESRETENCIONESJUDICI)("DEDUCCIONESRETENCIONESJUDICI")
            Return _DEDUCCIONESRETENCIONESJUDICI
        End Get
    End Property

    Public ReadOnly Property DEPARTAMENTOSCH() As ObjectSet(Of DEPARTAMENTOSCH)
        Get
            If _DEPARTAMENTOSCH Is Nothing Then _DEPARTAMENTOSCH = MyBase.CreateObjectSet(Of DEPARTAMENTOSCH)("DEPARTAMENTOSCH")
            Return _DEPARTAMENTOSCH
        End Get
    End Property

    Public ReadOnly Property DESGLOSETRIYCOMPLANTIGUEDAD() As ObjectSet(Of DESGLOSETRIYCOMPLANTIGUEDAD)
        Get
            If _DESGLOSETRIYCOMPLANTIGUEDAD Is Nothing Then _DESGLOSETRIYCOMPLANTIGUEDAD = MyBase.CreateObjectSet(Of DESGLOSETRIYCOMPLANTIGUEDAD)("DESGLOSETRIYCOMPLANTIGUEDAD")
            Return _DESGLOSETRIYCOMPLANTIGUEDAD
        End Get
    End Property

    ''' <summary>
    ''' Materialising a large table through this set, for example with ToList, loads every row and
    ''' tracks each one in this context's memory.
    ''' </summary>
    Public ReadOnly Property DEVENGOS() As ObjectSet(Of DEVENGOS)
        Get
            If _DEVENGOS Is Nothing Then _DEVENGOS = MyBase.CreateObjectSet(Of DEVENGOS)("DEVENGOS")
            Return _DEVENGOS
        End Get
    End Property

    Public ReadOnly Property DIASACOMPENSARPERSONAS() As ObjectSet(Of DIASACOMPENSARPERSONAS)
        Get
            If _DIASACOMPENSARPERSONAS Is Nothing Then _DIASACOMPENSARPERSONAS = MyBase.CreateObjectSet(Of DIASACOMPENSARPERSONAS)("DIASACOMPENSARPERSONAS")
            Return _DIASACOMPENSARPERSONAS
        End Get
    End Property

    Public ReadOnly Property DIASCOMPENSACION() As ObjectSet(Of DIASCOMPENSACION)
        Get
            If _DIASCOMPENSACION Is Nothing Then _DIASCOMPENSACION = MyBase.CreateObjectSet(Of DIASCOMPENSACION)("DIASCOMPENSACION")
            Return _DIASCOMPENSACION
        End Get
    End Property

    Public ReadOnly Property DIFERENCIAPAGODELEGADO() As ObjectSet(Of DIFERENCIAPAGODELEGADO)
        Get
            If _DIFERENCIAPAGODELEGADO Is Nothing Then _DIFERENCIAPAGODELEGADO = MyBase.CreateObjectSet(Of DIFERENCIAPAGODELEGADO)("DIFERENCIAPAGODELEGADO")
            Return _DIFERENCIAPAGODELEGADO
        End Get
    End Property

    Public ReadOnly Property DIFERENCIATRIENIOS() As ObjectSet(Of DIFERENCIATRIENIOS)
        Get
            If _DIFERENCIATRIENIOS Is Nothing Then _DIFERENCIATRIENIOS = MyBase.CreateObjectSet(Of DIFERENCIATRIENIOS)("DIFERENCIATRIENIOS")
            Return _DIFERENCIATRIENIOS
        End Get
    End Property

    ''' <summary>
    ''' Where and OrderBy on this set are translated into store SQL, so only expressions the
    ''' provider can translate are allowed; an arbitrary .NET method inside the lambda fails when
    ''' the query runs.
    ''' </summary>
    Public ReadOnly Property DIPUTADOS() As ObjectSet(Of DIPUTADOS)
        Get
            If _DIPUTADOS Is Nothing Then _DIPUTADOS = MyBase.CreateObjectSet(Of DIPUTADOS)("DIPUTADOS")
            Return _DIPUTADOS
        End Get
    End Property

    Public ReadOnly Property DOTACION() As ObjectSet(Of DOTACION)
        Get
            If _DOTACION Is Nothing Then _DOTACION = MyBase.CreateObjectSet(Of DOTACION)("DOTACION")
            Return _DOTACION
        End Get
    End Property

    Public ReadOnly Property ENFERMEDADES() As ObjectSet(Of ENFERMEDADES)
        Get
            If _ENFERMEDADES Is Nothing Then _ENFERMEDADES = MyBase.CreateObjectSet(Of ENFERMEDADES)("ENFERMEDADES")
            Return _ENFERMEDADES
        End Get
    End Property

    Public ReadOnly Property ENLACES() As ObjectSet(Of ENLACES)
        Get
            If _ENLACES Is Nothing Then _ENLACES = MyBase.CreateObjectSet(Of ENLACES)("ENLACES")
            Return _ENLACES
        End Get
    End Property

    Public ReadOnly Property ENUMERACIONES() As ObjectSet(Of ENUMERACIONES)
        Get
            If _ENUMERACIONES Is Nothing Then _ENUMERACIONES = MyBase.CreateObjectSet(Of ENUMERACIONES)("ENUMERACIONES")
            Return _ENUMERACIONES
        End Get
    End Property

    Public ReadOnly Property ESPECIFICOS() As ObjectSet(Of ESPECIFICOS)
        Get
            If _ESPECIFICOS Is Nothing Then _ESPECIFICOS = MyBase.CreateObjectSet(Of ESPECIFICOS)("ESPECIFICOS")
            Return _ESPECIFICOS
        End Get
    End Property

    Public ReadOnly Property ESTADOSASISTENCIA() As ObjectSet(Of ESTADOSASISTENCIA)
        Get
            If _ESTADOSASISTENCIA Is Nothing Then _ESTADOSASISTENCIA = MyBase.CreateObjectSet(Of ESTADOSASISTENCIA)("ESTADOSASISTENCIA")
            Return _ESTADOSASISTENCIA
        End Get
    End Property

    Public ReadOnly Property EXCEPCIONESHORARIOS() As ObjectSet(Of EXCEPCIONESHORARIOS)
        Get
            If _EXCEPCIONESHORARIOS Is Nothing Then _EXCEPCIONESHORARIOS = MyBase.CreateObjectSet(Of EXCEPCIONESHORARIOS)("EXCEPCIONESHORARIOS")
            Return _EXCEPCIONESHORARIOS
        End Get
    End Property

    Public ReadOnly Property EXCEPCIONESINCIDENCIAS() As ObjectSet(Of EXCEPCIONESINCIDENCIAS)
        Get
            If _EXCEPCIONESINCIDENCIAS Is Nothing Then _EXCEPCIONESINCIDENCIAS = MyBase.CreateObjectSet(Of EXCEPCIONESINCIDENCIAS)("EXCEPCIONESINCIDENCIAS")
            Return _EXCEPCIONESINCIDENCIAS
        End Get
    End Property

    Public ReadOnly Property EXCEPCIONESPERMISOS() As ObjectSet(Of EXCEPCIONESPERMISOS)
        Get
            If _EXCEPCIONESPERMISOS Is Nothing Then _EXCEPCIONESPERMISOS = MyBase.CreateObjectSet(Of EXCEPCIONESPERMISOS)("EXCEPCIONESPERMISOS")
            Return _EXCEPCIONESPERMISOS
        End Get
    End Property

    Public ReadOnly Property EXPEDIENTESPERSONAS() As ObjectSet(Of EXPEDIENTESPERSONAS)
        Get
            If _EXPEDIENTESPERSONAS Is Nothing Then _EXPEDIENTESPERSONAS = MyBase.CreateObjectSet(Of EXPEDIENTESPERSONAS)("EXPEDIENTESPERSONAS")
            Return _EXPEDIENTESPERSONAS
        End Get
    End Property

    ''' <summary>
    ''' The context's Refresh method can bring tracked entities from this set back in line with the
    ''' store, since ordinary queries under the default merge option leave their in-memory values
    ''' alone.
    ''' </summary>
    Public ReadOnly Property FAMILIA() As ObjectSet(Of FAMILIA)
        Get
            If _FAMILIA Is Nothing Then _FAMILIA = MyBase.CreateObjectSet(Of FAMILIA)("FAMILIA")
            Return _FAMILIA
        End Get
    End Property

    Public ReadOnly Property FICHEROS() As ObjectSet(Of FICHEROS)
        Get
            If _FICHEROS Is Nothing Then _FICHEROS = MyBase.CreateObjectSet(Of FICHEROS)("FICHEROS")
            Return _FICHEROS
        End Get
    End Property

    Public ReadOnly Property FICHEROSCONFIGURACION() As ObjectSet(Of FICHEROSCONFIGURACION)
        Get
            If _FICHEROSCONFIGURACION Is Nothing Then _FICHEROSCONFIGURACION = MyBase.CreateObjectSet(Of FICHEROSCONFIGURACION)("FICHEROSCONFIGURACION")
            Return _FICHEROSCONFIGURACION
        End Get
    End Property

    Public ReadOnly Property FIESTAS() As ObjectSet(Of FIESTAS)
        Get
            If _FIESTAS Is Nothing Then _FIESTAS = MyBase.CreateObjectSet(Of FIESTAS)("FIESTAS")
            Return _FIESTAS
        End Get
    End Property

    Public ReadOnly Property FORMACION() As ObjectSet(Of FORMACION)
        Get
            If _FORMACION Is Nothing Then _FORMACION = MyBase.CreateObjectSet(Of FORMACION)("FORMACION")
            Return _FORMACION
        End Get
    End Property

    Public ReadOnly Property FORMACIONIMPARTIDA() As ObjectSet(Of FORMACIONIMPARTIDA)
        Get
            If _FORMACIONIMPARTIDA Is Nothing Then _FORMACIONIMPARTIDA = MyBase.CreateObjectSet(Of FORMACIONIMPARTIDA)("FORMACIONIMPARTIDA")
            Return _FORMACIONIMPARTIDA
        End Get
    End Property

    ''' <summary>
    ''' CreateObjectSet(Of GRUPO) needs the type argument to match the element type of the set named
    ''' GRUPO; a mismatch throws on first read.
    ''' </summary>
    Public ReadOnly Property GRUPO() As ObjectSet(Of GRUPO)
        Get
            If _GRUPO Is Nothing Then _GRUPO = MyBase.CreateObjectSet(Of GRUPO)("GRUPO")
            Return _GRUPO
        End Get
    End Property

    Public ReadOnly Property GRUPO_ALTOCARGO() As ObjectSet(Of GRUPO_ALTOCARGO)
        Get
            If _GRUPO_ALTOCARGO Is Nothing Then _GRUPO_ALTOCARGO = MyBase.CreateObjectSet(Of GRUPO_ALTOCARGO)("GRUPO_ALTOCARGO")
            Return _GRUPO_ALTOCARGO
        End Get
    End Property

    Public ReadOnly Property GRUPOBD() As ObjectSet(Of GRUPOBD)
        Get
            If _GRUPOBD Is Nothing Then _GRUPOBD = MyBase.CreateObjectSet(Of GRUPOBD)("GRUPOBD")
            Return _GRUPOBD
        End Get
    End Property

    Public ReadOnly Property GRUPOSENUMERACIONES() As ObjectSet(Of GRUPOSENUMERACIONES)
        Get
            If _GRUPOSENUMERACIONES Is Nothing Then _GRUPOSENUMERACIONES = MyBase.CreateObjectSet(Of GRUPOSENUMERACIONES)("GRUPOSENUMERACIONES")
            Return _GRUPOSENUMERACIONES
        End Get
    End Property

    Public ReadOnly Property GRUPOSINCIDENCIAS() As ObjectSet(Of GRUPOSINCIDENCIAS)
        Get
            If _GRUPOSINCIDENCIAS Is Nothing Then _GRUPOSINCIDENCIAS = MyBase.CreateObjectSet(Of GRUPOSINCIDENCIAS)("GRUPOSINCIDENCIAS")
            Return _GRUPOSINCIDENCIAS
        End Get
    End Property

    Public ReadOnly Property GRUPOSMENUS() As ObjectSet(Of GRUPOSMENUS)
        Get
            If _GRUPOSMENUS Is Nothing Then _GRUPOSMENUS = MyBase.CreateObjectSet(Of GRUPOSMENUS)("GRUPOSMENUS")
            Return _GRUPOSMENUS
        End Get
    End Property

    Public ReadOnly Property GRUPOSUSUARIOS() As ObjectSet(Of GRUPOSUSUARIOS)
        Get
            If _GRUPOSUSUARIOS Is Nothing Then _GRUPOSUSUARIOS = MyBase.CreateObjectSet(Of GRUPOSUSUARIOS)("GRUPOSUSUARIOS")
            Return _GRUPOSUSUARIOS
        End Get
    End Property

    ''' <summary>
    ''' Count or Any on a query from this set runs an aggregate in the store and returns a value
    ''' without materialising or tracking any entity.
    ''' </summary>
    Public ReadOnly Property HIJOS() As ObjectSet(Of HIJOS)
        Get
            If _HIJOS Is Nothing Then _HIJOS = MyBase.CreateObjectSet(Of HIJOS)("HIJOS")
            Return _HIJOS
        End Get
    End Property

    Public ReadOnly Property HIJOSHISTORICOIRPF() As ObjectSet(Of HIJOSHISTORICOIRPF)
        Get
            If _HIJOSHISTORICOIRPF Is Nothing Then _HIJOSHISTORICOIRPF = MyBase.CreateObjectSet(Of HIJOSHISTORICOIRPF)("HIJOSHISTORICOIRPF")
            Return _HIJOSHISTORICOIRPF
        End Get
    End Property

    Public ReadOnly Property HISTORICOIRPF() As ObjectSet(Of HISTORICOIRPF)
        Get
            If _HISTORICOIRPF Is Nothing Then _HISTORICOIRPF = MyBase.CreateObjectSet(Of HISTORICOIRPF)("HISTORICOIRPF")
            Return _HISTORICOIRPF
        End Get
    End Property

    Public ReadOnly Property HORARIOS() As ObjectSet(Of HORARIOS)
        Get
            If _HORARIOS Is Nothing Then _HORARIOS = MyBase.CreateObjectSet(Of HORARIOS)("HORARIOS")
            Return _HORARIOS
        End Get
    End Property

    Public ReadOnly Property HORARIOSCURSOS() As ObjectSet(Of HORARIOSCURSOS)
        Get
            If _HORARIOSCURSOS Is Nothing Then _HORARIOSCURSOS = MyBase.CreateObjectSet(Of HORARIOSCURSOS)("HORARIOSCURSOS")
            Return _HORARIOSCURSOS
        End Get
    End Property

    Public ReadOnly Property HORARIOSPERSONAS() As ObjectSet(Of HORARIOSPERSONAS)
        Get
            If _HORARIOSPERSONAS Is Nothing Then _HORARIOSPERSONAS = MyBase.CreateObjectSet(Of HORARIOSPERSONAS)("HORARIOSPERSONAS")
            Return _HORARIOSPERSONAS
        End Get
    End Property

    Public ReadOnly Property HORASEXTRAS() As ObjectSet(Of HORASEXTRAS)
        Get
            If _HORASEXTRAS Is Nothing Then _HORASEXTRAS = MyBase.CreateObjectSet(Of HORASEXTRAS)("HORASEXTRAS")
            Return _HORASEXTRAS
        End Get
    End Property

    Public ReadOnly Property HORASMES() As ObjectSet(Of HORASMES)
        Get
            If _HORASMES Is Nothing Then _HORASMES = MyBase.CreateObjectSet(Of HORASMES)("HORASMES")
            Return _HORASMES
        End Get
    End Property

    Public ReadOnly Property HORASSINDICALES() As ObjectSet(Of HORASSINDICALES)
        Get
            If _HORASSINDICALES Is Nothing Then _HORASSINDICALES = MyBase.CreateObjectSet(Of HORASSINDICALES)("HORASSINDICALES")
            Return _HORASSINDICALES
        End Get
    End Property

    Public ReadOnly Property HUELGAS() As ObjectSet(Of HUELGAS)
        Get
            If _HUELGAS Is Nothing Then _HUELGAS = MyBase.CreateObjectSet(Of HUELGAS)("HUELGAS")
            Return _HUELGAS
        End Get
    End Property

    Public ReadOnly Property IDIOMAS() As ObjectSet(Of IDIOMAS)
        Get
            If _IDIOMAS Is Nothing Then _IDIOMAS = MyBase.CreateObjectSet(Of IDIOMAS)("IDIOMAS")
            Return _IDIOMAS
        End Get
    End Property

    ''' <summary>
    ''' Each enumeration of a query from this set runs it again, so rows added in the store between
    ''' two enumerations appear in the second.
    ''' </summary>
    Public ReadOnly Property INCIDENCIAS() As ObjectSet(Of INCIDENCIAS)
        Get
            If _INCIDENCIAS Is Nothing Then _INCIDENCIAS = MyBase.CreateObjectSet(Of INCIDENCIAS)("INCIDENCIAS")
            Return _INCIDENCIAS
        End Get
    End Property

    Public ReadOnly Property INCIDENCIASCONTROLHORARIO() As ObjectSet(Of INCIDENCIASCONTROLHORARIO)
        Get
            If _INCIDENCIASCONTROLHORARIO Is Nothing Then _INCIDENCIASCONTROLHORARIO = MyBase.CreateObjectSet(Of INCIDENCIASCONTROLHORARIO)("INCIDENCIASCONTROLHORARIO")
            Return _INCIDENCIASCONTROLHORARIO
        End Get
    End Property

    Public ReadOnly Property LEGISLATURAS() As ObjectSet(Of LEGISLATURAS)
        Get
            If _LEGISLATURAS Is Nothing Then _LEGISLATURAS = MyBase.CreateObjectSet(Of LEGISLATURAS)("LEGISLATURAS")
            Return _LEGISLATURAS
        End Get
    End Property

    Public ReadOnly Property LINEASVIDAADMINISTRATIVA() As ObjectSet(Of LINEASVIDAADMINISTRATIVA)
        Get
            If _LINEASVIDAADMINISTRATIVA Is Nothing Then _LINEASVIDAADMINISTRATIVA = MyBase.CreateObjectSet(Of LINEASVIDAADMINISTRATIVA)("LINEASVIDAADMINISTRATIVA")
            Return _LINEASVIDAADMINISTRATIVA
        End Get
    End Property

    Public ReadOnly Property LOGS() As ObjectSet(Of LOGS)
        Get
            If _LOGS Is Nothing Then _LOGS = MyBase.CreateObjectSet(Of LOGS)("LOGS")
            Return _LOGS
        End Get
    End Property

    Public ReadOnly Property MAPEOSUSUARIOS() As ObjectSet(Of MAPEOSUSUARIOS)
        Get
            If _MAPEOSUSUARIOS Is Nothing Then _MAPEOSUSUARIOS = MyBase.CreateObjectSet(Of MAPEOSUSUARIOS)("MAPEOSUSUARIOS")
            Return _MAPEOSUSUARIOS
        End Get
    End Property

    Public ReadOnly Property MATERNIDADES() As ObjectSet(Of MATERNIDADES)
        Get
            If _MATERNIDADES Is Nothing Then _MATERNIDADES = MyBase.CreateObjectSet(Of MATERNIDADES)("MATERNIDADES")
            Return _MATERNIDADES
        End Get
    End Property

    Public ReadOnly Property MENUS() As ObjectSet(Of MENUS)
        Get
            If _MENUS Is Nothing Then _MENUS = MyBase.CreateObjectSet(Of MENUS)("MENUS")
            Return _MENUS
        End Get
    End Property

    Public ReadOnly Property MOTIVOS_ADMINISTRATIVOS() As ObjectSet(Of MOTIVOS_ADMINISTRATIVOS)
        Get
            If _MOTIVOS_ADMINISTRATIVOS Is Nothing Then _MOTIVOS_ADMINISTRATIVOS = MyBase.CreateObjectSet(Of MOTIVOS_ADMINISTRATIVOS)("MOTIVOS_ADMINISTRATIVOS")
            Return _MOTIVOS_ADMINISTRATIVOS
        End Get
    End Property

    Public ReadOnly Property MUNICIPIOS() As ObjectSet(Of MUNICIPIOS)
        Get
            If _MUNICIPIOS Is Nothing Then _MUNICIPIOS = MyBase.CreateObjectSet(Of MUNICIPIOS)("MUNICIPIOS")
            Return _MUNICIPIOS
        End Get
    End Property

    Public ReadOnly Property NIVEL() As ObjectSet(Of NIVEL)
        Get
            If _NIVEL Is Nothing Then _NIVEL = MyBase.CreateObjectSet(Of NIVEL)("NIVEL")
            Return _NIVEL
        End Get
    End Property

    ''' <summary>
    ''' Entities read here stay tracked until they are detached or the context is disposed, so a
    ''' long-lived context accumulates every row read through this and the other sets.
    ''' </summary>
    Public ReadOnly Property NOMINAS() As ObjectSet(Of NOMINAS)
        Get
            If _NOMINAS Is Nothing Then _NOMINAS = MyBase.CreateObjectSet(Of NOMINAS)("NOMINAS")
            Return _NOMINAS
        End Get
    End Property

    Public ReadOnly Property NOMINATRABAJADORCABECERA() As ObjectSet(Of NOMINATRABAJADORCABECERA)
        Get
            If _NOMINATRABAJADORCABECERA Is Nothing Then _NOMINATRABAJADORCABECERA = MyBase.CreateObjectSet(Of NOMINATRABAJADORCABECERA)("NOMINATRABAJADORCABECERA")
            Return _NOMINATRABAJADORCABECERA
        End Get
    End Property

    Public ReadOnly Property NOMINATRABAJADORLINEA() As ObjectSet(Of NOMINATRABAJADORLINEA)
        Get
            If _NOMINATRABAJADORLINEA Is Nothing Then _NOMINATRABAJADORLINEA = MyBase.CreateObjectSet(Of NOMINATRABAJADORLINEA)("NOMINATRABAJADORLINEA")
            Return _NOMINATRABAJADORLINEA
        End Get
    End Property

    Public ReadOnly Property NOMINATRABAJADORLINEADESGLOSE() As ObjectSet(Of NOMINATRABAJADORLINEADESGLOSE)
        Get
            If _NOMINATRABAJADORLINEADESGLOSE Is Nothing Then _NOMINATRABAJADORLINEADESGLOSE = MyBase.CreateObjectSet(Of NOMINATRABAJADORLINEADESGLOSE)("NOMINATRABAJADORLINEADESGLOSE")
            Return _NOMINATRABAJADORLINEADESGLOSE
        End Get
    End Property

    Public ReadOnly Property NOMINATRABAJADORPAGOESPECIE() As ObjectSet(Of NOMINATRABAJADORPAGOESPECIE)
        Get
            If _NOMINATRABAJADORPAGOESPECIE Is Nothing Then _NOMINATRABAJADORPAGOESPECIE = MyBase.CreateObjectSet(Of NOMINATRABAJADORPAGOESPECIE)("NOMINATRABAJADORPAGOESPECIE")
            Return _NOMINATRABAJADORPAGOESPECIE
        End Get
    End Property

    Public ReadOnly Property OCUPACION() As ObjectSet(Of OCUPACION)
        Get
            If _OCUPACION Is Nothing Then _OCUPACION = MyBase.CreateObjectSet(Of OCUPACION)("OCUPACION")
            Return _OCUPACION
        End Get
    End Property

    Public ReadOnly Property OTRASRETRIBUCIONES() As ObjectSet(Of OTRASRETRIBUCIONES)
        Get
            If _OTRASRETRIBUCIONES Is Nothing Then _OTRASRETRIBUCIONES = MyBase.CreateObjectSet(Of OTRASRETRIBUCIONES)("OTRASRETRIBUCIONES")
            Return _OTRASRETRIBUCIONES
        End Get
    End Property

    Public ReadOnly Property PAGINASWEBINTRANET() As ObjectSet(Of PAGINASWEBINTRANET)
        Get
            If _PAGINASWEBINTRANET Is Nothing Then _PAGINASWEBINTRANET = MyBase.CreateObjectSet(Of PAGINASWEBINTRANET)("PAGINASWEBINTRANET")
            Return _PAGINASWEBINTRANET
        End Get
    End Property

    Public ReadOnly Property PARTIDOSPOLITICOS() As ObjectSet(Of PARTIDOSPOLITICOS)
        Get
            If _PARTIDOSPOLITICOS Is Nothing Then _PARTIDOSPOLITICOS = MyBase.CreateObjectSet(Of PARTIDOSPOLITICOS)("PARTIDOSPOLITICOS")
            Return _PARTIDOSPOLITICOS
        End Get
    End Property

    Public ReadOnly Property PERCEPTORES() As ObjectSet(Of PERCEPTORES)
        Get
            If _PERCEPTORES Is Nothing Then _PERCEPTORES = MyBase.CreateObjectSet(Of PERCEPTORES)("PERCEPTORES")
            Return _PERCEPTORES
        End Get
    End Property

    Public ReadOnly Property PERIODOSSILTRA() As ObjectSet(Of PERIODOSSILTRA)
        Get
            If _PERIODOSSILTRA Is Nothing Then _PERIODOSSILTRA = MyBase.CreateObjectSet(Of PERIODOSSILTRA)("PERIODOSSILTRA")
            Return _PERIODOSSILTRA
        End Get
    End Property

    Public ReadOnly Property PERMISOS() As ObjectSet(Of PERMISOS)
        Get
            If _PERMISOS Is Nothing Then _PERMISOS = MyBase.CreateObjectSet(Of PERMISOS)("PERMISOS")
            Return _PERMISOS
        End Get
    End Property

    Public ReadOnly Property PERMISOSSINRETRIBUCION() As ObjectSet(Of PERMISOSSINRETRIBUCION)
        Get
            If _PERMISOSSINRETRIBUCION Is Nothing Then _PERMISOSSINRETRIBUCION = MyBase.CreateObjectSet(Of PERMISOSSINRETRIBUCION)("PERMISOSSINRETRIBUCION")
            Return _PERMISOSSINRETRIBUCION
        End Get
    End Property

    ''' <summary>
    ''' To fetch one entity by key, the context's GetObjectByKey or TryGetObjectByKey checks tracked
    ''' objects first and queries the store only when the key is not tracked.
    ''' </summary>
    Public ReadOnly Property PERSONAS() As ObjectSet(Of PERSONAS)
        Get
            If _PERSONAS Is Nothing Then _PERSONAS = MyBase.CreateObjectSet(Of PERSONAS)("PERSONAS")
            Return _PERSONAS
        End Get
    End Property

    Public ReadOnly Property PERSONASCURSOS() As ObjectSet(Of PERSONASCURSOS)
        Get
            If _PERSONASCURSOS Is Nothing Then _PERSONASCURSOS = MyBase.CreateObjectSet(Of PERSONASCURSOS)("PERSONASCURSOS")
            Return _PERSONASCURSOS
        End Get
    End Property

    Public ReadOnly Property PERSONASLEGISLATURAS() As ObjectSet(Of PERSONASLEGISLATURAS)
        Get
            If _PERSONASLEGISLATURAS Is Nothing Then _PERSONASLEGISLATURAS = MyBase.CreateObjectSet(Of PERSONASLEGISLATURAS)("PERSONASLEGISLATURAS")
            Return _PERSONASLEGISLATURAS
        End Get
    End Property

    Public ReadOnly Property PICADAS() As ObjectSet(Of PICADAS)
        Get
            If _PICADAS Is Nothing Then _PICADAS = MyBase.CreateObjectSet(Of PICADAS)("PICADAS")
            Return _PICADAS
        End Get
    End Property

    Public ReadOnly Property PLANTILLAS() As ObjectSet(Of PLANTILLAS)
        Get
            If _PLANTILLAS Is Nothing Then _PLANTILLAS = MyBase.CreateObjectSet(Of PLANTILLAS)("PLANTILLAS")
            Return _PLANTILLAS
        End Get
    End Property

    Public ReadOnly Property POSIBLESESTADOSASISTENCIA() As ObjectSet(Of POSIBLESESTADOSASISTENCIA)
        Get
            If _POSIBLESESTADOSASISTENCIA Is Nothing Then _POSIBLESESTADOSASISTENCIA = MyBase.CreateObjectSet(Of POSIBLESESTADOSASISTENCIA)("POSIBLESESTADOSASISTENCIA")
            Return _POSIBLESESTADOSASISTENCIA
        End Get
    End Property

    Public ReadOnly Property PRESTAMOS() As ObjectSet(Of PRESTAMOS)
        Get
            If _PRESTAMOS Is Nothing Then _PRESTAMOS = MyBase.CreateObjectSet(Of PRESTAMOS)("PRESTAMOS")
            Return _PRESTAMOS
        End Get
    End Property

    Public ReadOnly Property PROCESOS() As ObjectSet(Of PROCESOS)
        Get
            If _PROCESOS Is Nothing Then _PROCESOS = MyBase.CreateObjectSet(Of PROCESOS)("PROCESOS")
            Return _PROCESOS
        End Get
    End Property

    Public ReadOnly Property PRODUCTIVIDAD() As ObjectSet(Of PRODUCTIVIDAD)
        Get
            If _PRODUCTIVIDAD Is Nothing Then _PRODUCTIVIDAD = MyBase.CreateObjectSet(Of PRODUCTIVIDAD)("PRODUCTIVIDAD")
            Return _PRODUCTIVIDAD
        End Get
    End Property

    Public ReadOnly Property PROFESORESCURSOS() As ObjectSet(Of PROFESORESCURSOS)
        Get
            If _PROFESORESCURSOS Is Nothing Then _PROFESORESCURSOS = MyBase.CreateObjectSet(Of PROFESORESCURSOS)("PROFESORESCURSOS")
            Return _PROFESORESCURSOS
        End Get
    End Property

    Public ReadOnly Property PROVINCIAS() As ObjectSet(Of PROVINCIAS)
        Get
            If _PROVINCIAS Is Nothing Then _PROVINCIAS = MyBase.CreateObjectSet(Of PROVINCIAS)("PROVINCIAS")
            Return _PROVINCIAS
        End Get
    End Property

    Public ReadOnly Property PROVISION() As ObjectSet(Of PROVISION)
        Get
            If _PROVISION Is Nothing Then _PROVISION = MyBase.CreateObjectSet(Of PROVISION)("PROVISION")
            Return _PROVISION
        End Get
    End Property

    Public ReadOnly Property PUESTOS() As ObjectSet(Of PUESTOS)
        Get
            If _PUESTOS Is Nothing Then _PUESTOS = MyBase.CreateObjectSet(Of PUESTOS)("PUESTOS")
            Return _PUESTOS
        End Get
    End Property

    Public ReadOnly Property PUESTOSTRABAJO() As ObjectSet(Of PUESTOSTRABAJO)
        Get
            If _PUESTOSTRABAJO Is Nothing Then _PUESTOSTRABAJO = MyBase.CreateObjectSet(Of PUESTOSTRABAJO)("PUESTOSTRABAJO")
            Return _PUESTOSTRABAJO
        End Get
    End Property

    Public ReadOnly Property REDUCCIONDEJORNADA() As ObjectSet(Of REDUCCIONDEJORNADA)
        Get
            If _REDUCCIONDEJORNADA Is Nothing Then _REDUCCIONDEJORNADA = MyBase.CreateObjectSet(Of REDUCCIONDEJORNADA)("REDUCCIONDEJORNADA")
            Return _REDUCCIONDEJORNADA
        End Get
    End Property

    Public ReadOnly Property REGISTRODEACTIVIDADREST() As ObjectSet(Of REGISTRODEACTIVIDADREST)
        Get
            If _REGISTRODEACTIVIDADREST Is Nothing Then _REGISTRODEACTIVIDADREST = MyBase.CreateObjectSet(Of REGISTRODEACTIVIDADREST)("REGISTRODEACTIVIDADREST")
            Return _REGISTRODEACTIVIDADREST
        End Get
    End Property

    ''' <summary>
    ''' Changing a scalar property of an entity read here marks it Modified through change tracking,
    ''' and SaveChanges sends an UPDATE without any further call on this set.
    ''' </summary>
    Public ReadOnly Property RELOJES() As ObjectSet(Of RELOJES)
        Get
            If _RELOJES Is Nothing Then _RELOJES = MyBase.CreateObjectSet(Of RELOJES)("RELOJES")
            Return _RELOJES
        End Get
    End Property

    Public ReadOnly Property RETENCIONJUDICIAL() As ObjectSet(Of RETENCIONJUDICIAL)
        Get
            If _RETENCIONJUDICIAL Is Nothing Then _RETENCIONJUDICIAL = MyBase.CreateObjectSet(Of RETENCIONJUDICIAL)("RETENCIONJUDICIAL")
            Return _RETENCIONJUDICIAL
        End Get
    End Property

    Public ReadOnly Property RETRIBUCIONBASICA() As ObjectSet(Of RETRIBUCIONBASICA)
        Get
            If _RETRIBUCIONBASICA Is Nothing Then _RETRIBUCIONBASICA = MyBase.CreateObjectSet(Of RETRIBUCIONBASICA)("RETRIBUCIONBASICA")
            Return _RETRIBUCIONBASICA
        End Get
    End Property

    Public ReadOnly Property ROLESDEPARTAMENTOSCH() As ObjectSet(Of ROLESDEPARTAMENTOSCH)
        Get
            If _ROLESDEPARTAMENTOSCH Is Nothing Then _ROLESDEPARTAMENTOSCH = MyBase.CreateObjectSet(Of ROLESDEPARTAMENTOSCH)("ROLESDEPARTAMENTOSCH")
            Return _ROLESDEPARTAMENTOSCH
        End Get
    End Property

    ''' <summary>
    ''' Short names are used exactly as written; the model must have a set called RPT in the default
    ''' container.
    ''' </summary>
    Public ReadOnly Property RPT() As ObjectSet(Of RPT)
        Get
            If _RPT Is Nothing Then _RPT = MyBase.CreateObjectSet(Of RPT)("RPT")
            Return _RPT
        End Get
    End Property

    ''' <summary>
    ''' The underscore is part of the set name; the literal must match it character for character.
    ''' </summary>
    Public ReadOnly Property RPT_DESCRIP() As ObjectSet(Of RPT_DESCRIP)
        Get
            If _RPT_DESCRIP Is Nothing Then _RPT_DESCRIP = MyBase.CreateObjectSet(Of RPT_DESCRIP)("RPT_DESCRIP")
            Return _RPT_DESCRIP
        End Get
    End Property

    Public ReadOnly Property SALAS() As ObjectSet(Of SALAS)
        Get
            If _SALAS Is Nothing Then _SALAS = MyBase.CreateObjectSet(Of SALAS)("SALAS")
            Return _SALAS
        End Get
    End Property

    Public ReadOnly Property SERVICIOS() As ObjectSet(Of SERVICIOS)
        Get
            If _SERVICIOS Is Nothing Then _SERVICIOS = MyBase.CreateObjectSet(Of SERVICIOS)("SERVICIOS")
            Return _SERVICIOS
        End Get
    End Property

    ''' <summary>
    ''' Commands issued through this set use the context's CommandTimeout, which applies to every
    ''' command the context sends.
    ''' </summary>
    Public ReadOnly Property SESIONES() As ObjectSet(Of SESIONES)
        Get
            If _SESIONES Is Nothing Then _SESIONES = MyBase.CreateObjectSet(Of SESIONES)("SESIONES")
            Return _SESIONES
        End Get
    End Property

    Public ReadOnly Property SITUACION() As ObjectSet(Of SITUACION)
        Get
            If _SITUACION Is Nothing Then _SITUACION = MyBase.CreateObjectSet(Of SITUACION)("SITUACION")
            Return _SITUACION
        End Get
    End Property

    Public ReadOnly Property SITUACIONACTUALIRPF() As ObjectSet(Of SITUACIONACTUALIRPF)
        Get
            If _SITUACIONACTUALIRPF Is Nothing Then _SITUACIONACTUALIRPF = MyBase.CreateObjectSet(Of SITUACIONACTUALIRPF)("SITUACIONACTUALIRPF")
            Return _SITUACIONACTUALIRPF
        End Get
    End Property

    Public ReadOnly Property SUBGRUPOSINCIDENCIAS() As ObjectSet(Of SUBGRUPOSINCIDENCIAS)
        Get
            If _SUBGRUPOSINCIDENCIAS Is Nothing Then _SUBGRUPOSINCIDENCIAS = MyBase.CreateObjectSet(Of SUBGRUPOSINCIDENCIAS)("SUBGRUPOSINCIDENCIAS")
            Return _SUBGRUPOSINCIDENCIAS
        End Get
    End Property

    Public ReadOnly Property SUBUNIDADADMINISTRATIVA() As ObjectSet(Of SUBUNIDADADMINISTRATIVA)
        Get
            If _SUBUNIDADADMINISTRATIVA Is Nothing Then _SUBUNIDADADMINISTRATIVA = MyBase.CreateObjectSet(Of SUBUNIDADADMINISTRATIVA)("SUBUNIDADADMINISTRATIVA")
            Return _SUBUNIDADADMINISTRATIVA
        End Get
    End Property

    Public ReadOnly Property SUPERVISORES() As ObjectSet(Of SUPERVISORES)
        Get
            If _SUPERVISORES Is Nothing Then _SUPERVISORES = MyBase.CreateObjectSet(Of SUPERVISORES)("SUPERVISORES")
            Return _SUPERVISORES
        End Get
    End Property

    Public ReadOnly Property TARIFACOTIZACION() As ObjectSet(Of TARIFACOTIZACION)
        Get
            If _TARIFACOTIZACION Is Nothing Then _TARIFACOTIZACION = MyBase.CreateObjectSet(Of TARIFACOTIZACION)("TARIFACOTIZACION")
            Return _TARIFACOTIZACION
        End Get
    End Property

    ''' <summary>
    ''' Ordered queries from this set can use Skip and Take to page in the store instead of loading
    ''' all rows.
    ''' </summary>
    Public ReadOnly Property TARJETAS() As ObjectSet(Of TARJETAS)
        Get
            If _TARJETAS Is Nothing Then _TARJETAS = MyBase.CreateObjectSet(Of TARJETAS)("TARJETAS")
            Return _TARJETAS
        End Get
    End Property

    Public ReadOnly Property TELETRABAJO() As ObjectSet(Of TELETRABAJO)
        Get
            If _TELETRABAJO Is Nothing Then _TELETRABAJO = MyBase.CreateObjectSet(Of TELETRABAJO)("TELETRABAJO")
            Return _TELETRABAJO
        End Get
    End Property

    Public ReadOnly Property TIPOACTOSADMINISTRATIVOS() As ObjectSet(Of TIPOACTOSADMINISTRATIVOS)
        Get
            If _TIPOACTOSADMINISTRATIVOS Is Nothing Then _TIPOACTOSADMINISTRATIVOS = MyBase.CreateObjectSet(Of TIPOACTOSADMINISTRATIVOS)("TIPOACTOSADMINISTRATIVOS")
            Return _TIPOACTOSADMINISTRATIVOS
        End Get
    End Property

    Public ReadOnly Property TIPOAPTOSADMINISTRATIVOS() As ObjectSet(Of TIPOAPTOSADMINISTRATIVOS)
        Get
            If _TIPOAPTOSADMINISTRATIVOS Is Nothing Then _TIPOAPTOSADMINISTRATIVOS = MyBase.CreateObjectSet(Of TIPOAPTOSADMINISTRATIVOS)("TIPOAPTOSADMINISTRATIVOS")
            Return _TIPOAPTOSADMINISTRATIVOS
        End Get
    End Property

    Public ReadOnly Property TIPOS_ALTOCARGO() As ObjectSet(Of TIPOS_ALTOCARGO)
        Get
            If _TIPOS_ALTOCARGO Is Nothing Then _TIPOS_ALTOCARGO = MyBase.CreateObjectSet(Of TIPOS_ALTOCARGO)("TIPOS_ALTOCARGO")
            Return _TIPOS_ALTOCARGO
        End Get
    End Property

    Public ReadOnly Property TIPOS_PERSONAL() As ObjectSet(Of TIPOS_PERSONAL)
        Get
            If _TIPOS_PERSONAL Is Nothing Then _TIPOS_PERSONAL = MyBase.CreateObjectSet(Of TIPOS_PERSONAL)("TIPOS_PERSONAL")
            Return _TIPOS_PERSONAL
        End Get
    End Property

    Public ReadOnly Property TIPOS_PERSONAS() As ObjectSet(Of TIPOS_PERSONAS)
        Get
            If _TIPOS_PERSONAS Is Nothing Then _TIPOS_PERSONAS = MyBase.CreateObjectSet(Of TIPOS_PERSONAS)("TIPOS_PERSONAS")
            Return _TIPOS_PERSONAS
        End Get
    End Property

    Public ReadOnly Property TIPOSDOCACTOSADMINPREP() As ObjectSet(Of TIPOSDOCACTOSADMINPREP)
        Get
            If _TIPOSDOCACTOSADMINPREP Is Nothing Then _TIPOSDOCACTOSADMINPREP = MyBase.CreateObjectSet(Of TIPOSDOCACTOSADMINPREP)("TIPOSDOCACTOSADMINPREP")
            Return _TIPOSDOCACTOSADMINPREP
        End Get
    End Property

    Public ReadOnly Property TIPOSESTADOSASISTENCIA() As ObjectSet(Of TIPOSESTADOSASISTENCIA)
        Get
            If _TIPOSESTADOSASISTENCIA Is Nothing Then _TIPOSESTADOSASISTENCIA = MyBase.CreateObjectSet(Of TIPOSESTADOSASISTENCIA)("TIPOSESTADOSASISTENCIA")
            Return _TIPOSESTADOSASISTENCIA
        End Get
    End Property

    Public ReadOnly Property TIPOSOCUPACIONES() As ObjectSet(Of TIPOSOCUPACIONES)
        Get
            If _TIPOSOCUPACIONES Is Nothing Then _TIPOSOCUPACIONES = MyBase.CreateObjectSet(Of TIPOSOCUPACIONES)("TIPOSOCUPACIONES")
            Return _TIPOSOCUPACIONES
        End Get
    End Property

    Public ReadOnly Property TIPOSPUESTOSTRABAJO() As ObjectSet(Of TIPOSPUESTOSTRABAJO)
        Get
            If _TIPOSPUESTOSTRABAJO Is Nothing Then _TIPOSPUESTOSTRABAJO = MyBase.CreateObjectSet(Of TIPOSPUESTOSTRABAJO)("TIPOSPUESTOSTRABAJO")
            Return _TIPOSPUESTOSTRABAJO
        End Get
    End Property

    Public ReadOnly Property TIPOSSESIONES() As ObjectSet(Of TIPOSSESIONES)
        Get
            If _TIPOSSESIONES Is Nothing Then _TIPOSSESIONES = MyBase.CreateObjectSet(Of TIPOSSESIONES)("TIPOSSESIONES")
            Return _TIPOSSESIONES
        End Get
    End Property

    Public ReadOnly Property TIPOSTRAMOS() As ObjectSet(Of TIPOSTRAMOS)
        Get
            If _TIPOSTRAMOS Is Nothing Then _TIPOSTRAMOS = MyBase.CreateObjectSet(Of TIPOSTRAMOS)("TIPOSTRAMOS")
            Return _TIPOSTRAMOS
        End Get
    End Property

    ''' <summary>
    ''' Projecting with Select into an anonymous type returns plain values that the context does not
    ''' track, so changing them saves nothing.
    ''' </summary>
    Public ReadOnly Property TITULACIONES() As ObjectSet(Of TITULACIONES)
        Get
            If _TITULACIONES Is Nothing Then _TITULACIONES = MyBase.CreateObjectSet(Of TITULACIONES)("TITULACIONES")
            Return _TITULACIONES
        End Get
    End Property

    Public ReadOnly Property TRABAJADORTIEMPOPARCIAL() As ObjectSet(Of TRABAJADORTIEMPOPARCIAL)
        Get
            If _TRABAJADORTIEMPOPARCIAL Is Nothing Then _TRABAJADORTIEMPOPARCIAL = MyBase.CreateObjectSet(Of TRABAJADORTIEMPOPARCIAL)("TRABAJADORTIEMPOPARCIAL")
            Return _TRABAJADORTIEMPOPARCIAL
        End Get
    End Property

    Public ReadOnly Property TRAMOSSILTRA() As ObjectSet(Of TRAMOSSILTRA)
        Get
            If _TRAMOSSILTRA Is Nothing Then _TRAMOSSILTRA = MyBase.CreateObjectSet(Of TRAMOSSILTRA)("TRAMOSSILTRA")
            Return _TRAMOSSILTRA
        End Get
    End Property

    Public ReadOnly Property TRIENIOS() As ObjectSet(Of TRIENIOS)
        Get
            If _TRIENIOS Is Nothing Then _TRIENIOS = MyBase.CreateObjectSet(Of TRIENIOS)("TRIENIOS")
            Return _TRIENIOS
        End Get
    End Property

    Public ReadOnly Property TRIENIOS_ALTOCARGO() As ObjectSet(Of TRIENIOS_ALTOCARGO)
        Get
            If _TRIENIOS_ALTOCARGO Is Nothing Then _TRIENIOS_ALTOCARGO = MyBase.CreateObjectSet(Of TRIENIOS_ALTOCARGO)("TRIENIOS_ALTOCARGO")
            Return _TRIENIOS_ALTOCARGO
        End Get
    End Property

    Public ReadOnly Property TURNOSTEMPORALES() As ObjectSet(Of TURNOSTEMPORALES)
        Get
            If _TURNOSTEMPORALES Is Nothing Then _TURNOSTEMPORALES = MyBase.CreateObjectSet(Of TURNOSTEMPORALES)("TURNOSTEMPORALES")
            Return _TURNOSTEMPORALES
        End Get
    End Property

    Public ReadOnly Property UNIDADADMINISTRATIVA() As ObjectSet(Of UNIDADADMINISTRATIVA)
        Get
            If _UNIDADADMINISTRATIVA Is Nothing Then _UNIDADADMINISTRATIVA = MyBase.CreateObjectSet(Of UNIDADADMINISTRATIVA)("UNIDADADMINISTRATIVA")
            Return _UNIDADADMINISTRATIVA
        End Get
    End Property

    ''' <summary>
    ''' A fresh context starts with _USUARIOS Nothing again and re-creates the set on its first
    ''' read.
    ''' </summary>
    Public ReadOnly Property USUARIOS() As ObjectSet(Of USUARIOS)
        Get
            If _USUARIOS Is Nothing Then _USUARIOS = MyBase.CreateObjectSet(Of USUARIOS)("USUARIOS")
            Return _USUARIOS
        End Get
    End Property

    Public ReadOnly Property VALIDACIONDOCUMENTOS() As ObjectSet(Of VALIDACIONDOCUMENTOS)
        Get
            If _VALIDACIONDOCUMENTOS Is Nothing Then _VALIDACIONDOCUMENTOS = MyBase.CreateObjectSet(Of VALIDACIONDOCUMENTOS)("VALIDACIONDOCUMENTOS")
            Return _VALIDACIONDOCUMENTOS
        End Get
    End Property

    Public ReadOnly Property VALORESNOMINA() As ObjectSet(Of VALORESNOMINA)
        Get
            If _VALORESNOMINA Is Nothing Then _VALORESNOMINA = MyBase.CreateObjectSet(Of VALORESNOMINA)("VALORESNOMINA")
            Return _VALORESNOMINA
        End Get
    End Property

    Public ReadOnly Property VEHICULOS() As ObjectSet(Of VEHICULOS)
        Get
            If _VEHICULOS Is Nothing Then _VEHICULOS = MyBase.CreateObjectSet(Of VEHICULOS)("VEHICULOS")
            Return _VEHICULOS
        End Get
    End Property

    Public ReadOnly Property VIDA_ADMINISTRATIVA() As ObjectSet(Of VIDA_ADMINISTRATIVA)
        Get
            If _VIDA_ADMINISTRATIVA Is Nothing Then _VIDA_ADMINISTRATIVA = MyBase.CreateObjectSet(Of VIDA_ADMINISTRATIVA)("VIDA_ADMINISTRATIVA")
            Return _VIDA_ADMINISTRATIVA
        End Get
    End Property

    ''' <summary>
    ''' Last of the set properties; the bare name is resolved against the default container named in
    ''' the constructors, so it must exist in that container.
    ''' </summary>
    Public ReadOnly Property V_ASISTENCIAS_EXTENDIDA() As ObjectSet(Of V_ASISTENCIAS_EXTENDIDA)
        Get
            If _V_ASISTENCIAS_EXTENDIDA Is Nothing Then _V_ASISTENCIAS_EXTENDIDA = MyBase.CreateObjectSet(Of V_ASISTENCIAS_EXTENDIDA)("V_ASISTENCIAS_EXTENDIDA")
            Return _V_ASISTENCIAS_EXTENDIDA
        End Get
    End Property

    ''' <summary>
    ''' Marks the object Added in this context; nothing is written until SaveChanges, which sends
    ''' one INSERT per added entity. The set is named directly, so this works even if the
    ''' ACTOSADMINPREP property was never read, and it leaves that cache untouched.
    ''' </summary>
    Public Sub AddToACTOSADMINPREP(ByVal aCTOSADMINPREP As ACTOSADMINPREP)
        MyBase.AddObject("ACTOSADMINPREP", aCTOSADMINPREP)
    End Sub

    ''' <summary>
    ''' AddObject also adds the related objects reachable from this one that the context does not
    ''' yet track, so one call can queue inserts for a whole graph.
    ''' </summary>
    Public Sub AddToADSCRIPCION(ByVal aDSCRIPCION As ADSCRIPCION)
        MyBase.AddObject("ADSCRIPCION", aDSCRIPCION)
    End Sub

    ''' <summary>
    ''' Until SaveChanges, an added entity holds a temporary EntityKey; the permanent key, including
    ''' store-generated values, appears after the insert succeeds.
    ''' </summary>
    Public Sub AddToALTOS_CARGOS(ByVal aLTOS_CARGOS As ALTOS_CARGOS)
        MyBase.AddObject("ALTOS_CARGOS", aLTOS_CARGOS)
    End Sub

    ''' <summary>
    ''' A Nothing argument is not filtered here; the base AddObject rejects it with an exception.
    ''' </summary>
    Public Sub AddToAMORTIZACIONESPRESTAMOS(ByVal aMORTIZACIONESPRESTAMOS As AMORTIZACIONESPRESTAMOS)
        MyBase.AddObject("AMORTIZACIONESPRESTAMOS", aMORTIZACIONESPRESTAMOS)
    End Sub

    ''' <summary>
    ''' An object tracked by a different context cannot be added here; the base call throws, since
    ''' an entity is tracked by one context at a time.
    ''' </summary>
    Public Sub AddToAPLICACION_PRESUPUESTARIA(ByVal aPLICACION_PRESUPUESTARIA As APLICACION_PRESUPUESTARIA)
        MyBase.AddObject("APLICACION_PRESUPUESTARIA", aPLICACION_PRESUPUESTARIA)
    End Sub

    ''' <summary>
    ''' The order of AddTo calls does not fix insert order: SaveChanges orders commands by the
    ''' model's relationships, so a child added before its parent is still inserted after it.
    ''' </summary>
    Public Sub AddToASCENDIENTES(ByVal aSCENDIENTES As ASCENDIENTES)
        MyBase.AddObject("ASCENDIENTES", aSCENDIENTES)
    End Sub

    ''' <summary>
    ''' This literal and the one in the ASCENDIENTESHISTORICOIRPF property are separate strings;
    ''' changing one alone makes the add and the query address different names, or makes the add
    ''' fail if the name is unknown.
    ''' </summary>
    Public Sub AddToASCENDIENTESHISTORICOIRPF(ByVal aSCENDIENTESHISTORICOIRPF As ASCENDIENTESHISTORICOIRPF)
        MyBase.AddObject("ASCENDIENTESHISTORICOIRPF", aSCENDIENTESHISTORICOIRPF)
    End Sub

    Public Sub AddToASIGNACIONTEMPORALCOBRADA(ByVal aSIGNACIONTEMPORALCOBRADA As ASIGNACIONTEMPORALCOBRADA)
        MyBase.AddObject("ASIGNACIONTEMPORALCOBRADA", aSIGNACIONTEMPORALCOBRADA)
    End Sub

    ''' <summary>
    ''' If SaveChanges fails, added objects stay in the Added state, so calling SaveChanges again
    ''' resends their inserts unless they are detached first.
    ''' </summary>
    Public Sub AddToASISTENCIAS(ByVal aSISTENCIAS As ASISTENCIAS)
        MyBase.AddObject("ASISTENCIAS", aSISTENCIAS)
    End Sub

    Public Sub AddToASISTENCIASSESIONES(ByVal aSISTENCIASSESIONES As ASISTENCIASSESIONES)
        MyBase.AddObject("ASISTENCIASSESIONES", aSISTENCIASSESIONES)
    End Sub

    Public Sub AddToAUTORIZACIONESGRUPOS(ByVal aUTORIZACIONESGRUPOS As AUTORIZACIONESGRUPOS)
        MyBase.AddObject("AUTORIZACIONESGRUPOS", aUTORIZACIONESGRUPOS)
    End Sub

    Public Sub AddToAUTORIZACIONESUSUARIOS(ByVal aUTORIZACIONESUSUARIOS As AUTORIZACIONESUSUARIOS)
        MyBase.AddObject("AUTORIZACIONESUSUARIOS", aUTORIZACIONESUSUARIOS)
    End Sub

    Public Sub AddToBANCOS(ByVal bANCOS As BANCOS)
        MyBase.AddObject("BANCOS", bANCOS)
    End Sub

    Public Sub AddToBLOQUEOS(ByVal bLOQUEOS As BLOQUEOS)
        MyBase.AddObject("BLOQUEOS", bLOQUEOS)
    End Sub

    Public Sub AddToCODIGOSPOSTALES(ByVal cODIGOSPOSTALES As CODIGOSPOSTALES)
        MyBase.AddObject("CODIGOSPOSTALES", cODIGOSPOSTALES)
    End Sub

    Public Sub AddToCOMARCAS(ByVal cOMARCAS As COMARCAS)
        MyBase.AddObject("COMARCAS", cOMARCAS)
    End Sub

    Public Sub AddToCOMPLEMENTONIVEL(ByVal cOMPLEMENTONIVEL As COMPLEMENTONIVEL)
        MyBase.AddObject("COMPLEMENTONIVEL", cOMPLEMENTONIVEL)
    End Sub

    Public Sub AddToCOMPLEMENTOSCARRERA(ByVal cOMPLEMENTOSCARRERA As COMPLEMENTOSCARRERA)
        MyBase.AddObject("COMPLEMENTOSCARRERA", cOMPLEMENTOSCARRERA)
    End Sub

    Public Sub AddToCONCEPTOSGENERALES(ByVal cONCEPTOSGENERALES As CONCEPTOSGENERALES)
        MyBase.AddObject("CONCEPTOSGENERALES", cONCEPTOSGENERALES)
    End Sub

    Public Sub AddToCONCEPTOSPUESTOSDETRABAJO(ByVal cONCEPTOSPUESTOSDETRABAJO As CONCEPTOSPUESTOSDETRABAJO)
        MyBase.AddObject("CONCEPTOSPUESTOSDETRABAJO", cONCEPTOSPUESTOSDETRABAJO)
    End Sub

    Public Sub AddToCONCEPTOSTIPOSPUESTOSTRABAJO(ByVal cONCEPTOSTIPOSPUESTOSTRABAJO As CONCEPTOSTIPOSPUESTOSTRABAJO)
        MyBase.AddObject("CONCEPTOSTIPOSPUESTOSTRABAJO", cONCEPTOSTIPOSPUESTOSTRABAJO)
    End Sub

    Public Sub AddToCONEXIONES(ByVal cONEXIONES As CONEXIONES)
        MyBase.AddObject("CONEXIONES", cONEXIONES)
    End Sub

    Public Sub AddToCONEXIONESBD(ByVal cONEXIONESBD As CONEXIONESBD)
        MyBase.AddObject("CONEXIONESBD", cONEXIONESBD)
    End Sub

    Public Sub AddToCONSOLIDACION_GRADO(ByVal cONSOLIDACION_GRADO As CONSOLIDACION_GRADO)
        MyBase.AddObject("CONSOLIDACION_GRADO", cONSOLIDACION_GRADO)
    End Sub

    ''' <summary>
    ''' Disposing the context before SaveChanges drops the pending insert; the caller still holds
    ''' the object itself as a plain instance.
    ''' </summary>
    Public Sub AddToCONTRATOS(ByVal cONTRATOS As CONTRATOS)
        MyBase.AddObject("CONTRATOS", cONTRATOS)
    End Sub

    Public Sub AddToCORREOS(ByVal cORREOS As CORREOS)
        MyBase.AddObject("CORREOS", cORREOS)
    End Sub

    Public Sub AddToCUENTASCORREO(ByVal cUENTASCORREO As CUENTASCORREO)
        MyBase.AddObject("CUENTASCORREO", cUENTASCORREO)
    End Sub

    Public Sub AddToCUENTASCOTIZACIONPATRONAL(ByVal cUENTASCOTIZACIONPATRONAL As CUENTASCOTIZACIONPATRONAL)
        MyBase.AddObject("CUENTASCOTIZACIONPATRONAL", cUENTASCOTIZACIONPATRONAL)
    End Sub

    Public Sub AddToCUERPO(ByVal cUERPO As CUERPO)
        MyBase.AddObject("CUERPO", cUERPO)
    End Sub

    Public Sub AddToCUMPLIMIENTO_TRIENIOS(ByVal cUMPLIMIENTO_TRIENIOS As CUMPLIMIENTO_TRIENIOS)
        MyBase.AddObject("CUMPLIMIENTO_TRIENIOS", cUMPLIMIENTO_TRIENIOS)
    End Sub

    Public Sub AddToCURSOS(ByVal cURSOS As CURSOS)
        MyBase.AddObject("CURSOS", cURSOS)
    End Sub

    Public Sub AddToDECLARACIONESDEVENGOS(ByVal dECLARACIONESDEVENGOS As DECLARACIONESDEVENGOS)
        MyBase.AddObject("DECLARACIONESDEVENGOS", dECLARACIONESDEVENGOS)
    End Sub

    Public Sub AddToDEDUCCIONESRETENCIONESJUDICI(ByVal dEDUCCIONESRETENCIONESJUDICI As DEDUCCIONESRETENCIONESJUDICI)
        MyBase.AddObject("DEDUCCIONESRETENCIONESJUDICI", dEDUCCIONESRETENCIONESJUDICI)
    End Sub

    Public Sub AddToDEPARTAMENTOSCH(ByVal dEPARTAMENTOSCH As DEPARTAMENTOSCH)
        MyBase.AddObject("DEPARTAMENTOSCH", dEPARTAMENTOSCH)
    End Sub

    Public Sub AddToDESGLOSETRIYCOMPLANTIGUEDAD(ByVal dESGLOSETRIYCOMPLANTIGUEDAD As DESGLOSETRIYCOMPLANTIGUEDAD)
        MyBase.AddObject("DESGLOSETRIYCOMPLANTIGUEDAD", dESGLOSETRIYCOMPLANTIGUEDAD)
    End Sub

    Public Sub AddToDEVENGOS(ByVal dEVENGOS As DEVENGOS)
        MyBase.AddObject("DEVENGOS", dEVENGOS)
    End Sub

    Public Sub AddToDIASACOMPENSARPERSONAS(ByVal dIASACOMPENSARPERSONAS As DIASACOMPENSARPERSONAS)
        MyBase.AddObject("DIASACOMPENSARPERSONAS", dIASACOMPENSARPERSONAS)
    End Sub

    Public Sub AddToDIASCOMPENSACION(ByVal dIASCOMPENSACION As DIASCOMPENSACION)
        MyBase.AddObject("DIASCOMPENSACION", dIASCOMPENSACION)
    End Sub

    Public Sub AddToDIFERENCIAPAGODELEGADO(ByVal dIFERENCIAPAGODELEGADO As DIFERENCIAPAGODELEGADO)
        MyBase.AddObject("DIFERENCIAPAGODELEGADO", dIFERENCIAPAGODELEGADO)
    End Sub

    Public Sub AddToDIFERENCIATRIENIOS(ByVal dIFERENCIATRIENIOS As DIFERENCIATRIENIOS)
        MyBase.AddObject("DIFERENCIATRIENIOS", dIFERENCIATRIENIOS)
    End Sub

    ''' <summary>
    ''' Example: create a DIPUTADOS, call this method, call SaveChanges: one INSERT is sent. A
    ''' second SaveChanges with no further changes sends nothing, since the entity is Unchanged
    ''' after the first.
    ''' </summary>
    Public Sub AddToDIPUTADOS(ByVal dIPUTADOS As DIPUTADOS)
        MyBase.AddObject("DIPUTADOS", dIPUTADOS)
    End Sub

    Public Sub AddToDOTACION(ByVal dOTACION As DOTACION)
        MyBase.AddObject("DOTACION", dOTACION)
    End Sub

    Public Sub AddToENFERMEDADES(ByVal eNFERMEDADES As ENFERMEDADES)
        MyBase.AddObject("ENFERMEDADES", eNFERMEDADES)
    End Sub

    Public Sub AddToENLACES(ByVal eNLACES As ENLACES)
        MyBase.AddObject("ENLACES", eNLACES)
    End Sub

    Public Sub AddToENUMERACIONES(ByVal eNUMERACIONES As ENUMERACIONES)
        MyBase.AddObject("ENUMERACIONES", eNUMERACIONES)
    End Sub

    Public Sub AddToESPECIFICOS(ByVal eSPECIFICOS As ESPECIFICOS)
        MyBase.AddObject("ESPECIFICOS", eSPECIFICOS)
    End Sub

    Public Sub AddToESTADOSASISTENCIA(ByVal eSTADOSASISTENCIA As ESTADOSASISTENCIA)
        MyBase.AddObject("ESTADOSASISTENCIA", eSTADOSASISTENCIA)
    End Sub

    Public Sub AddToEXCEPCIONESHORARIOS(ByVal eXCEPCIONESHORARIOS As EXCEPCIONESHORARIOS)
        MyBase.AddObject("EXCEPCIONESHORARIOS", eXCEPCIONESHORARIOS)
    End Sub

    Public Sub AddToEXCEPCIONESINCIDENCIAS(ByVal eXCEPCIONESINCIDENCIAS As EXCEPCIONESINCIDENCIAS)
        MyBase.AddObject("EXCEPCIONESINCIDENCIAS", eXCEPCIONESINCIDENCIAS)
    End Sub

    Public Sub AddToEXCEPCIONESPERMISOS(ByVal eXCEPCIONESPERMISOS As EXCEPCIONESPERMISOS)
        MyBase.AddObject("EXCEPCIONESPERMISOS", eXCEPCIONESPERMISOS)
    End Sub

    Public Sub AddToEXPEDIENTESPERSONAS(ByVal eXPEDIENTESPERSONAS As EXPEDIENTESPERSONAS)
        MyBase.AddObject("EXPEDIENTESPERSONAS", eXPEDIENTESPERSONAS)
    End Sub

    Public Sub AddToFAMILIA(ByVal fAMILIA As FAMILIA)
        MyBase.AddObject("FAMILIA", fAMILIA)
    End Sub

    Public Sub AddToFICHEROS(ByVal fICHEROS As FICHEROS)
        MyBase.AddObject("FICHEROS", fICHEROS)
    End Sub

    Public Sub AddToFICHEROSCONFIGURACION(ByVal fICHEROSCONFIGURACION As FICHEROSCONFIGURACION)
        MyBase.AddObject("FICHEROSCONFIGURACION", fICHEROSCONFIGURACION)
    End Sub

    Public Sub AddToFIESTAS(ByVal fIESTAS As FIESTAS)
        MyBase.AddObject("FIESTAS", fIESTAS)
    End Sub

    Public Sub AddToFORMACION(ByVal fORMACION As FORMACION)
        MyBase.AddObject("FORMACION", fORMACION)
    End Sub

    Public Sub AddToFORMACIONIMPARTIDA(ByVal fORMACIONIMPARTIDA As FORMACIONIMPARTIDA)
        MyBase.AddObject("FORMACIONIMPARTIDA", fORMACIONIMPARTIDA)
    End Sub

    ''' <summary>
    ''' No I/O happens here; the call only updates the state manager, so the cost shows up at
    ''' SaveChanges.
    ''' </summary>
    Public Sub AddToGRUPO(ByVal gRUPO As GRUPO)
        MyBase.AddObject("GRUPO", gRUPO)
    End Sub

    Public Sub AddToGRUPO_ALTOCARGO(ByVal gRUPO_ALTOCARGO As GRUPO_ALTOCARGO)
        MyBase.AddObject("GRUPO_ALTOCARGO", gRUPO_ALTOCARGO)
    End Sub

    Public Sub AddToGRUPOBD(ByVal gRUPOBD As GRUPOBD)
        MyBase.AddObject("GRUPOBD", gRUPOBD)
    End Sub

    Public Sub AddToGRUPOSENUMERACIONES(ByVal gRUPOSENUMERACIONES As GRUPOSENUMERACIONES)
        MyBase.AddObject("GRUPOSENUMERACIONES", gRUPOSENUMERACIONES)
    End Sub

    Public Sub AddToGRUPOSINCIDENCIAS(ByVal gRUPOSINCIDENCIAS As GRUPOSINCIDENCIAS)
        MyBase.AddObject("GRUPOSINCIDENCIAS", gRUPOSINCIDENCIAS)
    End Sub

    Public Sub AddToGRUPOSMENUS(ByVal gRUPOSMENUS As GRUPOSMENUS)
        MyBase.AddObject("GRUPOSMENUS", gRUPOSMENUS)
    End Sub

    Public Sub AddToGRUPOSUSUARIOS(ByVal gRUPOSUSUARIOS As GRUPOSUSUARIOS)
        MyBase.AddObject("GRUPOSUSUARIOS", gRUPOSUSUARIOS)
    End Sub

    ''' <summary>
    ''' After this call the ObjectStateManager reports the object as Added, yet a query on the HIJOS
    ''' set still won't return it until it is saved.
    ''' </summary>
    Public Sub AddToHIJOS(ByVal hIJOS As HIJOS)
        MyBase.AddObject("HIJOS", hIJOS)
    End Sub

    Public Sub AddToHIJOSHISTORICOIRPF(ByVal hIJOSHISTORICOIRPF As HIJOSHISTORICOIRPF)
        MyBase.AddObject("HIJOSHISTORICOIRPF", hIJOSHISTORICOIRPF)
    End Sub

    Public Sub AddToHISTORICOIRPF(ByVal hISTORICOIRPF As HISTORICOIRPF)
        MyBase.AddObject("HISTORICOIRPF", hISTORICOIRPF)
    End Sub

    Public Sub AddToHORARIOS(ByVal hORARIOS As HORARIOS)
        MyBase.AddObject("HORARIOS", hORARIOS)
    End Sub

    Public Sub AddToHORARIOSCURSOS(ByVal hORARIOSCURSOS As HORARIOSCURSOS)
        MyBase.AddObject("HORARIOSCURSOS", hORARIOSCURSOS)
    End Sub

    Public Sub AddToHORARIOSPERSONAS(ByVal hORARIOSPERSONAS As HORARIOSPERSONAS)
        MyBase.AddObject("HORARIOSPERSONAS", hORARIOSPERSONAS)
    End Sub

    Public Sub AddToHORASEXTRAS(ByVal hORASEXTRAS As HORASEXTRAS)
        MyBase.AddObject("HORASEXTRAS", hORASEXTRAS)
    End Sub

    Public Sub AddToHORASMES(ByVal hORASMES As HORASMES)
        MyBase.AddObject("HORASMES", hORASMES)
    End Sub

    Public Sub AddToHORASSINDICALES(ByVal hORASSINDICALES As HORASSINDICALES)
        MyBase.AddObject("HORASSINDICALES", hORASSINDICALES)
    End Sub

    Public Sub AddToHUELGAS(ByVal hUELGAS As HUELGAS)
        MyBase.AddObject("HUELGAS", hUELGAS)
    End Sub

    Public Sub AddToIDIOMAS(ByVal iDIOMAS As IDIOMAS)
        MyBase.AddObject("IDIOMAS", iDIOMAS)
    End Sub

    Public Sub AddToINCIDENCIAS(ByVal iNCIDENCIAS As INCIDENCIAS)
        MyBase.AddObject("INCIDENCIAS", iNCIDENCIAS)
    End Sub

    Public Sub AddToINCIDENCIASCONTROLHORARIO(ByVal iNCIDENCIASCONTROLHORARIO As INCIDENCIASCONTROLHORARIO)
        MyBase.AddObject("INCIDENCIASCONTROLHORARIO", iNCIDENCIASCONTROLHORARIO)
    End Sub

    Public Sub AddToLEGISLATURAS(ByVal lEGISLATURAS As LEGISLATURAS)
        MyBase.AddObject("LEGISLATURAS", lEGISLATURAS)
    End Sub

    Public Sub AddToLINEASVIDAADMINISTRATIVA(ByVal lINEASVIDAADMINISTRATIVA As LINEASVIDAADMINISTRATIVA)
        MyBase.AddObject("LINEASVIDAADMINISTRATIVA", lINEASVIDAADMINISTRATIVA)
    End Sub

    ''' <summary>
    ''' Each AddTo method addresses its set by a string rather than through the cached property, so
    ''' calling it never forces the matching ObjectSet into existence.
    ''' </summary>
    Public Sub AddToLOGS(ByVal lOGS As LOGS)
        MyBase.AddObject("LOGS", lOGS)
    End Sub

    Public Sub AddToMAPEOSUSUARIOS(ByVal mAPEOSUSUARIOS As MAPEOSUSUARIOS)
        MyBase.AddObject("MAPEOSUSUARIOS", mAPEOSUSUARIOS)
    End Sub

    Public Sub AddToMATERNIDADES(ByVal mATERNIDADES As MATERNIDADES)
        MyBase.AddObject("MATERNIDADES", mATERNIDADES)
    End Sub

    Public Sub AddToMENUS(ByVal mENUS As MENUS)
        MyBase.AddObject("MENUS", mENUS)
    End Sub

    Public Sub AddToMOTIVOS_ADMINISTRATIVOS(ByVal mOTIVOS_ADMINISTRATIVOS As MOTIVOS_ADMINISTRATIVOS)
        MyBase.AddObject("MOTIVOS_ADMINISTRATIVOS", mOTIVOS_ADMINISTRATIVOS)
    End Sub

    Public Sub AddToMUNICIPIOS(ByVal mUNICIPIOS As MUNICIPIOS)
        MyBase.AddObject("MUNICIPIOS", mUNICIPIOS)
    End Sub

    Public Sub AddToNIVEL(ByVal nIVEL As NIVEL)
        MyBase.AddObject("NIVEL", nIVEL)
    End Sub

    ''' <summary>
    ''' To cancel a pending add before saving, detach the object or delete it through the context;
    ''' either removes the Added entry, so no INSERT is sent.
    ''' </summary>
    Public Sub AddToNOMINAS(ByVal nOMINAS As NOMINAS)
        MyBase.AddObject("NOMINAS", nOMINAS)
    End Sub

    Public Sub AddToNOMINATRABAJADORCABECERA(ByVal nOMINATRABAJADORCABECERA As NOMINATRABAJADORCABECERA)
        MyBase.AddObject("NOMINATRABAJADORCABECERA", nOMINATRABAJADORCABECERA)
    End Sub

    Public Sub AddToNOMINATRABAJADORLINEA(ByVal nOMINATRABAJADORLINEA As NOMINATRABAJADORLINEA)
        MyBase.AddObject("NOMINATRABAJADORLINEA", nOMINATRABAJADORLINEA)
    End Sub

    Public Sub AddToNOMINATRABAJADORLINEADESGLOSE(ByVal nOMINATRABAJADORLINEADESGLOSE As NOMINATRABAJADORLINEADESGLOSE)
        MyBase.AddObject("NOMINATRABAJADORLINEADESGLOSE", nOMINATRABAJADORLINEADESGLOSE)
    End Sub

    Public Sub AddToNOMINATRABAJADORPAGOESPECIE(ByVal nOMINATRABAJADORPAGOESPECIE As NOMINATRABAJADORPAGOESPECIE)
        MyBase.AddObject("NOMINATRABAJADORPAGOESPECIE", nOMINATRABAJADORPAGOESPECIE)
    End Sub

    Public Sub AddToOCUPACION(ByVal oCUPACION As OCUPACION)
        MyBase.AddObject("OCUPACION", oCUPACION)
    End Sub

    Public Sub AddToOTRASRETRIBUCIONES(ByVal oTRASRETRIBUCIONES As OTRASRETRIBUCIONES)
        MyBase.AddObject("OTRASRETRIBUCIONES", oTRASRETRIBUCIONES)
    End Sub

    Public Sub AddToPAGINASWEBINTRANET(ByVal pAGINASWEBINTRANET As PAGINASWEBINTRANET)
        MyBase.AddObject("PAGINASWEBINTRANET", pAGINASWEBINTRANET)
    End Sub

    Public Sub AddToPARTIDOSPOLITICOS(ByVal pARTIDOSPOLITICOS As PARTIDOSPOLITICOS)
        MyBase.AddObject("PARTIDOSPOLITICOS", pARTIDOSPOLITICOS)
    End Sub

    Public Sub AddToPERCEPTORES(ByVal pERCEPTORES As PERCEPTORES)
        MyBase.AddObject("PERCEPTORES", pERCEPTORES)
    End Sub

    Public Sub AddToPERIODOSSILTRA(ByVal pERIODOSSILTRA As PERIODOSSILTRA)
        MyBase.AddObject("PERIODOSSILTRA", pERIODOSSILTRA)
    End Sub

    Public Sub AddToPERMISOS(ByVal pERMISOS As PERMISOS)
        MyBase.AddObject("PERMISOS", pERMISOS)
    End Sub

    Public Sub AddToPERMISOSSINRETRIBUCION(ByVal pERMISOSSINRETRIBUCION As PERMISOSSINRETRIBUCION)
        MyBase.AddObject("PERMISOSSINRETRIBUCION", pERMISOSSINRETRIBUCION)
    End Sub

    ''' <summary>
    ''' Store constraints and defaults apply only at SaveChanges; an object that breaks a constraint
    ''' is accepted here and fails there.
    ''' </summary>
    Public Sub AddToPERSONAS(ByVal pERSONAS As PERSONAS)
        MyBase.AddObject("PERSONAS", pERSONAS)
    End Sub

    Public Sub AddToPERSONASCURSOS(ByVal pERSONASCURSOS As PERSONASCURSOS)
        MyBase.AddObject("PERSONASCURSOS", pERSONASCURSOS)
    End Sub

    Public Sub AddToPERSONASLEGISLATURAS(ByVal pERSONASLEGISLATURAS As PERSONASLEGISLATURAS)
        MyBase.AddObject("PERSONASLEGISLATURAS", pERSONASLEGISLATURAS)
    End Sub

    Public Sub AddToPICADAS(ByVal pICADAS As PICADAS)
        MyBase.AddObject("PICADAS", pICADAS)
    End Sub

    Public Sub AddToPLANTILLAS(ByVal pLANTILLAS As PLANTILLAS)
        MyBase.AddObject("PLANTILLAS", pLANTILLAS)
    End Sub

    Public Sub AddToPOSIBLESESTADOSASISTENCIA(ByVal pOSIBLESESTADOSASISTENCIA As POSIBLESESTADOSASISTENCIA)
        MyBase.AddObject("POSIBLESESTADOSASISTENCIA", pOSIBLESESTADOSASISTENCIA)
    End Sub

    Public Sub AddToPRESTAMOS(ByVal pRESTAMOS As PRESTAMOS)
        MyBase.AddObject("PRESTAMOS", pRESTAMOS)
    End Sub

    Public Sub AddToPROCESOS(ByVal pROCESOS As PROCESOS)
        MyBase.AddObject("PROCESOS", pROCESOS)
    End Sub

    Public Sub AddToPRODUCTIVIDAD(ByVal pRODUCTIVIDAD As PRODUCTIVIDAD)
        MyBase.AddObject("PRODUCTIVIDAD", pRODUCTIVIDAD)
    End Sub

    Public Sub AddToPROFESORESCURSOS(ByVal pROFESORESCURSOS As PROFESORESCURSOS)
        MyBase.AddObject("PROFESORESCURSOS", pROFESORESCURSOS)
    End Sub

    Public Sub AddToPROVINCIAS(ByVal pROVINCIAS As PROVINCIAS)
        MyBase.AddObject("PROVINCIAS", pROVINCIAS)
    End Sub

    Public Sub AddToPROVISION(ByVal pROVISION As PROVISION)
        MyBase.AddObject("PROVISION", pROVISION)
    End Sub

    Public Sub AddToPUESTOS(ByVal pUESTOS As PUESTOS)
        MyBase.AddObject("PUESTOS", pUESTOS)
    End Sub

    Public Sub AddToPUESTOSTRABAJO(ByVal pUESTOSTRABAJO As PUESTOSTRABAJO)
        MyBase.AddObject("PUESTOSTRABAJO", pUESTOSTRABAJO)
    End Sub

    Public Sub AddToREDUCCIONDEJORNADA(ByVal rEDUCCIONDEJORNADA As REDUCCIONDEJORNADA)
        MyBase.AddObject("REDUCCIONDEJORNADA", rEDUCCIONDEJORNADA)
    End Sub

    Public Sub AddToREGISTRODEACTIVIDADREST(ByVal rEGISTRODEACTIVIDADREST As REGISTRODEACTIVIDADREST)
        MyBase.AddObject("REGISTRODEACTIVIDADREST", rEGISTRODEACTIVIDADREST)
    End Sub

    ''' <summary>
    ''' If a navigation property of the new object points at an already-tracked entity, the two
    ''' become related; the tracked one stays Unchanged and only the new one is inserted.
    ''' </summary>
    Public Sub AddToRELOJES(ByVal rELOJES As RELOJES)
        MyBase.AddObject("RELOJES", rELOJES)
    End Sub

    Public Sub AddToRETENCIONJUDICIAL(ByVal rETENCIONJUDICIAL As RETENCIONJUDICIAL)
        MyBase.AddObject("RETENCIONJUDICIAL", rETENCIONJUDICIAL)
    End Sub

    Public Sub AddToRETRIBUCIONBASICA(ByVal rETRIBUCIONBASICA As RETRIBUCIONBASICA)
        MyBase.AddObject("RETRIBUCIONBASICA", rETRIBUCIONBASICA)
    End Sub

    Public Sub AddToROLESDEPARTAMENTOSCH(ByVal rOLESDEPARTAMENTOSCH As ROLESDEPARTAMENTOSCH)
        MyBase.AddObject("ROLESDEPARTAMENTOSCH", rOLESDEPARTAMENTOSCH)
    End Sub

    ''' <summary>
    ''' AddObject qualifies the bare name RPT with the default container from the constructor before
    ''' looking it up.
    ''' </summary>
    Public Sub AddToRPT(ByVal rPT As RPT)
        MyBase.AddObject("RPT", rPT)
    End Sub

    Public Sub AddToRPT_DESCRIP(ByVal rPT_DESCRIP As RPT_DESCRIP)
        MyBase.AddObject("RPT_DESCRIP", rPT_DESCRIP)
    End Sub

    Public Sub AddToSALAS(ByVal sALAS As SALAS)
        MyBase.AddObject("SALAS", sALAS)
    End Sub

    Public Sub AddToSERVICIOS(ByVal sERVICIOS As SERVICIOS)
        MyBase.AddObject("SERVICIOS", sERVICIOS)
    End Sub

    Public Sub AddToSESIONES(ByVal sESIONES As SESIONES)
        MyBase.AddObject("SESIONES", sESIONES)
    End Sub

    Public Sub AddToSITUACION(ByVal sITUACION As SITUACION)
        MyBase.AddObject("SITUACION", sITUACION)
    End Sub

    Public Sub AddToSITUACIONACTUALIRPF(ByVal sITUACIONACTUALIRPF As SITUACIONACTUALIRPF)
        MyBase.AddObject("SITUACIONACTUALIRPF", sITUACIONACTUALIRPF)
    End Sub

    Public Sub AddToSUBGRUPOSINCIDENCIAS(ByVal sUBGRUPOSINCIDENCIAS As SUBGRUPOSINCIDENCIAS)
        MyBase.AddObject("SUBGRUPOSINCIDENCIAS", sUBGRUPOSINCIDENCIAS)
    End Sub

    Public Sub AddToSUBUNIDADADMINISTRATIVA(ByVal sUBUNIDADADMINISTRATIVA As SUBUNIDADADMINISTRATIVA)
        MyBase.AddObject("SUBUNIDADADMINISTRATIVA", sUBUNIDADADMINISTRATIVA)
    End Sub

    Public Sub AddToSUPERVISORES(ByVal sUPERVISORES As SUPERVISORES)
        MyBase.AddObject("SUPERVISORES", sUPERVISORES)
    End Sub

    Public Sub AddToTARIFACOTIZACION(ByVal tARIFACOTIZACION As TARIFACOTIZACION)
        MyBase.AddObject("TARIFACOTIZACION", tARIFACOTIZACION)
    End Sub

    Public Sub AddToTARJETAS(ByVal tARJETAS As TARJETAS)
        MyBase.AddObject("TARJETAS", tARJETAS)
    End Sub

    Public Sub AddToTELETRABAJO(ByVal tELETRABAJO As TELETRABAJO)
        MyBase.AddObject("TELETRABAJO", tELETRABAJO)
    End Sub

    Public Sub AddToTIPOACTOSADMINISTRATIVOS(ByVal tIPOACTOSADMINISTRATIVOS As TIPOACTOSADMINISTRATIVOS)
        MyBase.AddObject("TIPOACTOSADMINISTRATIVOS", tIPOACTOSADMINISTRATIVOS)
    End Sub

    Public Sub AddToTIPOAPTOSADMINISTRATIVOS(ByVal tIPOAPTOSADMINISTRATIVOS As TIPOAPTOSADMINISTRATIVOS)
        MyBase.AddObject("TIPOAPTOSADMINISTRATIVOS", tIPOAPTOSADMINISTRATIVOS)
    End Sub

    Public Sub AddToTIPOS_ALTOCARGO(ByVal tIPOS_ALTOCARGO As TIPOS_ALTOCARGO)
        MyBase.AddObject("TIPOS_ALTOCARGO", tIPOS_ALTOCARGO)
    End Sub

    Public Sub AddToTIPOS_PERSONAL(ByVal tIPOS_PERSONAL As TIPOS_PERSONAL)
        MyBase.AddObject("TIPOS_PERSONAL", tIPOS_PERSONAL)
    End Sub

    Public Sub AddToTIPOS_PERSONAS(ByVal tIPOS_PERSONAS As TIPOS_PERSONAS)
        MyBase.AddObject("TIPOS_PERSONAS", tIPOS_PERSONAS)
    End Sub

    Public Sub AddToTIPOSDOCACTOSADMINPREP(ByVal tIPOSDOCACTOSADMINPREP As TIPOSDOCACTOSADMINPREP)
        MyBase.AddObject("TIPOSDOCACTOSADMINPREP", tIPOSDOCACTOSADMINPREP)
    End Sub

    Public Sub AddToTIPOSESTADOSASISTENCIA(ByVal tIPOSESTADOSASISTENCIA As TIPOSESTADOSASISTENCIA)
        MyBase.AddObject("TIPOSESTADOSASISTENCIA", tIPOSESTADOSASISTENCIA)
    End Sub

    Public Sub AddToTIPOSOCUPACIONES(ByVal tIPOSOCUPACIONES As TIPOSOCUPACIONES)
        MyBase.AddObject("TIPOSOCUPACIONES", tIPOSOCUPACIONES)
    End Sub

    Public Sub AddToTIPOSPUESTOSTRABAJO(ByVal tIPOSPUESTOSTRABAJO As TIPOSPUESTOSTRABAJO)
        MyBase.AddObject("TIPOSPUESTOSTRABAJO", tIPOSPUESTOSTRABAJO)
    End Sub

    Public Sub AddToTIPOSSESIONES(ByVal tIPOSSESIONES As TIPOSSESIONES)
        MyBase.AddObject("TIPOSSESIONES", tIPOSSESIONES)
    End Sub

    Public Sub AddToTIPOSTRAMOS(ByVal tIPOSTRAMOS As TIPOSTRAMOS)
        MyBase.AddObject("TIPOSTRAMOS", tIPOSTRAMOS)
    End Sub

    Public Sub AddToTITULACIONES(ByVal tITULACIONES As TITULACIONES)
        MyBase.AddObject("TITULACIONES", tITULACIONES)
    End Sub

    Public Sub AddToTRABAJADORTIEMPOPARCIAL(ByVal tRABAJADORTIEMPOPARCIAL As TRABAJADORTIEMPOPARCIAL)
        MyBase.AddObject("TRABAJADORTIEMPOPARCIAL", tRABAJADORTIEMPOPARCIAL)
    End Sub

    Public Sub AddToTRAMOSSILTRA(ByVal tRAMOSSILTRA As TRAMOSSILTRA)
        MyBase.AddObject("TRAMOSSILTRA", tRAMOSSILTRA)
    End Sub

    Public Sub AddToTRIENIOS(ByVal tRIENIOS As TRIENIOS)
        MyBase.AddObject("TRIENIOS", tRIENIOS)
    End Sub

    Public Sub AddToTRIENIOS_ALTOCARGO(ByVal tRIENIOS_ALTOCARGO As TRIENIOS_ALTOCARGO)
        MyBase.AddObject("TRIENIOS_ALTOCARGO", tRIENIOS_ALTOCARGO)
    End Sub

    Public Sub AddToTURNOSTEMPORALES(ByVal tURNOSTEMPORALES As TURNOSTEMPORALES)
        MyBase.AddObject("TURNOSTEMPORALES", tURNOSTEMPORALES)
    End Sub

    Public Sub AddToUNIDADADMINISTRATIVA(ByVal uNIDADADMINISTRATIVA As UNIDADADMINISTRATIVA)
        MyBase.AddObject("UNIDADADMINISTRATIVA", uNIDADADMINISTRATIVA)
    End Sub

    ''' <summary>
    ''' The method returns nothing, so the caller's own reference is the only handle for reading a
    ''' store-generated key after SaveChanges.
    ''' </summary>
    Public Sub AddToUSUARIOS(ByVal uSUARIOS As USUARIOS)
        MyBase.AddObject("USUARIOS", uSUARIOS)
    End Sub

    Public Sub AddToVALIDACIONDOCUMENTOS(ByVal vALIDACIONDOCUMENTOS As VALIDACIONDOCUMENTOS)
        MyBase.AddObject("VALIDACIONDOCUMENTOS", vALIDACIONDOCUMENTOS)
    End Sub

    Public Sub AddToVALORESNOMINA(ByVal vALORESNOMINA As VALORESNOMINA)
        MyBase.AddObject("VALORESNOMINA", vALORESNOMINA)
    End Sub

    Public Sub AddToVEHICULOS(ByVal vEHICULOS As VEHICULOS)
        MyBase.AddObject("VEHICULOS", vEHICULOS)
    End Sub

    Public Sub AddToVIDA_ADMINISTRATIVA(ByVal vIDA_ADMINISTRATIVA As VIDA_ADMINISTRATIVA)
        MyBase.AddObject("VIDA_ADMINISTRATIVA", vIDA_ADMINISTRATIVA)
    End Sub

    ''' <summary>
    ''' Last AddTo method; every one above has this same single-call shape, so any change in how
    ''' objects are added has to be made in each of them.
    ''' </summary>
    Public Sub AddToV_ASISTENCIAS_EXTENDIDA(ByVal v_ASISTENCIAS_EXTENDIDA As V_ASISTENCIAS_EXTENDIDA)
        MyBase.AddObject("V_ASISTENCIAS_EXTENDIDA", v_ASISTENCIAS_EXTENDIDA)
    End Sub

    ''' <summary>
    ''' Runs the function import RESET_SEQUENCE with two inputs and returns ExecuteFunction's count.
    ''' ObjectParameter infers its type from a value, but Nothing carries no type, so each null
    ''' input goes through the constructor that takes a Type; that parameter has no value and
    ''' reaches the store as a null of the declared type.
    ''' </summary>
    Public Function RESET_SEQUENCE(ByVal p_SEQ_NAME As String, ByVal p_VAL As Nullable(Of Decimal)) As Integer
        Dim p_SEQ_NAMEParameter As ObjectParameter
        ' Trace: RESET_SEQUENCE("S", 5D) takes both value branches, giving P_SEQ_NAME = "S" and
        ' P_VAL = 5; RESET_SEQUENCE(Nothing, Nothing) takes both type branches, giving a null
        ' String and a null Decimal. The routine runs in both cases.
        If p_SEQ_NAME IsNot Nothing Then
            p_SEQ_NAMEParameter = New ObjectParameter("P_SEQ_NAME", p_SEQ_NAME)
        Else
            p_SEQ_NAMEParameter = New ObjectParameter("P_SEQ_NAME", GetType(String))
        End If
        Dim p_VALParameter As ObjectParameter
        ' HasValue is the null test for the nullable Decimal; when it is true the Decimal itself
        ' becomes the value, so 100.5D reaches the routine as 100.5, with any rounding left to the
        ' store.
        If p_VAL.HasValue Then
            p_VALParameter = New ObjectParameter("P_VAL", p_VAL)
        Else
            p_VALParameter = New ObjectParameter("P_VAL", GetType(Decimal))
        End If
        ' The count returned is whatever the store command reports for this import; it is passed
        ' back unchanged, and nothing here checks it.
        Return MyBase.ExecuteFunction("RESET_SEQUENCE", p_SEQ_NAMEParameter, p_VALParameter)
    End Function

    ''' <summary>
    ''' Same shape as RESET_SEQUENCE but bound to the import RESET_SEQUENCE1; what runs in the store
    ''' depends only on how that import is mapped in the model.
    ''' </summary>
    Public Function RESET_SEQUENCE1(ByVal p_SEQ_NAME As String, ByVal p_VAL As Nullable(Of Decimal)) As Integer
        Dim p_SEQ_NAMEParameter As ObjectParameter
        If p_SEQ_NAME IsNot Nothing Then
            p_SEQ_NAMEParameter = New ObjectParameter("P_SEQ_NAME", p_SEQ_NAME)
        Else
            p_SEQ_NAMEParameter = New ObjectParameter("P_SEQ_NAME", GetType(String))
        End If
        Dim p_VALParameter As ObjectParameter
        If p_VAL.HasValue Then
            p_VALParameter = New ObjectParameter("P_VAL", p_VAL)
        Else
            p_VALParameter = New ObjectParameter("P_VAL", GetType(Decimal))
        End If
        ' ExecuteFunction matches P_SEQ_NAME and P_VAL against the parameter names the import
        ' declares, so these strings must follow any rename in the model.
        Return MyBase.ExecuteFunction("RESET_SEQUENCE1", p_SEQ_NAMEParameter, p_VALParameter)
    End Function

    ''' <summary>
    ''' Bound to RESET_SEQUENCE2; each call builds new ObjectParameter objects, so repeated calls
    ''' share no parameter objects.
    ''' </summary>
    Public Function RESET_SEQUENCE2(ByVal p_SEQ_NAME As String, ByVal p_VAL As Nullable(Of Decimal)) As Integer
        Dim p_SEQ_NAMEParameter As ObjectParameter
        If p_SEQ_NAME IsNot Nothing Then
            p_SEQ_NAMEParameter = New ObjectParameter("P_SEQ_NAME", p_SEQ_NAME)
        Else
            p_SEQ_NAMEParameter = New ObjectParameter("P_SEQ_NAME", GetType(String))
        End If
        Dim p_VALParameter As ObjectParameter
        If p_VAL.HasValue Then
            p_VALParameter = New ObjectParameter("P_VAL", p_VAL)
        Else
            p_VALParameter = New ObjectParameter("P_VAL", GetType(Decimal))
        End If
        ' No Try here: a failure in the store routine or on the connection reaches the caller as
        ' the exception ExecuteFunction raises.
        Return MyBase.ExecuteFunction("RESET_SEQUENCE2", p_SEQ_NAMEParameter, p_VALParameter)
    End Function

    ''' <summary>
    ''' Bound to RESET_SEQUENCE3; it runs at once and apart from SaveChanges, so entities pending in
    ''' this context stay pending, and the caller decides whether the reset comes before or after
    ''' saving them.
    ''' </summary>
    Public Function RESET_SEQUENCE3(ByVal p_SEQ_NAME As String, ByVal p_VAL As Nullable(Of Decimal)) As Integer
        Dim p_SEQ_NAMEParameter As ObjectParameter
        If p_SEQ_NAME IsNot Nothing Then
            p_SEQ_NAMEParameter = New ObjectParameter("P_SEQ_NAME", p_SEQ_NAME)
        Else
            p_SEQ_NAMEParameter = New ObjectParameter("P_SEQ_NAME", GetType(String))
        End If
        Dim p_VALParameter As ObjectParameter
        If p_VAL.HasValue Then
            p_VALParameter = New ObjectParameter("P_VAL", p_VAL)
        Else
            p_VALParameter = New ObjectParameter("P_VAL", GetType(Decimal))
        End If
        ' If the context's connection is closed, ExecuteFunction opens it for this call and closes
        ' it afterwards; a connection the caller opened stays open.
        Return MyBase.ExecuteFunction("RESET_SEQUENCE3", p_SEQ_NAMEParameter, p_VALParameter)
    End Function

    ''' <summary>
    ''' Bound to RESET_SEQUENCE4; Nothing for the name is not rejected, the call goes ahead with a
    ''' null P_SEQ_NAME, and the routine alone decides what that means.
    ''' </summary>
    Public Function RESET_SEQUENCE4(ByVal p_SEQ_NAME As String, ByVal p_VAL As Nullable(Of Decimal)) As Integer
        Dim p_SEQ_NAMEParameter As ObjectParameter
        If p_SEQ_NAME IsNot Nothing Then
            p_SEQ_NAMEParameter = New ObjectParameter("P_SEQ_NAME", p_SEQ_NAME)
        Else
            p_SEQ_NAMEParameter = New ObjectParameter("P_SEQ_NAME", GetType(String))
        End If
        Dim p_VALParameter As ObjectParameter
        If p_VAL.HasValue Then
            p_VALParameter = New ObjectParameter("P_VAL", p_VAL)
        Else
            p_VALParameter = New ObjectParameter("P_VAL", GetType(Decimal))
        End If
        Return MyBase.ExecuteFunction("RESET_SEQUENCE4", p_SEQ_NAMEParameter, p_VALParameter)
    End Function

    ''' <summary>
    ''' Bound to RESET_SEQUENCE5; a plain Decimal argument widens to Nullable(Of Decimal), so
    ''' RESET_SEQUENCE5("S", 1D) compiles and takes the value branch for P_VAL.
    ''' </summary>
    Public Function RESET_SEQUENCE5(ByVal p_SEQ_NAME As String, ByVal p_VAL As Nullable(Of Decimal)) As Integer
        Dim p_SEQ_NAMEParameter As ObjectParameter
        If p_SEQ_NAME IsNot Nothing Then
            p_SEQ_NAMEParameter = New ObjectParameter("P_SEQ_NAME", p_SEQ_NAME)
        Else
            p_SEQ_NAMEParameter = New ObjectParameter("P_SEQ_NAME", GetType(String))
        End If
        Dim p_VALParameter As ObjectParameter
        If p_VAL.HasValue Then
            p_VALParameter = New ObjectParameter("P_VAL", p_VAL)
        Else
            p_VALParameter = New ObjectParameter("P_VAL", GetType(Decimal))
        End If
        Return MyBase.ExecuteFunction("RESET_SEQUENCE5", p_SEQ_NAMEParameter, p_VALParameter)
    End Function

    ''' <summary>
    ''' Bound to RESET_SEQUENCE6; the context's CommandTimeout applies to this command as to
    ''' queries, and a routine that runs longer fails with a timeout from the provider.
    ''' </summary>
    Public Function RESET_SEQUENCE6(ByVal p_SEQ_NAME As String, ByVal p_VAL As Nullable(Of Decimal)) As Integer
        Dim p_SEQ_NAMEParameter As ObjectParameter
        If p_SEQ_NAME IsNot Nothing Then
            p_SEQ_NAMEParameter = New ObjectParameter("P_SEQ_NAME", p_SEQ_NAME)
        Else
            p_SEQ_NAMEParameter = New ObjectParameter("P_SEQ_NAME", GetType(String))
        End If
        Dim p_VALParameter As ObjectParameter
        If p_VAL.HasValue Then
            p_VALParameter = New ObjectParameter("P_VAL", p_VAL)
        Else
            p_VALParameter = New ObjectParameter("P_VAL", GetType(Decimal))
        End If
        Return MyBase.ExecuteFunction("RESET_SEQUENCE6", p_SEQ_NAMEParameter, p_VALParameter)
    End Function

    ''' <summary>
    ''' Bound to RESET_SEQUENCE7; the IsNot Nothing test looks only at the reference, so any
    ''' non-Nothing string is sent exactly as given.
    ''' </summary>
    Public Function RESET_SEQUENCE7(ByVal p_SEQ_NAME As String, ByVal p_VAL As Nullable(Of Decimal)) As Integer
        Dim p_SEQ_NAMEParameter As ObjectParameter
        If p_SEQ_NAME IsNot Nothing Then
            p_SEQ_NAMEParameter = New ObjectParameter("P_SEQ_NAME", p_SEQ_NAME)
        Else
            p_SEQ_NAMEParameter = New ObjectParameter("P_SEQ_NAME", GetType(String))
        End If
        Dim p_VALParameter As ObjectParameter
        If p_VAL.HasValue Then
            p_VALParameter = New ObjectParameter("P_VAL", p_VAL)
        Else
            p_VALParameter = New ObjectParameter("P_VAL", GetType(Decimal))
        End If
        Return MyBase.ExecuteFunction("RESET_SEQUENCE7", p_SEQ_NAMEParameter, p_VALParameter)
    End Function

    ''' <summary>
    ''' Bound to RESET_SEQUENCE8; the Integer return comes from the non-generic ExecuteFunction
    ''' overload, which materialises no entities or rows.
    ''' </summary>
    Public Function RESET_SEQUENCE8(ByVal p_SEQ_NAME As String, ByVal p_VAL As Nullable(Of Decimal)) As Integer
        Dim p_SEQ_NAMEParameter As ObjectParameter
        If p_SEQ_NAME IsNot Nothing Then
            p_SEQ_NAMEParameter = New ObjectParameter("P_SEQ_NAME", p_SEQ_NAME)
        Else
            p_SEQ_NAMEParameter = New ObjectParameter("P_SEQ_NAME", GetType(String))
        End If
        Dim p_VALParameter As ObjectParameter
        If p_VAL.HasValue Then
            p_VALParameter = New ObjectParameter("P_VAL", p_VAL)
        Else
            p_VALParameter = New ObjectParameter("P_VAL", GetType(Decimal))
        End If
        Return MyBase.ExecuteFunction("RESET_SEQUENCE8", p_SEQ_NAMEParameter, p_VALParameter)
    End Function

    ''' <summary>
    ''' Bound to RESET_SEQUENCE9; the numbered wrappers are separate copies of one body with no
    ''' shared helper, so changing how nulls are passed means changing every copy.
    ''' </summary>
    Public Function RESET_SEQUENCE9(ByVal p_SEQ_NAME As String, ByVal p_VAL As Nullable(Of Decimal)) As Integer
        Dim p_SEQ_NAMEParameter As ObjectParameter
        If p_SEQ_NAME IsNot Nothing Then
            p_SEQ_NAMEParameter = New ObjectParameter("P_SEQ_NAME", p_SEQ_NAME)
        Else
            p_SEQ_NAMEParameter = New ObjectParameter("P_SEQ_NAME", GetType(String))
        End If
        Dim p_VALParameter As ObjectParameter
        If p_VAL.HasValue Then
            p_VALParameter = New ObjectParameter("P_VAL", p_VAL)
        Else
            p_VALParameter = New ObjectParameter("P_VAL", GetType(Decimal))
        End If
        Return MyBase.ExecuteFunction("RESET_SEQUENCE9", p_SEQ_NAMEParameter, p_VALParameter)
    End Function

    ''' <summary>
    ''' Bound to RESET_SEQUENCE10; entities already tracked here are not refreshed after the call,
    ''' so store changes made by the routine stay unseen in them until they are refreshed.
    ''' </summary>
    Public Function RESET_SEQUENCE10(ByVal p_SEQ_NAME As String, ByVal p_VAL As Nullable(Of Decimal)) As Integer
        Dim p_SEQ_NAMEParameter As ObjectParameter
        If p_SEQ_NAME IsNot Nothing Then
            p_SEQ_NAMEParameter = New ObjectParameter("P_SEQ_NAME", p_SEQ_NAME)
        Else
            p_SEQ_NAMEParameter = New ObjectParameter("P_SEQ_NAME", GetType(String))
        End If
        Dim p_VALParameter As ObjectParameter
        If p_VAL.HasValue Then
            p_VALParameter = New ObjectParameter("P_VAL", p_VAL)
        Else
            p_VALParameter = New ObjectParameter("P_VAL", GetType(Decimal))
        End If
        Return MyBase.ExecuteFunction("RESET_SEQUENCE10", p_SEQ_NAMEParameter, p_VALParameter)
    End Function

    ''' <summary>
    ''' Bound to RESET_SEQUENCE11. Called with ("S", Nothing), the name takes the value branch and
    ''' P_VAL the type branch, so the routine receives "S" with a null value.
    ''' </summary>
    Public Function RESET_SEQUENCE11(ByVal p_SEQ_NAME As String, ByVal p_VAL As Nullable(Of Decimal)) As Integer
        Dim p_SEQ_NAMEParameter As ObjectParameter
        If p_SEQ_NAME IsNot Nothing Then
            p_SEQ_NAMEParameter = New ObjectParameter("P_SEQ_NAME", p_SEQ_NAME)
        Else
            p_SEQ_NAMEParameter = New ObjectParameter("P_SEQ_NAME", GetType(String))
        End If
        Dim p_VALParameter As ObjectParameter
        If p_VAL.HasValue Then
            p_VALParameter = New ObjectParameter("P_VAL", p_VAL)
        Else
            p_VALParameter = New ObjectParameter("P_VAL", GetType(Decimal))
        End If
        Return MyBase.ExecuteFunction("RESET_SEQUENCE11", p_SEQ_NAMEParameter, p_VALParameter)
    End Function

    ''' <summary>
    ''' Bound to RESET_SEQUENCE12; only the import name differs from the other wrappers, and the two
    ''' parameter names are the same in all of them.
    ''' </summary>
    Public Function RESET_SEQUENCE12(ByVal p_SEQ_NAME As String, ByVal p_VAL As Nullable(Of Decimal)) As Integer
        Dim p_SEQ_NAMEParameter As ObjectParameter
        If p_SEQ_NAME IsNot Nothing Then
            p_SEQ_NAMEParameter = New ObjectParameter("P_SEQ_NAME", p_SEQ_NAME)
        Else
            p_SEQ_NAMEParameter = New ObjectParameter("P_SEQ_NAME", GetType(String))
        End If
        Dim p_VALParameter As ObjectParameter
        If p_VAL.HasValue Then
            p_VALParameter = New ObjectParameter("P_VAL", p_VAL)
        Else
            p_VALParameter = New ObjectParameter("P_VAL", GetType(Decimal))
        End If
        Return MyBase.ExecuteFunction("RESET_SEQUENCE12", p_SEQ_NAMEParameter, p_VALParameter)
    End Function

    ''' <summary>
    ''' Bound to RESET_SEQUENCE13; the import name is resolved in the default container named in the
    ''' constructors, so an import missing from the model fails at this call, not at construction.
    ''' </summary>
    Public Function RESET_SEQUENCE13(ByVal p_SEQ_NAME As String, ByVal p_VAL As Nullable(Of Decimal)) As Integer
        Dim p_SEQ_NAMEParameter As ObjectParameter
        If p_SEQ_NAME IsNot Nothing Then
            p_SEQ_NAMEParameter = New ObjectParameter("P_SEQ_NAME", p_SEQ_NAME)
        Else
            p_SEQ_NAMEParameter = New ObjectParameter("P_SEQ_NAME", GetType(String))
        End If
        Dim p_VALParameter As ObjectParameter
        If p_VAL.HasValue Then
            p_VALParameter = New ObjectParameter("P_VAL", p_VAL)
        Else
            p_VALParameter = New ObjectParameter("P_VAL", GetType(Decimal))
        End If
        Return MyBase.ExecuteFunction("RESET_SEQUENCE13", p_SEQ_NAMEParameter, p_VALParameter)
    End Function

    ''' <summary>
    ''' Bound to RESET_SEQUENCE14; the String and the Decimal go into the parameters without
    ''' conversion here, leaving the mapping to store types to the provider.
    ''' </summary>
    Public Function RESET_SEQUENCE14(ByVal p_SEQ_NAME As String, ByVal p_VAL As Nullable(Of Decimal)) As Integer
        Dim p_SEQ_NAMEParameter As ObjectParameter
        If p_SEQ_NAME IsNot Nothing Then
            p_SEQ_NAMEParameter = New ObjectParameter("P_SEQ_NAME", p_SEQ_NAME)
        Else
            p_SEQ_NAMEParameter = New ObjectParameter("P_SEQ_NAME", GetType(String))
        End If
        Dim p_VALParameter As ObjectParameter
        If p_VAL.HasValue Then
            p_VALParameter = New ObjectParameter("P_VAL", p_VAL)
        Else
            p_VALParameter = New ObjectParameter("P_VAL", GetType(Decimal))
        End If
        Return MyBase.ExecuteFunction("RESET_SEQUENCE14", p_SEQ_NAMEParameter, p_VALParameter)
    End Function

    ''' <summary>
    ''' Bound to RESET_SEQUENCE15; the Decimal parameter keeps its type even when null, so the
    ''' provider sends a typed numeric null rather than an untyped one.
    ''' </summary>
    Public Function RESET_SEQUENCE15(ByVal p_SEQ_NAME As String, ByVal p_VAL As Nullable(Of Decimal)) As Integer
        Dim p_SEQ_NAMEParameter As ObjectParameter
        If p_SEQ_NAME IsNot Nothing Then
            p_SEQ_NAMEParameter = New ObjectParameter("P_SEQ_NAME", p_SEQ_NAME)
        Else
            p_SEQ_NAMEParameter = New ObjectParameter("P_SEQ_NAME", GetType(String))
        End If
        Dim p_VALParameter As ObjectParameter
        If p_VAL.HasValue Then
            p_VALParameter = New ObjectParameter("P_VAL", p_VAL)
        Else
            p_VALParameter = New ObjectParameter("P_VAL", GetType(Decimal))
        End If
        Return MyBase.ExecuteFunction("RESET_SEQUENCE15", p_SEQ_NAMEParameter, p_VALParameter)
    End Function

    ''' <summary>
    ''' Bound to RESET_SEQUENCE16; zero or negative values for p_VAL pass through as given, and any
    ''' range rule belongs to the routine.
    ''' </summary>
    Public Function RESET_SEQUENCE16(ByVal p_SEQ_NAME As String, ByVal p_VAL As Nullable(Of Decimal)) As Integer
        Dim p_SEQ_NAMEParameter As ObjectParameter
        If p_SEQ_NAME IsNot Nothing Then
            p_SEQ_NAMEParameter = New ObjectParameter("P_SEQ_NAME", p_SEQ_NAME)
        Else
            p_SEQ_NAMEParameter = New ObjectParameter("P_SEQ_NAME", GetType(String))
        End If
        Dim p_VALParameter As ObjectParameter
        If p_VAL.HasValue Then
            p_VALParameter = New ObjectParameter("P_VAL", p_VAL)
        Else
            p_VALParameter = New ObjectParameter("P_VAL", GetType(Decimal))
        End If
        Return MyBase.ExecuteFunction("RESET_SEQUENCE16", p_SEQ_NAMEParameter, p_VALParameter)
    End Function

    ''' <summary>
    ''' Bound to RESET_SEQUENCE17. Called with (Nothing, 3D), P_SEQ_NAME goes through the type
    ''' branch as a null String while P_VAL carries 3.
    ''' </summary>
    Public Function RESET_SEQUENCE17(ByVal p_SEQ_NAME As String, ByVal p_VAL As Nullable(Of Decimal)) As Integer
        Dim p_SEQ_NAMEParameter As ObjectParameter
        If p_SEQ_NAME IsNot Nothing Then
            p_SEQ_NAMEParameter = New ObjectParameter("P_SEQ_NAME", p_SEQ_NAME)
        Else
            p_SEQ_NAMEParameter = New ObjectParameter("P_SEQ_NAME", GetType(String))
        End If
        Dim p_VALParameter As ObjectParameter
        If p_VAL.HasValue Then
            p_VALParameter = New ObjectParameter("P_VAL", p_VAL)
        Else
            p_VALParameter = New ObjectParameter("P_VAL", GetType(Decimal))
        End If
        Return MyBase.ExecuteFunction("RESET_SEQUENCE17", p_SEQ_NAMEParameter, p_VALParameter)
    End Function

    ''' <summary>
    ''' Bound to RESET_SEQUENCE18; the call is synchronous, so the calling thread waits for the
    ''' routine to finish before the count comes back.
    ''' </summary>
    Public Function RESET_SEQUENCE18(ByVal p_SEQ_NAME As String, ByVal p_VAL As Nullable(Of Decimal)) As Integer
        Dim p_SEQ_NAMEParameter As ObjectParameter
        If p_SEQ_NAME IsNot Nothing Then
            p_SEQ_NAMEParameter = New ObjectParameter("P_SEQ_NAME", p_SEQ_NAME)
        Else
            p_SEQ_NAMEParameter = New ObjectParameter("P_SEQ_NAME", GetType(String))
        End If
        Dim p_VALParameter As ObjectParameter
        If p_VAL.HasValue Then
            p_VALParameter = New ObjectParameter("P_VAL", p_VAL)
        Else
            p_VALParameter = New ObjectParameter("P_VAL", GetType(Decimal))
        End If
        Return MyBase.ExecuteFunction("RESET_SEQUENCE18", p_SEQ_NAMEParameter, p_VALParameter)
    End Function

    ''' <summary>
    ''' Bound to RESET_SEQUENCE19; as an instance member it uses this context's connection and
    ''' settings, and another context instance would run it over its own connection.
    ''' </summary>
    Public Function RESET_SEQUENCE19(ByVal p_SEQ_NAME As String, ByVal p_VAL As Nullable(Of Decimal)) As Integer
        Dim p_SEQ_NAMEParameter As ObjectParameter
        If p_SEQ_NAME IsNot Nothing Then
            p_SEQ_NAMEParameter = New ObjectParameter("P_SEQ_NAME", p_SEQ_NAME)
        Else
            p_SEQ_NAMEParameter = New ObjectParameter("P_SEQ_NAME", GetType(String))
        End If
        Dim p_VALParameter As ObjectParameter
        If p_VAL.HasValue Then
            p_VALParameter = New ObjectParameter("P_VAL", p_VAL)
        Else
            p_VALParameter = New ObjectParameter("P_VAL", GetType(Decimal))
        End If
        Return MyBase.ExecuteFunction("RESET_SEQUENCE19", p_SEQ_NAMEParameter, p_VALParameter)
    End Function

    ''' <summary>
    ''' Bound to RESET_SEQUENCE20; the method name and the import literal match only by convention,
    ''' and the compiler checks neither against the model.
    ''' </summary>
    Public Function RESET_SEQUENCE20(ByVal p_SEQ_NAME As String, ByVal p_VAL As Nullable(Of Decimal)) As Integer
        Dim p_SEQ_NAMEParameter As ObjectParameter
        If p_SEQ_NAME IsNot Nothing Then
            p_SEQ_NAMEParameter = New ObjectParameter("P_SEQ_NAME", p_SEQ_NAME)
        Else
            p_SEQ_NAMEParameter = New ObjectParameter("P_SEQ_NAME", GetType(String))
        End If
        Dim p_VALParameter As ObjectParameter
        If p_VAL.HasValue Then
            p_VALParameter = New ObjectParameter("P_VAL", p_VAL)
        Else
            p_VALParameter = New ObjectParameter("P_VAL", GetType(Decimal))
        End If
        Return MyBase.ExecuteFunction("RESET_SEQUENCE20", p_SEQ_NAMEParameter, p_VALParameter)
    End Function

    ''' <summary>
    ''' Bound to RESET_SEQUENCE21 with the same null handling: a value parameter for each supplied
    ''' input, a typed empty parameter for each Nothing.
    ''' </summary>
    Public Function RESET_SEQUENCE21(ByVal p_SEQ_NAME As String, ByVal p_VAL As Nullable(Of Decimal)) As Integer
        Dim p_SEQ_NAMEParameter As ObjectParameter
        If p_SEQ_NAME IsNot Nothing Then
            p_SEQ_NAMEParameter = New ObjectParameter("P_SEQ_NAME", p_SEQ_NAME)
        Else
            p_SEQ_NAMEParameter = New ObjectParameter("P_SEQ_NAME", GetType(String))
        End If
        Dim p_VALParameter As ObjectParameter
        If p_VAL.HasValue Then
            p_VALParameter = New ObjectParameter("P_VAL", p_VAL)
        Else
            p_VALParameter = New ObjectParameter("P_VAL", GetType(Decimal))
        End If
        Return MyBase.ExecuteFunction("RESET_SEQUENCE21", p_SEQ_NAMEParameter, p_VALParameter)
    End Function

    ''' <summary>
    ''' Bound to RESET_SEQUENCE22; the ObjectSet caches and lazy loading play no part here, since
    ''' the routine is reached through the import name alone.
    ''' </summary>
    Public Function RESET_SEQUENCE22(ByVal p_SEQ_NAME As String, ByVal p_VAL As Nullable(Of Decimal)) As Integer
        Dim p_SEQ_NAMEParameter As ObjectParameter
        If p_SEQ_NAME IsNot Nothing Then
            p_SEQ_NAMEParameter = New ObjectParameter("P_SEQ_NAME", p_SEQ_NAME)
        Else
            p_SEQ_NAMEParameter = New ObjectParameter("P_SEQ_NAME", GetType(String))
        End If
        Dim p_VALParameter As ObjectParameter
        If p_VAL.HasValue Then
            p_VALParameter = New ObjectParameter("P_VAL", p_VAL)
        Else
            p_VALParameter = New ObjectParameter("P_VAL", GetType(Decimal))
        End If
        Return MyBase.ExecuteFunction("RESET_SEQUENCE22", p_SEQ_NAMEParameter, p_VALParameter)
    End Function

    ''' <summary>
    ''' Bound to RESET_SEQUENCE23; the two branches are independent, so the four input combinations
    ''' of name present or Nothing and value present or Nothing each produce a valid call.
    ''' </summary>
    Public Function RESET_SEQUENCE23(ByVal p_SEQ_NAME As String, ByVal p_VAL As Nullable(Of Decimal)) As Integer
        Dim p_SEQ_NAMEParameter As ObjectParameter
        If p_SEQ_NAME IsNot Nothing Then
            p_SEQ_NAMEParameter = New ObjectParameter("P_SEQ_NAME", p_SEQ_NAME)
        Else
            p_SEQ_NAMEParameter = New ObjectParameter("P_SEQ_NAME", GetType(String))
        End If
        Dim p_VALParameter As ObjectParameter
        If p_VAL.HasValue Then
            p_VALParameter = New ObjectParameter("P_VAL", p_VAL)
        Else
            p_VALParameter = New ObjectParameter("P_VAL", GetType(Decimal))
        End If
        Return MyBase.ExecuteFunction("RESET_SEQUENCE23", p_SEQ_NAMEParameter, p_VALParameter)
    End Function

    ''' <summary>
    ''' Bound to RESET_SEQUENCE24; nothing is written to the state manager, so SaveChanges
    ''' afterwards has no record of this call.
    ''' </summary>
    Public Function RESET_SEQUENCE24(ByVal p_SEQ_NAME As String, ByVal p_VAL As Nullable(Of Decimal)) As Integer
        Dim p_SEQ_NAMEParameter As ObjectParameter
        If p_SEQ_NAME IsNot Nothing Then
            p_SEQ_NAMEParameter = New ObjectParameter("P_SEQ_NAME", p_SEQ_NAME)
        Else
            p_SEQ_NAMEParameter = New ObjectParameter("P_SEQ_NAME", GetType(String))
        End If
        Dim p_VALParameter As ObjectParameter
        If p_VAL.HasValue Then
            p_VALParameter = New ObjectParameter("P_VAL", p_VAL)
        Else
            p_VALParameter = New ObjectParameter("P_VAL", GetType(Decimal))
        End If
        Return MyBase.ExecuteFunction("RESET_SEQUENCE24", p_SEQ_NAMEParameter, p_VALParameter)
    End Function

    ''' <summary>
    ''' Bound to RESET_SEQUENCE25; the parameters live only for the call, and no output value is
    ''' read back from them after ExecuteFunction returns.
    ''' </summary>
    Public Function RESET_SEQUENCE25(ByVal p_SEQ_NAME As String, ByVal p_VAL As Nullable(Of Decimal)) As Integer
        Dim p_SEQ_NAMEParameter As ObjectParameter
        If p_SEQ_NAME IsNot Nothing Then
            p_SEQ_NAMEParameter = New ObjectParameter("P_SEQ_NAME", p_SEQ_NAME)
        Else
            p_SEQ_NAMEParameter = New ObjectParameter("P_SEQ_NAME", GetType(String))
        End If
        Dim p_VALParameter As ObjectParameter
        If p_VAL.HasValue Then
            p_VALParameter = New ObjectParameter("P_VAL", p_VAL)
        Else
            p_VALParameter = New ObjectParameter("P_VAL", GetType(Decimal))
        End If
        Return MyBase.ExecuteFunction("RESET_SEQUENCE25", p_SEQ_NAMEParameter, p_VALParameter)
    End Function

    ''' <summary>
    ''' Bound to RESET_SEQUENCE26; a Decimal value such as 1000D is sent as a Decimal, not converted
    ''' to an integer type, so the store receives the value exactly as given.
    ''' </summary>
    Public Function RESET_SEQUENCE26(ByVal p_SEQ_NAME As String, ByVal p_VAL As Nullable(Of Decimal)) As Integer
        Dim p_SEQ_NAMEParameter As ObjectParameter
        If p_SEQ_NAME IsNot Nothing Then
            p_SEQ_NAMEParameter = New ObjectParameter("P_SEQ_NAME", p_SEQ_NAME)
        Else
            p_SEQ_NAMEParameter = New ObjectParameter("P_SEQ_NAME", GetType(String))
        End If
        Dim p_VALParameter As ObjectParameter
        If p_VAL.HasValue Then
            p_VALParameter = New ObjectParameter("P_VAL", p_VAL)
        Else
            p_VALParameter = New ObjectParameter("P_VAL", GetType(Decimal))
        End If
        Return MyBase.ExecuteFunction("RESET_SEQUENCE26", p_SEQ_NAMEParameter, p_VALParameter)
    End Function

    ''' <summary>
    ''' Bound to RESET_SEQUENCE27; the wrapper's whole effect is the routine it calls, since the
    ''' method itself keeps no state between calls.
    ''' </summary>
    Public Function RESET_SEQUENCE27(ByVal p_SEQ_NAME As String, ByVal p_VAL As Nullable(Of Decimal)) As Integer
        Dim p_SEQ_NAMEParameter As ObjectParameter
        If p_SEQ_NAME IsNot Nothing Then
            p_SEQ_NAMEParameter = New ObjectParameter("P_SEQ_NAME", p_SEQ_NAME)
        Else
            p_SEQ_NAMEParameter = New ObjectParameter("P_SEQ_NAME", GetType(String))
        End If
        Dim p_VALParameter As ObjectParameter
        If p_VAL.HasValue Then
            p_VALParameter = New ObjectParameter("P_VAL", p_VAL)
        Else
            p_VALParameter = New ObjectParameter("P_VAL", GetType(Decimal))
        End If
        Return MyBase.ExecuteFunction("RESET_SEQUENCE27", p_SEQ_NAMEParameter, p_VALParameter)
    End Function

    ''' <summary>
    ''' Bound to RESET_SEQUENCE28; if the model's import takes different parameter types, the typed
    ''' null branches send the declared String and Decimal types all the same.
    ''' </summary>
    Public Function RESET_SEQUENCE28(ByVal p_SEQ_NAME As String, ByVal p_VAL As Nullable(Of Decimal)) As Integer
        Dim p_SEQ_NAMEParameter As ObjectParameter
        If p_SEQ_NAME IsNot Nothing Then
            p_SEQ_NAMEParameter = New ObjectParameter("P_SEQ_NAME", p_SEQ_NAME)
        Else
            p_SEQ_NAMEParameter = New ObjectParameter("P_SEQ_NAME", GetType(String))
        End If
        Dim p_VALParameter As ObjectParameter
        If p_VAL.HasValue Then
            p_VALParameter = New ObjectParameter("P_VAL", p_VAL)
        Else
            p_VALParameter = New ObjectParameter("P_VAL", GetType(Decimal))
        End If
        Return MyBase.ExecuteFunction("RESET_SEQUENCE28", p_SEQ_NAMEParameter, p_VALParameter)
    End Function

    ''' <summary>
    ''' Bound to RESET_SEQUENCE29; a disposed context cannot run it, and the call throws
    ''' ObjectDisposedException before reaching the store.
    ''' </summary>
    Public Function RESET_SEQUENCE29(ByVal p_SEQ_NAME As String, ByVal p_VAL As Nullable(Of Decimal)) As Integer
        Dim p_SEQ_NAMEParameter As ObjectParameter
        If p_SEQ_NAME IsNot Nothing Then
            p_SEQ_NAMEParameter = New ObjectParameter("P_SEQ_NAME", p_SEQ_NAME)
        Else
            p_SEQ_NAMEParameter = New ObjectParameter("P_SEQ_NAME", GetType(String))
        End If
        Dim p_VALParameter As ObjectParameter
        If p_VAL.HasValue Then
            p_VALParameter = New ObjectParameter("P_VAL", p_VAL)
        Else
            p_VALParameter = New ObjectParameter("P_VAL", GetType(Decimal))
        End If
        Return MyBase.ExecuteFunction("RESET_SEQUENCE29", p_SEQ_NAMEParameter, p_VALParameter)
    End Function

    ''' <summary>
    ''' Bound to RESET_SEQUENCE30; the name and value are passed straight through, with no trimming
    ''' or case change of the sequence name.
    ''' </summary>
    Public Function RESET_SEQUENCE30(ByVal p_SEQ_NAME As String, ByVal p_VAL As Nullable(Of Decimal)) As Integer
        Dim p_SEQ_NAMEParameter As ObjectParameter
        If p_SEQ_NAME IsNot Nothing Then
            p_SEQ_NAMEParameter = New ObjectParameter("P_SEQ_NAME", p_SEQ_NAME)
        Else
            p_SEQ_NAMEParameter = New ObjectParameter("P_SEQ_NAME", GetType(String))
        End If
        Dim p_VALParameter As ObjectParameter
        If p_VAL.HasValue Then
            p_VALParameter = New ObjectParameter("P_VAL", p_VAL)
        Else
            p_VALParameter = New ObjectParameter("P_VAL", GetType(Decimal))
        End If
        Return MyBase.ExecuteFunction("RESET_SEQUENCE30", p_SEQ_NAMEParameter, p_VALParameter)
    End Function

    ''' <summary>
    ''' Bound to RESET_SEQUENCE31; with nullable inputs on both sides, the caller controls which
    ''' parameters reach the routine as nulls.
    ''' </summary>
    Public Function RESET_SEQUENCE31(ByVal p_SEQ_NAME As String, ByVal p_VAL As Nullable(Of Decimal)) As Integer
        Dim p_SEQ_NAMEParameter As ObjectParameter
        If p_SEQ_NAME IsNot Nothing Then
            p_SEQ_NAMEParameter = New ObjectParameter("P_SEQ_NAME", p_SEQ_NAME)
        Else
            p_SEQ_NAMEParameter = New ObjectParameter("P_SEQ_NAME", GetType(String))
        End If
        Dim p_VALParameter As ObjectParameter
        If p_VAL.HasValue Then
            p_VALParameter = New ObjectParameter("P_VAL", p_VAL)
        Else
            p_VALParameter = New ObjectParameter("P_VAL", GetType(Decimal))
        End If
        Return MyBase.ExecuteFunction("RESET_SEQUENCE31", p_SEQ_NAMEParameter, p_VALParameter)
    End Function

    ''' <summary>
    ''' Bound to RESET_SEQUENCE32; like the rest, it returns only the count and offers no way to
    ''' read what value the routine ends up applying.
    ''' </summary>
    Public Function RESET_SEQUENCE32(ByVal p_SEQ_NAME As String, ByVal p_VAL As Nullable(Of Decimal)) As Integer
        Dim p_SEQ_NAMEParameter As ObjectParameter
        If p_SEQ_NAME IsNot Nothing Then
            p_SEQ_NAMEParameter = New ObjectParameter("P_SEQ_NAME", p_SEQ_NAME)
        Else
            p_SEQ_NAMEParameter = New ObjectParameter("P_SEQ_NAME", GetType(String))
        End If
        Dim p_VALParameter As ObjectParameter
        If p_VAL.HasValue Then
            p_VALParameter = New ObjectParameter("P_VAL", p_VAL)
        Else
            p_VALParameter = New ObjectParameter("P_VAL", GetType(Decimal))
        End If
        Return MyBase.ExecuteFunction("RESET_SEQUENCE32", p_SEQ_NAMEParameter, p_VALParameter)
    End Function

    ''' <summary>
    ''' Bound to RESET_SEQUENCE33; the pair of If blocks runs before ExecuteFunction, so both
    ''' parameters are fully built before any connection is used.
    ''' </summary>
    Public Function RESET_SEQUENCE33(ByVal p_SEQ_NAME As String, ByVal p_VAL As Nullable(Of Decimal)) As Integer
        Dim p_SEQ_NAMEParameter As ObjectParameter
        If p_SEQ_NAME IsNot Nothing Then
            p_SEQ_NAMEParameter = New ObjectParameter("P_SEQ_NAME", p_SEQ_NAME)
        Else
            p_SEQ_NAMEParameter = New ObjectParameter("P_SEQ_NAME", GetType(String))
        End If
        Dim p_VALParameter As ObjectParameter
        If p_VAL.HasValue Then
            p_VALParameter = New ObjectParameter("P_VAL", p_VAL)
        Else
            p_VALParameter = New ObjectParameter("P_VAL", GetType(Decimal))
        End If
        Return MyBase.ExecuteFunction("RESET_SEQUENCE33", p_SEQ_NAMEParameter, p_VALParameter)
    End Function

    ''' <summary>
    ''' Bound to RESET_SEQUENCE34; the first parameter always precedes the second in the argument
    ''' list, matching the order used by every other wrapper.
    ''' </summary>
    Public Function RESET_SEQUENCE34(ByVal p_SEQ_NAME As String, ByVal p_VAL As Nullable(Of Decimal)) As Integer
        Dim p_SEQ_NAMEParameter As ObjectParameter
        If p_SEQ_NAME IsNot Nothing Then
            p_SEQ_NAMEParameter = New ObjectParameter("P_SEQ_NAME", p_SEQ_NAME)
        Else
            p_SEQ_NAMEParameter = New ObjectParameter("P_SEQ_NAME", GetType(String))
        End If
        Dim p_VALParameter As ObjectParameter
        If p_VAL.HasValue Then
            p_VALParameter = New ObjectParameter("P_VAL", p_VAL)
        Else
            p_VALParameter = New ObjectParameter("P_VAL", GetType(Decimal))
        End If
        Return MyBase.ExecuteFunction("RESET_SEQUENCE34", p_SEQ_NAMEParameter, p_VALParameter)
    End Function

    ''' <summary>
    ''' Bound to RESET_SEQUENCE35; calling it twice with the same inputs runs the routine twice, and
    ''' nothing here detects or suppresses a repeat.
    ''' </summary>
    Public Function RESET_SEQUENCE35(ByVal p_SEQ_NAME As String, ByVal p_VAL As Nullable(Of Decimal)) As Integer
        Dim p_SEQ_NAMEParameter As ObjectParameter
        If p_SEQ_NAME IsNot Nothing Then
            p_SEQ_NAMEParameter = New ObjectParameter("P_SEQ_NAME", p_SEQ_NAME)
        Else
            p_SEQ_NAMEParameter = New ObjectParameter("P_SEQ_NAME", GetType(String))
        End If
        Dim p_VALParameter As ObjectParameter
        If p_VAL.HasValue Then
            p_VALParameter = New ObjectParameter("P_VAL", p_VAL)
        Else
            p_VALParameter = New ObjectParameter("P_VAL", GetType(Decimal))
        End If
        Return MyBase.ExecuteFunction("RESET_SEQUENCE35", p_SEQ_NAMEParameter, p_VALParameter)
    End Function

    ''' <summary>
    ''' Bound to RESET_SEQUENCE36; the result is returned directly, so a caller that ignores it
    ''' loses nothing but the count.
    ''' </summary>
    Public Function RESET_SEQUENCE36(ByVal p_SEQ_NAME As String, ByVal p_VAL As Nullable(Of Decimal)) As Integer
        Dim p_SEQ_NAMEParameter As ObjectParameter
        If p_SEQ_NAME IsNot Nothing Then
            p_SEQ_NAMEParameter = New ObjectParameter("P_SEQ_NAME", p_SEQ_NAME)
        Else
            p_SEQ_NAMEParameter = New ObjectParameter("P_SEQ_NAME", GetType(String))
        End If
        Dim p_VALParameter As ObjectParameter
        If p_VAL.HasValue Then
            p_VALParameter = New ObjectParameter("P_VAL", p_VAL)
        Else
            p_VALParameter = New ObjectParameter("P_VAL", GetType(Decimal))
        End If
        Return MyBase.ExecuteFunction("RESET_SEQUENCE36", p_SEQ_NAMEParameter, p_VALParameter)
    End Function

    ''' <summary>
    ''' Bound to RESET_SEQUENCE37; with a closed connection each call pays for opening it, so many
    ''' resets in a row go faster with the connection opened once beforehand.
    ''' </summary>
    Public Function RESET_SEQUENCE37(ByVal p_SEQ_NAME As String, ByVal p_VAL As Nullable(Of Decimal)) As Integer
        Dim p_SEQ_NAMEParameter As ObjectParameter
        If p_SEQ_NAME IsNot Nothing Then
            p_SEQ_NAMEParameter = New ObjectParameter("P_SEQ_NAME", p_SEQ_NAME)
        Else
            p_SEQ_NAMEParameter = New ObjectParameter("P_SEQ_NAME", GetType(String))
        End If
        Dim p_VALParameter As ObjectParameter
        If p_VAL.HasValue Then
            p_VALParameter = New ObjectParameter("P_VAL", p_VAL)
        Else
            p_VALParameter = New ObjectParameter("P_VAL", GetType(Decimal))
        End If
        Return MyBase.ExecuteFunction("RESET_SEQUENCE37", p_SEQ_NAMEParameter, p_VALParameter)
    End Function

    ''' <summary>
    ''' Bound to RESET_SEQUENCE38; the method is public, so any code holding a context can run the
    ''' routine behind this import.
    ''' </summary>
    Public Function RESET_SEQUENCE38(ByVal p_SEQ_NAME As String, ByVal p_VAL As Nullable(Of Decimal)) As Integer
        Dim p_SEQ_NAMEParameter As ObjectParameter
        If p_SEQ_NAME IsNot Nothing Then
            p_SEQ_NAMEParameter = New ObjectParameter("P_SEQ_NAME", p_SEQ_NAME)
        Else
            p_SEQ_NAMEParameter = New ObjectParameter("P_SEQ_NAME", GetType(String))
        End If
        Dim p_VALParameter As ObjectParameter
        If p_VAL.HasValue Then
            p_VALParameter = New ObjectParameter("P_VAL", p_VAL)
        Else
            p_VALParameter = New ObjectParameter("P_VAL", GetType(Decimal))
        End If
        Return MyBase.ExecuteFunction("RESET_SEQUENCE38", p_SEQ_NAMEParameter, p_VALParameter)
    End Function

    ''' <summary>
    ''' Last wrapper, bound to RESET_SEQUENCE39; it follows the same pattern of typed nulls and
    ''' value parameters as every wrapper above.
    ''' </summary>
    Public Function RESET_SEQUENCE39(ByVal p_SEQ_NAME As String, ByVal p_VAL As Nullable(Of Decimal)) As Integer
        Dim p_SEQ_NAMEParameter As ObjectParameter
        If p_SEQ_NAME IsNot Nothing Then
            p_SEQ_NAMEParameter = New ObjectParameter("P_SEQ_NAME", p_SEQ_NAME)
        Else
            p_SEQ_NAMEParameter = New ObjectParameter("P_SEQ_NAME", GetType(String))
        End If
        Dim p_VALParameter As ObjectParameter
        If p_VAL.HasValue Then
            p_VALParameter = New ObjectParameter("P_VAL", p_VAL)
        Else
            p_VALParameter = New ObjectParameter("P_VAL", GetType(Decimal))
        End If
        ' As in each wrapper, the import name literal is the only thing tying this method to its
        ' routine; changing it redirects the call to another import.
        Return MyBase.ExecuteFunction("RESET_SEQUENCE39", p_SEQ_NAMEParameter, p_VALParameter)
    End Function

    ''' <summary>
    ''' Friend auto-properties with no initialiser and untouched by the constructors: Aplicacion and
    ''' ip start as Nothing, idConexion as 0 and NivelLog as its enum's zero value until code in the
    ''' assembly assigns them.
    ''' </summary>
    Friend Property Aplicacion As String
    Friend Property idConexion As Integer
    ''' <summary>
    ''' ObtieneIPCliente does not fill this property; it only returns the address, and a caller has
    ''' to store the result here itself.
    ''' </summary>
    Friend Property ip As String
    Friend Property NivelLog As NivelLogs

    ''' <summary>
    ''' Returns the client address as the store reports it, or a fixed marker string when the query
    ''' fails for any reason; it never throws.
    ''' </summary>
    Friend Function ObtieneIPCliente() As String
        Try
            ' ExecuteStoreQuery sends the text to the store as written, bypassing the model, and
            ' maps the single column to String; the text needs SYS_CONTEXT and a DUAL table. First
            ' throws when no row comes back, which also lands in the Catch. The local ip hides the
            ' Friend property ip inside this method.
            Dim ip = Me.ExecuteStoreQuery(Of String)("SELECT SYS_CONTEXT('USERENV','IP_ADDRESS') ip FROM dual;").First
            Return ip
        Catch ex As Exception
            ' Every exception type yields the same marker, so a caller cannot tell a failed
            ' connection from an empty result; the marker itself is the value to test for.
            Return "**DESCONOCIDA**"
        End Try
    End Function
End Class
