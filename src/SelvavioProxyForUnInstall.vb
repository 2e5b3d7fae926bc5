Imports MelsaVio.SelvavioWebService

Public Class SelvavioProxyForUnInstall

    Const cStrMainMachine As String = "http://www.service.example/"

    Const cUrlSelvavio2 As String = "http://ws.service.example:9213/service.asmx"
    Const cUrlSelvavio3 As String = "http://ws.service.example:9213/service.asmx"
    Const cUrlSelvavio4 As String = "http://ws.service.example:9213/service.asmx"
    Const cUrlSelvavio5 As String = "http://ws.service.example:9213/service.asmx"
    Const cUrlSelvavio6 As String = "http://ws.service.example:9213/service.asmx"
    Const cUrlSelvavio7 As String = "http://ws.service.example:9213/service.asmx"

    Dim m_iTryURLOption As UShort = 1

    Public cStrGoodURI As String = cUrlSelvavio2            '这是要调用的实际uri.


    Private b_Network_OK As Boolean = False

    Private b_Service_URL_OK As Boolean = False

    Public Function loginUninstall(ByVal inEmail As String, ByVal inPassword As String) As ULong
        Dim iret As ULong = 0
        Dim inPWDEncrypted As String
        inPWDEncrypted = SelvavioUtility.EncryptTripleDES(inPassword, inEmail)

        '尝试远程调用方法.

        If Me.Check_Is_Server_OK = True Then
            Try
                Dim client As New SelvavioWebService.Service1SoapClient()
                client.Endpoint.Address = New System.ServiceModel.EndpointAddress(Me.cStrGoodURI)

                iret = client.inbhllihf43tgfewli("", inEmail, inPWDEncrypted, "YOUR_UNINSTALL_KEY")
                client.Close()
            Catch ex As Exception
                Me.Handle_Server_Fault()
            End Try
        End If

        Return iret
    End Function

    Friend Function Check_Is_Server_OK() As Boolean
        Dim rett As Boolean = False

        '先看一檢能否連上任一大主機.
        If Me.Check_Is_Network_OK() = True Then
            Do While Not rett And (Me.m_iTryURLOption < 7)
                If Try_Service_URL() Then
                    rett = True
                End If
            Loop
        End If

        Return rett

    End Function

    Private Sub Handle_Server_Fault()
        Me.b_Service_URL_OK = False
        Me.b_Network_OK = False
    End Sub

    Private Function Try_Service_URL() As Boolean
        Dim rett As Boolean = False

        If b_Service_URL_OK = True Then
            rett = True
            Return rett
        End If

        Dim sUri As String
        Select Case Me.m_iTryURLOption
            Case 1
                sUri = cUrlSelvavio2
                Me.cStrGoodURI = sUri
            Case 2
                sUri = cUrlSelvavio3
                Me.cStrGoodURI = sUri
            Case 3
                sUri = cUrlSelvavio4
                Me.cStrGoodURI = sUri
            Case 4
                sUri = cUrlSelvavio5
                Me.cStrGoodURI = sUri
            Case 5
                sUri = cUrlSelvavio6
                Me.cStrGoodURI = sUri
            Case 6
                sUri = cUrlSelvavio7
                Me.cStrGoodURI = sUri
            Case Else
                sUri = ""
                Me.m_iTryURLOption = 0
        End Select

        If Me.m_iTryURLOption <= 0 Then
            Me.m_iTryURLOption = 1
        Else
            Try
                Dim client As New SelvavioWebService.Service1SoapClient()
                client.Endpoint.Address = New System.ServiceModel.EndpointAddress(sUri)
                client.HelloWorld()
                client.Close()
                rett = True
            Catch ex As Exception
                Me.m_iTryURLOption += 1
            End Try
        End If

        Me.b_Service_URL_OK = rett

        Return rett

    End Function

    Private Function Check_Is_Network_OK() As Boolean
        Dim rett As Boolean = False

        If b_Network_OK Then
            rett = True
            Return rett
        End If

        Try
            Dim response As System.Net.WebResponse
            Dim probeUri As New Uri("http://www.google.com")
            Dim request As System.Net.WebRequest
            request = System.Net.WebRequest.Create(probeUri)
            Try
                response = request.GetResponse()
                rett = True
                response.Close()
            Catch ex As Exception

            End Try

        Catch ex As Exception

        End Try

        b_Network_OK = rett
        Return rett
    End Function


End Class
