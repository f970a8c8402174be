Imports System.Reflection
Imports GalleRen

''' <summary>
''' Base of the tests that drive GalleRen's forms in this process, on one STA thread. Each test
''' starts from the main window freshly created, with Timer2's minute-long checks held back, with
''' no download queue and no proxy settings, as on a first start.
''' </summary>
<Apartment(Threading.ApartmentState.STA)>
Public MustInherit Class FormsTest

    Protected ReadOnly Folder As String = Application.StartupPath

    <SetUp()> Public Sub OpenMainWindow()
        For Each name As String In {"DownloadList.opt", "exportlinks.txt", "OptionProxy.dat", "reg.txt"}
            File.Delete(Path.Combine(Folder, name))
        Next
        File.WriteAllText(Path.Combine(Folder, "DownloadList.opt"), "")
        If Directory.Exists(Path.Combine(Folder, "MyDownloads")) Then Directory.Delete(Path.Combine(Folder, "MyDownloads"), True)
        Ui.Answer()
        Main = GalleRen.My.Forms.MainForm
        Main.Timer2.Enabled = False
        Main.Show()
        Application.DoEvents()
    End Sub

    <TearDown()> Public Sub CloseForms()
        Ui.Answer()
        For Each form As Form In Application.OpenForms.Cast(Of Form)().ToArray()
            form.Dispose()
        Next
        GalleRen.My.Forms.MainForm = Nothing
        GalleRen.My.Forms.frmProxy = Nothing
        GalleRen.My.Forms.frmDownloader = Nothing
        GalleRen.My.Forms.frmFind = Nothing
        GalleRen.My.Forms.frmNew = Nothing
        GalleRen.My.Forms.frmNewLibKoob = Nothing
        GalleRen.My.Forms.UpdateForm = Nothing
    End Sub

    Protected Main As MainForm

    ''' <summary>A path beside the program for a save dialog's answer, with no file there yet.</summary>
    Protected Function SavePath(ByVal name As String) As String
        Dim saved As String = Path.Combine(Folder, name)
        File.Delete(saved)
        Return saved
    End Function

    ''' <summary>The ids of the processes whose command line holds the text.</summary>
    Protected Shared Function Running(ByVal text As String) As Integer()
        Return Directory.GetDirectories("/proc").Select(Function(d) Path.GetFileName(d)).Where(Function(id) id.All(AddressOf Char.IsDigit)) _
            .Where(Function(id) File.Exists("/proc/" & id & "/cmdline") AndAlso File.ReadAllText("/proc/" & id & "/cmdline").Contains(text)) _
            .Select(Function(id) CInt(id)).ToArray()
    End Function

    ''' <summary>The bytes that the web stand-in serves for an address.</summary>
    Protected Shared Function Served(ByVal address As String) As Byte()
        Using client As New Net.WebClient()
            Return client.DownloadData(address)
        End Using
    End Function

    ''' <summary>Points the proxy settings at a port of this machine, and switches them on.</summary>
    Protected Shared Sub UseProxy(ByVal port As Integer)
        GalleRen.My.Forms.frmProxy.TextBox1.Text = "127.0.0.1"
        GalleRen.My.Forms.frmProxy.TextBox2.Text = port.ToString()
        GalleRen.My.Forms.frmProxy.CheckBox1.Checked = True
    End Sub

    ''' <summary>Chooses a section in the section list, as picking it from the list does.</summary>
    Protected Sub ChooseSection(ByVal name As String)
        Main.ToolStripComboBox1.Text = name
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' A mouse click on a cell, in the order Mono's grid handles it: the cell becomes current, CellClick
    ''' is raised, the clicked cell is left as the only one selected, and Click is raised.
    ''' </summary>
    Protected Shared Sub ClickCell(ByVal grid As DataGridView, ByVal row As Integer, ByVal column As Integer)
        grid.CurrentCell = grid.Rows(row).Cells(column)
        Raise(grid, "OnCellClick", New DataGridViewCellEventArgs(column, row))
        grid.ClearSelection()
        grid.CurrentCell.Selected = True
        Raise(grid, "OnClick", EventArgs.Empty)
    End Sub

    ''' <summary>
    ''' A click on a row's header: Mono's grid leaves only the clicked cell selected after a click
    ''' in a cell, so a whole row is selected this way before its context menu is used.
    ''' </summary>
    Protected Shared Sub SelectRow(ByVal grid As DataGridView, ByVal row As Integer)
        grid.CurrentCell = grid.Rows(row).Cells(1)
        grid.Rows(row).Selected = True
    End Sub

    ''' <summary>Calls a control's protected On... method, as the framework does for user input.</summary>
    Protected Shared Sub Raise(ByVal target As Object, ByVal method As String, ByVal e As EventArgs)
        target.GetType().GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, New Type() {e.GetType()}, Nothing).Invoke(target, New Object() {e})
    End Sub

End Class
