Imports System.Runtime.CompilerServices
Imports System.Text

Module PayloadExtention

    ''' <summary>
    ''' Monta o texto do PIX copia e cola (BR Code, campos EMV ID + tamanho + valor) do payload,
    ''' fechado pelo CRC16-CCITT; o mesmo texto vira o QR Code.
    ''' </summary>
    <Extension()>
    Function GenerateStringToQrCode(ByVal payload As PayloadStatico) As String
        Dim conta As String = Campo("00", "br.gov.bcb.pix") & Campo("01", payload.PixKey)
        If Not String.IsNullOrEmpty(payload.Description) Then conta &= Campo("02", payload.Description)

        Dim texto As New StringBuilder
        texto.Append(Campo("00", "01"))
        If payload.UniquePayment Then texto.Append(Campo("01", "12"))
        texto.Append(Campo("26", conta))
        texto.Append(Campo("52", "0000"))
        texto.Append(Campo("53", "986"))
        If Not String.IsNullOrEmpty(payload.Amount) Then texto.Append(Campo("54", payload.Amount))
        texto.Append(Campo("58", "BR"))
        texto.Append(Campo("59", Left(payload.Merchant.Name, 25)))
        texto.Append(Campo("60", Left(payload.Merchant.City, 15)))
        texto.Append(Campo("62", Campo("05", If(String.IsNullOrEmpty(payload.TxId), "***", payload.TxId))))
        texto.Append("6304")

        Return texto.ToString() & Crc16(texto.ToString())
    End Function

    Private Function Campo(ByVal id As String, ByVal valor As String) As String
        Return id & valor.Length.ToString("00") & valor
    End Function

    ''' <summary>
    ''' CRC16-CCITT (polinômio 1021, início FFFF) em 4 dígitos hexadecimais maiúsculos.
    ''' </summary>
    Private Function Crc16(ByVal texto As String) As String
        Dim crc As Integer = &HFFFF
        For Each b As Byte In Encoding.UTF8.GetBytes(texto)
            crc = crc Xor (CInt(b) << 8)
            For i = 1 To 8
                crc = If((crc And &H8000) <> 0, (crc << 1) Xor &H1021, crc << 1) And &HFFFF
            Next
        Next
        Return crc.ToString("X4")
    End Function

End Module
