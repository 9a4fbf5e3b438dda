' Holds the program's fixed user-facing text, plus its folder layout and its backup status lines.
' Most members are string constants grouped by where they are shown: button labels, dialog texts,
' window captions, process keys, report titles and general notices. Dialog texts usually come as a
' title, legend, message and description set that shares one name prefix. The folder fields are
' built once, when the module initializes, by calling fcnRemoverBarraPath on the executable's
' directory. The backup lines are read-only properties that put the current time in front of fixed
' text each time they are read. Option Compare Text makes string comparisons written in this
' module ignore case, but the shown members compare no strings.
Option Compare Text

''' <summary>
''' A Module's members are Shared and can be used unqualified anywhere in the project. Each Const
''' value is fixed at compile time and copied into the code that uses it. The VAR_PATH fields and
''' the backup properties are evaluated at run time instead, and that is why they cannot be Const.
''' </summary>
Module mdlRecursosString
    '*************************************************************************************************************
    'ORGANIZACION
    '1. Mensaje
    '2. Mensaje Dialogo
    '3. Dialogos
    '4. Formularios
    '5. Reportes
    '6. Prcesos y Tareas
    '7. Mensajes varios
    '*************************************************************************************************************


    '1**************************************
    'Cuadros de dialogos cancelados
    '***************************************************************************

    Public Const RS_ACEPTAR As String = "Aceptar"
    ''' <summary>
    ''' Button and action labels. RS_CANCELAR and RS_SALIR are separate constants, so a dialog can
    ''' show one without the other.
    ''' </summary>
    Public Const RS_CANCELAR As String = "Cancelar"
    Public Const RS_SALIR As String = "Salir"


    '2*********************************************************************
    Public Const RS_GUARDAR As String = "Guardar"
    ''' <summary>
    ''' Save outcomes. The restart variant says the saved changes take effect only after the
    ''' application starts again, so use it only where a restart is really needed.
    ''' </summary>
    Public Const RS_CAMBIOS_GUARDADOS As String = "Cambios guardados"
    Public Const RS_CAMBIOS_NO_GUARDADOS As String = "Los cambios no se guardan."
    Public Const RS_CAMBIOS_GUARDADOS_REINICIAR As String = "Cambios guardados, reinicie la aplicación para que se apliquen."

    ''' <summary>
    ''' First of the four-part dialog sets: TITULO for the window, LEYENDA as a short heading,
    ''' MENSAJE as the main sentence and DESCRIPCION as the advice. This set is for a save that is
    ''' refused because another user changed the data after the search.
    ''' </summary>
    Public Const RS_CAMBIOS_RECHAZADOS_TITULO As String = "Cambios rechazados"
    Public Const RS_CAMBIOS_RECHAZADOS_LEYENDA As String = "Cambios rechazados por ser asincronicos"
    Public Const RS_CAMBIOS_RECHAZADOS_MENSAJE As String = "Los cambios fueron rechazados porque otro usuario realizo modificaciones con posterioridad a su busqueda."
    Public Const RS_CAMBIOS_RECHAZADOS_DESCRIPCION As String = "Refresque la busqueda y vuelva a realizar las modificaciones."


    ''' <summary>
    ''' Close in meaning to RS_DIALOGO_BUSQUEDA_MENSAJE, but the wording differs, so a search in the
    ''' source for one text will not find the other.
    ''' </summary>
    Public Const RS_BSQ_SELECCIONAR_OPCION As String = "Debe seleccionar una opción a buscar"

    Public Const RS_PROBAR_CONEXION As String = "Probar Conexión"

    Public Const RS_CONEXION As String = "Conexión"
    Public Const RS_ERROR_CONEXION As String = "Error de conexión"
    ''' <summary>
    ''' The text tells the user that data stays unsaved while the key check fails. Nothing in this
    ''' module enforces that, so the wording must stay in line with the code that shows it.
    ''' </summary>
    Public Const RS_ERROR_CLAVE As String = "Error verificando las claves de Usuario y Pdf, por favor vuelva a editar y revise. Tenga en cuenta que los datos no serán guardados mientras el error persista."

    Public Const RS_ERROR As String = "Error"

    Public Const RS_AYUDA As String = "Ayuda"

    ''' <summary>
    ''' The trailing space lets another word be appended directly, as RS_ESPERE below also allows.
    ''' </summary>
    Public Const RS_INFORMACION As String = "Información "

    '3**************************************
    'Mensajes de espera
    '***************************************************************************
    Public Const RS_ESPERE As String = "Espere "

    'Cuadros de dialogos
    '***************************************************************************

    'cabecera de formulario - ABML
    Public Const RS_FRM_INTERFAZ As String = "Administración de Interfaces"
    ''' <summary>
    ''' Unlike most captions further down, the two interface captions carry no " / " separator.
    ''' </summary>
    Public Const RS_FRM_INTERFAZ_PROCESAR As String = "Procesar Interfaces"

    ''' <summary>
    ''' Window captions usually end in " / ". Any text joined after one of them is separated by a
    ''' slash and a space, for example RS_FRM_PERSONAS &amp; RS_FRM_EDITAR gives "Personas /  **
    ''' Editar registro ** ".
    ''' </summary>
    Public Const RS_FRM_TIPOSDOCUMENTOS As String = "Tipos Documentos / "
    Public Const RS_FRM_PERSONAS As String = "Personas / "
    Public Const RS_FRM_EXPEDIENTES As String = "Expedientes / "
    Public Const RS_FRM_EXPEDIENTESFILTRO As String = "Filtro"
    ''' <summary>
    ''' These two calendar captions end in "/" with no trailing space, so appended text sits one
    ''' space closer than after the other captions.
    ''' </summary>
    Public Const RS_FRM_CALENDARIO As String = "Calendario /"
    Public Const RS_FRM_CALENDARIO_BUSCAR As String = "Buscar en calendario /"
    Public Const RS_FRM_TIPOSPROCESOS As String = "Tipos Procesos / "
    Public Const RS_FRM_USUARIOS As String = "Usuarios / "
    Public Const RS_FRM_PLANTILLASDOCUMENTOS As String = "Plantillas Documentos / "
    Public Const RS_FRM_DOCUMENTOS_EDICION As String = "Documento / "
    Public Const RS_FRM_TIPOSPARTES As String = "Tipos Partes / "
    Public Const RS_FRM_TIPOSACTIVIDADES As String = "Tipos Actividades / "
    Public Const RS_FRM_DIASFERIADOS As String = "Días Feriados / "
    Public Const RS_FRM_ESTADOSEXPEDIENTES As String = "Estados / "
    Public Const RS_FRM_PROFESIONES As String = "Profesiones / "
    Public Const RS_FRM_RELACIONESLABORALES As String = "Relaciones Laborales / "
    Public Const RS_FRM_REPORTE As String = "Reporte / "

    Public Const RS_FRM_TIPOSPRUEBAS As String = "Tipos de Pruebas / "

    Public Const RS_FRM_CONTACTO As String = "Contáctese con Torrotia / "
    ''' <summary>
    ''' A plain progress caption with no separator, meant to stand alone rather than be joined to
    ''' other text.
    ''' </summary>
    Public Const RS_FRM_ESPERAR As String = "Procesando.."
    Public Const RS_FRM_NODOS As String = "Seleccionar Nodo / "
    Public Const RS_FRM_FECHAS_DE_PRUEBAS As String = "Fechas / "
    Public Const RS_FRM_PARTES As String = "Partes / "

    Public Const RS_FRM_BUSCAREVENTOS As String = "Buscar Eventos / "

    Public Const RS_FRM_USUARIOSPERFILESPROCESOS As String = "Perfiles / "
    Public Const RS_FRM_PROCESOS As String = "Procesos / "
    Public Const RS_FRM_PROPIETARIO As String = "Propietario / "
    Public Const RS_FRM_JURISDICCIONES As String = "Jurisdicciones / "
    Public Const RS_FRM_FUEROS As String = "Fueros / "
    Public Const RS_FRM_JUZGADOS As String = "Juzgados / "
    Public Const RS_FRM_OFICINASJUDICIALES As String = "Oficinas judiciales / "
    ''' <summary>
    ''' RS_FRM_FORMULAS and RS_FRM_EXPEDIENTESFORMULAS hold the same text, so a window's caption
    ''' alone cannot tell the two apart.
    ''' </summary>
    Public Const RS_FRM_FORMULAS As String = "Fórmulas / "
    Public Const RS_FRM_GRUPOSFORMULAS As String = "Grupos Fórmulas / "
    Public Const RS_FRM_EXPEDIENTESFORMULAS As String = "Fórmulas / "
    Public Const RS_FRM_LICENCIA As String = "Licencia / "
    Public Const RS_FRM_BACKUP As String = "Backup / "
    Public Const RS_FRM_CALENDARIO_COLORES As String = "Calendario colores / "
    Public Const RS_FRM_ESTADISTICAS As String = "Estadísticas / "
    Public Const RS_FRM_CPCC As String = "CPCC y Otros / "
    Public Const RS_FRM_CPCC_TITULOS As String = "CPCC y Otros Titulos / "
    Public Const RS_FRM_CPCC_SUBTITULOS As String = "CPCC y Otros Subtitulos / "
    Public Const RS_FRM_UBICACION As String = "Ubicación / "
    Public Const RS_FRM_PAISES As String = "Paises / "
    Public Const RS_FRM_PROVINCIAS As String = "Provincias / "
    Public Const RS_FRM_FTP As String = "FPT / "
    Public Const RS_FRM_GRUPOSCONCEPTOS As String = "Grupos conceptos / "
    Public Const RS_FRM_TIPOSCONCEPTOS As String = "Tipos conceptos / "
    Public Const RS_FRM_CONCEPTOS As String = "Conceptos / "
    Public Const RS_FRM_ACTUALIZAR As String = "Actualizar / "
    Public Const RS_FRM_BASEDEDATOS As String = "Configuración de Bases / "
    Public Const RS_FRM_ARCHIVOS As String = "Archivos / "
    Public Const RS_FRM_FORMULARIOSPLANTILLAS As String = "Formularios / "
    Public Const RS_FRM_RESTAURARBASEDEDATOS As String = "Restaurar Base de Datos / "
    Public Const RS_FRM_TIPOSCOMPROBANTES As String = "Tipos de comprobantes / "
    Public Const RS_FRM_PUESTOS As String = "Puestos / "
    Public Const RS_FRM_FACTURADOR As String = "Facturador / "
    Public Const RS_FRM_TIPOSUNIDADES As String = "Tipos de Unidades / "
    Public Const RS_FRM_TIPOSALICUOTAS As String = "Tipos de Alicuotas / "
    Public Const RS_FRM_CTASCTES As String = "Cuentas Corrientes / "
    Public Const RS_FRM_PAGOS As String = "Pagos / "
    ''' <summary>
    ''' Ends in "/" without the trailing space used by its neighbours.
    ''' </summary>
    Public Const RS_FRM_AFIP_WEBSERVICE As String = "Afip Web Service /"
    Public Const RS_FRM_FACTURADOR_INICIO As String = "Facturador Inicio / "
    Public Const RS_FRM_COMPROBANTESEMITIDOS As String = "Comprobantes Emitidos / "
    Public Const RS_FRM_NAVEGADOR_WEB As String = "Navegador Web / "
    Public Const RS_FRM_CTASCTESLIQUIDACIONES As String = "Ctas. Ctes. Liquidaciones / "
    Public Const RS_FRM_CTASCTESLIQUIDACIONES_ACOBRAR As String = "Ctas. Ctes. Cobrar / "

    ''' <summary>
    ''' Shares its word with RS_FRM_EXPEDIENTESFILTRO, but only this one carries the separator.
    ''' </summary>
    Public Const RS_FRM_FECHADESDEHASTA As String = "Filtro / "
    Public Const RS_FRM_FUENTES As String = "Fuentes del derecho / "

    Public Const RS_FRM_NOTAS As String = "Notas / "
    Public Const RS_FRM_CORREOSCUENTAS As String = "Cuentas de correo / "
    Public Const RS_FRM_ENVIARMAIL As String = "Enviar mail / "
    Public Const RS_FRM_RECUPERARUSUARIO As String = "Recuperar Usuario / "

    Public Const RS_FRM_GUADARCOMO As String = "Guardar como / "
    Public Const RS_FRM_UNIRPDF As String = "Unir PDF / "

    Public Const RS_FRM_TAREAS As String = "Tareas / "


    ''' <summary>
    ''' Edit-mode markers, padded with spaces and asterisks so they stand out when joined after a
    ''' caption. Each of the four texts is distinct, so a caption shows which mode is active.
    ''' </summary>
    Public Const RS_FRM_INSERTAR As String = " ** Insertar registro ** "
    Public Const RS_FRM_DUPLICA As String = " ** Duplicar registro ** "
    Public Const RS_FRM_EDITAR As String = " ** Editar registro ** "
    Public Const RS_FRM_ELIMINAR As String = " ** Eliminar registro ** "
    ''' <summary>
    ''' Login window caption. It has no separator and is used on its own.
    ''' </summary>
    Public Const RS_FRM_LOGIN As String = "Ingreso al sistema"
    ''' <summary>
    ''' The trailing space lets a suffix follow the main window name without a gap being added.
    ''' </summary>
    Public Const RS_MDI_PRINCIPAL As String = "Torrotia "

    'Cuadros de status
    '***************************************************************************
    Public Const RS_TABLAS_INTERNAS As String = "Cargando tablas internas"

    'procesos
    '***************************************************************************
    'mensajes - lista
    Public Const RS_PROCESO_INICIO As String = "Inicio de proceso"
    ''' <summary>
    ''' Unlike RS_PROCESO_INICIO, this ends in ": ", so the process name or result can be appended,
    ''' as in "Fin de proceso: " &amp; name.
    ''' </summary>
    Public Const RS_PROCESO_FIN As String = "Fin de proceso: "

    'mensajes - cuadros de dialgo
    Public Const RS_PROCESO_INTERAZ_SELECCIONADA As String = "Interfaz seleccionada: "
    ''' <summary>
    ''' Interface processing status, in order of the stages: selected (a colon and space for the
    ''' name), processing, processed, check the log, or failed.
    ''' </summary>
    Public Const RS_PROCESO_INTERFAZ_PROCESANDO As String = "Interfaz procesando, por favor espere.."
    Public Const RS_PROCESO_INTERFAZ_FINALIZADA As String = "Interfaz procesada"
    Public Const RS_PROCESO_INTERFAZ_REVISAR As String = "Revise el Log de la interfaz"
    Public Const RS_PROCESO_INTERFAZ_ERROR As String = "No se pudo procesar correctamente la Interfaz"

    'Cuadros de dialogos
    '***************************************************************************

    'Dialogo de preguntas
    '---------------------
    Public Const RS_DIALOGO_PREGUNTA_TITULO As String = "Torrotia - Espere..!"
    ''' <summary>
    ''' Confirmation set for changes that cannot be undone. It shares its title text with the
    ''' logical-deletion set below.
    ''' </summary>
    Public Const RS_DIALOGO_PREGUNTA_LEYENDA As String = "Esta Seguro?"
    Public Const RS_DIALOGO_PREGUNTA_MENSAJE As String = "El cambio no podrá deshacerse."
    Public Const RS_DIALOGO_PREGUNTA_DESCRIPCION As String = "Reconcideré su desición antes de presionar Aceptar"

    'Cuadros de dialogos Cancelar
    '---------------------
    Public Const RS_DIALOGO_CANCELAR_MENSAJE As String = "Desea cancelar los cambios realizados?"
    ''' <summary>
    ''' Same text as RS_DIALOGO_PREGUNTA_DESCRIPCION. Editing one does not change the other.
    ''' </summary>
    Public Const RS_DIALOGO_CANCELAR_DESCRIPCION As String = "Reconcideré su desición antes de presionar Aceptar"

    'Dialogo de elminacion - registros inivibles
    '--------------------------------------------
    Public Const RS_DIALOGO_ELIMINAR_LOGICO_TITULO As String = "Torrotia - Espere..!"
    ''' <summary>
    ''' The opposite of the confirmation set: the message says the change can be undone by editing
    ''' the record again. Use it only where the deletion really is logical.
    ''' </summary>
    Public Const RS_DIALOGO_ELIMINAR_LOGICO_LEYENDA As String = "Eliminación logica"
    Public Const RS_DIALOGO_ELIMINAR_LOGICO_MENSAJE As String = "El cambio podrá deshacerse."
    Public Const RS_DIALOGO_ELIMINAR_LOGICO_DESCRIPCION As String = "Para deshacer el cambio el edite el registro que elimino."

    'Dialogo de opcion de busqueda
    '-----------------------------
    Public Const RS_DIALOGO_BUSQUEDA_TITULO As String = "Torrotia - Búsqueda"
    ''' <summary>
    ''' Shown when a search starts with no field chosen. It repeats the idea of
    ''' RS_BSQ_SELECCIONAR_OPCION in a full dialog form.
    ''' </summary>
    Public Const RS_DIALOGO_BUSQUEDA_LEYENDA As String = "Búsqueda"
    Public Const RS_DIALOGO_BUSQUEDA_MENSAJE As String = "Debe seleccionar una opción de búsqueda.."
    Public Const RS_DIALOGO_BUSQUEDA_DESCRIPCION As String = "Seleccione el campo por el que quiere realizar la búsqueda."

    'Dialogo de requeridos
    '----------------------
    Public Const RS_DIALOGO_REQUERIDO_TITULO As String = "Torrotia - Requerido"
    ''' <summary>
    ''' Required-field set. Its description is built from two literals joined with &amp; _.
    ''' Constants may be joined this way because the compiler joins them into one string at compile
    ''' time.
    ''' </summary>
    Public Const RS_DIALOGO_REQUERIDO_LEYENDA As String = "Campo requerido"
    Public Const RS_DIALOGO_REQUERIDO_MENSAJE As String = "Debe completar los campos requeridos antes de abandonar el proceso."
    Public Const RS_DIALOGO_REQUERIDO_DESCRIPCION As String = "Los campos requeridos son obligatorios, debe completarlos para continuar trabajando con la aplicación. " & _
                                                              "Si considera que un campo no debe ser obligatorio contacte el soporte técnico."

    ''' <summary>
    ''' The message and description hold the same text. The 11-character minimum is only wording
    ''' here, and no constant here holds that number.
    ''' </summary>
    Public Const RS_DIALOGO_REQUERIDO_CUIT_MENSAJE As String = "El CUIT debe tener como mínimo 11 caracteres."
    Public Const RS_DIALOGO_REQUERIDO_CUIT_DESCRIPCION As String = "El CUIT debe tener como mínimo 11 caracteres."

    'Dialogo de verificacion
    '------------------------
    Public Const RS_DIALOGO_VERIFICACION_TITULO As String = "Torrotia - Verificación"
    ''' <summary>
    ''' The verification set defines only a title, legend and message. No DESCRIPCION constant uses
    ''' this prefix.
    ''' </summary>
    Public Const RS_DIALOGO_VERIFICACION_LEYENDA As String = "Verificación"
    Public Const RS_DIALOGO_VERIFICACION_MENSAJE As String = "Verificación de campo no válido"

    'Dialogo de acceso
    '------------------------
    Public Const RS_DIALOGO_LOGIN_TITULO As String = "Torrotia - Acceso"
    ''' <summary>
    ''' Denied-login set. Its description joins two literals, so any space between the sentences
    ''' must sit inside one of them.
    ''' </summary>
    Public Const RS_DIALOGO_LOGIN_LEYENDA As String = "Atención..!"
    Public Const RS_DIALOGO_LOGIN_MENSAJE As String = "No se le permite ingresar al sistema."
    Public Const RS_DIALOGO_LOGIN_DESCRIPCION As String = "Revise su usuario o clave, ya que pueden ser incorrectos." & _
                                                          "El usuario puede estar inactivo, si el problema persiste consulte con el Administrador del Sistema."


    ''' <summary>
    ''' The information dialog defines only a title and a legend. The message and description come
    ''' from whatever text the caller passes.
    ''' </summary>
    Public Const RS_DIALOGO_INFORMACION_TITULO As String = "Torrotia - Información"
    Public Const RS_DIALOGO_INFORMACION_LEYENDA As String = "Atención..!"

    'Dialogo de Cerrado
    '------------------------
    Public Const RS_DIALOGO_FORMULARIOS_EN_EDICION As String = "Existen formularios en edición, debe cerrarlos para salir de la aplicación."

    'Dialogo de actualizacion de archivos
    '------------------------------------
    Public Const RS_DIALOGO_ACTUALIZACION_MENSAJE As String = "La actualización de archivos finalizo correctamente."
    ''' <summary>
    ''' After a file update finishes. The description adds advice to check the messages for errors.
    ''' </summary>
    Public Const RS_DIALOGO_ACTUALIZACION_DESCRIPCION As String = "La actualización de archivos finalizo correctamente. Revise los mensajes, si existe algun error consulte con el soporte técnico."


    'validar archivo que es posible modificar con torrotia
    '----------------------------------------------------
    Public Const RS_DIALOGO_ARCHIVO_TITULO As String = "Torrotia - Información"
    ''' <summary>
    ''' Rejects a file the built-in text editor cannot open. The title is the same text as the other
    ''' "- Información" titles.
    ''' </summary>
    Public Const RS_DIALOGO_ARCHIVO_LEYENDA As String = "Archivo"
    Public Const RS_DIALOGO_ARCHIVO_MENSAJE As String = "Archivo incorrecto."
    Public Const RS_DIALOGO_ARCHIVO_DESCRIPCION As String = "El archivo que intenta abrir no es compatible con el Editar de texto de Torrotia. " & _
                                                            "Es posible que no sea un archivo que pueda editarse o no exista."

     'tamaño del archivo que intenata subir a la base de datos
    '--------------------------------------------------------
    Public Const RS_DIALOGO_ARCHIVO_TAMANIO_MENSAJE As String = "El tamaño del archivo no puede superar los 10 MB."
    ''' <summary>
    ''' The 10 MB figure appears in both texts, and nothing here ties it to a number. Any change to
    ''' the limit must be made to both strings.
    ''' </summary>
    Public Const RS_DIALOGO_ARCHIVO_TAMANIO_DESCRIPCION As String = "El tamaño del archivo que se almacena en la base de datos no puede superar los 10 MB."

    'validar archivo si esta deshabilitada la opcion
    '----------------------------------------------------
    Public Const RS_DIALOGO_NODISPONIBLE_TITULO As String = "Torrotia - Información"
    ''' <summary>
    ''' For options that are turned off. The description's two literals are joined with a space
    ''' already inside the first one.
    ''' </summary>
    Public Const RS_DIALOGO_NODISPONIBLE_LEYENDA As String = "Opción"
    Public Const RS_DIALOGO_NODISPONIBLE_MENSAJE As String = "La opción no esta disponible."
    Public Const RS_DIALOGO_NODISPONIBLE_DESCRIPCION As String = "La opción que intenta ejecutar no esta disponible. " & _
                                                                 "Consulte a la ayuda para más información."


    'generacion de licencia desde login
    '-------------------------------------
    Public Const RS_DIALOGO_LICENCIA_TITULO As String = "Torrotia - Información"
    ''' <summary>
    ''' Shown after a license is registered successfully. Both the message and the description ask
    ''' the user to restart before the license takes effect.
    ''' </summary>
    Public Const RS_DIALOGO_LICENCIA_LEYENDA As String = "Bienvenido a Torrotia..!!"
    Public Const RS_DIALOGO_LICENCIA_MENSAJE As String = "Gracias por utilizar nuestro sistema...!! El registro de licencia se realizo con éxito. Cierre esta pantalla y vuelva a entrar para hacer efectivos los cambios."
    Public Const RS_DIALOGO_LICENCIA_DESCRIPCION As String = "El registro de licencia se realizo con éxito, salga y vuelva a ejecutar la aplicación " & _
                                                           "para poder ingresar y empezar a utilizar Torrotia. Cualquier duda o consulta que " & _
                                                           "tenga no dude en enviarnos un mail."


    'error generando la licencia.
    '----------------------------
    Public Const RS_DIALOGO_LICENCIA_MENSAJE_ERROR As String = "Error generando la licencia."
    ''' <summary>
    ''' License failures are split into generating, checking the license and checking its date, so
    ''' the user can report which step failed.
    ''' </summary>
    Public Const RS_DIALOGO_LICENCIA_DESCRIPCION_ERROR As String = "El sistema no pudo generar la licencia, por favor contáctese con nosotros para resolver el problema."
    Public Const RS_DIALOGO_INGRESO_ERROR_MENSAJE As String = "Error verificando la licencia."
    Public Const RS_DIALOGO_INGRESO_ERROR_DESCRIPCION As String = "El sistema no pudo validar el ingreso, por favor contáctese con Torrotia."
    Public Const RS_DIALOGO_INGRESO_FECHA_LICENCIA_MENSAJE As String = "Error verificando la fecha de la licencia."
    Public Const RS_DIALOGO_INGRESO_FECHA_LICENCIA_DESCRIPCION As String = "El sistema no puede validar la fecha de licencia, por favor contáctese con Torrotia."

    'generacion automatica de .pdf con clave del usuario
    '------------------------------------------------------
    Public Const RS_DIALOGO_PDF_CON_CLAVE_MENSAJE As String = "¿Desea generar el archivo .PDF con clave?"
    ''' <summary>
    ''' Asks whether a generated PDF should be protected with the user's key. The description
    ''' explains that without it the file can be opened by anyone.
    ''' </summary>
    Public Const RS_DIALOGO_PDF_CON_CLAVE_DESCRIPCION As String = "Si selecciona Aceptar el archivo .PDF se generará con su clave de usuario, en caso contrario " & _
                                                                   "no se pondrá clave y el archivo será accesible a cualquiera que quiera abrirlo. "


    'crear un admin por defecto
    '-------------------------------------
    Public Const RS_DIALOGO_LOGIN_SELECCIONE As String = "Seleccione el tipo de licencia."
    ''' <summary>
    ''' Prompts for the registration steps at login. RS_DIALOGO_LOGIN_BIENVENIDO is the same text as
    ''' RS_DIALOGO_LICENCIA_LEYENDA.
    ''' </summary>
    Public Const RS_DIALOGO_LOGIN_COMPLETE_FORMULARIO As String = "Por favor complete el formulario de registro."
    Public Const RS_DIALOGO_LOGIN_ARCHIVO As String = "Busque el archivo de licencia."
    Public Const RS_DIALOGO_LOGIN_BIENVENIDO As String = "Bienvenido a Torrotia..!!"

    'verificacion de terminos y condiciones
    '------------------------------------------------------
    Public Const RS_DIALOGO_ACEPTO_TITULO As String = "Torrotia - Información"
    ''' <summary>
    ''' Terms-of-use set. The message and description are identical, so the dialog shows the same
    ''' sentence twice.
    ''' </summary>
    Public Const RS_DIALOGO_ACEPTO_LEYENDA As String = "Términos y condiciones de uso."
    Public Const RS_DIALOGO_ACEPTO_MENSAJE As String = "Para instalar el sistema debe aceptar los términos de condiciones y uso."
    Public Const RS_DIALOGO_ACEPTO_DESCRIPCION As String = "Para instalar el sistema debe aceptar los términos de condiciones y uso."

    'verificacion de eventos en la seccion de calendario
    '-------------------------------------------------------
    Public Const RS_DIALOGO_EVENTO_VACIO_MENSAJE As String = "Seleccione un dia o un rango de días."
    ''' <summary>
    ''' Calendar checks: the first pair is for adding an event with no day selected, and the second
    ''' for an attempt to delete a holiday event.
    ''' </summary>
    Public Const RS_DIALOGO_EVENTO_VACIO_DESCRIPCION As String = "Para poder agregar un Evento debe seleccionar un día o un rango de días."
    Public Const RS_DIALOGO_EVENTO_FERIADO_MENSAJE As String = "No se pueden eliminar los eventos Feriados/Festivos."
    Public Const RS_DIALOGO_EVENTO_FERIADO_DESCRIPCION As String = "Los eventos Feriados/Festivos se deben administrar desde la pantalla de Feriados."

    'conflicto de version
    '----------------------
    Public Const RS_DIALOGO_CONFLICTO_VERSION_MENSAJE As String = "Conflicto de versión."
    ''' <summary>
    ''' Blocks login on a version mismatch. The description tells the user to contact support.
    ''' </summary>
    Public Const RS_DIALOGO_CONFLICTO_VERSION_DESCRIPCION As String = "Existe un conflicto de versión, no podrá ingresar al sistema hasta que solucione este inconveniente. " & _
                                                                      "Contáctese con Soporte Técnico."

    'detecta si la fecha de la pc no coincide con respecto al servidor
    '-----------------------------------------------------------------
    Public Const RS_DIALOGO_CONFLICTO_DE_FECHAS_MENSAJE As String = "Conflicto de fechas."
    ''' <summary>
    ''' For a PC date that does not match the server's date. The user cannot go on until it is
    ''' fixed.
    ''' </summary>
    Public Const RS_DIALOGO_CONFLICTO_DE_FECHAS_DESCRIPCION As String = "La fecha de la PC no condice con la del Servidor, debe solucionar este inconveniente para " & _
                                                                       "continuar usando Torrotia. Si tiene alguna duda comuníquese con Soporte Técnico."

    'dialogo de  mensaje Status - Actualizacion de versiones
    '-------------------------------------------------------
    Public Const RS_DIALOGO_ACTUALIZACIONES_ARCHIVOS_LISTANDO As String = "Listando archivos."
    ''' <summary>
    ''' Update status lines. RS_DIALOGO_ACTUALIZACIONES_ARCHIVOS_PROCESADO ends in a colon and has
    ''' no closing period, so a file name can follow it; the other lines are complete sentences.
    ''' </summary>
    Public Const RS_DIALOGO_ACTUALIZACIONES_ARCHIVOS_BAJANDO As String = "Bajando archivos para procesar."
    Public Const RS_DIALOGO_ACTUALIZACIONES_ARCHIVOS_BAJADOS As String = "Archivos bajados."
    Public Const RS_DIALOGO_ACTUALIZACIONES_ARCHIVOS_PROCESANDO As String = "Procesando archivos."
    Public Const RS_DIALOGO_ACTUALIZACIONES_ARCHIVOS_PROCESADO As String = "Archivo procesado:"
    Public Const RS_DIALOGO_ACTUALIZACIONES_ARCHIVOS_PROCESADOS As String = "Archivos procesados."
    Public Const RS_DIALOGO_ACTUALIZACIONES_ARCHIVOS_FINALIZADA As String = "Actualización finalizada."
    Public Const RS_DIALOGO_ACTUALIZACIONES_ARCHIVOS_ERROR_INFORMACION As String = "Error recuperando información del archivo."
    Public Const RS_DIALOGO_ACTUALIZACIONES_ARCHIVOS_ERROR As String = "Error procesando."
    Public Const RS_DIALOGO_ACTUALIZACIONES_ARCHIVOS_NOHAY As String = "No hay archivos para procesar."
    Public Const RS_DIALOGO_ACTUALIZACIONES_DISPONIBLE As String = "Ya puede procesar los archivos bajados."

    'Dialogo restauracion
    '--------------------------------
    Public Const RS_DIALOGO_RESTAURANDO As String = "RESTAURANDO BASE DE DATOS.."
    ''' <summary>
    ''' Restore status lines. They are in upper case, unlike most other texts, so they stand out in
    ''' the status display.
    ''' </summary>
    Public Const RS_DIALOGO_RESTAURACION_FINALIZADA As String = "RESTAURACIÓN FINALIZADA."
    Public Const RS_DIALOGO_RESTAURACION_FALLIDA As String = "NO SE PUDO RESTAURAR LA BASE DE DATOS, CONSULTE A SOPORTE TÉCNICO."

    'Dialogo de validaciones - frmctasctes
    '--------------------------------------
    Public Const RS_DIALOGO_CTACTE_TITULO As String = "Torrotia - Información"
    ''' <summary>
    ''' Credit-limit set. The legend and message end in ": " so an amount can be appended, but the
    ''' description is a complete sentence.
    ''' </summary>
    Public Const RS_DIALOGO_CTACTE_LEYENDA As String = "Limite excedido de Cta. Cte. por: "
    Public Const RS_DIALOGO_CTACTE_MENSAJE As String = "Se excedio el limite de la Cta. Cte. por el importe de: "
    Public Const RS_DIALOGO_CTACTE_DESCRIPCION As String = "Se excedio el limite de la Cta. Cte."

    'Dialogo de validaciones - frmpagos
    '------------------------------------
    Public Const RS_DIALOGO_PAGOS_TITULO As String = "Torrotia - Información"
    ''' <summary>
    ''' Used when a payment line cannot be deleted because it was created automatically. The message
    ''' and description are identical.
    ''' </summary>
    Public Const RS_DIALOGO_PAGOS_LEYENDA As String = "No es posible borrar el item. "
    Public Const RS_DIALOGO_PAGOS_MENSAJE As String = "El pago fue creado de forma automática. No es posible borrar el item."
    Public Const RS_DIALOGO_PAGOS_DESCRIPCION As String = "El pago fue creado de forma automática. No es posible borrar el item."

    'Dialogo de validaciones - facturador
    '-------------------------------------
    Public Const RS_DIALOGO_FACTURADOR_REQUERIDO_MENSAJE As String = "Campo/s requerido/s para avanzar en la facturación: "
    ''' <summary>
    ''' The message ends in ": " but the description ends in ":" with no space, so text appended to
    ''' them is spaced differently.
    ''' </summary>
    Public Const RS_DIALOGO_FACTURADOR_REQUERIDO_DESCRIPCION As String = "Campo/s requerido/s para avanzar en la facturación:"
    ''' <summary>
    ''' Both texts point the user to the Sistema menu, Propietario, before invoicing. The list of
    ''' missing fields is meant to be appended after the colon.
    ''' </summary>
    Public Const RS_DIALOGO_FACTURADOR_REQUERIDO_PROPIETARIO_MENSAJE As String = "Para poder realizar facturación dirijase a Sistema --> Propietario y complete los siguientes campos: "
    Public Const RS_DIALOGO_FACTURADOR_REQUERIDO_PROPIETARIO_DESCRIPCION As String = "Para poder realizar facturación dirijase a Sistema --> Propietario y complete los siguientes campos: "
    ''' <summary>
    ''' Ends in "Nº: " so the last number issued can be appended after the colon.
    ''' </summary>
    Public Const RS_DIALOGO_FACTURADOR_NROCOMPROBANTE_MENSAJE As String = "El número de comprobante del tipo de comprobante no se condice con el último emitido en Afip Nº: "
    Public Const RS_DIALOGO_FACTURADOR_NROCOMPROBANTE_DESCRIPCION As String = "El número de comprobante del tipo de comprobante no se condice con el último emitido en Afip Nº: "

    ''' <summary>
    ''' Confirmation that a receipt was generated. It reuses the "Atención..!" legend found in other
    ''' sets.
    ''' </summary>
    Public Const RS_DIALOGO_FACTURADOR_COMPROBANTE_GENERADO_TITULO As String = "Torrotia - Facturación"
    Public Const RS_DIALOGO_FACTURADOR_COMPROBANTE_GENERADO_LEYENDA As String = "Atención..!"
    Public Const RS_DIALOGO_FACTURADOR_COMPROBANTE_GENERADO_MENSAJE As String = "El comprobante fue generado con éxito."
    Public Const RS_DIALOGO_FACTURADOR_COMPROBANTE_GENERADO_DESCRIPCION As String = "El comprobante fue generado con éxito."

    ''' <summary>
    ''' The receipt type does not match the valid responsable types of issuer and receiver. The
    ''' description says where to change each one.
    ''' </summary>
    Public Const RS_DIALOGO_FACTURADOR_TIPORESPONSABLE_TITULO As String = "Torrotia - Facturación"
    Public Const RS_DIALOGO_FACTURADOR_TIPORESPONSABLE_LEYENDA As String = "Atención..!"
    Public Const RS_DIALOGO_FACTURADOR_TIPORESPONSABLE_MENSAJE As String = "No coinciden el tipo de comprobante que desea realizar con los tipos de responsables validos para el Emisor y Receptor."
    Public Const RS_DIALOGO_FACTURADOR_TIPORESPONSABLE_DESCRIPCION As String = "No coinciden el tipo de comprobante que desea realizar con los tipos de responsables validos para " & _
                                                                               "el Emisor y Receptor. Cambie su tipo de responsable en Propietario o revise el del Cliente."

    ''' <summary>
    ''' For when the receipt type's data cannot be loaded.
    ''' </summary>
    Public Const RS_DIALOGO_FACTURADOR_TIPOCOMPROBANTE_MENSAJE As String = "No se pudieron recuperar datos del Tipo de Comprobante."
    Public Const RS_DIALOGO_FACTURADOR_TIPOCOMPROBANTE_DESCRIPCION As String = "No se pudieron recuperar datos del Tipo de Comprobante."

    ''' <summary>
    ''' Despite its name, this pair asks for a responsable type on the person. The next pair asks
    ''' for a province.
    ''' </summary>
    Public Const RS_DIALOGO_FACTURADOR_FALTATIPOCOMPROBANTE_MENSAJE As String = "Debe seleccionar un tipo de responsable para continuar."
    Public Const RS_DIALOGO_FACTURADOR_FALTATIPOCOMPROBANTE_DESCRIPCION As String = "La persona seleccionada debe tener un tipo de responsable."
    Public Const RS_DIALOGO_FACTURADOR_FALTAPROVINCIA_MENSAJE As String = "La persona debe tener asociada una provincia."
    Public Const RS_DIALOGO_FACTURADOR_FALTAPROVINCIA_DESCRIPCION As String = "La persona seleccionada debe tener una provincia."

    'Facturador - no se puede nota de debito/credito
    '------------------------------------------------
    Public Const RS_DIALOGO_FACTURADOR_COMPROBANTE_SUPERAIMPORTE_MENSAJE As String = "El importe que intenta facturar supera el permitido por el Tipo de Comprobante."
    ''' <summary>
    ''' Exceeding the amount the receipt type allows. The message and description match.
    ''' </summary>
    Public Const RS_DIALOGO_FACTURADOR_COMPROBANTE_SUPERAIMPORTE_DESCRIPCION As String = "El importe que intenta facturar supera el permitido por el Tipo de Comprobante."

    'Facturador validacion
    '----------------------------------------------
    Public Const RS_DIALOGO_FACTURADOR_COMPROBANTE_SUPERAFECHA_MENSAJE As String = "El tipo de comprobante esta vencido."
    ''' <summary>
    ''' The receipt type's validity date has passed.
    ''' </summary>
    Public Const RS_DIALOGO_FACTURADOR_COMPROBANTE_SUPERAFECHA_DESCRIPCION As String = "El tipo de comprobante esta vencido."
    ''' <summary>
    ''' Receipts for current-account payments cannot be cancelled. The description explains why.
    ''' </summary>
    Public Const RS_DIALOGO_FACTURADOR_COMPROBANTE_ES_RECIBO_MENSAJE As String = "El recibo de Cta. Cte. no puede anularse."
    Public Const RS_DIALOGO_FACTURADOR_COMPROBANTE_ES_RECIBO_DESCRIPCION As String = "El comprobante que intenta anular es un recibo de Cta. Cte. los cuales no pueden anularse."

    'Facturador - cantidad maxima de items
    '------------------------------------------------
    Public Const RS_DIALOGO_FACTURADOR_MAXIMACANTIDADITEMS_MENSAJE As String = "Alcanzo la cantidad máxima de items."
    ''' <summary>
    ''' The item-count limit is only text here; no number is stored with it.
    ''' </summary>
    Public Const RS_DIALOGO_FACTURADOR_MAXIMACANTIDADITEMS_DESCRIPCION As String = "Alcanzo la cantidad máxima de items."
    ''' <summary>
    ''' Cancellation checks: the receipt is already cancelled, or the time allowed for cancellation
    ''' has passed.
    ''' </summary>
    Public Const RS_DIALOGO_COMPROBANTE_CANCELADO_MENSAJE As String = "El comprobante ya fue cancelado."
    Public Const RS_DIALOGO_COMPROBANTE_CANCELADO_DESCRIPCION As String = "El comprobante ya fue cancelado."

    Public Const RS_DIALOGO_COMPROBANTE_PLAZOANULACION_MENSAJE As String = "Se excedio el plazo de anulación."
    Public Const RS_DIALOGO_COMPROBANTE_PLAZOANULACION_DESCRIPCION As String = "Se excedio el plazo de anulación."

    ''' <summary>
    ''' A full cancellation is blocked once part of the receipt has been cancelled.
    ''' </summary>
    Public Const RS_DIALOGO_COMPROBANTE_CANCELADOPARCIALMENTE_MENSAJE As String = "El comprobante se encuentra parcialmente cancelado."
    Public Const RS_DIALOGO_COMPROBANTE_CANCELADOPARCIALMENTE_DESCRIPCION As String = "No puede realizar una cancelación total porque el comprobante se encuentra parcialmente cancelado."
    ''' <summary>
    ''' For an attempt to cancel, through the web service, a receipt that has no CAE.
    ''' </summary>
    Public Const RS_DIALOGO_COMPROBANTE_CANCELADO_CAE_MENSAJE As String = "El comprobante no posee CAE."
    Public Const RS_DIALOGO_COMPROBANTE_CANCELADO_CAE_DESCRIPCION As String = "El comprobante que intenta Anular por AFIP no posee CAE, por lo tanto no se puede " & _
                                                                              "realizar esta operación."

    ''' <summary>
    ''' For a receipt that itself cancels another one. The next pair covers a cancelling receipt
    ''' type that cannot be found.
    ''' </summary>
    Public Const RS_DIALOGO_COMPROBANTE_A_CANCELAR_MENSAJE As String = "No se puede Anular el comprobante."
    Public Const RS_DIALOGO_COMPROBANTE_A_CANCELAR_DESCRIPCION As String = "El comprobante que intenta Anular esta anulando a otro comprobante."
    Public Const RS_DIALOGO_COMPROBANTE_A_CANCELAR_TIPONOENCONTRADO_MENSAJE As String = "No se pudo recuperar el tipo de comprobante que anula."
    Public Const RS_DIALOGO_COMPROBANTE_A_CANCELAR_TIPONOENCONTRADO_DESCRIPCION As String = "No se pudo recuperar el tipo de comprobante que anula."

    'Dialogo de validaciones - Ctas. Ctes Liquidaciones
    '------------------------------------
    Public Const RS_DIALOGO_LIQUIDACION_IMPACOBRARCERO_MENSAJE As String = "El importe a cobrar no puede ser cero."
    ''' <summary>
    ''' Blocks a settlement whose amount to collect is zero.
    ''' </summary>
    Public Const RS_DIALOGO_LIQUIDACION_IMPACOBRARCERO_DESCRIPCION As String = "El importe a cobrar no puede ser cero."

    'Dialogo de validaciones - recuperar usurio - login
    '------------------------------------
    Public Const RS_DIALOGO_RECUPERARUSUARIO_MENSAJE As String = "El mail se envio correctamente, revise su casilla de correo."
    ''' <summary>
    ''' Outcome of the recover-user e-mail. The success and error pairs each repeat one sentence.
    ''' </summary>
    Public Const RS_DIALOGO_RECUPERARUSUARIO_DESCRIPCION As String = "El mail se envio correctamente, revise su casilla de correo."
    ''' <summary>
    ''' Error variant of the recover-user e-mail, shown when sending fails.
    ''' </summary>
    Public Const RS_DIALOGO_ERRORRECUPERARUSUARIO_MENSAJE As String = "Ocurrio un error intentando enviar el mail con la información."
    Public Const RS_DIALOGO_ERRORRECUPERARUSUARIO_DESCRIPCION As String = "Ocurrio un error intentando enviar el mail con la información."


    'Errores
    '--------------------------------
    Public Const RS_DIALOGO_MAIL_DESCRIPCION As String = "El Mail ingresado no posee la estructura correcta."
    ''' <summary>
    ''' Validation texts for a malformed e-mail address and a wrong CUIT.
    ''' </summary>
    Public Const RS_DIALOGO_CUIT_DESCRIPCION As String = "El Cuit ingresado no es correcto."

    'procesos
    '***************************************************************************
    Public Const RS_PROCESO_FRMTIPOSDOCUMENTOS_ABM As String = "frmtiposdocumentos.abm"
    ''' <summary>
    ''' This key has upper-case letters, unlike its neighbours. It matches the lower-case form only
    ''' where the comparing file also uses Option Compare Text.
    ''' </summary>
    Public Const RS_PROCESO_FRMPERSONAS_ABM As String = "frmPersonas.abm"
    Public Const RS_PROCESO_FRMEXPEDIENTES_ABM As String = "frmexpedientes.abm"
    Public Const RS_PROCESO_FRMTIPOSPROCESOS_ABM As String = "frmtiposprocesos.abm"
    Public Const RS_PROCESO_FRMUSUARIOS_ABM As String = "frmusuarios.abm"
    Public Const RS_PROCESO_FRMPLANTILLASDOCUMENTOS_ABM As String = "frmplantillasdocumentos.abm"
    Public Const RS_PROCESO_FRMTIPOSPARTES_ABM As String = "frmtipospartes.abm"
    Public Const RS_PROCESO_FRMTIPOSACTIVIDADES_ABM As String = "frmtiposactividades.abm"
    Public Const RS_PROCESO_FRMDIASFERIADOS_ABM As String = "frmdiasferiados.abm"
    Public Const RS_PROCESO_FRMESTADOSEXPEDIENTES_ABM As String = "frmestadosexpedientes.abm"
    Public Const RS_PROCESO_FRMPROFESIONES_ABM As String = "frmprofesiones.abm"
    Public Const RS_PROCESO_FRMRELACIONESLABORALES_ABM As String = "frmrelacioneslaborales.abm"
    Public Const RS_PROCESO_FRMTIPOSPRUEBAS_ABM As String = "frmtipospruebas.abm"
    Public Const RS_PROCESO_FRMUSUARIOSPERFILESPROCESOS_ABM As String = "frmusuariosperfilesprocesos.abm"
    Public Const RS_PROCESO_FRMPROPIETARIO_ABM As String = "frmpropietario.abm"
    Public Const RS_PROCESO_FRMJURISDICCIONES_ABM As String = "frmjurisdicciones.abm"
    Public Const RS_PROCESO_FRMFUEROS_ABM As String = "frmfueros.abm"
    Public Const RS_PROCESO_FRMJUZGADOS_ABM As String = "frmjuzgados.abm"
    Public Const RS_PROCESO_FRMOFICINASJUDICIALES_ABM As String = "frmoficinasjudiciales.abm"
    Public Const RS_PROCESO_FRMFORMULAS_ABM As String = "frmformulas.abm"
    Public Const RS_PROCESO_FRMGRUPOSFORMULAS_ABM As String = "frmgruposformulas.abm"
    Public Const RS_PROCESO_FRMEXPEDIENTESFORMULAS_ABM As String = "frmexpedientesformulas.abm"
    Public Const RS_PROCESO_FRMCPCC_ABM As String = "frmcpcc.abm"
    ''' <summary>
    ''' These keys use underscores where the matching window captions use spaces.
    ''' </summary>
    Public Const RS_PROCESO_FRMCPCCTITULOS_ABM As String = "frmcpcc_titulos.abm"
    Public Const RS_PROCESO_FRMCPCCSUBTITULOS_ABM As String = "frmcpcc_subtitulos.abm"
    Public Const RS_PROCESO_FRMPAISES_ABM As String = "frmpaises.abm"
    Public Const RS_PROCESO_FRMPROVINCIAS_ABM As String = "frmprovincias.abm"
    Public Const RS_PROCESO_FRMFTP_ABM As String = "frmftp.abm"
    Public Const RS_PROCESO_FRMGRUPOSCONCEPTOS_ABM As String = "frmgruposconceptos.abm"
    Public Const RS_PROCESO_FRMTIPOSCONCEPTOS_ABM As String = "frmtiposconceptos.abm"
    Public Const RS_PROCESO_FRMCONCEPTOS_ABM As String = "frmconceptos.abm"
    Public Const RS_PROCESO_FRMARCHIVOS_ABM As String = "frmarchivos.abm"
    Public Const RS_PROCESO_FRMFORMULARIOSPLANTILLAS_ABM As String = "frmformulariosplantillas.abm"
    Public Const RS_PROCESO_FRMFORMULARIOSEDICION_ABM As String = "frmformulariosedicion.abm"
    Public Const RS_PROCESO_FRMTIPOSCOMPROBANTES_ABM As String = "frmtiposcomprobantes.abm"
    Public Const RS_PROCESO_FRMPUESTOS_ABM As String = "frmpuestos.abm"
    Public Const RS_PROCESO_FRMTIPOSUNIDADES_ABM As String = "frmtiposunidades.abm"
    Public Const RS_PROCESO_FRMTIPOSALICUOTAS_ABM As String = "frmtiposalicuotas.abm"
    Public Const RS_PROCESO_FRMCTASCTES_ABM As String = "frmctasctes.abm"
    Public Const RS_PROCESO_FRMAFIPWEBSERVICE_ABM As String = "frmafipwebservice.abm"
    Public Const RS_PROCESO_FRMCOMPROBANTESEMITIDOS_ABM As String = "frmcomprobantesemitidos.abm"
    Public Const RS_PROCESO_FRMCTASCTESLIQUIDACIONES_ABM As String = "frmctasctesliquidaciones.abm"
    Public Const RS_PROCESO_FRMFUENTES_ABM As String = "frmfuentes.abm"
    Public Const RS_PROCESO_FRMCORREOSCUENTAS_ABM As String = "frmcorreoscuentas.abm"

    'Titulos de formularios de reportes
    '***************************************************************************
    Public Const RS_REPORTETITULO_TIPOSPRUEBAS As String = "REPORTE TIPOS DE PRUEBAS"
    ''' <summary>
    ''' Report headings are in upper case. Each pairs by name with a RS_FRM_ caption above.
    ''' </summary>
    Public Const RS_REPORTETITULO_TIPOSPARTES As String = "REPORTE TIPOS DE PARTES"
    Public Const RS_REPORTETITULO_TIPOSPROCESOS As String = "REPORTE TIPOS PROCESOS"
    Public Const RS_REPORTETITULO_TIPOSACTIVIDADES As String = "REPORTE TIPOS DE ACTIVIDADES"
    Public Const RS_REPORTETITULO_ESTADOS As String = "REPORTE DE ESTADOS"
    Public Const RS_REPORTETITULO_PROFESIONES As String = "REPORTE DE PROFESIONES"
    Public Const RS_REPORTETITULO_RELACIONES_LABORALES As String = "REPORTE DE RELACIONES LABORALES"
    Public Const RS_REPORTETITULO_TIPOSDOCUMENTOS As String = "REPORTE DE TIPOS DE DOCUMENTOS"
    Public Const RS_REPORTETITULO_DOCUMENTOS As String = "REPORTE DE PLANTILLA DE DOCUMENTOS"
    Public Const RS_REPORTETITULO_DIASFERIADOS As String = "REPORTE DE DIAS FERIADOS"
    Public Const RS_REPORTETITULO_PERSONAS As String = "REPORTE DE PERSONAS"
    Public Const RS_REPORTETITULO_EXPEDIENTES As String = "REPORTE DE EXPEDIENTES"
    Public Const RS_REPORTETITULO_USUARIOS As String = "REPORTE DE USUARIOS"
    Public Const RS_REPORTETITULO_PERFILES As String = "REPORTE DE PERFILES"

    Public Const RS_REPORTETITULO_JURISDICCIONES As String = "REPORTE DE JURISDICCIONES"
    Public Const RS_REPORTETITULO_FUEROS As String = "REPORTE DE FUEROS"
    Public Const RS_REPORTETITULO_JUZGADOS As String = "REPORTE DE JUZGADOS"
    Public Const RS_REPORTETITULO_OFICINASJUDICIALES As String = "REPORTE DE OFICINAS JUDICIALES"
    Public Const RS_REPORTETITULO_FORMULAS As String = "REPORTE DE FORMULAS"
    Public Const RS_REPORTETITULO_GRUPOSFORMULAS As String = "REPORTE DE GRUPOS DE FORMULAS"
    Public Const RS_REPORTETITULO_EXPEDIENTESFORMULAS As String = "REPORTE DE FORMULAS POR EXPEDIENTE"
    ''' <summary>
    ''' The statistics heading says it is a chart rather than a report.
    ''' </summary>
    Public Const RS_REPORTETITULO_ESTADISTICAS As String = "GRÁFICO DE ESTADISTICAS"

    Public Const RS_REPORTETITULO_CPCC As String = "REPORTE DE CPCC"
    Public Const RS_REPORTETITULO_CPCC_TITULOS As String = "REPORTE DE TITULOS"
    Public Const RS_REPORTETITULO_CPCC_SUBTITULOS As String = "REPORTE DE SUBTITULOS"

    Public Const RS_REPORTETITULO_PAISES As String = "REPORTE DE PAISES"
    Public Const RS_REPORTETITULO_PROVINCIAS As String = "REPORTE DE PROVINCIAS"
    Public Const RS_REPORTETITULO_FTP As String = "REPORTE DE FTP"
    Public Const RS_REPORTETITULO_GRUPOSCONCEPTOS As String = "REPORTE DE GRUPOS DE CONCEPTOS"
    Public Const RS_REPORTETITULO_TIPOSCONCEPTOS As String = "REPORTE DE TIPOS DE CONCEPTOS"
    Public Const RS_REPORTETITULO_CONCEPTOS As String = "REPORTE DE CONCEPTOS"
    Public Const RS_REPORTETITULO_SALDOS As String = "REPORTE DE SALDOS"
    Public Const RS_REPORTETITULO_ARCHIVOS As String = "REPORTE DE ARCHIVOS"
    Public Const RS_REPORTETITULO_FORMULARIOSPLANTILLAS As String = "REPORTE DE FORMULARIOS"
    'Formularios generales
    '***************************************************************************
    Public Const RS_RED_SINCONEXION As String = "No se detecto conexión de red."
    ''' <summary>
    ''' Network notices. The second one adds that the e-mail could not be sent.
    ''' </summary>
    Public Const RS_RED_SINCONEXION_SINMAIL As String = "No se detecto conexión de red, no se pudo enviar el mail."
    ''' <summary>
    ''' Registration notices: the first asks for true data, and the second is for users without a
    ''' CONTRATO license file.
    ''' </summary>
    Public Const RS_REGISTRO_VERSION_DEMO As String = "Por favor complete con datos verídicos, los mismos ayudaran a su identificación cuando desee contactarse con nosotros."
    Public Const RS_REGISTRO_VERSION_CONTRATO As String = "Si no posee el archivo de licencia CONTRATO, por favor comuniquese con nosotros."
    Public Const RS_ACCESO_REMOTO As String = "Esta instalación se conecta a un servidor remoto. "
    ''' <summary>
    ''' Calendar color legend: red marks holidays, blue activity events, violet evidence events, and
    ''' light blue the user's own events.
    ''' </summary>
    Public Const RS_CALENDARIO_ROJO As String = "Identifica a los días Feriados/Festivos."
    Public Const RS_CALENDARIO_AZUL As String = "Identifica a los eventos creados en las actividades del expediente."
    Public Const RS_CALENDARIO_VIOLETA As String = "Identifica a los eventos creados en las pruebas del expediente."
    Public Const RS_CALENDARIO_CELESTE As String = "Identifica a los eventos propios."
    ''' <summary>
    ''' Warning that the document is stored inside the database rather than as a file.
    ''' </summary>
    Public Const RS_ADVERTENCIA_ARCHIVOBLOB As String = "El documento se almacena en la base de datos."

    'PATH DE CARPETAS
    '***************************************************************************
    'estructura de archivos
    'estructura de carpetas

    Public VAR_PATH As String = fcnRemoverBarraPath("\")
    ''' <summary>
    ''' Folder fields are public variables, not constants, because their value depends on where the
    ''' program is running. They are computed once when the module initializes, so code that assigns
    ''' them later changes the value for every user of the field. Each argument starts and ends with
    ''' a backslash, so each result ends with one too.
    ''' </summary>
    Public VAR_PATH_DICCIONARIO As String = fcnRemoverBarraPath("\Diccionarios\")
    Public VAR_PATH_DOCUMENTOS As String = fcnRemoverBarraPath("\Documentos\")
    Public VAR_PATH_DOCUMENTOS_MODELOS As String = fcnRemoverBarraPath("\Documentos\Modelos\")
    Public VAR_PATH_DOCUMENTOS_EVENTOS As String = fcnRemoverBarraPath("\Documentos\Eventos\")
    Public VAR_PATH_DOCUMENTOS_FORMULARIOS As String = fcnRemoverBarraPath("\Documentos\Formularios\")
    ''' <summary>
    ''' Log, report and backup folders sit directly under the program folder.
    ''' </summary>
    Public VAR_PATH_LOG As String = fcnRemoverBarraPath("\Log\")
    Public VAR_PATH_REPORTES As String = fcnRemoverBarraPath("\Reportes\")
    Public VAR_PATH_BACKUP As String = fcnRemoverBarraPath("\Backup\")
    Public VAR_PATH_ACTUALIZACIONES As String = fcnRemoverBarraPath("\Actualizaciones\")
    ''' <summary>
    ''' The update folders nest: both Archivos and Backup sit under Actualizaciones.
    ''' </summary>
    Public VAR_PATH_ACTUALIZACIONES_ARCHIVOS As String = fcnRemoverBarraPath("\Actualizaciones\Archivos\")
    Public VAR_PATH_ACTUALIZACIONES_BACKUP As String = fcnRemoverBarraPath("\Actualizaciones\Backup\")
    Public VAR_PATH_AFIP As String = fcnRemoverBarraPath("\Afip\")
    Public VAR_PATH_FUENTES As String = fcnRemoverBarraPath("\Fuentes\")

    'Remueve si la barra si el path es igual a 3 caracteres.
    '******************************************************************
    Function fcnRemoverBarraPath(ByVal oCarpeta As String) As String

        ' A length of 3 means a drive root such as "C:\", which already ends in a backslash.
        ' Removing that backslash stops the argument's leading backslash from doubling it: "C:\"
        ' with "\Log\" becomes "C:" + "\Log\" = "C:\Log\". For VAR_PATH the argument is "\", which
        ' gives "C:\".
        If My.Application.Info.DirectoryPath.Length = 3 Then
            ' Count here is the character count of the string, equal to Length, so the last
            ' character, the backslash, is the one removed.
            fcnRemoverBarraPath = My.Application.Info.DirectoryPath.Remove(My.Application.Info.DirectoryPath.Count - 1, 1) + oCarpeta
        Else
            ' Below a drive root DirectoryPath has no trailing backslash. The argument's own
            ' leading backslash acts as the separator: "C:\Torrotia" + "\Log\" gives
            ' "C:\Torrotia\Log\".
            fcnRemoverBarraPath = My.Application.Info.DirectoryPath + oCarpeta
        End If

    End Function


    'Backup
    '***************************************************************************

    'string con hora automatica
    Private ReadOnly Property oHora As String
        Get
            ' A 24-hour clock, for example "14:05:09". It is read fresh on each call, so two lines
            ' can show different times.
            Return Format(Now, "HH:mm:ss")
        End Get
    End Property

    ''' <summary>
    ''' oHora is formatted each time it is read. Every backup line below carries the HH:mm:ss
    ''' prefix of the moment it is shown. It does not depend on declaration order, because oHora
    ''' and these members are all evaluated when they are read.
    ''' </summary>
    Public ReadOnly Property RS_BACKUP_GENERANDO As String
        Get
            ' The fixed text begins with a space, which separates it from the time prefix.
            Return oHora & " Generando, por favor espere..."
        End Get
    End Property
    ''' <summary>
    ''' Pairs with RS_BACKUP_FIN_BKPBASE. For example "14:00:05 Generando backup de la base." and
    ''' then "14:02:40 Finalizo el backup de la base." show that the database backup took 2 minutes
    ''' 35 seconds.
    ''' </summary>
    Public ReadOnly Property RS_BACKUP_INICIO_BKPBASE As String
        Get
            Return oHora & " Generando backup de la base."
        End Get
    End Property
    ''' <summary>
    ''' Read when the database backup ends. Its time marks the end of that step.
    ''' </summary>
    Public ReadOnly Property RS_BACKUP_FIN_BKPBASE As String
        Get
            Return oHora & " Finalizo el backup de la base."
        End Get
    End Property
    ''' <summary>
    ''' Pairs with RS_BACKUP_FIN_ARCHIVOS in the same way and marks when the file compression step
    ''' starts.
    ''' </summary>
    Public ReadOnly Property RS_BACKUP_INICIO_ARCHIVOS As String
        Get
            Return oHora & " Comprimiendo archivos..."
        End Get
    End Property
    ''' <summary>
    ''' The end-of-compression line. Comparing its time with the start line gives the compression
    ''' time.
    ''' </summary>
    Public ReadOnly Property RS_BACKUP_FIN_ARCHIVOS As String
        Get
            Return oHora & " Finalizo la comprensión de archivos."
        End Get
    End Property
    ''' <summary>
    ''' The closing line. Its time marks the end of the whole backup run.
    ''' </summary>
    Public ReadOnly Property RS_BACKUP_FINALIZADO As String
        Get
            Return oHora & " Finalizado."
        End Get
    End Property
    ''' <summary>
    ''' Reports that a record was saved. Like the other lines, it takes its time from the moment it
    ''' is read.
    ''' </summary>
    Public ReadOnly Property RS_BACKUP_REGISTRO_GUARDADO As String
        Get
            Return oHora & " Registro guardado."
        End Get
    End Property

End Module
