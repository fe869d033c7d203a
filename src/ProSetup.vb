' Declares a Windows Forms window: its controls as WithEvents fields, a Dispose override that
' releases the designer's component container, and public counters, colour slots and strings
' exposed on the form instance. It also binds several user32 functions through both Declare and
' DllImport. These read the asynchronous state of a key, walk the top-level windows from the
' desktop and read their titles, and register or release system-wide hotkeys, with the modifier
' and message constants they use. The constructor only runs InitializeComponent, so every control
' field is Nothing until that call returns. The class is Partial, so these members merge with the
' form's other partial declarations into one type.
Option Explicit On
Imports Microsoft.Win32
Imports System.Math
Imports System.Net.Dns
Imports System.Net.Sockets
Imports System.Threading
Imports System.Runtime.InteropServices

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ProSetup
    Inherits System.Windows.Forms.Form

    'Form 覆寫 Dispose 以清除元件清單。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes the base Dispose run even if disposing the container throws, so
        ' the window handle is still released.
        Try
            ' When disposing is False the call comes from finalization, and managed objects such
            ' as the container must not be touched. The container can also be Nothing when no
            ' component needed one.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Runs on both the True and the False path.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    '為 Windows Form 設計工具的必要項
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses bind to these controls. Assigning a different control to one
    ''' of these fields moves its handlers from the old control to the new one.
    ''' </summary>
    Friend WithEvents Label101 As System.Windows.Forms.Label
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents Button31 As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents ListBox3 As System.Windows.Forms.ListBox
    Friend WithEvents ComboBox101 As System.Windows.Forms.ComboBox
    Friend WithEvents ListBox4 As System.Windows.Forms.ListBox
    Friend WithEvents Button22 As System.Windows.Forms.Button
    Friend WithEvents Button21 As System.Windows.Forms.Button
    Friend WithEvents Button23 As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Button32 As System.Windows.Forms.Button
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox33 As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents TextBox32 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox31 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox104 As System.Windows.Forms.ComboBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents RadioButton11 As System.Windows.Forms.RadioButton
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents TextBox61 As System.Windows.Forms.TextBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Button33 As System.Windows.Forms.Button
    Friend WithEvents Button35 As System.Windows.Forms.Button
    Friend WithEvents TextBox19 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox20 As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents TextBox22 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox23 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox11 As System.Windows.Forms.CheckBox
    Friend WithEvents RadioButton21 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton22 As System.Windows.Forms.RadioButton
    Friend WithEvents Button34 As System.Windows.Forms.Button
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    ''' <summary>
    ''' A Windows Forms timer raises Tick on the UI thread, so its handlers can read and change
    ''' these controls without Invoke.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents TextBox21 As System.Windows.Forms.TextBox
    Friend WithEvents ListBox301 As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label102 As System.Windows.Forms.Label
    Friend WithEvents ListBox401 As System.Windows.Forms.ListBox
    Friend WithEvents Label103 As System.Windows.Forms.Label
    Friend WithEvents ListBox105 As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label104 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Button55 As System.Windows.Forms.Button
    Friend WithEvents TextBox53 As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents TextBox52 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox51 As System.Windows.Forms.TextBox
    Friend WithEvents Button45 As System.Windows.Forms.Button
    Friend WithEvents TextBox43 As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents TextBox42 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox41 As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents CheckBox51 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox41 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox31 As System.Windows.Forms.CheckBox
    Friend WithEvents ListBox402 As System.Windows.Forms.ListBox
    Friend WithEvents Button24 As System.Windows.Forms.Button
    Friend WithEvents TextBox24 As System.Windows.Forms.TextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label105 As System.Windows.Forms.Label
    Friend WithEvents ComboBox105 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox106 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox301 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents ComboBox102 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox103 As System.Windows.Forms.ComboBox
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Label111 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox402 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox401 As System.Windows.Forms.ComboBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents TextBox25 As System.Windows.Forms.TextBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents CheckBox61 As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBox202 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox201 As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' One ToolTip component serves any number of controls, with a separate text set per control.
    ''' </summary>
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents RadioButton12 As System.Windows.Forms.RadioButton
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents RadioButton13 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton14 As System.Windows.Forms.RadioButton
    Friend WithEvents Label112 As System.Windows.Forms.Label
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents ComboBox403 As System.Windows.Forms.ComboBox
    Friend WithEvents Button14 As System.Windows.Forms.Button
    ''' <summary>
    ''' Like Timer1, these tick on the UI thread, and a long Tick handler delays the others and the
    ''' form's input.
    ''' </summary>
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents Timer3 As System.Windows.Forms.Timer

    ''' <summary>
    ''' VB.NET applies the trailing As Integer to every name in the list, so all fifteen are Integer
    ''' and start at 0.
    ''' </summary>
    Public ct1, ct2, ct3, ct4, ct5, ct6, ct7, ct8, ct9, ct10, ct11, ct12, ct13, ct14, ctm As Integer  '設定的確認次數
    ''' <summary>
    ''' All fourteen are Object and start as Nothing, so any value can be stored in them. Because
    ''' Option Strict is not set here, reading them is late-bound and needs a conversion before a
    ''' typed comparison.
    ''' </summary>
    Public mcolor1, mcolor2, mcolor3, mcolor4, mcolor5, mcolor6, mcolor7, mcolor8, mcolor9, mcolor10, mcolor11, mcolor12, mcolor13, mcolor14 As Object '設定的確認終點
    ''' <summary>
    ''' Long gives a 64-bit range, so arithmetic on it does not overflow at the Int32 limit.
    ''' </summary>
    Private tim As Long '時間
    ''' <summary>
    ''' Stays Nothing until code assigns it, so path operations on it must come after that
    ''' assignment.
    ''' </summary>
    Public CfgPath As String

    ''' <summary>
    ''' The key is down when the most significant bit of the low 16 bits of the result is set.
    ''' Callers therefore test that bit rather than compare the result with 1.
    ''' </summary>
    Private Declare Function GetAsyncKeyState Lib "user32" (ByVal vKey As Integer) As Integer
    ''' <summary>
    ''' Used with GW_CHILD, this handle is the starting point for reaching the first top-level
    ''' window.
    ''' </summary>
    Private Declare Function GetDesktopWindow Lib "user32" () As Integer
    Private Declare Function GetForegroundWindow Lib "user32" () As Integer
    ''' <summary>
    ''' GetWindow(GetDesktopWindow(), GW_CHILD) returns the topmost top-level window. Repeated calls
    ''' with GW_HWNDNEXT then step through its siblings in Z order until the result is 0.
    ''' </summary>
    Private Declare Function GetWindow Lib "user32" (ByVal hwnd As Integer, ByVal wCmd As Integer) As Integer
    ''' <summary>
    ''' The caller passes a string already padded to at least cch characters. The function copies
    ''' the ANSI title into it and returns the number of characters written, or 0 for an untitled
    ''' window.
    ''' </summary>
    Private Declare Function GetWindowText Lib "user32" Alias "GetWindowTextA" (ByVal hwnd As Integer, ByVal lpString As String, ByVal cch As Integer) As Integer
    ''' <summary>
    ''' A class-level Dim is Private. It starts as the text "0" rather than Nothing, so comparison
    ''' or concatenation works before any assignment.
    ''' </summary>
    Dim cTempClicksId As String = "0"
    Public FirstMBid As String
    ''' <summary>
    ''' These are the wCmd values for GetWindow: 5 asks for the first child and 2 for the next
    ''' window in Z order.
    ''' </summary>
    Const GW_CHILD As Integer = 5, GW_HWNDNEXT As Integer = 2

    Public NetClick As String '網路包祣繳擊同步
    Public NetMB As String '網路包祣RYN同步

    ''' <summary>
    ''' Integer, so it starts at 0 until assigned.
    ''' </summary>
    Public ListOrder As Integer '設定檔同步讀取是用

    ''' <summary>
    ''' Registers a hotkey for hwnd. While it is held, Windows posts WM_HOTKEY to that window with
    ''' wParam equal to id. Returns nonzero on success and zero if another registration already owns
    ''' the combination.
    ''' </summary>
    <DllImport("User32.dll", EntryPoint:="RegisterHotKey")> _
    Public Shared Function RegisterHotKey(ByVal hwnd As IntPtr, ByVal id As Integer, ByVal fsModifiers As Integer, ByVal vk As Integer) As Integer       '御码快捷
    End Function
    ''' <summary>
    ''' Releases only the registration matching both the hwnd and the id passed to RegisterHotKey.
    ''' Until it is called the combination stays claimed.
    ''' </summary>
    <DllImport("User32.dll", EntryPoint:="UnregisterHotKey")> _
    Public Shared Function UnregisterHotKey(ByVal hwnd As IntPtr, ByVal id As Integer) As Integer                              '御码快捷
    End Function
    ''' <summary>
    ''' The modifier flags are single bits combined with Or. For example, MOD_CONTROL Or MOD_ALT
    ''' gives &amp;H3 for Ctrl+Alt.
    ''' </summary>
    Public Const MOD_ALT As Integer = &H1       'ALT                            '御码快捷
    ''' <summary>
    ''' A window procedure compares the message number with this value to recognise a hotkey press.
    ''' </summary>
    Public Const WM_HOTKEY As Integer = &H312   'WM_HOTKEY                      '御码快捷
    Public Const MOD_CONTROL As Integer = &H2   'CTRL                           '御码快捷
    ''' <summary>
    ''' With all three modifiers set, MOD_ALT Or MOD_CONTROL Or MOD_SHIFT gives &amp;H7.
    ''' </summary>
    Public Const MOD_SHIFT As Integer = &H4     'SHIFT                          '御码快捷

    ''' <summary>
    ''' InitializeComponent must run before any control field is read, because the controls are
    ''' created there.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
