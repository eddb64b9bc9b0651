Imports SML.Sml.Sml_Simple_Types
Imports System.Text

Namespace Sml_Structure_Types
    '''<summary>
    '''Element Sml_ListOf --> Basis aller SML-Listen und -Strukturen, die Elemente stehen der Reihe
    '''nach in mList
    '''</summary>
    Public Class Sml_ListOf
        Inherits Sml_Type

        Protected mList As List(Of Sml_Type)

#Region "Konstruktoren"
        '''<summary>
        '''Leere Liste, die der Aufrufer mit Add füllt
        '''</summary>
        Sub New()
            mList = New List(Of Sml_Type)
        End Sub

        '''<summary>
        '''Liste mit anzahl leeren Plätzen, die die Setter über ihren Index füllen
        '''</summary>
        Sub New(ByVal anzahl As Integer)
            mList = New List(Of Sml_Type)(New Sml_Type(anzahl - 1) {})
        End Sub
#End Region

        Public Function Item(ByVal index As Integer) As Sml_Type
            Return mList(index)
        End Function

        Public Sub Add(ByVal element As Sml_Type)
            mList.Add(element)
        End Sub

        Public Sub SetElement(ByVal index As Integer, ByVal element As Sml_Type)
            mList(index) = element
        End Sub

        '''<summary>
        '''Setzt das Feld eines Pflichtelements
        '''</summary>
        Protected Sub SetRef(Of T)(ByRef field As T, ByVal value As T)
            field = value
        End Sub

        '''<summary>
        '''TL-Bytes der Liste, dann die Bytes jedes Elements; 01 für ein Element, das fehlt oder
        '''nicht kodiert wird
        '''</summary>
        Public Overrides Function ToBin() As Byte()
            Dim bytes As New List(Of Byte)(TypLaenge(TYP_LIST, mList.Count, False))
            For Each element As Sml_Type In mList
                If element Is Nothing OrElse Not element.ToCode Then
                    bytes.Add(&H1)
                Else
                    bytes.AddRange(element.ToBin())
                End If
            Next
            Return bytes.ToArray
        End Function

        Public Overrides Function dotNetValue() As Object
            Return mList
        End Function

        Public Overrides Function ToString() As String
            If Not ToCode Then
                Return "(Nicht kodiert)"
            End If
            Dim s As StringBuilder = New StringBuilder
            s.Append(Me.GetType.Name)
            For i As Integer = 0 To mList.Count - 1
                s.AppendFormat("{1}      {0}", mList(i), Environment.NewLine)
            Next
            Return s.ToString
        End Function
    End Class
End Namespace
