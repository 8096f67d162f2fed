' Runs a step-by-step network check when btnConnect is clicked, and writes progress and advice
' into ListBox1 as it goes. Each step is marked by a radio button, a label text and a panel
' colour. The steps run in order: loopback, the local addresses, the local network, a neighbour IP
' typed by the user, the gateways, and then the DNS servers. If step 1, 2 or 3 fails, or no
' gateway/DNS pair is found, the run stops early after 版權頁 appends its closing lines; a failed
' neighbour or gateway test lets the run continue. 取回網路組態DNS supplies the gateway and DNS pairs
' for steps 5 and 6, starting at index 1, and Application.DoEvents calls between steps let the
' form repaint while each test blocks the UI thread.
Imports System.Net.Sockets
Imports System.Net
Imports System.Net.NetworkInformation

Public Class frm007_連線網際網路診斷

    ''' <summary>
    ''' Every step runs on the UI thread, one after another. Any early Return leaves the later
    ''' labels empty and the later panels red, as the reset below set them.
    ''' </summary>
    Private Sub btnConnect_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnConnect.Click

        Dim NetMax As Integer = 0
        ' Holds 51 slots (indexes 0 to 50). GetIPaddress reports through NetMax how many slots the
        ' loop in step 2 reads.
        Dim IPs(50) As String

        Dim SelfIP As String

        ' Green marks a step that passed; red marks one that failed or was never reached.
        Dim c綠 As Color = Color.FromArgb(0, 192, 0)
        Dim c紅 As Color = Color.FromArgb(192, 64, 0)

        Dim strLocalIP As String
        Dim ErrMsg As String = ""

        ' Every step starts unmarked and panels 2 to 4 red, as Panel1 is below, each turning green
        ' only when its own test passes, so steps left untested, or marked by an earlier run, don't
        ' show as passed.
        Panel2.BackColor = c紅
        Panel3.BackColor = c紅
        Panel4.BackColor = c紅
        Label1.Text = ""
        Label2.Text = ""
        Label3.Text = ""
        Label4.Text = ""
        Label5.Text = ""
        Label6.Text = ""

        ListBox1.Items.Clear()
        With ListBox1

            .Items.Add("分析開始....")
            .Items.Add("...")

            .Items.Add("1. 測試本機 127.0.0.1 ...")
            Panel1.BackColor = c紅
            ' Selecting the last item scrolls the list to the newest line, and DoEvents lets the
            ' list repaint before the blocking test starts.
            .SelectedIndex = .Items.Count - 1
            Application.DoEvents()

            ' Step 1 tests the loopback address; if it fails, nothing further is tried and the run
            ' ends.
            strLocalIP = "127.0.0.1"
            RadioButton2.Checked = True
            Label2.Text = "測試中..."
            Application.DoEvents()
            ErrMsg = ""
            If IP連線測試(strLocalIP, ErrMsg) Then
                Label2.Text = "OK"
                .Items.Add("本機 127.0.0.1 測試成功")
            Else
                Panel1.BackColor = c紅
                Label2.Text = "失敗"
                .Items.Add("本機 127.0.0.1 測試失敗")
                If ErrMsg <> "" Then
                    .Items.Add(ErrMsg)
                End If
                .Items.Add("建議: ")
                .Items.Add("請檢查本機是驅動程式是否正確，防火牆有放行。")
                .Items.Add("請到控制台> 系統 > 硬體 > 裝置管理員 > 網路介面卡，檢查驅動程式。")
                .Items.Add("必要時，您也可以移除網卡驅動程式，然後再重新安裝。")
                .Items.Add("測試結束。")
                .SelectedIndex = .Items.Count - 1
                Panel1.BackColor = c紅
                Beep()
                版權頁()
                Return
            End If

            Application.DoEvents()
            .Items.Add("...")
            RadioButton3.Checked = True
            Label3.Text = "測試中..."
            .Items.Add("")
            .Items.Add("2. 測試本機電腦IP...")


            .Items.Add("正在取得本機電腦IP...")
            ' Only IPs(0) through IPs(NetMax - 1) are read after this call. A NetMax of 0 takes
            ' the Else branch, which ends the run.
            SelfIP = GetIPaddress(IPs, NetMax)
            Dim i As Integer = 0
            Dim boolIsIPOK As Boolean = False
            If NetMax > 0 Then

                ' Stops at the first local address that answers. For example, with NetMax = 3 and
                ' the second address answering, the third address is never tested. ErrMsg is
                ' cleared before each try, so if all fail, the message shown comes from the last
                ' address.
                For i = 0 To NetMax - 1
                    .Items.Add("本機 IP: " & IPs(i))
                    Application.DoEvents()

                    ErrMsg = ""
                    If IP連線測試(IPs(i), ErrMsg) Then
                        boolIsIPOK = True
                        Label3.Text = "OK"
                        .Items.Add("連線本機:" & IPs(i) & "測試成功")
                        .SelectedIndex = .Items.Count - 1
                        Exit For
                    Else
                        .Items.Add("測試本機IP " & IPs(i) & " 失敗")
                        Application.DoEvents()
                    End If
                Next
                If Not boolIsIPOK Then
                    Label3.Text = "失敗"
                    .Items.Add("連線本機IP  測試失敗")
                    If ErrMsg <> "" Then
                        .Items.Add(ErrMsg)
                    End If
                    .Items.Add("建議: ")
                    .Items.Add("請確認防火牆有放行。")
                    .Items.Add("請檢查網路線是否有正確插入網卡，Hub 或 IP分享器端往路線是否正確插入，燈號是否正常。")
                    .Items.Add("必要時，您也可以將 HUB 或 IP 分享器 關閉再重新打開。")
                    .SelectedIndex = .Items.Count - 1
                    Application.DoEvents()
                    Beep()
                    Panel1.BackColor = c紅
                    版權頁()
                    Return
                End If

            Else
                Label3.Text = "失敗"
                .Items.Add("取得本機 IP失敗。")
                .Items.Add("建議: ")
                .Items.Add("請檢查網路線是否有正確插入網卡，Hub 或 IP分享器端往路線是否正確插入，燈號是否正常。")
                .Items.Add("必要時，您也可以將 HUB 或 IP 分享器 關閉再重新打開。")

                Panel1.BackColor = c紅
                版權頁()
                Return
            End If


            .Items.Add("...")
            .Items.Add("3. 測試本機網路是否啟動。")
            RadioButton1.Checked = True
            Application.DoEvents()
            ' Panel1 turns green only here, after steps 1 to 3 have all passed.
            If 測試本機網路(ErrMsg) Then
                Label1.Text = "OK"
                .Items.Add("本機網路測試成功")
                Panel1.BackColor = c綠
            Else
                Label1.Text = "失敗"
                .Items.Add("本機網路測試失敗，請確認您本機網路有啟動。")
                .Items.Add("建議: ")
                .Items.Add("請到控制台> 系統 > 硬體 > 裝置管理員 > 網路介面卡，檢查驅動程式。")
                .Items.Add("必要時，您也可以移除網卡驅動程式，然後再重新安裝。")
                .Items.Add("測試結束。")
                If ErrMsg <> "" Then
                    .Items.Add(ErrMsg)
                End If
                Panel1.BackColor = c紅
                版權頁()
                Return
            End If
            Application.DoEvents()


            RadioButton4.Checked = True
            .Items.Add("")
            .Items.Add("4. 測試網路上的芳鄰。")
            ' InputBox returns "" when the user cancels or leaves the box empty. Either way step 4
            ' is only marked as abandoned, and the run moves on to the gateway step.
            Try
                SelfIP = InputBox("請輸入區網內其他電腦的IP", "測試網路上的芳鄰", "")

                If SelfIP = "" Then
                    Label4.Text = "放棄"
                    .Items.Add("使用者放棄測試網路上的芳鄰。")
                    Panel2.BackColor = c紅
                End If

            Catch ex As Exception
                Panel2.BackColor = c紅
                MsgBox(ex.Message)
            End Try

            ' A failed neighbour test beeps and adds advice, but the run does not stop.
            If SelfIP <> "" Then
                .Items.Add("芳鄰的電腦 IP: " & SelfIP)
                Application.DoEvents()
                ErrMsg = ""
                If IP連線測試(SelfIP, ErrMsg) Then
                    Label4.Text = "OK"
                    .Items.Add("網路上的芳鄰:" & SelfIP & "測試成功")
                    .SelectedIndex = .Items.Count - 1
                    Panel2.BackColor = c綠
                Else
                    Label4.Text = "失敗"
                    .Items.Add("網路上的芳鄰:" & SelfIP & "測試失敗")
                    If ErrMsg <> "" Then
                        .Items.Add(ErrMsg)
                    End If
                    .Items.Add("請確認網路上芳鄰的IP正確，防火牆有放行。")
                    .SelectedIndex = .Items.Count - 1
                    Panel2.BackColor = c紅
                    Application.DoEvents()
                    Beep()

                End If
            End If
            ' Entry i pairs DNSIPs(i) with the gateway of the interface that address came from.
            ' The same gateway therefore repeats once for each DNS address on that interface.
            Dim GateWayIP As String = ""
            Dim GatewayIPs(50) As String
            Dim DNSIPs(50) As String

            Dim dnsCount As Integer = 0
            RadioButton5.Checked = True
            .Items.Add("")
            .Items.Add("5.測試閘道器")
            If 取回網路組態DNS(GateWayIP, GatewayIPs, DNSIPs, dnsCount) Then

                For i = 1 To dnsCount
                    If GatewayIPs(i).Trim <> "" And GatewayIPs(i) <> "0.0.0.0" Then

                        .Items.Add("現用網卡: " & GateWayIP)
                        .Items.Add("目前閘道器IP: " & GatewayIPs(i))

                    End If
                Next
            Else
                ' No gateway/DNS pair was found on any interface, so the run ends here with Panel3
                ' red.
                Label5.Text = "失敗"
                .Items.Add("測試失敗")
                .Items.Add("無法取得閘道器IP，請查驗您的網卡的 TCP/IP 設定。")
                版權頁()
                Panel3.BackColor = c紅
                Return

            End If
            Application.DoEvents()

            ErrMsg = ""
            For i = 1 To dnsCount
                If GatewayIPs(i).Trim <> "" And GatewayIPs(i) <> "0.0.0.0" Then
                    If IP連線測試(GatewayIPs(i), ErrMsg) Then
                        Label5.Text = "OK"
                        .Items.Add("閘道器:" & GatewayIPs(i) & "測試成功")
                        .SelectedIndex = .Items.Count - 1
                        Panel3.BackColor = c綠
                    Else
                        Label5.Text = "失敗"
                        .Items.Add("連線閘道器IP :" & GatewayIPs(i) & "測試失敗")
                        If ErrMsg <> "" Then
                            .Items.Add(ErrMsg)

                        End If
                        .Items.Add("請查驗您的 IP 分享器，或與您的 ISP 連絡。。")
                        .Items.Add("測試結束。")
                        .SelectedIndex = .Items.Count - 1
                        Application.DoEvents()
                        Beep()
                        版權頁()
                        Panel3.BackColor = c紅
                    End If
                End If
                Application.DoEvents()
            Next
            ' The "6." heading is added once per entry, so several DNS entries repeat it. The loop
            ' stops at the first DNS server that answers, and Panel4 and Label6 keep the result of
            ' the last entry tested.
            For i = 1 To dnsCount

                Application.DoEvents()
                RadioButton6.Checked = True
                .Items.Add("")
                .Items.Add("6. 測試網際網路 。")
                Application.DoEvents()
                ErrMsg = ""
                If DNSIPs(i).Trim <> "" And DNSIPs(i) <> "0.0.0.0" Then
                    If IP連線測試(DNSIPs(i), ErrMsg) Then
                        Label6.Text = "OK"
                        .Items.Add("連線到 DNS :" & DNSIPs(i) & "測試成功。")
                        .Items.Add("")
                        .Items.Add("恭喜您，您應該可以正常連線到網際網路。")
                        Panel4.BackColor = c綠
                        .SelectedIndex = .Items.Count - 1
                        Exit For
                    Else
                        Label6.Text = "失敗"
                        .Items.Add("連線 DNS :" & DNSIPs(i) & "測試失敗")
                        If ErrMsg <> "" Then
                            .Items.Add(ErrMsg)
                        End If
                        .Items.Add("建議: ")
                        .Items.Add("如果區網內，只有您這台電腦無法連上 DNS ，請查驗您網卡 TCP/IP DNS 的設定。")
                        .Items.Add("如果區網內，其他電腦也無法連上 DNS ，請與您的ISP 連絡。")
                        .SelectedIndex = .Items.Count - 1
                        Application.DoEvents()
                        Beep()
                        版權頁()
                        Panel4.BackColor = c紅
                    End If

                End If

            Next
            ' Added whether or not any DNS server answered.
            .Items.Add("測試結束。")

            版權頁()
            Application.DoEvents()
        End With

    End Sub
    ''' <summary>
    ''' Appends a blank line and closing text to ListBox1, then scrolls to the end. It is called
    ''' when the run ends or stops early, and after each gateway or DNS failure.
    ''' </summary>
    Public Sub 版權頁()

        With ListBox1
            .Items.Add("")
            .Items.Add("旭麗國際感謝您使用本軟體。")
            .Items.Add("更多優質軟體，請上我們網站。")
            .Items.Add("http://oblebex.example")
            .SelectedIndex = ListBox1.Items.Count - 1


        End With
    End Sub
    ''' <summary>
    ''' Closes the form.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As Object, ByVal e As EventArgs)

        Dim NetDNS As String = ""
        Dim GatewayIPs(50) As String
        Dim DNSIPs(50) As String
        Dim NetMax As Integer = 0

        If 取回網路組態DNS(NetDNS, GatewayIPs, DNSIPs, NetMax) Then


            MsgBox(NetDNS & " " & GatewayIPs(0) & " " & DNSIPs(0))

        End If


    End Sub
    ''' <summary>
    ''' For each interface that has DNS addresses, writes the interface description, then one line
    ''' for each DNS address.
    ''' </summary>
    Private Sub DisplayDnsAddresses()

        Dim myNetBoard As System.Net.NetworkInformation.NetworkInterface
        For Each myNetBoard In System.Net.NetworkInformation.NetworkInterface.GetAllNetworkInterfaces()
            Dim myNet As System.Net.NetworkInformation.IPInterfaceProperties = myNetBoard.GetIPProperties
            Dim myNetCard As System.Net.NetworkInformation.IPAddressCollection = myNet.DnsAddresses
            If myNetCard.Count > 0 Then
                ListBox1.Items.Add(myNetBoard.Description)
                For Each myIP As System.Net.IPAddress In myNetCard
                    ListBox1.Items.Add("  DNS Servers ............................. : {0} )" & myIP.ToString)
                Next
            End If
        Next

    End Sub

    ''' <summary>
    ''' Entries are written from index 1 upward and index 0 is left untouched, so callers loop 1 To
    ''' dnsCount. One entry is added for each DNS address of an interface that has a gateway, and
    ''' each entry holds that DNS address and the interface's first gateway. More than 50 entries
    ''' throws IndexOutOfRangeException on arrays declared (50). NetINI ends as the description of
    ''' the last interface counted. False when no entry was found.
    ''' </summary>
    Public Function 取回網路組態DNS(ByRef NetINI As String, ByRef GateWayIP() As String, ByRef DNSIP() As String, ByRef dnsCount As Integer, _
    Optional ByVal TF As Integer = 0) As Boolean

        ' j counts entries across all interfaces, so numbering carries on from one interface to
        ' the next instead of restarting.
        Dim myNetBoard As System.Net.NetworkInformation.NetworkInterface
        Dim j As Integer = 0
        For Each myNetBoard In System.Net.NetworkInformation.NetworkInterface.GetAllNetworkInterfaces()
            Dim myNet As System.Net.NetworkInformation.IPInterfaceProperties = myNetBoard.GetIPProperties
            Dim myNetCard As System.Net.NetworkInformation.IPAddressCollection = myNet.DnsAddresses
            If myNetCard.Count > 0 Then
                For Each myIP As System.Net.IPAddress In myNetCard
                    ' An interface with DNS addresses but no gateway adds no entries. For example,
                    ' an adapter with two DNS addresses and no gateway contributes 0.
                    If myNet.GatewayAddresses.Count > 0 Then
                        j = j + 1
                        NetINI = myNetBoard.Description
                        DNSIP(j) = myIP.ToString
                        GateWayIP(j) = myNet.GatewayAddresses(0).Address.ToString()
                        Debug.Print(DNSIP(j))


                        ' dnsCount takes j only when the stored text parses as an IP address;
                        ' until then it keeps the value passed in.
                        If System.Net.IPAddress.TryParse(DNSIP(j), System.Net.IPAddress.IPv6Any) Then

                            dnsCount = j
                        End If
                    End If

                Next
            End If
        Next
        ' The result depends on j, not on dnsCount, so entries that failed the parse still make
        ' this True.
        Return j > 0

    End Function


    ''' <summary>
    ''' Fills ListBox1 with DisplayDnsConfiguration's output.
    ''' </summary>
    Private Sub Button2_Click_1(ByVal sender As Object, ByVal e As EventArgs) Handles Button2.Click
        DisplayDnsConfiguration(ListBox1)

    End Sub

    ''' <summary>
    ''' When the form loads, shows the image taken from F000_IconMain's picTitlePictue as this
    ''' form's title image.
    ''' </summary>
    Private Sub frm007_連線網際網路診斷_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        picTitlePictue.Image = F000_IconMain.picTitlePictue.Image
    End Sub
End Class
