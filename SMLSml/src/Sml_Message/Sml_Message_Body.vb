Imports SML.Sml.Sml_Simple_Types
Imports SML.Sml.Sml_Structure_Types

Namespace Sml_Message
    '''<summary>
    '''Element Sml_Message_Body --> Basis aller Nachrichtenrümpfe: eine Liste aus der Kennung des
    '''Rumpfs und mSecondElement mit den Elementen des Rumpfs
    '''</summary>
    Public Class Sml_Message_Body
        Inherits Sml_ListOf

        Private mChoice As Sml_Message_Choice
        Protected mSecondElement As Sml_ListOf

#Region "Konstruktoren"
        '''<summary>
        '''anzahl: Zahl der Elemente, die der Rumpf in mSecondElement setzt
        '''</summary>
        Public Sub New(ByVal type As Sml_Message_Choice.SML_MESSAGE_BODY_TYPE, ByVal anzahl As Integer)
            mChoice = New Sml_Message_Choice(type)
            mSecondElement = New Sml_ListOf(anzahl)
            mList.Add(mChoice)
            mList.Add(mSecondElement)
        End Sub
#End Region

        '''<summary>
        '''Choice = SML_MESSAGE_BODY_TYPE als byte-array
        '''</summary>
        Public Class Sml_Message_Choice
            Inherits Sml_Type

            Private mChoice As SML_MESSAGE_BODY_TYPE

            '''<summary>
            '''Ausgabe der Kennung als Sml_Unsigned32
            '''</summary>
            Public Overrides Function ToBin() As Byte()
                Return New Sml_Unsigned32(mChoice).ToBin()
            End Function

            Public Overrides Function dotNetValue() As Object
                Return mChoice
            End Function

            '''<summary>
            '''Konstruktor mit Parameter SML_MESSAGE_BODY_TYPE
            '''</summary>
            Sub New(ByVal choice As SML_MESSAGE_BODY_TYPE)
                mChoice = choice
            End Sub

            '''<summary>
            '''Enumerationstyp mit den Kennungen der Nachrichtenrümpfe
            '''</summary>
            Enum SML_MESSAGE_BODY_TYPE As UInteger
                CLOSE_REQUEST = &H200
                CLOSE_RESPONSE = &H201
                GET_PROFILEPACK_RESPONSE = &H301
                GET_PROFILELIST_RESPONSE = &H401
            End Enum

        End Class

    End Class
End Namespace
