Imports Microsoft.VisualBasic.Strings
Imports System.Web
Public Class mrFunctions
    Public Function NumberIsValid(ByVal CountryCode As Integer, ByVal Number As String) As String
        Dim Result As String = "-1"
        ' Dashes, spaces, slashes, backslashes and parentheses are removed first, so "03-123 456"
        ' becomes "03123456" before any check. A string that still isn't numeric gives "-1".
        Number = Number.Replace("-", "").Replace(" ", "").Replace("/", "").Replace("\", "").Replace("(", "").Replace(")", "")

        If Not IsNumeric(Number) Then Return Result

        Select Case CountryCode
            ' Only country code 961 is checked. Any other code returns the cleaned number
            ' unchanged.
            Case 961
                Select Case Number.Trim.Length
                    ' A seven-digit number must begin with "3" and is kept as it is.
                    Case 7
                        If Number.Substring(0, 1) = "3" Then
                            Result = Number
                        Else
                            Result = "-1"
                        End If
                    Case 8
                        ' An eight-digit number beginning "03" loses its leading zero, so
                        ' "03123456" gives "3123456". One beginning with "7" is kept whole.
                        If Number.Substring(0, 2) = "03" Then
                            Result = Number.Substring(1, 7)
                        Else
                            If Number.Substring(0, 1) = "7" Then
                                Result = Number
                            Else
                                Result = "-1"
                            End If
                        End If
                    Case Else
                        Result = "-1"
                End Select

            Case Else
                Return Number
        End Select

        If Result = "-1" Then
            Return "-1"
        Else
            Return Result
        End If

    End Function
    ''' <summary>
    ''' Returns 0 when the country code isn't 961 or the length is neither 7 nor 8.
    ''' </summary>
    Public Function GetOperator(ByVal CountryCode As Integer, ByVal Number As String) As Integer
        Dim Result As Integer

        Select Case CountryCode
            Case 961
                Select Case Number.Length
                    Case 7
                        ' The second digit decides the code: "3456789" has 4, giving 200. The
                        ' digits 6–9 and 0 give 199.
                        Select Case Number.Substring(1, 1)
                            Case 1, 2, 3, 4, 5
                                Result = 200
                            Case 6, 7, 8, 9, 0
                                Result = 199
                        End Select
                    Case 8
                        ' For eight digits the third digit decides instead.
                        Select Case Number.Substring(2, 1)
                            Case 1, 2, 3, 4, 5
                                Result = 200
                            Case 6, 7, 8, 9, 0
                                Result = 199
                        End Select
                End Select
            Case Else
                Return Result
        End Select

        Return Result
    End Function
    Public Function GenerateHash(ByVal SourceText As String) As String
        ' Gives the MD5 hex digest of the text, lowercased and trimmed.
        Return Trim(LCase(System.Web.Security.FormsAuthentication.HashPasswordForStoringInConfigFile(SourceText, "MD5")))
    End Function
End Class
