''' <summary>Job 1, the start, and the INI rules that every setting rests on.</summary>
Public Class 启动测试

    <Fact>
    Sub 首次启动写出User1的配置_再次启动显示改过的配置()
        运行(Sub()
               启动()
               ' The first start, on no settings folder, writes User 1's INI and shows its
               ' defaults: user name User1, tab 1 named 目录1 holding the program's start folder in
               ' Tag, and that tab as the current folder.
               Dim 用户1 As String = Path.Combine(设置文件夹, "User", "1", "User.INI")
               Assert.True(File.Exists(用户1))
               Assert.Equal("User1", 页.主页.BGM用户名.Text)
               Assert.Equal("目录1", 页.主页.目录1.Text)
               Assert.Equal(Application.StartupPath, 页.主页.目录1.Tag)
               Assert.Equal("目录1", 页.主页.B当前目录.Text)

               Dim 树 As String = 新建目录树("A")
               ' Install.INI picks user 2 and a type 0 skin whose colour is red's ARGB number;
               ' user 2's INI enables tab 1 as 文档 on the new tree.
               File.WriteAllText(Path.Combine(设置文件夹, "Install.INI"), "[用户]" & vbLf & "ID=2" & vbLf & "[个性装扮]" & vbLf & "类型=0" & vbLf & "色彩=" & Color.Red.ToArgb())
               Directory.CreateDirectory(Path.Combine(设置文件夹, "User", "2"))
               File.WriteAllText(Path.Combine(设置文件夹, "User", "2", "User.INI"), "[用户]" & vbLf & "Name=小明" & vbLf & "[1]" & vbLf & "启用=1" & vbLf & "名称=文档" & vbLf & "地址=" & 树)
               启动(保留配置:=True)
               ' 启动 sets 当前用户ID to 1 before showing 主页, so reading 2 here shows that the ID comes
               ' from the kept Install.INI.
               Assert.Equal(2, 公共模块.当前用户ID)
               Assert.Equal("小明", 页.主页.BGM用户名.Text)
               Assert.Equal("文档", 页.主页.目录1.Text)
               Assert.Equal(树, 页.主页.目录1.Tag)
               Assert.Equal(Color.Red.ToArgb(), 页.主页.BGM框架.BackColor.ToArgb())
               ' The start opens tab 1's folder, so the address box shows the tree with
               ' backslashes.
               Assert.Equal(地址(树), 页.主页.B地址.Text)
           End Sub)
    End Sub

    <Fact>
    Sub INI缺节缺键给默认值_写入保留其他键_长值截断()
        Dim 文件 As String = Path.Combine(新建目录树(), "测试.INI")
        Assert.Equal("默认", 读取INI("常规", "窗口置顶", "默认", 文件))

        ' 写入INI returns 1 when it writes; here it creates the file and the section.
        Assert.Equal(1, 写入INI("常规", "窗口置顶", "1", 文件))
        写入INI("常规", "关闭时", "0", 文件)
        写入INI("用户", "ID", "3", 文件)
        写入INI("常规", "窗口置顶", "0", 文件)
        Assert.Equal("0", 读取INI("常规", "窗口置顶", "", 文件))
        Assert.Equal("0", 读取INI("常规", "关闭时", "", 文件))
        Assert.Equal("3", 读取INI("用户", "ID", "", 文件))
        ' A key missing from a section that exists, and a section that is missing, both give the
        ' default.
        Assert.Equal("默认", 读取INI("常规", "打赏", "默认", 文件))
        Assert.Equal("默认", 读取INI("个性装扮", "类型", "默认", 文件))
        ' Rewriting a key replaces its line in place, and new keys and sections are appended in
        ' the order they are first written.
        Assert.Equal({"[常规]", "窗口置顶=0", "关闭时=0", "[用户]", "ID=3"}, File.ReadAllLines(文件))

        ' Values come back cut to the 255 characters that 读取INI's buffer holds.
        写入INI("用户", "头像", New String("长"c, 300), 文件)
        Assert.Equal(New String("长"c, 255), 读取INI("用户", "头像", "", 文件))
    End Sub

    <Fact>
    Sub INI节名键名不分大小写()
        Dim 文件 As String = Path.Combine(新建目录树(), "测试.INI")
        ' Spaces around the equals sign are dropped on read.
        File.WriteAllText(文件, "[User]" & vbLf & "Name = Ann" & vbLf)
        Assert.Equal("Ann", 读取INI("USER", "name", "", 文件))
        写入INI("user", "NAME", "Bob", 文件)
        ' The section keeps its stored name, but the key line takes the casing it was written
        ' with.
        Assert.Equal({"[User]", "NAME=Bob"}, File.ReadAllLines(文件))
    End Sub
End Class
