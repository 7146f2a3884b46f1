' Measures a message body and turns a length into a count of message parts, with a Latin and a
' Unicode variant of each. The length from one variant feeds the matching count function.
Imports Microsoft.VisualBasic
Imports DLLClass.moursedsTableAdapters
Imports System.Text.RegularExpressions

Public Class MessageLenght
    Public Shared Function CalculateMessageLenght(ByVal MessageBody As String) As Integer
        Dim temp As String = MessageBody

        ' Carriage returns are dropped from the count.
        Dim length = temp.Length
        Dim length2 As Integer = temp.Replace(vbCr, String.Empty).Length

        'Just to this manipulation to account for double characters
        Dim length3 = temp.Replace("~", "").Replace("\", "").Replace("]", "").Replace("[", "").Replace("{", "").Replace("}", "").Replace("|", "").Replace("^", "")
        ' length minus length3 is the number of ~ \ ] [ { } | ^ characters, so each of them is
        ' counted once more. For example, "a[b" gives 3 - 2 = 1 extra, for a total of 4.
        length2 += (length - length3.Length)

        Return length2
    End Function
    Public Shared Function CalculateMessageLenghtUnicode(ByVal MessageBody As String) As Integer
        Dim temp As String = MessageBody
        Dim length2 As Integer = temp.Replace(vbCr, String.Empty).Length
        Return length2
    End Function
    Public Shared Function CalculateMessageCountLatin(ByVal MessageLength As Integer) As Integer
        ' Math.Abs keeps any length under 16 at one part. 160 gives floor(144/145)+1 = 1 part, and
        ' 161 gives floor(145/145)+1 = 2 parts.
        Return System.Math.Floor(Math.Abs(MessageLength - 16) / 145) + 1
    End Function
    Public Shared Function CalculateMessageCountUnicode(ByVal MessageLength As Integer) As Integer
        ' 70 gives floor(62/63)+1 = 1 part, and 71 gives floor(63/63)+1 = 2 parts.
        Return System.Math.Floor(Math.Abs(MessageLength - 8) / 63) + 1
    End Function
End Class
