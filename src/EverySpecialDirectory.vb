''' <summary>
''' One row of frm005_系統資料夾's grid: a special folder's name and its path (or the error text).
''' </summary>
Public Class EverySpecialDirectory

    Private _SpecialDirectoryName As String
    Private _SpecialDirectoryPath As String

    Public Sub New(ByVal Name As String, ByVal Path As String)
        _SpecialDirectoryName = Name
        _SpecialDirectoryPath = Path
    End Sub

    Public ReadOnly Property SpecialDirectoryName() As String
        Get
            Return _SpecialDirectoryName
        End Get
    End Property

    Public ReadOnly Property SpecialDirectoryPath() As String
        Get
            Return _SpecialDirectoryPath
        End Get
    End Property

End Class
