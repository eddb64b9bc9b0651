Option Explicit On


Imports SML.Sml.Sml_Simple_Types

Namespace Sml_Structure_Types
    '''<summary>
    '''Element Sml_Time --> Zeitliteral, welches auch als Sec_Index verwendet wird
    '''</summary>
    Public Class Sml_Time
        Inherits Sml_ListOf

        Private mChoice As Sml_Time_Choice
        Private mValue As Sml_Unsigned32

        ''' <summary>
        ''' Reads and writes the tag inside the shared choice object, so list slot 0 follows without
        ''' being reassigned, and a choice object passed to the first constructor changes too.
        ''' </summary>
        Public Property Choice As Sml_Time_Choice.SML_TIME_CHOICE
            Get
                Choice = mChoice.Choice
            End Get
            Set(value As Sml_Time_Choice.SML_TIME_CHOICE)
                mChoice.Choice = value
            End Set
        End Property

        Public Property Value As Sml_Unsigned32
            Get
                Value = mValue
            End Get
            Set(value As Sml_Unsigned32)
                ' Slot 1 holds the value because every constructor adds the choice first and the
                ' value second; this index must change if that order does.
                SetRef(mValue, value)
                mList.Item(1) = mValue
            End Set
        End Property

        '''<summary>
        '''Konstruktor mit Parametern
        '''</summary>
        Public Sub New(choice As Sml_Time_Choice, value As Sml_Unsigned32)
            ' The choice object is kept by reference, not copied, so the caller and this instance
            ' share it.
            mChoice = choice
            mValue = value
            mList.Add(mChoice)
            mList.Add(mValue)
        End Sub

        Public Sub New(choice As Sml_Unsigned8, value As Sml_Unsigned32)
            mChoice = New Sml_Time_Choice(choice)
            mValue = value
            mList.Add(mChoice)
            mList.Add(mValue)
        End Sub
        Public Sub New(choice As Sml_Time_Choice.SML_TIME_CHOICE, value As Sml_Unsigned32)
            mChoice = New Sml_Time_Choice(choice)
            mValue = value
            mList.Add(mChoice)
            mList.Add(mValue)
        End Sub
        '''<summary>
        '''Konstruktor ohne Parameter
        '''</summary>
        Sub New()
            MyBase.New(2)
            mChoice = New Sml_Time_Choice()
            mList.Item(0) = mChoice
        End Sub

        '''<summary>
        '''Konstruktor mit Sml_Time als Parameter
        '''</summary>
        Public Sub New(smlTime As Sml_Time)
            ' A new choice object is built from the source's tag, so changing Choice on the copy
            ' leaves the source untouched.
            mChoice = New Sml_Time_Choice(smlTime.Choice)
            mValue = smlTime.Value
            mList.Add(mChoice)
            mList.Add(mValue)
        End Sub

        Public Overrides Function ToString() As String
            If Not ToCode Then
                Return "(Nicht kodiert)"
            Else
                ' dotNetValue returns the enum, so the choice prints by name, e.g. SECINDEX,
                ' rather than as 1.
                Return String.Format("SML_Time: {0}            Choice: {1}{0}            Value: {2}", Environment.NewLine, mChoice.dotNetValue(), mValue)
            End If
        End Function

        '''<summary>
        '''Choice = SML_TIME_CHOICE als byte-array
        '''</summary>
        Public Class Sml_Time_Choice
            Inherits Sml_Type

            '''<summary>
            '''Auswahl aus dem Element Sml_Time_Choice
            '''</summary>
            Private mChoice As SML_TIME_CHOICE

            '''<summary>
            '''Auswahl aus dem Element Sml_Time_Choice
            '''</summary>
            Public Property Choice As SML_TIME_CHOICE
                Get
                    Choice = mChoice
                End Get
                Set(value As SML_TIME_CHOICE)
                    mChoice = value
                End Set
            End Property

            '''<summary>
            '''Ausgabe des byte-array von Sml_Time_Choice
            '''</summary>
            Public Overrides Function ToBin() As Byte()
                ' The tag goes out as one unsigned 8-bit value, e.g. TIMESTAMP as 2.
                Return New Sml_Unsigned8(mChoice).ToBin()
            End Function

            Public Overrides Function dotNetValue() As Object
                Return mChoice
            End Function

            '''<summary>
            '''Typenumwandlung von Sml_Unsigned8 zu Sml_Time_Choice
            '''</summary>
            Sub New(choice As Sml_Unsigned8)
                ' Only 1 selects SECINDEX; 2, 0 and every other byte fall back to TIMESTAMP.
                If choice.Value = SML_TIME_CHOICE.SECINDEX Then
                    mChoice = SML_TIME_CHOICE.SECINDEX
                Else
                    mChoice = SML_TIME_CHOICE.TIMESTAMP
                End If
            End Sub

            '''<summary>
            '''Konstruktor ohne Parameter
            '''</summary>
            Sub New()
                mChoice = SML_TIME_CHOICE.SECINDEX
            End Sub

            '''<summary>
            '''Konstruktor mit Parameter SML_TIME_CHOICE
            '''</summary>
            Sub New(choice As SML_TIME_CHOICE)
                mChoice = choice
            End Sub

            '''<summary>
            '''Konstruktor mit Parameter Sml_Time_Choice
            '''</summary>
            Sub New(choice As Sml_Time.Sml_Time_Choice)
                mChoice = choice.Choice
            End Sub

            '''<summary>
            '''Enumerationstyp mit den möglichen Werten des Choice-Elements
            '''</summary>
            Enum SML_TIME_CHOICE As Byte
                SECINDEX = 1
                TIMESTAMP = 2
            End Enum

        End Class

    End Class
End Namespace
