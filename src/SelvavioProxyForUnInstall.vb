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


    Private b_Check1_Passed As Boolean = False

    Private b_check22Ok_Passd As Boolean = False

    Public Function loginUninstall(ByVal inEmail As String, ByVal inPassword As String) As ULong
        Dim iret As ULong = 0
        Dim inPWDEncrypted As String
        inPWDEncrypted = SelvavioUtility.EncryptTripleDES(inPassword, inEmail)

        '尝试远程调用方法.

        If Me.Check_Is_Server_OK = True Then
            Try
                Dim bro As New SelvavioWebService.Service1SoapClient()
                bro.Endpoint.Address = New System.ServiceModel.EndpointAddress(Me.cStrGoodURI)

                iret = bro.inbhllihf43tgfewli("", inEmail, inPWDEncrypted, "YOUR_UNINSTALL_KEY")
                bro.Close()
                bro = Nothing
            Catch ex As Exception
                Me.Handle_Server_Fault()
            End Try
        End If

        Return iret
    End Function

    Friend Function Check_Is_Server_OK() As Boolean
        Dim rett As Boolean = False

        '先看一檢能否連上任一大主機.
        Dim b_Check1_network_ok As Boolean
        b_Check1_network_ok = Me.Check1_2()

        If b_Check1_network_ok = True Then
            Do While Not rett And (Me.m_iTryURLOption < 7)
                If Check22_MaybeNextOne() Then
                    rett = True
                End If
            Loop
        End If

        Return rett

    End Function

    Private Sub Handle_Server_Fault()
        Me.b_check22Ok_Passd = False
        Me.b_Check1_Passed = False
    End Sub

    Private Function Check22_MaybeNextOne() As Boolean
        Dim rett As Boolean = False

        If b_check22Ok_Passd = True Then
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
                Dim tet As String
                Dim bro As New SelvavioWebService.Service1SoapClient()
                bro.Endpoint.Address = New System.ServiceModel.EndpointAddress(sUri)
                tet = bro.HelloWorld
                bro.Close()
                rett = True
            Catch ex As Exception
                Me.m_iTryURLOption += 1
            End Try
        End If

        Me.b_check22Ok_Passd = rett

        Return rett

    End Function

    Private Function Check1_2() As Boolean
        Dim rett As Boolean = False

        If b_Check1_Passed Then
            rett = True
            Return rett
        End If

        Try
            Dim sq As System.Net.WebResponse
            Dim shit As New Uri("http://www.google.com")
            Dim wreq As System.Net.WebRequest
            wreq = System.Net.WebRequest.Create(shit)
            Try
                sq = wreq.GetResponse()
                rett = True
                sq.Close()
            Catch ex As Exception

            End Try

            wreq = Nothing

        Catch ex As Exception

        End Try

        b_Check1_Passed = rett
        Return rett
    End Function


End Class
