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
End Class
