''' <summary>Jobs 2 to 7: folder tabs, subfolder and segment buttons, navigation and the listing.</summary>
Public Class 导航测试

    ''' <summary>
    ''' The tab's Tag is its folder, so setting it and clicking opens that folder; 等待 lets the
    ''' queued browser load events run before anything is checked.
    ''' </summary>
    Private Shared Sub 打开标签(ByVal 标签 As Button, ByVal 文件夹 As String)
        标签.Tag = 文件夹
        点击(标签)
        等待()
    End Sub

    ''' <summary>
    ''' Unused buttons are disabled, so the enabled ones are the listed subfolders; names are sorted
    ''' because the listing order is not what these tests check.
    ''' </summary>
    Private Shared Function 可见按钮(ByVal 按钮() As Button) As List(Of String)
        Return 按钮.Where(Function(b) b.Enabled).Select(Function(b) b.Text).OrderBy(Function(t) t).ToList()
    End Function

    <Fact>
    Sub 标签打开文件夹_每个子文件夹一个按钮_隐藏的跳过()
        运行(Sub()
               启动()
               Dim 树 As String = 新建目录树("A", "B", ".隐藏")
               打开标签(页.主页.目录2, 树)
               ' The opened tab gets a background image and the other tabs have none.
               Assert.NotNull(页.主页.目录2.BackgroundImage)
               Assert.Null(页.主页.目录1.BackgroundImage)
               Assert.Equal(地址(树), 页.主页.B地址.Text)
               Assert.Equal({"A", "B"}, 可见按钮(左侧文件夹10))
               ' Each subfolder button keeps its folder's full path in Tag.
               Assert.Equal(Path.Combine(树, "A"), 左侧文件夹10.First(Function(b) b.Text = "A").Tag)

               ' Ten shown subfolders fill the ten buttons, whatever place the hidden ones take.
               打开标签(页.主页.目录2, 新建目录树(Enumerable.Range(1, 10).SelectMany(Function(i) {"子" & i, ".隐" & i}).ToArray()))
               ' Ten shown and ten hidden folders, interleaved, fill exactly ten buttons because a
               ' skipped folder uses none.
               Assert.Equal(10, 可见按钮(左侧文件夹10).Count)

               页.程序设置页.加载隐藏文件夹.Checked = True
               打开标签(页.主页.目录2, 树)
               ' With 加载隐藏文件夹 checked, dot-named folders are listed as well.
               Assert.Equal({".隐藏", "A", "B"}, 可见按钮(左侧文件夹10))
           End Sub)
    End Sub

    <Fact>
    Sub 十二个子文件夹用十五个的按钮组_不存在的文件夹给提示()
        运行(Sub()
               启动()
               Dim 树 As String = 新建目录树(Enumerable.Range(1, 12).Select(Function(i) "子" & i).ToArray())
               打开标签(页.主页.目录1, 树)
               ' Twelve subfolders are more than ten buttons hold, so the fifteen-button group is
               ' brought to child index 0 and the ten-button group is left empty.
               Assert.Equal(0, 页.主页.DB总容器Panel.Controls.GetChildIndex(页.主页.DB容器15个))
               Assert.Equal(12, 可见按钮(左侧文件夹15).Count)
               Assert.Empty(可见按钮(左侧文件夹10))

               ' A tab whose folder is missing brings one message box, answered OK, and clears the
               ' buttons.
               Dim 提示 As List(Of String) = 应答(Sub() 打开标签(页.主页.目录1, 树 & "缺"), "OK")
               Assert.Contains("文件夹不存在", 提示.Single())
               Assert.Empty(可见按钮(左侧文件夹15))
           End Sub)
    End Sub

    <Fact>
    Sub 子文件夹和地址分段按钮打开文件夹_不存在的给提示()
        运行(Sub()
               启动()
               Dim 树 As String = 新建目录树("A")
               打开标签(页.主页.目录1, 树)
               点击(左侧文件夹10(0))
               等待()
               Assert.Equal(地址(Path.Combine(树, "A")), 页.主页.B地址.Text)

               ' Segment buttons split the address at each backslash; the last visible one with
               ' the tree's name opens the tree again.
               Dim 分段 As Button = 地址分割.Last(Function(b) b.Visible AndAlso b.Text = Path.GetFileName(树))
               点击(分段)
               等待()
               Assert.Equal(地址(树), 页.主页.B地址.Text)

               Directory.Delete(Path.Combine(树, "A"))
               ' The button still holds the path of the deleted folder, so clicking it gives the
               ' missing-folder message instead of navigating.
               Assert.Contains("文件夹不存在", 应答(Sub() 点击(左侧文件夹10(0)), "OK").Single())
           End Sub)
    End Sub

    <Fact>
    Sub 导航之后_地址_分段_按钮状态_状态栏()
        运行(Sub()
               启动()
               页.程序设置页.文件夹视图0.Checked = True
               Dim 树 As String = 新建目录树("A", "B")
               打开标签(页.主页.目录1, 树)
               Assert.Equal(地址(树), 页.主页.B地址.Text)
               Dim 部分() As String = 地址(树).Split("\"c)
               Dim 分段 As List(Of Button) = 地址分割.Where(Function(b) b.Visible).ToList()
               ' Each visible segment's text is one part of the address, and the last segment's
               ' Tag is the whole address.
               Assert.Equal(部分, 分段.Select(Function(b) b.Text))
               Assert.Equal(地址(树), 分段.Last().Tag)
               Assert.True(Directory.Exists(CStr(分段(0).Tag)))
               ' The status line counts the tree's two subfolders and f.txt.
               Assert.Equal("2 个文件夹     1 个文件", 页.主页.状态信息.Text)
               ' The tree has a parent, so 上一级 is on; nothing has been gone back from yet, so 前进
               ' is off.
               Assert.True(页.主页.B上一级.Enabled)
               Assert.False(页.主页.B前进.Enabled)

               点击(左侧文件夹10(0))
               等待()
               Assert.True(页.主页.B后退.Enabled)
               ' Folder A is empty, so the status line is blank, and there is now a place to go
               ' back to.
               Assert.Equal("", 页.主页.状态信息.Text)
           End Sub)
    End Sub

    <Fact>
    Sub 后退_前进_上一级_刷新_主页_鼠标侧键()
        运行(Sub()
               启动()
               Dim 树 As String = 新建目录树("A", "B")
               Dim A As String = 地址(Path.Combine(树, "A"))
               打开标签(页.主页.目录1, 树)
               点击(左侧文件夹10.First(Function(b) b.Text = "A"))
               等待()
               点击(页.主页.B后退)
               等待()
               Assert.Equal(地址(树), 页.主页.B地址.Text)
               Assert.True(页.主页.B前进.Enabled)
               点击(页.主页.B前进)
               等待()
               Assert.Equal(A, 页.主页.B地址.Text)
               点击(页.主页.B上一级)
               等待()
               Assert.Equal(地址(树), 页.主页.B地址.Text)
               ' 上一级 from A gives the tree, which itself still has a parent.
               Assert.True(页.主页.B上一级.Enabled)

               页.主页.B地址.Text = 地址(Path.Combine(树, "B"))
               点击(页.主页.B刷新)
               等待()
               ' Refresh navigates to the text typed into the address box, not to the last loaded
               ' address.
               Assert.Equal(地址(Path.Combine(树, "B")), 页.主页.B地址.Text)
               点击(页.主页.B主页)
               等待()
               ' 主页 returns to the tree that tab 1 holds.
               Assert.Equal(地址(树), 页.主页.B地址.Text)

               ' The mouse's back button, as the browser window reports it to the form.
               Dim 消息 As Message = Message.Create(页.主页.Handle, &H210, New IntPtr(&H1020B), IntPtr.Zero)
               引发(页.主页, "WndProc", 消息)
               等待()
               ' The back button goes from the home folder to B, the location before it in
               ' history.
               Assert.Equal(地址(Path.Combine(树, "B")), 页.主页.B地址.Text)
           End Sub)
    End Sub

    <Fact>
    Sub 地址栏在分段按钮和编辑框之间切换()
        运行(Sub()
               启动()
               点击(页.主页.B地址显示切换)
               Assert.True(页.主页.B地址.Visible)
               点击(页.主页.B地址显示切换)
               Assert.False(页.主页.B地址.Visible)
               点击(页.主页.B地址显示切换)
               引发(页.主页.B地址, "OnLostFocus", EventArgs.Empty)
               Assert.False(页.主页.B地址.Visible)
               ' Losing focus while editing switches back to the segment buttons and resets the
               ' toggle's Tag to 0.
               Assert.Equal(0, CInt(页.主页.B地址显示切换.Tag))
           End Sub)
    End Sub

    <Fact>
    Sub 列出当前地址的文件夹和文件()
        运行(Sub()
               启动()
               Dim 树 As String = 新建目录树("A", "B")
               File.WriteAllText(Path.Combine(树, "说明"), "")
               打开标签(页.主页.目录1, 树)
               点击(页.主页.B开始搜索)
               ' Opening search moves the listing panel into view at Left 3.
               Assert.Equal(3, 页.主页.搜索结果容器.Left)
               点击(页.主页.开始搜索)
               Dim 行 As Dictionary(Of String, ListViewItem) = 页.主页.搜索结果容列表.Items.Cast(Of ListViewItem).ToDictionary(Function(i) i.Text)
               ' Ordinal order keeps the expected order of mixed Latin and Chinese names
               ' independent of culture.
               Assert.Equal({"A", "B", "f.txt", "说明"}, 行.Keys.OrderBy(Function(k) k, StringComparer.Ordinal))
               Assert.Equal("文件夹", 行("A").SubItems(2).Text)
               Assert.Equal(".txt", 行("f.txt").SubItems(2).Text)
               ' f.txt holds 2100 bytes and shows 2 KB, while the empty 说明 shows 1 KB, so no file
               ' shows less than 1 KB.
               Assert.Equal("2 KB", 行("f.txt").SubItems(3).Text)
               ' A file without an extension is typed 文件, and a folder is typed 文件夹.
               Assert.Equal("文件", 行("说明").SubItems(2).Text)
               Assert.Equal("1 KB", 行("说明").SubItems(3).Text)
               Assert.Equal(CStr(File.GetLastWriteTime(Path.Combine(树, "f.txt"))), 行("f.txt").SubItems(1).Text)
               Assert.Equal(行("A").ImageIndex, 行("B").ImageIndex)
               ' Folders share one icon, and f.txt has a different one, kept in the small image
               ' list as a Bitmap.
               Assert.NotEqual(行("A").ImageIndex, 行("f.txt").ImageIndex)
               Assert.Same(页.主页.搜索结果容列表.SmallImageList.Images(行("f.txt").ImageIndex).GetType(), GetType(Bitmap))

               页.主页.B地址.Text = 地址(树) & "缺"
               Assert.Contains("文件夹不存在", 应答(Sub() 点击(页.主页.开始搜索), "OK").Single())
               ' A missing address gives the message and leaves the four earlier rows in place.
               Assert.Equal(4, 页.主页.搜索结果容列表.Items.Count)
           End Sub)
    End Sub
End Class
