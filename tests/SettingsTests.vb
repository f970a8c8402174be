''' <summary>Proxy settings, About, registration and "Еще библиотеки".</summary>
Public Class SettingsTests
    Inherits FormsTest

    ''' <summary>
    ''' The lambda fills in the settings form and presses Save, which writes five lines to
    ''' OptionProxy.dat: host, port, checkbox state, login and password. The same values must come
    ''' back in a fresh settings form after a restart, and a later download must pass through the
    ''' proxy.
    ''' </summary>
    <Test()> Public Sub SavedProxySettingsComeBackAtTheNextStartAndDownloadsUseThem()
        Ui.Answer(New Action(Of Form)(Sub(form)
                                          Dim proxy As GalleRen.frmProxy = CType(form, GalleRen.frmProxy)
                                          proxy.TextBox1.Text = "127.0.0.1"
                                          proxy.TextBox2.Text = "8080"
                                          proxy.CheckBox1.Checked = True
                                          proxy.txtLogin.Text = "reader"
                                          proxy.txtPassword.Text = "secret"
                                          proxy.btnSave.PerformClick()
                                      End Sub))
        Main.НастройкаПроксиToolStripMenuItem.PerformClick()
        Assert.That(File.ReadAllLines(Path.Combine(Folder, "OptionProxy.dat")), Iz.EqualTo({"127.0.0.1", "8080", "True", "reader", "secret"}))

        ' Disposing the main window and clearing the settings instance mimics a restart; Timer2 is
        ' held back again as in SetUp.
        Main.Dispose()
        GalleRen.My.Forms.frmProxy = Nothing
        Main = GalleRen.My.Forms.MainForm
        Main.Timer2.Enabled = False
        Main.Show()
        ' Showing the new main window is enough to load the saved file into the new settings form.
        Dim settings As GalleRen.frmProxy = GalleRen.My.Forms.frmProxy
        Assert.That({settings.TextBox1.Text, settings.TextBox2.Text, settings.txtLogin.Text, settings.txtPassword.Text}, Iz.EqualTo({"127.0.0.1", "8080", "reader", "secret"}))
        Assert.That(settings.CheckBox1.Checked)

        ChooseSection("Химия")
        Dim saved As String = SavePath("Общая химия.rar")
        Ui.Answer(DialogResult.Yes, saved)
        ClickCell(Main.DataGridView1, 0, 3)
        Ui.WaitUntil(Function() Main.StatusLabel.Text = "Загрузка завершена!")
        Assert.That(Main.WebClient.ResponseHeaders("Via"), Does.Contain("stand-in-proxy"))
    End Sub

    ''' <summary>
    ''' The lambda captures the window's title and labels, then presses OK to close it.
    ''' </summary>
    <Test()> Public Sub AboutShowsTheProgramsNameAndVersion()
        Dim shown As String() = Nothing
        Ui.Answer(New Action(Of Form)(Sub(form)
                                          Dim about As GalleRen.AboutForm = CType(form, GalleRen.AboutForm)
                                          shown = {about.Text, about.LabelProductName.Text, about.LabelVersion.Text}
                                          about.OKButton.PerformClick()
                                      End Sub))
        Main.ОПрограммеToolStripMenuItem.PerformClick()
        Assert.That(shown, Iz.EqualTo({"О программе GalleRen", "GalleRen", "Версия 2.6.1.2008"}))
    End Sub

    ''' <summary>
    ''' The entered key is refused with the not-found message, and no reg.txt is written.
    ''' </summary>
    <Test()> Public Sub RegistrationKeyIsRefusedAndNoRegTxtIsWritten()
        Ui.Answer(New Action(Of Form)(Sub(form)
                                          Dim registration As GalleRen.regform = CType(form, GalleRen.regform)
                                          registration.txtKey.Text = "GR-2008 & 1"
                                          registration.btnRegister.PerformClick()
                                          registration.Close()
                                      End Sub), DialogResult.OK)
        Main.РегистрацияПрограммыToolStripMenuItem.PerformClick()
        Assert.That(Ui.Said, Iz.EqualTo({"Регистрация|Ключ не принят: Ключ не найден"}))
        Assert.That(File.Exists(Path.Combine(Folder, "reg.txt")), Iz.False)
    End Sub

    ''' <summary>
    ''' The main grid is hidden so that it does not cover the list. The list form is a child of the
    ''' main window, and its titles (column 2) appear in the listed order.
    ''' </summary>
    <Test()> Public Sub MoreLibrariesListsTheLibkoobBooks()
        ChooseSection("Химия")
        Main.ToolStripMenuItem1.PerformClick()
        Assert.That(Main.DataGridView1.Visible, Iz.False, "the main grid would cover the list")
        Dim libraries As GalleRen.frmNewLibKoob = GalleRen.My.Forms.frmNewLibKoob
        Assert.That(libraries.MdiParent, Iz.SameAs(Main))
        Assert.That(libraries.Text, Iz.EqualTo("Еще библиотеки"))
        Assert.That(libraries.DataGridView1.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(2).Value)),
                    Iz.EqualTo({"Белая гвардия", "Двенадцать стульев", "Тихий Дон", "Мастер и Маргарита"}))
    End Sub

End Class
