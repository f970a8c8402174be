<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.ПоискКнигToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ПоискКнигВИнтернетеToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ПоискКнигВИнтернетеToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.СкачатьНовинкиToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.btnShowDownloadForm = New System.Windows.Forms.ToolStripMenuItem
        Me.ДополнительноToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ПрограммаToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.НастройкаПроксиToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ЗапускWinDjViewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.УстановитьHaaliReaderToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ЗапускToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.СправкаToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ОПрограммеToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GalleRenВИнтернетеToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ОбновлениеToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.РегистрацияПрограммыToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ЗакрытьGalleRenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.WebClient = New System.Net.WebClient
        Me.SaveFile = New System.Windows.Forms.SaveFileDialog
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.СкачатьКнигуToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.СкопироватьВБуферToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ЭкспортСсылокToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ДобавитьВЗагрузкиToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripComboBox1 = New System.Windows.Forms.ToolStripComboBox
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.StatusLabel = New System.Windows.Forms.ToolStripLabel
        Me.ToolBar = New System.Windows.Forms.ToolStrip
        Me.Copy = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton
        Me.txtSearch = New System.Windows.Forms.ToolStripTextBox
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.StatusLabel2 = New System.Windows.Forms.ToolStripLabel
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton
        Me.bannerBTN = New System.Windows.Forms.Button
        Me.Column2 = New System.Windows.Forms.DataGridViewButtonColumn
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.НазваниеDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.РазмерDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataDataSetBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataDataSet = New GalleRen.dataDataSet
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar
        Me.Библеистика__религиозно_церковное_христианствоTableAdapter = New GalleRen.dataDataSetTableAdapters.Библеистика__религиозно_церковное_христианствоTableAdapter
        Me.БиологияTableAdapter = New GalleRen.dataDataSetTableAdapters.БиологияTableAdapter
        Me.Восточные_учения__эзотерика__теософия__оккультизм__каббалистикаTableAdapter = New GalleRen.dataDataSetTableAdapters.Восточные_учения__эзотерика__теософия__оккультизм__каббалистикаTableAdapter
        Me.Исторический_разделTableAdapter = New GalleRen.dataDataSetTableAdapters.Исторический_разделTableAdapter
        Me.Книги_издательства__Osprey_publishing___военная_тематика_TableAdapter = New GalleRen.dataDataSetTableAdapters.Книги_издательства__Osprey_publishing___военная_тематика_TableAdapter
        Me.Книги_издательства__Wiley_Publishing___Серия__Для_чайников__TableAdapter = New GalleRen.dataDataSetTableAdapters.Книги_издательства__Wiley_Publishing___Серия__Для_чайников__TableAdapter
        Me.Книги_по_военной_историиTableAdapter = New GalleRen.dataDataSetTableAdapters.Книги_по_военной_историиTableAdapter
        Me.Книги_по_медицине__здоровью__спортуTableAdapter = New GalleRen.dataDataSetTableAdapters.Книги_по_медицине__здоровью__спортуTableAdapter
        Me.Книги_по_философииTableAdapter = New GalleRen.dataDataSetTableAdapters.Книги_по_философииTableAdapter
        Me.Коллекция_книг__мехмат__и__хоумлаб_TableAdapter = New GalleRen.dataDataSetTableAdapters.Коллекция_книг__мехмат__и__хоумлаб_TableAdapter
        Me.Коллекция_книг_по_компьютерной_тематикеTableAdapter = New GalleRen.dataDataSetTableAdapters.Коллекция_книг_по_компьютерной_тематикеTableAdapter
        Me.ЛитературоведениеTableAdapter = New GalleRen.dataDataSetTableAdapters.ЛитературоведениеTableAdapter
        Me.Политология__ПолитикаTableAdapter = New GalleRen.dataDataSetTableAdapters.Политология__ПолитикаTableAdapter
        Me.Психология_и_ПсихотерапияTableAdapter = New GalleRen.dataDataSetTableAdapters.Психология_и_ПсихотерапияTableAdapter
        Me.Разнообразная_техническая_лит_раTableAdapter = New GalleRen.dataDataSetTableAdapters.Разнообразная_техническая_лит_раTableAdapter
        Me.Социологический_разделTableAdapter = New GalleRen.dataDataSetTableAdapters.Социологический_разделTableAdapter
        Me.Статьи__доклады__тезисы_по_философским_наукамTableAdapter = New GalleRen.dataDataSetTableAdapters.Статьи__доклады__тезисы_по_философским_наукамTableAdapter
        Me.Строительство_и_проектированиеTableAdapter = New GalleRen.dataDataSetTableAdapters.Строительство_и_проектированиеTableAdapter
        Me.Теоретическое_ЕстествознаниеTableAdapter = New GalleRen.dataDataSetTableAdapters.Теоретическое_ЕстествознаниеTableAdapter
        Me.Учебники__ХрестоматииTableAdapter = New GalleRen.dataDataSetTableAdapters.Учебники__ХрестоматииTableAdapter
        Me.ФилателияTableAdapter = New GalleRen.dataDataSetTableAdapters.ФилателияTableAdapter
        Me.Экономическая_теорияTableAdapter = New GalleRen.dataDataSetTableAdapters.Экономическая_теорияTableAdapter
        Me.Электротехника__РЭА_TableAdapter = New GalleRen.dataDataSetTableAdapters.Электротехника__РЭА_TableAdapter
        Me.Энциклопедии__словари__справочникиTableAdapter = New GalleRen.dataDataSetTableAdapters.Энциклопедии__словари__справочникиTableAdapter
        Me.ЯзыкиTableAdapter = New GalleRen.dataDataSetTableAdapters.ЯзыкиTableAdapter
        Me.ХимияTableAdapter = New GalleRen.dataDataSetTableAdapters.ХимияTableAdapter
        Me.Диссертации__авторефераты_по_философским_наукамTableAdapter = New GalleRen.dataDataSetTableAdapters.Диссертации__авторефераты_по_философским_наукамTableAdapter
        Me.ЮриспруденцияTableAdapter = New GalleRen.dataDataSetTableAdapters.ЮриспруденцияTableAdapter
        Me.Электронная_библиотека_фантастикиTableAdapter = New GalleRen.dataDataSetTableAdapters.Электронная_библиотека_фантастикиTableAdapter
        Me.Электронная_библиотека_фэнтезиTableAdapter = New GalleRen.dataDataSetTableAdapters.Электронная_библиотека_фэнтезиTableAdapter
        Me.Дополнительно_книгиTableAdapter = New GalleRen.dataDataSetTableAdapters.Дополнительно_книгиTableAdapter
        Me.MenuStrip1.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.ToolBar.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataDataSetBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ПоискКнигToolStripMenuItem, Me.ToolStripMenuItem1, Me.СкачатьНовинкиToolStripMenuItem, Me.btnShowDownloadForm, Me.ДополнительноToolStripMenuItem, Me.СправкаToolStripMenuItem, Me.ЗакрытьGalleRenToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(692, 24)
        Me.MenuStrip1.TabIndex = 3
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ПоискКнигToolStripMenuItem
        '
        Me.ПоискКнигToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ПоискКнигВИнтернетеToolStripMenuItem, Me.ПоискКнигВИнтернетеToolStripMenuItem1})
        Me.ПоискКнигToolStripMenuItem.Image = My.Resources.Resources.poiskbookr2
        Me.ПоискКнигToolStripMenuItem.Name = "ПоискКнигToolStripMenuItem"
        Me.ПоискКнигToolStripMenuItem.Size = New System.Drawing.Size(89, 20)
        Me.ПоискКнигToolStripMenuItem.Text = "Поиск книг"
        '
        'ПоискКнигВИнтернетеToolStripMenuItem
        '
        Me.ПоискКнигВИнтернетеToolStripMenuItem.Image = My.Resources.Resources.search
        Me.ПоискКнигВИнтернетеToolStripMenuItem.Name = "ПоискКнигВИнтернетеToolStripMenuItem"
        Me.ПоискКнигВИнтернетеToolStripMenuItem.Size = New System.Drawing.Size(203, 22)
        Me.ПоискКнигВИнтернетеToolStripMenuItem.Text = "По всем разделам"
        '
        'ПоискКнигВИнтернетеToolStripMenuItem1
        '
        Me.ПоискКнигВИнтернетеToolStripMenuItem1.Image = My.Resources.Resources.search
        Me.ПоискКнигВИнтернетеToolStripMenuItem1.Name = "ПоискКнигВИнтернетеToolStripMenuItem1"
        Me.ПоискКнигВИнтернетеToolStripMenuItem1.Size = New System.Drawing.Size(203, 22)
        Me.ПоискКнигВИнтернетеToolStripMenuItem1.Text = "Поиск книг в интернете"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Image = My.Resources.Resources.MC__WebService
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(117, 20)
        Me.ToolStripMenuItem1.Text = "Еще библиотеки"
        '
        'СкачатьНовинкиToolStripMenuItem
        '
        Me.СкачатьНовинкиToolStripMenuItem.Image = My.Resources.Resources.REFBAR
        Me.СкачатьНовинкиToolStripMenuItem.Name = "СкачатьНовинкиToolStripMenuItem"
        Me.СкачатьНовинкиToolStripMenuItem.Size = New System.Drawing.Size(122, 20)
        Me.СкачатьНовинкиToolStripMenuItem.Text = "Скачать новинки"
        '
        'btnShowDownloadForm
        '
        Me.btnShowDownloadForm.Image = My.Resources.Resources.Internet_Connections_1
        Me.btnShowDownloadForm.Name = "btnShowDownloadForm"
        Me.btnShowDownloadForm.Size = New System.Drawing.Size(101, 20)
        Me.btnShowDownloadForm.Text = "Мои загрузки"
        '
        'ДополнительноToolStripMenuItem
        '
        Me.ДополнительноToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ПрограммаToolStripMenuItem, Me.ЗапускWinDjViewToolStripMenuItem, Me.УстановитьHaaliReaderToolStripMenuItem, Me.ЗапускToolStripMenuItem})
        Me.ДополнительноToolStripMenuItem.Name = "ДополнительноToolStripMenuItem"
        Me.ДополнительноToolStripMenuItem.Size = New System.Drawing.Size(99, 20)
        Me.ДополнительноToolStripMenuItem.Text = "Дополнительно"
        '
        'ПрограммаToolStripMenuItem
        '
        Me.ПрограммаToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.НастройкаПроксиToolStripMenuItem})
        Me.ПрограммаToolStripMenuItem.Image = My.Resources.Resources.proxy
        Me.ПрограммаToolStripMenuItem.Name = "ПрограммаToolStripMenuItem"
        Me.ПрограммаToolStripMenuItem.Size = New System.Drawing.Size(190, 22)
        Me.ПрограммаToolStripMenuItem.Text = "Настройки"
        '
        'НастройкаПроксиToolStripMenuItem
        '
        Me.НастройкаПроксиToolStripMenuItem.Image = My.Resources.Resources.Web1
        Me.НастройкаПроксиToolStripMenuItem.Name = "НастройкаПроксиToolStripMenuItem"
        Me.НастройкаПроксиToolStripMenuItem.Size = New System.Drawing.Size(220, 22)
        Me.НастройкаПроксиToolStripMenuItem.Text = "Настройка прокси сервера"
        '
        'ЗапускWinDjViewToolStripMenuItem
        '
        Me.ЗапускWinDjViewToolStripMenuItem.Image = My.Resources.Resources.windj_18
        Me.ЗапускWinDjViewToolStripMenuItem.Name = "ЗапускWinDjViewToolStripMenuItem"
        Me.ЗапускWinDjViewToolStripMenuItem.Size = New System.Drawing.Size(190, 22)
        Me.ЗапускWinDjViewToolStripMenuItem.Text = "Запуск WinDjView"
        '
        'УстановитьHaaliReaderToolStripMenuItem
        '
        Me.УстановитьHaaliReaderToolStripMenuItem.Image = CType(resources.GetObject("УстановитьHaaliReaderToolStripMenuItem.Image"), System.Drawing.Image)
        Me.УстановитьHaaliReaderToolStripMenuItem.Name = "УстановитьHaaliReaderToolStripMenuItem"
        Me.УстановитьHaaliReaderToolStripMenuItem.Size = New System.Drawing.Size(190, 22)
        Me.УстановитьHaaliReaderToolStripMenuItem.Text = "Запуск Haali Reader"
        '
        'ЗапускToolStripMenuItem
        '
        Me.ЗапускToolStripMenuItem.Image = My.Resources.Resources.stduv
        Me.ЗапускToolStripMenuItem.Name = "ЗапускToolStripMenuItem"
        Me.ЗапускToolStripMenuItem.Size = New System.Drawing.Size(190, 22)
        Me.ЗапускToolStripMenuItem.Text = "Скачать STDUViewer"
        Me.ЗапускToolStripMenuItem.ToolTipText = "Бесплатная программа для просмотра DjVu, PDF и TIFF файлов."
        '
        'СправкаToolStripMenuItem
        '
        Me.СправкаToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ОПрограммеToolStripMenuItem, Me.GalleRenВИнтернетеToolStripMenuItem, Me.ОбновлениеToolStripMenuItem, Me.РегистрацияПрограммыToolStripMenuItem})
        Me.СправкаToolStripMenuItem.Name = "СправкаToolStripMenuItem"
        Me.СправкаToolStripMenuItem.Size = New System.Drawing.Size(86, 20)
        Me.СправкаToolStripMenuItem.Text = "О программе"
        '
        'ОПрограммеToolStripMenuItem
        '
        Me.ОПрограммеToolStripMenuItem.Image = My.Resources.Resources.infoBubble
        Me.ОПрограммеToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Fuchsia
        Me.ОПрограммеToolStripMenuItem.Name = "ОПрограммеToolStripMenuItem"
        Me.ОПрограммеToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
        Me.ОПрограммеToolStripMenuItem.Text = "О программе"
        '
        'GalleRenВИнтернетеToolStripMenuItem
        '
        Me.GalleRenВИнтернетеToolStripMenuItem.Image = CType(resources.GetObject("GalleRenВИнтернетеToolStripMenuItem.Image"), System.Drawing.Image)
        Me.GalleRenВИнтернетеToolStripMenuItem.Name = "GalleRenВИнтернетеToolStripMenuItem"
        Me.GalleRenВИнтернетеToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
        Me.GalleRenВИнтернетеToolStripMenuItem.Text = "GalleRen в интернете"
        '
        'ОбновлениеToolStripMenuItem
        '
        Me.ОбновлениеToolStripMenuItem.Image = My.Resources.Resources.Go
        Me.ОбновлениеToolStripMenuItem.Name = "ОбновлениеToolStripMenuItem"
        Me.ОбновлениеToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
        Me.ОбновлениеToolStripMenuItem.Text = "Обновление программы"
        '
        'РегистрацияПрограммыToolStripMenuItem
        '
        Me.РегистрацияПрограммыToolStripMenuItem.Image = My.Resources.Resources.icovvv
        Me.РегистрацияПрограммыToolStripMenuItem.Name = "РегистрацияПрограммыToolStripMenuItem"
        Me.РегистрацияПрограммыToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
        Me.РегистрацияПрограммыToolStripMenuItem.Text = "Регистрация программы"
        '
        'ЗакрытьGalleRenToolStripMenuItem
        '
        Me.ЗакрытьGalleRenToolStripMenuItem.Image = My.Resources.Resources.exit2
        Me.ЗакрытьGalleRenToolStripMenuItem.Name = "ЗакрытьGalleRenToolStripMenuItem"
        Me.ЗакрытьGalleRenToolStripMenuItem.Size = New System.Drawing.Size(68, 20)
        Me.ЗакрытьGalleRenToolStripMenuItem.Text = "Выход"
        '
        'WebClient
        '
        Me.WebClient.BaseAddress = ""
        Me.WebClient.CachePolicy = Nothing
        Me.WebClient.Encoding = CType(resources.GetObject("WebClient.Encoding"), System.Text.Encoding)
        Me.WebClient.Headers = CType(resources.GetObject("WebClient.Headers"), System.Net.WebHeaderCollection)
        Me.WebClient.Proxy = Nothing
        Me.WebClient.QueryString = CType(resources.GetObject("WebClient.QueryString"), System.Collections.Specialized.NameValueCollection)
        Me.WebClient.UseDefaultCredentials = True
        '
        'SaveFile
        '
        Me.SaveFile.Filter = "Архив RAR|*.rar"
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        '
        'Timer2
        '
        Me.Timer2.Enabled = True
        Me.Timer2.Interval = 60000
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.СкачатьКнигуToolStripMenuItem, Me.СкопироватьВБуферToolStripMenuItem, Me.ЭкспортСсылокToolStripMenuItem, Me.ДобавитьВЗагрузкиToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(195, 92)
        '
        'СкачатьКнигуToolStripMenuItem
        '
        Me.СкачатьКнигуToolStripMenuItem.Image = My.Resources.Resources.saveHS
        Me.СкачатьКнигуToolStripMenuItem.Name = "СкачатьКнигуToolStripMenuItem"
        Me.СкачатьКнигуToolStripMenuItem.Size = New System.Drawing.Size(194, 22)
        Me.СкачатьКнигуToolStripMenuItem.Text = "Скачать книгу"
        '
        'СкопироватьВБуферToolStripMenuItem
        '
        Me.СкопироватьВБуферToolStripMenuItem.Image = My.Resources.Resources.copycc
        Me.СкопироватьВБуферToolStripMenuItem.Name = "СкопироватьВБуферToolStripMenuItem"
        Me.СкопироватьВБуферToolStripMenuItem.Size = New System.Drawing.Size(194, 22)
        Me.СкопироватьВБуферToolStripMenuItem.Text = "Скопировать в буфер"
        '
        'ЭкспортСсылокToolStripMenuItem
        '
        Me.ЭкспортСсылокToolStripMenuItem.Image = My.Resources.Resources.mc__winapp
        Me.ЭкспортСсылокToolStripMenuItem.Name = "ЭкспортСсылокToolStripMenuItem"
        Me.ЭкспортСсылокToolStripMenuItem.Size = New System.Drawing.Size(194, 22)
        Me.ЭкспортСсылокToolStripMenuItem.Text = "Извлечь ссылки"
        '
        'ДобавитьВЗагрузкиToolStripMenuItem
        '
        Me.ДобавитьВЗагрузкиToolStripMenuItem.Image = My.Resources.Resources.Internet_Connections_1
        Me.ДобавитьВЗагрузкиToolStripMenuItem.Name = "ДобавитьВЗагрузкиToolStripMenuItem"
        Me.ДобавитьВЗагрузкиToolStripMenuItem.Size = New System.Drawing.Size(194, 22)
        Me.ДобавитьВЗагрузкиToolStripMenuItem.Text = "Добавить в загрузки"
        '
        'ToolStripComboBox1
        '
        Me.ToolStripComboBox1.AutoCompleteCustomSource.AddRange(New String() {"Книги издательства Osprey publishing (военная тематика)", "Книги издательства Wiley Publishing (Серия для чайников)", "Книги по военной истории", "Коллекция книг мехмат и хоумлаб", "Разнообразная техническая лит-ра", "Филателия"})
        Me.ToolStripComboBox1.DropDownHeight = 600
        Me.ToolStripComboBox1.DropDownWidth = 380
        Me.ToolStripComboBox1.IntegralHeight = False
        Me.ToolStripComboBox1.Items.AddRange(New Object() {"Библеистика, религиозно-церковное христианство", "Биология", "Восточные учения, эзотерика, теософия, оккультизм, каббалистика", "Диссертации, авторефераты по философским наукам", "Дополнительно книги", "Исторический раздел", "Книги издательства Osprey publishing (военная тематика)", "Книги издательства Wiley Publishing (Серия Для чайников)", "Книги по военной истории", "Книги по медицине, здоровью, спорту", "Книги по философии", "Коллекция книг мехмат и хоумлаб", "Коллекция книг по компьютерной тематике", "Литературоведение", "Политология, Политика", "Психология и Психотерапия", "Разнообразная техническая лит-ра", "Социологический раздел", "Статьи, доклады, тезисы по философским наукам", "Строительство и проектирование", "Теоретическое Естествознание", "Учебники, Хрестоматии", "Филателия", "Химия", "Экономическая теория", "Электронная библиотека фантастики", "Электронная библиотека фентези", "Электротехника (РЭА)", "Энциклопедии, словари, справочники", "Юриспруденция", "Языки"})
        Me.ToolStripComboBox1.Name = "ToolStripComboBox1"
        Me.ToolStripComboBox1.Size = New System.Drawing.Size(350, 25)
        Me.ToolStripComboBox1.Sorted = True
        Me.ToolStripComboBox1.Text = "Выберите раздел..."
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'StatusLabel
        '
        Me.StatusLabel.Name = "StatusLabel"
        Me.StatusLabel.Size = New System.Drawing.Size(0, 22)
        '
        'ToolBar
        '
        Me.ToolBar.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripComboBox1, Me.ToolStripSeparator1, Me.Copy, Me.ToolStripButton3, Me.ToolStripButton1, Me.StatusLabel})
        Me.ToolBar.Location = New System.Drawing.Point(0, 24)
        Me.ToolBar.Name = "ToolBar"
        Me.ToolBar.Size = New System.Drawing.Size(692, 25)
        Me.ToolBar.TabIndex = 5
        Me.ToolBar.Text = "ToolStrip1"
        '
        'Copy
        '
        Me.Copy.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Copy.Image = My.Resources.Resources.copycc
        Me.Copy.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Copy.Name = "Copy"
        Me.Copy.Size = New System.Drawing.Size(23, 22)
        Me.Copy.Text = "ToolStripButton3"
        Me.Copy.ToolTipText = "Скопировать в буфер"
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton3.Image = My.Resources.Resources.mc__winapp
        Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton3.Text = "btnExport"
        Me.ToolStripButton3.ToolTipText = "Сохранить список ссылок раздела в текстовый файл"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.Image = My.Resources.Resources.exit2
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton1.Visible = False
        '
        'txtSearch
        '
        Me.txtSearch.Name = "txtSearch"
        Me.txtSearch.Size = New System.Drawing.Size(350, 25)
        Me.txtSearch.Text = "Поиск по выбранному разделу..."
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'StatusLabel2
        '
        Me.StatusLabel2.Name = "StatusLabel2"
        Me.StatusLabel2.Size = New System.Drawing.Size(81, 22)
        Me.StatusLabel2.Text = "ToolStripLabel1"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.txtSearch, Me.ToolStripSeparator2, Me.ToolStripButton2, Me.StatusLabel2})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 49)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(692, 25)
        Me.ToolStrip1.TabIndex = 8
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton2.Image = My.Resources.Resources.search
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton2.Text = "Найти"
        Me.ToolStripButton2.ToolTipText = "Найти в данном разделе"
        '
        'bannerBTN
        '
        Me.bannerBTN.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.bannerBTN.Location = New System.Drawing.Point(0, 420)
        Me.bannerBTN.Name = "bannerBTN"
        Me.bannerBTN.Size = New System.Drawing.Size(692, 23)
        Me.bannerBTN.TabIndex = 10
        Me.bannerBTN.UseVisualStyleBackColor = True
        Me.bannerBTN.Visible = False
        '
        'Column2
        '
        Me.Column2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.Column2.HeaderText = "Скачать"
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        Me.Column2.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column2.Text = "Скачать"
        Me.Column2.ToolTipText = "Скачать"
        Me.Column2.UseColumnTextForButtonValue = True
        Me.Column2.Width = 55
        '
        'Column1
        '
        Me.Column1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Column1.DataPropertyName = "Данные"
        Me.Column1.HeaderText = "Данные"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column1.Visible = False
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToResizeColumns = False
        Me.DataGridView1.AllowUserToResizeRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.НазваниеDataGridViewTextBoxColumn, Me.РазмерDataGridViewTextBoxColumn, Me.Column2})
        Me.DataGridView1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.DataGridView1.DataSource = Me.DataDataSetBindingSource
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.Location = New System.Drawing.Point(0, 74)
        Me.DataGridView1.MultiSelect = False
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.Size = New System.Drawing.Size(692, 346)
        Me.DataGridView1.TabIndex = 11
        Me.DataGridView1.Visible = False
        '
        'НазваниеDataGridViewTextBoxColumn
        '
        Me.НазваниеDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.НазваниеDataGridViewTextBoxColumn.DataPropertyName = "Название"
        Me.НазваниеDataGridViewTextBoxColumn.HeaderText = "Название"
        Me.НазваниеDataGridViewTextBoxColumn.Name = "НазваниеDataGridViewTextBoxColumn"
        Me.НазваниеDataGridViewTextBoxColumn.ReadOnly = True
        Me.НазваниеDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'РазмерDataGridViewTextBoxColumn
        '
        Me.РазмерDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.РазмерDataGridViewTextBoxColumn.DataPropertyName = "Размер"
        Me.РазмерDataGridViewTextBoxColumn.HeaderText = "Размер"
        Me.РазмерDataGridViewTextBoxColumn.Name = "РазмерDataGridViewTextBoxColumn"
        Me.РазмерDataGridViewTextBoxColumn.ReadOnly = True
        Me.РазмерDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.РазмерDataGridViewTextBoxColumn.Width = 53
        '
        'DataDataSetBindingSource
        '
        Me.DataDataSetBindingSource.AllowNew = False
        Me.DataDataSetBindingSource.DataMember = "Дополнительно книги"
        Me.DataDataSetBindingSource.DataSource = Me.DataDataSet
        '
        'DataDataSet
        '
        Me.DataDataSet.DataSetName = "dataDataSet"
        Me.DataDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ProgressBar1.Location = New System.Drawing.Point(0, 406)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(692, 14)
        Me.ProgressBar1.TabIndex = 13
        Me.ProgressBar1.Visible = False
        '
        'Библеистика__религиозно_церковное_христианствоTableAdapter
        '
        Me.Библеистика__религиозно_церковное_христианствоTableAdapter.ClearBeforeFill = True
        '
        'БиологияTableAdapter
        '
        Me.БиологияTableAdapter.ClearBeforeFill = True
        '
        'Восточные_учения__эзотерика__теософия__оккультизм__каббалистикаTableAdapter
        '
        Me.Восточные_учения__эзотерика__теософия__оккультизм__каббалистикаTableAdapter.ClearBeforeFill = True
        '
        'Исторический_разделTableAdapter
        '
        Me.Исторический_разделTableAdapter.ClearBeforeFill = True
        '
        'Книги_издательства__Osprey_publishing___военная_тематика_TableAdapter
        '
        Me.Книги_издательства__Osprey_publishing___военная_тематика_TableAdapter.ClearBeforeFill = True
        '
        'Книги_издательства__Wiley_Publishing___Серия__Для_чайников__TableAdapter
        '
        Me.Книги_издательства__Wiley_Publishing___Серия__Для_чайников__TableAdapter.ClearBeforeFill = True
        '
        'Книги_по_военной_историиTableAdapter
        '
        Me.Книги_по_военной_историиTableAdapter.ClearBeforeFill = True
        '
        'Книги_по_медицине__здоровью__спортуTableAdapter
        '
        Me.Книги_по_медицине__здоровью__спортуTableAdapter.ClearBeforeFill = True
        '
        'Книги_по_философииTableAdapter
        '
        Me.Книги_по_философииTableAdapter.ClearBeforeFill = True
        '
        'Коллекция_книг__мехмат__и__хоумлаб_TableAdapter
        '
        Me.Коллекция_книг__мехмат__и__хоумлаб_TableAdapter.ClearBeforeFill = True
        '
        'Коллекция_книг_по_компьютерной_тематикеTableAdapter
        '
        Me.Коллекция_книг_по_компьютерной_тематикеTableAdapter.ClearBeforeFill = True
        '
        'ЛитературоведениеTableAdapter
        '
        Me.ЛитературоведениеTableAdapter.ClearBeforeFill = True
        '
        'Политология__ПолитикаTableAdapter
        '
        Me.Политология__ПолитикаTableAdapter.ClearBeforeFill = True
        '
        'Психология_и_ПсихотерапияTableAdapter
        '
        Me.Психология_и_ПсихотерапияTableAdapter.ClearBeforeFill = True
        '
        'Разнообразная_техническая_лит_раTableAdapter
        '
        Me.Разнообразная_техническая_лит_раTableAdapter.ClearBeforeFill = True
        '
        'Социологический_разделTableAdapter
        '
        Me.Социологический_разделTableAdapter.ClearBeforeFill = True
        '
        'Статьи__доклады__тезисы_по_философским_наукамTableAdapter
        '
        Me.Статьи__доклады__тезисы_по_философским_наукамTableAdapter.ClearBeforeFill = True
        '
        'Строительство_и_проектированиеTableAdapter
        '
        Me.Строительство_и_проектированиеTableAdapter.ClearBeforeFill = True
        '
        'Теоретическое_ЕстествознаниеTableAdapter
        '
        Me.Теоретическое_ЕстествознаниеTableAdapter.ClearBeforeFill = True
        '
        'Учебники__ХрестоматииTableAdapter
        '
        Me.Учебники__ХрестоматииTableAdapter.ClearBeforeFill = True
        '
        'ФилателияTableAdapter
        '
        Me.ФилателияTableAdapter.ClearBeforeFill = True
        '
        'Экономическая_теорияTableAdapter
        '
        Me.Экономическая_теорияTableAdapter.ClearBeforeFill = True
        '
        'Электротехника__РЭА_TableAdapter
        '
        Me.Электротехника__РЭА_TableAdapter.ClearBeforeFill = True
        '
        'Энциклопедии__словари__справочникиTableAdapter
        '
        Me.Энциклопедии__словари__справочникиTableAdapter.ClearBeforeFill = True
        '
        'ЯзыкиTableAdapter
        '
        Me.ЯзыкиTableAdapter.ClearBeforeFill = True
        '
        'ХимияTableAdapter
        '
        Me.ХимияTableAdapter.ClearBeforeFill = True
        '
        'Диссертации__авторефераты_по_философским_наукамTableAdapter
        '
        Me.Диссертации__авторефераты_по_философским_наукамTableAdapter.ClearBeforeFill = True
        '
        'ЮриспруденцияTableAdapter
        '
        Me.ЮриспруденцияTableAdapter.ClearBeforeFill = True
        '
        'Электронная_библиотека_фантастикиTableAdapter
        '
        Me.Электронная_библиотека_фантастикиTableAdapter.ClearBeforeFill = True
        '
        'Электронная_библиотека_фэнтезиTableAdapter
        '
        Me.Электронная_библиотека_фэнтезиTableAdapter.ClearBeforeFill = True
        '
        'Дополнительно_книгиTableAdapter
        '
        Me.Дополнительно_книгиTableAdapter.ClearBeforeFill = True
        '
        'MainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(692, 443)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.bannerBTN)
        Me.Controls.Add(Me.ToolBar)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "MainForm"
        Me.Text = "GalleRen 2.6.1.2008"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ToolBar.ResumeLayout(False)
        Me.ToolBar.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataDataSetBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents WebClient As System.Net.WebClient
    Friend WithEvents SaveFile As System.Windows.Forms.SaveFileDialog
    Friend WithEvents DataDataSetBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataDataSet As GalleRen.dataDataSet
    Friend WithEvents Библеистика__религиозно_церковное_христианствоTableAdapter As GalleRen.dataDataSetTableAdapters.Библеистика__религиозно_церковное_христианствоTableAdapter
    Friend WithEvents БиологияTableAdapter As GalleRen.dataDataSetTableAdapters.БиологияTableAdapter
    Friend WithEvents Восточные_учения__эзотерика__теософия__оккультизм__каббалистикаTableAdapter As GalleRen.dataDataSetTableAdapters.Восточные_учения__эзотерика__теософия__оккультизм__каббалистикаTableAdapter
    Friend WithEvents Исторический_разделTableAdapter As GalleRen.dataDataSetTableAdapters.Исторический_разделTableAdapter
    Friend WithEvents Книги_издательства__Osprey_publishing___военная_тематика_TableAdapter As GalleRen.dataDataSetTableAdapters.Книги_издательства__Osprey_publishing___военная_тематика_TableAdapter
    Friend WithEvents Книги_издательства__Wiley_Publishing___Серия__Для_чайников__TableAdapter As GalleRen.dataDataSetTableAdapters.Книги_издательства__Wiley_Publishing___Серия__Для_чайников__TableAdapter
    Friend WithEvents Книги_по_военной_историиTableAdapter As GalleRen.dataDataSetTableAdapters.Книги_по_военной_историиTableAdapter
    Friend WithEvents Книги_по_медицине__здоровью__спортуTableAdapter As GalleRen.dataDataSetTableAdapters.Книги_по_медицине__здоровью__спортуTableAdapter
    Friend WithEvents Книги_по_философииTableAdapter As GalleRen.dataDataSetTableAdapters.Книги_по_философииTableAdapter
    Friend WithEvents Коллекция_книг__мехмат__и__хоумлаб_TableAdapter As GalleRen.dataDataSetTableAdapters.Коллекция_книг__мехмат__и__хоумлаб_TableAdapter
    Friend WithEvents Коллекция_книг_по_компьютерной_тематикеTableAdapter As GalleRen.dataDataSetTableAdapters.Коллекция_книг_по_компьютерной_тематикеTableAdapter
    Friend WithEvents ЛитературоведениеTableAdapter As GalleRen.dataDataSetTableAdapters.ЛитературоведениеTableAdapter
    Friend WithEvents Политология__ПолитикаTableAdapter As GalleRen.dataDataSetTableAdapters.Политология__ПолитикаTableAdapter
    Friend WithEvents Психология_и_ПсихотерапияTableAdapter As GalleRen.dataDataSetTableAdapters.Психология_и_ПсихотерапияTableAdapter
    Friend WithEvents Разнообразная_техническая_лит_раTableAdapter As GalleRen.dataDataSetTableAdapters.Разнообразная_техническая_лит_раTableAdapter
    Friend WithEvents Социологический_разделTableAdapter As GalleRen.dataDataSetTableAdapters.Социологический_разделTableAdapter
    Friend WithEvents Статьи__доклады__тезисы_по_философским_наукамTableAdapter As GalleRen.dataDataSetTableAdapters.Статьи__доклады__тезисы_по_философским_наукамTableAdapter
    Friend WithEvents Строительство_и_проектированиеTableAdapter As GalleRen.dataDataSetTableAdapters.Строительство_и_проектированиеTableAdapter
    Friend WithEvents Теоретическое_ЕстествознаниеTableAdapter As GalleRen.dataDataSetTableAdapters.Теоретическое_ЕстествознаниеTableAdapter
    Friend WithEvents Учебники__ХрестоматииTableAdapter As GalleRen.dataDataSetTableAdapters.Учебники__ХрестоматииTableAdapter
    Friend WithEvents ФилателияTableAdapter As GalleRen.dataDataSetTableAdapters.ФилателияTableAdapter
    Friend WithEvents Экономическая_теорияTableAdapter As GalleRen.dataDataSetTableAdapters.Экономическая_теорияTableAdapter
    Friend WithEvents Электротехника__РЭА_TableAdapter As GalleRen.dataDataSetTableAdapters.Электротехника__РЭА_TableAdapter
    Friend WithEvents Энциклопедии__словари__справочникиTableAdapter As GalleRen.dataDataSetTableAdapters.Энциклопедии__словари__справочникиTableAdapter
    Friend WithEvents ЯзыкиTableAdapter As GalleRen.dataDataSetTableAdapters.ЯзыкиTableAdapter
    Friend WithEvents ХимияTableAdapter As GalleRen.dataDataSetTableAdapters.ХимияTableAdapter
    Friend WithEvents СправкаToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ОПрограммеToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GalleRenВИнтернетеToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Диссертации__авторефераты_по_философским_наукамTableAdapter As GalleRen.dataDataSetTableAdapters.Диссертации__авторефераты_по_философским_наукамTableAdapter
    Friend WithEvents ЮриспруденцияTableAdapter As GalleRen.dataDataSetTableAdapters.ЮриспруденцияTableAdapter
    Friend WithEvents ПоискКнигToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ПоискКнигВИнтернетеToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ПоискКнигВИнтернетеToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Электронная_библиотека_фантастикиTableAdapter As GalleRen.dataDataSetTableAdapters.Электронная_библиотека_фантастикиTableAdapter
    Friend WithEvents Электронная_библиотека_фэнтезиTableAdapter As GalleRen.dataDataSetTableAdapters.Электронная_библиотека_фэнтезиTableAdapter
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents ДополнительноToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ЗапускWinDjViewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents УстановитьHaaliReaderToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Дополнительно_книгиTableAdapter As GalleRen.dataDataSetTableAdapters.Дополнительно_книгиTableAdapter
    Friend WithEvents ЗапускToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents СкачатьНовинкиToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ЗакрытьGalleRenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents СкачатьКнигуToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents СкопироватьВБуферToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ЭкспортСсылокToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripComboBox1 As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Copy As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents StatusLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolBar As System.Windows.Forms.ToolStrip
    Friend WithEvents txtSearch As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents StatusLabel2 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents bannerBTN As System.Windows.Forms.Button
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents РазмерDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents НазваниеDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents РегистрацияПрограммыToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnShowDownloadForm As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ПрограммаToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents НастройкаПроксиToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ОбновлениеToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ДобавитьВЗагрузкиToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
