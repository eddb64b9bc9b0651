Namespace Sml_Simple_Types
    '''<summary>
    '''Element Sml_Value --> Basis der einfachen Werte (Oktettstring, Zahlen)
    '''</summary>
    Public MustInherit Class Sml_Value
        Inherits Sml_Type

        Private mTyp As Byte
        Private mValue As Object
        Private mDaten As Byte()

#Region "Konstruktoren"
        '''<summary>
        '''typ: Typ des Elements, value: der Wert, daten: seine Bytes im SML-Format
        '''</summary>
        Protected Sub New(ByVal typ As Byte, ByVal value As Object, ByVal daten As Byte())
            mTyp = typ
            mValue = value
            mDaten = daten
        End Sub
#End Region

        '''<summary>
        '''Die Bytes einer Zahl aus BitConverter, höchstwertiges Byte zuerst
        '''</summary>
        Protected Shared Function Netzordnung(ByVal daten As Byte()) As Byte()
            If BitConverter.IsLittleEndian Then
                Array.Reverse(daten)
            End If
            Return daten
        End Function

        '''<summary>
        '''TL-Bytes, gefolgt von den Daten des Werts
        '''</summary>
        Public Overrides Function ToBin() As Byte()
            Dim bytes As New List(Of Byte)(TypLaenge(mTyp, mDaten.Length, True))
            bytes.AddRange(mDaten)
            Return bytes.ToArray
        End Function

        Public Overrides Function dotNetValue() As Object
            Return mValue
        End Function

    End Class
End Namespace
