''' <summary>Updates, the banner button, new books and the programs GalleRen starts.</summary>
Public Class UpdateTests
    Inherits FormsTest

    ''' <summary>
    ''' Calls Timer2's OnTick with empty arguments, so the tick handler runs at once on the test
    ''' thread instead of after the timer's interval.
    ''' </summary>
    Private Sub TickTimer2()
        Raise(Main.Timer2, "OnTick", EventArgs.Empty)
    End Sub

    <Test()> Public Sub NewerVersionIsOfferedAndTheBannerTextShown()
        ' Only one answer is queued: No declines the new-version question, and any further dialog
        ' would get Ui's default Cancel.
        Ui.Answer(DialogResult.No)
        TickTimer2()
        Assert.That(Ui.Said, Iz.EqualTo({"Загрузить обновления?|Доступна новая версия программы. Скачать?"}))
        Assert.That(Main.bannerBTN.Visible)
        Assert.That(Main.bannerBTN.Text, Iz.EqualTo("Новые книги каждую неделю: GalleRen в интернете"))
        ' After this tick Timer2 is disabled, and declining the offer opens no UpdateForm.
        Assert.That(Main.Timer2.Enabled, Iz.False)
        Assert.That(Application.OpenForms.OfType(Of GalleRen.UpdateForm)().Any(), Iz.False)
    End Sub

    <Test()> Public Sub BannerClickReadsItsLinkUpToTheDesktopsOpener()
        TickTimer2()
        Main.bannerBTN.PerformClick()
        Assert.That(Main.bannerBTN.Visible, Iz.False, "Mono has no opener here, so the click's Catch hides the banner")
    End Sub

    <Test()> Public Sub UpdateOfferDeclinedLeavesTheUpdateUnfinished()
        ' Yes accepts the new-version offer, and No declines the second question.
        Ui.Answer(DialogResult.Yes, DialogResult.No)
        TickTimer2()
        Dim update As GalleRen.UpdateForm = GalleRen.My.Forms.UpdateForm
        ' Said(1) is the second message box, and its text must equal the served update.ini bytes
        ' decoded as UTF-8.
        Assert.That(Ui.Said(1), Iz.EqualTo("Загрузить обновления?|" & Text.Encoding.UTF8.GetString(Served("http://updates.example/update.ini"))))
        Assert.That(update.Label1.Text, Iz.EqualTo("Обновление не завершено!"))
    End Sub

    <Test()> Public Sub UpdateThatCannotBeSavedSaysSo()
        Dim installer As String = Path.Combine(Folder, "gallerensetup.exe")
        File.Delete(installer)
        ' A directory at the installer's path makes saving the download fail. Finally removes it
        ' so later tests can write the file there.
        Directory.CreateDirectory(installer)
        Try
            ' The three answers go to the offer, the update.ini question and the error box.
            Ui.Answer(DialogResult.Yes, DialogResult.Yes, DialogResult.OK)
            TickTimer2()
            Dim update As GalleRen.UpdateForm = GalleRen.My.Forms.UpdateForm
            ' The error box comes after the tick has returned, so messages are pumped until three
            ' boxes are recorded.
            Ui.WaitUntil(Function() Ui.Said.Count = 3)
            Assert.That(Ui.Said(2), Does.StartWith("Ошибка!|"))
            Assert.That(update.Label1.Text, Iz.EqualTo("Обновление не завершено!"))
        Finally
            Directory.Delete(installer)
        End Try
    End Sub

    <Test()> Public Sub UpdateDownloadsAndStartsTheInstallerThenEnds()
        Dim installer As String = Path.Combine(Folder, "gallerensetup.exe")
        File.Delete(installer)
        ' The "update" argument makes the driver run the whole update in a separate process in
        ' Folder, and the process must exit within 30 s.
        Dim driver As Process = Process.Start(New ProcessStartInfo("mono", "GalleRen.Tests.exe update") With {.UseShellExecute = False, .WorkingDirectory = Folder})
        Assert.That(driver.WaitForExit(30000), "the program ended")
        Assert.That(driver.ExitCode, Iz.EqualTo(0))
        Assert.That(File.ReadAllBytes(installer), Iz.EqualTo(Served("http://updates.example/setup.exe")))
        ' The saved installer must have been started. Every running copy is then killed so none
        ' outlives the test.
        Ui.WaitUntil(Function() Running("gallerensetup.exe").Any())
        For Each id As Integer In Running("gallerensetup.exe")
            Process.GetProcessById(id).Kill()
        Next
    End Sub

    <Test()> Public Sub ViewersShippedBesideTheProgramStart()
        For Each viewer As ToolStripMenuItem In {Main.ЗапускWinDjViewToolStripMenuItem, Main.УстановитьHaaliReaderToolStripMenuItem}
            Dim program As String = If(viewer Is Main.ЗапускWinDjViewToolStripMenuItem, "WinDjView-0.5.exe", "HaaliReader.exe")
            viewer.PerformClick()
            Ui.WaitUntil(Function() Running(program).Any())
            For Each id As Integer In Running(program)
                Process.GetProcessById(id).Kill()
            Next
        Next
    End Sub

    <Test()> Public Sub WebAddressesGoToTheDesktopsOpener()
        For Each item As ToolStripMenuItem In {Main.GalleRenВИнтернетеToolStripMenuItem, Main.ПоискКнигВИнтернетеToolStripMenuItem1, Main.ЗапускToolStripMenuItem}
            ' Under Mono with no desktop opener, starting each web address throws Win32Exception.
            ' item.Text names the item that failed.
            Assert.Throws(Of ComponentModel.Win32Exception)(Sub() item.PerformClick(), item.Text)
        Next
    End Sub

End Class
