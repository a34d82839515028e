' Encodes an image into a rewound in-memory stream, applying the quality setting only when an
' installed encoder matches the requested format.
Imports System.IO
Imports System.Drawing.Imaging

Namespace Remoto
Public Class Util

    Public Shared Function ToStream(image As Image, format As ImageFormat, qualidade As Integer) As Stream
        Dim stream As New MemoryStream()
        Dim myEncoder As Encoder
        Dim myEncoderParameters As New EncoderParameters(1)
        Dim myEncoderParameter As EncoderParameter
        myEncoder = Encoder.Quality
        myEncoderParameter = New EncoderParameter(myEncoder, CLng(qualidade))
        myEncoderParameters.Param(0) = myEncoderParameter

        Dim codec As ImageCodecInfo = Nothing
        If format IsNot Nothing Then
            ' Encoders are matched by format GUID.
            codec = ImageCodecInfo.GetImageEncoders().FirstOrDefault(Function(c) c.FormatID = format.Guid)
        End If
        If codec IsNot Nothing Then
            image.Save(stream, codec, myEncoderParameters)
        Else
            ' With no matching encoder, the quality parameter is dropped.
            image.Save(stream, format)
        End If
        ' Rewinds so the caller reads the encoded bytes from the start.
        stream.Position = 0
        Return stream
    End Function
End Class
End Namespace
