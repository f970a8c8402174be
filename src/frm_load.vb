''' <summary>
''' The small "please wait" window. banner shows it inside itself while the banner page loads.
''' </summary>
Public Class frm_load

End Class
