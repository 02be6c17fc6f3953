' Stand-in for MessagingToolkit.QRCode (MessagingToolkit.QRCode.Codec.QRCodeEncoder). The QR
' symbol is computed by the QRCoder package; this class only draws its modules into a Bitmap.
Imports QRCoder

Namespace MessagingToolkit.QRCode.Codec

    Public Class QRCodeEncoder

        Public Enum ENCODE_MODE
            [BYTE]
        End Enum

        Public Property QRCodeEncodeMode As ENCODE_MODE = ENCODE_MODE.BYTE

        ''' <summary>Pixels per module.</summary>
        Public Property QRCodeScale As Integer = 4

        ''' <summary>Encodes the text (error correction level M) as black modules on white.</summary>
        Public Function Encode(content As String) As Bitmap
            Using generador As New QRCodeGenerator(), datos As QRCodeData = generador.CreateQrCode(content, QRCodeGenerator.ECCLevel.M)
                Dim modulos = datos.ModuleMatrix
                Dim n As Integer = modulos.Count
                Dim imagen As New Bitmap(n * QRCodeScale, n * QRCodeScale)
                Using g As Graphics = Graphics.FromImage(imagen)
                    g.Clear(Color.White)
                    For y As Integer = 0 To n - 1
                        For x As Integer = 0 To n - 1
                            If modulos(y)(x) Then g.FillRectangle(Brushes.Black, x * QRCodeScale, y * QRCodeScale, QRCodeScale, QRCodeScale)
                        Next
                    Next
                End Using
                Return imagen
            End Using
        End Function
    End Class

End Namespace
