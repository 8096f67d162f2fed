Imports System.Net
Imports NetWork.My
Imports StandIn = SqlServerStandIn.SqlServerStandIn

''' <summary>Job 10: SQL連線測試 against the SQL Server stand-in of stubs/, on loopback.</summary>
Public Class SqlTests

    Private Shared Function StartServer(ByVal ParamArray databases() As String) As StandIn
        Dim server As New StandIn(IPAddress.Loopback, 0, "pwsuser", "pwsuser", databases)
        server.Start()
        Return server
    End Function

    Private Shared Function OpenTool() As frm006_SQL連線測試
        Dim main As F000_IconMain = MyProject.Forms.F000_IconMain
        main.Show()
        main.Button31.PerformClick()
        Return Ui.OpenForm(Of frm006_SQL連線測試)()
    End Function

    ''' <summary>Clicks the test button, answering its message boxes; returns their texts.</summary>
    Private Shared Function Connect(ByVal tool As frm006_SQL連線測試) As List(Of String)
        Using answers As New Answers("OK", "OK")
            tool.btnConnect.PerformClick()
            Return answers.Messages
        End Using
    End Function

    <Fact>
    Public Sub RemoteServerPassesEveryStep()
        Dim server = StartServer("master", "PrintWorks")
        Try
            Ui.Run(Sub()
                       Dim tool = OpenTool()
                       tool.TabControl1.SelectedIndex = 1
                       tool.ComboBox1.Text = "127.0.0.1"
                       tool.TextPort.Text = CStr(server.Port)
                       Assert.Empty(Connect(tool))
                       Assert.Equal({"OK", "OK", "ok", "OK", "OK"}, {tool.Label2.Text, tool.Label3.Text, tool.Label4.Text, tool.Label6.Text, tool.Label11.Text})
                       Assert.Contains("恭喜您，可以正常連線到SQL 資料庫。", tool.ListBox1.Items.Cast(Of String)())
                   End Sub)
        Finally
            server.Stop()
        End Try
    End Sub

    <Fact>
    Public Sub LocalInstanceNameIsCutForThePing()
        Dim server = StartServer("master", "PrintWorks")
        Try
            Ui.Run(Sub()
                       Dim tool = OpenTool()
                       tool.TabControl1.SelectedIndex = 0
                       tool.ComboServerName.Text = "127.0.0.1\SQLEXPRESS"
                       tool.TextPort.Text = CStr(server.Port)
                       Assert.Empty(Connect(tool))
                       Assert.Contains("Ping 127.0.0.1...", tool.ListBox1.Items.Cast(Of String)())
                       Assert.Equal({"OK", "OK"}, {tool.Label6.Text, tool.Label11.Text})
                   End Sub)
        Finally
            server.Stop()
        End Try
    End Sub

    <Fact>
    Public Sub FailedLoginsGiveTheirAdvice()
        Dim server = StartServer("master")
        Try
            Ui.Run(Sub()
                       Dim tool = OpenTool()
                       tool.TabControl1.SelectedIndex = 1
                       tool.ComboBox1.Text = "127.0.0.1"
                       tool.TextPort.Text = CStr(server.Port)
                       tool.TextPassword.Text = "wrong"
                       Dim messages = Connect(tool)
                       Assert.StartsWith("Login failed for user 'pwsuser'.", messages.Single())
                       Assert.Equal("失敗", tool.Label6.Text)
                       Assert.Contains("2.帳號密碼錯誤，請確認 SQL Server 有建立該帳戶，並且密碼是正確的。", tool.ListBox1.Items.Cast(Of String)())

                       tool.ListBox1.Items.Clear()
                       tool.TextPassword.Text = "pwsuser"
                       messages = Connect(tool)
                       Assert.StartsWith("Cannot open database ""PrintWorks""", messages.Single())
                       Assert.Equal({"OK", "失敗"}, {tool.Label6.Text, tool.Label11.Text})
                       Assert.Contains("印刷管理系統的資料庫不存在，或是已經故障", tool.ListBox1.Items.Cast(Of String)())
                   End Sub)
        Finally
            server.Stop()
        End Try
    End Sub

    <Fact>
    Public Sub EmptyUserIsRefusedBeforeAnyConnection()
        Ui.Run(Sub()
                   Dim tool = OpenTool()
                   tool.TabControl1.SelectedIndex = 1
                   tool.ComboBox1.Text = "127.0.0.1"
                   tool.TextUser.Text = " "
                   Assert.Equal({"使用者帳號 必須輸入"}, Connect(tool))
                   Assert.Empty(tool.ListBox1.Items)
               End Sub)
    End Sub

End Class
