''' <summary>
''' Checks what Form1 shows against a controlled environment, both in-process and by launching the
''' built executable under Mono. The shared constructor runs before any test and creates the
''' Uninstall registry key. It also puts a shell script named systeminfo.exe first on PATH, so a
''' form that runs systeminfo gets a known report of numbered lines. Find locates controls by name
''' anywhere in the form's tree, and Lines builds the expected label text.
''' </summary>
Public Class Form1Tests
    Private Const UninstallRoot As String = "SOFTWARE\Microsoft\Windows\CurrentVersion\Uninstall\"
    ''' <summary>
    ''' Four levels up from the test output folder; used to locate the stubs folder.
    ''' </summary>
    Private Shared ReadOnly ProjectRoot As String = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", ".."))

    ' Makes the Uninstall key and puts a systeminfo.exe first on PATH that prints "line 0" to "line 25".
    Shared Sub New()
        Registry.LocalMachine.CreateSubKey(UninstallRoot).Close()
        Dim Folder = Path.Combine(Path.GetTempPath(), "high-info-tests")
        Directory.CreateDirectory(Folder)
        Dim Script = Path.Combine(Folder, "systeminfo.exe")
        File.WriteAllText(Script, "#!/bin/sh" & vbLf & "for i in $(seq 0 25); do echo ""line $i""; done" & vbLf)
        ' The script runs through its shebang line, and the kernel refuses to start it without the
        ' execute bit.
        Process.Start("chmod", "+x " & Script).WaitForExit()
        ' ":" is the Unix PATH separator; prepending makes this folder win over any other
        ' systeminfo.
        Environment.SetEnvironmentVariable("PATH", Folder & ":" & Environment.GetEnvironmentVariable("PATH"))
    End Sub

    Private Shared Function Find(Of T As Control)(Form As Form1, Name As String) As T
        ' Single throws on a missing or duplicated name, so the test fails instead of picking one
        ' control.
        Return DirectCast(Form.Controls.Find(Name, True).Single(), T)
    End Function

    Private Shared Function Lines(ParamArray Numbers As Integer()) As String
        Return String.Join(vbCrLf & vbCrLf, Numbers.Select(Function(i) "line " & i))
    End Function

    <Fact>
    Public Sub StartOpensTheMainWindow()
        ' Mono's windows carry no process id, so let the X server drop the other tests' closed forms first.
        Application.DoEvents()
        Dim Start As New ProcessStartInfo("mono", """" & Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "HighInfo.exe") & """") With {.UseShellExecute = False}
        ' The child's PATH is stubs first, then the script folder already prepended by the shared
        ' constructor, then the rest.
        Start.EnvironmentVariables("PATH") = Path.Combine(ProjectRoot, "stubs") & ":" & Environment.GetEnvironmentVariable("PATH")
        Using App = Process.Start(Start)
            Try
                ' --sync blocks until a visible "High Info" window exists; timeout ends the wait
                ' after 60 seconds with a nonzero exit code.
                Dim Search As New ProcessStartInfo("timeout", "60 xdotool search --sync --onlyvisible --name ""High Info""") With {.UseShellExecute = False, .RedirectStandardOutput = True}
                Using Xdotool = Process.Start(Search)
                    ' Reading all output before WaitForExit keeps a full pipe from stalling
                    ' xdotool.
                    Dim Windows = Xdotool.StandardOutput.ReadToEnd()
                    Xdotool.WaitForExit()
                    Assert.Equal(0, Xdotool.ExitCode)
                    Assert.NotEmpty(Windows.Trim())
                End Using
                Assert.False(App.HasExited)
            Finally
                ' Runs even when an assertion throws, so the launched app never outlives the test.
                If Not App.HasExited Then App.Kill()
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub ShowsReportLinesInOsAndOtherInfo()
        Using Form As New Form1
            Form.Show()
            Assert.Equal(Lines(2, 3, 4, 5, 6, 10, 18), Find(Of Label)(Form, "OS").Text)
            Assert.Equal(Lines(1, 23, 7, 9, 11, 13, 15), Find(Of Label)(Form, "Other").Text)
        End Using
    End Sub

    <Fact>
    Public Sub ListsInstalledSoftwareWithAnUninstallString()
        ' Test App C has no UninstallString and must be left out of the list.
        Dim Entries As New Dictionary(Of String, String) From {{"Test App A", """C:\a\uninstall.exe"" /x"}, {"Test App B", "apt-get remove b"}, {"Test App C", Nothing}}
        For Each Entry In Entries
            Using Key = Registry.LocalMachine.CreateSubKey(UninstallRoot & Entry.Key)
                Key.SetValue("DisplayName", Entry.Key)
                If Entry.Value IsNot Nothing Then Key.SetValue("UninstallString", Entry.Value)
            End Using
        Next

        Using Form As New Form1
            Form.Show()
            ' ToDictionary throws on duplicate display names; sub-item 1 holds the uninstall
            ' string.
            Dim Shown = Find(Of ListView)(Form, "Installed1").Items.Cast(Of ListViewItem)().ToDictionary(Function(Item) Item.Text, Function(Item) Item.SubItems(1).Text)
            ' The list drops the quotes, while GetInstalledApps below keeps the raw registry
            ' value.
            Assert.Equal("C:\a\uninstall.exe /x", Shown("Test App A"))
            Assert.Equal("apt-get remove b", Shown("Test App B"))
            Assert.False(Shown.ContainsKey("Test App C"))

            Dim Apps = Form.GetInstalledApps()
            Assert.Contains(Apps, Function(App) App.Name = "Test App A" AndAlso App.UnInstallPath = Entries("Test App A"))
            Assert.Contains(Apps, Function(App) App.Name = "Test App B" AndAlso App.UnInstallPath = Entries("Test App B"))
        End Using
    End Sub

    <Fact>
    Public Sub LinkLabelMeetsThePanelsRightEdge()
        Using Form As New Form1
            Form.Show()
            Assert.Equal(Find(Of Panel)(Form, "Container").Right, Find(Of Label)(Form, "Label1").Right)
        End Using
    End Sub
End Class
