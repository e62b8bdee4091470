' Holds the program's shared state: INI file paths, the current user number, Windows message
' codes, and arrays that gather numbered controls from several forms so other code can loop over
' them by index. 公共声明 fills those arrays from the forms' controls. It must run before any array is
' read, or the slots stay Nothing. 读取INI and 写入INI wrap the Windows private-profile calls to read
' or write one key. 读取图片 loads an image from an in-memory copy of a file.
Imports System.Runtime.InteropServices
Module 公共模块
    Public INI文件夹 As String  '  软件INI文件夹
    Public 当前用户INI文件夹 As String  '  当前用户INI文件夹
    Public 用户配置INI文件 As String  '  选择用户INI文件
    Public 软件配置INI文件 As String  '  软件配置INI文件



    ''' <summary>
    ''' Standard Windows message, system-command and hit-test values, available module-wide.
    ''' </summary>
    Public Const WM_SYSCOMMAND As Integer = &H112
    Public Const SC_MOVE As Long = &HF010&
    Public Const HTCAPTION As Integer = &H2


    ''' <summary>
    ''' Defaults to 1 before anything assigns it.
    ''' </summary>
    Public 当前用户ID As Integer = 1

    ''' <summary>
    ''' The three left-side arrays are zero-based, and 公共声明 fills them completely with 20, 15 and 10
    ''' buttons.
    ''' </summary>
    Public 左侧文件夹(0 To 19) As Button
    Public 左侧文件夹15(0 To 14) As Button
    Public 左侧文件夹10(0 To 9) As Button
    ''' <summary>
    ''' The upper bound 8 gives slots 0 to 8, but 公共声明 fills only 1 to 8, so slot 0 stays Nothing
    ''' and loops over it should start at 1.
    ''' </summary>
    Public 上侧文件夹(8) As Button
    ''' <summary>
    ''' Parallel to 上侧文件夹 by index. 公共声明 does not set it, so every entry starts at 0.
    ''' </summary>
    Public 上侧文件夹图标(8) As Integer
    Public 地址分割(0 To 10) As Button


    ''' <summary>
    ''' The four category arrays follow the same rule: slots 1 to 8 hold the settings-page controls
    ''' for the same category, and slot 0 stays Nothing.
    ''' </summary>
    Public 分类启用(8) As CheckBox
    Public 分类名称(8) As TextBox
    Public 分类地址(8) As TextBox
    Public 分类图标(8) As PictureBox
    ''' <summary>
    ''' Zero-based with 25 slots, all filled from 分类图标选择页.
    ''' </summary>
    Public 分类图标ID(0 To 24) As PictureBox
    Public 需要更改的分类图标 As PictureBox


    ''' <summary>
    ''' Indexes 1 to 6 pair a user's picture with that user's name label, and slot 0 of each stays
    ''' Nothing.
    ''' </summary>
    Public PIC(6) As PictureBox
    Public TNAME(6) As Label

    ''' <summary>
    ''' Copies each form's numbered controls into the module arrays. Referring to a form by its name
    ''' uses its default instance, so the form is created if it does not yet exist. Call this once
    ''' before any code indexes these arrays.
    ''' </summary>
    Public Sub 公共声明()

        TNAME(1) = 用户选择页.User1
        TNAME(2) = 用户选择页.User2
        TNAME(3) = 用户选择页.User3
        TNAME(4) = 用户选择页.User4
        TNAME(5) = 用户选择页.User5
        TNAME(6) = 用户选择页.User6

        PIC(1) = 用户选择页.UserPic1
        PIC(2) = 用户选择页.UserPic2
        PIC(3) = 用户选择页.UserPic3
        PIC(4) = 用户选择页.UserPic4
        PIC(5) = 用户选择页.UserPic5
        PIC(6) = 用户选择页.UserPic6

        分类启用(1) = 用户设置页.启用1
        分类启用(2) = 用户设置页.启用2
        分类启用(3) = 用户设置页.启用3
        分类启用(4) = 用户设置页.启用4
        分类启用(5) = 用户设置页.启用5
        分类启用(6) = 用户设置页.启用6
        分类启用(7) = 用户设置页.启用7
        分类启用(8) = 用户设置页.启用8

        分类名称(1) = 用户设置页.分类名称1
        分类名称(2) = 用户设置页.分类名称2
        分类名称(3) = 用户设置页.分类名称3
        分类名称(4) = 用户设置页.分类名称4
        分类名称(5) = 用户设置页.分类名称5
        分类名称(6) = 用户设置页.分类名称6
        分类名称(7) = 用户设置页.分类名称7
        分类名称(8) = 用户设置页.分类名称8

        分类地址(1) = 用户设置页.分类地址1
        分类地址(2) = 用户设置页.分类地址2
        分类地址(3) = 用户设置页.分类地址3
        分类地址(4) = 用户设置页.分类地址4
        分类地址(5) = 用户设置页.分类地址5
        分类地址(6) = 用户设置页.分类地址6
        分类地址(7) = 用户设置页.分类地址7
        分类地址(8) = 用户设置页.分类地址8

        分类图标(1) = 用户设置页.分类图标1
        分类图标(2) = 用户设置页.分类图标2
        分类图标(3) = 用户设置页.分类图标3
        分类图标(4) = 用户设置页.分类图标4
        分类图标(5) = 用户设置页.分类图标5
        分类图标(6) = 用户设置页.分类图标6
        分类图标(7) = 用户设置页.分类图标7
        分类图标(8) = 用户设置页.分类图标8


        左侧文件夹(0) = 主页.DB0
        左侧文件夹(1) = 主页.DB1
        左侧文件夹(2) = 主页.DB2
        左侧文件夹(3) = 主页.DB3
        左侧文件夹(4) = 主页.DB4
        左侧文件夹(5) = 主页.DB5
        左侧文件夹(6) = 主页.DB6
        左侧文件夹(7) = 主页.DB7
        左侧文件夹(8) = 主页.DB8
        左侧文件夹(9) = 主页.DB9
        左侧文件夹(10) = 主页.DB10
        左侧文件夹(11) = 主页.DB11
        左侧文件夹(12) = 主页.DB12
        左侧文件夹(13) = 主页.DB13
        左侧文件夹(14) = 主页.DB14
        左侧文件夹(15) = 主页.DB15
        左侧文件夹(16) = 主页.DB16
        左侧文件夹(17) = 主页.DB17
        左侧文件夹(18) = 主页.DB18
        左侧文件夹(19) = 主页.DB19

        左侧文件夹15(0) = 主页.Button22
        左侧文件夹15(1) = 主页.Button23
        左侧文件夹15(2) = 主页.Button24
        左侧文件夹15(3) = 主页.Button25
        左侧文件夹15(4) = 主页.Button26
        左侧文件夹15(5) = 主页.Button27
        左侧文件夹15(6) = 主页.Button28
        左侧文件夹15(7) = 主页.Button29
        左侧文件夹15(8) = 主页.Button30
        左侧文件夹15(9) = 主页.Button31
        左侧文件夹15(10) = 主页.Button32
        左侧文件夹15(11) = 主页.Button33
        左侧文件夹15(12) = 主页.Button34
        左侧文件夹15(13) = 主页.Button35
        左侧文件夹15(14) = 主页.Button36

        左侧文件夹10(0) = 主页.Button1
        左侧文件夹10(1) = 主页.Button2
        左侧文件夹10(2) = 主页.Button3
        左侧文件夹10(3) = 主页.Button4
        左侧文件夹10(4) = 主页.Button5
        左侧文件夹10(5) = 主页.Button6
        左侧文件夹10(6) = 主页.Button7
        左侧文件夹10(7) = 主页.Button8
        左侧文件夹10(8) = 主页.Button9
        左侧文件夹10(9) = 主页.Button10

        上侧文件夹(1) = 主页.目录1
        上侧文件夹(2) = 主页.目录2
        上侧文件夹(3) = 主页.目录3
        上侧文件夹(4) = 主页.目录4
        上侧文件夹(5) = 主页.目录5
        上侧文件夹(6) = 主页.目录6
        上侧文件夹(7) = 主页.目录7
        上侧文件夹(8) = 主页.目录8

        地址分割(0) = 主页.B地址分割0
        地址分割(1) = 主页.B地址分割1
        地址分割(2) = 主页.B地址分割2
        地址分割(3) = 主页.B地址分割3
        地址分割(4) = 主页.B地址分割4
        地址分割(5) = 主页.B地址分割5
        地址分割(6) = 主页.B地址分割6
        地址分割(7) = 主页.B地址分割7
        地址分割(8) = 主页.B地址分割8
        地址分割(9) = 主页.B地址分割9
        地址分割(10) = 主页.B地址分割10

        分类图标ID(0) = 分类图标选择页.图标0
        分类图标ID(1) = 分类图标选择页.图标1
        分类图标ID(2) = 分类图标选择页.图标2
        分类图标ID(3) = 分类图标选择页.图标3
        分类图标ID(4) = 分类图标选择页.图标4
        分类图标ID(5) = 分类图标选择页.图标5
        分类图标ID(6) = 分类图标选择页.图标6
        分类图标ID(7) = 分类图标选择页.图标7
        分类图标ID(8) = 分类图标选择页.图标8
        分类图标ID(9) = 分类图标选择页.图标9
        分类图标ID(10) = 分类图标选择页.图标10
        分类图标ID(11) = 分类图标选择页.图标11
        分类图标ID(12) = 分类图标选择页.图标12
        分类图标ID(13) = 分类图标选择页.图标13
        分类图标ID(14) = 分类图标选择页.图标14
        分类图标ID(15) = 分类图标选择页.图标15
        分类图标ID(16) = 分类图标选择页.图标16
        分类图标ID(17) = 分类图标选择页.图标17
        分类图标ID(18) = 分类图标选择页.图标18
        分类图标ID(19) = 分类图标选择页.图标19
        分类图标ID(20) = 分类图标选择页.图标20
        分类图标ID(21) = 分类图标选择页.图标21
        分类图标ID(22) = 分类图标选择页.图标22
        分类图标ID(23) = 分类图标选择页.图标23
        分类图标ID(24) = 分类图标选择页.图标24

    End Sub


    '###############################################################################################################################

    '   INI读取函数
    Public Function 读取INI(ByVal 项节 As String, ByVal 键 As String, _
      ByVal 值 As String, ByVal 文件路径 As String) As String

        Dim S As String = ""

        ' LSet pads the empty string to 256 spaces, giving the API a fixed buffer whose size
        ' Len(S) then reports.
        S = LSet(S, 256)  ' LSet 字符串定长
        ' The third argument is the text returned when the section or key is absent.
        GetPrivateProfileString(项节, 键, 值, S, Len(S), 文件路径) ' INI 读取

        ' Keeps only the text before the first Chr(0). If "abc" is written into the buffer, InStr
        ' finds Chr(0) at position 4 and Left returns 3 characters.
        Return (Left(S, InStr(S, Chr(0)) - 1))
    End Function


    '   INI写入函数
    Public Function 写入INI(ByVal 项节 As String, ByVal 键 As String, _
                              ByVal 值 As String, ByVal 文件路径 As String) As Integer


        ' Returns the API's integer result unchanged.
        Return WritePrivateProfileString(项节, 键, 值, 文件路径)


    End Function

    ''' <summary>
    ''' Reads a picture from a copy of the file in memory, so the file isn't held open while the
    ''' picture is shown.
    ''' </summary>
    Public Function 读取图片(ByVal 文件路径 As String) As Image
        ' The MemoryStream is left open because Image.FromStream needs its stream for as long as
        ' the image is used. A missing file makes ReadAllBytes throw.
        Return Image.FromStream(New System.IO.MemoryStream(System.IO.File.ReadAllBytes(文件路径)))
    End Function
End Module
