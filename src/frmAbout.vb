' Shows an about dialog: on load it gathers application, user, database, SQL and licence details
' into string fields, then LoadDetails copies them onto labels. The fields must be filled before
' LoadDetails runs, which is why Load calls it last. Each handler catches its own exceptions,
' shows the message and logs it against the main menu's current user. Clicking the change log
' label opens a text file if it exists.
Imports System.Text
Imports Consus_Common

Public Class frmAbout
    Protected ApplicationVersion As String
    Protected CurrentUser As String
    Protected DatabaseVersion As String
    Protected LicensedTo As String
    Protected NumberOfUsers As String
    Protected DatabaseName As String
    Protected DatabaseSize As String
    Protected SQLVersion As String
    Protected SQLEdition As String
    Protected SystemModules As String
    Protected SupportStatus As String
    Protected LicenseStatus As String

#Region " Form Events "

    Private Sub frmAbout_FormClosed(sender As System.Object, e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        MyBase.Dispose()
    End Sub

    Private Sub frmAbout_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ApplicationVersion = My.Application.Info.Version.ToString
            CurrentUser = String.Format("{0} ({1})", frmMainMenu.CurrentUser.Name, frmMainMenu.CurrentUser.Username)
            DatabaseVersion = Settings.Setting("Database_Version", False)
            LicensedTo = Settings.Setting("LicensedTo", False)
            ' Builds the user summary from the row counts of two lists, e.g. 12 active and 3
            ' inactive rows give "12 active, 3 inactive".
            NumberOfUsers = String.Format("{0} active, {1} inactive", User.List(True).Rows.Count, User.List(False).Rows.Count)
            DatabaseName = Database_Connection.SQLConnection.Database.ToString
            DatabaseSize = System_Info.DatabaseSize()
            SQLVersion = System_Info.SQLVersion()
            SQLEdition = System_Info.SQLProperty("Edition")
            SupportStatus = Settings.Setting("SupportExpiry", False)
            LicenseStatus = Settings.Setting("LicenseExpiry", False)

            ' Runs only if every lookup above succeeded; any exception skips it and leaves the
            ' labels with their designer text.
            Call LoadDetails()

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Consus.frmAbout.frmAbout_Load", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Call Log.Exception(frmMainMenu.CurrentUser, ex)
        End Try
    End Sub

#End Region

#Region " Load Details "

    Protected Sub LoadDetails()
        Try
            lblApplicationVersion.Text = ApplicationVersion
            lblCurrentUser.Text = CurrentUser
            lblDatabaseVersion.Text = DatabaseVersion
            lblLicensedTo.Text = LicensedTo
            lblNumberOfUsers.Text = NumberOfUsers
            lblDatabase.Text = DatabaseName
            lblDatabaseSize.Text = DatabaseSize
            lblSQLVersion.Text = SQLVersion
            lblSQLEdition.Text = SQLEdition
            lblSupportStatus.Text = SupportStatus
            lblLicenseStatus.Text = LicenseStatus

            ' Expiry settings are plain text, so colouring and reformatting happen only when the
            ' text parses as a date. A date before today turns red, while today or later turns
            ' green. Text that is not a date is shown unchanged in the default colour.
            If IsDate(lblSupportStatus.Text) Then
                If CDate(lblSupportStatus.Text) < Now.Date Then lblSupportStatus.ForeColor = Color.DarkRed Else lblSupportStatus.ForeColor = Color.DarkGreen
                lblSupportStatus.Text = CDate(lblSupportStatus.Text).ToShortDateString
            End If

            If IsDate(lblLicenseStatus.Text) Then
                If CDate(lblLicenseStatus.Text) < Now.Date Then lblLicenseStatus.ForeColor = Color.DarkRed Else lblLicenseStatus.ForeColor = Color.DarkGreen
                lblLicenseStatus.Text = CDate(lblLicenseStatus.Text).ToShortDateString
            End If

            Dim strbModules As New StringBuilder
            ' Only the module names, one per line, are shown; the Guid keys are ignored.
            For Each kvpModule As KeyValuePair(Of Guid, String) In Licensed_Modules.ActiveLicense.Modules
                strbModules.AppendLine(kvpModule.Value)
            Next

            lblSystemModules.Text = strbModules.ToString

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Consus.frmAbout.LoadDetails", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Call Log.Exception(frmMainMenu.CurrentUser, ex)
        End Try
    End Sub

#End Region

    Private Sub lblChangeLog_Click(sender As System.Object, e As System.EventArgs) Handles lblChangeLog.Click
        Try
            ' The relative path is resolved against the current working directory and opened with
            ' the shell's default program; if the file is missing the click does nothing.
            Dim strFilePath As String = "ChangeLog.txt"
            If IO.File.Exists(strFilePath) Then Diagnostics.Process.Start(strFilePath)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Consus.frmAbout.lblChangeLog_Click", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Call Log.Exception(frmMainMenu.CurrentUser, ex)
        End Try
    End Sub
End Class
