Imports System.IO
''' <summary>
''' Binds DriveInfo objects to a grid, with one column per public property.
''' </summary>
Public Class frm004_邏輯磁碟資訊

    Private Sub btnGetDriveInfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGetDriveInfo.Click

        'Add a handler for the DataError event to avoid the exceptions that
        'are thrown by the DataGridView when it can't bind to the source
        AddHandler Me.drivesDataGridView.DataError, AddressOf Me.drivesDataGridView_DataError

        'Populate the Data Grid View with the collection of the drive details
        '(including drives that can't be read).
        Me.drivesDataGridView.DataSource = DriveInfo.GetDrives

    End Sub

    ''' <summary>
    ''' Left empty so that failed cell reads, such as properties of a not-ready drive, are ignored
    ''' instead of raising the grid's default error dialog.
    ''' </summary>
    Private Sub drivesDataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs)

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
    Private Sub frm004_邏輯磁碟資訊_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.picTitlePictue.Image = F000_IconMain.picTitlePictue.Image
    End Sub
End Class
