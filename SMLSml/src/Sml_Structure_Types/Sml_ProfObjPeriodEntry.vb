' Profile object period entry kept as a four-slot list of value time, status, value list and
' period signature, in that slot order. Each setter stores its value and then writes the field
' into its fixed mList slot, so the list mirrors the typed properties; the constructor sets up the
' base with 4 before calling the setters in slot order.
Imports SML.Sml.Sml_Simple_Types

Namespace Sml_Structure_Types
  Public Class Sml_ProfObjPeriodEntry
    Inherits Sml_ListOf

#Region "Eigenschaften"
    Private mValTime As Sml_Time
    Public Property ValTime As Sml_Time
      Get
        Return mValTime
      End Get
      Set(ByVal value As Sml_Time)
        SetRef(mValTime, value)
        mList(0) = mValTime
      End Set
    End Property


    Private mStatus As Sml_Unsigned64
    Public Property Status As Sml_Unsigned64
      Get
        Return mStatus
      End Get
      Set(ByVal value As Sml_Unsigned64)
        SetRef(mStatus, value)
        mList(1) = mStatus
      End Set
    End Property

    Private mValueList As Sml_List_of_sml_Value_Entry
    Public Property ValueList As Sml_List_of_sml_Value_Entry
      Get
        Return mValueList
      End Get
      Set(ByVal value As Sml_List_of_sml_Value_Entry)
        SetRef(mValueList, value)
        mList(2) = mValueList
      End Set
    End Property

    Private mPeriodSignature As Sml_Signature
    Public Property PeriodSignature As Sml_Signature
      Get
        Return mPeriodSignature
      End Get
      Set(ByVal value As Sml_Signature)
        If Not IsNothing(value) Then
          mPeriodSignature = value
        Else
          ' An absent signature becomes an empty one flagged not to be coded, so this setter never
          ' puts Nothing in slot 3.
          mPeriodSignature = New Sml_Signature
          mPeriodSignature.ToCode = False
        End If
        mList(3) = mPeriodSignature
      End Set
    End Property
#End Region

#Region "Konstruktoren"
    Sub New(ByVal valTime As Sml_Time, ByVal status As Sml_Unsigned64, ByVal valueList As Sml_List_of_sml_Value_Entry, ByVal periodSignature As Sml_Signature)
      ' The base constructor runs with 4 before the setters write slots 0 to 3.
      MyBase.New(4)
      Me.ValTime = valTime
      Me.Status = status
      Me.ValueList = valueList
      Me.PeriodSignature = periodSignature
    End Sub
#End Region
  End Class
End Namespace
