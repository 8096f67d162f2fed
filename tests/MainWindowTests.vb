Imports NetWork.My

''' <summary>The main window, its exit and minimize buttons, and the language setting.</summary>
Public Class MainWindowTests

    <Fact>
    Public Sub MainWindowOpensEachToolWindowFromItsButton()
        ' Ui.Run runs the body on the one STA thread that owns the My.Forms instances, and
        ' disposes every form left open, so the tools opened by this loop cannot leak into the
        ' next test.
        Ui.Run(Sub()
                   Dim main As F000_IconMain = Ui.ShowMain()
                   ' Each button is paired with the form type its click must show, so the loop
                   ' below can check buttons and forms together.
                   Dim tools As New Dictionary(Of Button, Type) From {
                       {main.Button5, GetType(frm003_本機磁碟資訊)}, {main.Button27, GetType(frm004_邏輯磁碟資訊)},
                       {main.Button1, GetType(frm005_系統資料夾)}, {main.BtPrintWork, GetType(frm網路診斷程式)},
                       {main.bnSchedule, GetType(frm002_區域網路掃描)}, {main.Button31, GetType(frm006_SQL連線測試)},
                       {main.Button33, GetType(frm007_連線網際網路診斷)}}
                   For Each tool In tools
                       Assert.True(tool.Key.Visible)
                       ' The button must sit on TabPage4: a button moved to another tab fails here
                       ' even if its click still opens the right form.
                       Assert.Same(main.TabPage4, tool.Key.Parent)
                       tool.Key.PerformClick()
                       ' Application.OpenForms also lists the tools opened by earlier passes of
                       ' this loop, so the check looks for a visible form of this entry's type and
                       ' not for the newest form.
                       Assert.Contains(Application.OpenForms.Cast(Of Form)(), Function(f) f.GetType() Is tool.Value AndAlso f.Visible)
                   Next
                   ' The captions are compared in the same order as the dictionary entries, one
                   ' label per tool.
                   Assert.Equal({"本機磁碟資訊", "邏輯磁碟資訊", "系統資料夾", "網路診斷程式", "區域網路掃描", "SQL連線測試", "連線網際網路診斷"},
                                {main.Label16.Text, main.Label53.Text, main.Label1.Text, main.Label56.Text, main.Label30.Text, main.Label57.Text, main.Label59.Text})
               End Sub)
    End Sub

    <Fact>
    Public Sub ExitAsksAndOnlyYesCloses()
        Ui.Run(Sub()
                   Dim main As F000_IconMain = Ui.ShowMain()
                   ' "No" answers the confirmation box; Messages shows that exactly one box
                   ' appeared, with this text.
                   Using answers As New Answers("No")
                       main.ToolStripButton11.PerformClick()
                       Assert.Equal({"結束離開?"}, answers.Messages)
                   End Using
                   Assert.True(main.Visible)
                   Using answers As New Answers("Yes")
                       main.ToolStripButton11.PerformClick()
                   End Using
                   ' IsDisposed, not Visible, shows that "Yes" really closed the window: closing a
                   ' shown, non-modal form disposes it.
                   Assert.True(main.IsDisposed)
               End Sub)
    End Sub

    <Fact>
    Public Sub MinimizeButtonMinimizes()
        Ui.Run(Sub()
                   Dim main As F000_IconMain = Ui.ShowMain()
                   main.TS縮至工作列.PerformClick()
                   ' Minimizing can take effect through later window messages, so the loop pumps
                   ' messages for up to 40 × 50 ms = 2 s and leaves as soon as the state changes.
                   For i As Integer = 1 To 40
                       If main.WindowState = FormWindowState.Minimized Then Exit For
                       Application.DoEvents()
                       Threading.Thread.Sleep(50)
                   Next
                   Assert.Equal(FormWindowState.Minimized, main.WindowState)
               End Sub)
    End Sub

    <Fact>
    Public Sub LanguageIsRestoredOnLoadAndSavedOnClosing()
        Ui.Run(Sub()
                   ' The setting is written before New, so the fresh form reads "zh-CN" when it
                   ' loads; the My.Forms default instance is not used here.
                   MySettings.Default.LanguageID = "zh-CN"
                   Dim main As New F000_IconMain()
                   main.Show()
                   Assert.Equal("zh-CN", main.LanguageID)
                   Assert.True(main.簡體中文ToolStripMenuItem.Checked)
                   main.正體中文ToolStripMenuItem.PerformClick()
                   main.Close()
                   ' Reload discards the value in memory and rereads the stored one, so the
                   ' assertion sees what closing saved after the menu click switched to "zh-TW".
                   MySettings.Default.Reload()
                   Assert.Equal("zh-TW", MySettings.Default.LanguageID)

                   MySettings.Default.LanguageID = "en-US"
                   main = New F000_IconMain()
                   main.Show()
                   ' A stored "en-US" comes back as an empty LanguageID with automatic selection
                   ' checked, and closing then stores the empty string.
                   Assert.Equal("", main.LanguageID)
                   Assert.True(main.自動選擇ToolStripMenuItem.Checked)
                   main.Close()
                   MySettings.Default.Reload()
                   Assert.Equal("", MySettings.Default.LanguageID)
               End Sub)
    End Sub

End Class
