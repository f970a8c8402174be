Imports System.IO

''' <summary>
''' Registration: the key goes to the product's registration service, and only its answer "OK"
''' writes reg.txt beside the program. banner and Timer2 look for that file.
''' </summary>
Public Class regform

    Private Sub btnRegister_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRegister.Click
        Try
            Dim answer As String = New System.Net.WebClient().DownloadString("http://reader-app.example/reg.php?key=" & Uri.EscapeDataString(txtKey.Text))
            If answer.Trim() = "OK" Then
                File.WriteAllText(Application.StartupPath & "\reg.txt", txtKey.Text)
                MsgBox("Программа зарегистрирована!", MsgBoxStyle.Information, "Регистрация")
                Me.Close()
            Else
                MsgBox("Ключ не принят: " & answer, MsgBoxStyle.Exclamation, "Регистрация")
            End If
        Catch ex As Exception
            MsgBox("Ошибка: " & ex.Message, MsgBoxStyle.Critical, "Ошибка!")
        End Try
    End Sub
End Class
