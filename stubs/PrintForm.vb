' Stand-in for the PowerPacks PrintForm component, which can't be had here; a printer is a device.
' It keeps only the members that Form4 uses. Print renders the form as it stands at that moment and
' writes the page as a PNG: to PrintFileName when that is set, else to <DocumentName>.png in the
' temporary folder (/tmp/document.png under Mono on Linux).
Imports System.ComponentModel
Imports System.Drawing.Printing
Imports System.IO

Namespace Global.Microsoft.VisualBasic.PowerPacks.Printing

    Public Class PrintForm
        Inherits Component

        Public Property DocumentName As String
        Public Property Form As Form
        Public Property PrintAction As PrintAction
        Public Property PrinterSettings As PrinterSettings
        Public Property PrintFileName As String

        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub

        Public Sub Print()
            Dim file_name As String = PrintFileName
            If String.IsNullOrEmpty(file_name) Then
                file_name = Path.Combine(Path.GetTempPath(), DocumentName & ".png")
            End If
            ' Lets the pending paints reach the screen first, so the page shows the form as it now is.
            Application.DoEvents()
            Using page As New Bitmap(Form.ClientSize.Width, Form.ClientSize.Height)
                Using g As Graphics = Graphics.FromImage(page)
                    g.CopyFromScreen(Form.PointToScreen(Point.Empty), Point.Empty, page.Size)
                End Using
                page.Save(file_name, Imaging.ImageFormat.Png)
            End Using
        End Sub
    End Class

End Namespace
