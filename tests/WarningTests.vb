Imports Eldadex

Public Class WarningTests
    Public Sub New()
        ResetDatabase()
        ' Product 1 is a raw product that counts as old after 3 days. Product 2 is finished and
        ' counts as old after 0 days.
        Sql("INSERT INTO products (id, name, old_stock_days) VALUES ('00000000-0000-0000-0000-000000000001', 'Potatoes', 3)")
        Sql("INSERT INTO products (id, name, finished, old_stock_days) VALUES ('00000000-0000-0000-0000-000000000002', 'Chips', true, 0)")
    End Sub

    ''' <summary>
    ''' Created, Received and NextQACheck are SQL expressions pasted into the statement, so the
    ''' database clock evaluates them. The pallet number and on_stock go in as parameters. Product
    ''' must be a single digit 1–9 because it fills the last character of the id.
    ''' </summary>
    Private Sub AddPallet(Number As String, Product As Integer, Created As String, Optional Received As String = "NULL",
                          Optional NextQACheck As String = "NULL", Optional OnStock As Boolean = True)
        Sql(String.Format("INSERT INTO pallets (pallet_number, product_id, quantity, created_date, received_date, next_qa_check, on_stock) " &
                          "VALUES (@p0, '00000000-0000-0000-0000-00000000000{0}', 10, {1}, {2}, {3}, @p1)", Product, Created, Received, NextQACheck),
            Number, OnStock)
    End Sub

    ''' <summary>
    ''' Reads the bound DataView rather than the rendered cells. The values are sorted so the
    ''' assertions do not depend on grid order.
    ''' </summary>
    Private Shared Function Listed(Grid As DataGridView, Column As String) As String()
        Return DirectCast(Grid.DataSource, DataView).Cast(Of DataRowView).Select(Function(r) CStr(r(Column))).OrderBy(Function(p) p).ToArray
    End Function

    ''' <summary>Midway between midnight and now: earlier today.</summary>
    Private Const EarlierToday As String = "now() - (now() - date_trunc('day', now())) / 2"

    <Fact>
    Public Sub ProductWarningsListPalletsPastTheirAgeInDaysAndLapsedQAChecks()
        ' P1 is 4 days old against a limit of 3, so it is old stock, and its QA check lapsed
        ' yesterday. P2 is neither old nor lapsed.
        AddPallet("P1", 1, "now() - interval '4 days'", NextQACheck:="now() - interval '1 day'")
        AddPallet("P2", 1, "now() - interval '2 days'", NextQACheck:="now() + interval '1 day'")
        ' P3 was created 10 days ago but received yesterday, so age counts from the received date
        ' and it is not old. It has no QA check date, yet the test expects it among the QA
        ' warnings.
        AddPallet("P3", 1, "now() - interval '10 days'", Received:="now() - interval '1 day'")
        ' P4 is old because its limit is 0. Its check earlier today has not lapsed in day mode.
        AddPallet("P4", 2, "now() - interval '10 days'", NextQACheck:=EarlierToday)
        ' P5 is off stock, so it appears in neither grid.
        AddPallet("P5", 1, "now() - interval '10 days'", NextQACheck:="now() - interval '1 day'", OnStock:=False)

        Using frm As New frmProduct_Warnings
            frm.Show()

            Assert.Equal({"P1", "P4"}, Listed(frm.dgStock, "Pallet"))
            Assert.Equal({"P1", "P3"}, Listed(frm.dgQAWarnings, "Pallet"))
        End Using
    End Sub

    <Fact>
    Public Sub InHourModeAQACheckDueEarlierTodayHasLapsed()
        ' In hour mode, P4's check earlier today has lapsed, while P6's check an hour ahead has
        ' not.
        Setting("QA_Age_IsHours", "True")
        AddPallet("P4", 2, "now()", NextQACheck:=EarlierToday)
        AddPallet("P6", 2, "now()", NextQACheck:="now() + interval '1 hour'")

        Using frm As New frmProduct_Warnings
            frm.Show()

            Assert.Equal({"P4"}, Listed(frm.dgQAWarnings, "Pallet"))
        End Using
    End Sub

    <Fact>
    Public Sub FacilityWarningsListChecksDueBeforeToday()
        ' Only the check due yesterday is listed. Earlier today and two days ahead are not yet
        ' due.
        Sql("INSERT INTO facility_checks (facility, check_name, next_due) VALUES ('Cold Store', 'Probe', now() - interval '1 day'), " &
            "('Cold Store', 'Doors', " & EarlierToday & "), ('Dock', 'Lights', now() + interval '2 days')")

        Using frm As New frmFacility_Warnings
            frm.Show()

            Assert.Equal({"Probe"}, Listed(frm.dgFacility, "Check"))
        End Using
    End Sub

    <Fact>
    Public Sub SupplierAccreditationWarningsColourExpiredAndGraceRowsAndOKCloses()
        ' With 14 grace days, the +3-day row (current_date − 3) is expired, and today and +5 fall
        ' in the grace window. +30 is outside it and is never formatted.
        Setting("SupplierGracePeriod", "14")
        Sql("INSERT INTO suppliers (id, name) VALUES ('00000000-0000-0000-0000-000000000003', 'Acme Farms')")
        Sql("INSERT INTO supplier_accreditations (supplier_id, accreditation, end_date) VALUES " &
            "('00000000-0000-0000-0000-000000000003', 'Expired', current_date - 3), ('00000000-0000-0000-0000-000000000003', 'Today', current_date), " &
            "('00000000-0000-0000-0000-000000000003', 'Soon', current_date + 5), ('00000000-0000-0000-0000-000000000003', 'Later', current_date + 30)")
        Dim Colours As New Dictionary(Of String, Color)
        Dim frm As New frmSupplier_Accreditation_Warnings
        Dim Result As DialogResult

        ' ShowDialog blocks, so the grid is inspected inside the callback while the dialog is
        ' open.
        WindowsOpenedBy(Sub() Result = frm.ShowDialog(MainMenu.CurrentUser),
                        Answer:=Sub(f)
                                    Dim Grid = frm.dgvSupplierAccreditations
                                    ' Records each row's back colour, keyed by accreditation,
                                    ' whenever a cell is formatted.
                                    AddHandler Grid.CellFormatting, Sub(s, e) Colours(CStr(Grid.Rows(e.RowIndex).Cells("Accreditation").Value)) = e.CellStyle.BackColor
                                    For Each Row As DataGridViewRow In Grid.Rows
                                        ' Reading FormattedValue forces CellFormatting to fire for
                                        ' each row. The value itself is unused.
                                        Dim Shown = Row.Cells("Supplier").FormattedValue
                                    Next
                                    ' Save closes the dialog with OK.
                                    frm.cmdSave.PerformClick()
                                End Sub)

        Assert.Equal(DialogResult.OK, Result)
        Assert.Equal({"Expired", "Soon", "Today"}, Colours.Keys.OrderBy(Function(k) k).ToArray)
        Assert.Equal(Color.LightSalmon, Colours("Expired"))
        Assert.Equal(Color.Orange, Colours("Today"))
        Assert.Equal(Color.Orange, Colours("Soon"))
    End Sub

    <Fact>
    Public Sub WarningsCloseThemselvesWhenThereIsNothingToWarnOf()
        ' Nothing is due: the pallet's QA check is tomorrow, the facility check is in two days,
        ' and there are no supplier accreditations.
        AddPallet("P2", 1, "now()", NextQACheck:="now() + interval '1 day'")
        Sql("INSERT INTO facility_checks (facility, check_name, next_due) VALUES ('Dock', 'Lights', now() + interval '2 days')")
        Dim Product As New frmProduct_Warnings
        Dim Facility As New frmFacility_Warnings
        Dim Supplier As New frmSupplier_Accreditation_Warnings

        Dim Opened = WindowsOpenedBy(Sub()
                                         Product.Show()
                                         Facility.Show()
                                         Assert.Equal(DialogResult.OK, Supplier.ShowDialog(MainMenu.CurrentUser))
                                     End Sub)

        ' Each form disposes itself without showing anything, and the supplier dialog still
        ' returns OK.
        Assert.Empty(Opened)
        ' And evaluates all three checks rather than short-circuiting.
        Assert.True(Product.IsDisposed And Facility.IsDisposed And Supplier.IsDisposed)
    End Sub

    <Fact>
    Public Sub CtrlCOnAWarningGridCopiesTheSelectedCellsWithTheirHeaders()
        AddPallet("P1", 1, "now() - interval '4 days'")

        Using frm As New frmProduct_Warnings
            frm.Show()
            frm.dgStock.ClearSelection()
            frm.dgStock.Rows(0).Cells("Pallet").Selected = True
            ' Clearing the clipboard first ensures leftover text cannot satisfy the check.
            Clipboard.Clear()

            ' Plain C copies nothing; only Ctrl+C does.
            KeyUpOn(frm.dgStock, Keys.C)
            Assert.False(Clipboard.ContainsText())
            KeyUpOn(frm.dgStock, Keys.Control Or Keys.C)

            ' The copied text is the header line "Pallet" followed by the selected value,
            ' separated by whitespace.
            Assert.Matches("^Pallet\s+P1$", Clipboard.GetText().Trim())
        End Using
    End Sub
End Class
