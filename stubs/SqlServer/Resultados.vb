Imports System.Text
Imports System.Text.RegularExpressions
Imports Npgsql

''' <summary>
''' Writes a PostgreSQL result set as SQL Server's: int, bit, float, datetime and nvarchar
''' columns, each named as the query writes it (PostgreSQL folds unquoted names to lower case).
''' </summary>
Module Resultados

    Private ReadOnly Base As New Date(1900, 1, 1)

    Public Sub Escreve(ByVal s As Saida, ByVal r As NpgsqlDataReader, ByVal sql As String, ByVal fim As Byte)
        Dim colunas = r.FieldCount
        Dim tipos(colunas - 1) As Type
        Dim longos(colunas - 1) As Boolean
        For i = 0 To colunas - 1
            tipos(i) = r.GetFieldType(i)
        Next
        Dim linhas As New List(Of Object())
        While r.Read()
            Dim linha(colunas - 1) As Object
            For i = 0 To colunas - 1
                linha(i) = If(r.IsDBNull(i), Nothing, r.GetValue(i))
            Next
            linhas.Add(linha)
        End While

        s.W.Write(CByte(&H81))
        s.W.Write(CUShort(colunas))
        For i = 0 To colunas - 1
            s.W.Write(0)
            s.W.Write(CUShort(1))
            Select Case Type.GetTypeCode(tipos(i))
                Case TypeCode.Int16, TypeCode.Int32, TypeCode.Int64
                    s.W.Write({&H26, CByte(If(tipos(i) Is GetType(Short), 2, If(tipos(i) Is GetType(Integer), 4, 8)))})
                Case TypeCode.Boolean
                    s.W.Write({&H68, 1})
                Case TypeCode.Single, TypeCode.Double, TypeCode.Decimal
                    s.W.Write({&H6D, 8})
                Case TypeCode.DateTime
                    s.W.Write({&H6F, 8})
                Case Else
                    tipos(i) = GetType(String)
                    Dim coluna = i
                    longos(i) = linhas.Any(Function(l) l(coluna) IsNot Nothing AndAlso Convert.ToString(l(coluna)).Length > 4000)
                    s.W.Write(CByte(&HE7))
                    s.W.Write(If(longos(i), &HFFFFUS, 8000US))
                    s.W.Write({&H9, &H4, &HD0, &H0, &H34})
            End Select
            Dim nome = r.GetName(i)
            Dim escrito = Regex.Match(sql, "(?<![\w@])" & Regex.Escape(nome) & "(?!\w)", RegexOptions.IgnoreCase)
            s.BVarchar(If(escrito.Success, escrito.Value, nome))
        Next

        For Each linha In linhas
            s.W.Write(CByte(&HD1))
            For i = 0 To colunas - 1
                Dim v = linha(i)
                Select Case Type.GetTypeCode(tipos(i))
                    Case TypeCode.Int16, TypeCode.Int32, TypeCode.Int64
                        Dim n = If(tipos(i) Is GetType(Short), 2, If(tipos(i) Is GetType(Integer), 4, 8))
                        If v Is Nothing Then
                            s.W.Write(CByte(0))
                        Else
                            s.W.Write(CByte(n))
                            s.W.Write(BitConverter.GetBytes(CLng(v)), 0, n)
                        End If
                    Case TypeCode.Boolean
                        If v Is Nothing Then s.W.Write(CByte(0)) Else s.W.Write({1, CByte(If(CBool(v), 1, 0))})
                    Case TypeCode.Single, TypeCode.Double, TypeCode.Decimal
                        If v Is Nothing Then s.W.Write(CByte(0)) Else s.W.Write(CByte(8)) : s.W.Write(Convert.ToDouble(v))
                    Case TypeCode.DateTime
                        If v Is Nothing Then
                            s.W.Write(CByte(0))
                        Else
                            Dim data = CDate(v)
                            s.W.Write(CByte(8))
                            s.W.Write(CInt((data.Date - Base).TotalDays))
                            s.W.Write(CUInt(Math.Round(data.TimeOfDay.TotalMilliseconds * 3 / 10)))
                        End If
                    Case Else
                        Dim longo = longos(i)
                        If v Is Nothing Then
                            If longo Then s.W.Write(ULong.MaxValue) Else s.W.Write(&HFFFFUS)
                        Else
                            Dim bytes = Encoding.Unicode.GetBytes(If(TypeOf v Is Date, CDate(v).ToString("yyyy-MM-dd"), Convert.ToString(v, Globalization.CultureInfo.InvariantCulture)))
                            If longo Then
                                s.W.Write(CULng(bytes.Length))
                                s.W.Write(bytes.Length)
                                s.W.Write(bytes)
                                s.W.Write(0)
                            Else
                                s.W.Write(CUShort(bytes.Length))
                                s.W.Write(bytes)
                            End If
                        End If
                End Select
            Next
        Next
        s.Done(fim, &H11, linhas.Count, &HC1)
    End Sub

End Module
