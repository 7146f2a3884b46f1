Imports System.Text
Imports System.Security.Cryptography
Public Class Encrypt
    ''' <summary>
    ''' Reverses the key, hashes its ASCII bytes with MD5 into a 16-byte Triple DES key, encrypts
    ''' the UTF-8 bytes of sIn in ECB mode and returns Base64 text, which DecryptTripleDES reverses
    ''' only when given the same key.
    ''' </summary>
    Public Function EncryptTripleDES(ByVal sIn As String, ByVal sKey As String) As String
        Dim DES As New TripleDESCryptoServiceProvider
        Dim hashMD5 As New MD5CryptoServiceProvider

        sKey = ScrambleKey(sKey)
        DES.Key = hashMD5.ComputeHash((New ASCIIEncoding).GetBytes(sKey))
        DES.Mode = CipherMode.ECB

        Dim DESEncrypter As ICryptoTransform = DES.CreateEncryptor
        Dim Buffer() As Byte = Encoding.UTF8.GetBytes(sIn)
        Return Convert.ToBase64String(DESEncrypter.TransformFinalBlock(Buffer, 0, Buffer.Length))
    End Function
#Region " ScrambleKey "
    ''' <summary>
    ''' Returns the key's characters in reverse order, so "abc" becomes "cba" and an empty key stays
    ''' empty.
    ''' </summary>
    Private Function ScrambleKey(ByVal v_strKey As String) As String
        Dim v_sbdKey As New StringBuilder
        Dim v_indx As Integer
        Dim strReturn As String

        For v_indx = 1 To v_strKey.Length
            Dim v_tmpIndx As Integer
            ' Counts down from the last character to the first as v_indx rises.
            v_tmpIndx = v_strKey.Length - v_indx + 1

            v_sbdKey.Append(Mid(v_strKey, v_tmpIndx, 1))
        Next
        strReturn = v_sbdKey.ToString
        Return v_sbdKey.ToString
    End Function
#End Region
    ''' <summary>
    ''' Derives the key exactly as EncryptTripleDES does; bad Base64, a wrong key or bad padding
    ''' returns an empty string instead of throwing.
    ''' </summary>
    Public Function DecryptTripleDES(ByVal sOut As String, ByVal sKey As String) As String
        Try
            Dim DES As New TripleDESCryptoServiceProvider
            Dim hashMD5 As New MD5CryptoServiceProvider
            sKey = ScrambleKey(sKey)
            DES.Key = hashMD5.ComputeHash((New ASCIIEncoding).GetBytes(sKey))
            DES.Mode = CipherMode.ECB
            Dim DESDecrypter As ICryptoTransform = DES.CreateDecryptor
            Dim Buffer() As Byte = Convert.FromBase64String(sOut)
            Return Encoding.UTF8.GetString(DESDecrypter.TransformFinalBlock(Buffer, 0, Buffer.Length))
        Catch ex As Exception
            Return String.Empty
        End Try
    End Function
End Class
