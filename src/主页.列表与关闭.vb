' Lists the folders and then the files found directly inside the path in B地址, and decides whether
' closing the form ends it or only hides it. Each row keeps the full path in Tag, beside the time,
' kind and size. Closing only hides the form while 关闭时0 on 程序设置页 is checked.
Imports System.Windows.Forms
Imports System.IO
Imports System.Runtime.InteropServices
Imports System.ComponentModel

Partial Public Class 主页
    Inherits System.Windows.Forms.Form

    'Windows 窗体设计器所必需的

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    Private Sub 开始搜索_Click(sender As System.Object, e As System.EventArgs) Handles 开始搜索.Click
        ' An invalid path stops here, before the list is cleared, so the earlier results stay
        ' shown.
        If Not Directory.Exists(B地址.Text) Then
            MsgBox("文件夹不存在，请检查或刷新此项！", MsgBoxStyle.Information)
            Exit Sub
        End If
        搜索结果容列表.Items.Clear()
        Dim dir As New DirectoryInfo(B地址.Text)
        Dim d() As DirectoryInfo = dir.GetDirectories()
        搜索结果容列表.BeginUpdate()
        For i As Integer = 0 To d.Length - 1
            Dim item As New Windows.Forms.ListViewItem
            With item
                .Text = d(i).Name
                .Tag = d(i).FullName
                .ImageIndex = FileIcon.GetIconIndex(d(i).FullName)
                .SubItems.Add(CStr(d(i).LastWriteTime))
                .SubItems.Add("文件夹")
                .SubItems.Add("")
            End With
            搜索结果容列表.Items.Add(item)
        Next
        Dim d1() As FileInfo = dir.GetFiles
        For i As Integer = 0 To d1.Length - 1
            Dim item As New Windows.Forms.ListViewItem
            With item
                .Text = d1(i).Name
                .Tag = d1(i).FullName
                .ImageIndex = FileIcon.GetIconIndex(d1(i).FullName)
                .SubItems.Add(CStr(d1(i).LastWriteTime))
                Dim d2 As String = d1(i).Extension
                ' Files without an extension get a generic label instead of an empty type column.
                If d2 = "" Then d2 = "文件"
                .SubItems.Add(d2)
                ' Bytes divided by 1024 with the fraction dropped, and anything under 1 KB shows
                ' as 1; for example, 1536 bytes gives 1 KB and 3000 gives 2 KB.
                Dim len As Integer = CInt(Fix(d1(i).Length / 1024))
                If len = 0 Then len = 1
                .SubItems.Add(CStr(len) & Space(1) & "KB")
            End With
            搜索结果容列表.Items.Add(item)
        Next
        搜索结果容列表.EndUpdate()
    End Sub

    Private Sub 主页_Closing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' ApplicationExitCall is let through so that Application.Exit still closes the form even
        ' when hiding is chosen.
        If My.Forms.程序设置页.关闭时0.Checked AndAlso e.CloseReason <> CloseReason.ApplicationExitCall Then
            e.Cancel = True
            Hide()
        Else
            托盘图标.Visible = False
        End If
    End Sub
End Class
