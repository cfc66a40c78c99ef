Option Strict On
Option Explicit On

Imports System.Data.EntityClient
Imports System.Data.Objects
Imports System.Data.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization


'''<summary>
''' No Metadoc comments available for asajasociosEntities.
'''</summary>
Public Class asajasociosEntities
    Inherits Global.System.Data.Objects.ObjectContext

    #Region "Context Class Members"

    Private _autorizaciones As ObjectSet(Of autorizaciones)
    Private _bancos As ObjectSet(Of bancos)
    Private _bancosdef As ObjectSet(Of bancosdef)
    Private _bancosnuevos As ObjectSet(Of bancosnuevos)
    Private _bancosnuevos2 As ObjectSet(Of bancosnuevos2)
    Private _busquedas As ObjectSet(Of busquedas)
    Private _codigospostales As ObjectSet(Of codigospostales)
    Private _comarcas As ObjectSet(Of comarcas)
    Private _condiciones As ObjectSet(Of condiciones)
    Private _conexionesbd As ObjectSet(Of conexionesbd)
    Private _constantesc As ObjectSet(Of constantesc)
    Private _constantesl As ObjectSet(Of constantesl)
    Private _correos As ObjectSet(Of correos)
    Private _cuentascorreo As ObjectSet(Of cuentascorreo)
    Private _cuotas As ObjectSet(Of cuotas)
    Private _entidades As ObjectSet(Of entidades)
    Private _entidadesrelacionadas As ObjectSet(Of entidadesrelacionadas)
    Private _enumeraciones As ObjectSet(Of enumeraciones)
    Private _excepcionesmenus As ObjectSet(Of excepcionesmenus)
    Private _ficheros As ObjectSet(Of ficheros)
    Private _fincas As ObjectSet(Of fincas)
    Private _gestionrecibos As ObjectSet(Of gestionrecibos)
    Private _grupobd As ObjectSet(Of grupobd)
    Private _grupobusquedas As ObjectSet(Of grupobusquedas)
    Private _gruposenumeraciones As ObjectSet(Of gruposenumeraciones)
    Private _gruposmenus As ObjectSet(Of gruposmenus)
    Private _gruposusuarios As ObjectSet(Of gruposusuarios)
    Private _historicoentidades As ObjectSet(Of historicoentidades)
    Private _informacionarecibir As ObjectSet(Of informacionarecibir)
    Private _mensajesamoviles As ObjectSet(Of mensajesamoviles)
    Private _menus As ObjectSet(Of menus)
    Private _miembrosorganos As ObjectSet(Of miembrosorganos)
    Private _moduleinfo As ObjectSet(Of moduleinfo)
    Private _movimientosrecibos As ObjectSet(Of movimientosrecibos)
    Private _municipios As ObjectSet(Of municipios)
    Private _organosdirectivos As ObjectSet(Of organosdirectivos)
    Private _parametrosbusqueda As ObjectSet(Of parametrosbusqueda)
    Private _parametrosplantillas As ObjectSet(Of parametrosplantillas)
    Private _permisos As ObjectSet(Of permisos)
    Private _plantillas As ObjectSet(Of plantillas)
    Private _provincias As ObjectSet(Of provincias)
    Private _recibos As ObjectSet(Of recibos)
    Private _usuarios As ObjectSet(Of usuarios)
    Private _xpobjecttype As ObjectSet(Of xpobjecttype)
    Private _zzz_oficinas As ObjectSet(Of zzz_oficinas)
    Private _zzz_totfincas As ObjectSet(Of zzz_totfincas)
    Private _fincasmunicipios As ObjectSet(Of fincasmunicipios)
    Private _organosmunicipios As ObjectSet(Of organosmunicipios)

    #End Region
    #Region "Constructors"

    '''<summary>
    ''' Initializes a new asajasociosEntities object using the connection string found in the 'asajasociosEntities' section of the application configuration file.
    '''</summary>
    Public Sub New()
        MyBase.New("name=asajasociosEntities", "asajasociosEntities")
        Me.ContextOptions.LazyLoadingEnabled = true
    End Sub

    '''<summary>
    ''' Initialize a new asajasociosEntities object.
    '''</summary>
    Public Sub New(ByVal connectionString As String)
        MyBase.New(connectionString, "asajasociosEntities")
        Me.ContextOptions.LazyLoadingEnabled = true
    End Sub

    '''<summary>
    ''' Initialize a new asajasociosEntities object.
    '''</summary>
    Public Sub New(ByVal connection As EntityConnection)
        MyBase.New(connection, "asajasociosEntities")
        Me.ContextOptions.LazyLoadingEnabled = true
    End Sub

    #End Region

    #Region "ObjectSet Properties"

    '''<summary>
    ''' No Metadoc comments available for autorizaciones.
    '''</summary>
    Public ReadOnly Property autorizaciones() As ObjectSet(Of autorizaciones)
        Get
            If (_autorizaciones Is Nothing) Then
                _autorizaciones = MyBase.CreateObjectSet(Of autorizaciones)("autorizaciones")
            End If
            Return _autorizaciones
        End Get
    End Property

    '''<summary>
    ''' No Metadoc comments available for bancos.
    '''</summary>
    Public ReadOnly Property bancos() As ObjectSet(Of bancos)
        Get
            If (_bancos Is Nothing) Then
                _bancos = MyBase.CreateObjectSet(Of bancos)("bancos")
            End If
            Return _bancos
        End Get
    End Property

    '''<summary>
    ''' No Metadoc comments available for bancosdef.
    '''</summary>
    Public ReadOnly Property bancosdef() As ObjectSet(Of bancosdef)
        Get
            If (_bancosdef Is Nothing) Then
                _bancosdef = MyBase.CreateObjectSet(Of bancosdef)("bancosdef")
            End If
            Return _bancosdef
        End Get
    End Property

    '''<summary>
    ''' No Metadoc comments available for bancosnuevos.
    '''</summary>
    Public ReadOnly Property bancosnuevos() As ObjectSet(Of bancosnuevos)
        Get
            If (_bancosnuevos Is Nothing) Then
                _bancosnuevos = MyBase.CreateObjectSet(Of bancosnuevos)("bancosnuevos")
            End If
            Return _bancosnuevos
        End Get
    End Property

    '''<summary>
    ''' No Metadoc comments available for bancosnuevos2.
    '''</summary>
    Public ReadOnly Property bancosnuevos2() As ObjectSet(Of bancosnuevos2)
        Get
            If (_bancosnuevos2 Is Nothing) Then
                _bancosnuevos2 = MyBase.CreateObjectSet(Of bancosnuevos2)("bancosnuevos2")
            End If
            Return _bancosnuevos2
        End Get
    End Property

    '''<summary>
    ''' No Metadoc comments available for busquedas.
    '''</summary>
    Public ReadOnly Property busquedas() As ObjectSet(Of busquedas)
        Get
            If (_busquedas Is Nothing) Then
                _busquedas = MyBase.CreateObjectSet(Of busquedas)("busquedas")
            End If
            Return _busquedas
        End Get
    End Property

    '''<summary>
    ''' No Metadoc comments available for codigospostales.
    '''</summary>
    Public ReadOnly Property codigospostales() As ObjectSet(Of codigospostales)
        Get
            If (_codigospostales Is Nothing) Then
                _codigospostales = MyBase.CreateObjectSet(Of codigospostales)("codigospostales")
            End If
            Return _codigospostales
        End Get
    End Property

    '''<summary>
    ''' No Metadoc comments available for comarcas.
    '''</summary>
    Public ReadOnly Property comarcas() As ObjectSet(Of comarcas)
        Get
            If (_comarcas Is Nothing) Then
                _comarcas = MyBase.CreateObjectSet(Of comarcas)("comarcas")
            End If
            Return _comarcas
        End Get
    End Property

    '''<summary>
    ''' No Metadoc comments available for condiciones.
    '''</summary>
    Public ReadOnly Property condiciones() As ObjectSet(Of condiciones)
        Get
            If (_condiciones Is Nothing) Then
                _condiciones = MyBase.CreateObjectSet(Of condiciones)("condiciones")
            End If
            Return _condiciones
        End Get
    End Property

    '''<summary>
    ''' No Metadoc comments available for conexionesbd.
    '''</summary>
    Public ReadOnly Property conexionesbd() As ObjectSet(Of conexionesbd)
        Get
            If (_conexionesbd Is Nothing) Then
                _conexionesbd = MyBase.CreateObjectSet(Of conexionesbd)("conexionesbd")
            End If
            Return _conexionesbd
        End Get
    End Property

    '''<summary>
    ''' No Metadoc comments available for constantesc.
    '''</summary>
    Public ReadOnly Property constantesc() As ObjectSet(Of constantesc)
        Get
            If (_constantesc Is Nothing) Then
                _constantesc = MyBase.CreateObjectSet(Of constantesc)("constantesc")
            End If
            Return _constantesc
        End Get
    End Property

    '''<summary>
    ''' No Metadoc comments available for constantesl.
    '''</summary>
    Public ReadOnly Property constantesl() As ObjectSet(Of constantesl)
        Get
            If (_constantesl Is Nothing) Then
                _constantesl = MyBase.CreateObjectSet(Of constantesl)("constantesl")
            End If
            Return _constantesl
        End Get
    End Property

    '''<summary>
    ''' No Metadoc comments available for correos.
    '''</summary>
    Public ReadOnly Property correos() As ObjectSet(Of correos)
        Get
            If (_correos Is Nothing) Then
                _correos = MyBase.CreateObjectSet(Of correos)("correos")
            End If
            Return _correos
        End Get
    End Property

    '''<summary>
    ''' No Metadoc comments available for cuentascorreo.
    '''</summary>
    Public ReadOnly Property cuentascorreo() As ObjectSet(Of cuentascorreo)
        Get
            If (_cuentascorreo Is Nothing) Then
                _cuentascorreo = MyBase.CreateObjectSet(Of cuentascorreo)("cuentascorreo")
            End If
            Return _cuentascorreo
        End Get
    End Property

    '''<summary>
    ''' No Metadoc comments available for cuotas.
    '''</summary>
    Public ReadOnly Property cuotas() As ObjectSet(Of cuotas)
        Get
            If (_cuotas Is Nothing) Then
                _cuotas = MyBase.CreateObjectSet(Of cuotas)("cuotas")
            End If
            Return _cuotas
        End Get
    End Property

    '''<summary>
    ''' No Metadoc comments available for entidades.
    '''</summary>
    Public ReadOnly Property entidades() As ObjectSet(Of entidades)
        Get
            If (_entidades Is Nothing) Then
                _entidades = MyBase.CreateObjectSet(Of entidades)("entidades")
            End If
            Return _entidades
        End Get
    End Property

    '''<summary>
    ''' No Metadoc comments available for entidadesrelacionadas.
    '''</summary>
    Public ReadOnly Property entidadesrelacionadas() As ObjectSet(Of entidadesrelacionadas)
        Get
            If (_entidadesrelacionadas Is Nothing) Then
                _entidadesrelacionadas = MyBase.CreateObjectSet(Of entidadesrelacionadas)("entidadesrelacionadas")
            End If
            Return _entidadesrelacionadas
        End Get
    End Property

    '''<summary>
    ''' No Metadoc comments available for enumeraciones.
    '''</summary>
    Public ReadOnly Property enumeraciones() As ObjectSet(Of enumeraciones)
        Get
            If (_enumeraciones Is Nothing) Then
                _enumeraciones = MyBase.CreateObjectSet(Of enumeraciones)("enumeraciones")
            End If
            Return _enumeraciones
        End Get
    End Property

    '''<summary>
    ''' No Metadoc comments available for excepcionesmenus.
    '''</summary>
    Public ReadOnly Property excepcionesmenus() As ObjectSet(Of excepcionesmenus)
        Get
            If (_excepcionesmenus Is Nothing) Then
                _excepcionesmenus = MyBase.CreateObjectSet(Of excepcionesmenus)("excepcionesmenus")
            End If
            Return _excepcionesmenus
        End Get
    End Property

    '''<summary>
    ''' No Metadoc comments available for ficheros.
    '''</summary>
    Public ReadOnly Property ficheros() As ObjectSet(Of ficheros)
        Get
            If (_ficheros Is Nothing) Then
                _ficheros = MyBase.CreateObjectSet(Of ficheros)("ficheros")
            End If
            Return _ficheros
        End Get
    End Property

    '''<summary>
    ''' No Metadoc comments available for fincas.
    '''</summary>
    Public ReadOnly Property fincas() As ObjectSet(Of fincas)
        Get
            If (_fincas Is Nothing) Then
                _fincas = MyBase.CreateObjectSet(Of fincas)("fincas")
            End If
            Return _fincas
        End Get
    End Property

    '''<summary>
    ''' No Metadoc comments available for gestionrecibos.
    '''</summary>
    Public ReadOnly Property gestionrecibos() As ObjectSet(Of gestionrecibos)
        Get
            If (_gestionrecibos Is Nothing) Then
                _gestionrecibos = MyBase.CreateObjectSet(Of gestionrecibos)("gestionrecibos")
            End If
            Return _gestionrecibos
        End Get
    End Property

    '''<summary>
    ''' No Metadoc comments available for grupobd.
    '''</summary>
    Public ReadOnly Property grupobd() As ObjectSet(Of grupobd)
        Get
            If (_grupobd Is Nothing) Then
                _grupobd = MyBase.CreateObjectSet(Of grupobd)("grupobd")
            End If
            Return _grupobd
        End Get
    End Property

    '''<summary>
    ''' No Metadoc comments available for grupobusquedas.
    '''</summary>
    Public ReadOnly Property grupobusquedas() As ObjectSet(Of grupobusquedas)
        Get
            If (_grupobusquedas Is Nothing) Then
                _grupobusquedas = MyBase.CreateObjectSet(Of grupobusquedas)("grupobusquedas")
            End If
            Return _grupobusquedas
        End Get
    End Property

    '''<summary>
    ''' No Metadoc comments available for gruposenumeraciones.
    '''</summary>
    Public ReadOnly Property gruposenumeraciones() As ObjectSet(Of gruposenumeraciones)
        Get
            If (_gruposenumeraciones Is Nothing) Then
                _gruposenumeraciones = MyBase.CreateObjectSet(Of gruposenumeraciones)("gruposenumeraciones")
            End If
            Return _gruposenumeraciones
        End Get
    End Property

    '''<summary>
    ''' No Metadoc comments available for gruposmenus.
    '''</summary>
    Public ReadOnly Property gruposmenus() As ObjectSet(Of gruposmenus)
        Get
            If (_gruposmenus Is Nothing) Then
                _gruposmenus = MyBase.CreateObjectSet(Of gruposmenus)("gruposmenus")
            End If
            Return _gruposmenus
        End Get
    End Property

    '''<summary>
    ''' No Metadoc comments available for gruposusuarios.
    '''</summary>
    Public ReadOnly Property gruposusuarios() As ObjectSet(Of gruposusuarios)
        Get
            If (_gruposusuarios Is Nothing) Then
                _gruposusuarios = MyBase.CreateObjectSet(Of gruposusuarios)("gruposusuarios")
            End If
            Return _gruposusuarios
        End Get
    End Property

    '''<summary>
    ''' No Metadoc comments available for historicoentidades.
    '''</summary>
    Public ReadOnly Property historicoentidades() As ObjectSet(Of historicoentidades)
        Get
            If (_historicoentidades Is Nothing) Then
                _historicoentidades = MyBase.CreateObjectSet(Of historicoentidades)("historicoentidades")
            End If
            Return _historicoentidades
        End Get
    End Property

    '''<summary>
    ''' No Metadoc comments available for informacionarecibir.
    '''</summary>
    Public ReadOnly Property informacionarecibir() As ObjectSet(Of informacionarecibir)
        Get
            If (_informacionarecibir Is Nothing) Then
                _informacionarecibir = MyBase.CreateObjectSet(Of informacionarecibir)("informacionarecibir")
            End If
            Return _informacionarecibir
        End Get
    End Property

    '''<summary>
    ''' No Metadoc comments available for mensajesamoviles.
    '''</summary>
    Public ReadOnly Property mensajesamoviles() As ObjectSet(Of mensajesamoviles)
        Get
            If (_mensajesamoviles Is Nothing) Then
                _mensajesamoviles = MyBase.CreateObjectSet(Of mensajesamoviles)("mensajesamoviles")
            End If
            Return _mensajesamoviles
        End Get
    End Property

    '''<summary>
    ''' No Metadoc comments available for menus.
    '''</summary>
    Public ReadOnly Property menus() As ObjectSet(Of menus)
        Get
            If (_menus Is Nothing) Then
                _menus = MyBase.CreateObjectSet(Of menus)("menus")
            End If
            Return _menus
        End Get
    End Property

    '''<summary>
    ''' No Metadoc comments available for miembrosorganos.
    '''</summary>
    Public ReadOnly Property miembrosorganos() As ObjectSet(Of miembrosorganos)
        Get
            If (_miembrosorganos Is Nothing) Then
                _miembrosorganos = MyBase.CreateObjectSet(Of miembrosorganos)("miembrosorganos")
            End If
            Return _miembrosorganos
        End Get
    End Property

    '''<summary>
    ''' No Metadoc comments available for moduleinfo.
    '''</summary>
    Public ReadOnly Property moduleinfo() As ObjectSet(Of moduleinfo)
        Get
            If (_moduleinfo Is Nothing) Then
                _moduleinfo = MyBase.CreateObjectSet(Of moduleinfo)("moduleinfo")
            End If
            Return _moduleinfo
        End Get
    End Property

    '''<summary>
    ''' No Metadoc comments available for movimientosrecibos.
    '''</summary>
    Public ReadOnly Property movimientosrecibos() As ObjectSet(Of movimientosrecibos)
        Get
            If (_movimientosrecibos Is Nothing) Then
                _movimientosrecibos = MyBase.CreateObjectSet(Of movimientosrecibos)("movimientosrecibos")
            End If
            Return _movimientosrecibos
        End Get
    End Property

    '''<summary>
    ''' No Metadoc comments available for municipios.
    '''</summary>
    Public ReadOnly Property municipios() As ObjectSet(Of municipios)
        Get
            If (_municipios Is Nothing) Then
                _municipios = MyBase.CreateObjectSet(Of municipios)("municipios")
            End If
            Return _municipios
        End Get
    End Property

    '''<summary>
    ''' No Metadoc comments available for organosdirectivos.
    '''</summary>
    Public ReadOnly Property organosdirectivos() As ObjectSet(Of organosdirectivos)
        Get
            If (_organosdirectivos Is Nothing) Then
                _organosdirectivos = MyBase.CreateObjectSet(Of organosdirectivos)("organosdirectivos")
            End If
            Return _organosdirectivos
        End Get
    End Property

    '''<summary>
    ''' No Metadoc comments available for parametrosbusqueda.
    '''</summary>
    Public ReadOnly Property parametrosbusqueda() As ObjectSet(Of parametrosbusqueda)
        Get
            If (_parametrosbusqueda Is Nothing) Then
                _parametrosbusqueda = MyBase.CreateObjectSet(Of parametrosbusqueda)("parametrosbusqueda")
            End If
            Return _parametrosbusqueda
        End Get
    End Property

    '''<summary>
    ''' No Metadoc comments available for parametrosplantillas.
    '''</summary>
    Public ReadOnly Property parametrosplantillas() As ObjectSet(Of parametrosplantillas)
        Get
            If (_parametrosplantillas Is Nothing) Then
                _parametrosplantillas = MyBase.CreateObjectSet(Of parametrosplantillas)("parametrosplantillas")
            End If
            Return _parametrosplantillas
        End Get
    End Property

    '''<summary>
    ''' No Metadoc comments available for permisos.
    '''</summary>
    Public ReadOnly Property permisos() As ObjectSet(Of permisos)
        Get
            If (_permisos Is Nothing) Then
                _permisos = MyBase.CreateObjectSet(Of permisos)("permisos")
            End If
            Return _permisos
        End Get
    End Property

    '''<summary>
    ''' No Metadoc comments available for plantillas.
    '''</summary>
    Public ReadOnly Property plantillas() As ObjectSet(Of plantillas)
        Get
            If (_plantillas Is Nothing) Then
                _plantillas = MyBase.CreateObjectSet(Of plantillas)("plantillas")
            End If
            Return _plantillas
        End Get
    End Property

    '''<summary>
    ''' No Metadoc comments available for provincias.
    '''</summary>
    Public ReadOnly Property provincias() As ObjectSet(Of provincias)
        Get
            If (_provincias Is Nothing) Then
                _provincias = MyBase.CreateObjectSet(Of provincias)("provincias")
            End If
            Return _provincias
        End Get
    End Property

    '''<summary>
    ''' No Metadoc comments available for recibos.
    '''</summary>
    Public ReadOnly Property recibos() As ObjectSet(Of recibos)
        Get
            If (_recibos Is Nothing) Then
                _recibos = MyBase.CreateObjectSet(Of recibos)("recibos")
            End If
            Return _recibos
        End Get
    End Property

    '''<summary>
    ''' No Metadoc comments available for usuarios.
    '''</summary>
    Public ReadOnly Property usuarios() As ObjectSet(Of usuarios)
        Get
            If (_usuarios Is Nothing) Then
                _usuarios = MyBase.CreateObjectSet(Of usuarios)("usuarios")
            End If
            Return _usuarios
        End Get
    End Property

    '''<summary>
    ''' No Metadoc comments available for xpobjecttype.
    '''</summary>
    Public ReadOnly Property xpobjecttype() As ObjectSet(Of xpobjecttype)
        Get
            If (_xpobjecttype Is Nothing) Then
                _xpobjecttype = MyBase.CreateObjectSet(Of xpobjecttype)("xpobjecttype")
            End If
            Return _xpobjecttype
        End Get
    End Property

    '''<summary>
    ''' No Metadoc comments available for zzz_oficinas.
    '''</summary>
    Public ReadOnly Property zzz_oficinas() As ObjectSet(Of zzz_oficinas)
        Get
            If (_zzz_oficinas Is Nothing) Then
                _zzz_oficinas = MyBase.CreateObjectSet(Of zzz_oficinas)("zzz_oficinas")
            End If
            Return _zzz_oficinas
        End Get
    End Property

    '''<summary>
    ''' No Metadoc comments available for zzz_totfincas.
    '''</summary>
    Public ReadOnly Property zzz_totfincas() As ObjectSet(Of zzz_totfincas)
        Get
            If (_zzz_totfincas Is Nothing) Then
                _zzz_totfincas = MyBase.CreateObjectSet(Of zzz_totfincas)("zzz_totfincas")
            End If
            Return _zzz_totfincas
        End Get
    End Property

    '''<summary>
    ''' No Metadoc comments available for fincasmunicipios.
    '''</summary>
    Public ReadOnly Property fincasmunicipios() As ObjectSet(Of fincasmunicipios)
        Get
            If (_fincasmunicipios Is Nothing) Then
                _fincasmunicipios = MyBase.CreateObjectSet(Of fincasmunicipios)("fincasmunicipios")
            End If
            Return _fincasmunicipios
        End Get
    End Property

    '''<summary>
    ''' No Metadoc comments available for organosmunicipios.
    '''</summary>
    Public ReadOnly Property organosmunicipios() As ObjectSet(Of organosmunicipios)
        Get
            If (_organosmunicipios Is Nothing) Then
                _organosmunicipios = MyBase.CreateObjectSet(Of organosmunicipios)("organosmunicipios")
            End If
            Return _organosmunicipios
        End Get
    End Property

    #End Region

    #Region "AddTo Methods"

    '''<summary>
    ''' Method for adding a new object to the autorizaciones ObjectSet.
    '''</summary>
    Public Sub AddToautorizaciones(ByVal autorizaciones As autorizaciones)
        MyBase.AddObject("autorizaciones", autorizaciones)
    End Sub

    '''<summary>
    ''' Method for adding a new object to the bancos ObjectSet.
    '''</summary>
    Public Sub AddTobancos(ByVal bancos As bancos)
        MyBase.AddObject("bancos", bancos)
    End Sub

    '''<summary>
    ''' Method for adding a new object to the bancosdef ObjectSet.
    '''</summary>
    Public Sub AddTobancosdef(ByVal bancosdef As bancosdef)
        MyBase.AddObject("bancosdef", bancosdef)
    End Sub

    '''<summary>
    ''' Method for adding a new object to the bancosnuevos ObjectSet.
    '''</summary>
    Public Sub AddTobancosnuevos(ByVal bancosnuevos As bancosnuevos)
        MyBase.AddObject("bancosnuevos", bancosnuevos)
    End Sub

    '''<summary>
    ''' Method for adding a new object to the bancosnuevos2 ObjectSet.
    '''</summary>
    Public Sub AddTobancosnuevos2(ByVal bancosnuevos2 As bancosnuevos2)
        MyBase.AddObject("bancosnuevos2", bancosnuevos2)
    End Sub

    '''<summary>
    ''' Method for adding a new object to the busquedas ObjectSet.
    '''</summary>
    Public Sub AddTobusquedas(ByVal busquedas As busquedas)
        MyBase.AddObject("busquedas", busquedas)
    End Sub

    '''<summary>
    ''' Method for adding a new object to the codigospostales ObjectSet.
    '''</summary>
    Public Sub AddTocodigospostales(ByVal codigospostales As codigospostales)
        MyBase.AddObject("codigospostales", codigospostales)
    End Sub

    '''<summary>
    ''' Method for adding a new object to the comarcas ObjectSet.
    '''</summary>
    Public Sub AddTocomarcas(ByVal comarcas As comarcas)
        MyBase.AddObject("comarcas", comarcas)
    End Sub

    '''<summary>
    ''' Method for adding a new object to the condiciones ObjectSet.
    '''</summary>
    Public Sub AddTocondiciones(ByVal condiciones As condiciones)
        MyBase.AddObject("condiciones", condiciones)
    End Sub

    '''<summary>
    ''' Method for adding a new object to the conexionesbd ObjectSet.
    '''</summary>
    Public Sub AddToconexionesbd(ByVal conexionesbd As conexionesbd)
        MyBase.AddObject("conexionesbd", conexionesbd)
    End Sub

    '''<summary>
    ''' Method for adding a new object to the constantesc ObjectSet.
    '''</summary>
    Public Sub AddToconstantesc(ByVal constantesc As constantesc)
        MyBase.AddObject("constantesc", constantesc)
    End Sub

    '''<summary>
    ''' Method for adding a new object to the constantesl ObjectSet.
    '''</summary>
    Public Sub AddToconstantesl(ByVal constantesl As constantesl)
        MyBase.AddObject("constantesl", constantesl)
    End Sub

    '''<summary>
    ''' Method for adding a new object to the correos ObjectSet.
    '''</summary>
    Public Sub AddTocorreos(ByVal correos As correos)
        MyBase.AddObject("correos", correos)
    End Sub

    '''<summary>
    ''' Method for adding a new object to the cuentascorreo ObjectSet.
    '''</summary>
    Public Sub AddTocuentascorreo(ByVal cuentascorreo As cuentascorreo)
        MyBase.AddObject("cuentascorreo", cuentascorreo)
    End Sub

    '''<summary>
    ''' Method for adding a new object to the cuotas ObjectSet.
    '''</summary>
    Public Sub AddTocuotas(ByVal cuotas As cuotas)
        MyBase.AddObject("cuotas", cuotas)
    End Sub

    '''<summary>
    ''' Method for adding a new object to the entidades ObjectSet.
    '''</summary>
    Public Sub AddToentidades(ByVal entidades As entidades)
        MyBase.AddObject("entidades", entidades)
    End Sub

    '''<summary>
    ''' Method for adding a new object to the entidadesrelacionadas ObjectSet.
    '''</summary>
    Public Sub AddToentidadesrelacionadas(ByVal entidadesrelacionadas As entidadesrelacionadas)
        MyBase.AddObject("entidadesrelacionadas", entidadesrelacionadas)
    End Sub

    '''<summary>
    ''' Method for adding a new object to the enumeraciones ObjectSet.
    '''</summary>
    Public Sub AddToenumeraciones(ByVal enumeraciones As enumeraciones)
        MyBase.AddObject("enumeraciones", enumeraciones)
    End Sub

    '''<summary>
    ''' Method for adding a new object to the excepcionesmenus ObjectSet.
    '''</summary>
    Public Sub AddToexcepcionesmenus(ByVal excepcionesmenus As excepcionesmenus)
        MyBase.AddObject("excepcionesmenus", excepcionesmenus)
    End Sub

    '''<summary>
    ''' Method for adding a new object to the ficheros ObjectSet.
    '''</summary>
    Public Sub AddToficheros(ByVal ficheros As ficheros)
        MyBase.AddObject("ficheros", ficheros)
    End Sub

    '''<summary>
    ''' Method for adding a new object to the fincas ObjectSet.
    '''</summary>
    Public Sub AddTofincas(ByVal fincas As fincas)
        MyBase.AddObject("fincas", fincas)
    End Sub

    '''<summary>
    ''' Method for adding a new object to the gestionrecibos ObjectSet.
    '''</summary>
    Public Sub AddTogestionrecibos(ByVal gestionrecibos As gestionrecibos)
        MyBase.AddObject("gestionrecibos", gestionrecibos)
    End Sub

    '''<summary>
    ''' Method for adding a new object to the grupobd ObjectSet.
    '''</summary>
    Public Sub AddTogrupobd(ByVal grupobd As grupobd)
        MyBase.AddObject("grupobd", grupobd)
    End Sub

    '''<summary>
    ''' Method for adding a new object to the grupobusquedas ObjectSet.
    '''</summary>
    Public Sub AddTogrupobusquedas(ByVal grupobusquedas As grupobusquedas)
        MyBase.AddObject("grupobusquedas", grupobusquedas)
    End Sub

    '''<summary>
    ''' Method for adding a new object to the gruposenumeraciones ObjectSet.
    '''</summary>
    Public Sub AddTogruposenumeraciones(ByVal gruposenumeraciones As gruposenumeraciones)
        MyBase.AddObject("gruposenumeraciones", gruposenumeraciones)
    End Sub

    '''<summary>
    ''' Method for adding a new object to the gruposmenus ObjectSet.
    '''</summary>
    Public Sub AddTogruposmenus(ByVal gruposmenus As gruposmenus)
        MyBase.AddObject("gruposmenus", gruposmenus)
    End Sub

    '''<summary>
    ''' Method for adding a new object to the gruposusuarios ObjectSet.
    '''</summary>
    Public Sub AddTogruposusuarios(ByVal gruposusuarios As gruposusuarios)
        MyBase.AddObject("gruposusuarios", gruposusuarios)
    End Sub

    '''<summary>
    ''' Method for adding a new object to the historicoentidades ObjectSet.
    '''</summary>
    Public Sub AddTohistoricoentidades(ByVal historicoentidades As historicoentidades)
        MyBase.AddObject("historicoentidades", historicoentidades)
    End Sub

    '''<summary>
    ''' Method for adding a new object to the informacionarecibir ObjectSet.
    '''</summary>
    Public Sub AddToinformacionarecibir(ByVal informacionarecibir As informacionarecibir)
        MyBase.AddObject("informacionarecibir", informacionarecibir)
    End Sub

    '''<summary>
    ''' Method for adding a new object to the mensajesamoviles ObjectSet.
    '''</summary>
    Public Sub AddTomensajesamoviles(ByVal mensajesamoviles As mensajesamoviles)
        MyBase.AddObject("mensajesamoviles", mensajesamoviles)
    End Sub

    '''<summary>
    ''' Method for adding a new object to the menus ObjectSet.
    '''</summary>
    Public Sub AddTomenus(ByVal menus As menus)
        MyBase.AddObject("menus", menus)
    End Sub

    '''<summary>
    ''' Method for adding a new object to the miembrosorganos ObjectSet.
    '''</summary>
    Public Sub AddTomiembrosorganos(ByVal miembrosorganos As miembrosorganos)
        MyBase.AddObject("miembrosorganos", miembrosorganos)
    End Sub

    '''<summary>
    ''' Method for adding a new object to the moduleinfo ObjectSet.
    '''</summary>
    Public Sub AddTomoduleinfo(ByVal moduleinfo As moduleinfo)
        MyBase.AddObject("moduleinfo", moduleinfo)
    End Sub

    '''<summary>
    ''' Method for adding a new object to the movimientosrecibos ObjectSet.
    '''</summary>
    Public Sub AddTomovimientosrecibos(ByVal movimientosrecibos As movimientosrecibos)
        MyBase.AddObject("movimientosrecibos", movimientosrecibos)
    End Sub

    '''<summary>
    ''' Method for adding a new object to the municipios ObjectSet.
    '''</summary>
    Public Sub AddTomunicipios(ByVal municipios As municipios)
        MyBase.AddObject("municipios", municipios)
    End Sub

    '''<summary>
    ''' Method for adding a new object to the organosdirectivos ObjectSet.
    '''</summary>
    Public Sub AddToorganosdirectivos(ByVal organosdirectivos As organosdirectivos)
        MyBase.AddObject("organosdirectivos", organosdirectivos)
    End Sub

    '''<summary>
    ''' Method for adding a new object to the parametrosbusqueda ObjectSet.
    '''</summary>
    Public Sub AddToparametrosbusqueda(ByVal parametrosbusqueda As parametrosbusqueda)
        MyBase.AddObject("parametrosbusqueda", parametrosbusqueda)
    End Sub

    '''<summary>
    ''' Method for adding a new object to the parametrosplantillas ObjectSet.
    '''</summary>
    Public Sub AddToparametrosplantillas(ByVal parametrosplantillas As parametrosplantillas)
        MyBase.AddObject("parametrosplantillas", parametrosplantillas)
    End Sub

    '''<summary>
    ''' Method for adding a new object to the permisos ObjectSet.
    '''</summary>
    Public Sub AddTopermisos(ByVal permisos As permisos)
        MyBase.AddObject("permisos", permisos)
    End Sub

    '''<summary>
    ''' Method for adding a new object to the plantillas ObjectSet.
    '''</summary>
    Public Sub AddToplantillas(ByVal plantillas As plantillas)
        MyBase.AddObject("plantillas", plantillas)
    End Sub

    '''<summary>
    ''' Method for adding a new object to the provincias ObjectSet.
    '''</summary>
    Public Sub AddToprovincias(ByVal provincias As provincias)
        MyBase.AddObject("provincias", provincias)
    End Sub

    '''<summary>
    ''' Method for adding a new object to the recibos ObjectSet.
    '''</summary>
    Public Sub AddTorecibos(ByVal recibos As recibos)
        MyBase.AddObject("recibos", recibos)
    End Sub

    '''<summary>
    ''' Method for adding a new object to the usuarios ObjectSet.
    '''</summary>
    Public Sub AddTousuarios(ByVal usuarios As usuarios)
        MyBase.AddObject("usuarios", usuarios)
    End Sub

    '''<summary>
    ''' Method for adding a new object to the xpobjecttype ObjectSet.
    '''</summary>
    Public Sub AddToxpobjecttype(ByVal xpobjecttype As xpobjecttype)
        MyBase.AddObject("xpobjecttype", xpobjecttype)
    End Sub

    '''<summary>
    ''' Method for adding a new object to the zzz_oficinas ObjectSet.
    '''</summary>
    Public Sub AddTozzz_oficinas(ByVal zzz_oficinas As zzz_oficinas)
        MyBase.AddObject("zzz_oficinas", zzz_oficinas)
    End Sub

    '''<summary>
    ''' Method for adding a new object to the zzz_totfincas ObjectSet.
    '''</summary>
    Public Sub AddTozzz_totfincas(ByVal zzz_totfincas As zzz_totfincas)
        MyBase.AddObject("zzz_totfincas", zzz_totfincas)
    End Sub

    '''<summary>
    ''' Method for adding a new object to the fincasmunicipios ObjectSet.
    '''</summary>
    Public Sub AddTofincasmunicipios(ByVal fincasmunicipios As fincasmunicipios)
        MyBase.AddObject("fincasmunicipios", fincasmunicipios)
    End Sub

    '''<summary>
    ''' Method for adding a new object to the organosmunicipios ObjectSet.
    '''</summary>
    Public Sub AddToorganosmunicipios(ByVal organosmunicipios As organosmunicipios)
        MyBase.AddObject("organosmunicipios", organosmunicipios)
    End Sub

    #End Region

End Class

#Region "Entities"

'''<summary>
''' No Metadoc comments available for autorizaciones.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.Data.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="asajasociosModel", Name:="autorizaciones"),  _
 Global.System.Runtime.Serialization.DataContractAttribute(IsReference:=true)>  _
Public Class autorizaciones
    Inherits Global.System.Data.Objects.DataClasses.EntityObject

    #Region "Primitive Properties"

    '''<summary>
    ''' No Metadoc comments available for idAutorizaziones.
    '''</summary>
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property idAutorizaziones() As Integer
        Get
            Return Me._idAutorizaziones
        End Get
        Set
            If (Me._idAutorizaziones <> value) Then
                Me.ReportPropertyChanging("idAutorizaziones")
                Me._idAutorizaziones = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("idAutorizaziones")
            End If
        End Set
    End Property
    Private _idAutorizaziones As Integer

    '''<summary>
    ''' No Metadoc comments available for CodigoPermiso.
    '''</summary>
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property CodigoPermiso() As String
        Get
            Return Me._CodigoPermiso
        End Get
        Set
            Me.ReportPropertyChanging("CodigoPermiso")
            Me._CodigoPermiso = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("CodigoPermiso")
        End Set
    End Property
    Private _CodigoPermiso As String

    '''<summary>
    ''' No Metadoc comments available for Tipo.
    '''</summary>
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Tipo() As String
        Get
            Return Me._Tipo
        End Get
        Set
            Me.ReportPropertyChanging("Tipo")
            Me._Tipo = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Tipo")
        End Set
    End Property
    Private _Tipo As String

    '''<summary>
    ''' No Metadoc comments available for idUsuarioOGrupo.
    '''</summary>
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property idUsuarioOGrupo() As Global.System.Nullable(Of Integer)
        Get
            Return Me._idUsuarioOGrupo
        End Get
        Set
            Me.ReportPropertyChanging("idUsuarioOGrupo")
            Me._idUsuarioOGrupo = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("idUsuarioOGrupo")
        End Set
    End Property
    Private _idUsuarioOGrupo As Global.System.Nullable(Of Integer)

    '''<summary>
    ''' No Metadoc comments available for PermitirConsultas.
    '''</summary>
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property PermitirConsultas() As Global.System.Nullable(Of Boolean)
        Get
            Return Me._PermitirConsultas
        End Get
        Set
            Me.ReportPropertyChanging("PermitirConsultas")
            Me._PermitirConsultas = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("PermitirConsultas")
        End Set
    End Property
    Private _PermitirConsultas As Global.System.Nullable(Of Boolean)

    '''<summary>
    ''' No Metadoc comments available for PermitirNuevos.
    '''</summary>
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property PermitirNuevos() As Global.System.Nullable(Of Boolean)
        Get
            Return Me._PermitirNuevos
        End Get
        Set
            Me.ReportPropertyChanging("PermitirNuevos")
            Me._PermitirNuevos = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("PermitirNuevos")
        End Set
    End Property
    Private _PermitirNuevos As Global.System.Nullable(Of Boolean)

    '''<summary>
    ''' No Metadoc comments available for PermitirModificaciones.
    '''</summary>
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property PermitirModificaciones() As Global.System.Nullable(Of Boolean)
        Get
            Return Me._PermitirModificaciones
        End Get
        Set
            Me.ReportPropertyChanging("PermitirModificaciones")
            Me._PermitirModificaciones = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("PermitirModificaciones")
        End Set
    End Property
    Private _PermitirModificaciones As Global.System.Nullable(Of Boolean)

    '''<summary>
    ''' No Metadoc comments available for PermitirEliminaciones.
    '''</summary>
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property PermitirEliminaciones() As Global.System.Nullable(Of Boolean)
        Get
            Return Me._PermitirEliminaciones
        End Get
        Set
            Me.ReportPropertyChanging("PermitirEliminaciones")
            Me._PermitirEliminaciones = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("PermitirEliminaciones")
        End Set
    End Property
    Private _PermitirEliminaciones As Global.System.Nullable(Of Boolean)

    '''<summary>
    ''' No Metadoc comments available for OtrosPermisos.
    '''</summary>
    <Global.System.Data.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property OtrosPermisos() As Global.System.Nullable(Of Boolean)
        Get
            Return Me._OtrosPermisos
        End Get
        Set
            Me.ReportPropertyChanging("OtrosPermisos")
            Me._OtrosPermisos = Global.System.Data.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("OtrosPermisos")
        End Set
    End Property
    Private _OtrosPermisos As Global.System.Nullable(Of Boolean)

    #End Region
    #Region "Navigation Properties"

    '''<summary>
    ''' No Metadoc comments available for permisos.
    '''</summary>
    <Global.System.Data.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("asajasociosModel", "autorizaciones_permisos", "permisos"),  _
     Global.System.Xml.Serialization.XmlIgnoreAttribute(),  _
     Global.System.Xml.Serialization.SoapIgnoreAttribute(),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property permisos() As permisos
        Get
            Return CType(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of permisos)("asajasociosModel.autorizaciones_permisos", "permisos").Value
        End Get
        Set
            CType(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of permisos)("asajasociosModel.autorizaciones_permisos", "permisos").Value = value
        End Set
    End Property

    '''<summary>
    ''' No Metadoc comments available for permisosReference.
    '''</summary>
    <Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(false)>  _
    Public Property permisosReference() As Global.System.Data.Objects.DataClasses.EntityReference(Of permisos)
        Get
            Return CType(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of permisos)("asajasociosModel.autorizaciones_permisos", "permisos")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, Global.System.Data.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of permisos)("asajasociosModel.autorizaciones_permisos", "permisos", value)
            End If
        End Set
    End Property

    #End Region
    #Region "Factory Method"

    '''<summary>
    ''' Create a new autorizaciones object.
    '''</summary>
    '''<param name="idAutorizaziones">Initial value of idAutorizaziones.</param>
    Public Shared Function Createautorizaciones(ByVal idAutorizaziones As Integer) As autorizaciones
        Dim autorizaciones As autorizaciones = New autorizaciones()
        autorizaciones.idAutorizaziones = idAutorizaziones
        Return autorizaciones
    End Function

    #End Region
End Class

#End Region
