Imports Npgsql
Imports Consus_Common

''' <summary>A window that a step opened: what it showed, and whether it was a dialog.</summary>
Public Class Window
    Public ReadOnly Form As Form
    Public ReadOnly Title As String
    Public ReadOnly Modal As Boolean
    Public ReadOnly Owner As Form
    ''' <summary>The text of a message box (Mono keeps it in the field msgbox_text).</summary>
    Public ReadOnly Message As String

    Public Sub New(Form As Form)
        Me.Form = Form
        Title = Form.Text
        Modal = Form.Modal
        Owner = Form.Owner
        Dim Field = Form.GetType.GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        If Field IsNot Nothing Then Message = CStr(Field.GetValue(Form))
    End Sub
End Class

Public Module Helpers
    Private Pointed As Boolean

    ''' <summary>The main window as the panels reach it, through its default instance.</summary>
    Public ReadOnly Property MainMenu As Eldadex.frmMainMenu
        Get
            Return Global.Eldadex.My.MyProject.Forms.frmMainMenu
        End Get
    End Property

    ''' <summary>
    ''' Points the program's ConnectionString setting at the test database named in this assembly's
    ''' config, empties every table, and adds the current login as an active user who is the main
    ''' window's CurrentUser.
    ''' </summary>
    Public Sub ResetDatabase()
        If Not Pointed Then
            Dim Section = CType(Configuration.ConfigurationManager.GetSection("applicationSettings/Eldadex.My.MySettings"), Configuration.ClientSettingsSection)
            Global.Eldadex.My.Settings("ConnectionString") = Section.Settings.Get("ConnectionString").Value.ValueXml.InnerText
            Pointed = True
        End If
        Sql("TRUNCATE users, settings, log, suppliers, supplier_accreditations, products, consignments, production_orders, sales_order_headers, pallets, facility_checks")
        Sql("INSERT INTO users (username, name) VALUES (@p0, 'Test User')", Environment.UserName)
        MainMenu.CurrentUser = User.Active(Environment.UserName)
        ' Tiles live as long as the program; a test's main window takes them with it when closed.
        Global.Eldadex.Dashboard.lstDashboardItems.Clear()
    End Sub

    ''' <summary>Shows the main window as the start does, and lets it finish its start-up.</summary>
    Public Function StartMainMenu() As Eldadex.frmMainMenu
        Dim Main = MainMenu
        Main.Show()
        Application.DoEvents()
        Return Main
    End Function

    ''' <summary>Raises a control's Click, or a link label's LinkClicked, as a mouse click does.</summary>
    Public Sub ClickOn(Target As Control)
        If TypeOf Target Is Button Then
            DirectCast(Target, Button).PerformClick()
        ElseIf TypeOf Target Is LinkLabel Then
            Dim Link = DirectCast(Target, LinkLabel)
            GetType(LinkLabel).GetMethod("OnLinkClicked", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).
                Invoke(Link, {New LinkLabelLinkClickedEventArgs(Link.Links(0))})
        Else
            GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Target, {EventArgs.Empty})
        End If
    End Sub

    ''' <summary>Raises a control's KeyUp, as releasing the key does.</summary>
    Public Sub KeyUpOn(Target As Control, KeyData As Keys)
        GetType(Control).GetMethod("OnKeyUp", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Target, {New KeyEventArgs(KeyData)})
    End Sub

    ''' <summary>The control of that name anywhere on the form.</summary>
    Public Function Find(Of T As Control)(Parent As Control, Name As String) As T
        Return DirectCast(Parent.Controls.Find(Name, True).Single, T)
    End Function

    ''' <summary>Runs a statement with the values as @p0, @p1 and so on, and returns the first value it gives.</summary>
    Public Function Sql(Statement As String, ParamArray Values() As Object) As Object
        Using cmd As New NpgsqlCommand(Statement, Database_Connection.SQLConnection)
            For i = 0 To Values.Length - 1
                cmd.Parameters.AddWithValue("p" & i, Values(i))
            Next
            Return cmd.ExecuteScalar()
        End Using
    End Function

    Public Sub Setting(Name As String, Value As String)
        Sql("INSERT INTO settings (name, value) VALUES (@p0, @p1) ON CONFLICT (name) DO UPDATE SET value = @p1", Name, Value)
    End Sub

    ''' <summary>
    ''' Runs the step and returns the windows it opened. Each is noted and then answered (by default
    ''' closed) as soon as it shows, so that a step that waits for a window to close goes on.
    ''' </summary>
    Public Function WindowsOpenedBy([Step] As Action, Optional Answer As Action(Of Form) = Nothing, Optional Keep As Form = Nothing) As List(Of Window)
        Dim Before = Application.OpenForms.Cast(Of Form).ToList
        If Keep IsNot Nothing Then Before.Add(Keep)
        Dim Found As New List(Of Window)
        Dim Watch As New Timer With {.Interval = 50}
        AddHandler Watch.Tick, Sub()
                                   For Each f In Application.OpenForms.Cast(Of Form).ToList
                                       If f.Visible AndAlso Not Before.Contains(f) AndAlso Not Found.Any(Function(w) w.Form Is f) Then
                                           Found.Add(New Window(f))
                                           If Answer Is Nothing Then f.Close() Else Answer(f)
                                       End If
                                   Next
                               End Sub
        Watch.Start()
        Try
            [Step]()
            Application.DoEvents()
        Finally
            Watch.Stop()
        End Try
        For Each f In Application.OpenForms.Cast(Of Form).ToList
            If f.Visible AndAlso Not Before.Contains(f) AndAlso Not Found.Any(Function(w) w.Form Is f) Then
                Found.Add(New Window(f))
                f.Close()
            End If
        Next
        Return Found
    End Function
End Module
