Namespace Sml_Simple_Types
    '''<summary>
    '''Element Sml_Unsigned8 --> vorzeichenlose 8-Bit-Zahl
    '''</summary>
    Public Class Sml_Unsigned8
        Inherits Sml_Value

#Region "Eigenschaften"
        Public ReadOnly Property Value As Byte
            Get
                ' The stored Object is the Byte given to the constructor.
                Return CByte(dotNetValue())
            End Get
        End Property
#End Region

#Region "Konstruktoren"
        Sub New()
            Me.New(0)
        End Sub

        Sub New(ByVal value As Byte)
            ' One data byte plus one TL byte gives 62, so 30 encodes as 62 1E.
            MyBase.New(TYP_UNSIGNED, value, New Byte() {value})
        End Sub
#End Region
    End Class
End Namespace
