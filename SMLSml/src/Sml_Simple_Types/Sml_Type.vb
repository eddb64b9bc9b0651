Namespace Sml_Simple_Types
    '''<summary>
    '''Element Sml_Type --> Basis aller SML-Elemente
    '''</summary>
    Public MustInherit Class Sml_Type

#Region "Konstanten"
        '''<summary>
        '''Typ eines Elements in den Bits 4 bis 6 seines ersten TL-Bytes
        '''</summary>
        Protected Const TYP_OCTETSTRING As Byte = &H0
        Protected Const TYP_INTEGER As Byte = &H5
        Protected Const TYP_UNSIGNED As Byte = &H6
        Protected Const TYP_LIST As Byte = &H7
#End Region

#Region "Eigenschaften"
        Private mToCode As Boolean = True
        ''' <summary>
        ''' False: das Element wird nicht kodiert; eine Liste schreibt an seiner Stelle 01.
        ''' </summary>
        Public Property ToCode As Boolean
            Get
                Return mToCode
            End Get
            Set(ByVal value As Boolean)
                mToCode = value
            End Set
        End Property
#End Region

        '''<summary>
        '''Ausgabe des Elements als byte-array im SML-Format
        '''</summary>
        Public MustOverride Function ToBin() As Byte()

        '''<summary>
        '''Wert des Elements als .NET-Objekt
        '''</summary>
        Public MustOverride Function dotNetValue() As Object

        Public Overrides Function ToString() As String
            If Not ToCode Then
                Return "(Nicht kodiert)"
            Else
                Return Convert.ToString(dotNetValue())
            End If
        End Function

        '''<summary>
        '''TL-Bytes: der Typ steht im ersten Byte, die Länge in je vier Bits jedes Bytes, das höchste
        '''Bit zeigt ein weiteres TL-Byte an. Mit mitTL zählt die Länge die TL-Bytes mit (Oktettstring,
        '''Zahl), sonst ist sie die Anzahl der Elemente einer Liste.
        '''</summary>
        Protected Shared Function TypLaenge(ByVal typ As Byte, ByVal laenge As Integer, ByVal mitTL As Boolean) As Byte()
            Dim anzahl As Integer = 1
            Do While laenge + If(mitTL, anzahl, 0) >= 1 << (4 * anzahl)
                anzahl += 1
            Loop
            If mitTL Then
                laenge += anzahl
            End If
            Dim tl(anzahl - 1) As Byte
            For i As Integer = 0 To anzahl - 1
                tl(i) = CByte((laenge >> (4 * (anzahl - 1 - i))) And &HF)
                If i < anzahl - 1 Then
                    tl(i) = tl(i) Or CByte(&H80)
                End If
            Next
            tl(0) = tl(0) Or CByte(typ << 4)
            Return tl
        End Function

    End Class
End Namespace
