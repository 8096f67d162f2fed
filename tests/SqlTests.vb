Imports System.Net
Imports StandIn = SqlServerStandIn.SqlServerStandIn

''' <summary>SQL連線測試 against the SQL Server stand-in of stubs/, on loopback.</summary>
Public Class SqlTests

    ''' <summary>Runs body on the UI thread with a stand-in serving pwsuser/pwsuser and databases.</summary>
    Private Shared Sub WithServer(ByVal databases() As String, ByVal body As Action(Of Integer))
        ' Port 0 picks a free port; server.Port gives the real one to the body, and the Finally
        ' stops the server even when Ui.Run rethrows a failure.
        Dim server As New StandIn(IPAddress.Loopback, 0, "pwsuser", "pwsuser", databases)
        server.Start()
        Try
            Ui.Run(Sub() body(server.Port))
        Finally
            server.Stop()
        End Try
    End Sub

    ''' <summary>SQL連線測試 with the remote tab set to 127.0.0.1 and port, and the password typed in.</summary>
    Private Shared Function OpenRemote(ByVal port As Integer) As frm006_SQL連線測試
        Dim tool = Ui.OpenTool(Of frm006_SQL連線測試)(Function(m) m.Button31)
        ' The password box must start empty, so the typed password is the only one the tool can
        ' use.
        Assert.Equal("", tool.TextPassword.Text)
        ' Index 1 is the tab whose ComboBox1 and TextPort are used; a test that switches back to
        ' tab 0 sets ComboServerName instead.
        tool.TabControl1.SelectedIndex = 1
        tool.ComboBox1.Text = "127.0.0.1"
        tool.TextPort.Text = CStr(port)
        tool.TextPassword.Text = "pwsuser"
        Return tool
    End Function

    ''' <summary>Clicks the test button, answering its message boxes; returns their texts.</summary>
    Private Shared Function Connect(ByVal tool As frm006_SQL連線測試) As List(Of String)
        ' Two replies cover up to two boxes; Messages holds only the boxes actually shown, so an
        ' empty list means the run showed none.
        Using answers As New Answers("OK", "OK")
            tool.btnConnect.PerformClick()
            Return answers.Messages
        End Using
    End Function

    <Fact>
    Public Sub RemoteServerPassesEveryStep()
        WithServer({"master", "PrintWorks"},
                   Sub(port)
                       Dim tool = OpenRemote(port)
                       Assert.Empty(Connect(tool))
                       ' Label4 is expected as lowercase "ok": Assert.Equal compares strings
                       ' case-sensitively.
                       Assert.Equal({"OK", "OK", "ok", "OK", "OK"}, {tool.Label2.Text, tool.Label3.Text, tool.Label4.Text, tool.Label6.Text, tool.Label11.Text})
                       Assert.Contains("恭喜您，可以正常連線到SQL 資料庫。", tool.ListBox1.Items.Cast(Of String)())
                   End Sub)
    End Sub

    <Fact>
    Public Sub LocalInstanceNameIsCutForThePing()
        WithServer({"master", "PrintWorks"},
                   Sub(port)
                       Dim tool = OpenRemote(port)
                       tool.TabControl1.SelectedIndex = 0
                       ' The name carries an instance after the backslash, and the expected ping
                       ' line shows only the host part before it.
                       tool.ComboServerName.Text = "127.0.0.1\SQLEXPRESS"
                       Assert.Empty(Connect(tool))
                       Assert.Contains("Ping 127.0.0.1...", tool.ListBox1.Items.Cast(Of String)())
                       Assert.Equal({"OK", "OK"}, {tool.Label6.Text, tool.Label11.Text})
                   End Sub)
    End Sub

    <Fact>
    Public Sub FailedLoginsGiveTheirAdvice()
        ' Only master is served, so the PrintWorks step fails once the login itself succeeds.
        WithServer({"master"},
                   Sub(port)
                       Dim tool = OpenRemote(port)
                       tool.TextPassword.Text = "wrong"
                       Dim messages = Connect(tool)
                       ' A wrong password must give the server's login error as the only box, and
                       ' the advice line for a wrong account or password.
                       Assert.StartsWith("Login failed for user 'pwsuser'.", messages.Single())
                       Assert.Equal("失敗", tool.Label6.Text)
                       Assert.Contains("2.帳號密碼錯誤，請確認 SQL Server 有建立該帳戶，並且密碼是正確的。", tool.ListBox1.Items.Cast(Of String)())

                       ' Clearing the list makes the Contains below see only the lines of the
                       ' second run.
                       tool.ListBox1.Items.Clear()
                       tool.TextPassword.Text = "pwsuser"
                       messages = Connect(tool)
                       Assert.StartsWith("Cannot open database ""PrintWorks""", messages.Single())
                       Assert.Equal({"OK", "失敗"}, {tool.Label6.Text, tool.Label11.Text})
                       Assert.Contains("印刷管理系統的資料庫不存在，或是已經故障", tool.ListBox1.Items.Cast(Of String)())
                   End Sub)
    End Sub

    <Fact>
    Public Sub EmptyUserIsRefusedBeforeAnyConnection()
        Ui.Run(Sub()
                   ' No server is started on port 1433, so the test passes only if the blank user
                   ' is refused before any connection is tried and nothing reaches the list.
                   Dim tool = OpenRemote(1433)
                   tool.TextUser.Text = " "
                   Assert.Equal({"使用者帳號 必須輸入"}, Connect(tool))
                   Assert.Empty(tool.ListBox1.Items)
               End Sub)
    End Sub

End Class
