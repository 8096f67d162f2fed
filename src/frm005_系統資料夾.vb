''' <summary>
''' Looks up eight special folder paths and shows each one's label and path as a row in a grid when
''' the show button is clicked. Each lookup has its own Try, so a folder that cannot be resolved
''' puts its exception message in the path column and the remaining folders are still filled. The
''' grid is bound to a form-level array, so each click overwrites the same eight slots. The load
''' handler copies a title image from another form, and the other button closes this form.
''' </summary>
Public Class frm005_系統資料夾

    ''' <summary>
    ''' Upper bound 7 gives eight slots, indices 0 to 7, one per folder; all of them stay Nothing
    ''' until the first click fills them.
    ''' </summary>
    Private AllSpecialDirectory(7) As EverySpecialDirectory

    Private Sub btnShowSpecialDirectory_Click(ByVal sender As System.Object, _
                                              ByVal e As System.EventArgs) Handles btnShowSpecialDirectory.Click
        ' Failures are caught per folder, not around the whole block, so one exception cannot
        ' leave later slots Nothing in the bound grid.
        Try
            '所有使用者的應用程式資料目錄
            AllSpecialDirectory(0) = New EverySpecialDirectory("所有使用者的應用程式資料目錄", _
            My.Computer.FileSystem.SpecialDirectories.AllUsersApplicationData)
        Catch ex As Exception
            AllSpecialDirectory(0) = New EverySpecialDirectory("所有使用者的應用程式資料目錄", ex.Message)
        End Try

        Try
            '目前使用者的應用程式資料目錄
            AllSpecialDirectory(1) = New EverySpecialDirectory("目前使用者的應用程式資料目錄", _
                                                My.Computer.FileSystem.SpecialDirectories.CurrentUserApplicationData)
        Catch ex As Exception
            AllSpecialDirectory(1) = New EverySpecialDirectory("目前使用者的應用程式資料目錄", ex.Message)
        End Try

        Try
            '桌面
            AllSpecialDirectory(2) = New EverySpecialDirectory("桌面", _
                                                  My.Computer.FileSystem.SpecialDirectories.Desktop)
        Catch ex As Exception
            AllSpecialDirectory(2) = New EverySpecialDirectory("桌面", ex.Message)
        End Try


        Try
            '我的文件
            AllSpecialDirectory(3) = New EverySpecialDirectory("我的文件", _
                                                  My.Computer.FileSystem.SpecialDirectories.MyDocuments)
        Catch ex As Exception
            AllSpecialDirectory(3) = New EverySpecialDirectory("我的文件", ex.Message)
        End Try

        Try
            '我的音樂
            AllSpecialDirectory(4) = New EverySpecialDirectory("我的音樂", _
                                                  My.Computer.FileSystem.SpecialDirectories.MyMusic)
        Catch ex As Exception
            AllSpecialDirectory(4) = New EverySpecialDirectory("我的音樂", ex.Message)
        End Try

        Try
            '我的圖片
            AllSpecialDirectory(5) = New EverySpecialDirectory("我的圖片", _
                                                  My.Computer.FileSystem.SpecialDirectories.MyPictures)
        Catch ex As Exception
            AllSpecialDirectory(5) = New EverySpecialDirectory("我的圖片", ex.Message)
        End Try

        Try
            '程式集
            AllSpecialDirectory(6) = New EverySpecialDirectory("程式集", _
                                                  My.Computer.FileSystem.SpecialDirectories.Programs)
        Catch ex As Exception
            AllSpecialDirectory(6) = New EverySpecialDirectory("程式集", ex.Message)
        End Try

        Try
            '暫存目錄
            AllSpecialDirectory(7) = New EverySpecialDirectory("暫存目錄", _
                                                  My.Computer.FileSystem.SpecialDirectories.Temp)
        Catch ex As Exception
            AllSpecialDirectory(7) = New EverySpecialDirectory("暫存目錄", ex.Message)
        End Try

        ' Without this, the grid would add a generated column for every public property of
        ' EverySpecialDirectory next to the two designer columns.
        Me.DataGridView1.AutoGenerateColumns = False

        ' The grid must already have at least two designer columns, or Columns(1) below throws;
        ' these strings must match the property names of EverySpecialDirectory exactly, or the
        ' cells stay empty.
        Me.DataGridView1.Columns(0).DataPropertyName = "SpecialDirectoryName"
        ' AllCells widens the column to the longest value, header included, so long paths or error
        ' messages are not cut off.
        Me.DataGridView1.Columns(0).AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells

        Me.DataGridView1.Columns(1).DataPropertyName = "SpecialDirectoryPath"
        Me.DataGridView1.Columns(1).AutoSizeMode = DataGridViewAutoSizeColumnMode.AllCells

        ' Bound after the DataPropertyName settings: Mono fills the cells only as it binds.
        Me.DataGridView1.DataSource = AllSpecialDirectory

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, _
                              ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub frm005_系統資料夾_Load(ByVal sender As System.Object, _
                                       ByVal e As System.EventArgs) Handles MyBase.Load

        ' Reuses the title picture shown on F000_IconMain, so this form's header shows the same
        ' image.
        picTitlePictue.Image = F000_IconMain.picTitlePictue.Image

    End Sub
End Class
