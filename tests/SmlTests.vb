Imports SML.Sml.Sml_Message
Imports SML.Sml.Sml_Simple_Types
Imports SML.Sml.Sml_Structure_Types
Imports Xunit

Public Class SmlTests

    Private Shared Function Hex(ByVal element As Sml_Type) As String
        ' Dashes become spaces, giving text such as "72 65 00" so whole encodings can be compared.
        Return BitConverter.ToString(element.ToBin()).Replace("-", " ")
    End Function

    Private Shared Function Zeit(ByVal choice As Sml_Time.Sml_Time_Choice.SML_TIME_CHOICE, ByVal wert As UInteger) As Sml_Time
        ' The time value is wrapped in a Sml_Unsigned32, so it always encodes as 65 followed by
        ' four bytes.
        Return New Sml_Time(choice, New Sml_Unsigned32(wert))
    End Function

    <Fact>
    Public Sub CloseResponse_Kodiert_Exakt()
        ' 72 is a two-element list, 65 00 00 02 01 the body choice 0x201, 71 the inner one-element
        ' list and 01 its signature slot.
        Assert.Equal("72 65 00 00 02 01 71 01", Hex(New Sml_Public_Close_Response(Nothing)))
    End Sub

    <Fact>
    Public Sub GetProfilePackResponse_Mit_Header_Und_Periode_Kodiert()
        Dim pfad As New Sml_Tree_Path
        pfad.Add(New Sml_OctetString(New Byte() {&H81, &H81}))
        Dim header As New Sml_List_of_sml_ProfObjHeaderEntry
        header.Add(New Sml_ProfObjHeaderEntry(New Sml_OctetString(New Byte() {1, 0}), New Sml_Unit(30), New Sml_Integer8(-1)))
        Dim werte As New Sml_List_of_sml_Value_Entry
        werte.Add(New Sml_Value_Entry(New Sml_Integer64(1), Nothing))
        Dim perioden As New Sml_List_of_sml_ProfObjPeriodEntry
        perioden.Add(New Sml_ProfObjPeriodEntry(Zeit(Sml_Time.Sml_Time_Choice.SML_TIME_CHOICE.TIMESTAMP, 16), New Sml_Unsigned64(0), werte, Nothing))

        Dim antwort As New Sml_GetProfilePack_Response(New Sml_OctetString(New Byte() {&HA, 1}), Zeit(Sml_Time.Sml_Time_Choice.SML_TIME_CHOICE.SECINDEX, 5), _
                                                      New Sml_Unsigned32(900), pfad, header, perioden, Nothing, Nothing)

        ' Traced: 78 opens eight elements, 03 0A 01 is the two-byte server id, 72 62 01 65 00 00
        ' 00 05 the SECINDEX time 5, 65 00 00 03 84 the 900, 52 FF the scaler -1, and 59 with
        ' eight bytes the Integer64 1; each trailing 01 is a Nothing element.
        Assert.Equal("72 65 00 00 03 01 78 03 0A 01 72 62 01 65 00 00 00 05 65 00 00 03 84 71 03 81 81 " & _
                     "71 73 03 01 00 62 1E 52 FF " & _
                     "71 74 72 62 02 65 00 00 00 10 69 00 00 00 00 00 00 00 00 71 72 59 00 00 00 00 00 00 00 01 01 01 " & _
                     "01 01", Hex(antwort))
    End Sub

    <Fact>
    Public Sub ToString_Zeigt_Werte_Und_Nicht_Kodiert()
        Dim eintrag As New Sml_Period_Entry(New Sml_OctetString(New Byte() {1, 0}), New Sml_Unsigned8(30), New Sml_Integer8(-1), New Sml_Unsigned32(5), Nothing)
        Dim text As String = eintrag.ToString()
        Assert.Contains("ObjName: 0100", text)
        Assert.Contains("Unit: 30", text)
        Assert.Contains("Scaler: -1", text)
        Assert.Contains("Value: 5", text)

        ' Eine fehlende Version wird nicht kodiert: im Text als Platzhalter, in den Bytes als 01.
        Dim eigenschaften As New Sml_Properties(Nothing, Nothing, New Sml_OctetString(New Byte() {&H41}))
        Assert.Contains("(Nicht kodiert)", eigenschaften.ToString())
        ' 73 is a three-element list; the two Nothing slots give 01 01, and the one-byte string
        ' gives 02 41, its length 1 plus its TL byte.
        Assert.Equal("73 01 01 02 41", Hex(eigenschaften))
    End Sub

    <Fact>
    Public Sub Lange_Listen_Und_Oktettstrings_Haben_Zwei_TL_Bytes()
        Dim o As New Sml_OctetString(New Byte() {})
        Dim u As New Sml_Unit(27)
        Dim s As New Sml_Integer8(0)
        Dim w As New Sml_Integer64(0)
        Dim tupel As New Sml_Tupel_Entry(o, Zeit(Sml_Time.Sml_Time_Choice.SML_TIME_CHOICE.SECINDEX, 1), New Sml_Unsigned64(0), _
                                         u, s, w, u, s, w, u, s, w, o, u, s, w, u, s, w, u, s, w, o)
        ' 23 elements need two TL bytes: the first carries the high nibble 1, the continue bit and
        ' type 7 (F1), the second the low nibble 07; the following 01 is the empty string.
        Assert.StartsWith("F1 07 01 72", Hex(tupel))
        Dim leer As New Sml_Tupel_Entry()
        leer.ServerID = New Sml_OctetString(New Byte() {&HA})
        ' An unfilled entry still has 23 slots; after the ServerID set as 02 0A, the next unset
        ' slot gives 01.
        Assert.StartsWith("F1 07 02 0A 01", Hex(leer))

        ' 14 data bytes plus one TL byte make 15, which still fits in four bits: 0F.
        Assert.StartsWith("0F 00", Hex(New Sml_OctetString(New Byte(13) {})))
        Dim lang As Byte() = New Sml_OctetString(New Byte(14) {}).ToBin()
        Assert.Equal(17, lang.Length)
        ' 15 bytes plus one TL byte reach 16, so a second TL byte is added; the length 15 plus 2
        ' is 17, written as 81 01.
        Assert.Equal("81-01", BitConverter.ToString(lang, 0, 2))
    End Sub

    <Fact>
    Public Sub Zeitauswahl_Nur_1_Ist_SecIndex()
        Assert.Equal(Sml_Time.Sml_Time_Choice.SML_TIME_CHOICE.SECINDEX, New Sml_Time(New Sml_Unsigned8(1), New Sml_Unsigned32(0)).Choice)
        Assert.Equal(Sml_Time.Sml_Time_Choice.SML_TIME_CHOICE.TIMESTAMP, New Sml_Time(New Sml_Unsigned8(2), New Sml_Unsigned32(0)).Choice)
        ' Only choice byte 1 gives SECINDEX; both 0 and 2 give TIMESTAMP.
        Assert.Equal(Sml_Time.Sml_Time_Choice.SML_TIME_CHOICE.TIMESTAMP, New Sml_Time(New Sml_Unsigned8(0), New Sml_Unsigned32(0)).Choice)

        ' Ohne Parameter erzeugt, dann über Choice und Value gefüllt.
        Dim leer As New Sml_Time()
        leer.Choice = Sml_Time.Sml_Time_Choice.SML_TIME_CHOICE.TIMESTAMP
        leer.Value = New Sml_Unsigned32(16)
        ' TIMESTAMP encodes as the choice byte 02 (62 02), followed by the value 16 as 65 00 00 00
        ' 10.
        Assert.Equal("72 62 02 65 00 00 00 10", Hex(leer))
        Assert.Contains("Choice: TIMESTAMP", leer.ToString())
    End Sub

    <Fact>
    Public Sub Fehlende_Signatur_Wird_Leer()
        Dim antwort As New Sml_Public_Close_Response(Nothing)
        ' A Nothing signature becomes an empty octet string; its hex text is empty, and it encodes
        ' as 01, the same byte as a skipped element.
        Assert.Equal("", antwort.GlobalSignature.ValueHEX)
        Assert.True(antwort.GlobalSignature.ToCode)
        ' For a close request, the Nothing signature is instead marked not to be coded.
        Assert.False(New Sml_Public_Close_Request(Nothing).GlobalSignature.ToCode)
    End Sub

End Class
