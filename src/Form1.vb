' Main application window: it keeps database connection strings, message text and list scrolling
' and sorting state in fields, declares user32 and kernel32 functions for window placement,
' cursor, timing and dialog focus, and closes itself from its exit menu item.
Namespace ZenvaRel
Public Class Form1
    Dim stateObject As Object
    Dim stateFlag As Boolean
    Dim stateText As String
    ''' <summary>
    ''' Public, so other code holding this form can read or set the connection strings; like every
    ''' String field here, each is Nothing until assigned.
    ''' </summary>
    Public sqlconn As String
    Public nextmsg As String
    Public premsg As String
    Public visicmdpath As String
    Public sqlconn2 As String
    Public sqlconn3 As String
    Public sqlconnweb As String                     '抓取WEB数据表存放位置

    '抓取数据用的变量
    Dim forex_cur1 As String
    Dim forex_cur2 As String
    Dim forex_buy As String
    Dim forex_sell As String
    Dim forex_open As String
    Dim forex_high As String
    Dim forex_low As String
    '列表向下滚动用的变量
    Dim checkd As Boolean
    Dim checklpart1 As Boolean
    Dim qkikind As Integer
    Dim browindex As Integer
    Dim ginx1 As Integer
    Dim ginx2 As Integer
    Dim ginx3 As Integer
    Dim bscrollnum As Integer
    Dim yjlval As String
    Dim sortcontrol As Boolean
    Dim rowwidth As Integer
    Dim startrecn As Integer
    Dim startrecn2 As Integer

    ''' <summary>
    ''' The A alias passes both strings as ANSI, and the call returns 0 when no window matches.
    ''' </summary>
    Public Declare Function FindWindow Lib "user32" Alias "FindWindowA" _
   (ByVal lpClassName As String, ByVal lpWindowName As String) As Integer
    ''' <summary>
    ''' Because lParam is a String, it is sent as a pointer to ANSI text, so this signature fits
    ''' only messages whose lParam is a text pointer.
    ''' </summary>
    Private Declare Function SendMessage Lib "user32" Alias "SendMessageA" _
   (ByVal hWnd As Integer, ByVal wMsg As Integer, _
   ByVal wParam As Integer, ByVal lParam As String) As Integer
    Public Const HWND_TOP = 0&
    ''' <summary>
    ''' SWP_NOSIZE makes SetWindowPos ignore cx and cy, and SWP_NOZORDER makes it ignore
    ''' hWndInsertAfter, so passing SWP_NOSIZE Or SWP_NOZORDER (value 5) only moves the window.
    ''' </summary>
    Public Const SWP_NOSIZE = &H1&
    Public Const SWP_NOZORDER = &H4&
    ''' <summary>
    ''' WM_USER (1024) is the first value of the range reserved for private window messages.
    ''' </summary>
    Public Const WM_USER = &H400
    Public Const END_H10 = 16
    Public Declare Function SetWindowPos Lib "user32" _
    (ByVal hWnd As IntPtr, _
     ByVal hWndInsertAfter As IntPtr, _
     ByVal x As Integer, _
     ByVal y As Integer, _
     ByVal cx As Integer, _
     ByVal cy As Integer, _
     ByVal wFlags As Integer) _
    As Integer
    '鼠标
    Declare Function GetCursorPos Lib "user32" _
   (ByRef lpPoint As System.Drawing.Point) _
   As Integer
    Declare Function SetCursorPos Lib "user32" _
   (ByVal X As Integer, _
   ByVal Y As Integer) _
   As Integer
    ''' <summary>
    ''' The point is changed in place from client coordinates of hWnd to screen coordinates, which
    ''' is the form SetCursorPos expects.
    ''' </summary>
    Declare Function ClientToScreen Lib "user32" _
   (ByVal hWnd As IntPtr, _
   ByRef lpPoint As System.Drawing.Point) _
   As Integer
    '时间
    Declare Function GetTickCount Lib "kernel32" () As Integer

    '对话框
    Declare Function GetLastActivePopup Lib "user32" _
   (ByVal hwndOwnder As IntPtr) _
   As IntPtr
    Declare Function GetActiveWindow Lib "user32" () As IntPtr

    '控件
    Declare Function GetDlgCtrlID Lib "user32" _
  (ByVal hWnd As IntPtr) As Integer
    Declare Function GetFocus Lib "user32" () As IntPtr

    Declare Function GetNextDlgGroupItem Lib "user32" _
   (ByVal hDlg As IntPtr, _
   ByVal hCtl As IntPtr, _
   ByVal bPrevious As Integer) _
   As IntPtr
    Declare Function GetNextDlgTabItem Lib "user32" _
    (ByVal hDlg As IntPtr, _
    ByVal hCtl As IntPtr, _
    ByVal bPrevious As Integer) _
    As IntPtr

    ''' <summary>
    ''' Me.Close raises FormClosing first, so a handler there can still cancel the close.
    ''' </summary>
    Private Sub 退出系统ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 退出系统ToolStripMenuItem.Click
        Me.Close()
    End Sub

End Class
End Namespace
