Imports System.Collections.Concurrent
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs each test on one long-lived UI thread, as the program runs, and drives its windows:
''' logging in through the main window, pumping messages and answering message boxes.
''' </summary>
Public Module Pantalla
    Private ReadOnly cola As New BlockingCollection(Of Action)
    Private ReadOnly hilo As Thread = IniciarHilo()

    Private Function IniciarHilo() As Thread
        Dim t As New Thread(Sub()
                                For Each tarea In cola.GetConsumingEnumerable()
                                    tarea()
                                Next
                            End Sub) With {.IsBackground = True}
        t.SetApartmentState(ApartmentState.STA)
        t.Start()
        Return t
    End Function

    ''' <summary>Runs the test body on the UI thread and rethrows what it throws.</summary>
    Public Sub EnPantalla(cuerpo As Action)
        Dim fallo As Exception = Nothing
        Using listo As New ManualResetEventSlim()
            cola.Add(Sub()
                         Try
                             cuerpo()
                         Catch ex As Exception
                             fallo = ex
                         Finally
                             For Each f In Application.OpenForms.Cast(Of Form).ToList()
                                 f.Close()
                             Next
                             Bombear()
                             listo.Set()
                         End Try
                     End Sub)
            listo.Wait()
        End Using
        If fallo IsNot Nothing Then Throw New Exception(fallo.Message, fallo)
    End Sub

    Public Sub Bombear()
        For i As Integer = 1 To 5
            Application.DoEvents()
            Thread.Sleep(20)
        Next
    End Sub

    Public ReadOnly Property Principal As frmPrincipal
        Get
            Return Global.WindowsApplication1.My.MyProject.Forms.frmPrincipal
        End Get
    End Property

    ''' <summary>Shows the main window and logs in through its login panel.</summary>
    Public Function Ingresar(usuario As String, clave As String) As frmPrincipal
        For Each f In Application.OpenForms.Cast(Of Form).ToList()
            f.Close()
        Next
        Dim p = Principal
        p.Show()
        Bombear()
        p.txtUsuario.Text = usuario
        p.txtClave.Text = clave
        p.btnLogin.PerformClick()
        Return p
    End Function

    ''' <summary>
    ''' Runs the action answering each message box it shows, in order, with the given buttons, and
    ''' returns the texts of the message boxes shown.
    ''' </summary>
    Public Function Responder(accion As Action, ParamArray botones() As String) As List(Of String)
        Dim textos As New List(Of String)
        Dim pendientes As New Queue(Of String)(botones)
        Dim reloj As New System.Windows.Forms.Timer With {.Interval = 50}
        AddHandler reloj.Tick,
            Sub()
                Dim caja = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) f.GetType().Name = "MessageBoxForm")
                If caja Is Nothing Then Exit Sub
                textos.Add(caja.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(caja))
                ' A message box that was not expected is closed with its first button and counted.
                Dim boton = If(pendientes.Count > 0, pendientes.Dequeue(), Nothing)
                caja.Controls.Cast(Of Control).OfType(Of Button).First(Function(b) boton Is Nothing OrElse b.Text = boton).PerformClick()
            End Sub
        reloj.Start()
        Try
            accion()
        Finally
            reloj.Stop()
        End Try
        Assert.Equal(botones.Length, textos.Count)
        Return textos
    End Function

    ''' <summary>Raises a control's event as the user's mouse would, e.g. "OnDoubleClick".</summary>
    Public Sub Pulsar(control As Control, evento As String)
        control.GetType().GetMethod(evento, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance,
                                    Nothing, {GetType(EventArgs)}, Nothing).Invoke(control, {EventArgs.Empty})
    End Sub

    ''' <summary>A name no earlier run has used.</summary>
    Public Function Unico(prefijo As String) As String
        Return prefijo & Guid.NewGuid().ToString("N").Substring(0, 8)
    End Function
End Module
