Public Module ConversaoValor

    ''' <summary>
    ''' Shared result slot: each call that reads a number overwrites it.
    ''' </summary>
    Public ValorCorreto As String

    Public Sub GerarConversoesValores(ByVal Valort As String)
        Dim ValorString As Double
        Dim ValorString2 As Double

        ' Implicit String to Double conversion follows the current culture and throws on text that
        ' is not a number.
        ValorString = Valort
        ''''''''''GARANTE QUE É DECIMAL
        ValorString2 = ValorString.ToString.Replace(",", ".")

        ''''''''''''SE FOR INTEIRO COLOCA CASAS DECIMAIS
        ValorString2 = ValorString * 1000

        ' N0 inserts culture group separators, so the length counts them. For example, 12.5
        ' becomes 12500, which formats as "12.500" under a dot-grouping culture (length 6), and
        ' Left 5 gives "12.50".
        Dim TextoPerimetro = String.Format("{0:N0}", ValorString2).Replace(",", ".")

        If TextoPerimetro.ToString.Length >= 10 Then ''''BILIÃO R$
            ValorCorreto = ValorString.ToString.Replace(",", ".")
        End If
        If TextoPerimetro.ToString.Length = 9 Then ''MILHÃO
            ValorCorreto = ValorString.ToString.Replace(",", ".")
        End If

        If TextoPerimetro.ToString.Length = 8 Then ''''CENTENA DE MILHÃO
            ValorCorreto = Left(TextoPerimetro.ToString, 7)
        End If
        If TextoPerimetro.ToString.Length = 7 Then ''''DEZENA DE MILHÃO
            ValorCorreto = Left(TextoPerimetro.ToString, 6)
        End If
        If TextoPerimetro.ToString.Length = 6 Then ''''MILHAR
            ValorCorreto = Left(TextoPerimetro.ToString, 5)
        End If
        If TextoPerimetro.ToString.Length = 5 Then ''''CENTENA
            ValorCorreto = Left(TextoPerimetro.ToString, 4)
        End If
        If TextoPerimetro.ToString.Length = 4 Then ''''DEZENA
            ValorCorreto = Left(TextoPerimetro.ToString, 3)
        End If
        ' From here down the scaled value is below 1000, so the input was under 1 and passes
        ' through with a dot decimal.
        If TextoPerimetro.ToString.Length = 3 Then ''''UNIDADE
            ValorCorreto = ValorString.ToString.Replace(",", ".")
        End If

        If TextoPerimetro.ToString.Length = 2 Then
            ValorCorreto = ValorString.ToString.Replace(",", ".")
        End If

        If TextoPerimetro.ToString.Length = 1 Then
            ValorCorreto = ValorString.ToString.Replace(",", ".")
        End If
    End Sub
    Public Sub GerarConversoesValoresSimplesGPT(ByVal Valort As String)
        ' Converter a string em número Double
        Dim ValorString As Double
        ValorString = Valort

        ' Any amount passes through with a dot decimal, as in GerarConversoesValores.
        ValorCorreto = ValorString.ToString.Replace(",", ".")
    End Sub


End Module
