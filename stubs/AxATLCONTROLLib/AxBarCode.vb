' Stand-in for the barcode ActiveX control (AxATLCONTROLLib.AxBarCode), which can't be had: a
' plain control that paints the value it encodes as bars with the text beneath.
Imports System.Drawing
Imports System.Windows.Forms

Namespace AxATLCONTROLLib

    Public Class AxBarCode
        Inherits Control
        Implements System.ComponentModel.ISupportInitialize

        Private Valor As String = ""

        Public Property DataToEncode As String
            Get
                Return Valor
            End Get
            Set(ByVal value As String)
                Valor = If(value, "")
                Invalidate()
            End Set
        End Property

        Public Property NarrowBarWidth As String

        Public Property OcxState As AxHost.State

        Public Sub New()
            BackColor = Color.White
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub

        ''' <summary>Each character gives its eight bits as narrow or wide bars.</summary>
        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim altura = Math.Max(1, Height - Font.Height - 2)
            Dim x = 2
            For Each c As Char In Valor
                For bit = 7 To 0 Step -1
                    Dim largura = If((AscW(c) >> bit And 1) = 1, 2, 1)
                    e.Graphics.FillRectangle(Brushes.Black, x, 0, largura, altura)
                    x += largura + 1
                Next
            Next
            e.Graphics.DrawString(Valor, Font, Brushes.Black, 2, altura + 1)
        End Sub
    End Class

End Namespace
