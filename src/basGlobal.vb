Imports DevComponents.DotNetBar

Public Enum enum_tipo_operacion
    tOPERACION_Novedad
    tOPERACION_Clonacion
    tOPERACION_Modificacion
End Enum

''' <summary>
''' Datos del usuario logueado y ayudas comunes de los formularios.
''' </summary>
Public Module basGlobal
    ''' <summary>
    ''' Si el usuario logueado puede borrar registradores (tiene el permiso de modificarlos).
    ''' </summary>
    Public gPermitirBorrar As Boolean

    ''' <summary>
    ''' La clave con que TripleDES cifra las claves de los usuarios.
    ''' </summary>
    Public Const EncrDesencrKey As String = "AsistenciaUsuarios"

    ''' <summary>
    ''' Muestra un mensaje modal y devuelve la respuesta.
    ''' </summary>
    Public Function ShowMessage(texto As String, botones As eTaskDialogButton, icono As eTaskDialogIcon) As eTaskDialogResult
        Return MessageBox.Show(texto, Application.ProductName, CType(botones, MessageBoxButtons), CType(icono, MessageBoxIcon))
    End Function

    ''' <summary>
    ''' Pone la ayuda del boton y lo habilita o no, junto con su opcion de menu y de menu contextual.
    ''' </summary>
    Public Sub ControlBoton(boton As ToolStripItem, ayuda As String, Optional menu As ToolStripItem = Nothing,
                            Optional contextual As ToolStripItem = Nothing, Optional habilitado As Boolean = True)
        boton.ToolTipText = ayuda
        For Each item In {boton, menu, contextual}
            If item IsNot Nothing Then item.Enabled = habilitado
        Next
    End Sub

    ''' <summary>
    ''' Vacia los campos de ingreso de datos del formulario.
    ''' </summary>
    Public Sub LimpiaForm(contenedor As Control)
        For Each c As Control In contenedor.Controls
            If TypeOf c Is TextBoxBase Then
                c.Text = ""
            ElseIf TypeOf c Is ComboBox Then
                CType(c, ComboBox).SelectedIndex = -1
                c.Text = ""
            ElseIf TypeOf c Is CheckBox Then
                CType(c, CheckBox).Checked = False
            Else
                LimpiaForm(c)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Centra el formulario en la pantalla.
    ''' </summary>
    Public Sub CentraForm(f As Form)
        CentraEn(f, Screen.FromControl(f).WorkingArea)
    End Sub

    ''' <summary>
    ''' Centra el formulario sobre la ventana principal.
    ''' </summary>
    Public Sub Centrar(f As Form)
        Dim principal = Application.OpenForms(0)
        If principal IsNot f Then CentraEn(f, principal.Bounds)
    End Sub

    Private Sub CentraEn(f As Form, area As Rectangle)
        f.Location = New Point(area.Left + (area.Width - f.Width) \ 2, area.Top + (area.Height - f.Height) \ 2)
    End Sub

    ''' <summary>
    ''' Pone el foco en el campo de texto y selecciona su contenido.
    ''' </summary>
    Public Sub EnfocaTexto(c As Control)
        c.Focus()
        CType(c, TextBoxBase).SelectAll()
    End Sub

    ''' <summary>
    ''' Pone el foco en el control.
    ''' </summary>
    Public Sub EnfocaCombo(c As Control)
        c.Focus()
    End Sub

    ''' <summary>
    ''' Si el control tiene algo escrito o elegido.
    ''' </summary>
    Public Function CampoLleno(c As Control) As Boolean
        Return c.Text.Trim <> ""
    End Function
End Module
