' Models the body of a profile-list response message. The constructor passes each of its nine
' values through the matching property setter. Each setter keeps the value in a private field and
' also writes the same object into a fixed slot, 0 to 8, of the inherited mSecondElement, in
' declaration order. Getters return the field, so field and slot stay paired only while changes go
' through the setters. The base receives the GET_PROFILELIST_RESPONSE choice and the count 9,
' which matches the nine slots.
Imports SML.Sml.Sml_Simple_Types
Imports SML.Sml.Sml_Structure_Types

Namespace Sml_Message
    Public Class Sml_GetProfileList_Response
        Inherits Sml_Message_Body

        ''' <summary>
        ''' Each field backs one property and is mirrored at a fixed index of mSecondElement, from
        ''' ServerID at 0 to PeriodSignature at 8. Changing an index means changing the matching
        ''' setter.
        ''' </summary>
        Private mServerID As Sml_OctetString
        Private mActTime As Sml_Time
        Private mRegPeriod As Sml_Unsigned32
        Private mParameterTreePath As Sml_Tree_Path

        Private mValTime As Sml_Time
        Private mStatus As Sml_Unsigned64
        Private mPeriodList As Sml_List_of_sml_PeriodEntry
        Private mRawData As Sml_OctetString
        Private mPeriodSignature As Sml_Signature

#Region "Properties"

        Public Property ServerID As Sml_OctetString
            Get
                Return mServerID
            End Get
            Set(ByVal Value As Sml_OctetString)
                Me.SetRef(mServerID, Value)
                ' The index is positional, so giving two setters the same index would make the
                ' later assignment overwrite the earlier value's slot.
                mSecondElement.SetElement(0, mServerID)
            End Set
        End Property

        Public Property ActTime As Sml_Time
            Get
                Return mActTime
            End Get
            Set(ByVal Value As Sml_Time)
                Me.SetRef(mActTime, Value)
                mSecondElement.SetElement(1, mActTime)
            End Set
        End Property

        Public Property RegPeriod As Sml_Unsigned32
            Get
                Return mRegPeriod
            End Get
            Set(ByVal Value As Sml_Unsigned32)
                Me.SetRef(mRegPeriod, Value)
                mSecondElement.SetElement(2, mRegPeriod)
            End Set
        End Property

        Public Property ParameterTreePath As Sml_Tree_Path
            Get
                Return mParameterTreePath
            End Get
            Set(ByVal Value As Sml_Tree_Path)
                Me.SetRef(mParameterTreePath, Value)
                mSecondElement.SetElement(3, mParameterTreePath)
            End Set
        End Property

        Public Property ValTime As Sml_Time
            Get
                Return mValTime
            End Get
            Set(ByVal Value As Sml_Time)
                Me.SetRef(mValTime, Value)
                mSecondElement.SetElement(4, mValTime)
            End Set
        End Property

        Public Property Status As Sml_Unsigned64
            Get
                Return mStatus
            End Get
            Set(ByVal Value As Sml_Unsigned64)
                Me.SetRef(mStatus, Value)
                mSecondElement.SetElement(5, mStatus)
            End Set
        End Property

        Public Property PeriodList As Sml_List_of_sml_PeriodEntry
            Get
                Return mPeriodList
            End Get
            Set(ByVal Value As Sml_List_of_sml_PeriodEntry)
                Me.SetRef(mPeriodList, Value)
                mSecondElement.SetElement(6, mPeriodList)
            End Set
        End Property

        Public Property RawData As Sml_OctetString
            Get
                Return mRawData
            End Get
            Set(ByVal Value As Sml_OctetString)
                ' A Nothing value is replaced by a new Sml_OctetString, so slot 7 receives an
                ' object from this setter and never Nothing.
                If Not IsNothing(Value) Then
                    mRawData = Value
                Else
                    mRawData = New Sml_OctetString
                End If
                mSecondElement.SetElement(7, mRawData)
            End Set
        End Property

        Public Property PeriodSignature As Sml_Signature
            Get
                Return mPeriodSignature
            End Get
            Set(ByVal Value As Sml_Signature)
                ' As with RawData, Nothing becomes a new Sml_Signature, so slot 8 receives an
                ' object from this setter and never Nothing.
                If Not IsNothing(Value) Then
                    mPeriodSignature = Value
                Else
                    mPeriodSignature = New Sml_Signature
                End If
                mSecondElement.SetElement(8, mPeriodSignature)
            End Set
        End Property

#End Region

        Public Sub New(ByVal serverID As Sml_OctetString, ByVal actTime As Sml_Time, ByVal regPeriod As Sml_Unsigned32, ByVal parameterTreePath As Sml_Tree_Path, ByVal valTime As Sml_Time, ByVal status As Sml_Unsigned64, ByVal periodList As Sml_List_of_sml_PeriodEntry, ByVal rawData As Sml_OctetString, ByVal periodSignature As Sml_Signature)
            ' MyBase.New runs before any setter, so the setters below reach mSecondElement only
            ' after the base constructor has run with the message type and count 9.
            MyBase.New(Sml_Message_Body.Sml_Message_Choice.SML_MESSAGE_BODY_TYPE.GET_PROFILELIST_RESPONSE, 9)
            ' Assigning through the properties rather than the fields fills slots 0 to 8 in order.
            ' It also applies the Nothing substitution for rawData and periodSignature.
            Me.ServerID = serverID
            Me.ActTime = actTime
            Me.RegPeriod = regPeriod
            Me.ParameterTreePath = parameterTreePath
            Me.ValTime = valTime
            Me.Status = status
            Me.PeriodList = periodList
            Me.RawData = rawData
            Me.PeriodSignature = periodSignature
        End Sub

    End Class

End Namespace
