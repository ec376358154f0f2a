Namespace Global.Common_Tasks

    ''' <summary>
    ''' Shared handlers for grids. A class rather than a Module, so that its name does not hide the
    ''' Windows Forms DataGridView where Common_Tasks is imported.
    ''' </summary>
    Public Class DataGridView

        ''' <summary>KeyUp handler: Ctrl+C puts the grid's selected cells, with their column headers, on the clipboard.</summary>
        Public Shared Sub DataGrid_KeyUp(sender As Object, e As KeyEventArgs)
            If e.Control AndAlso e.KeyCode = Keys.C Then
                Dim Grid = DirectCast(sender, System.Windows.Forms.DataGridView)
                Grid.ClipboardCopyMode = DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
                Dim Content = Grid.GetClipboardContent()
                If Content IsNot Nothing Then Clipboard.SetDataObject(Content, True)
            End If
        End Sub
    End Class

End Namespace
