' Cleans and reformats text, converts strings and objects to numbers and dates, computes and
' checks mod-10 and mod-11 check digits, pages lists, copies properties between objects by
' reflection, and manages single form instances. The module keeps no fields, so every function
' works only on its arguments and calls need no order. Several functions build on each other:
' CalculoDV10 and CalculaDVCodBarras use Left, Right, ToInt32 and IsNumeric, ValidadeCodeEan uses
' IsNumeric, and the paging helpers use RoundDecimalToIntHigh. The To* conversions return a
' default value instead of throwing when parsing fails.
Imports System.Globalization
Imports System.Runtime.CompilerServices
Imports System.Text.RegularExpressions

Public Module Extension

#Region "String - Functions "

    ''' <summary>
    ''' Remove do texto a formatação, deixando "1" para cada caracter
    ''' </summary>
    <Extension()>
    Function LimparPostosTracosBarras(strTexto As String) As String
        ' Each dot, dash and slash becomes the two characters "01", so the text grows by one
        ' character per separator; for example "12.345-6" becomes "1201345016".
        strTexto = Regex.Replace(strTexto, "\.", "01")
        strTexto = Regex.Replace(strTexto, "-", "01")
        Return Regex.Replace(strTexto, "/", "01")
    End Function

    ''' <summary>
    ''' Remove do texto a formatação, deixando "01" para cada caracter
    ''' </summary>
    <Extension()>
    Function ZeroaEsquerda(strTexto As String) As String
        ' The digits are handled in ascending order, and each replacement only adds a "0" in front
        ' of the digit. Because no later pattern matches 0, nothing is rewritten twice: "12"
        ' becomes "0102" and "0" stays "0".
        strTexto = Regex.Replace(strTexto, "1", "01")
        strTexto = Regex.Replace(strTexto, "2", "02")
        strTexto = Regex.Replace(strTexto, "3", "03")
        strTexto = Regex.Replace(strTexto, "4", "04")
        strTexto = Regex.Replace(strTexto, "5", "05")
        strTexto = Regex.Replace(strTexto, "6", "06")
        strTexto = Regex.Replace(strTexto, "7", "07")
        strTexto = Regex.Replace(strTexto, "8", "08")
        strTexto = Regex.Replace(strTexto, "9", "09")
        Return Regex.Replace(strTexto, "[,%'*]", "")
    End Function

    ''' <summary>
    ''' Remove do texto a formatação
    ''' </summary>
    <Extension()>
    Function LimparCaracteres(strTexto As String) As String
        strTexto = Regex.Replace(strTexto, "{0:N0}", "0")
        strTexto = Regex.Replace(strTexto, "{0:N2}", "2")
        strTexto = Regex.Replace(strTexto, "{0:N4}", "4")
        strTexto = Regex.Replace(strTexto, "{0:N6}", "6")
        strTexto = Regex.Replace(strTexto, "{0:N8}", "8")
        Return Regex.Replace(strTexto, "[,%'*]", "")
    End Function

    ''' <summary>
    ''' Remove do texto a formatação
    ''' </summary>
    <Extension()>
    Function SubstituiPontoPorVirgula(strTexto As String) As String
        ' Only dots are turned into commas and nothing else is reordered, so "12.50" becomes
        ' "12,50". Commas already in the text are kept, while percent signs, apostrophes and
        ' asterisks are dropped.
        strTexto = Regex.Replace(strTexto, "\.", ",")
        Return Regex.Replace(strTexto, "[%'*]", "")
    End Function

    ''' <summary>
    ''' Remove do texto a formatação
    ''' </summary>
    <Extension()>
    Function LimparTexto(strTexto As String) As String
        ' Accented vowels and cedillas are folded to their plain letters in both cases, and a
        ' fixed set of punctuation is removed, so "Conceição (SP)" becomes "Conceicao SP". Spaces,
        ' hyphens and underscores pass through unchanged.
        strTexto = Regex.Replace(strTexto, "[ÁÀÂÃ]", "A")
        strTexto = Regex.Replace(strTexto, "[ÉÈÊ]", "E")
        strTexto = Regex.Replace(strTexto, "[Í]", "I")
        strTexto = Regex.Replace(strTexto, "[ÓÒÔÕ]", "O")
        strTexto = Regex.Replace(strTexto, "[ÚÙÛÜ]", "U")
        strTexto = Regex.Replace(strTexto, "[Ç]", "C")
        strTexto = Regex.Replace(strTexto, "[áàâã]", "a")
        strTexto = Regex.Replace(strTexto, "[éèê]", "e")
        strTexto = Regex.Replace(strTexto, "[í]", "i")
        strTexto = Regex.Replace(strTexto, "[óòôõ]", "o")
        strTexto = Regex.Replace(strTexto, "[úùûü]", "u")
        strTexto = Regex.Replace(strTexto, "[ç]", "c")
        strTexto = Regex.Replace(strTexto, "[ª]", "")
        strTexto = Regex.Replace(strTexto, "[º]", "")
        strTexto = Regex.Replace(strTexto, "[.]", "")
        strTexto = Regex.Replace(strTexto, "[/]", "")
        strTexto = Regex.Replace(strTexto, "[(]", "")
        strTexto = Regex.Replace(strTexto, "[)]", "")
        strTexto = Regex.Replace(strTexto, "[+]", "")
        strTexto = Regex.Replace(strTexto, "[:]", "")
        strTexto = Regex.Replace(strTexto, "[;]", "")
        Return Regex.Replace(strTexto, "[,%'*]", "")
    End Function

    ''' <summary>
    ''' Remove do texto a formatação
    ''' </summary>
    <Extension()>
    Function LimparTextoPix(strTexto As String) As String
        ' Uses the same accent folding as LimparTexto, but the removal set differs: hyphens,
        ' underscores and equals signs are removed here, while plus signs, colons and semicolons
        ' are kept.
        strTexto = Regex.Replace(strTexto, "[ÁÀÂÃ]", "A")
        strTexto = Regex.Replace(strTexto, "[ÉÈÊ]", "E")
        strTexto = Regex.Replace(strTexto, "[Í]", "I")
        strTexto = Regex.Replace(strTexto, "[ÓÒÔÕ]", "O")
        strTexto = Regex.Replace(strTexto, "[ÚÙÛÜ]", "U")
        strTexto = Regex.Replace(strTexto, "[Ç]", "C")
        strTexto = Regex.Replace(strTexto, "[áàâã]", "a")
        strTexto = Regex.Replace(strTexto, "[éèê]", "e")
        strTexto = Regex.Replace(strTexto, "[í]", "i")
        strTexto = Regex.Replace(strTexto, "[óòôõ]", "o")
        strTexto = Regex.Replace(strTexto, "[úùûü]", "u")
        strTexto = Regex.Replace(strTexto, "[ç]", "c")
        strTexto = Regex.Replace(strTexto, "[ª]", "")
        strTexto = Regex.Replace(strTexto, "[º]", "")
        strTexto = Regex.Replace(strTexto, "[.]", "")
        strTexto = Regex.Replace(strTexto, "[/]", "")
        strTexto = Regex.Replace(strTexto, "[(]", "")
        strTexto = Regex.Replace(strTexto, "[)]", "")
        strTexto = Regex.Replace(strTexto, "[-]", "")
        strTexto = Regex.Replace(strTexto, "[_]", "")
        strTexto = Regex.Replace(strTexto, "[=]", "")
        Return Regex.Replace(strTexto, "[,%'*]", "")
    End Function

    ''' <summary>
    ''' Parses into a 32-bit Integer. A failed parse leaves r at 0, so "0", "", Nothing and "abc"
    ''' all return 0 and cannot be told apart by the caller.
    ''' </summary>
    <Extension()>
    Public Function ToInt16(ByVal value As String) As Integer
        Dim r As Integer = 0
        Int32.TryParse(value, r)
        Return r
    End Function

    ''' <summary>
    ''' value.ToString is called first, so Nothing throws NullReferenceException before any parsing
    ''' happens. Text that does not parse gives 0, and parsing follows the current culture's decimal
    ''' separator.
    ''' </summary>
    <Extension()>
    Public Function ToObjectDouble(ByVal value As Object) As Double
        Dim r As Double = 0
        Double.TryParse(value.ToString, r)
        Return r
    End Function

    ''' <summary>
    ''' Text that is not an integer gives 0, and so does a number out of Int32 range, because
    ''' TryParse fails on both. Nothing throws on ToString.
    ''' </summary>
    <Extension()>
    Public Function ToObjectInt32(ByVal value As Object) As Integer
        Dim r As Integer = 0
        Int32.TryParse(value.ToString, r)
        Return r
    End Function

    ''' <summary>
    ''' Same pattern as ToObjectInt32, but the range is Int64.
    ''' </summary>
    <Extension()>
    Public Function ToObjectInt64(ByVal value As Object) As Long
        Dim r As Long = 0
        Int64.TryParse(value.ToString, r)
        Return r
    End Function

    <Extension()>
    Public Function ToInt32(ByVal value As String) As Integer
        Dim r As Integer = 0
        Int32.TryParse(value, r)
        Return r
    End Function

    <Extension()>
    Public Function ToInt64(ByVal value As String) As Long
        Dim r As Long = 0
        Int64.TryParse(value, r)
        Return r
    End Function

    ''' <summary>
    ''' Parses with the current culture, so whether "1,5" or "1.5" reads as one and a half depends
    ''' on the machine settings. A failed parse gives 0.
    ''' </summary>
    <Extension()>
    Public Function ToDecimal(ByVal value As String) As Decimal
        Dim r As Decimal = 0
        [Decimal].TryParse(value, r)
        Return r
    End Function

    ''' <summary>
    ''' Only "True" or "False" in any letter case, with surrounding spaces allowed, parses. "1",
    ''' "sim" and Nothing all give False.
    ''' </summary>
    <Extension()>
    Public Function ToBool(ByVal value As String) As Boolean
        Dim r As Boolean = False
        Boolean.TryParse(value, r)
        Return r
    End Function

    ''' <summary>
    ''' Drops the time of day by formatting and reparsing the date. The round trip depends on the
    ''' current culture reading dd/MM/yyyy; where it does not parse, ToDateTime returns
    ''' DateTime.MinValue.
    ''' </summary>
    <Extension()>
    Public Function ToDate(ByVal value As DateTime) As DateTime
        Return value.ToString("dd/MM/yyyy").ToDateTime
    End Function

    <Extension()>
    Public Function ToDateTime(ByVal value As String) As DateTime
        ' A failed parse, including Nothing or an empty string, returns DateTime.MinValue. Callers
        ' test for that value instead of catching an exception.
        Dim r As DateTime = DateTime.MinValue
        DateTime.TryParse(value, r)
        Return r
    End Function

    ''' <summary>
    ''' Both bounds are inclusive: 5.IsBetween(1, 5) is True. If start is greater than end, no item
    ''' can satisfy both comparisons, so the result is always False.
    ''' </summary>
    <Extension()>
    Public Function IsBetween(Of T As IComparable)(ByVal item As T, ByVal start As T, ByVal [end] As T) As Boolean
        Return (item.CompareTo(start) >= 0 AndAlso item.CompareTo([end]) <= 0)
    End Function

    ''' <summary>
    ''' Script:
    ''' IsDate("18/05/1985")
    ''' </summary>
    ''' <param name="value">String formatada</param>
    ''' <returns>Boolean</returns>
    <Extension()>
    Public Function IsDate(ByVal value As String) As Boolean
        ' Trim runs before parsing, so Nothing throws instead of returning False. The parsed value
        ' is thrown away; only success is reported.
        Dim r As DateTime = DateTime.MinValue
        If DateTime.TryParse(value.Trim, r) Then Return True
        Return False
    End Function

    ''' <summary>
    ''' Script: Retorna o ultimo dia do mes passado por parametros
    ''' Date.UltimoDiaMes(Date.Now)
    ''' </summary>
    ''' <param name="value">Date</param>
    ''' <returns>Date</returns>
    <Extension()>
    Public Function UltimoDiaMes(ByVal value As DateTime) As DateTime
        ' The time of day is dropped, so the result is midnight on the last day of the month.
        ' DaysInMonth handles leap years, so a February in a leap year gives day 29.
        Return New DateTime(value.Year, value.Month, DateTime.DaysInMonth(value.Year, value.Month))
    End Function

    <Extension()>
    Public Function IsNumeric(ByVal value As String) As Boolean
        ' NumberStyles.Any with a Nothing provider uses the current culture and accepts signs,
        ' spaces, thousands separators, currency symbols, parentheses and exponents. Because of
        ' this, a True result does not guarantee that the string holds digits only.
        Dim number As Double = 0.0
        Return Double.TryParse(value, NumberStyles.Any, Nothing, number)
    End Function

    <Extension()>
    Public Function ValuesNumeric(ByVal value As String) As String
        Dim result As String = String.Empty

        ' Char.IsNumber also accepts Unicode numeric characters other than 0-9, and those are kept
        ' in the result too. A Nothing value throws on enumeration.
        For Each _number In value
            If Char.IsNumber(_number) Then result &= _number
        Next

        Return result
    End Function

    <Extension()>
    Public Function Left(ByVal value As String, ByVal length As Integer) As String
        ' A string shorter than length is returned whole instead of throwing.
        If value.Length < length Then Return value
        Return value.Substring(0, length)
    End Function

    <Extension()>
    Public Function Right(ByVal value As String, ByVal length As Integer) As String
        ' Unlike Left, this has no length guard: when length exceeds value.Length, the start index
        ' is negative and Substring throws ArgumentOutOfRangeException. CalculaDVCodBarras relies
        ' on that shape when it walks back through a 43-character sequence.
        Return value.Substring(value.Length - length, length)
    End Function

    <Extension()>
    Public Function RoundDecimalLow(ByVal value As Decimal) As Decimal
        ' Truncates toward zero at two decimals: 2.999 gives 2.99 and -1.555 gives -1.55.
        Return Math.Truncate(value * 100) / 100
    End Function

    <Extension()>
    Public Function RoundDecimalToIntHigh(ByVal value As Decimal) As Integer
        ' Ceiling rounds toward positive infinity, so 2.1 gives 3 and -2.1 gives -2. Values beyond
        ' the Int32 range throw OverflowException in Convert.ToInt32.
        Return Convert.ToInt32(Math.Truncate(Math.Ceiling(value)))
    End Function

    <Extension()>
    Public Function RoundDecimalToIntLow(ByVal value As Decimal) As Integer
        ' Floor rounds toward negative infinity, so 2.9 gives 2 and -2.1 gives -3.
        Return Convert.ToInt32(Math.Truncate(Math.Floor(value)))
    End Function

    <Extension()>
    Public Function RoundDecimal(ByVal value As Decimal, Optional ByVal tamanho As Integer = 2) As Decimal
        ' Math.Round on Decimal uses banker's rounding by default, so 2.125 gives 2.12 and 2.135
        ' gives 2.14.
        Return Math.Round(value, tamanho)
    End Function

    <Extension()>
    Public Function ChaveNfe(ByVal chave As String) As String
        ' Appends one mod-11 check digit to the given digits and returns the longer string.
        Dim soma As Integer = 0
        Dim resto As Integer = 0
        Dim digito As Long = 0
        ' Weights are applied from the left and cycle through this table. For a 43-digit key the
        ' last index, 42, has 42 mod 8 = 2, which selects weight 2, so read from the right the
        ' weights run 2 through 9 and repeat.
        Dim algs() As Integer = {4, 3, 2, 9, 8, 7, 6, 5}

        For i As Integer = 0 To chave.Length - 1
            ' Integer.Parse throws FormatException on any non-digit character, so the key must
            ' hold digits only.
            soma += algs(i Mod 8) * Integer.Parse(chave.Substring(i, 1))
        Next

        resto = soma Mod 11

        ' Remainders 0 and 1 both give digit 0. For example, "12" gives 4*1 + 3*2 = 10, the
        ' remainder is 10, the digit is 1 and the result is "121".
        If resto = 0 OrElse resto = 1 Then
            digito = 0
        Else
            digito = 11 - resto
        End If

        Return chave & digito.ToString()
    End Function

    <Extension()>
    Public Function ValidadeCnpj(ByVal value As String) As Boolean
        Dim _algCnpj() As Integer = {5, 4, 3, 2, 9, 8, 7, 6, 5, 4, 3, 2}
        Dim _algCnpj2() As Integer = {6, 5, 4, 3, 2, 9, 8, 7, 6, 5, 4, 3, 2}

        value = value.Trim()
        ' Only dots, dashes and slashes are removed. Any other non-digit left in the first twelve
        ' characters makes Integer.Parse throw instead of returning False.
        value = value.Replace(".", "").Replace("-", "").Replace("/", "")

        If value.Length <> 14 Then Return False

        ' The first check digit is computed over the first twelve digits only. It is then
        ' appended, and the second check digit is computed over those thirteen.
        Dim _cnpj As String = value.Substring(0, 12)

        Dim _soma As Integer
        _soma = 0

        For i As Integer = 0 To 11
            _soma = _soma + (Integer.Parse(_cnpj(i).ToString()) * _algCnpj(i))
        Next

        Dim _resto As Integer
        _resto = _soma Mod 11

        ' The same rule is used for both digits: a remainder below 2 gives 0, otherwise 11 minus
        ' the remainder, so a remainder of 7 gives digit 4.
        If _resto < 2 Then
            _resto = 0
        Else
            _resto = 11 - _resto
        End If

        Dim _digito As String = _resto.ToString()
        _cnpj = _cnpj + _digito

        _soma = 0
        For i As Integer = 0 To 12
            _soma = _soma + (Integer.Parse(_cnpj(i).ToString()) * _algCnpj2(i))
        Next

        _resto = _soma Mod 11

        If _resto < 2 Then
            _resto = 0
        Else
            _resto = 11 - _resto
        End If

        _digito = _digito & _resto.ToString()

        ' The two computed digits are compared with the last two characters of the cleaned input.
        Return value.EndsWith(_digito)
    End Function

    ''' <summary>
    ''' Valida se o CPF é valido
    ''' </summary>
    <Extension()>
    Public Function ValidadeCpf(ByVal value As String) As Boolean
        Dim Soma As Integer = 0
        Dim Soma2 As Integer = 0
        Dim Resto As Integer = 0

        ' Only dashes and dots are stripped here, so a slash makes the length check or the digit
        ' check fail.
        value = value.Trim()
        value = value.Replace("-", "")
        value = value.Replace(".", "")

        If value.Length <> 11 Then Return False

        ' Strings made of one repeated digit pass the arithmetic check, so they are rejected here
        ' and fall through to the final Return False.
        If _
            Not value.Equals("00000000000") AndAlso Not value.Equals("11111111111") AndAlso
            Not value.Equals("22222222222") AndAlso Not value.Equals("33333333333") AndAlso
            Not value.Equals("44444444444") AndAlso Not value.Equals("55555555555") AndAlso
            Not value.Equals("66666666666") AndAlso Not value.Equals("77777777777") AndAlso
            Not value.Equals("88888888888") AndAlso Not value.Equals("99999999999") Then
            ' Non-digits are rejected before Integer.Parse runs, so this function returns False
            ' rather than throwing.
            For Each c In value
                If Not Char.IsNumber(c) Then Return False
            Next

            Dim cpfWork(10) As Integer

            For i As Integer = 0 To value.Length - 1
                cpfWork(i) = Integer.Parse(value(i).ToString())
            Next

            ' The bound is 11 - 2 - 1 = 8, so the loop covers the nine base digits. Soma uses
            ' weights 10 down to 2 for the first check digit, and Soma2 uses weights 11 down to 3
            ' for the second.
            For i As Integer = 0 To cpfWork.Length - 2 - 1
                Soma += cpfWork(i) * (10 - i)
                Soma2 += cpfWork(i) * (11 - i)
            Next

            Resto = Soma Mod 11
            If Resto < 2 Then
                Resto = 0
            Else
                Resto = 11 - Resto
            End If

            If cpfWork(9) <> Resto Then Return False

            ' The second check digit also weighs the first check digit, with weight 2. Adding it
            ' here completes the weights 11 through 2 over ten digits.
            Soma2 += Resto * 2
            Resto = Soma2 Mod 11
            If Resto < 2 Then
                Resto = 0
            Else
                Resto = 11 - Resto
            End If

            If cpfWork(10) <> Resto Then Return False
            Return True
        End If

        Return False
    End Function

    ''' <summary>
    ''' Valida o codigo EAN de qualquer tipo
    ''' </summary>
    <Extension()>
    Public Function ValidadeCodeEan(ByVal value As String) As Boolean
        Dim Result As Boolean = True
        Dim Ret As Boolean = False
        ' Only 8 and 13 characters are accepted. The final check digit is left out of the sums,
        ' because the loop stops at Length - 2.
        If (IsNumeric(value) AndAlso (value.Length = 8 OrElse value.Length = 13)) Then
            Dim par As Integer = 0
            Dim impar As Integer = 0
            Dim soma As Integer = 0
            Dim digitoCodBarras As Integer
            For i As Integer = 0 To value.Length - 2
                ' Indexes are counted from 0 at the left, so an even i means an odd 1-based
                ' position.
                If ((i Mod 2) = 0) Then
                    impar += Integer.Parse(value.Substring(i, 1))
                Else
                    par += Integer.Parse(value.Substring(i, 1))
                End If
            Next
            'Formula de somatório do EAN de 13 digitos
            If (value.Length = 13) Then
                ' EAN-13 triples the even 1-based positions and EAN-8 triples the odd ones, which
                ' puts weight 3 on the digit just left of the check digit in both. For
                ' "4006381333931": the odd positions sum to 20, the even ones to 23*3 = 69, the
                ' total is 89, the digit is 10 - 9 = 1, and it matches the last digit.
                par = par * 3
            Else
                'Formula de somatório do EAN de 8 digitos
                impar = impar * 3
            End If
            soma = par + impar
            digitoCodBarras = 10 - (soma Mod 10)
            ' A sum that is a multiple of ten would give 10, and that is mapped to check digit 0.
            If (digitoCodBarras = 10) Then digitoCodBarras = 0
            Ret = (digitoCodBarras = Integer.Parse(value.Substring(value.Length - 1, 1)))
        End If
        Return (Ret)
    End Function

    ''' <summary>
    ''' res has twelve slots, so a value longer than twelve characters throws
    ''' IndexOutOfRangeException. Subtracting 48 turns a character code from '0' to '9' into its
    ''' digit value.
    ''' </summary>
    Private Function DigitValidadorEan13(ByVal value As String) As String
        Dim peso() As Integer = {1, 3, 1, 3, 1, 3, 1, 3, 1, 3, 1, 3}
        Dim res() As Integer = New Integer(11) {}
        Dim re As Integer = 0, sum As Integer = 0, dozen As Integer = 0
        For i As Integer = 0 To value.Length - 1
            res(i) = peso(i) * (Convert.ToInt16(value(i)) - 48)
        Next
        sum = res.Sum()
        ' Works out the next multiple of ten above sum. Sums below 10 use ten, and exact multiples
        ' stay as they are, so the result is 0. For example, a sum of 89 gives dozen 9 and digit
        ' 1.
        If sum Mod 10 <> 0 AndAlso sum > 10 Then
            dozen = (sum \ 10) + 1
        Else
            If sum < 10 Then
                dozen = 1
            Else
                dozen = (sum \ 10)
            End If
        End If
        re = dozen * 10 - sum
        Return re.ToString()
    End Function

    <Extension()>
    Public Function DigitoModule11(ByVal value As Integer) As Integer
        Dim peso() As Integer = {2, 3, 4, 5, 6, 7, 8, 9, 2, 3, 4, 5, 6, 7, 8, 9}
        Dim sum As Integer = 0, mult As Integer = 0, index As Integer = 0
        Dim valueStr As String = value.ToString()
        ' Weights 2 to 9 are applied from the rightmost digit and cycle. A negative value throws
        ' FormatException when the "-" sign is converted.
        If valueStr.Length() > 16 Then Throw New Exception("Número não suportado pela função!")
        For i As Integer = valueStr.Length() - 1 To 0 Step -1
            sum += Convert.ToInt32(valueStr(i).ToString()) * peso(index)
            index += 1
        Next

        ' Multiplying by 10 before taking mod 11 gives the check digit directly. For 123: 3*2 +
        ' 2*3 + 1*4 = 16, 160 mod 11 = 6, so the digit is 6. Results of 10 become 0.
        mult = (sum * 10) Mod 11

        Dim result = mult
        If mult >= 10 Then
            result = 0
        End If

        Return result
    End Function

    ''' <summary>
    ''' Função que calcula o dígito módulo 11 do valor pasado por parâmetro, necessário para a geração do código de barra.
    ''' </summary>
    ''' <param name="value">Valor que será gerado o dígito verificador.</param>
    <Extension()>
    Public Function DigitoModulo11(ByVal value As String) As String

        ' peso has only eight entries and index grows once per character, so input longer than
        ' eight digits throws IndexOutOfRangeException.
        Dim peso() As Integer = {2, 3, 4, 5, 6, 7, 8, 9}
        Dim sum As Integer = 0
        Dim mult As Integer = 0
        Dim index As Integer = 0
        Dim valueStr As String = value.ToString()
        For i As Integer = valueStr.Length - 1 To 0 Step -1
            sum += Convert.ToInt32(valueStr(i).ToString()) * peso(index)
            index += 1
        Next

        mult = (sum * 10) Mod 11

        Dim result = mult
        If mult >= 10 Then
            result = 0
        End If

        Return result.ToString
    End Function

    <Extension()>
    Public Function DigitoModule10(ByVal strText As String) As Integer
        Dim weight As Integer = 2, sum As Integer = 0
        ' Weighting starts at 2 on the leftmost character. Products above 9 have 9 subtracted,
        ' which equals adding their two digits. For "12": 1*2 + 2*1 = 4, giving 6.
        For Each [char] In strText.ToCharArray()
            Dim digit As Integer = Convert.ToInt32([char].ToString()) * weight
            sum += If(digit > 9, digit - 9, digit)
            weight = If(weight = 2, 1, 2)
        Next
        ' A sum that is a multiple of ten returns 10 here; no mapping to 0 is applied.
        Return 10 - (sum Mod 10)
    End Function

    ''' <summary>
    ''' An empty string returns -1 as a marker. Otherwise digits are weighted 2, 1, 2, … starting
    ''' from the rightmost one.
    ''' </summary>
    Public Function Modulo10(ByVal valor As String) As Integer

        If valor.Length = 0 Then Return -1

        Dim digito As Integer = 0
        Dim Result As Integer = 0
        Dim Extra As Integer = 0
        Dim posicao As Integer = 0
        Dim Multiplicador As Integer = 0

        Multiplicador = 2
        Result = 0
        posicao = valor.Length
        Do While posicao >= 1
            Extra = Integer.Parse(valor.Substring(posicao - 1, 1)) * Multiplicador
            If Extra <= 9 Then
                Result = Result + Extra
            Else
                ' A product above 9 can only have two digits, since the highest is 9*2 = 18, so
                ' adding its first and second characters gives the digit sum; for example, 14
                ' gives 5.
                Result = Result + (Integer.Parse(Extra.ToString.Substring(0, 1)) + Integer.Parse(Extra.ToString.Substring(1, 1)))
            End If
            If Multiplicador = 2 Then
                Multiplicador = 1
            Else
                Multiplicador = 2
            End If

            posicao = posicao - 1
        Loop

        digito = 10 - (Result Mod 10)
        ' A total that is a multiple of ten gives 10, which becomes 0. For "123": 3*2 + 2*1 + 1*2
        ' = 10, so the digit is 0.
        If digito > 9 Then digito = 0

        Modulo10 = digito

    End Function

    ''' <summary>
    ''' Função que calcula o dígito módulo 10 do valor pasado por parâmetro, necessário para a geração do código de barra.
    ''' </summary>
    ''' <param name="strNumero">Valor que será gerado o dígito verificador.</param>
    <Extension()>
    Public Function CalculoDV10(ByVal strNumero As String) As String

        Dim fator As Integer = 0
        Dim A As Integer = 0
        Dim b As Integer = 0
        Dim total As Integer = 0
        Dim produto As Integer = 0

        ' Uses the module's IsNumeric, which is culture-based. A failed check returns an empty
        ' string instead of a digit.
        If Not IsNumeric(strNumero) Then
            CalculoDV10 = String.Empty
            Exit Function
        End If

        fator = 2 '1° dígito será multiplicado por esse numero
        A = strNumero.Length - 1

        ' The loop runs down to index 0, so every character is part of the sum. The rightmost
        ' character gets weight 2.
        Do While A >= 0

            b = ToInt32(strNumero.Substring(A, 1)) * fator

            If b > 9 Then

                ' A product such as 7*2 = 14 is reduced to 1 + 4 = 5 using the module's Left and
                ' Right helpers.
                b = ToInt32(Left(b.ToString, 1)) + ToInt32(Right(b.ToString, 1))

            End If

            total += b

            fator = If(fator = 2, 1, 2)
            A -= 1

        Loop


        Dim produtoResult As Integer = 0

        ' Rounds the total up to the next ten. Example: total 23 gives 30 - 23 = 7. A multiple of
        ' ten stays as it is, so its digit is 0.
        If total Mod 10 = 0 Then
            produtoResult = total
        Else
            produtoResult = (10 * (total \ 10 + 1))
        End If

        produto = produtoResult - total

        '***** Se o último dígito for zero, o DV deve ser zero
        If produto = 0 Then
            CalculoDV10 = "0"
            Exit Function
        End If

        CalculoDV10 = produto.ToString

    End Function

    ''' <summary>
    '''  Calcula o Digito do Código de Barra
    ''' </summary>
    ''' <param name="sequencia">Seqüência numérica de 43 Digitos</param>
    ''' <returns>Inteiro de um dígitos</returns>
    <Extension()>
    Public Function CalculaDVCodBarras(ByVal sequencia As String) As Integer

        ' Always reads exactly 43 characters: Right(sequencia, X) followed by Substring(0, 1)
        ' picks the character X places from the end. Longer input uses only its last 43
        ' characters, while shorter input makes Right throw.
        Dim R As Integer = 0
        Dim X As Integer = 0
        Dim Total As Integer = 0
        Dim mult As Integer = 0
        Dim resto As Integer = 0
        Dim digito As Integer = 0

        Dim valor As String = ""

        mult = 2

        For X = 1 To 43
            valor = Right(sequencia, X).Substring(0, 1)

            ' Weights start at 2 on the rightmost character, rise to 9, then wrap back to 2.
            ' Non-digits count as 0, because ToInt32 returns 0 when parsing fails.
            If mult > 9 Then
                mult = 2
                R = 0
            End If

            R = ToInt32(valor) * mult
            Total += R
            mult += 1
        Next

        resto = Total Mod 11
        ' A remainder of 0 gives 11 and a remainder of 1 gives 10; both are mapped to 1, so this
        ' function never returns 0.
        digito = 11 - resto
        If digito = 10 Or digito = 11 Then
            ' 1 (um) caso o módulo 11 resulte em 10 ou 11
            Return 1
        Else
            Return digito
        End If

    End Function

    <Extension()>
    Public Function DateNow(ByVal value As DateTime) As DateTime

        ' The argument is ignored. The current date is formatted with the short date pattern and
        ' parsed back, both in the current culture, which yields today at midnight.
        Return Convert.ToDateTime(DateTime.Now.ToString("d"))

    End Function

    ''' <summary>
    ''' Nome da maquina local
    ''' </summary>
    ''' <param name="value">Obrigatório passar um valor para que o retorno da função não seja nulo, mesmo que seja vazio</param>
    <Extension()>
    Public Function ComputerName(ByVal value As String) As String

        ' The argument is ignored; it only gives the extension method something to be called on.
        Return System.Windows.Forms.SystemInformation.ComputerName

    End Function

#End Region

#Region "T - Functions "

    <Extension()>
    Public Function PadLeftT(Of T As IConvertible)(ByVal value As T, ByVal length As Integer, _
    Optional padChar As Char = "0"c, Optional decimalFormat As Boolean = False) As String
        ' Only Int16, Int32, Int64 and Decimal get special handling; every other type uses the
        ' default branch at the end. PadLeft never truncates, so values longer than length come
        ' back whole.
        Select Case value.GetType()
            Case GetType(Int16), GetType(Int32), GetType(Int64)
                Return value.ToString(Nothing).PadLeft(length, padChar)
            Case GetType(Decimal)
                If Boolean.Equals(decimalFormat, True) Then
                    Dim _v As Decimal = value.ToDecimal(CultureInfo.InvariantCulture.NumberFormat)
                    Return _v.ToString.PadLeft(length, padChar)
                End If

                ' Without decimalFormat, the value is written as hundredths with no separator:
                ' 12.345 becomes 1234, and with length 8 that gives "00001234". With
                ' decimalFormat, the default current-culture ToString is padded instead.
                Dim v As Decimal = value.ToDecimal(CultureInfo.InvariantCulture.NumberFormat) * 100
                Return Convert.ToInt64(Math.Truncate(v)).ToString.PadLeft(length, padChar)
        End Select

        Return value.ToString(Nothing).PadLeft(length, padChar)
    End Function

    <Extension()>
    Public Function PadRightT(Of T)(ByVal value As T, ByVal length As Integer, _
    Optional padChar As Char = " "c) As String
        ' Padding does not cut longer text, so the result can be longer than length. A Nothing
        ' value throws on ToString.
        Return value.ToString.PadRight(length, padChar)
    End Function

    <Extension()>
    Public Function NumberPagesListT(Of T)(ByVal lstPagina As IEnumerable(Of T), ByVal itensPagina As Integer) As Integer
        ' Uses ceiling division, so 25 items at 10 per page gives 2.5, which becomes 3. An empty
        ' list gives 0, and itensPagina 0 throws DivideByZeroException.
        Return (CDec(lstPagina.Count()) / itensPagina).RoundDecimalToIntHigh()
    End Function

    <Extension()>
    Public Function PagesListT(Of T)(ByVal lstPagina As IEnumerable(Of T), ByVal itensPagina As Integer, ByVal page As Integer) As List(Of T)
        ' Pages are 1-based: page 3 at 10 per page skips 20 and takes 10. A page past the end
        ' returns an empty list.
        Return lstPagina.Skip((page - 1) * itensPagina).Take(itensPagina).ToList()
    End Function

    <Extension()>
    Public Function PagesListT(Of T As Class)(ByVal lstT As List(Of T), ByVal itensPagina As Integer, ByVal page As Integer) As List(Of T)
        ' For a List of a reference type, this overload is more specific than the IEnumerable one,
        ' so it is the one chosen. The result is the same.
        Return lstT.Skip((page - 1) * itensPagina).Take(itensPagina).ToList()
    End Function

    <Extension()>
    Public Function NumberPagesListT(Of T As Class)(ByVal lstT As List(Of T), ByVal itensPagina As Integer) As Integer
        Return (CDec(lstT.Count) / itensPagina).RoundDecimalToIntHigh()
    End Function

    <Extension()>
    Public Function CastList(Of T)(obj As Object, type As T) As List(Of T)
        ' The type argument is used only so the compiler can infer T; its value is never read. An
        ' object of another type throws InvalidCastException.
        Return CType(obj, List(Of T))
    End Function

    <Extension()>
    Public Function Cast(Of T)(obj As Object, type As T) As T
        ' As with CastList, the second argument only fixes T. DirectCast performs no conversion,
        ' so a mismatched type throws.
        Return DirectCast(obj, T)
    End Function

    ''' <summary>
    ''' Abre somente uma instancia de um formulário
    ''' mdiPrincipal.OpenForms(New frmTeste)
    ''' </summary>
    <Extension()>
    Public Sub OpenForm(ByVal frm As Form)
        Dim formCheck As Form = frm

        ' OpenForms is searched by the form's Name, so two different forms sharing a Name are
        ' treated as the same one.
        formCheck = Application.OpenForms(frm.Name)
        If formCheck Is Nothing Then
            frm.Show()
        Else
            ' The new instance is disposed and the already open form is brought forward instead.
            ' The caller must not use the form it passed after this, because frm is a ByVal copy
            ' and clearing it does not touch the caller's reference.
            frm.Dispose()
            frm = Nothing

            formCheck.Show()
            formCheck.Activate()
            formCheck.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Converter objetos obj to null
    ''' </summary>
    <Extension()>
    Public Function ConvertToNull(obj As Object, objType As Type) As Object
        ' Only Nothing is replaced with a default; DBNull.Value and all other values are returned
        ' unchanged. A Nothing value whose type is not listed also comes back as Nothing.
        If Object.Equals(obj, Nothing) Then
            Select Case objType
                Case GetType(Decimal), GetType(Single), GetType(Double), GetType(Short), GetType(Integer), GetType(Long), _
                     GetType(Byte)
                    ' The literal 0 is a boxed Integer, whichever numeric type was requested, so a
                    ' caller that unboxes it as Decimal or Long must convert rather than cast.
                    Return 0
                Case GetType(Boolean)
                    Return False
                Case GetType(DateTime)
                    Return New DateTime(1900, 1, 1)
                Case GetType(String)
                    Return String.Empty
                Case GetType(Char)
                    Return Chr(32)
            End Select
            Return obj
        End If

        Return obj
    End Function

    <Extension()>
    Public Function IsNullableType(ByVal valueType As Type) As Boolean
        ' GetType(Integer?) gives True and GetType(Integer) gives False. Non-generic types stop at
        ' the first test.
        Return valueType.IsGenericType AndAlso valueType.GetGenericTypeDefinition().Equals(GetType(Nullable(Of )))
    End Function

    <Extension()>
    Public Function GetValueNull(Of T)(ByVal reader As IDataReader, ByVal columnIndex As Integer) As T
        Dim value As Object = reader(columnIndex)
        Dim objType As Type = GetType(T)

        ' DBNull becomes the default of T: Nothing for reference and nullable types, 0 or False
        ' for value types.
        If value IsNot DBNull.Value Then
            If Not IsNullableType(objType) Then
                ' Convert.ChangeType lets a column stored, for example, as Int64 be read as
                ' Integer. Overflow or an incompatible type throws.
                Return DirectCast(Convert.ChangeType(value, objType), T)
            End If

            ' Nullable targets skip ChangeType and rely on the boxed value already having the
            ' underlying type, so a boxed Integer can be read as Integer?.
            Return DirectCast(value, T)
        End If

        Return CType(Nothing, T)
    End Function

    ''' <summary>
    ''' Converter objtos em Generics
    ''' text.ConvertTo(Of Integer)
    ''' </summary>
    <Extension()>
    Public Function ConvertTo(Of T)(ByVal text As Object) As T
        ' Conversion uses the current culture, so "1,5" to Decimal depends on the machine
        ' settings. Text that cannot be converted throws instead of returning a default.
        Return DirectCast(Convert.ChangeType(text, GetType(T)), T)
    End Function

    ''' <summary>
    ''' tela.ObjectDerived(Of Pessoa)
    ''' objeto.ObjectDerived(Of Pessoa)
    ''' </summary>
    <Extension()>
    Public Function ObjectDerived(Of T As {Class, New}, F)(ByVal classBase As F) As T
        Dim obj = Activator.CreateInstance(Of T)()
        ' Public properties of the source's runtime type are copied when T has a property with the
        ' same name and exactly the same type. Reference-typed values are assigned as is, so both
        ' objects then share them.
        Dim _properties = (classBase.[GetType]().GetProperties()).ToList()

        For Each pInfo In _properties
            Dim property_i = GetType(T).GetProperty(pInfo.Name, pInfo.PropertyType)
            If Not property_i Is Nothing Then
                ' A matching property on T with no setter makes SetValue throw.
                property_i.SetValue(obj, pInfo.GetValue(classBase, Nothing), Nothing)
            End If
        Next

        Return obj
    End Function

    <Extension()>
    Public Function ListObjectDerived(Of T As {Class, New}, F)(ByVal lstBase As List(Of F)) As List(Of T)
        Dim lstResult As New List(Of T)()
        ' Each element is copied the same way as in ObjectDerived, using that element's own
        ' runtime type, and the result keeps the source order.
        For Each obj In lstBase
            Dim objI = Activator.CreateInstance(Of T)()
            Dim _properties = (obj.[GetType]().GetProperties()).ToList()

            For Each pInfo In _properties
                Dim property_i = GetType(T).GetProperty(pInfo.Name, pInfo.PropertyType)
                If Not property_i Is Nothing Then
                    property_i.SetValue(objI, pInfo.GetValue(obj, Nothing), Nothing)
                End If
            Next

            lstResult.Add(objI)
        Next

        Return lstResult
    End Function

    ''' <summary>
    ''' var options = cliente.CloneObject
    ''' </summary>
    <Extension()>
    Public Function CloneObject(Of T As {Class, New})(ByVal classBase As T) As T
        Dim obj = Activator.CreateInstance(Of T)()
        ' The copy is shallow: collections and other objects inside are shared with the original
        ' rather than duplicated.
        Dim _properties = (classBase.[GetType]().GetProperties()).ToList()

        For Each pInfo In _properties
            Dim property_i = GetType(T).GetProperty(pInfo.Name, pInfo.PropertyType)
            If Not property_i Is Nothing Then
                property_i.SetValue(obj, pInfo.GetValue(classBase, Nothing), Nothing)
            End If
        Next

        Return obj
    End Function

    <Extension()>
    Public Function QuebrarString(ByVal strTexto As String, ByVal tamanhoLinha As Integer) As String
        ' Runs of spaces produce empty entries, and those are removed so they do not count toward
        ' line length.
        Dim lstPalavras As List(Of String) = strTexto.Split(New Char() {" "c}).ToList()
        Dim resultado As String = String.Empty
        Dim linha As String = String.Empty

        If lstPalavras.Count > 0 Then lstPalavras.RemoveAll(Function(palavraVazia) palavraVazia.Length = 0)

        For Each palavra In lstPalavras
            ' linha collects words without spaces, so the length measured ignores the separators.
            ' Once it reaches or passes tamanhoLinha, that word starts a new line and linha is
            ' reset. For "aa bb cc" with width 4, the result is "aa ", a line break, then "bb cc
            ' ", with a trailing space.
            linha &= palavra
            If linha.Length < tamanhoLinha Then
                resultado = resultado & palavra & " "
            ElseIf linha.Length = tamanhoLinha Then
                resultado = resultado & Environment.NewLine & palavra & " "
                linha = String.Empty
            ElseIf linha.Length > tamanhoLinha Then
                resultado = resultado & Environment.NewLine & palavra.Trim() & " "
                linha = String.Empty
            End If
        Next

        Return resultado
    End Function

#End Region

End Module
