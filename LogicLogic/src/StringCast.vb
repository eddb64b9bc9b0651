''' <summary>
''' Shared helpers turn objects and strings into text, hex text or a Long, returning a fallback
''' value instead of throwing when parsing fails.
''' </summary>
Public Class StringCast

    Public Shared Function CString(ByVal obj As Object) As String
        If obj Is Nothing Then Return ""
        Return obj.ToString
    End Function

    Public Shared Function GetHexString(val As String) As String
        Try
            ' For example, "255" gives "FF"; unparseable input comes back unchanged.
            Return Long.Parse(val, System.Globalization.NumberStyles.Number).ToString("X")
        Catch ex As Exception
            Return val
        End Try
    End Function


    Public Shared Function StringToLong(ByVal str As String) As Long
        Try
            ' Decimal is tried first, so "10" yields 10, and only text like "FF" falls through to
            ' hex (255).
            Try
                '64 bit
                Return Long.Parse(str)
            Catch ex As Exception
                '64 bit hex
                Return Long.Parse(str, System.Globalization.NumberStyles.HexNumber)
            End Try
        Catch ex As Exception
            ' Input failing both parses, including Nothing, yields 0.
            Return 0
        End Try
    End Function

    Public Shared Function HexStringToLong(ByVal str As String) As Long
        Try
            '64 bit hex
            Return Long.Parse(str, System.Globalization.NumberStyles.HexNumber)
        Catch ex As Exception
            Return 0
        End Try
    End Function

End Class
