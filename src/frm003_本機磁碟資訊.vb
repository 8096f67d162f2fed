Imports System.Text
Imports System.IO

''' <summary>
''' Shows a text summary of every ready drive. Sizes are printed as raw byte counts, with no unit
''' conversion.
''' </summary>
Public Class frm003_本機磁碟資訊

    Private Sub btnGetDriveInfo_Click(ByVal sender _
                                      As System.Object, _
                                      ByVal e As System.EventArgs) _
                                      Handles btnGetDriveInfo.Click

        Dim f As New frmStatus
        f.Show("處理中，請稍後....")
        Dim Drives() As DriveInfo
        Dim sbResult As StringBuilder = New StringBuilder

        'Retrieve a collection of all the logical drives on this computer
        Drives = DriveInfo.GetDrives

        Try
            'Loop through each drive in the drives collection and retrieve 
            'summary info for it (as long as it's ready).  Your computer may 
            'have drive types such as networked drives and CD drives.  When 
            'we come across a drive that is not ready (such as an empty CD 
            'drive) we will avoid retrieving info for that drive as this will
            'cause an "unavailable device" error to be thrown.
            For Each drive As DriveInfo In Drives
                'If the current drive is ready, retrieve drive information
                If drive.IsReady Then
                    sbResult.Append("磁碟機代號：")
                    sbResult.AppendLine(drive.Name)
                    sbResult.Append("磁碟標籤：")
                    sbResult.AppendLine(drive.VolumeLabel)
                    sbResult.Append("磁碟類型：")
                    sbResult.AppendLine(drive.DriveType.ToString())
                    sbResult.Append("磁碟格式：")
                    sbResult.AppendLine(drive.DriveFormat())
                    sbResult.Append("磁碟大小：")
                    sbResult.AppendLine(drive.TotalSize.ToString)
                    ' AvailableFreeSpace reflects the current user's disk quota, so it can be
                    ' smaller than the TotalFreeSpace value below.
                    sbResult.Append("剩餘空間：")
                    sbResult.AppendLine(drive.AvailableFreeSpace.ToString)

                    sbResult.Append("總剩餘空間（含磁碟配額）：")
                    sbResult.AppendLine(drive.TotalFreeSpace.ToString)
                    sbResult.AppendLine("------------------------------------------------------------")

                End If
            Next

        Catch ex As Exception
            ' An exception ends the loop early. Drives already appended still appear in the result
            ' box.
            MessageBox.Show(ex.Message)
        End Try
        ' The status window is closed after the Try block, so it closes whether or not a drive
        ' read throws.
        f.Close()
        Me.txtResult.Text = sbResult.ToString

    End Sub

    Private Sub Button1_Click(ByVal sender _
                              As System.Object, _
                              ByVal e As System.EventArgs) _
                              Handles Button1.Click

        Me.Close()

    End Sub

    Private Sub frm003_本機磁碟資訊_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Assigns the same Image object that the main window's title picture holds.
        Me.picTitlePictue.Image = F000_IconMain.picTitlePictue.Image
    End Sub
End Class
