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
                                ' An error in a handler fails the test instead of opening a dialog.
                                Application.SetUnhandledExceptionMode(UnhandledExceptionMode.ThrowException)
                                For Each tarea In cola.GetConsumingEnumerable()
                                    tarea()
                                Next
                            End Sub) With {.IsBackground = True}
        t.SetApartmentState(ApartmentState.STA)
        t.Start()
        Return t
    End Function

    ''' <summary>
    ''' Runs the test body on the UI thread and rethrows what it throws. A message box that the
    ''' body does not answer through Responder is closed and fails the test.
    ''' </summary>
    Public Sub EnPantalla(cuerpo As Action)
        Dim fallo As Exception = Nothing
        Using listo As New ManualResetEventSlim()
            cola.Add(Sub()
                         Dim reloj As New System.Windows.Forms.Timer With {.Interval = 50}
                         AddHandler reloj.Tick, AddressOf ResponderCaja
                         reloj.Start()
                         Try
                             Responder(cuerpo)
                         Catch ex As Exception
                             fallo = ex
                         Finally
                             For Each f In Application.OpenForms.Cast(Of Form).ToList()
                                 f.Close()
                             Next
                             Bombear()
                             reloj.Dispose()
                             listo.Set()
                         End Try
                     End Sub)
            If Not listo.Wait(TimeSpan.FromMinutes(1)) Then Throw New TimeoutException("La pantalla no respondio.")
        End Using
        If fallo IsNot Nothing Then Throw New Exception(fallo.Message, fallo)
    End Sub

    Private respuestas As New Queue(Of String)
    Private mensajes As New List(Of String)

    ''' <summary>Answers the open message box with the next expected button, or its first one.</summary>
    Private Sub ResponderCaja(sender As Object, e As EventArgs)
        Dim caja = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) f.GetType().Name = "MessageBoxForm")
        If caja Is Nothing Then Exit Sub
        mensajes.Add(caja.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(caja))
        Dim boton = If(respuestas.Count > 0, respuestas.Dequeue(), Nothing)
        caja.Controls.Cast(Of Control).OfType(Of Button).First(Function(b) boton Is Nothing OrElse b.Text = boton).PerformClick()
    End Sub

    ''' <summary>
    ''' Runs the action answering each message box it shows, in order, with the given buttons, and
    ''' returns the texts of the message boxes shown; it fails if they are not as many.
    ''' </summary>
    Public Function Responder(accion As Action, ParamArray botones() As String) As List(Of String)
        Dim antes = (respuestas, mensajes)
        respuestas = New Queue(Of String)(botones)
        mensajes = New List(Of String)
        Try
            accion()
            Assert.True(botones.Length = mensajes.Count, "Mensajes: " & String.Join(" | ", mensajes))
            Return mensajes
        Finally
            respuestas = antes.respuestas
            mensajes = antes.mensajes
        End Try
    End Function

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
        Pulsar(p.btnLogin)
        Return p
    End Function

    ''' <summary>Clicks the button as the user would: only when it can be clicked.</summary>
    Public Sub Pulsar(boton As ToolStripItem)
        Assert.True(boton.Enabled, boton.Name & " no se puede pulsar")
        boton.PerformClick()
    End Sub

    Public Sub Pulsar(boton As Button)
        Assert.True(boton.Enabled AndAlso boton.Visible, boton.Name & " no se puede pulsar")
        boton.PerformClick()
    End Sub

    ''' <summary>Raises a control's event as the user's mouse would, e.g. "OnDoubleClick".</summary>
    Public Sub Pulsar(control As Control, evento As String)
        Assert.True(control.Enabled, control.Name & " no se puede pulsar")
        control.GetType().GetMethod(evento, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance,
                                    Nothing, {GetType(EventArgs)}, Nothing).Invoke(control, {EventArgs.Empty})
    End Sub

    ''' <summary>A name no earlier run has used.</summary>
    Public Function Unico(prefijo As String) As String
        Return prefijo & Guid.NewGuid().ToString("N").Substring(0, 8)
    End Function
End Module
