Imports vellelor
Imports Microsoft.VisualBasic.ApplicationServices
Imports System.Reflection

' Starts the main window as the program does (My.MyApplication.OnCreateMainForm); linked by the other 001 test projects.
Friend Module MainWindow

    ' Makes and shows the main window; My.Forms keeps one default frmMain for each thread.
    Friend Function Start() As frmMain
        Dim app = vellelor.My.MyProject.Application
        Dim flags = BindingFlags.NonPublic Or BindingFlags.Instance
        GetType(WindowsFormsApplicationBase).GetMethod("OnCreateMainForm", flags).Invoke(app, Nothing)
        Dim main = CType(GetType(WindowsFormsApplicationBase).GetProperty("MainForm", flags).GetValue(app), frmMain)
        ' frmMain_Load ends the process while another program of the same name runs: here another
        ' test host of the same run. Waits until this one is alone.
        AddHandler main.HandleCreated, Sub(s, e)
                                           Dim name = Path.GetFileNameWithoutExtension(Process.GetCurrentProcess.MainModule.ModuleName)
                                           Dim until = Date.Now.AddMinutes(10)
                                           Do While Process.GetProcessesByName(name).Length > 1 AndAlso Date.Now < until
                                               Threading.Thread.Sleep(100)
                                           Loop
                                           If Process.GetProcessesByName(name).Length > 1 Then Throw New TimeoutException("another " & name & " still runs")
                                       End Sub
        main.Show()
        Application.DoEvents()
        Return main
    End Function
End Module
