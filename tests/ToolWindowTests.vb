Imports System.IO
Imports NetWork.My

''' <summary>The tool windows that work on this machine alone.</summary>
Public Class ToolWindowTests

    <Fact>
    Public Sub DiskInfoListsTheRootDrive()
        Ui.Run(Sub()
                   Dim tool = Ui.OpenTool(Of frm003_本機磁碟資訊)(Function(m) m.Button5)
                   tool.btnGetDriveInfo.PerformClick()
                   ' On this platform the root drive's name is "/"; the expected size comes from
                   ' DriveInfo itself, so the digits must match exactly.
                   Assert.Contains("磁碟機代號：/" & Environment.NewLine & "磁碟標籤：", tool.txtResult.Text)
                   Assert.Contains("磁碟大小：" & New DriveInfo("/").TotalSize & Environment.NewLine, tool.txtResult.Text)
                   ' The status window must not be left open once the click returns.
                   Assert.Null(Ui.OpenForm(Of frmStatus)())
               End Sub)
    End Sub

    <Fact>
    Public Sub LogicalDisksBindARowPerDrive()
        Ui.Run(Sub()
                   Dim tool = Ui.OpenTool(Of frm004_邏輯磁碟資訊)(Function(m) m.Button27)
                   tool.btnGetDriveInfo.PerformClick()
                   ' The rows must follow the order of GetDrives, compared by the Name of each
                   ' row's bound DriveInfo.
                   Dim names = DriveInfo.GetDrives().Select(Function(d) d.Name)
                   Assert.Equal(names, tool.drivesDataGridView.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CType(r.DataBoundItem, DriveInfo).Name))
               End Sub)
    End Sub

    <Fact>
    Public Sub SystemFoldersShowEightNamesAndPaths()
        Ui.Run(Sub()
                   Dim tool = Ui.OpenTool(Of frm005_系統資料夾)(Function(m) m.Button1)
                   tool.btnShowSpecialDirectory.PerformClick()
                   ' The grid's placeholder new row is left out, so exactly eight rows are
                   ' compared.
                   Dim rows = tool.DataGridView1.Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow).ToList()
                   Assert.Equal({"所有使用者的應用程式資料目錄", "目前使用者的應用程式資料目錄", "桌面", "我的文件", "我的音樂", "我的圖片", "程式集", "暫存目錄"},
                                rows.Select(Function(r) CStr(r.Cells(0).Value)))
                   Assert.All(rows, Sub(r) Assert.False(String.IsNullOrEmpty(CStr(r.Cells(1).Value))))
                   ' Row 7, the eighth, must hold the same temporary folder path that
                   ' Computer.FileSystem reports.
                   Assert.Equal(Computer.FileSystem.SpecialDirectories.Temp, rows(7).Cells(1).Value)
               End Sub)
    End Sub

    <Fact>
    Public Sub LanScanListsTheAddressesThatAnswer()
        Ui.Run(Sub()
                   Dim tool = Ui.OpenTool(Of frm002_區域網路掃描)(Function(m) m.bnSchedule)
                   tool.txtStartIP.Text = "127.0.0.1"
                   tool.txtEndIP.Text = "127.0.0.3"
                   tool.btnScan.PerformClick()
                   ' The whole list is compared: the start line, the three loopback addresses that
                   ' all answer, and an end line whose count must be 3.
                   Assert.Equal({"掃描開始....", "127.0.0.1", "127.0.0.2", "127.0.0.3", "掃描結束，共 3 台電腦回應。"}, tool.ListBox1.Items.Cast(Of String)())
               End Sub)
    End Sub

    <Fact>
    Public Sub LanScanRefusesAMalformedRange()
        Ui.Run(Sub()
                   Dim tool = Ui.OpenTool(Of frm002_區域網路掃描)(Function(m) m.bnSchedule)
                   ' An "x" in the start address must give one box starting with the range error
                   ' and leave the list empty, so the scan never begins.
                   tool.txtStartIP.Text = "127.0.0.x"
                   tool.txtEndIP.Text = "127.0.0.3"
                   Using answers As New Answers("OK")
                       tool.btnScan.PerformClick()
                       Assert.Single(answers.Messages)
                       Assert.StartsWith("掃描範圍錯誤", answers.Messages(0))
                   End Using
                   Assert.Empty(tool.ListBox1.Items)
               End Sub)
    End Sub

End Class
