' Stand-in for System.Management (WMI), which Mono does not implement: the Win32_Printer class
' only, over the machine's printers (CUPS).
Imports System.Collections.Generic

Namespace System.Management

    Public Class ManagementObject
        Private ReadOnly Propriedades As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)

        Default Public ReadOnly Property Item(ByVal propertyName As String) As Object
            Get
                ' An unknown property name throws KeyNotFoundException here, unlike
                ' System.Management, which throws ManagementException.
                Return Propriedades(propertyName)
            End Get
        End Property

        Friend Sub New(ByVal nome As String, ByVal porDefeito As Boolean)
            Propriedades("Name") = nome
            Propriedades("Default") = porDefeito
        End Sub

        ''' <summary>Win32_Printer.SetDefaultPrinter: makes this printer the user's default.</summary>
        Public Function InvokeMethod(ByVal methodName As String, ByVal args As Object()) As Object
            If Not String.Equals(methodName, "SetDefaultPrinter", StringComparison.OrdinalIgnoreCase) Then
                Throw New ManagementException("Invalid method " & methodName)
            End If
            Dim processo = Diagnostics.Process.Start(New Diagnostics.ProcessStartInfo("lpoptions", "-d """ & CStr(Item("Name")) & """") With {.UseShellExecute = False, .RedirectStandardOutput = True})
            processo.StandardOutput.ReadToEnd()
            processo.WaitForExit()
            ' Returns lpoptions' exit code and ignores args, unlike WMI, which returns the
            ' method's ReturnValue.
            Return processo.ExitCode
        End Function
    End Class

    Public Class ManagementException
        Inherits Exception

        Public Sub New(ByVal message As String)
            MyBase.New(message)
        End Sub
    End Class

    Public Class ManagementObjectCollection
        Inherits List(Of ManagementObject)
    End Class

    Public Class ManagementObjectSearcher
        Private ReadOnly Consulta As String

        Public Sub New(ByVal queryString As String)
            Consulta = queryString
        End Sub

        ''' <summary>Runs "Select * from Win32_Printer"; no other class is known here.</summary>
        Public Function [Get]() As ManagementObjectCollection
            If Consulta.IndexOf("Win32_Printer", StringComparison.OrdinalIgnoreCase) < 0 Then
                Throw New ManagementException("Invalid class")
            End If
            Dim lista As New ManagementObjectCollection
            Dim porDefeito = New Drawing.Printing.PrinterSettings().PrinterName
            For Each nome As String In Drawing.Printing.PrinterSettings.InstalledPrinters
                lista.Add(New ManagementObject(nome, nome = porDefeito))
            Next
            Return lista
        End Function
    End Class

End Namespace
