' Stand-in for Crystal Reports (a renderer that can't be had here): turns the record selection
' formulas the program builds into a WHERE with parameters, written from the program's own calls.

Imports System.Data.SqlClient
Imports System.Globalization
Imports System.Text

Namespace Global.CrystalDecisions.CrystalReports.Engine

    Friend Module Formula

        ''' <summary>
        ''' {Tabla.Campo} becomes the query column the report maps it to; quoted texts and numbers
        ''' become parameters of cmd; AND, OR, NOT, comparisons and parentheses stay. For example
        ''' {OrdenServicio.Numero} = 'A''1' AND {Reparaciones.IDEstado} = 8 gives
        ''' Informe.[Numero] = @p0 AND Informe.[IDEstado] = @p1 with @p0 = A'1 and @p1 = 8.
        ''' </summary>
        Friend Function TraducirFormula(ByVal formula As String, ByVal campos As Dictionary(Of String, String), ByVal cmd As SqlCommand) As String
            Dim sql As New StringBuilder
            Dim i As Integer = 0
            While i < formula.Length
                Dim c As Char = formula(i)
                If Char.IsWhiteSpace(c) Then
                    i += 1
                ElseIf c = "{"c Then
                    Dim fin As Integer = formula.IndexOf("}"c, i)
                    If fin < 0 Then Throw New FormatException("Falta } en la fórmula de selección: " & formula)
                    sql.Append(" Informe.[").Append(Columna(formula.Substring(i, fin - i + 1), campos)).Append("]")
                    i = fin + 1
                ElseIf c = "'"c OrElse c = """"c Then
                    Dim valor As New StringBuilder
                    i += 1
                    Do
                        If i >= formula.Length Then Throw New FormatException("Falta cerrar un texto en la fórmula de selección: " & formula)
                        If formula(i) <> c Then
                            valor.Append(formula(i))
                            i += 1
                        ElseIf i + 1 < formula.Length AndAlso formula(i + 1) = c Then
                            valor.Append(c)
                            i += 2
                        Else
                            i += 1
                            Exit Do
                        End If
                    Loop
                    sql.Append(" ").Append(Parametro(cmd, valor.ToString()))
                ElseIf Char.IsDigit(c) Then
                    Dim inicio As Integer = i
                    While i < formula.Length AndAlso (Char.IsDigit(formula(i)) OrElse formula(i) = "."c)
                        i += 1
                    End While
                    Dim numero As String = formula.Substring(inicio, i - inicio)
                    Dim entero As Integer
                    If Integer.TryParse(numero, NumberStyles.None, CultureInfo.InvariantCulture, entero) Then
                        sql.Append(" ").Append(Parametro(cmd, entero))
                    Else
                        sql.Append(" ").Append(Parametro(cmd, Decimal.Parse(numero, CultureInfo.InvariantCulture)))
                    End If
                ElseIf Char.IsLetter(c) Then
                    Dim inicio As Integer = i
                    While i < formula.Length AndAlso Char.IsLetter(formula(i))
                        i += 1
                    End While
                    Dim palabra As String = formula.Substring(inicio, i - inicio).ToUpperInvariant()
                    ' Any word other than AND, OR or NOT throws here, unlike Crystal Reports,
                    ' whose selection formulas also accept operators such as In and Like, and
                    ' functions.
                    If palabra <> "AND" AndAlso palabra <> "OR" AndAlso palabra <> "NOT" Then Throw New FormatException("La fórmula de selección usa " & palabra & ", que el informe no conoce: " & formula)
                    sql.Append(" ").Append(palabra)
                Else
                    Dim operador As String = c
                    If i + 1 < formula.Length AndAlso (formula.Substring(i, 2) = "<>" OrElse formula.Substring(i, 2) = "<=" OrElse formula.Substring(i, 2) = ">=") Then operador = formula.Substring(i, 2)
                    ' A minus sign or a #...# date literal reaches this branch and throws, while
                    ' Crystal Reports accepts both in selection formulas.
                    If "=<>()<=>=".IndexOf(operador) < 0 Then Throw New FormatException("Carácter inesperado en la fórmula de selección: " & formula)
                    sql.Append(" ").Append(operador)
                    i += operador.Length
                End If
            End While
            Return sql.ToString().Trim()
        End Function

        ''' <summary>
        ''' {Tabla.Campo} goes through the report's field list; any other name is a column itself.
        ''' </summary>
        Friend Function Columna(ByVal campo As String, ByVal campos As Dictionary(Of String, String)) As String
            If Not campo.StartsWith("{") Then Return campo
            Dim nombre As String = campo.Trim("{"c, "}"c).Trim()
            If Not campos.ContainsKey(nombre) Then Throw New FormatException("El informe no tiene el campo {" & nombre & "}")
            Return campos(nombre)
        End Function

        Private Function Parametro(ByVal cmd As SqlCommand, ByVal valor As Object) As String
            Dim nombre As String = "@p" & cmd.Parameters.Count
            cmd.Parameters.AddWithValue(nombre, valor)
            Return nombre
        End Function

    End Module

End Namespace
