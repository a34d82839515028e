''' <summary>
''' Filters keystroke codes for text boxes by returning the accepted code, or 0 to reject it.
''' SoLETRAS converts the key to upper case and accepts letters, including the accented ones in its
''' list, returning the upper-case code. SoNumeros accepts digits, and both functions also pass
''' backspace (8), enter (13) and space (32).
''' </summary>
Module ValidaTextBox

    Public Function SoLETRAS(KeyAscii As Integer) As Integer
        KeyAscii = Asc(UCase(Chr(KeyAscii)))
        If InStr("AÃÁBCÇDEÉÊFGHIÍJKLMNOPQRSTUÚVWXYZ", Chr(KeyAscii)) = 0 Then
            SoLETRAS = 0
        Else
            SoLETRAS = KeyAscii
        End If
        If KeyAscii = 8 Then SoLETRAS = KeyAscii    ' BACKSPACE '
        If KeyAscii = 13 Then SoLETRAS = KeyAscii    ' ENTER '
        If KeyAscii = 32 Then SoLETRAS = KeyAscii    ' ESPAÇO '
    End Function

    Public Function SoNumeros(Keyascii As Short) As Short

        If InStr("1234567890", Chr(Keyascii)) = 0 Then
            SoNumeros = 0
        Else
            SoNumeros = Keyascii
        End If
        Select Case Keyascii
            Case 8, 13, 32
                SoNumeros = Keyascii
        End Select
    End Function

End Module
