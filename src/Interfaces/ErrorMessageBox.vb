Namespace Global.Interfaces

    Public Class ErrorMessageBox

        ''' <summary>An error message box with the exception's message and, in brackets beneath it, where it arose.</summary>
        Public Shared Sub Show(ex As Exception, Source As String, Title As String)
            MessageBox.Show(String.Format("{0}{1}({2})", ex.Message, vbNewLine, Source), Title, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Sub
    End Class

End Namespace
