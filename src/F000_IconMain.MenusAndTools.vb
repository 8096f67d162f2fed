' Runs the main window's menus and tool buttons. Most menu and button handlers here do nothing but
' minimize this window. Many menu items share two catch-all handlers through long Handles lists.
' The diagnostic buttons show one of the frm0xx tool forms through its default instance, and some
' of them also minimize this window. The three language items act as an exclusive choice that
' stores LanguageID, and to字體加粗 is a public helper that switches a label between bold and regular.
Partial Public Class F000_IconMain
    Inherits System.Windows.Forms.Form

    Private Sub bnAppraise_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub bnAppraise_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub bnAppraise_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
    End Sub

    ''' <summary>
    ''' Sets the label to bold when f is 1 and to regular when f is 0; any other f leaves the font
    ''' alone. The font family is kept, but the size is always rebuilt at 9 points. A 12-point
    ''' regular label asked for bold therefore comes back as 9-point bold. A label that is already
    ''' in the requested weight is not rebuilt, so its size stays.
    ''' </summary>
    Public Sub to字體加粗(ByVal Lb As Label, ByVal f As Integer)
        Dim aryFont As FontStyle
        Dim ls字體 As String = Lb.Font.Name
        Dim li字體大小 As Integer = 9
        Select Case f
            Case 1
                ' The rebuild is skipped when the label is already bold, so repeated calls create
                ' no new Font.
                If Not Lb.Font.Bold Then
                    aryFont = FontStyle.Bold
                    Lb.Font = New Font(ls字體, li字體大小, FontStyle.Bold)
                End If
            Case 0
                If Lb.Font.Bold Then
                    aryFont = FontStyle.Regular
                    Lb.Font = New Font(ls字體, li字體大小, aryFont)
                End If
        End Select
        ' Pushes pending paint messages through so the new weight shows at once, even if the
        ' caller keeps the UI thread busy afterward. It runs for every value of f, including calls
        ' that change nothing.
        Application.DoEvents()
    End Sub

    Public Sub New()

        ' 此為設計工具所需的呼叫。
        InitializeComponent()

        ' 在 InitializeComponent() 呼叫之後加入任何初始設定。
    End Sub

    Private Sub 切換使用者ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub 結束系統ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Only an explicit No cancels the exit. Yes goes on to Close, which raises FormClosing, so
        ' any handler of that event can still stop it.
        If MsgBox("確定結束系統", MsgBoxStyle.YesNo) = MsgBoxResult.No Then
            Exit Sub
        End If

        Me.Close()
    End Sub

    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    ''' <summary>
    ''' One handler serves all the listed accounting, purchasing and payroll items. A click on any
    ''' of them only minimizes this window.
    ''' </summary>
    Private Sub ToolStripMenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem6.Click, ToolStripMenuItem7.Click, 收款反沖銷ToolStripMenuItem.Click, 已收未沖明細ToolStripMenuItem.Click, 退貨沖銷明細ToolStripMenuItem.Click, conMenu物料請購單.Click, conMenu物料採購單.Click, 採購明細表ToolStripMenuItem.Click, Menu付款單.Click, Menu付款沖銷.Click, Menu付款反沖銷.Click, Menu已付未沖.Click, tsMenu薪資管理.Click, tsMenuItem薪資名稱設定.Click, tsMenuItem薪資管理報表.Click, 薪資轉帳ToolStripMenuItem.Click, 紙張採購單ToolStripMenuItem.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub TabPage1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub TabPage3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    ''' <summary>
    ''' A second catch-all for the finance, invoice, settings, inventory and report items. As with
    ''' the handler above, it only minimizes this window.
    ''' </summary>
    Private Sub tsMenu產品基資_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsMenuItem應收票據.Click, tsMenuItem應收批次託收.Click, tsMenuItem支票託收簿.Click, 應收票據兌現ToolStripMenuItem.Click, 應收票據報表ToolStripMenuItem.Click, tsMenuItem應付票據管理.Click, tsMenuItem應付票據兌現.Click, tsMenuItem應付票據報表.Click, 應付票據列印ToolStripMenuItem.Click, 支票簽收回條ToolStripMenuItem.Click, tsMenuItem銀行對帳.Click, tsMenuItem資金預估.Click, tspMenuItem轉帳明細表.Click, tsMenuItem日記帳.Click, tsMenuItem分類帳.Click, tsMenuItem試算表.Click, 損益表ToolStripMenuItem.Click, 資產負債表ToolStripMenuItem.Click, tsMenuItem銷項發票.Click, tsMenuItem銷項發票報表.Click, tsMenuItemz發票驗證.Click, tsMenuItem發票簿管理.Click, tsMenuItem銷貨折讓管理.Click, 銷項折讓報表ToolStripMenuItem.Click, tsMenuItem進項發票.Click, tsMenu系統選項設定.Click, tsMenu個人偏好設定.Click, tsMenu清單設定.Click, 公用路徑設定ToolStripMenuItem.Click, SQL連線設定ToolStripMenuItem.Click, tsMenu單位換算.Click, tsMenu箱數計算.Click, 密碼變更ToolStripMenuItem.Click, tsMenu廠客戶報表.Click, 存提款ToolStripMenuItem.Click, 轉帳ToolStripMenuItem.Click, tsMenuItem銀行代碼設定.Click, tsMenuItem往來帳戶設定.Click, tsMenuItem會計科目設定.Click, tsMenuItem系統對應科目.Click, 公司資料設定ToolStripMenuItem.Click, tsMenu產品基資.Click, tsMenu產品庫存管理.Click, tsMenu產品盤點調整.Click, tsMenu產品管理報表.Click, tsMenu物料基本資料.Click, tsMenu物料庫存.Click, tsMenu物料盤點調整.Click, 報表文件編碼設定ToolStripMenuItem.Click, 外部資料匯入ToolStripMenuItem.Click, 資料備份ToolStripMenuItem.Click, tsMenu倉庫設定.Click, 每日新印件ToolStripMenuItem.Click, 完工日報表ToolStripMenuItem.Click, 銷貨日報表ToolStripMenuItem.Click, ToolStripMenuItem21.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub bn刀模_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub TS縮至工作列_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TS縮至工作列.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    ''' <summary>
    ''' sender is typed Object, so sender.NAME is resolved late-bound at run time, which relies on
    ''' Option Strict being off. The three check marks are set by hand so that exactly one stays
    ''' checked, because menu items do not group like radio buttons.
    ''' </summary>
    Private Sub 自動選擇ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 自動選擇ToolStripMenuItem.Click, 正體中文ToolStripMenuItem.Click, 簡體中文ToolStripMenuItem.Click
        Dim ls As String = sender.NAME.ToString()
        Select Case ls
            Case "正體中文ToolStripMenuItem"
                正體中文ToolStripMenuItem.Checked = True
                簡體中文ToolStripMenuItem.Checked = False
                自動選擇ToolStripMenuItem.Checked = False
                ' LanguageID is only stored here. Nothing in this handler reapplies text to forms
                ' that are already open.
                LanguageID = "zh-TW"
            Case "簡體中文ToolStripMenuItem"
                LanguageID = "zh-CN"
                正體中文ToolStripMenuItem.Checked = False
                簡體中文ToolStripMenuItem.Checked = True
                自動選擇ToolStripMenuItem.Checked = False
            ' Of the three handled items, only 自動選擇ToolStripMenuItem reaches this branch. It
            ' clears LanguageID and checks the automatic item.
            Case Else
                LanguageID = ""
                正體中文ToolStripMenuItem.Checked = False
                簡體中文ToolStripMenuItem.Checked = False
                自動選擇ToolStripMenuItem.Checked = True
        End Select
    End Sub

    Private Sub 使用權聲明ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 使用權聲明ToolStripMenuItem.Click


    End Sub

    Private Sub 關於這個程式ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 關於這個程式ToolStripMenuItem.Click


    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub tsMenu物料管理報表_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsMenu物料管理報表.Click
    End Sub

    Private Sub 銷貨明細表ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub 進貨明細表ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub 印表機設定ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 印表機設定ToolStripMenuItem.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub 制版應收明細ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub TabPage4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub Button2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub BtPrintWork_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtPrintWork.Click
        ' Unlike most tool buttons, this one shows the diagnostic form's default instance and
        ' leaves the main window as it is.
        frm網路診斷程式.Show()
    End Sub

    Private Sub bnSchedule_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bnSchedule.Click
        frm002_區域網路掃描.Show()
    End Sub

    ''' <summary>
    ''' The disk-info form is shown first and this window is minimized afterward, so the tool form
    ''' ends up in front.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        frm003_本機磁碟資訊.Show()
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub Button31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button31.Click
        frm006_SQL連線測試.Show()
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub Button33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button33.Click
        frm007_連線網際網路診斷.Show()
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub Button27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button27.Click
        frm004_邏輯磁碟資訊.Show()
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        frm005_系統資料夾.Show()
    End Sub

End Class
