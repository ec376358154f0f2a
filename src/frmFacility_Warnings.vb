Imports Consus_Common

Public Class frmFacility_Warnings
    ''' <summary>
    ''' Bound to dgFacility; Nothing until LoadWarnings succeeds.
    ''' </summary>
    Protected dvFacility As DataView

    Private Sub frmFacility_Warnings_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        '************************************************************************************************
        '   Description:    Cleanup event when closing the form.
        '   Parameters:     Object=Triggering object
        '                   EventArgs=Arguments passed to the event
        '   Returns:        Nothing
        '   Notes:          N/A
        '************************************************************************************************
        Me.Dispose()

    End Sub


    Private Sub frmFacility_Warnings_Load(sender As Object, e As EventArgs) Handles Me.Load
        '************************************************************************************************
        '   Description:    Code to run when the form loads.
        '   Parameters:     Object=Triggering object
        '                   EventArgs=Arguments passed to the event
        '   Returns:        Nothing
        '   Notes:          N/A
        '************************************************************************************************
        Try

            LoadWarnings()

            ' If LoadWarnings failed, dvFacility is still Nothing and there is nothing to show.
            If dvFacility Is Nothing OrElse dvFacility.Table.Rows.Count = 0 Then
                ' Closing during Load means the window never appears when there are no warnings;
                ' FormClosed then disposes it.
                Me.Close()
            End If

        Catch ex As Exception
            ' The method path in brackets tells the user where the error arose.
            MessageBox.Show(String.Format("{0}{1}({2})", ex.Message, vbNewLine, "Consus.frmFacility_Warnings.frmFacility_Warnings_Load"))
        End Try

    End Sub

    Private Sub cmdClose_Click(sender As Object, e As EventArgs) Handles cmdClose.Click
        '************************************************************************************************
        '	Description:	Click event.
        '	Parameters:	    Object=Triggering object
        '                   EventArgs=Arguments passed to the event
        '	Returns:		Nothing
        '	Notes:  Does not check dirty flag
        '************************************************************************************************
        Me.Dispose()

    End Sub


    Private Sub LoadWarnings()
        '************************************************************************************************
        '   Description:    Load the list of issues found
        '   Parameters:     N/A
        '   Returns:        Nothing
        '   Notes:          N/A
        '************************************************************************************************
        Try
            ' Cutoff is one millisecond before today's midnight; at any time today it is yesterday
            ' 23:59:59.999.
            dvFacility = New DataView(QA_Facility_Warning.List(Now.Date.AddMilliseconds(-1)))
            dgFacility.DataSource = dvFacility

        Catch ex As Exception
            MessageBox.Show(String.Format("{0}{1}({2})", ex.Message, vbNewLine, "Consus.frmFacility_Warnings.LoadWarnings"))
        End Try
    End Sub

End Class
