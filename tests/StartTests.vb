''' <summary>GalleRen starts as a user starts it, and "Выход" ends it.</summary>
Public Class StartTests

    <Test()> Public Sub BannerLeadsToTheMainWindowAndExitEndsTheProgram()
        ' Runs the test executable under mono with no arguments from the startup folder, and
        ' redirects its standard output so the report lines it prints can be compared below.
        Dim start As New ProcessStartInfo("mono", "GalleRen.Tests.exe") With {.UseShellExecute = False, .RedirectStandardOutput = True, .WorkingDirectory = Application.StartupPath}
        Dim started As Date = Date.Now
        Dim driver As Process = Process.Start(start)
        ' ReadToEnd returns only once the child closes its output, and splitting on LF with empty
        ' entries removed drops the trailing newline.
        Dim seen As String() = driver.StandardOutput.ReadToEnd().Split(New Char() {ControlChars.Lf}, StringSplitOptions.RemoveEmptyEntries)
        Assert.That(driver.WaitForExit(10000), "the process ended")
        Assert.That(driver.ExitCode, Iz.EqualTo(0))
        Assert.That(seen, Iz.EqualTo({
            "banner: Информация, loading window inside: True",
            "banner page loaded, countdown running: True",
            "main window: GalleRen 2.6.1.2008, maximized, banner closed: True, menus: Поиск книг, Еще библиотеки, Скачать новинки, Мои загрузки, Дополнительно, О программе, Выход"}))
        ' The start time is taken before launch, so the elapsed time includes the banner's stay.
        Assert.That(Date.Now - started, Iz.GreaterThanOrEqualTo(TimeSpan.FromSeconds(30)), "the banner stays 30 s")
        ' A normal start and exit must leave no reg.txt beside the program.
        Assert.That(File.Exists(Path.Combine(Application.StartupPath, "reg.txt")), Iz.False)
    End Sub

End Class
