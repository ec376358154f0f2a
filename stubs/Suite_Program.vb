' Stand-in: the base of the stand-ins in stubs/ for the programs of the suite that the panel buttons
' open. Those programs are not in this repository and can't be had; a stand-in only shows a window
' whose title names the program and the user it was handed.

''' <summary>A window for a program of the suite, owned by the owner it was handed where there is one.</summary>
Public Class Suite_Program
    Inherits Form

    Public Sub New()
        Size = New Size(640, 400)
        Text = Me.GetType.FullName
    End Sub

    ''' <summary>Names the program and the user in the title, then shows the window, as a dialog or modeless.</summary>
    Protected Function Open(Owner As IWin32Window, CurrentUser As Consus_Common.User, Dialog As Boolean) As DialogResult
        Text = String.Format("{0} - {1} ({2})", Me.GetType.FullName, CurrentUser?.Name, CurrentUser?.Username)
        If Dialog Then Return MyBase.ShowDialog(Owner)
        MyBase.Show(Owner)
        Return DialogResult.None
    End Function

    Public Overloads Sub Show(CurrentUser As Consus_Common.User)
        Open(Nothing, CurrentUser, False)
    End Sub

    Public Overloads Function ShowDialog(CurrentUser As Consus_Common.User) As DialogResult
        Return Open(Nothing, CurrentUser, True)
    End Function

    Public Overloads Sub Show(Owner As IWin32Window, CurrentUser As Consus_Common.User)
        Open(Owner, CurrentUser, False)
    End Sub

    Public Overloads Function ShowDialog(Owner As IWin32Window, CurrentUser As Consus_Common.User) As DialogResult
        Return Open(Owner, CurrentUser, True)
    End Function

    Public Overloads Sub Show(CurrentUser As Consus_Common.User, Owner As Form)
        Open(Owner, CurrentUser, False)
    End Sub

    Public Overloads Function ShowDialog(CurrentUser As Consus_Common.User, Owner As Form) As DialogResult
        Return Open(Owner, CurrentUser, True)
    End Function
End Class
