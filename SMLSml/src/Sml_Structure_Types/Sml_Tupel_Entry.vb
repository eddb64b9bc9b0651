' Holds one tuple entry as a 23-slot SML list: a server ID, a time index and a status word,
' followed by two halves, each made of three unit-scaler-value groups and a closing signature
' octet string. Every property keeps a private field, and its setter writes that same field into a
' fixed slot of the inherited mList, so field and list agree after each set. Both constructors
' pass 23 to the base before any setter runs, since the setters assign slots by index. ToString
' lists the fields only when ToCode is true.
Option Explicit On

Imports SML.Sml.Sml_Simple_Types

Namespace Sml_Structure_Types
    '''<summary>
    '''Element Sml_Tupel_Entry
    '''</summary>
    Public Class Sml_Tupel_Entry
        Inherits Sml_ListOf

        ''' <summary>
        ''' Slots 0 to 2 are the server ID, the time index and the status word; the measured groups
        ''' below start at slot 3.
        ''' </summary>
        Private mServerID As Sml_OctetString
        Private mSecIndex As Sml_Time       '(Zeitliteral/Zeitstempel)
        Private mStatus As Sml_Unsigned64   '(Statuswort)

        ''' <summary>
        ''' Each measured quantity is a group of three consecutive slots, in the order unit, scaler,
        ''' value; the pA group fills slots 3, 4 and 5.
        ''' </summary>
        Private mUnit_pA As Sml_Unit
        Private mScaler_pA As Sml_Integer8
        Private mValue_pA As Sml_Integer64

        ''' <summary>
        ''' R1 group: slots 6 to 8, that is 3 plus three times its position 1 among the first-half
        ''' groups.
        ''' </summary>
        Private mUnit_R1 As Sml_Unit
        Private mScaler_R1 As Sml_Integer8
        Private mValue_R1 As Sml_Integer64

        ''' <summary>
        ''' R4 group: slots 9 to 11, the last group of the first half.
        ''' </summary>
        Private mUnit_R4 As Sml_Unit
        Private mScaler_R4 As Sml_Integer8
        Private mValue_R4 As Sml_Integer64

        ''' <summary>
        ''' Slot 12 closes the first half, directly after the pA, R1 and R4 groups.
        ''' </summary>
        Private mSignature_pA_R1_R4 As Sml_OctetString

        ''' <summary>
        ''' The second half repeats the first half's layout shifted by ten. mA takes slots 13 to 15,
        ''' just as pA takes 3 to 5.
        ''' </summary>
        Private mUnit_mA As Sml_Unit
        Private mScaler_mA As Sml_Integer8
        Private mValue_mA As Sml_Integer64

        ''' <summary>
        ''' R2 group: slots 16 to 18, mirroring R1 at 6 to 8.
        ''' </summary>
        Private mUnit_R2 As Sml_Unit
        Private mScaler_R2 As Sml_Integer8
        Private mValue_R2 As Sml_Integer64

        ''' <summary>
        ''' R3 group: slots 19 to 21, mirroring R4 at 9 to 11.
        ''' </summary>
        Private mUnit_R3 As Sml_Unit
        Private mScaler_R3 As Sml_Integer8
        Private mValue_R3 As Sml_Integer64

        ''' <summary>
        ''' Slot 22, the last index of the 23 the constructors pass to the base.
        ''' </summary>
        Private mSignature_mA_R2_R3 As Sml_OctetString


        ''' <summary>
        ''' Each setter passes the new value to SetRef and then writes the field, not the argument,
        ''' into the slot, so the list receives whatever SetRef left in the field.
        ''' </summary>
        Public Property ServerID As Sml_OctetString
            Get
                ServerID = mServerID
            End Get
            Set(value As Sml_OctetString)
                SetRef(mServerID, value)
                mList.Item(0) = mServerID
            End Set
        End Property

        ''' <summary>
        ''' The time index is an Sml_Time, itself a list, so slot 1 holds a nested structure rather
        ''' than a simple value.
        ''' </summary>
        Public Property SecIndex As Sml_Time
            Get
                SecIndex = mSecIndex
            End Get
            Set(value As Sml_Time)
                SetRef(mSecIndex, value)
                mList.Item(1) = mSecIndex
            End Set
        End Property

        ''' <summary>
        ''' Status word in slot 2; unlike the measured quantities it has no unit or scaler of its
        ''' own.
        ''' </summary>
        Public Property Status As Sml_Unsigned64
            Get
                Status = mStatus
            End Get
            Set(value As Sml_Unsigned64)
                SetRef(mStatus, value)
                mList.Item(2) = mStatus
            End Set
        End Property

        Public Property Unit_pA As Sml_Unit
            Get
                Unit_pA = mUnit_pA
            End Get
            Set(value As Sml_Unit)
                SetRef(mUnit_pA, value)
                mList.Item(3) = mUnit_pA
            End Set
        End Property

        Public Property Scaler_pA As Sml_Integer8
            Get
                Scaler_pA = mScaler_pA
            End Get
            Set(value As Sml_Integer8)
                SetRef(mScaler_pA, value)
                mList.Item(4) = mScaler_pA
            End Set
        End Property

        ''' <summary>
        ''' The unit and scaler for this value sit in the two slots before it, so changing one
        ''' quantity consistently can take up to three property sets.
        ''' </summary>
        Public Property Value_pA As Sml_Integer64
            Get
                Value_pA = mValue_pA
            End Get
            Set(value As Sml_Integer64)
                SetRef(mValue_pA, value)
                mList.Item(5) = mValue_pA
            End Set
        End Property

        Public Property Unit_R1 As Sml_Unit
            Get
                Unit_R1 = mUnit_R1
            End Get
            Set(value As Sml_Unit)
                SetRef(mUnit_R1, value)
                mList.Item(6) = mUnit_R1
            End Set
        End Property

        Public Property Scaler_R1 As Sml_Integer8
            Get
                Scaler_R1 = mScaler_R1
            End Get
            Set(value As Sml_Integer8)
                SetRef(mScaler_R1, value)
                mList.Item(7) = mScaler_R1
            End Set
        End Property
        Public Property Value_R1 As Sml_Integer64
            Get
                Value_R1 = mValue_R1
            End Get
            Set(value As Sml_Integer64)
                SetRef(mValue_R1, value)
                mList.Item(8) = mValue_R1
            End Set
        End Property

        Public Property Unit_R4 As Sml_Unit
            Get
                Unit_R4 = mUnit_R4
            End Get
            Set(value As Sml_Unit)
                SetRef(mUnit_R4, value)
                mList.Item(9) = mUnit_R4
            End Set
        End Property

        Public Property Scaler_R4 As Sml_Integer8
            Get
                Scaler_R4 = mScaler_R4
            End Get
            Set(value As Sml_Integer8)
                SetRef(mScaler_R4, value)
                mList.Item(10) = mScaler_R4
            End Set
        End Property
        Public Property Value_R4 As Sml_Integer64
            Get
                Value_R4 = mValue_R4
            End Get
            Set(value As Sml_Integer64)
                SetRef(mValue_R4, value)
                mList.Item(11) = mValue_R4
            End Set
        End Property

        ''' <summary>
        ''' This signature is an Sml_OctetString, not an Sml_Signature as in Sml_Period_Entry. It
        ''' has no Nothing substitute and goes straight through SetRef.
        ''' </summary>
        Public Property Signature_pA_R1_R4 As Sml_OctetString
            Get
                Signature_pA_R1_R4 = mSignature_pA_R1_R4
            End Get
            Set(value As Sml_OctetString)
                SetRef(mSignature_pA_R1_R4, value)
                mList.Item(12) = mSignature_pA_R1_R4
            End Set
        End Property

        Public Property Unit_mA As Sml_Unit
            Get
                Unit_mA = mUnit_mA
            End Get
            Set(value As Sml_Unit)
                SetRef(mUnit_mA, value)
                mList.Item(13) = mUnit_mA
            End Set
        End Property

        Public Property Scaler_mA As Sml_Integer8
            Get
                Scaler_mA = mScaler_mA
            End Get
            Set(value As Sml_Integer8)
                SetRef(mScaler_mA, value)
                mList.Item(14) = mScaler_mA
            End Set
        End Property
        ''' <summary>
        ''' Slot 15 is 5 plus 10, the pA value's slot shifted into the second half.
        ''' </summary>
        Public Property Value_mA As Sml_Integer64
            Get
                Value_mA = mValue_mA
            End Get
            Set(value As Sml_Integer64)
                SetRef(mValue_mA, value)
                mList.Item(15) = mValue_mA
            End Set
        End Property

        Public Property Unit_R2 As Sml_Unit
            Get
                Unit_R2 = mUnit_R2
            End Get
            Set(value As Sml_Unit)
                SetRef(mUnit_R2, value)
                mList.Item(16) = mUnit_R2
            End Set
        End Property

        Public Property Scaler_R2 As Sml_Integer8
            Get
                Scaler_R2 = mScaler_R2
            End Get
            Set(value As Sml_Integer8)
                SetRef(mScaler_R2, value)
                mList.Item(17) = mScaler_R2
            End Set
        End Property
        Public Property Value_R2 As Sml_Integer64
            Get
                Value_R2 = mValue_R2
            End Get
            Set(value As Sml_Integer64)
                SetRef(mValue_R2, value)
                mList.Item(18) = mValue_R2
            End Set
        End Property

        Public Property Unit_R3 As Sml_Unit
            Get
                Unit_R3 = mUnit_R3
            End Get
            Set(value As Sml_Unit)
                SetRef(mUnit_R3, value)
                mList.Item(19) = mUnit_R3
            End Set
        End Property

        Public Property Scaler_R3 As Sml_Integer8
            Get
                Scaler_R3 = mScaler_R3
            End Get
            Set(value As Sml_Integer8)
                SetRef(mScaler_R3, value)
                mList.Item(20) = mScaler_R3
            End Set
        End Property
        Public Property Value_R3 As Sml_Integer64
            Get
                Value_R3 = mValue_R3
            End Get
            Set(value As Sml_Integer64)
                SetRef(mValue_R3, value)
                mList.Item(21) = mValue_R3
            End Set
        End Property

        ''' <summary>
        ''' Setting this touches slot 22 only; the first-half signature at slot 12 is independent of
        ''' it.
        ''' </summary>
        Public Property Signature_mA_R2_R3 As Sml_OctetString
            Get
                Signature_mA_R2_R3 = mSignature_mA_R2_R3
            End Get
            Set(value As Sml_OctetString)
                SetRef(mSignature_mA_R2_R3, value)
                mList.Item(22) = mSignature_mA_R2_R3
            End Set
        End Property

        Public Overrides Function ToString() As String
            ' Without ToCode the whole entry prints as a placeholder, so none of the fields,
            ' ServerID included, is read.
            If Not ToCode Then
                Return "(Nicht kodiert)"
            Else
                ' {0} is the line break; each {n} for n from 1 to 23 shows the field in slot n-1.
                ' ServerID is printed through ValueHEX, so it must be set before ToString runs
                ' with ToCode true; the other fields are formatted directly, and any that are
                ' Nothing print as empty text.
                Return String.Format( _
                 "Tupel_Entry:{0}          ServerID: {1}{0}          SecIndex: {2}{0}          Status: {3}{0}          Unit_pA: {4}{0}          Scaler_pA: {5}{0}          Value_pA: {6}{0}          Unit_R1: {7}{0}          Scaler_R1: {8}{0}          Value_R1: {9}{0}          Unit_R4: {10}{0}          Scaler_R4: {11}{0}          Value_R4: {12}{0}          Signature_pA_R1_R4: {13}{0}          Unit_mA: {14}{0}          Scaler_mA: {15}{0}          Value_mA: {16}{0}          Unit_R2: {17}{0}          Scaler_R2: {18}{0}          Value_R2: {19}{0}          Unit_R3: {20}{0}          Scaler_R3: {21}{0}          Value_R3: {22}{0}          Signature_mA_R2_R3: {23}", _
                                     Environment.NewLine, _
                                     mServerID.ValueHEX, _
                                     mSecIndex, mStatus, _
                                     mUnit_pA, mScaler_pA, mValue_pA, _
                                     mUnit_R1, mScaler_R1, mValue_R1, _
                                     mUnit_R4, mScaler_R4, mValue_R4, _
                                     mSignature_pA_R1_R4, _
                                     mUnit_mA, mScaler_mA, mValue_mA, _
                                     mUnit_R2, mScaler_R2, mValue_R2, _
                                     mUnit_R3, mScaler_R3, mValue_R3, _
                                     Signature_mA_R2_R3)
            End If
        End Function

        '''<summary>
        '''Konstruktor mit Argumentenliste
        '''</summary> 
        Public Sub New(serverID As Sml_OctetString, secIndex As Sml_Time, status As Sml_Unsigned64, _
                       unit_pA As Sml_Unit, scaler_pA As Sml_Integer8, value_pA As Sml_Integer64, _
                       unit_R1 As Sml_Unit, scaler_R1 As Sml_Integer8, value_R1 As Sml_Integer64, _
                       unit_R4 As Sml_Unit, scaler_R4 As Sml_Integer8, value_R4 As Sml_Integer64, _
                       signature_pA_R1_R4 As Sml_OctetString, _
                       unit_mA As Sml_Unit, scaler_mA As Sml_Integer8, value_mA As Sml_Integer64, _
                       unit_R2 As Sml_Unit, scaler_R2 As Sml_Integer8, value_R2 As Sml_Integer64, _
                       unit_R3 As Sml_Unit, scaler_R3 As Sml_Integer8, value_R3 As Sml_Integer64, _
                       signature_mA_R2_R3 As Sml_OctetString)
            ' 23 covers indexes 0 to 22; the setters below assign by index, so this call has to
            ' come first.
            MyBase.New(23)

            ' The assignments follow slot order, but each setter names its own index, so
            ' reordering them would not change the layout.
            Me.ServerID = serverID
            Me.SecIndex = secIndex
            Me.Status = status

            Me.Unit_pA = unit_pA
            Me.Scaler_pA = scaler_pA
            Me.Value_pA = value_pA

            Me.Unit_R1 = unit_R1
            Me.Scaler_R1 = scaler_R1
            Me.Value_R1 = value_R1

            Me.Unit_R4 = unit_R4
            Me.Scaler_R4 = scaler_R4
            Me.Value_R4 = value_R4

            Me.Signature_pA_R1_R4 = signature_pA_R1_R4

            Me.Unit_mA = unit_mA
            Me.Scaler_mA = scaler_mA
            Me.Value_mA = value_mA

            Me.Unit_R2 = unit_R2
            Me.Scaler_R2 = scaler_R2
            Me.Value_R2 = value_R2

            Me.Unit_R3 = unit_R3
            Me.Scaler_R3 = scaler_R3
            Me.Value_R3 = value_R3

            ' This is the last assignment; it fills slot 22, so by this point each index from 0 to
            ' 22 has been written by a setter.
            Me.Signature_mA_R2_R3 = signature_mA_R2_R3
        End Sub

        ''' <summary>
        ''' Reserves the 23 slots, and leaves every field Nothing until its setter runs.
        ''' </summary>
        Public Sub New()
            ' Nothing is assigned here, so each slot keeps what the base constructor gave it until
            ' the matching property is set.
            MyBase.New(23)
        End Sub
    End Class
End Namespace
