''' <summary>
''' Runs a three-step connection check against a host and port typed by the user. It first checks
''' local network availability, then pings the host, then tries a port connection through 通訊埠連線測試.
''' Each step marks its radio button and shows a testing label. It then calls DoEvents so the label
''' paints before the blocking call. The port box accepts only a small set of keys, and the form
''' borrows its title picture from the main form when it loads.
''' </summary>
Public Class frm網路診斷程式

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            Windows.Forms.Cursor.Current = Cursors.WaitCursor
            Dim blContinous As Boolean

            Label3.Text = ""
            Label4.Text = ""
            ' blContinous is overwritten by each step. So the ping result alone decides whether
            ' the port step runs, and the final message reflects the last step that ran.
            blContinous = False


            RadioButton3.Checked = True
            Label5.Text = "測試中..."
            Windows.Forms.Application.DoEvents()

            '判斷本機是否連線上網路
            If My.Computer.Network.IsAvailable Then
                Label5.Text = "OK"
                blContinous = True
            Else
                blContinous = False
                Label5.Text = "失敗"
            End If

            RadioButton1.Checked = True
            Label3.Text = "測試中..."
            Windows.Forms.Application.DoEvents()

            '以Ping判斷遠端
            If My.Computer.Network.Ping(TextBox1.Text) = True Then
                Label3.Text = "OK"
                blContinous = True
            Else
                blContinous = False
                Label3.Text = "失敗"
            End If

            RadioButton2.Checked = True

            '判斷遠端端口
            If blContinous = True Then
                Label4.Text = "測試中"
                Windows.Forms.Application.DoEvents()

                ' Connects to the port on the target. Val stops at the first character it can't
                ' read, and CInt rounds halves to even: "12.5" gives 12, and an empty box gives 0.
                If 通訊埠連線測試(TextBox1.Text, CInt(Val(TextBox2.Text))) Then
                    blContinous = True
                    Label4.Text = "OK"
                Else
                    blContinous = False
                    Label4.Text = "失敗"
                End If
            End If

            Windows.Forms.Cursor.Current = Cursors.Default
            If blContinous Then
                MsgBox("測試成功，連線正常")
            Else
                MsgBox("連線測試失敗，請確定本機與測試端，網路線連接正確，防火牆有放行，測試端電腦有啟動，並開啟軟體")
            End If
        Catch ex As Exception
            Windows.Forms.Cursor.Current = Cursors.Default
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub TextBox2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox2.KeyPress
        ' Lets through backspace (8), period (46) and codes 48 to 58 inclusive. Every other key
        ' beeps and is discarded.
        If Asc(e.KeyChar) <> 8 And Asc(e.KeyChar) <> 46 And (Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 58) Then
            Beep()
            e.Handled = True
        End If
    End Sub

    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Dispose closes the form and releases its resources.
        Me.Dispose()
    End Sub

    Private Sub frm網路診斷程式_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Reads the title picture from the main form's default instance, so that form's picture
        ' must already be set when this one loads.
        picTitlePictue.Image = F000_IconMain.picTitlePictue.Image
    End Sub
End Class
