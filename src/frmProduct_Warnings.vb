' Shows two grids of pallets that need attention: pallets older than their allowed stock age, and
' pallets whose QA check is due. On load each grid is filled from its own Stock.List call, rows
' that need no warning are deleted, and the form closes itself if both tables end up empty. Each
' grid is styled by AddFormatColumns right after it is bound. Closing the form, or pressing the
' close button, disposes it.
Imports Common_Tasks
Imports Consus_Common
Imports System.Data.SqlClient
Public Class frmProduct_Warnings
    Protected dvStock As DataView
    Protected dvQAWarnings As DataView
    ''' <summary>
    ''' Read from the "QA_Age_IsHours" setting in LoadQAWarnings and chooses whether a QA check is
    ''' compared to today's date or to the current time.
    ''' </summary>
    Protected QAHours As Boolean = False

    Private Sub frmProduct_Warnings_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        Dispose()
    End Sub

    Private Sub frmProduct_Warnings_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            LoadStockWarnings()
            LoadQAWarnings()

            Dim HasWarnings As Boolean = False

            Dim HasQaWarnings As Boolean = False
            ' After AcceptChanges the row count holds only the rows that were kept, so an empty
            ' table here means there is nothing to warn about.
            If dvQAWarnings IsNot Nothing AndAlso dvQAWarnings.Table.Rows.Count > 0 Then
                HasQaWarnings = True
            End If

            If dvStock IsNot Nothing AndAlso dvStock.Table.Rows.Count > 0 Then
                HasWarnings = True
            End If

            If Not HasQaWarnings And Not HasWarnings Then
                Me.Close()
            End If

            ' Both grids share the same KeyUp handler from Common_Tasks.
            AddHandler dgQAWarnings.KeyUp, AddressOf Common_Tasks.DataGridView.DataGrid_KeyUp
            AddHandler dgStock.KeyUp, AddressOf Common_Tasks.DataGridView.DataGrid_KeyUp



        Catch ex As Exception
            MessageBox.Show(ex.Message & vbNewLine & "(" & "Eldadex.frmProduct_Warnings.frmProduct_Warnings_Load" & ")")
        End Try
    End Sub

    Private Sub cmdClose_Click(sender As Object, e As EventArgs) Handles cmdClose.Click
        Me.Dispose()
    End Sub

    Private Sub LoadStockWarnings()
        Try

            dvStock = New DataView(Stock.List(True, True, "PALLET", Date.MinValue, Nothing, Nothing, Nothing, False, Nothing, Nothing, Nothing, Nothing))
            ' The column is added before binding, so the grid generates it (Mono's grid adds no
            ' column for one that appears after binding). AddFormatColumns does not style it.
            dvStock.Table.Columns.Add("imgStockOldDays", GetType(Bitmap))
            dgStock.DataSource = dvStock


            AddFormatColumns()

            ' Puts the icon column where "Old Stock Days" sits; that column is hidden at the end
            ' of this method, so the icon takes its place.
            dgStock.Columns("imgStockOldDays").DisplayIndex = dgStock.Columns("Old Stock Days").DisplayIndex
            dgStock.Columns("imgStockOldDays").HeaderText = "Age"

            ' Rows are gathered here and deleted after the loop, because deleting them inside the
            ' For Each would change the collection being looped over.
            Dim _RemoveDrs As New List(Of DataRow)

            For Each dr As DataRow In dvStock.Table.Rows
                Dim _Image As Image = Nothing
                ' A value of zero or less gives a green tick, but the row is not queued for
                ' removal, so it stays in the grid. A DBNull value makes CInt throw, and the
                ' handler below shows the message.
                If CInt(dr("Old Stock Days")) > 0 Then
                    Dim _OldDays As Integer = 0
                    Dim _Date As Date
                    ' The age counts from the received date, or from the created date when a
                    ' pallet has no received date.
                    If IsDBNull(dr("Received Date")) Then

                        _OldDays = dr("Old Stock Days")
                        _Date = dr("Created Date")
                        ' The "Old Stock Days" value is added as days. For example, a pallet
                        ' created at 08:00 with a value of 3 is flagged from 08:00 three days later.
                        If _Date.AddDays(_OldDays) <= Now Then
                            _Image = My.Resources.delete_cross
                        Else
                            _Image = My.Resources.GreenTick
                            ' Rows that are not yet overdue are removed, so the grid keeps only
                            ' overdue pallets and pallets with no age limit.
                            _RemoveDrs.Add(dr)

                        End If

                        dr("imgStockOldDays") = _Image
                    Else

                        _OldDays = dr("Old Stock Days")
                        _Date = dr("Received Date")
                        If _Date.AddDays(_OldDays) <= Now Then
                            _Image = My.Resources.delete_cross
                        Else
                            _Image = My.Resources.GreenTick
                            _RemoveDrs.Add(dr)

                        End If

                        dr("imgStockOldDays") = _Image
                    End If


                Else
                    _Image = My.Resources.GreenTick
                    dr("imgStockOldDays") = _Image
                End If
            Next

            For Each d In _RemoveDrs
                d.Delete()
            Next

            ' Commits the deletions so that the removed rows leave the table, which is what the
            ' row count in the Load handler relies on.
            dvStock.Table.AcceptChanges()

            dgStock.Columns("Old Stock Days").Visible = False




        Catch ex As Exception
            MessageBox.Show(ex.Message & vbNewLine & "(" & "Eldadex.frmProduct_Warnings.LoadStockWarnings" & ")")
        End Try
    End Sub

    Protected Sub LoadQAWarnings()
        Try
            QAHours = Settings.Setting("QA_Age_IsHours", False)

            dvQAWarnings = New DataView(Stock.List(True, True, "PALLET", Date.MinValue, Nothing, Nothing, Nothing, False, Nothing, Nothing, Nothing, Nothing))

            dgQAWarnings.DataSource = dvQAWarnings


            AddFormatColumns()


            Dim _RemoveDrs As New List(Of DataRow)

            If QAHours = False Then
                For Each dr As DataRow In dvQAWarnings.Table.Rows
                    ' Rows with no NextQACheck are never removed, so they stay in the grid as
                    ' warnings.
                    If Not IsDBNull(dr("NextQACheck")) Then

                        Dim _DateNextQACheck As Date = dr("NextQACheck")

                        ' Only the dates are compared, so a check due at any time today is not yet
                        ' a warning. For example, with a check due today at 09:00 and the time now
                        ' 10:00, this mode removes the row, while hours mode keeps it.
                        If _DateNextQACheck.Date >= Now.Date Then
                            _RemoveDrs.Add(dr)
                        End If

                    End If


                Next
            Else
                For Each dr As DataRow In dvQAWarnings.Table.Rows
                    If Not IsDBNull(dr("NextQACheck")) Then

                        Dim _DateNextQACheck As Date = dr("NextQACheck")

                        ' In hours mode a row is removed only if its check time is still ahead of
                        ' the current time.
                        If _DateNextQACheck > Now Then
                            _RemoveDrs.Add(dr)
                        End If
                    End If
                Next

            End If

            For Each d In _RemoveDrs
                d.Delete()
            Next

            dvQAWarnings.Table.AcceptChanges()


            ' The raw age column is not needed in the QA grid either.
            dgQAWarnings.Columns("Old Stock Days").Visible = False

        Catch ex As Exception
            MessageBox.Show(ex.Message & vbNewLine & "(" & "Eldadex.frmProduct_Warnings.LoadQAWarnings" & ")")
        End Try
    End Sub

    ''' <summary>
    ''' Hides Guid columns and right-aligns Decimal, Integer and Date columns in both grids. The
    ''' first call comes before the QA grid is bound, so its second loop has no bound columns to
    ''' style.
    ''' </summary>
    Private Sub AddFormatColumns()
        Try
            For Each c As DataGridViewColumn In dgStock.Columns
                If c.ValueType Is GetType(Guid) Then
                    c.Visible = False
                ElseIf c.ValueType Is GetType(Decimal) Or c.ValueType Is GetType(Integer) Or c.ValueType Is GetType(Date) Then
                    c.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                    c.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
                End If
            Next

            For Each c As DataGridViewColumn In dgQAWarnings.Columns
                If c.ValueType Is GetType(Guid) Then
                    c.Visible = False
                ElseIf c.ValueType Is GetType(Decimal) Or c.ValueType Is GetType(Integer) Or c.ValueType Is GetType(Date) Then
                    c.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                    c.HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleRight
                End If
            Next
        Catch ex As Exception
            MessageBox.Show(ex.Message & vbNewLine & "(" & "Eldadex.frmProduct_Warnings.AddFormatColumns" & ")")
        End Try
    End Sub



End Class
