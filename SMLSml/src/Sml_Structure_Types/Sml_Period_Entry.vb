' Holds one period entry as a five-slot SML list of object name, unit, scaler, value and value
' signature, in that slot order. Each property keeps a private field, and its setter writes that
' same field into a fixed slot of the inherited mList, so field and list hold the same object
' after each set. The constructor has to size the base before calling the setters, because the
' setters assign slots by index instead of adding them.
Option Explicit On

Imports SML.Sml.Sml_Simple_Types

Namespace Sml_Structure_Types
    '''<summary>
    '''Element Sml_Period_Entry Übergeordnete Struktur für einen einzelnen Typ mit Skalierung 
    '''</summary>
    Public Class Sml_Period_Entry
        Inherits Sml_ListOf

        ''' <summary>
        ''' Slot 0; the fields below take slots 1 to 4 in declaration order.
        ''' </summary>
        Private mObjName As Sml_OctetString
        Private mUnit As Sml_Unsigned8
        Private mScaler As Sml_Integer8
        Private mValue As Sml_Value
        Private mValueSignature As Sml_Signature


        Public Property ObjName As Sml_OctetString
            Get
                ObjName = mObjName
            End Get
            Set(value As Sml_OctetString)
                SetRef(mObjName, value)
                mList.Item(0) = mObjName
            End Set
        End Property

        Public Property Unit As Sml_Unsigned8
            Get
                Unit = mUnit
            End Get
            Set(value As Sml_Unsigned8)
                SetRef(mUnit, value)
                mList.Item(1) = mUnit
            End Set
        End Property

        Public Property Scaler As Sml_Integer8
            Get
                Scaler = mScaler
            End Get
            Set(value As Sml_Integer8)
                SetRef(mScaler, value)
                mList.Item(2) = mScaler
            End Set
        End Property

        Public Property Value As Sml_Value
            Get
                Value = mValue
            End Get
            Set(value As Sml_Value)
                SetRef(mValue, value)
                mList.Item(3) = mValue
            End Set
        End Property

        Public Property ValueSignature As Sml_Signature
            Get
                ValueSignature = mValueSignature
            End Get
            Set(value As Sml_Signature)
                ' A Nothing signature is replaced by a new empty Sml_Signature, so slot 4 never
                ' holds Nothing. The other four setters have no such substitute and pass the value
                ' straight to SetRef.
                If Not IsNothing(value) Then
                    mValueSignature = value
                Else
                    mValueSignature = New Sml_Signature
                End If
                mList.Item(4) = mValueSignature
            End Set
        End Property

        Public Overrides Function ToString() As String
            ' With ToCode false the entry prints only a placeholder; otherwise each field gets its
            ' own indented line, with {0} as the line break.
            If Not ToCode Then
                Return "(Nicht kodiert)"
            Else
                Return String.Format("Period_Entry:{0}        ObjName: {1}{0}        Unit: {2}{0}        Scaler: {3}{0}        Value: {4}{0}        ValueSignature: {5}", _
                                     Environment.NewLine, mObjName, mUnit, mScaler, mValue, mValueSignature)
            End If
        End Function

        '''<summary>
        '''Konstruktor mit Argumentenliste
        '''</summary>
        Public Sub New(objName As Sml_OctetString, unit As Sml_Unsigned8, scale As Sml_Integer8, value As Sml_Value, valueSignature As Sml_Signature)
            ' Five covers slot indexes 0 to 4, which the setters below assign by index, so this
            ' call must come before them.
            MyBase.New(5)
            Me.ObjName = objName
            Me.Unit = unit
            Me.Scaler = scale
            Me.Value = value
            Me.ValueSignature = valueSignature
        End Sub

    End Class
End Namespace
