Imports System.IO

''' <summary>
''' The icons of the folder listing: one image list that the ListView shows, one icon for folders
''' and one for each file type, each added the first time a path of that kind is met.
''' </summary>
Public Class FileIcon
    Private Shared ReadOnly 图标列表 As New ImageList With {.ColorDepth = ColorDepth.Depth32Bit}

    Public Shared Sub ListViewSetImageList(ByVal 列表 As ListView)
        列表.SmallImageList = 图标列表
        列表.LargeImageList = 图标列表
    End Sub

    Public Shared Function GetIconIndex(ByVal 路径 As String) As Integer
        ' A folder has no associated file icon here, so all folders share the system's logo icon.
        Dim 类型 As String = If(Directory.Exists(路径), "文件夹", "." & Path.GetExtension(路径).ToLowerInvariant())
        If Not 图标列表.Images.ContainsKey(类型) Then
            图标列表.Images.Add(类型, If(类型 = "文件夹", SystemIcons.WinLogo, Icon.ExtractAssociatedIcon(路径)))
        End If
        Return 图标列表.Images.IndexOfKey(类型)
    End Function
End Class
