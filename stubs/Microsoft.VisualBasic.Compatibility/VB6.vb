' Stand-in for the VB6 compatibility library's fixed-length string, which can't be had here:
' only the member that 002_Project1 calls.
Namespace VB6
    Public Class FixedLengthString
        Private ReadOnly m_Chars As Char()

        ' Holds a string of exactly MaxChars characters.
        Public Sub New(ByVal MaxChars As Integer)
            m_Chars = New Char(MaxChars - 1) {}
        End Sub
    End Class
End Namespace
