''' <summary>
''' Starts the real application and checks its first screen: the main window opens first, with the
''' login panel showing and the explorer bar disabled. Because Run blocks in the message loop, the
''' checks run from a 300 ms timer inside that loop. The timer then closes the window so Run returns
''' and the asserts execute.
''' </summary>
Public Class InicioTests
    <Fact>
    Public Sub Inicio_AbreLaVentanaPrincipalConElLogin()
        EnPantalla(Sub()
                       Dim esPrincipal As Boolean, conLogin As Boolean, barraBloqueada As Boolean
                       Dim reloj As New Timer With {.Interval = 300}
                       ' Stopping the timer first makes the handler run only once.
                       AddHandler reloj.Tick, Sub()
                                                  reloj.Stop()
                                                  Dim ventana = Application.OpenForms(0)
                                                  esPrincipal = ventana Is Principal
                                                  conLogin = Principal.panelLogin.Visible
                                                  barraBloqueada = Not Principal.explorerBar1.Enabled
                                                  ventana.Close()
                                              End Sub
                       reloj.Start()
                       Dim programa As New Global.WindowsApplication1.My.MyApplication()
                       programa.Run(New String() {})
                       Assert.True(esPrincipal)
                       Assert.True(conLogin)
                       Assert.True(barraBloqueada)
                   End Sub)
    End Sub
End Class
