''' <summary>
''' Shows the job script of the last report submitted from frmReport (File > View Job Script).
''' </summary>
Public Class frmJobScript

End Class
