' Holds the program's shared globals and code tables. Its public fields are project-wide
' references that start as Nothing and point to whichever object a caller last assigned, so all
' code sees one instance. The constants are small integers or one-letter strings grouped by
' region. Several letters repeat across groups, so a value only means something together with the
' field that holds it.
Imports System.Data.OleDb

Module General
    ''' <summary>
    ''' No object is created here, so code that reads these references must run after something
    ''' assigns them.
    ''' </summary>
    Public oSistemaCFG As sistemaCFG
    Public oCNX As System.Data.OleDb.OleDbConnection
    Public oComunicacionCFG As comunicacionCFG
    Public oAsistenciaCFG As cAsistenciaCFG
    Public oPersona As persona
    Public oRegistrador As cRegistrador
    Public oUsuarioLogueado As cUsuario
    Public oUsuario As cUsuario
    Public oGrupo As cGrupo
    Public oJustificacion As cJustificacion
    Public oFeriado As cFeriado
    Public oCategoria As cCatergoria
    Public oNovedad As cNovedad
    Public oHorario As cHorario
    Public oJornada As cJornada
    Public oResultadoMMD As cResultado
    Public oFiltro As cFiltroReporte
    ''' <summary>
    ''' oConceptos must be assigned a New List(Of cConcepto) before Add is called, or the call
    ''' throws a NullReferenceException.
    ''' </summary>
    Public oConceptos As List(Of cConcepto)

    ''' <summary>
    ''' Declared as 1, 0, 2: the numeric values do not follow the declaration order, so compare by
    ''' name rather than by size.
    ''' </summary>
    Public Const tMIN As Int32 = 1
    Public Const tHORA As Int32 = 0
    Public Const tSEG As Int32 = 2

    ''' <summary>
    ''' tHORAS shares "H" with tCH and tPAUSA_HORARIO, so an "H" on its own does not say which of
    ''' them it is.
    ''' </summary>
    Public Const tHORAS As String = "H"
    Public Const tVECES As String = "V"

#Region "Botones de los formularios"
    ''' <summary>
    ''' tVIEW to tREFRESH run 0 to 3, but only tNEW and tEDIT have msg labels.
    ''' </summary>
    Public Const tVIEW As Int32 = 0
    Public Const tNEW As Int32 = 1
    Public Const tEDIT As Int32 = 2


    Public Const msgNEW As String = "Alta"
    Public Const msgEDIT As String = "Edicion"

    Public Const tREFRESH As Int32 = 3
#End Region

#Region "Colomnas de los formularios"
    ''' <summary>
    ''' The codes run -1 to -11 without gaps or repeats, and none of them equals eOK (0).
    ''' </summary>
    Public Const eID As Int32 = -1
    Public Const eApynom As Int32 = -2
    Public Const eTarjeta As Int32 = -3
    Public Const eIDEnroll As Int32 = -4
    Public Const eNombreCorto As Int32 = -5
    Public Const eDES As Int32 = -6
    Public Const eIP As Int32 = -7
    Public Const eLOGIN As Int32 = -8
    Public Const eCODIGO As Int32 = -9
    Public Const eLEGAJO As Int32 = -10
    Public Const eDESCONOCIDO As Int32 = -11
#End Region

    Public Const eOK As Int32 = 0

#Region "Modelo de Biometrico"
    Public Const mOPTUM As Int32 = 0
    Public Const mBW As Int32 = 1
    Public Const mTFT As Int32 = 2

    Public Const msgOPTUM As String = "OPTUM"
    Public Const msgBW As String = "ZK - BW"
    Public Const msgTFT As String = "ZK - TFT"
#End Region

#Region "Tipo de comunicacion entre equipos"
    ''' <summary>
    ''' tPEN (2) has no label in this region and is unrelated to the string frmPEN "P".
    ''' </summary>
    Public Const tSERIE As Int32 = 0
    Public Const tETH As Int32 = 1
    Public Const tPEN As Int32 = 2

    Public Const msgSERIE As String = "Serie"
    Public Const msgETH As String = "Ethernet"
#End Region

#Region "Tipo de Panel"
    ''' <summary>
    ''' pVIEW is 1 while tVIEW is 0, so these panel codes are not the same values as the button
    ''' codes.
    ''' </summary>
    Public Const pVIEW As Int32 = 1
    Public Const pABM As Int32 = 0
#End Region

#Region "Tipo de Novedad"
    Public Const tEMPRESA As String = "E"
    Public Const tPERSONA As String = "P"

    Public Const msgCambioHorario As String = "Cambio de horario"
    Public Const msgJustificacion As String = "Justificacion"
    Public Const msgAutorizacion As String = "Autorizacion"
    Public Const msgFeriado As String = "Feriado"

    ''' <summary>
    ''' tAUT ("A") equals tAUSENTE, and tCH ("H") equals tHORAS.
    ''' </summary>
    Public Const tJUS As String = "J"
    Public Const tCH As String = "H"
    Public Const tFER As String = "F"
    Public Const tAUT As String = "A"
#End Region

#Region "Tipo de horario"
    ''' <summary>
    ''' These codes are the strings "1" to "7", not integers, and each msg label below pairs with
    ''' the code in the same position.
    ''' </summary>
    Public Const tFP As String = "1"
    Public Const tFC As String = "2"
    Public Const tFF As String = "3"
    Public Const tRP As String = "4"
    Public Const tRC As String = "5"
    Public Const tRF As String = "6"
    Public Const tSH As String = "7"

    Public Const msgFP As String = "F.Partido"
    Public Const msgFC As String = "F.Corrido"
    Public Const msgFF As String = "F.Flexible"
    Public Const msgRP As String = "R.Partido"
    Public Const msgRC As String = "R.Corrido"
    Public Const msgRF As String = "R.Flexible"
    Public Const msgSH As String = "Sin horario"
#End Region

#Region "Calculo de horario"
    ''' <summary>
    ''' tTEO ("T") equals tTOTAL, tTARDE and estTODOS, and tSI ("S") equals tANTICIPADO and
    ''' estSINANOR.
    ''' </summary>
    Public Const tTEO As String = "T"
    Public Const tREAL As String = "R"

    Public Const tNO As String = "N"
    Public Const tSI As String = "S"
    Public Const tPARCIAL As String = "P"
    Public Const tTOTAL As String = "T"

    Public Const msgPARCIAL As String = "Parcial"
    Public Const msgTOTAL As String = "Total"

    Public Const msgTEO As String = "Teorica"
    Public Const msgREAL As String = "Real"
    Public Const msgNODES As String = "No descontar"
#End Region

#Region "Tipos de anormalidad"
    ''' <summary>
    ''' All eight letters in this region differ (A, I, T, S, R, P, H, E).
    ''' </summary>
    Public Const tAUSENTE As String = "A"
    Public Const tIMPAR As String = "I"
    Public Const tTARDE As String = "T"
    Public Const tANTICIPADO As String = "S"
    Public Const tFALTAREG As String = "R"
    Public Const tPSP As String = "P"
    Public Const tPAUSA_HORARIO As String = "H"
    Public Const tPAUSA_EXCESO As String = "E"
#End Region

#Region "Codigos de Conceptos fijos"
    ''' <summary>
    ''' The fixed ids use each value from 1 to 24 exactly once, out of order; for example,
    ''' cptoNocturnasNormales is 2 and cptoNocturnas is 24.
    ''' </summary>
    Public Const cptoNormales As Int32 = 1
    Public Const cptoExtrasId3 As Int32 = 3
    Public Const cptoExtrasId4 As Int32 = 4
    Public Const cptoExtrasId5 As Int32 = 5
    Public Const cptoExtrasFeriado As Int32 = 6

    Public Const cptoNocturnas As Int32 = 24
    Public Const cptoNocturnasNormales As Int32 = 2
    Public Const cptoNocturnasExtrasId3 As Int32 = 7
    Public Const cptoNocturnasExtrasId4 As Int32 = 8
    Public Const cptoNocturnasExtrasId5 As Int32 = 9

    Public Const cptoPausa As Int32 = 10
    Public Const cptoPausaExceso As Int32 = 11
    Public Const cptoTarde As Int32 = 12
    Public Const cptoAnticipada As Int32 = 13
    Public Const cptoAusencia As Int32 = 14
    Public Const cptoPosibles As Int32 = 15
    Public Const cptoReales As Int32 = 16
    Public Const cptoDAusencia As Int32 = 17
    Public Const cptoVTarde As Int32 = 18
    Public Const cptoVAnticipada As Int32 = 19
    Public Const cptoDTrabajados As Int32 = 20
    Public Const cptoDFeriadoNoTrabajado As Int32 = 21
    Public Const cptoDFeriado As Int32 = 22

    Public Const cptoPremio As Int32 = 23
#End Region

#Region "Tipos de informes"
    ''' <summary>
    ''' Report types are identified by their display text, so editing a caption changes the value
    ''' that comparisons expect.
    ''' </summary>
    Public Const tENTSAINF As String = "Entradas y Salidas"
    Public Const tANORMINF As String = "Parte Diario"
    Public Const tRESHOINF As String = "Resumen de horas a liquidar"
    Public Const tFICHAINF As String = "Ficha Individual"
    Public Const tSSJJ As String = "Exportacion a SSJJ"
    Public Const tASISPRO As String = "AsisPRO"
    Public Const tASISXXI As String = "AsisXXI"
#End Region

#Region "Campos de ordenamiento y agrupacion de informes"
    ''' <summary>
    ''' tFECHA and ordFECHA are the same text, "Fecha", and compare equal.
    ''' </summary>
    Public Const tPERIODO As String = "Periodo"
    Public Const tFECHA As String = "Fecha"
    Public Const tPER As String = "Persona"

    Public Const ordLEGAJO As String = "Legajo"
    Public Const ordFECHA As String = "Fecha"
    Public Const ordAPYNOM As String = "Apellido, nombre"
#End Region

#Region "Formato de Fichadora"
    Public Const frmCRONOS As String = "C"
    Public Const frmPEN As String = "P"

    Public Const msgCRONOS As String = "CRONOS"
    Public Const msgPEN As String = "PEN-ZK"
#End Region


    Public Const estFALTAJUS As String = "F"
    Public Const estCONANOR As String = "C"
    Public Const estSINANOR As String = "S"
    Public Const estTODOS As String = "T"

End Module

#Region "Clases de datos"
''' <summary>
''' Operacion starts at 0 and the lower-case cambio starts at False until they are set.
''' </summary>
Public Class cGrupo
    Public IDGrupo As Int64
    Public Codigo As String
    Public Descripcion As String

    Public Operacion As Int32
    Public cambio As Boolean
End Class
''' <summary>
''' EntradaTope is a String here but an Int32 in cResultado, so copying it needs a conversion. The
''' Int32 Ext and Concepto fields widen implicitly to cResultado's Int64 ones.
''' </summary>
Public Class cJornada
    Public ID As Int32
    Public IDHorario As Int32

    Public DiasStr As String
    Public DiaNum As Int32

    Public E1 As Int32
    Public E2 As Int32
    Public S1 As Int32
    Public S2 As Int32

    Public ExE As Int32
    Public ExS As Int32
    Public Ext1 As Int32
    Public Ext2 As Int32
    Public Ext3 As Int32
    Public Concepto1 As Int32
    Public Concepto2 As Int32
    Public Concepto3 As Int32
    Public Cantidad1 As Int32
    Public Cantidad2 As Int32
    Public Cantidad3 As Int32
    Public EntradaTope As String
    Public PausaE As Int32
    Public PausaS As Int32
    Public PausaTiempo As Int32
    Public CambioDia As Int32

    Public Operacion As Int32
    Public Cambio As Boolean

End Class
#End Region
