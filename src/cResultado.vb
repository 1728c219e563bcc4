''' <summary>
''' Holds one Fecha's result for a person, keyed by ID, a String Fecha and idPersona. It carries the
''' horario values (Int32 tolerances, E1 to S2, PauE, PauS and PauT, Ext1-3 and Concepto1-3 as
''' Int64, EntradaTope as Int32) and the feriado options. It also has the AnorE1 to AnorS2 strings,
''' four Int64 justificacion fields, the Fichadas list with its Entrada and Salida pairs, and many
''' Int32 totals prefixed h, v, d or c. Fichadas and lConceptosExpo stay Nothing until lists are
''' assigned, and the five Cambio flags start False.
''' </summary>
Public Class cResultado
    Public Cambio As Boolean
    Public CambioFichadas As Boolean
    Public CambioHorario As Boolean
    Public CambioJustificaciones As Boolean
    Public CambioOtros As Boolean


    Public ID As Int64
    Public Fecha As String
    Public idPersona As Int64
    Public AutorizacionExtras As String

    Public idHorario As Int64
    Public TipoHorario As String
    Public Calculo As String
    Public tolE1 As Int32
    Public tolS1 As Int32
    Public tolE2 As Int32
    Public tolS2 As Int32
    Public PausaPagaExtras As String
    Public PausaDescontar As String
    Public CambioDia As Int32

    Public E1 As Int32
    Public E2 As Int32
    Public S1 As Int32
    Public S2 As Int32
    Public ExE As Int32
    Public ExS As Int32
    Public PauE As Int32
    Public PauS As Int32
    Public PauT As Int32
    Public Ext1 As Int64
    Public Ext2 As Int64
    Public Ext3 As Int64
    Public Cantidad1 As Int32
    Public Cantidad2 As Int32
    Public Cantidad3 As Int32
    Public Concepto1 As Int64
    Public Concepto2 As Int64
    Public Concepto3 As Int64
    Public EntradaTope As Int32

    Public idFeriado As Int64
    Public FeriadoExtras As String
    Public FeriadoNormales As String

    Public AnorE1 As String
    Public AnorE2 As String
    Public AnorS1 As String
    Public AnorS2 As String

    Public justificacion1 As Int64
    Public justificacion2 As Int64
    Public justificacion3 As Int64
    Public justificacion4 As Int64

    Public Fichadas As List(Of cFichada)
    Public Entrada1 As Int32
    Public Salida1 As Int32
    Public Entrada2 As Int32
    Public Salida2 As Int32

    Public Observacion As String
    Public PrimeraUltima As String
    Public SabadoIngles As String

    Public hPausa As Int32
    Public hPausaExceso As Int32
    Public vPausaExceso As Int32
    Public vPausaFueraHora As Int32
    Public hAnormalidad1 As Int32
    Public hAnormalidad2 As Int32
    Public hAnormalidad3 As Int32
    Public hAnormalidad4 As Int32
    Public hTarde As Int32
    Public vTarde As Int32
    Public hAnticipado As Int32
    Public vAnticipado As Int32
    Public hAusente As Int32
    Public dAusente As Int32
    Public hNormales As Int32
    Public dTrabajados As Int32
    Public hExtrasAntes As Int32
    Public hExtrasIntermedias As Int32
    Public hExtrasPosteriores As Int32
    Public hPosibles As Int32
    Public hReales As Int32
    Public hConcepto1 As Int32
    Public hConcepto2 As Int32
    Public hConcepto3 As Int32
    Public hExtrasId3 As Int32
    Public hExtrasId4 As Int32
    Public hExtrasId5 As Int32

    Public hFeriado As Int32
    Public hFeriadoNocturnas As Int32
    Public hNocturnas As Int32
    Public hNocturnasNormales As Int32
    Public hNocturnasExtrasAntes As Int32
    Public hNocturnasExtrasIntermedias As Int32
    Public hNocturnasExtrasPosteriores As Int32
    Public hNocturnasExtrasId3 As Int32
    Public hNocturnasExtrasId4 As Int32
    Public hNocturnasExtrasId5 As Int32
    Public hNocturnasCpto1 As Int32
    Public hNocturnasCpto2 As Int32
    Public hNocturnasCpto3 As Int32
    Public hSabadoIngles As Int32
    Public hSabadoInglesNocturnas As Int32
    Public cPremio As Int32

    Public lConceptosExpo As List(Of cConceptoExpo)
    Public FeriadoCruzaDia As String
    Public FeriadoManana As String


End Class
