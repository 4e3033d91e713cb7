' Stand-in for the program's packed string table. The program hides its own strings behind
' ReadPackedString(N); the packed data is not part of these sources, so no string can be read and
' every call stops with NotSupportedException instead of guessing text.
Namespace Launcher
    Friend Module StringTable
        Friend Function ReadPackedString(offset As Integer) As String
            Throw New NotSupportedException("Packed string " & offset & " is not part of these sources.")
        End Function
    End Module
End Namespace
