'Contains functions to set defaults for a interface/form/etc
Public Class Defaults
    Public Shared Function FormDefaults(TargetForm As Form) As Form
        Try
            TargetForm.StartPosition = FormStartPosition.CenterParent
            ' Matching the main menu's window state means a maximized main menu opens this form
            ' maximized.
            TargetForm.WindowState = frmMainMenu.WindowState
            TargetForm.ShowInTaskbar = True
            ' Comparing to Nothing tests for an unset 0x0 minimum, which then becomes the form's
            ' current size.
            If TargetForm.MinimumSize = Nothing Then TargetForm.MinimumSize = TargetForm.Size
        Catch ex As Exception
            Throw New Exception(String.Format("{0} - ({1})", ex.Message, "Consus.Defaults.FormDefaults"))
        End Try

        Return TargetForm
    End Function
End Class
