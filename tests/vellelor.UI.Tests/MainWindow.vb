Imports vellelor
Imports Microsoft.VisualBasic.ApplicationServices
Imports System.Reflection

' Starts the main window as the program does (My.MyApplication.OnCreateMainForm) and works its controls as a
' user does; linked by the other 001 test projects.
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

    ' The item of that name in the main menu's drop-downs.
    Friend Function MenuItem(main As frmMain, name As String) As ToolStripItem
        Dim strip = main.DotNetBarManager1.Bars(0).Controls.OfType(Of MenuStrip)().Single()
        Return strip.Items.OfType(Of ToolStripMenuItem)().SelectMany(Function(m) m.DropDownItems.OfType(Of ToolStripItem)()).Single(Function(i) i.Name = name)
    End Function

    ' Raises one of a control's events through its On... method (OnClick, OnMouseDown, ...), as the control does.
    Friend Sub Raise(ctl As Control, onEvent As String, e As EventArgs)
        ctl.GetType().GetMethod(onEvent, BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, {e.GetType()}, Nothing).Invoke(ctl, {e})
    End Sub

    ' Raises a control's Click as a mouse click does (PanelEx buttons are not Buttons).
    Friend Sub Click(ctl As Control)
        Raise(ctl, "OnClick", EventArgs.Empty)
    End Sub
End Module
