''' <summary>
''' The program of this test assembly, which StartTests starts as a process of its own: it runs
''' GalleRen.exe on this thread, in a domain of its own as "mono GalleRen.exe" would, prints what the user sees
''' (the banner with its loading window, the banner page, then the main window) and, once the main
''' window is shown, clicks "Выход", which ends the process. Started with "update", it runs the
''' update window instead, as the menu opens it.
''' </summary>
Module StartDriver

    <STAThread()> Sub Main(ByVal args As String())
        If args.Length > 0 AndAlso args(0) = "update" Then
            ' "Обновление программы", its question answered Yes; the update ends the process.
            Ui.Answer(DialogResult.Yes)
            Application.Run(GalleRen.My.Forms.UpdateForm)
            Return
        End If
        Dim program As AppDomain = AppDomain.CreateDomain("GalleRen")
        program.DoCallBack(AddressOf Watch)
        program.ExecuteAssembly(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "GalleRen.exe"), args)
    End Sub

    ''' <summary>Runs in GalleRen's domain, before its entry point.</summary>
    Private Sub Watch()
        Dim seen As New List(Of String)
        Dim watch As New Timer With {.Interval = 50}
        AddHandler watch.Tick, Sub()
                                   Dim banner As GalleRen.banner = Application.OpenForms.OfType(Of GalleRen.banner)().FirstOrDefault()
                                   If banner IsNot Nothing Then
                                       Report(seen, "banner: " & banner.Text & ", loading window inside: " & banner.MdiChildren.OfType(Of GalleRen.frm_load)().Any())
                                       If banner.WebBrowser2.Visible Then Report(seen, "banner page loaded, countdown running: " & banner.Timer1.Enabled)
                                   End If
                                   Dim main As GalleRen.MainForm = Application.OpenForms.OfType(Of GalleRen.MainForm)().FirstOrDefault(Function(f) f.Visible)
                                   If main IsNot Nothing Then
                                       ' The window manager maximizes the window a moment after it shows.
                                       If main.Width < Screen.PrimaryScreen.WorkingArea.Width Then Return
                                       watch.Stop()
                                       Report(seen, "main window: " & main.Text & ", maximized, banner closed: " & (banner Is Nothing) & ", menus: " & _
                                              String.Join(", ", main.MenuStrip1.Items.Cast(Of ToolStripItem)().Select(Function(item) item.Text)))
                                       main.ЗакрытьGalleRenToolStripMenuItem.PerformClick()
                                   End If
                               End Sub
        watch.Start()
    End Sub

    Private Sub Report(ByVal seen As List(Of String), ByVal line As String)
        If seen.Contains(line) Then Return
        seen.Add(line)
        Console.WriteLine(line)
    End Sub

End Module
