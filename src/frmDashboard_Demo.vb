' Loads dashboard data when the form loads, adds each Dashboard_Number item to the flow panel and
' shows any failure in a message box.
Imports Common_Tasks.Controls

Public Class frmDashboard_Demo
    Private Sub frmDashboard_Demo_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            Dashboard.LoadDashboardData()
            For Each KeyVal As KeyValuePair(Of String, Object) In Dashboard.lstDashboardItems
                ' An exact type match, so subclasses are skipped.
                If KeyVal.Value.GetType Is GetType(Dashboard_Number) Then
                    fpnl_Dashboard_Elements.Controls.Add(DirectCast(KeyVal.Value, Dashboard_Number))
                End If
            Next

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub
End Class
