''' <summary>
''' Walks a user through diagnosing a SQL Server connection in stages, writing each step's progress
''' to a list box and using labels and radio buttons to mark how far it got. The connect button
''' first checks the inputs and stores the chosen server name in the shared SqlServerName field. It
''' then checks the local network, pings the host taken from that name, and opens a connection to
''' master; only if that works does it try PrintWorks. PING主機 and 測試連線 both read SqlServerName, so
''' it must be set before either is called. A separate search button fills the server combo box with
''' SQL Server instances found on the network.
''' </summary>
Public Class frm006_SQL連線測試

    ''' <summary>
    ''' Shared server name read by PING主機 and 測試連線; btnConnect_Click overwrites it from the active
    ''' tab's box before calling either, so those calls never see this initial value.
    ''' </summary>
    Dim SqlServerName As String = "127.0.0,1"

    Private Sub btnConnect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnConnect.Click

        ' The first tab uses a server name picked from the search results; any other tab uses an
        ' external IP typed into ComboBox1, and only the active tab's box is required.
        If TabControl1.SelectedIndex = 0 Then
            If ComboServerName.Text.Trim = "" Then
                MsgBox("請先選擇搜尋 SQL 主機名稱")
                Exit Sub
            End If
        Else
            If ComboBox1.Text.Trim = "" Then
                MsgBox("請先輸入 SQL 主機電腦的外部IP")
                Exit Sub
            End If
        End If

        If TextPort.Text.Trim = "" Then
            MsgBox("請設定 通訊連接埠(SQL 預設為1433)")
            Exit Sub
        End If
        If TextUser.Text.Trim = "" Then
            MsgBox("使用者帳號 必須輸入")
            Exit Sub
        End If

        Dim IsConnect As Boolean

        If TabControl1.SelectedIndex = 0 Then
            SqlServerName = ComboServerName.Text.Trim
        Else
            SqlServerName = ComboBox1.Text
        End If

        If SqlServerName = "" Then
            MsgBox("請輸入伺服器名稱(主機名稱\SQL執行各你名稱)，如 BELVATOR\ZENNEMEX")
            Exit Sub
        End If
        Cursor.Current = Cursors.WaitCursor
        ListBox1.Items.Add("分析開始....")
        ListBox1.Items.Add("...")
        ListBox1.Items.Add("正在測試本機網路....")

        ' All the work runs on the UI thread, so DoEvents is called between steps to let the list
        ' box and labels repaint before the next blocking call.
        Application.DoEvents()
        '----------------------------------------------------
        '   確認本機網路有連線
        '----------------------------------------------------
        Try
            Label3.Text = ""
            Label4.Text = ""
            IsConnect = False
            RadioButton1.Checked = True
            Application.DoEvents()
            Label2.Text = "測試中，請稍候..."

            ' A missing local network is logged but does not end the run; the ping and database
            ' steps below still execute.
            If My.Computer.Network.IsAvailable Then
                Label2.Text = "OK"
                IsConnect = True
                ListBox1.Items.Add("本機網路測試成功")
            Else
                IsConnect = False
                Label2.Text = "失敗"
                ListBox1.Items.Add("本機網路測試失敗，請確認您本機網路有啟動。")
                ListBox1.Items.Add("測試結束。")
            End If
        Catch ex As Exception
            ' Only an exception here stops the whole run early, after restoring the cursor and
            ' scrolling the log to its last line.
            Cursor.Current = Cursors.Default
            ListBox1.Items.Add("本機網路測試失敗，請確認您本機網路有啟動。")
            ListBox1.Items.Add(ex.Message)
            ListBox1.Items.Add("測試結束。")
            ListBox1.SelectedIndex = ListBox1.Items.Count - 1
            Beep()
            Exit Sub
        End Try



        '----------------------------------------------------
        '  測試伺服器端主機連線
        '----------------------------------------------------

        Application.DoEvents()
        ListBox1.Items.Add("...")
        ListBox1.Items.Add("正在測試伺服器端主機連線...")
        ' Setting SelectedIndex to the last item scrolls the list box so the newest message stays
        ' visible; the same idiom follows each batch of messages.
        ListBox1.SelectedIndex = ListBox1.Items.Count - 1

        Label4.Text = "測試中，請稍候..."
        ' The ping result only sets Label4, so a failed ping still lets the database tests run,
        ' since a host may block ping while still accepting SQL connections.
        If PING主機() Then  'Ping  SQL Server 要的機器
            Label4.Text = "ok"
        Else
            Label4.Text = "失敗"
        End If


        '----------------------------------------------------
        '  測試連線到印刷管理系統的資料庫
        '----------------------------------------------------

        Label6.Text = "測試中，請稍候..."

        Application.DoEvents()
        ListBox1.Items.Add(" ")
        ListBox1.Items.Add("測試連線到SQL 預設資料庫(master) ...")
        ListBox1.SelectedIndex = ListBox1.Items.Count - 1

        Application.DoEvents()

        RadioButton4.Checked = True

        ' master is tried first because it exists on every SQL Server instance, so a failure there
        ' points to the port, login or firewall rather than the application database; PrintWorks
        ' is tried only after master succeeds.
        If Not 測試連線("master") Then
            Label6.Text = "失敗"
            ListBox1.Items.Add("  ")
            ListBox1.Items.Add("測試失敗。")
            ListBox1.Items.Add("您可以正常連線到SQL Server 這台電腦主機， ")
            ListBox1.Items.Add("但無法連線登入到 SQL Server 預設資料庫。")
            ListBox1.Items.Add("可能的原因:")
            ListBox1.Items.Add("1.通訊連接埠錯誤，請確認通訊連接埠與SQL Server 上的設定相同(預設為1433)。")
            ListBox1.Items.Add("2.帳號密碼錯誤，請確認 SQL Server 有建立該帳戶，並且密碼是正確的。")
            ListBox1.Items.Add("3.SQL SERVER 被防火牆攔截。")
            ListBox1.Items.Add("  防火牆必須放行上述通訊埠。")
            ListBox1.Items.Add("  您可以暫時關閉防火牆試試看，或建立例外規則。")
            Application.DoEvents()

            ListBox1.SelectedIndex = ListBox1.Items.Count - 1
            Exit Sub
        Else
            Label6.Text = "OK"
            RadioButton5.Checked = True
            Label11.Text = "測試中，請稍候..."
            ListBox1.Items.Add("  ")
            ListBox1.Items.Add("測試連線到印刷管理系統資料庫(PrintWorks) ...")
            ListBox1.SelectedIndex = ListBox1.Items.Count - 1

            Application.DoEvents()

            If Not 測試連線("PrintWorks") Then
                Label11.Text = "失敗"
                ListBox1.Items.Add("  ")
                ListBox1.Items.Add("測試失敗。")
                ListBox1.Items.Add("您可以正常連線到SQL Server 的預設資料庫， ")
                ListBox1.Items.Add("但無法連線到 印刷管理系統的資料庫。")
                ListBox1.Items.Add("可能的原因:")
                ListBox1.Items.Add("印刷管理系統的資料庫不存在，或是已經故障")
                ListBox1.Items.Add("確認印刷管理系統的資料庫存在，")
                ListBox1.Items.Add("如若資料庫故障，請使用SQL 管理程式 修復")
                ListBox1.Items.Add("或從備份資料庫還原。")
                Application.DoEvents()
                ListBox1.SelectedIndex = ListBox1.Items.Count - 1
                Exit Sub
            Else
                Label11.Text = "OK"
                ListBox1.Items.Add("  ")
                ListBox1.Items.Add("測試成功。")
                ListBox1.Items.Add("恭喜您，可以正常連線到SQL 資料庫。")
                ListBox1.Items.Add("請重新啟動印刷管理系統。")
                Application.DoEvents()
            End If
        End If

        Application.DoEvents()
        Cursor.Current = Cursors.Default
        Beep()
        ListBox1.Items.Add("測試結束。")
        ListBox1.SelectedIndex = ListBox1.Items.Count - 1

    End Sub



    '-----------------------------------------------------------------
    '   副程式: Ping 主機，確認駐機有動作
    '-----------------------------------------------------------------
    Public Function PING主機() As Boolean
        Dim strServer As String
        Dim LinkIP As String = ""
        Dim intLen As Integer
        Try

            ' Reduces the server name to a bare host for Ping. Example:
            ' "tcp:pc01\\SQLEXPRESS,1433" has its double backslash collapsed, is upper-cased to
            ' "TCP:PC01\SQLEXPRESS,1433", and loses the TCP: prefix to give
            ' "PC01\SQLEXPRESS,1433".
            strServer = Replace(SqlServerName, "\\", "\")
            strServer = Replace(UCase(strServer), "TCP:", "")

            ' InStr is 1-based and returns 0 when the character is absent, so Left with the
            ' position minus one keeps everything before the instance separator:
            ' "PC01\SQLEXPRESS,1433" gives "PC01".
            intLen = InStr(strServer, "\")
            If intLen > 0 Then
                LinkIP = Microsoft.VisualBasic.Left(strServer, intLen - 1)
            Else
                LinkIP = strServer.Trim
            End If

            ' A port suffix after a comma is dropped the same way, so an entry like "HOST,1433"
            ' pings "HOST".
            intLen = InStr(LinkIP, ",")
            If intLen > 0 Then
                LinkIP = Microsoft.VisualBasic.Left(LinkIP, intLen - 1)
            Else
                LinkIP = LinkIP.Trim
            End If

            RadioButton2.Checked = True
            ListBox1.Items.Add("Ping " & LinkIP & "...")
            ListBox1.SelectedIndex = ListBox1.Items.Count - 1
            Application.DoEvents()
            ' My.Computer.Network.Ping returns False when no reply arrives and may throw on a bad
            ' host; the catch below turns that into a False result and lets the caller carry on.
            If My.Computer.Network.Ping(LinkIP) Then
                Label3.Text = "OK"
                ListBox1.Items.Add("連線主機:" & LinkIP & "測試成功")
                Return True
            Else
                Label3.Text = "失敗"
                ListBox1.Items.Add(" ")
                ListBox1.Items.Add("連線主機:" & LinkIP & "測試失敗")
                ListBox1.Items.Add("請確認主機" & LinkIP & "有啟動，防火牆有放行。")
                ListBox1.Items.Add("測試結束。")
                ListBox1.SelectedIndex = ListBox1.Items.Count - 1
                Beep()
                Return False
            End If
        Catch ex As Exception
            Cursor.Current = Cursors.Default
            Label3.Text = "失敗"
            ListBox1.Items.Add(" ..")
            ListBox1.Items.Add("Ping 不到主機: " & LinkIP & " 失敗")
            ListBox1.Items.Add(ex.Message)
            ListBox1.Items.Add("Ping 不到主機，嘗試下個測試。")
            ListBox1.SelectedIndex = ListBox1.Items.Count - 1
            Return False
        End Try

    End Function

    '-----------------------------------------------------------------
    '   副程式: 測試連線到 SQL
    '-----------------------------------------------------------------
    Public Function 測試連線(ByVal DatabaseName As String) As Boolean
        '   1.設定並開啟連接
        Dim connectionBuilder As New System.Data.SqlClient.SqlConnectionStringBuilder
        ' The port from TextPort is appended after a comma, the SQL Server form for an explicit
        ' port: "PC01\SQLEXPRESS" and "1433" give the data source "PC01\SQLEXPRESS,1433".
        connectionBuilder.DataSource = SqlServerName & "," & TextPort.Text
        ' Uses SQL Server authentication with the typed login; the builder escapes special
        ' characters in the values when it produces the connection string.
        connectionBuilder.UserID = TextUser.Text
        connectionBuilder.Password = TextPassword.Text
        connectionBuilder.InitialCatalog = DatabaseName
        Dim connectionString As String = connectionBuilder.ConnectionString
        Dim connection As New System.Data.SqlClient.SqlConnection
        Dim blnResult As Boolean = False
        ToolStripStatusLabel1.Text = "連線測試中請稍候"
        Application.DoEvents()
        Try
            ' Open the SQLConnection.
            connection.ConnectionString = connectionString
            ' Success is judged only by Open completing; no query is run against the database.
            connection.Open()

            blnResult = True
            ToolStripStatusLabel1.Text = "連線成功"

        Catch ex As Exception
            ' On failure the driver's message is shown in a dialog, and the status label keeps its
            ' in-progress text.
            MsgBox(ex.Message)
            blnResult = False
        End Try

        ' Close runs after the Try in both outcomes; SqlConnection allows closing a connection
        ' that never opened, so this does not throw.
        connection.Close()
        Return blnResult

    End Function

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    '------------------------------------------------------------
    '   搜尋網路上的SQL SERVER
    '------------------------------------------------------------
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim table As DataTable
        Try
            ToolStripStatusLabel1.Text = "伺服器尋找中"
            Application.DoEvents()
            Me.Cursor = Cursors.WaitCursor
            Dim instance As System.Data.Sql.SqlDataSourceEnumerator = _
            System.Data.Sql.SqlDataSourceEnumerator.Instance
            ' GetDataSources returns one row per SQL Server instance that answered the network
            ' query; the search can take several seconds and blocks the UI meanwhile.
            table = instance.GetDataSources
            DisplayData(table)
            Me.Cursor = Cursors.Default
            ToolStripStatusLabel1.Text = "搜尋結束"
            ' When nothing has been chosen yet, the first result is preselected; if no servers
            ' were found, Items(0) throws and the catch reports it in a message box.
            If ComboServerName.Text = "" Then
                ComboServerName.Text = ComboServerName.Items.Item(0).ToString
            End If
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            ToolStripStatusLabel1.Text = ""
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub txt_SQLServer_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub DisplayData(ByVal table As DataTable)

        With ComboServerName
            ' Clearing first means a repeated search replaces the list instead of appending
            ' duplicates.
            .Items.Clear()
            Dim row As DataRow
            For Each row In table.Rows
                ' Column 0 holds the server and column 1 the instance name, which is empty for a
                ' default instance: "PC01" with "SQLEXPRESS" becomes "PC01\SQLEXPRESS", while
                ' "PC01" with an empty instance stays "PC01".
                If row(1).ToString.Trim <> "" Then
                    .Items.Add(row(0).ToString & "\" & row(1).ToString)
                Else
                    .Items.Add(row(0).ToString)
                End If
            Next
        End With
    End Sub

    Private Sub RadioButton5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton5.CheckedChanged

    End Sub

    Private Sub ComboServerName_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboServerName.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Reuses the title image already loaded in the F000_IconMain form's picture box, reached
    ''' through that form's default instance.
    ''' </summary>
    Private Sub frm006_SQL連線測試_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' 複製 圖示 
        picTitlePictue.Image = F000_IconMain.picTitlePictue.Image
    End Sub
End Class
