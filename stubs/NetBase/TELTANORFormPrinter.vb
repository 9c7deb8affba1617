' Stand-in for the maker's framework library: the form printer. The printer is a device: PrintForm writes
' the form's picture to (WorkFolder)/printouts/<form name>_<time>.png and a record of the print (time,
' user, form, caption, file) to (WorkFolder)/printouts/print.log.
Imports System.IO
Imports TELTANORSystem.StandIn

Namespace TELTANORSystem.TELTANORNetBase

    Public Class TELTANORFormPrinter

        ''' <summary>Prints the form: its picture as a file and a line in the print log. The two options have no use here.</summary>
        Public Shared Sub PrintForm(ByVal frm As Form, ByVal a2 As Boolean, ByVal a3 As Boolean)
            Dim folder As String = Path.Combine(StubData.WorkFolder, "printouts")
            Directory.CreateDirectory(folder)
            Dim picture As String = Path.Combine(folder, frm.Name & "_" & Now.ToString("yyyyMMddHHmmssfff") & ".png")
            Using image As New Bitmap(Math.Max(frm.Width, 1), Math.Max(frm.Height, 1))
                frm.DrawToBitmap(image, New Rectangle(0, 0, image.Width, image.Height))
                image.Save(picture, Imaging.ImageFormat.Png)
            End Using
            File.AppendAllText(Path.Combine(folder, "print.log"), Now.ToString("yyyy-MM-dd HH:mm:ss") & "|" & TELTANORClass.UserName & "|" & frm.Name & "|" & frm.Text & "|" & Path.GetFileName(picture) & Environment.NewLine)
        End Sub

    End Class

End Namespace
