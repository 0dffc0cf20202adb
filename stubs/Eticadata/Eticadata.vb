' Stand-in for the Eticadata libraries, which can't be had: the namespaces the program imports
' and the one routine it calls.
Namespace Eticadata.Platinum

    Public Module modGeralII
        ''' <summary>Writes a number as SQL text, with a point for the decimals.</summary>
        Public Function DoubleToQuery(ByVal Valor As Double) As String
            Return Valor.ToString(System.Globalization.CultureInfo.InvariantCulture)
        End Function
    End Module

    Public Module modUserFieldTable
    End Module

End Namespace

Namespace Eticadata.Platinum.Diversos
    Public Class Cls_Var_Globais
    End Class
End Namespace

Namespace Eticadata.Diversos
    Public Class Diversos
    End Class
End Namespace
