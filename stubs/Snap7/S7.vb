' Snap7 replacement: the helpers that decode the bytes read from a data block (S7Client.vb says
' what this folder is).
Public Class S7

    Public Shared Function GetBitAt(Buffer As Byte(), Pos As Integer, Bit As Integer) As Boolean
        Return (Buffer(Pos) And (1 << Bit)) <> 0
    End Function

    ''' <summary>
    ''' An S7 INT: two bytes, big-endian, signed.
    ''' </summary>
    Public Shared Function GetIntAt(Buffer As Byte(), Pos As Integer) As Short
        Return BitConverter.ToInt16(New Byte() {Buffer(Pos + 1), Buffer(Pos)}, 0)
    End Function

    ''' <summary>
    ''' An S7 STRING: a max-length byte, an actual-length byte, then the characters.
    ''' </summary>
    Public Shared Function GetStringAt(Buffer As Byte(), Pos As Integer) As String
        Return Text.Encoding.ASCII.GetString(Buffer, Pos + 2, Buffer(Pos + 1))
    End Function

End Class
