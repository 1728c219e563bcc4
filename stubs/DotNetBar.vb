' Stand-in for DevComponents DotNetBar, a commercial control suite that no registry serves.
' Each control is the plain WinForms control it extends, so it does the real work; only the
' members that the program uses are here.
Namespace Global.DevComponents.DotNetBar
    Public Class LabelX
        Inherits Label
    End Class

    Public Class ButtonX
        Inherits Button
    End Class

    ''' <summary>A button inside an explorer bar group.</summary>
    Public Class ButtonItem
        Inherits Button
    End Class

    ''' <summary>A vertical bar of groups.</summary>
    Public Class ExplorerBar
        Inherits FlowLayoutPanel
        Public Sub New()
            FlowDirection = FlowDirection.TopDown
        End Sub
    End Class

    ''' <summary>A captioned group of buttons in the explorer bar.</summary>
    Public Class ExplorerBarGroupItem
        Inherits GroupBox
    End Class

    Public Class ExpandablePanel
        Inherits Panel
    End Class

    ' The values are those of MessageBoxButtons, MessageBoxIcon and DialogResult, so a message
    ' box can be shown and answered with them.
    Public Enum eTaskDialogButton
        ok = MessageBoxButtons.OK
        yesno = MessageBoxButtons.YesNo
    End Enum

    Public Enum eTaskDialogIcon
        Info = MessageBoxIcon.Information
        Warning = MessageBoxIcon.Warning
        Exclamation = MessageBoxIcon.Exclamation
    End Enum

    Public Enum eTaskDialogResult
        Yes = DialogResult.Yes
        No = DialogResult.No
    End Enum
End Namespace

Namespace Global.DevComponents.DotNetBar.Controls
    Public Class TextBoxX
        Inherits TextBox
    End Class

    Public Class ComboBoxEx
        Inherits ComboBox
    End Class

    Public Class CheckBoxX
        Inherits CheckBox
    End Class

    Public Class ListViewEx
        Inherits ListView
    End Class

    Public Class ReflectionImage
        Inherits PictureBox
    End Class
End Namespace

Namespace Global.DevComponents.Editors
    Public Class IntegerInput
        Inherits NumericUpDown
    End Class
End Namespace

Namespace Global.DevComponents.Editors.DateTimeAdv
    Public Class DateTimeInput
        Inherits DateTimePicker
    End Class
End Namespace
