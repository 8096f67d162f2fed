''' <summary>
''' Network diagnostic helpers for a Windows Forms app. They check whether any network connection
''' exists, ping a host, try a TCP connection to a port, list the local machine's resolved IP
''' addresses, and write each network adapter's DNS, DHCP and gateway settings into a ListBox. The
''' functions share no state and can be called in any order. Failures come back in different ways: a
''' ByRef Message string, a False return, a message box, or a fixed error text.
''' </summary>
Module M001_網路診斷

    Public Function 測試本機網路(ByRef Message As String) As Boolean
        Cursor.Current = Cursors.WaitCursor
        Try
            Message = ""
            Application.DoEvents()
            ' IsAvailable only says whether some network connection exists, not whether a given
            ' host is reachable; if an exception is caught, the result keeps its default of False.
            If My.Computer.Network.IsAvailable = True Then
                測試本機網路 = True
            Else
                測試本機網路 = False
            End If
        Catch ex As Exception
            Message = ex.Message
        End Try
        Cursor.Current = Cursors.Default
    End Function

    Public Function IP連線測試(ByVal IP As String, ByRef Message As String) As Boolean
        Cursor.Current = Cursors.WaitCursor
        Try
            ' DoEvents lets the form repaint with the wait cursor before the Ping, which may
            ' block.
            Application.DoEvents()
            '使用PING方式檢查網路通訊是否有問題
            If My.Computer.Network.Ping(IP) Then
                '可以PING通
                IP連線測試 = True
            Else
                '無法PING通
                IP連線測試 = False
            End If
        Catch ex As Exception
            ' Any exception from Ping ends up here, so the caller gets False plus the error text
            ' in Message.
            Message = ex.Message
            IP連線測試 = False
        End Try
    End Function

    ''' <summary>
    ''' True when the TCP port on the host accepts a connection.
    ''' </summary>
    Public Function 通訊埠連線測試(ByVal IP As String, ByVal Port As Integer) As Boolean
        Try
            Using client As New System.Net.Sockets.TcpClient
                ' Connect blocks until the connection succeeds or fails; a refusal, timeout or bad
                ' address throws and gives False, and Using closes the socket at once.
                client.Connect(IP, Port)
                Return True
            End Using
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' 取得本機IP
    ''' </summary>
    Public Function GetIPaddress(ByVal IP() As String, ByRef MaxIp As Int32) As String
        ' IP must already be sized by the caller to hold every address; for example, with three
        ' addresses IP(0) to IP(2) are filled, MaxIp becomes 3, and the result equals IP(0).
        Try
            Dim GetMachineName As String = System.Environment.MachineName
            Dim GetHostEntry As System.Net.IPHostEntry = System.Net.Dns.GetHostEntry(GetMachineName)
            Dim IPAdressList As System.Net.IPAddress() = GetHostEntry.AddressList
            GetIPaddress = IPAdressList(0).ToString()
            MaxIp = GetHostEntry.AddressList.Length
            For IPLoop As Int16 = 0 To MaxIp - 1
                IP(IPLoop) = IPAdressList(IPLoop).ToString()
            Next
        Catch ex As Exception
            ' On failure the result is the fixed error text, and IP and MaxIp keep whatever was
            ' set before the exception.
            MsgBox(ex.Message)
            GetIPaddress = "無法取得IP，"
        End Try
    End Function

    Public Sub DisplayDnsConfiguration(ByVal listbox1 As ListBox)    '顯示DNS資訊
        Dim AllMyNetworkInterface As Net.NetworkInformation.NetworkInterface() = _
                System.Net.NetworkInformation.NetworkInterface.GetAllNetworkInterfaces()
        Dim ipProperties As System.Net.NetworkInformation.IPInterfaceProperties
        With listbox1
        ' Clearing first means repeated calls replace the listing instead of adding to it.
        listbox1.Items.Clear()
            For Each oEachNetCard As Net.NetworkInformation.NetworkInterface In AllMyNetworkInterface
                Dim oProperties As System.Net.NetworkInformation.IPInterfaceProperties = oEachNetCard.GetIPProperties
                ' A blank row separates the block for each adapter.
                .Items.Add("")
                .Items.Add("網卡: " + oEachNetCard.Description)
                .Items.Add("   DNS 尾碼................................. : " + oProperties.DnsSuffix)
                .Items.Add("   DNS Enabled ............................. : " + CStr(oProperties.IsDnsEnabled))
                .Items.Add("   Dynamically configured DNS .............. : " + CStr(oProperties.IsDynamicDnsEnabled))
                ipProperties = oEachNetCard.GetIPProperties
                Dim dhcpServers As System.Net.NetworkInformation.IPAddressCollection = _
                    ipProperties.DhcpServerAddresses
                ' An adapter with no DHCP servers adds no DHCP row.
                For Each dhcpInfo As System.Net.IPAddress In dhcpServers
                    .Items.Add("   DHCPAddress ................................. : " + dhcpInfo.ToString)
                Next dhcpInfo
                '************顯示DNS資訊
                Dim Dnss As System.Net.NetworkInformation.IPAddressCollection = _
                    ipProperties.DnsAddresses
                If Dnss.Count > 0 Then
                    For Each dnsInfo As System.Net.IPAddress In Dnss
                        listbox1.Items.Add("   DNS Server ................................. : " + dnsInfo.ToString)
                    Next dnsInfo
                End If
                Dim gateways As System.Net.NetworkInformation.GatewayIPAddressInformationCollection = _
                    ipProperties.GatewayAddresses
                If gateways.Count > 0 Then
                    For Each gatewayInfo As Net.NetworkInformation.GatewayIPAddressInformation In gateways
                        listbox1.Items.Add("   閘道:................................. : " + gatewayInfo.Address.ToString())
                    Next gatewayInfo
                    Console.WriteLine()
                End If
            Next
        End With
    End Sub

End Module
