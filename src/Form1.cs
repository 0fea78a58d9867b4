/*
 * Declares the main window of a Windows Forms program. It holds designer-style control fields
 * (timers, browsers, grids, text boxes, menu items, status labels), a block of string, flag and
 * counter fields, and Win32 entry points from user32 and kernel32. Those entry points find
 * windows, send messages, move windows, read and place the mouse cursor, and query focus and
 * dialog navigation. The cursor calls all work in screen coordinates, so a point measured inside a
 * control has to go through ClientToScreen before it can be handed to SetCursorPos.
 */
using System;
using System.ComponentModel;
using System.Data.SqlClient;
using System.Drawing;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;
using System.Threading;
using System.Windows.Forms;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.ApplicationServices;
using Microsoft.VisualBasic.CompilerServices;

namespace ZenvaRel
{
    /// <summary>
    /// Marks the class as designer-generated, so the control fields below follow the Windows Forms
    /// designer layout rather than hand-written construction.
    /// </summary>
    [DesignerGenerated]
    public class Form1 : Form
    {
        /// <summary>
        /// Container for non-visual components such as the timers; disposing it disposes everything
        /// added to it, which is the usual designer cleanup path.
        /// </summary>
        private IContainer components;

        /// <summary>
        /// Each control field carries AccessedThroughProperty, which ties the private backing field
        /// to a property of the given name; code is expected to reach the control through that
        /// property rather than the field.
        /// </summary>
        [AccessedThroughProperty("StatusStrip1")]
        private StatusStrip _StatusStrip1;

        [AccessedThroughProperty("Panel1")]
        private Panel _Panel1;

        [AccessedThroughProperty("Panel2")]
        private Panel _Panel2;

        [AccessedThroughProperty("Button1")]
        private Button _Button1;

        [AccessedThroughProperty("SplitContainer1")]
        private SplitContainer _SplitContainer1;

        [AccessedThroughProperty("WebBrowser1")]
        private WebBrowser _WebBrowser1;

        [AccessedThroughProperty("WebBrowser2")]
        private WebBrowser _WebBrowser2;

        [AccessedThroughProperty("TextBox1")]
        private TextBox _TextBox1;

        [AccessedThroughProperty("Label1")]
        private Label _Label1;

        [AccessedThroughProperty("TextBox2")]
        private TextBox _TextBox2;

        [AccessedThroughProperty("Label2")]
        private Label _Label2;

        [AccessedThroughProperty("Label3")]
        private Label _Label3;

        /// <summary>
        /// Qualified in full because both System.Threading and System.Windows.Forms are imported
        /// and each defines a Timer, so a bare Timer would not compile. The Windows Forms timer
        /// raises Tick on the UI thread, so its handlers may touch controls directly.
        /// </summary>
        [AccessedThroughProperty("Timer1")]
        private System.Windows.Forms.Timer _Timer1;

        [AccessedThroughProperty("RichTextBox1")]
        private RichTextBox _RichTextBox1;

        [AccessedThroughProperty("RichTextBox3")]
        private RichTextBox _RichTextBox3;

        [AccessedThroughProperty("RichTextBox2")]
        private RichTextBox _RichTextBox2;

        [AccessedThroughProperty("DataGridView1")]
        private DataGridView _DataGridView1;

        [AccessedThroughProperty("Timer2")]
        private System.Windows.Forms.Timer _Timer2;

        [AccessedThroughProperty("DataGridView3")]
        private DataGridView _DataGridView3;

        [AccessedThroughProperty("DataGridView2")]
        private DataGridView _DataGridView2;

        [AccessedThroughProperty("MenuStrip1")]
        private MenuStrip _MenuStrip1;

        /// <summary>
        /// The attribute refers to its property by string, so the name must match the property
        /// exactly, non-ASCII characters included; renaming one without the other breaks the link.
        /// </summary>
        [AccessedThroughProperty("功能菜单ToolStripMenuItem")]
        private ToolStripMenuItem _功能菜单ToolStripMenuItem;

        [AccessedThroughProperty("配置数据库参数ToolStripMenuItem")]
        private ToolStripMenuItem _配置数据库参数ToolStripMenuItem;

        [AccessedThroughProperty("ToolStripSeparator1")]
        private ToolStripSeparator _ToolStripSeparator1;

        [AccessedThroughProperty("开始抓取ToolStripMenuItem")]
        private ToolStripMenuItem _开始抓取ToolStripMenuItem;

        [AccessedThroughProperty("停止抓取ToolStripMenuItem")]
        private ToolStripMenuItem _停止抓取ToolStripMenuItem;

        [AccessedThroughProperty("ToolStripSeparator2")]
        private ToolStripSeparator _ToolStripSeparator2;

        [AccessedThroughProperty("退出系统ToolStripMenuItem")]
        private ToolStripMenuItem _退出系统ToolStripMenuItem;

        [AccessedThroughProperty("ToolStripSeparator3")]
        private ToolStripSeparator _ToolStripSeparator3;

        [AccessedThroughProperty("修改登录密码ToolStripMenuItem")]
        private ToolStripMenuItem _修改登录密码ToolStripMenuItem;

        [AccessedThroughProperty("Label4")]
        private Label _Label4;

        [AccessedThroughProperty("Timer3")]
        private System.Windows.Forms.Timer _Timer3;

        [AccessedThroughProperty("自动登录网站ToolStripMenuItem")]
        private ToolStripMenuItem _自动登录网站ToolStripMenuItem;

        [AccessedThroughProperty("ToolStripSeparator4")]
        private ToolStripSeparator _ToolStripSeparator4;

        [AccessedThroughProperty("SplitContainer2")]
        private SplitContainer _SplitContainer2;

        [AccessedThroughProperty("WebBrowser3")]
        private WebBrowser _WebBrowser3;

        [AccessedThroughProperty("报表查询ToolStripMenuItem")]
        private ToolStripMenuItem _报表查询ToolStripMenuItem;

        [AccessedThroughProperty("明细查询ToolStripMenuItem")]
        private ToolStripMenuItem _明细查询ToolStripMenuItem;

        [AccessedThroughProperty("ToolStripSeparator5")]
        private ToolStripSeparator _ToolStripSeparator5;

        [AccessedThroughProperty("汇总查询ToolStripMenuItem")]
        private ToolStripMenuItem _汇总查询ToolStripMenuItem;

        [AccessedThroughProperty("SplitContainer3")]
        private SplitContainer _SplitContainer3;

        [AccessedThroughProperty("GroupBox1")]
        private GroupBox _GroupBox1;

        [AccessedThroughProperty("GroupBox2")]
        private GroupBox _GroupBox2;

        [AccessedThroughProperty("Panel3")]
        private Panel _Panel3;

        [AccessedThroughProperty("Label5")]
        private Label _Label5;

        [AccessedThroughProperty("Button2")]
        private Button _Button2;

        [AccessedThroughProperty("DateTimePicker2")]
        private DateTimePicker _DateTimePicker2;

        [AccessedThroughProperty("DateTimePicker1")]
        private DateTimePicker _DateTimePicker1;

        [AccessedThroughProperty("ToolStripStatusLabel1")]
        private ToolStripStatusLabel _ToolStripStatusLabel1;

        [AccessedThroughProperty("ToolStripStatusLabel2")]
        private ToolStripStatusLabel _ToolStripStatusLabel2;

        [AccessedThroughProperty("ToolStripStatusLabel3")]
        private ToolStripStatusLabel _ToolStripStatusLabel3;

        [AccessedThroughProperty("ToolStripStatusLabel4")]
        private ToolStripStatusLabel _ToolStripStatusLabel4;

        [AccessedThroughProperty("Timer4")]
        private System.Windows.Forms.Timer _Timer4;

        [AccessedThroughProperty("DataGridView5")]
        private DataGridView _DataGridView5;

        [AccessedThroughProperty("Label6")]
        private Label _Label6;

        [AccessedThroughProperty("Label7")]
        private Label _Label7;

        [AccessedThroughProperty("DataGridView4")]
        private DataGridView _DataGridView4;

        [AccessedThroughProperty("ToolStripStatusLabel5")]
        private ToolStripStatusLabel _ToolStripStatusLabel5;

        [AccessedThroughProperty("ToolStripStatusLabel7")]
        private ToolStripStatusLabel _ToolStripStatusLabel7;

        [AccessedThroughProperty("ToolStripStatusLabel6")]
        private ToolStripStatusLabel _ToolStripStatusLabel6;

        [AccessedThroughProperty("Button3")]
        private Button _Button3;

        [AccessedThroughProperty("Label9")]
        private Label _Label9;

        [AccessedThroughProperty("Label8")]
        private Label _Label8;

        [AccessedThroughProperty("TextBox4")]
        private TextBox _TextBox4;

        [AccessedThroughProperty("TextBox3")]
        private TextBox _TextBox3;

        [AccessedThroughProperty("RichTextBox4")]
        private RichTextBox _RichTextBox4;

        [AccessedThroughProperty("Label10")]
        private Label _Label10;

        [AccessedThroughProperty("DataGridView6")]
        private DataGridView _DataGridView6;

        [AccessedThroughProperty("SplitContainer4")]
        private SplitContainer _SplitContainer4;

        [AccessedThroughProperty("DataGridView7")]
        private DataGridView _DataGridView7;

        [AccessedThroughProperty("Label12")]
        private Label _Label12;

        [AccessedThroughProperty("Label11")]
        private Label _Label11;

        [AccessedThroughProperty("ToolStripSeparator6")]
        private ToolStripSeparator _ToolStripSeparator6;

        [AccessedThroughProperty("查询关闭ToolStripMenuItem")]
        private ToolStripMenuItem _查询关闭ToolStripMenuItem;

        [AccessedThroughProperty("Label13")]
        private Label _Label13;

        [AccessedThroughProperty("Label14")]
        private Label _Label14;

        private object _state;
        private bool _flag;
        private string _text;
        /// <summary>
        /// These string fields are public, so any code holding a reference to the form can read or
        /// overwrite them; nothing here guards them against concurrent access from other threads.
        /// </summary>
        public string sqlconn;
        public string nextmsg;
        public string premsg;
        public string visicmdpath;
        public string sqlconn2;
        public string sqlconn3;
        public string sqlconnweb;
        /// <summary>
        /// Private string fields whose values are held as text rather than numbers, so any
        /// arithmetic on them needs an explicit parse.
        /// </summary>
        private string forex_cur1;
        private string forex_cur2;
        private string forex_buy;
        private string forex_sell;
        private string forex_open;
        private string forex_high;
        private string forex_low;
        /// <summary>
        /// Private boolean flags; both start as false because no initializer is given.
        /// </summary>
        private bool checkd;
        private bool checklpart1;
        /// <summary>
        /// Integer counters and indexes; all start at 0 because no initializer is given.
        /// </summary>
        private int qkikind;
        private int browindex;
        private int ginx1;
        private int ginx2;
        private int ginx3;
        private int bscrollnum;
        private string yjlval;
        private bool sortcontrol;
        private int rowwidth;
        private int startrecn;
        private int startrecn2;

        /// <summary>
        /// Flag values for SetWindowPos, which combine by bitwise OR: SWP_NOSIZE | SWP_NOZORDER = 1
        /// | 4 = 5 moves a window while keeping its size and stacking order. They are declared long
        /// while the wFlags parameter is int, so they need a cast when passed.
        /// </summary>
        public const long SWP_NOSIZE = 1L;
        public const long SWP_NOZORDER = 4L;
        /// <summary>
        /// As an insert-after handle, zero places the window at the top of the Z order; it must be
        /// turned into an IntPtr before it matches the SetWindowPos signature.
        /// </summary>
        public const long HWND_TOP = 0L;
        /// <summary>
        /// WM_USER, 1024 (0x400), is the first message number reserved for private window messages,
        /// so custom messages are formed as WM_USER plus an offset.
        /// </summary>
        public const int WM_USER = 1024;
        public const int END_H10 = 16;

        /// <summary>
        /// Calls the ANSI variant. VBByRefStr passes each string by reference as a writable ANSI
        /// buffer and copies any change back to the managed string. Per Win32, the result is zero
        /// when no top-level window matches.
        /// </summary>
        [DllImport("user32", EntryPoint = "FindWindowA", ExactSpelling = true, CharSet = CharSet.Ansi, SetLastError = true)]
        public static extern int FindWindow([MarshalAs(UnmanagedType.VBByRefStr)] ref string lpClassName, [MarshalAs(UnmanagedType.VBByRefStr)] ref string lpWindowName);

        /// <summary>
        /// ANSI SendMessage with the lParam string marshaled as a by-reference buffer, so a target
        /// that writes into lParam changes the caller's string. The call blocks until the receiving
        /// window has processed the message.
        /// </summary>
        [DllImport("user32", EntryPoint = "SendMessageA", ExactSpelling = true, CharSet = CharSet.Ansi, SetLastError = true)]
        private static extern int SendMessage(int hwnd, int wMsg, int wParam, [MarshalAs(UnmanagedType.VBByRefStr)] ref string lParam);

        /// <summary>
        /// Positions a window in screen coordinates; when SWP_NOSIZE is in wFlags, cx and cy are
        /// ignored, and with SWP_NOZORDER hWndInsertAfter is ignored.
        /// </summary>
        [DllImport("user32", EntryPoint = "SetWindowPos", ExactSpelling = true, CharSet = CharSet.Ansi, SetLastError = true)]
        public static extern int SetWindowPos(IntPtr hwnd, IntPtr hWndInsertAfter, int x, int y, int cx, int cy, int wFlags);

        /// <summary>
        /// Fills the Point with the cursor position in screen coordinates; System.Drawing.Point is
        /// two ints, matching the Win32 POINT layout.
        /// </summary>
        [DllImport("user32", EntryPoint = "GetCursorPos", ExactSpelling = true, CharSet = CharSet.Ansi, SetLastError = true)]
        public static extern int GetCursorPos(ref Point lpPoint);

        [DllImport("user32", EntryPoint = "SetCursorPos", ExactSpelling = true, CharSet = CharSet.Ansi, SetLastError = true)]
        public static extern int SetCursorPos(int X, int Y);

        /// <summary>
        /// Converts a point relative to a window's client area into screen coordinates in place,
        /// e.g. (10, 20) in a client area whose origin sits at (300, 200) on screen becomes (310,
        /// 220).
        /// </summary>
        [DllImport("user32", EntryPoint = "ClientToScreen", ExactSpelling = true, CharSet = CharSet.Ansi, SetLastError = true)]
        public static extern int ClientToScreen(IntPtr hwnd, ref Point lpPoint);

        /// <summary>
        /// Returns milliseconds since system start. Read as a signed int, the value turns negative
        /// after about 24.9 days of uptime and wraps after about 49.7 days.
        /// </summary>
        [DllImport("kernel32", EntryPoint = "GetTickCount", ExactSpelling = true, CharSet = CharSet.Ansi, SetLastError = true)]
        public static extern int GetTickCount();

        /// <summary>
        /// Returns the popup owned by the given window that was most recently active, or the window
        /// itself when it owns none.
        /// </summary>
        [DllImport("user32", EntryPoint = "GetLastActivePopup", ExactSpelling = true, CharSet = CharSet.Ansi, SetLastError = true)]
        public static extern IntPtr GetLastActivePopup(IntPtr hwndOwnder);

        /// <summary>
        /// Returns the active window only if it belongs to the calling thread's message queue;
        /// otherwise the result is IntPtr.Zero.
        /// </summary>
        [DllImport("user32", EntryPoint = "GetActiveWindow", ExactSpelling = true, CharSet = CharSet.Ansi, SetLastError = true)]
        public static extern IntPtr GetActiveWindow();

        /// <summary>
        /// Returns the control identifier of a child window; a top-level window has no such
        /// identifier.
        /// </summary>
        [DllImport("user32", EntryPoint = "GetDlgCtrlID", ExactSpelling = true, CharSet = CharSet.Ansi, SetLastError = true)]
        public static extern int GetDlgCtrlID(IntPtr hwnd);

        /// <summary>
        /// Gives the window with keyboard focus only when it is attached to the calling thread's
        /// message queue, else IntPtr.Zero.
        /// </summary>
        [DllImport("user32", EntryPoint = "GetFocus", ExactSpelling = true, CharSet = CharSet.Ansi, SetLastError = true)]
        public static extern IntPtr GetFocus();

        /// <summary>
        /// With bPrevious nonzero, the search runs backward through the group that contains hCtl;
        /// with zero it runs forward.
        /// </summary>
        [DllImport("user32", EntryPoint = "GetNextDlgGroupItem", ExactSpelling = true, CharSet = CharSet.Ansi, SetLastError = true)]
        public static extern IntPtr GetNextDlgGroupItem(IntPtr hDlg, IntPtr hCtl, int bPrevious);

        /// <summary>
        /// Like the group search but walks controls that have the tab-stop style, again backward
        /// when bPrevious is nonzero.
        /// </summary>
        [DllImport("user32", EntryPoint = "GetNextDlgTabItem", ExactSpelling = true, CharSet = CharSet.Ansi, SetLastError = true)]
        public static extern IntPtr GetNextDlgTabItem(IntPtr hDlg, IntPtr hCtl, int bPrevious);
    }
}
