Imports System.Net
Imports System.Net.Sockets

''' <summary>
''' 網路診斷程式 and 連線網際網路診斷, run by tests/run.sh inside its test network, whose
''' addresses it hands on in NETWORK_TEST_* variables.
''' </summary>
Public Class NetworkTests

    ''' <summary>
    ''' These are read once, when the class is first used; an unset variable leaves Nothing, which
    ''' the string concatenations below treat as empty text.
    ''' </summary>
    Private Shared ReadOnly Gateway As String = Environment.GetEnvironmentVariable("NETWORK_TEST_GATEWAY")
    Private Shared ReadOnly Dns As String = Environment.GetEnvironmentVariable("NETWORK_TEST_DNS")
    Private Shared ReadOnly Dns2 As String = Environment.GetEnvironmentVariable("NETWORK_TEST_DNS2")
    Private Shared ReadOnly Neighbour As String = Environment.GetEnvironmentVariable("NETWORK_TEST_NEIGHBOUR")
    Private Shared ReadOnly Unused As String = Environment.GetEnvironmentVariable("NETWORK_TEST_UNUSED")
    Private Shared ReadOnly Adapter As String = Environment.GetEnvironmentVariable("NETWORK_TEST_ADAPTER")
    ''' <summary>
    ''' The colours are compared as ARGB integers because Color equality also compares names, and a
    ''' named colour would not equal a FromArgb one.
    ''' </summary>
    Private Shared ReadOnly Green As Integer = Color.FromArgb(0, 192, 0).ToArgb()
    Private Shared ReadOnly Red As Integer = Color.FromArgb(192, 64, 0).ToArgb()

    ''' <summary>
    ''' Both helpers open their tool from its main-window button, as the user does, and return the
    ''' instance found in Application.OpenForms.
    ''' </summary>
    Private Shared Function OpenDiagnostic() As frm網路診斷程式
        Return Ui.OpenTool(Of frm網路診斷程式)(Function(m) m.BtPrintWork)
    End Function

    Private Shared Function OpenInternet() As frm007_連線網際網路診斷
        Return Ui.OpenTool(Of frm007_連線網際網路診斷)(Function(m) m.Button33)
    End Function

    ''' <summary>Runs 連線網際網路診斷, typing neighbour into its input box.</summary>
    Private Shared Function RunInternet(ByVal neighbour As String) As frm007_連線網際網路診斷
        Dim tool = OpenInternet()
        ' Answers has to exist before the click, because PerformClick does not return while the
        ' modal box waits for the timer to fill it in.
        Using answers As New Answers(neighbour)
            tool.btnConnect.PerformClick()
        End Using
        Return tool
    End Function

    ''' <summary>Runs the diagnostic against target:port and returns the message it ends with.</summary>
    Private Shared Function Diagnose(ByVal tool As frm網路診斷程式, ByVal target As String, ByVal port As Integer) As String
        tool.TextBox1.Text = target
        tool.TextBox2.Text = CStr(port)
        ' The single "OK" answers the box the run ends with; Single() fails if the run showed no
        ' box or more than one.
        Using answers As New Answers("OK")
            tool.Button1.PerformClick()
            Return answers.Messages.Single()
        End Using
    End Function

    <Fact>
    Public Sub DiagnosticPassesForAnOpenPort()
        ' Port 0 lets the system choose a free port, and the Finally stops the listener even when
        ' an assertion on the UI thread fails.
        Dim listener As New TcpListener(IPAddress.Loopback, 0)
        listener.Start()
        Try
            Ui.Run(Sub()
                       Dim tool = OpenDiagnostic()
                       Dim message = Diagnose(tool, "127.0.0.1", CType(listener.LocalEndpoint, IPEndPoint).Port)
                       ' Label5, Label3 and Label4 are compared together, in this order, so any
                       ' step that fails shows up in one assertion.
                       Assert.Equal({"OK", "OK", "OK"}, {tool.Label5.Text, tool.Label3.Text, tool.Label4.Text})
                       Assert.Equal("測試成功，連線正常", message)
                   End Sub)
        Finally
            listener.Stop()
        End Try
    End Sub

    <Fact>
    Public Sub DiagnosticFailsOnAClosedPortAndSkipsThePortOfAnAbsentTarget()
        ' Stopping the listener straight away leaves a port that nothing listens on, so the
        ' connection is refused while the loopback target itself still answers.
        Dim listener As New TcpListener(IPAddress.Loopback, 0)
        listener.Start()
        Dim closedPort As Integer = CType(listener.LocalEndpoint, IPEndPoint).Port
        listener.Stop()
        Ui.Run(Sub()
                   Dim tool = OpenDiagnostic()
                   Dim message = Diagnose(tool, "127.0.0.1", closedPort)
                   Assert.Equal({"OK", "失敗"}, {tool.Label3.Text, tool.Label4.Text})
                   Assert.StartsWith("連線測試失敗", message)

                   message = Diagnose(tool, Unused, closedPort)
                   ' Against an address that does not answer, Label3 fails and Label4 stays empty,
                   ' which shows the port step does not run when the target fails.
                   Assert.Equal({"失敗", ""}, {tool.Label3.Text, tool.Label4.Text})
                   Assert.StartsWith("連線測試失敗", message)
               End Sub)
    End Sub

    <Fact>
    Public Sub InternetDiagnosticPassesEveryStep()
        Ui.Run(Sub()
                   Dim tool = RunInternet(Neighbour)
                   Assert.Equal({"OK", "OK", "OK", "OK", "OK", "OK"},
                                {tool.Label2.Text, tool.Label3.Text, tool.Label1.Text, tool.Label4.Text, tool.Label5.Text, tool.Label6.Text})
                   Assert.Equal({Green, Green, Green, Green}, {tool.Panel1, tool.Panel2, tool.Panel3, tool.Panel4}.Select(Function(p) p.BackColor.ToArgb()))
                   ' These lines are built from the NETWORK_TEST_* values and must match exactly,
                   ' spacing included.
                   Assert.Contains("目前閘道器IP: " & Gateway, tool.ListBox1.Items.Cast(Of String)())
                   Assert.Contains("連線到 DNS :" & Dns & "測試成功。", tool.ListBox1.Items.Cast(Of String)())
                   Assert.Contains("恭喜您，您應該可以正常連線到網際網路。", tool.ListBox1.Items.Cast(Of String)())
               End Sub)
    End Sub

    <Fact>
    Public Sub InternetDiagnosticGoesOnPastAnAbsentNeighbourAndDnsServer()
        ' The unreachable route makes the first DNS server fail; the Finally removes it, so later
        ' tests see the normal network even if this one fails.
        Ip("route add unreachable " & Dns)
        Try
            Ui.Run(Sub()
                       ' With an absent neighbour and the first DNS server cut off, the gateway
                       ' and internet steps must still pass and the second DNS server must
                       ' succeed.
                       Dim tool = RunInternet(Unused)
                       Assert.Equal("失敗", tool.Label4.Text)
                       Assert.Equal(Red, tool.Panel2.BackColor.ToArgb())
                       Assert.Equal({"OK", "OK"}, {tool.Label5.Text, tool.Label6.Text})
                       Assert.Contains("連線 DNS :" & Dns & "測試失敗", tool.ListBox1.Items.Cast(Of String)())
                       Assert.Contains("連線到 DNS :" & Dns2 & "測試成功。", tool.ListBox1.Items.Cast(Of String)())
                   End Sub)
        Finally
            Ip("route del unreachable " & Dns)
        End Try
    End Sub

    <Fact>
    Public Sub InternetDiagnosticStopsWithoutAGateway()
        ' Deleting the default route leaves no gateway to find; the Finally puts back a default
        ' route via Gateway, whether or not the run passed.
        Ip("route del default")
        Try
            Ui.Run(Sub()
                       Dim tool = RunInternet(Neighbour)
                       Assert.Equal("失敗", tool.Label5.Text)
                       Assert.Equal(Red, tool.Panel3.BackColor.ToArgb())
                       Assert.Contains("無法取得閘道器IP，請查驗您的網卡的 TCP/IP 設定。", tool.ListBox1.Items.Cast(Of String)())
                   End Sub)
        Finally
            Ip("route add default via " & Gateway)
        End Try
    End Sub

    <Fact>
    Public Sub InternetDiagnosticStopsWhenThisHostHasNoAddress()
        ' Inside the test namespace /etc/hosts is the script's own file: without this host's name
        ' in it, the host's addresses can't be looked up.
        Dim hosts As String = IO.File.ReadAllText("/etc/hosts")
        IO.File.WriteAllText("/etc/hosts", "127.0.0.1 localhost" & vbLf)
        Try
            Ui.Run(Sub()
                       Dim tool = OpenInternet()
                       Using answers As New Answers("OK")
                           tool.btnConnect.PerformClick()
                           ' Only one box is expected, answered "OK", which ends the run after the
                           ' step that looks up this host's address.
                           Assert.Single(answers.Messages)
                       End Using
                       Assert.Equal({"OK", "失敗"}, {tool.Label2.Text, tool.Label3.Text})
                       Assert.Contains("取得本機 IP失敗。", tool.ListBox1.Items.Cast(Of String)())
                   End Sub)
        Finally
            IO.File.WriteAllText("/etc/hosts", hosts)
        End Try
    End Sub

    <Fact>
    Public Sub AdapterInfoListsDnsServerAndGateway()
        Ui.Run(Sub()
                   Dim tool = OpenInternet()
                   tool.Button2.PerformClick()
                   Dim lines = tool.ListBox1.Items.Cast(Of String)().ToList()
                   Assert.Contains("網卡: " & Adapter, lines)
                   ' The DNS and gateway lines are matched only by their start and their end, so
                   ' the text between them does not matter.
                   Assert.Contains(lines, Function(l) l.StartsWith("   DNS Server ") AndAlso l.EndsWith(": " & Dns))
                   Assert.Contains(lines, Function(l) l.StartsWith("   閘道:") AndAlso l.EndsWith(": " & Gateway))
               End Sub)
    End Sub

    Private Shared Sub Ip(ByVal arguments As String)
        ' UseShellExecute is False, so the ip program runs directly; a nonzero exit, such as a
        ' route that is already there, fails the test at once.
        Using p As Process = Process.Start(New ProcessStartInfo("ip", arguments) With {.UseShellExecute = False})
            p.WaitForExit()
            Assert.Equal(0, p.ExitCode)
        End Using
    End Sub

End Class
