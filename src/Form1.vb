' On load, the form runs systeminfo.exe hidden, captures its console output into TextBox1, and
' copies chosen lines of that output into the OS and Other controls. It then reads uninstall
' entries from the local machine registry through GetInstalledApps and lists those that have an
' uninstall command in Installed1. Finally it right-aligns Label1 with Container.
Imports Microsoft.Win32

Public Class Form1
    ''' <summary>
    ''' Gets a list of apps on an end users computer (does NOT include windows features or hotfixes)
    ''' </summary>
    Public Function GetInstalledApps() As List(Of AppInfo)
        'http://msdn.microsoft.com/en-us/library/windows/desktop/aa372105(v=vs.85).aspx
        Const UninstallRoot As String = "SOFTWARE\Microsoft\Windows\CurrentVersion\Uninstall\"
        Dim AppList As New List(Of AppInfo)

        ' Check for each app in the registry
        Using Root = Registry.LocalMachine.OpenSubKey(UninstallRoot)
            ' Each subkey is one entry; GetValue returns Nothing for a missing value, so Name or
            ' UnInstallPath may be Nothing.
            For Each item In Root.GetSubKeyNames
                ' Add the item to our list
                Using Entry = Root.OpenSubKey(item)
                    AppList.Add(New AppInfo With {.Name = Entry.GetValue("DisplayName"),
                                                    .UnInstallPath = Entry.GetValue("UninstallString")})
                End Using
            Next
        End Using

        Return AppList
    End Function
    ''' <summary>
    ''' A structure to hold each app entry information
    ''' </summary>
    Public Structure AppInfo
        Dim Name As String
        Dim UnInstallPath As String
        ''' <summary>
        ''' GetInstalledApps never assigns this field, so it keeps its default of Nothing.
        ''' </summary>
        Dim SilentUnInstallPath As String
    End Structure


    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Grab our system info
        Using SystemInfo As New Process
            With SystemInfo.StartInfo
                .FileName = "systeminfo.exe"
                .UseShellExecute = False
                .CreateNoWindow = True
                .RedirectStandardOutput = True
            End With

       
            ' ReadToEnd waits until systeminfo closes its output, so the whole report is captured
            ' before the process is disposed.
            SystemInfo.Start()
            Using stdOut As IO.StreamReader = SystemInfo.StandardOutput
                TextBox1.Text = stdOut.ReadToEnd()
            End Using
        End Using

        ' Lines are picked by fixed position and separated by blank lines; the highest index used
        ' is 23, so output shorter than 24 lines makes this indexing throw.
        OS.Text = TextBox1.Lines(2) & vbCrLf & vbCrLf & TextBox1.Lines(3) & vbCrLf & vbCrLf & TextBox1.Lines(4) & vbCrLf & vbCrLf & TextBox1.Lines(5) & vbCrLf & vbCrLf & TextBox1.Lines(6) & vbCrLf & vbCrLf & TextBox1.Lines(10) & vbCrLf & vbCrLf & TextBox1.Lines(18)
        Other.Text = TextBox1.Lines(1) & vbCrLf & vbCrLf & TextBox1.Lines(23) & vbCrLf & vbCrLf & TextBox1.Lines(7) & vbCrLf & vbCrLf & TextBox1.Lines(9) & vbCrLf & vbCrLf & TextBox1.Lines(11) & vbCrLf & vbCrLf & TextBox1.Lines(13) & vbCrLf & vbCrLf & TextBox1.Lines(15)

        For Each item In GetInstalledApps()
            If item.UnInstallPath IsNot Nothing Then
                Dim NewLvItem As New ListViewItem
                NewLvItem.Text = item.Name
                NewLvItem.SubItems.Add(item.UnInstallPath.Replace("""", ""))
                NewLvItem.SubItems.Add(item.SilentUnInstallPath)
                Installed1.Items.Add(NewLvItem)
            End If

        Next
        ' With Container at X=10 and width 300, and Label1 width 50, X becomes 260, which lines up
        ' the two right edges.
        Label1.Location = New Point(Container.Location.X + Container.Width - Label1.Width, Label1.Location.Y)
    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click
        Process.Start("http://cynevex.org/")
    End Sub
End Class
