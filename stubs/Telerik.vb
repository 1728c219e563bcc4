' Stand-in for Telerik's RadMessageBox, a commercial control that no registry serves: it shows a
' real modal message box and returns its answer.
Namespace Global.Telerik.WinControls
    Public Class RadMessageBox
        Public Shared Function Show(text As String) As DialogResult
            Return MessageBox.Show(text)
        End Function

        Public Shared Function Show(text As String, caption As String, buttons As MessageBoxButtons) As DialogResult
            Return MessageBox.Show(text, caption, buttons)
        End Function
    End Class
End Namespace
