' Partial half of the main form: it declares the Win32 global-hotkey imports and modifier flags,
' builds the form's controls in the constructor, and releases the designer component container on
' disposal.
Imports NORNENIA.Language
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class NewMain
    Inherits System.Windows.Forms.Form

#Region "局部变量声明"
    ''' <summary>
    ''' Modifier flags are combined with Or into the fsModifiers argument; for example, MOD_ALT Or
    ''' MOD_CONTROL gives &amp;H3, which requires Ctrl+Alt.
    ''' </summary>
    Public Const MOD_ALT As Integer = &H1
    ''' <summary>
    ''' Windows posts this message to the registering window when its hotkey fires, with the
    ''' registration id in wParam.
    ''' </summary>
    Public Const WM_HOTKEY As Integer = &H312
    Public Const MOD_CONTROL As Integer = &H2
    Public Const MOD_SHIFT As Integer = &H4
#End Region

#Region "Windows API声明"
    ''' <summary>
    ''' Returns zero on failure, such as when the combination is already taken.
    ''' </summary>
    Public Declare Function RegisterHotKey Lib "User32.dll" (ByVal hwnd As IntPtr, ByVal id As Integer, ByVal fsModifiers As Integer, ByVal vk As Integer) As Integer
    Public Declare Function RegisterMouseKey Lib "User32.dll" (ByVal hwnd As IntPtr, ByVal id As Integer, ByVal vk As Integer) As Integer
    Public Declare Function UnregisterHotKey Lib "User32.dll" (ByVal hwnd As IntPtr, ByVal id As Integer) As Integer

#End Region

#Region "常用窗体代码"

    ''' <summary>
    ''' InitializeComponent must run first so the control fields exist before other code uses them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

#End Region

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Managed components are freed only on explicit disposal, not during finalization.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Finally guarantees the base form cleans up even if disposing the container throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label608 As System.Windows.Forms.Label
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Panel901 As System.Windows.Forms.Panel
    Friend WithEvents Panel902 As System.Windows.Forms.Panel
    Friend WithEvents Panel903 As System.Windows.Forms.Panel
    Friend WithEvents Panel913 As System.Windows.Forms.Panel
    Friend WithEvents Panel912 As System.Windows.Forms.Panel
    Friend WithEvents Panel911 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
End Class
