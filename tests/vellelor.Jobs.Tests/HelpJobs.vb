Imports vellelor

' Job 11: the Help and File menus.
Public Class HelpJobs
    Inherits JobTest

    <Fact>
    Public Sub AboutAndTheLinksOpenAndExitCloses()
        Using d As New Drive(Sub(f) CType(f, frmAbout).but_OK.PerformClick())
            Menu("mnu_About")
        End Using
        ' Off Windows the links go to xdg-open: here one that notes what it is given.
        Dim log = Photos & "opened"
        File.WriteAllText(Photos & "xdg-open", "#!/bin/sh" & vbLf & "echo ""$1"" >> '" & log & "'" & vbLf)
        Process.Start("chmod", "+x """ & Photos & "xdg-open""").WaitForExit()
        Dim searchPath = Environment.GetEnvironmentVariable("PATH")
        Environment.SetEnvironmentVariable("PATH", Photos & ":" & searchPath)
        Try
            For Each item In {"mnu_Website", "mnu_Donate", "mnu_Overview", "mnu_Feedback"}
                Menu(item)
            Next
            Dim until = Date.Now.AddSeconds(10)
            Do Until File.Exists(log) AndAlso File.ReadAllLines(log).Length = 4 OrElse Date.Now > until
                Threading.Thread.Sleep(50)
            Loop
        Finally
            Environment.SetEnvironmentVariable("PATH", searchPath)
        End Try
        ' Each link goes to its own process, so they come back in any order.
        Dim opened = File.ReadAllLines(log)
        Assert.Equal(2, opened.Where(Function(l) l = "http://www.shuttle-manager.example").Count())
        Assert.Contains(Path.Combine(Application.StartupPath, "Overview", "overview.htm"), opened)
        Assert.Contains(opened, Function(l) l.StartsWith("mailto:feedback@shuttle-manager.example?subject=Badminton"))
        Menu("mnu_exit")
        Assert.True(Main.IsDisposed OrElse Not Main.Visible)
    End Sub
End Class
