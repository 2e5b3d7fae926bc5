Imports System.Text
Imports System.Security.Cryptography          '引用MD5加密的命名空间  

Public Class SelvavioUtility
    Public Shared Function MD5CalcString(ByVal strData As String) As String
        Dim szData As Byte()
        Dim retVal As Byte()

        Dim md5 As New Security.Cryptography.MD5CryptoServiceProvider()
        Dim sRet As String = ""

        Try
            szData = System.Text.Encoding.UTF8.GetBytes(strData)
            retVal = md5.ComputeHash(szData)

            sRet = sConvBytesToString(retVal)

        Catch ex As Exception

        End Try

        Return sRet
    End Function

    Private Shared Function sConvBytesToString(ByVal inData() As Byte) As String
        Dim sRtn As New StringBuilder(inData.Length)
        Dim i As Integer

        For i = 0 To inData.Length - 1
            sRtn.Append(inData(i).ToString("X2"))
        Next
        Return sRtn.ToString().ToLower()
    End Function

    Public Shared Function EncryptTripleDES(ByVal sIn As String, ByVal sKey As String) As String
        Dim des As New TripleDESCryptoServiceProvider                    'Three other providers are   
        Dim hashMD5 As New MD5CryptoServiceProvider                        'DESCryptoServiceProvider, RC2CryptoServiceProvider and RijndaelManaged   
        Dim rt As String = ""

        Try
            sKey = ReverseString(sKey)
            des.Key = hashMD5.ComputeHash(System.Text.Encoding.ASCII.GetBytes(sKey))    'set the secret key for the tripleDES algorithm   
            des.Mode = CipherMode.ECB                                    'mode of operation. there are other 4 modes.   
            Dim desencrypt As ICryptoTransform = des.CreateEncryptor()    'strart an encryptor   
            Dim buff() As Byte = System.Text.Encoding.ASCII.GetBytes(sIn)
            rt = Convert.ToBase64String(desencrypt.TransformFinalBlock(buff, 0, buff.Length)) 'encode   

        Catch ex As Exception

        End Try

        Return rt

    End Function

    '测试解密函数   
    Public Shared Function DecryptTripleDES(ByVal sOut As String, ByVal sKey As String) As String
        Dim des As New TripleDESCryptoServiceProvider
        Dim hashMD5 As New MD5CryptoServiceProvider()
        Dim rt As String = ""

        Try
            sKey = ReverseString(sKey)
            des.Key = hashMD5.ComputeHash(System.Text.Encoding.ASCII.GetBytes(sKey))
            des.Mode = CipherMode.ECB
            Dim desdencrypt As ICryptoTransform = des.CreateDecryptor()

            Dim buff() As Byte = Convert.FromBase64String(sOut)
            rt = System.Text.Encoding.ASCII.GetString(desdencrypt.TransformFinalBlock(buff, 0, buff.Length))

        Catch ex As Exception

        End Try

        Return rt

    End Function

    Private Shared Function ReverseString(ByVal inData As String) As String

        Dim reversed As New StringBuilder()
        Dim offset As Integer
        Dim position As Integer
        Dim sRtn As String = ""

        Try
            For offset = 1 To inData.Length
                position = inData.Length - offset + 1

                reversed.Append(Mid(inData, position, 1))
            Next
            sRtn = reversed.ToString()
        Catch ex As Exception

        End Try

        Return sRtn
    End Function


End Class
