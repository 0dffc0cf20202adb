Imports System.Globalization
Imports System.Text

''' <summary>
''' The values of an RPC's parameters (TYPE_INFO then value), and their text for PostgreSQL: every
''' parameter goes as text of unknown type, so PostgreSQL takes it as the column's type, as SQL
''' Server converts a text parameter for a number, date or bit column.
''' </summary>
Module Parametros

    Private ReadOnly Base As New Date(1900, 1, 1)

    Public Function ComoTexto(ByVal valor As Object) As Object
        Select Case True
            Case valor Is Nothing
                Return DBNull.Value
            Case TypeOf valor Is Date
                Return CDate(valor).ToString("yyyy-MM-dd HH:mm:ss.fff", CultureInfo.InvariantCulture)
            Case TypeOf valor Is Boolean
                Return If(CBool(valor), "1", "0")
            Case Else
                Return Convert.ToString(valor, CultureInfo.InvariantCulture)
        End Select
    End Function

    ''' <summary>Reads one TYPE_INFO and its value at p, moving p past them.</summary>
    Public Function Le(ByVal d As Byte(), ByRef p As Integer) As Object
        Dim tipo = d(p)
        p += 1
        Select Case tipo
            Case &H26, &H68, &H6D, &H6F ' INTN, BITN, FLTN, DATETIMN
                p += 1
                Dim n = d(p)
                p += 1 + n
                If n = 0 Then Return Nothing
                Dim i = p - n
                Select Case tipo
                    Case &H26
                        Return If(n = 1, d(i), If(n = 2, BitConverter.ToInt16(d, i), If(n = 4, BitConverter.ToInt32(d, i), BitConverter.ToInt64(d, i))))
                    Case &H68
                        Return d(i) <> 0
                    Case &H6D
                        Return If(n = 4, CDbl(BitConverter.ToSingle(d, i)), BitConverter.ToDouble(d, i))
                    Case Else
                        If n = 4 Then Return Base.AddDays(BitConverter.ToUInt16(d, i)).AddMinutes(BitConverter.ToUInt16(d, i + 2))
                        Return Base.AddDays(BitConverter.ToInt32(d, i)).AddMilliseconds(BitConverter.ToUInt32(d, i + 4) * 10 / 3)
                End Select
            Case &H6A, &H6C ' DECIMALN, NUMERICN
                Dim escala = d(p + 2)
                p += 3
                Dim n = d(p)
                p += 1 + n
                If n = 0 Then Return Nothing
                Dim valor As Decimal = 0
                For k = p - 1 To p - n + 1 Step -1
                    valor = valor * 256 + d(k)
                Next
                Return If(d(p - n) = 1, 1, -1) * valor / CDec(Math.Pow(10, escala))
            Case &HE7, &HA7, &HEF, &HAF ' NVARCHAR, VARCHAR, NCHAR, CHAR
                Dim maximo = BitConverter.ToUInt16(d, p)
                p += 7
                Dim bytes As Byte()
                If maximo = &HFFFF Then
                    If BitConverter.ToUInt64(d, p) = ULong.MaxValue Then p += 8 : Return Nothing
                    p += 8
                    Dim partes As New List(Of Byte)
                    Do
                        Dim n = CInt(BitConverter.ToUInt32(d, p))
                        p += 4
                        If n = 0 Then Exit Do
                        partes.AddRange(d.Skip(p).Take(n))
                        p += n
                    Loop
                    bytes = partes.ToArray()
                Else
                    Dim n = BitConverter.ToUInt16(d, p)
                    p += 2
                    If n = &HFFFF Then Return Nothing
                    bytes = d.Skip(p).Take(n).ToArray()
                    p += n
                End If
                ' The five collation bytes skipped above are never used: VARCHAR and CHAR are
                ' always decoded as Latin-1 here, while SQL Server decodes them by the code page
                ' of that collation.
                Return If(tipo = &HE7 OrElse tipo = &HEF, Encoding.Unicode, Encoding.Latin1).GetString(bytes)
            Case Else
                ' Every other TDS type, such as varbinary, uniqueidentifier or money, is refused
                ' in this stub, though SQL Server accepts such RPC parameters.
                Throw New NotSupportedException("TDS type " & tipo)
        End Select
    End Function

End Module
