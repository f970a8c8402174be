''' <summary>
''' "Еще библиотеки": frmNew's list and tools, filled from the libkoob database.
''' </summary>
Public Class frmNewLibKoob
    Inherits frmNew

    Public Sub New()
        MyBase.New()
        Me.BooksnewTableAdapter = New newDataSetTableAdapters.booksnewTableAdapter(My.Settings.libkoobConnectionString)
        Me.Text = "Еще библиотеки"
    End Sub

    ''' <summary>The main window's grid would cover this MDI child, as it would frmNew's.</summary>
    Private Sub frmNewLibKoob_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        MainForm.DataGridView1.Visible = False
    End Sub
End Class
