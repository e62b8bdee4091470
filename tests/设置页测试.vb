''' <summary>Jobs 11 to 14: user settings, user profiles, skins, and the about and tip page.</summary>
Public Class 设置页测试

    ''' <summary>
    ''' Reads a key from the current user's INI; a missing key gives an empty string.
    ''' </summary>
    Private Shared Function 用户配置(ByVal 节 As String, ByVal 键 As String) As String
        Return 读取INI(节, 键, "", 公共模块.用户配置INI文件)
    End Function

    Private Shared Function 图片文件() As String
        ' A real 4×4 PNG in a fresh tree, for the pickers that have to load an image.
        Dim 文件 As String = Path.Combine(新建目录树(), "头像.png")
        Using 图 As New Bitmap(4, 4)
            图.Save(文件, Imaging.ImageFormat.Png)
        End Using
        Return 文件
    End Function

    <Fact>
    Sub 用户设置_改名_选文件夹_启用_图标_头像()
        运行(Sub()
               启动()
               Dim 设置 As 文件管理器.用户设置页 = 页.用户设置页
               设置.Show()
               引发(设置.分类名称1, "OnMouseDoubleClick", New MouseEventArgs(MouseButtons.Left, 2, 0, 0, 0))
               ' Double-clicking a tab name opens the edit box; Enter commits the text to tab 1 on
               ' 主页 and to section 1 of the user INI.
               Assert.True(设置.修改提示框.Visible)
               设置.修改的内容TextBox.Text = "照片"
               引发(设置.修改的内容TextBox, "OnKeyDown", New KeyEventArgs(Keys.Enter))
               Assert.Equal("照片", 页.主页.目录1.Text)
               Assert.Equal("照片", 用户配置("1", "名称"))

               引发(设置.用户名, "OnMouseDoubleClick", New MouseEventArgs(MouseButtons.Left, 2, 0, 0, 0))
               设置.修改的内容TextBox.Text = "小红"
               点击(设置.修改内容确认按钮)
               ' The user name uses the same edit box, committed by the confirm button instead of
               ' Enter and stored under 用户 Name.
               Assert.Equal("小红", 页.主页.BGM用户名.Text)
               Assert.Equal("小红", 用户配置("用户", "Name"))

               Dim 树 As String = 新建目录树("音乐")
               设置.选择文件夹.SelectedPath = Path.Combine(树, "音乐")
               应答(Sub() 引发(设置.分类地址2, "OnMouseDoubleClick", New MouseEventArgs(MouseButtons.Left, 2, 0, 0, 0)), "OK")
               ' SelectedPath is set before the double-click, so the folder dialog, answered OK,
               ' returns it; the tab takes the folder's name as its title.
               Assert.Equal(Path.Combine(树, "音乐"), 页.主页.目录2.Tag)
               Assert.Equal("音乐", 页.主页.目录2.Text)
               Assert.Equal(Path.Combine(树, "音乐"), 用户配置("2", "地址"))

               点击(设置.启用2)
               Assert.True(页.主页.目录2.Visible)
               ' Each click of 启用2 flips tab 2's visibility and its stored 启用 between 1 and 0.
               Assert.Equal("1", 用户配置("2", "启用"))
               点击(设置.启用2)
               Assert.False(页.主页.目录2.Visible)
               Assert.Equal("0", 用户配置("2", "启用"))

               点击(设置.分类图标1)
               Assert.True(页.分类图标选择页.Visible)
               点击(页.分类图标选择页.图标5)
               ' Picking icon 5 gives tab 1 that same Image object and stores its number, 5.
               Assert.Same(页.分类图标选择页.图标5.Image, 页.主页.目录1.Image)
               Assert.Equal("5", 用户配置("1", "图标"))

               设置.选择文件.FileName = 图片文件()
               应答(Sub() 点击(设置.用户头像), "Open")
               ' 主页 shows the very image the settings page loaded, and the chosen path is stored.
               Assert.Same(设置.用户头像.Image, 页.主页.BGM头像.Image)
               Assert.Equal(设置.选择文件.FileName, 用户配置("用户", "头像"))

               Dim 坏文件 As String = Path.Combine(树, "坏.png")
               File.WriteAllText(坏文件, "不是图片")
               设置.选择文件.FileName = 坏文件
               ' A file that is not an image gets through the open dialog and then raises an error
               ' box answered OK, two dialogs in all, and its path is not stored.
               Assert.Equal(2, 应答(Sub() 点击(设置.用户头像), "Open", "OK").Count)
               Assert.NotEqual(坏文件, 用户配置("用户", "头像"))
           End Sub)
    End Sub

    <Fact>
    Sub 打开用户3_记入Install_INI_下次启动仍是用户3()
        运行(Sub()
               启动()
               Dim 选择 As 文件管理器.用户选择页 = 页.用户选择页
               选择.Show()
               引发(选择.UserOpen3, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(选择.UserOpen3.Links(0)))
               等待()
               ' Opening user 3 switches the current user, writes that user's INI with the default
               ' name User3 and records ID 3 in Install.INI.
               Assert.Equal(3, 公共模块.当前用户ID)
               Assert.Equal("User3", 页.主页.BGM用户名.Text)
               Assert.True(File.Exists(Path.Combine(设置文件夹, "User", "3", "User.INI")))
               Assert.Equal("3", 读取INI("用户", "ID", "", Path.Combine(设置文件夹, "Install.INI")))
               ' The current user's panel is beige (245, 245, 220) and the others are white.
               Assert.Equal(Color.FromArgb(245, 245, 220), 选择.用户Panel3.BackColor)
               Assert.Equal(Color.FromArgb(255, 255, 255), 选择.用户Panel1.BackColor)

               启动(保留配置:=True)
               Assert.Equal(3, 公共模块.当前用户ID)
               页.用户选择页.Show()
               Assert.Equal(Color.FromArgb(245, 245, 220), 页.用户选择页.用户Panel3.BackColor)
               ' After the restart, users not yet opened still show the default name User plus
               ' their number.
               Assert.Equal("User1", 页.用户选择页.User1.Text)
           End Sub)
    End Sub

    <Fact>
    Sub 装扮_色块_自定义颜色_自定义图片_下次启动读回()
        运行(Sub()
               启动()
               Dim 装扮 As 文件管理器.个性装扮页 = 页.个性装扮页
               装扮.Show()
               点击(装扮.B3)
               Assert.Equal(装扮.B3.BackColor, 页.主页.BGM框架.BackColor)
               启动(保留配置:=True)
               ' After a restart the colours are compared by ARGB, since Color equality also
               ' compares names and a colour read back from a number has no name.
               Assert.Equal(页.个性装扮页.B3.BackColor.ToArgb(), 页.主页.BGM框架.BackColor.ToArgb())

               装扮 = 页.个性装扮页
               装扮.选择颜色.Color = Color.FromArgb(255, 1, 2, 3)
               应答(Sub() 引发(装扮.自定义色彩, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(装扮.自定义色彩.Links(0))), "OK")
               ' The colour dialog, answered OK, returns its preset colour, which becomes the
               ' frame colour.
               Assert.Equal(Color.FromArgb(255, 1, 2, 3).ToArgb(), 页.主页.BGM框架.BackColor.ToArgb())

               装扮.选择图片.FileName = 图片文件()
               应答(Sub() 引发(装扮.自定义图片, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(装扮.自定义图片.Links(0))), "Open")
               Assert.NotNull(页.主页.BGM框架.BackgroundImage)
               启动(保留配置:=True)
               ' The chosen picture is stored, so the restarted frame loads the same 4×4 image
               ' again.
               Assert.Equal(New Size(4, 4), 页.主页.BGM框架.BackgroundImage.Size)
           End Sub)
    End Sub

    <Fact>
    Sub 关于和打赏_版本_打赏按钮和开关_链接交给浏览器()
        运行(Sub()
               启动()
               点击(页.主页.B打赏)
               Dim 备用 As 文件管理器.备用页 = 页.备用页
               ' The reward button opens 备用页 on its first tab, which shows 主页's version text and
               ' the browser control's Version.
               Assert.Equal(0, 备用.TabControl1.SelectedIndex)
               Assert.Equal("当前版本：" & 页.主页.当前版本Label.Text, 备用.版本Label.Text)
               Assert.Equal("IE版本：" & 页.主页.Web浏览器.Version.ToString(), 备用.IEVERLabel.Text)

               点击(备用.打赏开关)
               Assert.False(页.主页.B打赏.Visible)
               启动(保留配置:=True)
               Assert.False(页.主页.B打赏.Visible)
               ' 打赏开关 hides the reward button, and its checked state is stored and read back at
               ' the restart.
               Assert.True(页.备用页.打赏开关.Checked)

               ' xdg-open stands on PATH as a script that notes its address.
               Dim 目录 As String = 新建目录树()
               Dim 记录 As String = Path.Combine(目录, "地址")
               File.WriteAllText(Path.Combine(目录, "xdg-open"), "#!/bin/sh" & vbLf & "echo ""$1"" >> '" & 记录 & "'" & vbLf)
               Process.Start("chmod", "+x " & Path.Combine(目录, "xdg-open")).WaitForExit()
               Dim 原路径 As String = Environment.GetEnvironmentVariable("PATH")
               ' The script folder goes before the old PATH so the script is found first; Finally
               ' restores PATH even if a click throws.
               Environment.SetEnvironmentVariable("PATH", 目录 & ":" & 原路径)
               Try
                   引发(页.备用页.LinkLabel1, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(页.备用页.LinkLabel1.Links(0)))
                   点击(页.备用页.Button3)
                   ' Links open in other processes, so the test polls 50 times every 100 ms, five
                   ' seconds in all, until both addresses are written.
                   For i As Integer = 1 To 50
                       If File.Exists(记录) AndAlso File.ReadAllLines(记录).Length = 2 Then Exit For
                       Threading.Thread.Sleep(100)
                   Next
               Finally
                   Environment.SetEnvironmentVariable("PATH", 原路径)
               End Try
               ' The two clicks may finish in either order, so sorting by length puts the address
               ' without a query first.
               Assert.Equal({"http://filemanager.example/", "http://filemanager.example/?id=10"}, File.ReadAllLines(记录).OrderBy(Function(l) l.Length))
           End Sub)
    End Sub
End Class
