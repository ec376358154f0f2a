' Lists supplier accreditations for the configured grace period and colours each row by whether
' its end date has passed. ShowDialog stores the user, calls LoadDetails to fill and format the
' grid, and opens the dialog only if the form was not disposed along the way. LoadDetails adds a
' State column that the CellFormatting handler reads to pick each row's colour. Load and format
' errors are shown and logged against the stored user, not rethrown.
Imports System.Windows.Forms
Imports Consus_Common.Settings
Public Class frmSupplier_Accreditation_Warnings
    Private CurrentUser As New Consus_Common.User
    Private dvSuppliers As DataView

    Public Overloads Function ShowDialog(ByVal CurrentUser_ As Consus_Common.User) As DialogResult
        Try
            CurrentUser = CurrentUser_

            If Me.IsDisposed Then Return DialogResult.OK
            LoadDetails()

            ' LoadDetails disposes the form when the list is empty or already loaded, so OK is
            ' returned instead of showing a disposed form.
            If Me.IsDisposed Then Return DialogResult.OK
            Return MyBase.ShowDialog()
        Catch ex As Exception
            Throw New Exception(String.Concat(ex.Message, vbCr, "(", "frmSupplier_Accreditation_Warnings.ShowDialog", ")"))
        End Try
    End Function

    Public Sub LoadDetails()
        Try
            Dim GracePeriod As Integer = 0

            ' A missing or non-numeric SupplierGracePeriod setting falls back to a grace period of
            ' 0.
            If Not Integer.TryParse(Setting("SupplierGracePeriod", False).ToString, GracePeriod) Then
                GracePeriod = 0
            End If

            ' The view is built only once; any later call closes the form with OK instead of
            ' reloading.
            If dvSuppliers Is Nothing Then
                dvSuppliers = New DataView(Consus_Common.Accreditation.List(Nothing, GracePeriod))
                If dvSuppliers.Table.Rows.Count < 1 Then
                    Me.DialogResult = DialogResult.OK
                    Me.Dispose()
                    Exit Sub
                End If

                ' State holds 1 when End Date is before today and 0 otherwise, so an end date of
                ' yesterday gives 1 and one of today gives 0.
                If dvSuppliers.Table.Columns("State") Is Nothing Then dvSuppliers.Table.Columns.Add("State")
                For Each row As DataRow In dvSuppliers.Table.Rows
                    row("State") = IIf(Convert.ToDateTime(row("End Date").ToString) < Now.Date, 1, 0)
                Next

                ' Accepting changes keeps the computed State values from leaving every row marked
                ' as modified.
                dvSuppliers.Table.AcceptChanges()

                dgvSupplierAccreditations.DataSource = dvSuppliers
                AddFormatToCollumns()
            Else
                Me.DialogResult = DialogResult.OK
                Me.Dispose()
            End If


        Catch ex As Exception
            MessageBox.Show(ex.Message, "frmSupplier_Accreditation_Warnings.LoadDetails", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Consus_Common.Log.Exception(CurrentUser, ex)
        End Try
    End Sub

    Private Sub AddFormatToCollumns()
        Try
            For Each column As DataGridViewColumn In Me.dgvSupplierAccreditations.Columns
                ' Guid-typed columns are hidden from the user.
                If column.ValueType Is GetType(Guid) Then column.Visible = False
            Next

            ' The Spacer column is added only once and fills the remaining grid width.
            If dgvSupplierAccreditations.Columns("Spacer") Is Nothing Then
                dgvSupplierAccreditations.Columns.Add("Spacer", String.Empty)
                dgvSupplierAccreditations.Columns("Spacer").HeaderText = String.Empty
                dgvSupplierAccreditations.Columns("Spacer").AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
            End If

            If Not (dgvSupplierAccreditations.Columns("State") Is Nothing) Then dgvSupplierAccreditations.Columns("State").Visible = False

        Catch ex As Exception
            MessageBox.Show(ex.Message, "frmSupplier_Accreditation_Warnings.AddFormatToCollumns", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Consus_Common.Log.Exception(CurrentUser, ex)
        End Try
    End Sub

    Private Sub dgvCellsFormating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellFormattingEventArgs) Handles dgvSupplierAccreditations.CellFormatting
        Try
            ' Mono formats cells while it is still generating the bound columns, and State comes
            ' last; rows are coloured once it exists.
            If dgvSupplierAccreditations.Columns("State") Is Nothing Then Exit Sub
            ' State is compared as text, so "0" (not yet ended) is orange and "1" (ended) is light
            ' salmon.
            If dgvSupplierAccreditations.Rows(e.RowIndex).Cells("State").Value.ToString = "0" Then
                e.CellStyle.BackColor = Color.Orange
            ElseIf dgvSupplierAccreditations.Rows(e.RowIndex).Cells("State").Value.ToString = "1" Then
                e.CellStyle.BackColor = Color.LightSalmon
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message, "frmSupplier_Accreditation_Warnings.dgvCellsFormating", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Consus_Common.Log.Exception(CurrentUser, ex)
        End Try
    End Sub

    Private Sub cmdSave_Click(sender As Object, e As EventArgs) Handles cmdSave.Click
        ' Setting DialogResult alone closes the modal dialog.
        Me.DialogResult = DialogResult.OK
    End Sub

    Private Sub frmSupplier_Accreditation_Warnings_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The shared KeyUp handler is attached when the form loads.
        AddHandler Me.dgvSupplierAccreditations.KeyUp, AddressOf Common_Tasks.DataGridView.DataGrid_KeyUp
    End Sub

    Private Sub Panel2_Paint(sender As Object, e As PaintEventArgs) Handles Panel2.Paint

    End Sub
End Class
