Imports System.Reflection

''' <summary>
''' Drives the screens as a user would: closes the message boxes a test reaches (answering from
''' Respostas, else OK) and keeps their texts, and runs a test's steps on a form once it opens
''' (a modal one included).
''' </summary>
Public Class Ecra
    Implements IDisposable

    Public ReadOnly Mensagens As New List(Of String)
    Public ReadOnly Respostas As New Queue(Of DialogResult)
    Private ReadOnly Pendentes As New List(Of KeyValuePair(Of Type, Action(Of Form)))
    Private ReadOnly Relogio As New Timer With {.Interval = 50}

    Public Sub New()
        AddHandler Relogio.Tick, AddressOf Verifica
        Relogio.Start()
    End Sub

    ''' <summary>Runs accao on the next form of type T that is shown.</summary>
    Public Sub AoAbrir(Of T As Form)(ByVal accao As Action(Of T))
        Pendentes.Add(New KeyValuePair(Of Type, Action(Of Form))(GetType(T), Sub(f) accao(CType(f, T))))
    End Sub

    Private Sub Verifica(ByVal sender As Object, ByVal e As EventArgs)
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            If f.GetType().Name = "MessageBoxForm" AndAlso f.Visible Then
                Mensagens.Add(CStr(f.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(f)))
                f.DialogResult = If(Respostas.Count > 0, Respostas.Dequeue(), DialogResult.OK)
            ElseIf f.Visible Then
                Dim i = Pendentes.FindIndex(Function(p) p.Key Is f.GetType())
                If i >= 0 Then
                    Dim accao = Pendentes(i).Value
                    Pendentes.RemoveAt(i)
                    accao(f)
                End If
            End If
        Next
    End Sub

    ''' <summary>Lets the screens handle what is waiting (timers, painting) for a while.</summary>
    Public Shared Sub Espera(ByVal milissegundos As Integer)
        Dim fim = Now.AddMilliseconds(milissegundos)
        Do
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop While Now < fim
    End Sub

    ''' <summary>Raises a control's event as a user's click or key would (OnClick, OnMouseClick, ...).</summary>
    Public Shared Sub Dispara(ByVal controlo As Object, ByVal metodo As String, ByVal args As EventArgs)
        controlo.GetType().GetMethod(metodo, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(controlo, {args})
    End Sub

    Public Shared Sub Clica(ByVal controlo As Control)
        Dispara(controlo, "OnClick", EventArgs.Empty)
    End Sub

    Public Shared Sub ClicaRato(ByVal controlo As Control)
        Dispara(controlo, "OnMouseClick", New MouseEventArgs(MouseButtons.Left, 1, 1, 1, 0))
    End Sub

    ''' <summary>Closes the test's forms, still closing the message boxes they may show meanwhile.</summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            f.Dispose()
        Next
        Relogio.Stop()
    End Sub
End Class
