' Main window that keeps the user's language choice across runs. On load it reads the saved
' LanguageID setting, sets the public LanguageID field and checks the matching menu item. On
' closing it writes the checked item back to settings and saves them. The exit button asks for
' confirmation and then closes, which goes through the same closing path. Closing is cancelled
' only when a child form is active and the user answers No.
Partial Public Class F000_IconMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The language in use: "zh-TW", "zh-CN", or "" for automatic selection.
    ''' </summary>
    Public LanguageID As String = ""

    Private Sub ToolStripButton11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton11.Click
        ' Any answer other than No calls Close, which raises FormClosing and so saves the
        ' settings.
        Dim result As Integer = MsgBox("結束離開?", MsgBoxStyle.YesNo)
        If result = MsgBoxResult.No Then
        Else
            Me.Close()
        End If
    End Sub


    Private Sub fmMain_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        儲存設定()
        Dim childForm As Form = Me.ActiveMdiChild
        e.Cancel = False
        If IsNothing(childForm) = False Then
            ' No is the default button, so pressing Enter keeps the program open.
            If MessageBox.Show("尚有作業進行中仍要結束本系統嗎", "系統結束", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.No Then
                e.Cancel = True
            End If
        End If
    End Sub


    Public Sub 儲存設定()
        ' If no language item is checked, an empty string is stored, meaning automatic selection.
        If 正體中文ToolStripMenuItem.Checked Then
            My.Settings.Item("LanguageID") = "zh-TW"
        ElseIf 簡體中文ToolStripMenuItem.Checked Then
            My.Settings.Item("LanguageID") = "zh-CN"
        Else
            My.Settings.Item("LanguageID") = ""
        End If
        My.Settings.Save()
    End Sub


    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim str As String
        ' Any value other than the two codes, including an empty one, falls through to automatic
        ' selection.
        str = My.Settings.LanguageID
        If str = "zh-TW" Then   'Taiwan
            LanguageID = "zh-TW"
            正體中文ToolStripMenuItem.Checked = True
        ElseIf str = "zh-CN" Then     'China
            LanguageID = "zh-CN"
            簡體中文ToolStripMenuItem.Checked = True
        Else
            LanguageID = ""         'Auto selection
            自動選擇ToolStripMenuItem.Checked = True
        End If
    End Sub

    Private Sub Form1_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseClick
    End Sub

    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ListBox1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ListBox1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub bnAppraise_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub bnAppraise_LocationChanged(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

End Class
