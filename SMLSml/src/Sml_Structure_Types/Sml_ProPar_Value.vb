Option Explicit On

Imports SML.Sml.Sml_Simple_Types

Namespace Sml_Structure_Types
    '''<summary>
    '''Element Sml_ProPar_Value-Werte von Sml_ProPar_Value_List
    '''</summary>
    Public Class Sml_ProPar_Value
        Inherits Sml_ListOf

        '''<summary>
        '''Auswahl aus Sml_ProPar_Value_Choice (1..4)
        ''' </summary>
        Private mChoice As Sml_ProPar_Value_Choice
        ''' <summary>
        ''' Zugehöriger Wert zur Auswahl Sml_Propar_Value_Choice
        ''' </summary>
        Private mValue As Sml_Type              ' wahlweise Sml_Value, Sml_Period_Entry, Sml_Tupel_Entry, Sml_Time

        ''' <summary>
        ''' Choice and Value are stored apart; changing one never changes the other, so callers must
        ''' keep the tag matching the value's type.
        ''' </summary>
        Public Property Choice As Sml_ProPar_Value_Choice.SML_PROPARVALUE_CHOICE
            Get
                Choice = mChoice.Choice
            End Get
            Set(value As Sml_ProPar_Value_Choice.SML_PROPARVALUE_CHOICE)
                mChoice.Choice = value
            End Set
        End Property

        Public Property Value As Sml_Type
            Get
                Value = mValue
            End Get
            Set(value As Sml_Type)
                ' Nothing is ignored: the previous value stays and is written back to slot 1.
                If Not IsNothing(value) Then
                    mValue = value
                End If
                mList.Item(1) = mValue
            End Set
        End Property

        Public Overrides Function ToString() As String
            If Not ToCode Then
                Return "(Nicht kodiert)"
            Else
                ' The tag prints by enum name, e.g. SML_TIME, not as its byte.
                Return String.Format("SML_ProPar_Value: {0}        Choice: {1}{0}        Value: {2}", _
                                     Environment.NewLine, mChoice.dotNetValue(), mValue)
            End If
        End Function


        '''<summary>
        '''Erzeugt ein neues Objekt SML_Propar_Value.
        '''</summary>
        Public Sub New()
            ' Defaults to tag SML_VALUE with an Sml_Unsigned8 placeholder; ToCode False makes
            ' ToString return the placeholder text.
            mChoice = New Sml_ProPar_Value_Choice()
            mValue = New Sml_Unsigned8()
            mList.Add(mChoice)
            mList.Add(mValue)
            ToCode = False
        End Sub


        '''<summary>
        '''Erzeugt ein neues Objekt SML_Propar_Value.
        '''</summary>
        Public Sub New(choice As Sml_ProPar_Value_Choice.SML_PROPARVALUE_CHOICE, value As Sml_Type)
            mChoice = New Sml_ProPar_Value_Choice(choice)
            mValue = value
            mList.Add(mChoice)
            mList.Add(mValue)
        End Sub

        '''<summary>
        '''Erzeugt ein neues Objekt SML_Propar_Value.
        '''</summary>
        Public Sub New(smlProParValue As Sml_ProPar_Value)
            ' A new choice object is built from the source's tag, so changing Choice on the copy
            ' leaves the source unchanged; the value is read from the source's slot 1.
            mChoice = New Sml_ProPar_Value_Choice(smlProParValue.Choice)
            mValue = smlProParValue.Item(1)
            mList.Add(mChoice)
            mList.Add(mValue)
        End Sub

        '''<summary>
        '''Choice = SML_PROPARVALUE_CHOICE als byte-array
        ''' </summary>
        Public Class Sml_ProPar_Value_Choice
            Inherits Sml_Type

            Private mChoice As SML_PROPARVALUE_CHOICE


            Public Property Choice As SML_PROPARVALUE_CHOICE
                Get
                    Choice = mChoice
                End Get
                Set(value As SML_PROPARVALUE_CHOICE)
                    mChoice = value
                End Set
            End Property


            '''<summary>
            '''Ausgabe des byte-array von Sml_ProPar_Value_Choice
            '''</summary>
            Public Overrides Function ToBin() As Byte()
                ' Written as one unsigned 8-bit value, e.g. SML_TUPEL_ENTRY as 3.
                Return New Sml_Unsigned8(mChoice).ToBin()
            End Function

            Public Overrides Function dotNetValue() As Object
                dotNetValue = mChoice
            End Function

            ''' <summary>
            ''' Konstruktor ohne Parameter
            ''' </summary>
            Sub New()
                mChoice = SML_PROPARVALUE_CHOICE.SML_VALUE
            End Sub

            '''<summary>
            '''Konstruktor übernimmt Wert SML_PROPARVALUE_CHOICE von aufrufendem Objekt Sml_ProPar_Value
            '''</summary>
            Sub New(choice As SML_PROPARVALUE_CHOICE)
                mChoice = choice
            End Sub

            '''<summary>
            '''Konstruktor übernimmt Wert von SML_PROPARVALUE_CHOICE von aufrufendem Objekt Sml_ProPar_Value
            '''</summary>
            Sub New(choice As Sml_ProPar_Value_Choice)
                mChoice = choice.Choice
            End Sub

            '''<summary>
            '''Enumerationstyp mit den möglichen Werten des Choice-Elements
            '''</summary>
            Enum SML_PROPARVALUE_CHOICE As Byte
                ''' <summary>
                ''' Tag bytes 1 to 4 pair with the value types Sml_Value, Sml_Period_Entry,
                ''' Sml_Tupel_Entry and Sml_Time.
                ''' </summary>
                SML_VALUE = 1
                SML_PERIOD_ENTRY = 2
                SML_TUPEL_ENTRY = 3
                SML_TIME = 4
            End Enum

        End Class

    End Class
End Namespace
