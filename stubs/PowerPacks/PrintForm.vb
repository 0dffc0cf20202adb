' Stand-in for Microsoft.VisualBasic.PowerPacks.Printing.PrintForm, which can't be had: prints an
' image of its form to the printer in PrinterSettings (the default printer when unset).
Imports System.Drawing
Imports System.Drawing.Printing
Imports System.Windows.Forms

Namespace Microsoft.VisualBasic.PowerPacks.Printing

    Public Class PrintForm
        Inherits System.ComponentModel.Component

        Public Property Form As Form
        Public Property PrintAction As PrintAction
        Public Property PrinterSettings As PrinterSettings
        Public Property PrintFileName As String

        Public Sub New(ByVal container As System.ComponentModel.IContainer)
            container.Add(Me)
        End Sub

        ''' <summary>
        ''' Ignores PrintAction and PrintFileName and always sends the image to the printer, whereas
        ''' the PowerPacks PrintForm can also preview it or write it to PrintFileName.
        ''' </summary>
        Public Sub Print()
            Dim imagem As New Bitmap(Math.Max(1, Form.ClientSize.Width), Math.Max(1, Form.ClientSize.Height))
            Using g = Graphics.FromImage(imagem)
                g.Clear(Form.BackColor)
                Desenha(g, Form.Controls, Point.Empty)
            End Using
            Using documento As New PrintDocument
                If PrinterSettings IsNot Nothing Then documento.PrinterSettings = PrinterSettings
                AddHandler documento.PrintPage, Sub(s, e) e.Graphics.DrawImage(imagem, e.MarginBounds.Location)
                documento.Print()
            End Using
        End Sub

        ''' <summary>DrawToBitmap paints a control alone, so each child is drawn at its own place.</summary>
        Private Sub Desenha(ByVal g As Graphics, ByVal controlos As Control.ControlCollection, ByVal origem As Point)
            For i = controlos.Count - 1 To 0 Step -1
                Dim c = controlos(i)
                If Not c.Visible OrElse c.Width <= 0 OrElse c.Height <= 0 Then Continue For
                Using b As New Bitmap(c.Width, c.Height)
                    c.DrawToBitmap(b, New Rectangle(0, 0, c.Width, c.Height))
                    g.DrawImage(b, origem.X + c.Left, origem.Y + c.Top)
                End Using
                Desenha(g, c.Controls, New Point(origem.X + c.Left, origem.Y + c.Top))
            Next
        End Sub
    End Class

End Namespace
