' Stands in for BarcodeLib (the barcode image library): Code 128 images drawn by ZXing.Net.
Namespace BarcodeLib

    Public Enum TYPE
        UNSPECIFIED = 0
        CODE128 = 1
        CODE128A = 2
        CODE128B = 3
        CODE128C = 4
    End Enum

    Public Class Barcode
        Public Property RawData As String = ""
        Public Property EncodedType As TYPE = TYPE.UNSPECIFIED
        Public Property EncodedImage As Image

        Public Sub New()
        End Sub

        Public Sub New(ByVal data As String, ByVal iType As TYPE)
            RawData = data
            EncodedType = iType
        End Sub

        ''' <summary>
        ''' Draws data as a Code 128 symbol of the given size in pixels. Code 128-C carries digit
        ''' pairs, so it takes digits only; a trailing odd digit is carried in code set B.
        ''' </summary>
        Public Function Encode(ByVal iType As TYPE, ByVal data As String, ByVal width As Integer, ByVal height As Integer) As Image
            If String.IsNullOrEmpty(data) Then Throw New ArgumentException("Input data not allowed to be blank.")
            If iType = TYPE.CODE128C AndAlso Not data.All(Function(c) c >= "0"c AndAlso c <= "9"c) Then
                Throw New ArgumentException("Only numeric values can be encoded with CODE128C.")
            End If
            RawData = data
            EncodedType = iType
            Dim writer As New ZXing.BarcodeWriter With {
                .Format = ZXing.BarcodeFormat.CODE_128,
                .Options = New ZXing.Common.EncodingOptions With {.Width = width, .Height = height, .PureBarcode = True, .Margin = 10}
            }
            EncodedImage = writer.Write(data)
            Return EncodedImage
        End Function

        Public Function Encode(ByVal iType As TYPE, ByVal data As String) As Image
            Return Encode(iType, data, 300, 150)
        End Function
    End Class

End Namespace
