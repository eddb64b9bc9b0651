Namespace Sml_Simple_Types
    '''<summary>
    '''Element Sml_OctetString --> Folge von Bytes
    '''</summary>
    Public Class Sml_OctetString
        Inherits Sml_Value

#Region "Eigenschaften"
        '''<summary>
        '''Die Bytes als Hex-Text ohne Trennzeichen, z.B. "0A01"
        '''</summary>
        Public ReadOnly Property ValueHEX As String
            Get
                ' BitConverter gives "0A-01" for the bytes 0A and 01; dropping the dashes yields
                ' "0A01", and an empty array yields an empty string.
                Return BitConverter.ToString(DirectCast(dotNetValue(), Byte())).Replace("-", "")
            End Get
        End Property
#End Region

#Region "Konstruktoren"
        Sub New()
            ' An empty array encodes as the single TL byte 01.
            Me.New(New Byte() {})
        End Sub

        Sub New(ByVal value As Byte())
            ' The same array is both the .NET value and the encoded data, so ToBin writes these
            ' bytes after the TL bytes.
            MyBase.New(TYP_OCTETSTRING, value, value)
        End Sub
#End Region

        Public Overrides Function ToString() As String
            ' The base ToString would show the array's type name, so the hex form is returned
            ' instead.
            If Not ToCode Then
                Return "(Nicht kodiert)"
            Else
                Return ValueHEX
            End If
        End Function
    End Class
End Namespace
