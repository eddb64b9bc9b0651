' Profile object header entry kept as a three-slot list of object name, unit and scaler. Each
' setter stores the value through SetRef and then writes the field into its fixed slot of mList,
' keeping the typed properties and the list contents aligned.
Imports SML.Sml.Sml_Simple_Types

Namespace Sml_Structure_Types
  Public Class Sml_ProfObjHeaderEntry
    Inherits Sml_ListOf

#Region "Eigenschaften"
    Private mObjName As Sml_OctetString
    Public Property ObjName As Sml_OctetString
      Get
        Return mObjName
      End Get
      Set(ByVal value As Sml_OctetString)
        SetRef(mObjName, value)
        mList(0) = mObjName
      End Set
    End Property


    Private mUnit As Sml_Unit
    Public Property Unit As Sml_Unit
      Get
        Return mUnit
      End Get
      Set(ByVal value As Sml_Unit)
        SetRef(mUnit, value)
        mList(1) = mUnit
      End Set
    End Property

    Private mScaler As Sml_Integer8
    Public Property Scaler As Sml_Integer8
      Get
        Return mScaler
      End Get
      Set(ByVal value As Sml_Integer8)
        SetRef(mScaler, value)
        mList(2) = mScaler
      End Set
    End Property
#End Region

#Region "Konstruktoren"
    Sub New(ByVal objName As Sml_OctetString, ByVal unit As Sml_Unit, ByVal scaler As Sml_Integer8)
      ' The base constructor runs with 3 before the setters write slots 0 to 2.
      MyBase.New(3)
      Me.ObjName = objName
      Me.Unit = unit
      Me.Scaler = scaler
    End Sub
#End Region
  End Class
End Namespace
