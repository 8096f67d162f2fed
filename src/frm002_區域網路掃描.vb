''' <summary>
''' Pings every address from the start IP to the end IP and lists each one that answers, with a
''' count at the end.
''' </summary>
Public Class frm002_區域網路掃描

    Private Sub btnScan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnScan.Click
        Dim StartIP As Long
        Dim EndIP As Long
        Dim ErrMsg As String = ""
        Dim Count As Integer = 0

        If Not IP轉數值(txtStartIP.Text, StartIP) OrElse Not IP轉數值(txtEndIP.Text, EndIP) OrElse StartIP > EndIP Then
            MsgBox("掃描範圍錯誤，請輸入起始IP與結束IP，如 192.168.1.1 到 192.168.1.254")
            Exit Sub
        End If

        ListBox1.Items.Clear()
        ListBox1.Items.Add("掃描開始....")
        For n As Long = StartIP To EndIP
            Dim IP As String = (n >> 24) & "." & ((n >> 16) And 255) & "." & ((n >> 8) And 255) & "." & (n And 255)
            MessageLabel.Text = "掃描 " & IP
            ' IP連線測試 calls DoEvents, so the window stays live between pings.
            If IP連線測試(IP, ErrMsg) Then
                Count = Count + 1
                ListBox1.Items.Add(IP)
                ListBox1.SelectedIndex = ListBox1.Items.Count - 1
            End If
        Next
        MessageLabel.Text = ""
        ListBox1.Items.Add("掃描結束，共 " & Count & " 台電腦回應。")
        ListBox1.SelectedIndex = ListBox1.Items.Count - 1
        Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' Reads "a.b.c.d" as one number, so a range can run across the last byte. False when the text
    ''' is not four numbers from 0 to 255.
    ''' </summary>
    Private Function IP轉數值(ByVal IP As String, ByRef Value As Long) As Boolean
        Dim Parts() As String = IP.Trim.Split("."c)
        Dim Part As Integer
        If Parts.Length <> 4 Then Return False
        Value = 0
        For Each s As String In Parts
            If Not Integer.TryParse(s, Part) OrElse Part < 0 OrElse Part > 255 Then Return False
            Value = Value * 256 + Part
        Next
        Return True
    End Function

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub frm002_區域網路掃描_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim IPs(50) As String
        Dim NetMax As Integer = 0
        Me.picTitlePictue.Image = F000_IconMain.picTitlePictue.Image

        ' The range starts as this host's network, host numbers 1 to 254.
        Dim Parts() As String = GetIPaddress(IPs, NetMax).Split("."c)
        If Parts.Length = 4 Then
            txtStartIP.Text = Parts(0) & "." & Parts(1) & "." & Parts(2) & ".1"
            txtEndIP.Text = Parts(0) & "." & Parts(1) & "." & Parts(2) & ".254"
        End If
    End Sub
End Class
