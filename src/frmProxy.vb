''' <summary>
''' Proxy settings. MainForm_Load fills the fields from OptionProxy.dat; downloads read them from
''' here. Saving writes the file back, one value a line in the order MainForm_Load reads it.
''' </summary>
Public Class frmProxy

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Dim w As New System.IO.StreamWriter("OptionProxy.dat")
        w.WriteLine(TextBox1.Text)
        w.WriteLine(TextBox2.Text)
        w.WriteLine(CheckBox1.Checked)
        w.WriteLine(txtLogin.Text)
        w.WriteLine(txtPassword.Text)
        w.Close()
        Me.Close()
    End Sub
End Class
