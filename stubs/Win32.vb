' Stand-in for the Windows API that 公共模块 declared: kernel32's GetPrivateProfileStringA and
' WritePrivateProfileStringA, and user32's SendMessageA and ReleaseCapture. No Windows DLL exists
' on this machine, so the program compiles these in under the same names and argument order.
Imports System.IO

Module Win32

    ''' <summary>
    ''' Reads a key of an INI file. Section and key match without regard to case; when the file,
    ''' section or key is absent the default is returned. The text is cut at nSize - 1 characters
    ''' and ended by Chr(0), and its length is returned.
    ''' </summary>
    Public Function GetPrivateProfileString(ByVal lpApplicationName As String,
      ByVal lpKeyName As String, ByVal lpDefault As String,
      ByRef lpReturnedString As String, ByVal nSize As Int32,
      ByVal lpFileName As String) As Int32

        Dim 值 As String = lpDefault
        Dim 行 As List(Of String) = 读取行(lpFileName)
        Dim 节行, 键行, 节尾 As Integer
        定位(行, lpApplicationName, lpKeyName, 节行, 键行, 节尾)
        If 键行 >= 0 Then 值 = Mid(行(键行), InStr(行(键行), "=") + 1).Trim()

        值 = Left(值, nSize - 1)
        lpReturnedString = 值 & Chr(0)
        Return Len(值)
    End Function

    ''' <summary>
    ''' Writes a key of an INI file, creating the file, the section or the key as needed and
    ''' keeping every other line. Returns nonzero on success and zero on failure.
    ''' </summary>
    Public Function WritePrivateProfileString(ByVal lpApplicationName As String,
      ByVal lpKeyName As String, ByVal lpString As String,
      ByVal lpFileName As String) As Int32

        Try
            Dim 行 As List(Of String) = 读取行(lpFileName)
            Dim 节行, 键行, 节尾 As Integer
            定位(行, lpApplicationName, lpKeyName, 节行, 键行, 节尾)
            Dim 新行 As String = lpKeyName & "=" & lpString
            If 键行 >= 0 Then
                行(键行) = 新行
            ElseIf 节行 >= 0 Then
                行.Insert(节尾, 新行)
            Else
                行.Add("[" & lpApplicationName & "]")
                行.Add(新行)
            End If
            File.WriteAllLines(lpFileName, 行)
            Return 1
        Catch ex As Exception
            Return 0
        End Try
    End Function

    Private Function 读取行(ByVal 文件 As String) As List(Of String)
        If File.Exists(文件) Then Return New List(Of String)(File.ReadAllLines(文件))
        Return New List(Of String)
    End Function

    ''' <summary>
    ''' Finds the section's header line, the key's line and the line after the section's last
    ''' entry; -1 where the section or key is absent.
    ''' </summary>
    Private Sub 定位(ByVal 行 As List(Of String), ByVal 节 As String, ByVal 键 As String,
                     ByRef 节行 As Integer, ByRef 键行 As Integer, ByRef 节尾 As Integer)
        节行 = -1
        键行 = -1
        节尾 = -1
        Dim 在节内 As Boolean = False
        For i As Integer = 0 To 行.Count - 1
            Dim t As String = 行(i).Trim()
            If t.StartsWith("[") AndAlso t.EndsWith("]") Then
                If 在节内 Then Exit For
                在节内 = String.Equals(t.Substring(1, t.Length - 2).Trim(), 节, StringComparison.OrdinalIgnoreCase)
                If 在节内 Then 节行 = i : 节尾 = i + 1
            ElseIf 在节内 AndAlso t <> "" Then
                节尾 = i + 1
                If InStr(t, "=") > 0 AndAlso String.Equals(Left(t, InStr(t, "=") - 1).Trim(), 键, StringComparison.OrdinalIgnoreCase) Then 键行 = i
            End If
        Next
    End Sub

    ''' <summary>
    ''' Windows' own mouse capture is taken over by the move loop below, so there is nothing to
    ''' release here.
    ''' </summary>
    Public Function 移动窗体ReleaseCapture() As Boolean
        Return True
    End Function

    ''' <summary>
    ''' Only the window move (WM_SYSCOMMAND with SC_MOVE) is served: like Windows' move loop, the
    ''' window follows the mouse while the left button is held.
    ''' </summary>
    Public Function 移动窗体SendMessage(ByVal hwnd As IntPtr, ByVal wMsg As Integer, ByVal wParam As Integer, ByVal lParam As Integer) As Boolean
        Dim 窗体 As Control = Control.FromHandle(hwnd)
        If 窗体 Is Nothing OrElse wMsg <> WM_SYSCOMMAND OrElse (wParam And &HFFF0) <> SC_MOVE Then Return False

        Dim 起点 As Point = Control.MousePosition
        Dim 原位置 As Point = 窗体.Location
        Do While (Control.MouseButtons And MouseButtons.Left) = MouseButtons.Left
            Application.DoEvents()
            窗体.Location = 原位置 + CType(Control.MousePosition - CType(起点, Size), Size)
            Threading.Thread.Sleep(10)
        Loop
        Return True
    End Function
End Module
