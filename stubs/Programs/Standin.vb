' Stand-in for the programs GalleRen starts, which can't be had here: the viewers shipped beside it
' (WinDjView-0.5.exe, HaaliReader.exe), the installer that its update downloads (setup.exe) and
' the self-extracting archive of new books (new.exe). One small program, copied under each name,
' does what the name stands for: new.exe writes the newer new.db it carries beside itself; the
' others open a window that names them.
Imports System.IO
Imports System.Reflection
Imports System.Windows.Forms

Module Standin

    Sub Main()
        Dim exe As String = Assembly.GetEntryAssembly().Location
        If Path.GetFileName(exe).ToLowerInvariant() = "new.exe" Then
            Using packed As Stream = Assembly.GetEntryAssembly().GetManifestResourceStream("new.db"), _
                  extracted As Stream = File.Create(Path.Combine(Path.GetDirectoryName(exe), "new.db"))
                packed.CopyTo(extracted)
            End Using
        Else
            Application.Run(New Form With {.Text = Path.GetFileNameWithoutExtension(exe) & " (stand-in)"})
        End If
    End Sub

End Module
