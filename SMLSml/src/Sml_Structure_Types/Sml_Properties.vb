' SML properties entry held as a three-slot list of SML version, codepage and application name.
' Each setter writes its field into a fixed mList slot after the constructor sets up the base with
' 3; version and codepage substitute new objects for Nothing, while the application name goes
' through SetRef.
Imports SML.Sml.Sml_Simple_Types

Namespace Sml_Structure_Types
  Public Class Sml_Properties
    Inherits Sml_ListOf

#Region "Eigenschaften"
    Private mSmlVersion As Sml_Unsigned8
    Public Property SmlVersion As Sml_Unsigned8
      Get
        Return mSmlVersion
      End Get
      Set(value As Sml_Unsigned8)
        If Not IsNothing(value) Then
          mSmlVersion = value
        Else
          ' A missing version is replaced by an empty value flagged not to be coded.
          mSmlVersion = New Sml_Unsigned8
          mSmlVersion.ToCode = False
        End If
        mList(0) = mSmlVersion
      End Set
    End Property

    Private mCodepage As Sml_OctetString
    Public Property Codepage As Sml_OctetString
      Get
        Return mCodepage
      End Get
      Set(value As Sml_OctetString)
        If Not IsNothing(value) Then
          mCodepage = value
        Else
          ' A missing codepage becomes an empty octet string whose ToCode flag is left unchanged.
          mCodepage = New Sml_OctetString
        End If
        mList(1) = mCodepage
      End Set
    End Property

    Private mApplicationName As Sml_OctetString
    Public Property ApplicationName As Sml_OctetString
      Get
        Return mApplicationName
      End Get
      Set(value As Sml_OctetString)
        SetRef(mApplicationName, value)
        mList(2) = mApplicationName
      End Set
    End Property
#End Region

#Region "Konstruktoren"
    Sub New(ByVal smlversion As Sml_Unsigned8, ByVal codepage As Sml_OctetString, ByVal applicationname As Sml_OctetString)
      MyBase.New(3)
      Me.SmlVersion = smlversion
      Me.Codepage = codepage
      Me.ApplicationName = applicationname
    End Sub
#End Region
  End Class
End Namespace
