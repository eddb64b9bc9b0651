' Models a get-profile-pack response message body as eight values. Each value is kept both in a
' typed field and in the matching slot, 0 through 7, of the inherited mSecondElement. Every
' property setter stores its value and then writes it into its slot, so the field and the slot
' agree after any assignment. The constructor hands the base this response's body type and the
' number 8, then assigns all eight values through the properties, which fills the slots in order.
Option Explicit On
Option Infer Off

Imports SML.Sml.Sml_Structure_Types
Imports SML.Sml.Sml_Simple_Types
Imports SML.Sml.Sml_Message.Sml_Message_Body.Sml_Message_Choice.SML_MESSAGE_BODY_TYPE

Namespace Sml_Message
    Public Class Sml_GetProfilePack_Response
        Inherits Sml_Message_Body
#Region " Private Fields "
        ''' <summary>
        ''' The field order here follows the slot indexes the setters use, from ServerID at 0 to
        ''' ProfileSignature at 7. Moving a value to another slot means changing its SetElement
        ''' index.
        ''' </summary>
        Private mServerID As Sml_OctetString
        Private mActTime As Sml_Time
        Private mRegPeriod As Sml_Unsigned32
        Private mParameterTreePath As Sml_Tree_Path
        Private mHeaderList As Sml_List_of_sml_ProfObjHeaderEntry
        Private mPeriodList As Sml_List_of_sml_ProfObjPeriodEntry
        Private mRawData As Sml_OctetString
        Private mProfileSignature As Sml_Signature
#End Region

#Region " Public Properties "
        Public Property ServerID As Sml_OctetString
            Get
                Return Me.mServerID
            End Get
            Set(ByVal value As Sml_OctetString)
                ' The slot is given mServerID after SetRef rather than value, so the slot holds
                ' whatever SetRef left in the field. The four setters below follow the same
                ' pattern.
                SetRef(mServerID, value)
                Me.mSecondElement.SetElement(0, mServerID)
            End Set
        End Property

        Public Property ActTime As Sml_Time
            Get
                Return Me.mActTime
            End Get
            Set(ByVal value As Sml_Time)
                SetRef(mActTime, value)
                Me.mSecondElement.SetElement(1, mActTime)
            End Set
        End Property

        Public Property RegPeriod As Sml_Unsigned32
            Get
                Return Me.mRegPeriod
            End Get
            Set(ByVal value As Sml_Unsigned32)
                SetRef(mRegPeriod, value)
                Me.mSecondElement.SetElement(2, mRegPeriod)
            End Set
        End Property

        Public Property ParameterTreePath As Sml_Tree_Path
            Get
                Return Me.mParameterTreePath
            End Get
            Set(ByVal value As Sml_Tree_Path)
                SetRef(mParameterTreePath, value)
                Me.mSecondElement.SetElement(3, mParameterTreePath)
            End Set
        End Property

        Public Property HeaderList As Sml_List_of_sml_ProfObjHeaderEntry
            Get
                Return Me.mHeaderList
            End Get
            Set(ByVal value As Sml_List_of_sml_ProfObjHeaderEntry)
                SetRef(mHeaderList, value)
                Me.mSecondElement.SetElement(4, mHeaderList)
            End Set
        End Property

        Public Property PeriodList As Sml_List_of_sml_ProfObjPeriodEntry
            Get
                Return Me.mPeriodList
            End Get
            Set(ByVal value As Sml_List_of_sml_ProfObjPeriodEntry)
                SetRef(mPeriodList, value)
                Me.mSecondElement.SetElement(5, mPeriodList)
            End Set
        End Property

        Public Property RawData As Sml_OctetString
            Get
                Return Me.mRawData
            End Get
            Set(ByVal value As Sml_OctetString)
                ' A Nothing argument is replaced by a new default-constructed Sml_OctetString, so
                ' this setter never writes Nothing into slot 6. RawData therefore never returns
                ' Nothing after construction.
                If Not IsNothing(value) Then
                    Me.mRawData = value
                Else
                    Me.mRawData = New Sml_OctetString
                End If
                Me.mSecondElement.SetElement(6, mRawData)
            End Set
        End Property

        Public Property ProfileSignature As Sml_Signature
            Get
                Return Me.mProfileSignature
            End Get
            Set(ByVal value As Sml_Signature)
                ' This uses the same substitution as RawData: a Nothing signature becomes a new
                ' default-constructed Sml_Signature before it goes into slot 7.
                If Not IsNothing(value) Then
                    Me.mProfileSignature = value
                Else
                    Me.mProfileSignature = New Sml_Signature
                End If
                ' This reads through the ProfileSignature getter, which returns the
                ' mProfileSignature just assigned, so the slot and the field hold the same object.
                Me.mSecondElement.SetElement(7, ProfileSignature)
            End Set
        End Property
#End Region

        Public Sub New(ByVal serverID As Sml_OctetString, _
                       ByVal actTime As Sml_Time, _
                       ByVal regPeriod As Sml_Unsigned32, _
                       ByVal parameterTreePath As Sml_Tree_Path, _
                       ByVal headerList As Sml_List_of_sml_ProfObjHeaderEntry, _
                       ByVal periodList As Sml_List_of_sml_ProfObjPeriodEntry, _
                       ByVal rawData As Sml_OctetString, _
                       ByVal profileSignature As Sml_Signature)
            ' The 8 matches the eight slots, index 0 through 7, that the property setters write.
            MyBase.New(Sml_Message_Body.Sml_Message_Choice.SML_MESSAGE_BODY_TYPE.GET_PROFILEPACK_RESPONSE, 8)
            ' Assigning through the properties rather than the fields is what runs each SetElement
            ' call and the Nothing substitutions. Writing the fields directly would skip both.
            Me.ServerID = serverID
            Me.ActTime = actTime
            Me.RegPeriod = regPeriod
            Me.ParameterTreePath = parameterTreePath
            Me.HeaderList = headerList
            Me.PeriodList = periodList
            Me.RawData = rawData
            Me.ProfileSignature = profileSignature
        End Sub

    End Class

End Namespace
