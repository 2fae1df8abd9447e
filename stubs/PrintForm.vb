' Stand-in for Microsoft.VisualBasic.PowerPacks.Printing.PrintForm, which is not to be had here:
' it prints a form's client area, as it is shown on screen, through a PrintDocument.
Namespace Global.Microsoft.VisualBasic.PowerPacks.Printing
    Public Class PrintForm
        Inherits System.ComponentModel.Component

        Public Property Form As System.Windows.Forms.Form
        Public Property PrintAction As System.Drawing.Printing.PrintAction
        Public Property PrinterSettings As System.Drawing.Printing.PrinterSettings
        Public Property PrintFileName As String

        Public Sub New(ByVal container As System.ComponentModel.IContainer)
            container.Add(Me)
        End Sub

        Public Sub Print()
            ' DrawToBitmap gives a blank image under Mono, so the shown pixels are copied instead, once
            ' the form has repainted where a closed dialog stood.
            Form.Refresh()
            Application.DoEvents()
            Dim area As Rectangle = Form.RectangleToScreen(Form.ClientRectangle)
            Using image As New Bitmap(area.Width, area.Height)
                Using g As Graphics = Graphics.FromImage(image)
                    g.CopyFromScreen(area.Location, Point.Empty, area.Size)
                End Using
                Using document As New System.Drawing.Printing.PrintDocument()
                    document.PrinterSettings = PrinterSettings
                    If PrintAction = System.Drawing.Printing.PrintAction.PrintToFile Then
                        document.PrinterSettings.PrintToFile = True
                        document.PrinterSettings.PrintFileName = PrintFileName
                    End If
                    AddHandler document.PrintPage, Sub(sender, e) e.Graphics.DrawImage(image, e.MarginBounds.Location)
                    document.Print()
                End Using
            End Using
        End Sub
    End Class
End Namespace
