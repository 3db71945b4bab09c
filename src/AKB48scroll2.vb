' Declares the designer half of a Windows Forms window: its constructor, disposal of the
' designer's component container, the fields for every control on the form, and a native winmm.dll
' entry point. There are sixty-seven PictureBox fields, a1 to a67, and sixty-seven TextBox fields,
' c1 to c67, alongside several labels, a link label and four Windows Forms timers. Every control
' field is declared WithEvents, so any method with a Handles clause naming one of them is wired to
' that control's events automatically. Disposal releases the component container first and then
' hands off to the base Form, and the native MCI function is private to this class.
Imports System.Media
Imports System.Threading

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class AKB48scroll2
    Inherits Global.System.Windows.Forms.Form

    ''' <summary>
    ''' None of the control fields below has an initializer, so each one holds Nothing until
    ''' InitializeComponent assigns it; code that reads a control must not run before this call.
    ''' DebuggerNonUserCode makes the debugger step over this constructor by default.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Try/Finally guarantees that MyBase.Dispose still runs if disposing the container
        ' throws, so the base Form can release its own resources in every case.
        Try
            ' When disposing is False the call comes from finalization, and managed objects such
            ' as the container must not be touched. The Nothing check covers a form whose designer
            ' never created a container.
            If disposing AndAlso components IsNot Nothing Then
                ' Disposing the container disposes every component registered in it, such as the
                ' timers, if InitializeComponent added them to it.
                components.Dispose()
            End If
        Finally
            ' This call comes last so the base Form tears down only after this class has released
            ' what it owns.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents fields can be reassigned: assigning a new control unhooks Handles-wired handlers
    ''' from the old instance and hooks them to the new one, and assigning Nothing detaches them.
    ''' </summary>
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    ''' <summary>
    ''' The PictureBox fields cover every index from a1 to a67 with no gaps. Declaration order here
    ''' has no effect on layout or on the order in which controls are drawn.
    ''' </summary>
    Friend WithEvents a1 As System.Windows.Forms.PictureBox
    Friend WithEvents a2 As System.Windows.Forms.PictureBox
    Friend WithEvents a3 As System.Windows.Forms.PictureBox
    Friend WithEvents a4 As System.Windows.Forms.PictureBox
    Friend WithEvents a5 As System.Windows.Forms.PictureBox
    Friend WithEvents a6 As System.Windows.Forms.PictureBox
    Friend WithEvents a7 As System.Windows.Forms.PictureBox
    Friend WithEvents a8 As System.Windows.Forms.PictureBox
    Friend WithEvents a9 As System.Windows.Forms.PictureBox
    Friend WithEvents a10 As System.Windows.Forms.PictureBox
    Friend WithEvents a11 As System.Windows.Forms.PictureBox
    Friend WithEvents a12 As System.Windows.Forms.PictureBox
    Friend WithEvents a13 As System.Windows.Forms.PictureBox
    Friend WithEvents a14 As System.Windows.Forms.PictureBox
    Friend WithEvents a15 As System.Windows.Forms.PictureBox
    Friend WithEvents a16 As System.Windows.Forms.PictureBox
    Friend WithEvents a17 As System.Windows.Forms.PictureBox
    Friend WithEvents a18 As System.Windows.Forms.PictureBox
    Friend WithEvents a19 As System.Windows.Forms.PictureBox
    Friend WithEvents a20 As System.Windows.Forms.PictureBox
    Friend WithEvents a21 As System.Windows.Forms.PictureBox
    Friend WithEvents a22 As System.Windows.Forms.PictureBox
    Friend WithEvents a23 As System.Windows.Forms.PictureBox
    Friend WithEvents a24 As System.Windows.Forms.PictureBox
    Friend WithEvents a25 As System.Windows.Forms.PictureBox
    Friend WithEvents a26 As System.Windows.Forms.PictureBox
    Friend WithEvents a27 As System.Windows.Forms.PictureBox
    Friend WithEvents a29 As System.Windows.Forms.PictureBox
    Friend WithEvents a30 As System.Windows.Forms.PictureBox
    Friend WithEvents a31 As System.Windows.Forms.PictureBox
    Friend WithEvents a32 As System.Windows.Forms.PictureBox
    Friend WithEvents a33 As System.Windows.Forms.PictureBox
    Friend WithEvents a34 As System.Windows.Forms.PictureBox
    Friend WithEvents a35 As System.Windows.Forms.PictureBox
    Friend WithEvents a36 As System.Windows.Forms.PictureBox
    Friend WithEvents a37 As System.Windows.Forms.PictureBox
    Friend WithEvents a38 As System.Windows.Forms.PictureBox
    Friend WithEvents a39 As System.Windows.Forms.PictureBox
    Friend WithEvents a40 As System.Windows.Forms.PictureBox
    Friend WithEvents a41 As System.Windows.Forms.PictureBox
    Friend WithEvents a42 As System.Windows.Forms.PictureBox
    Friend WithEvents a43 As System.Windows.Forms.PictureBox
    Friend WithEvents a44 As System.Windows.Forms.PictureBox
    Friend WithEvents a45 As System.Windows.Forms.PictureBox
    Friend WithEvents a46 As System.Windows.Forms.PictureBox
    Friend WithEvents a47 As System.Windows.Forms.PictureBox
    Friend WithEvents a48 As System.Windows.Forms.PictureBox
    Friend WithEvents a49 As System.Windows.Forms.PictureBox
    Friend WithEvents a50 As System.Windows.Forms.PictureBox
    Friend WithEvents a51 As System.Windows.Forms.PictureBox
    Friend WithEvents a52 As System.Windows.Forms.PictureBox
    Friend WithEvents a53 As System.Windows.Forms.PictureBox
    Friend WithEvents a54 As System.Windows.Forms.PictureBox
    Friend WithEvents a55 As System.Windows.Forms.PictureBox
    Friend WithEvents a56 As System.Windows.Forms.PictureBox
    Friend WithEvents a57 As System.Windows.Forms.PictureBox
    Friend WithEvents a58 As System.Windows.Forms.PictureBox
    Friend WithEvents a59 As System.Windows.Forms.PictureBox
    Friend WithEvents a60 As System.Windows.Forms.PictureBox
    Friend WithEvents a61 As System.Windows.Forms.PictureBox
    Friend WithEvents a62 As System.Windows.Forms.PictureBox
    Friend WithEvents a63 As System.Windows.Forms.PictureBox
    Friend WithEvents a64 As System.Windows.Forms.PictureBox
    Friend WithEvents a65 As System.Windows.Forms.PictureBox
    Friend WithEvents a66 As System.Windows.Forms.PictureBox
    Friend WithEvents a67 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' a28 is declared here, after a67, rather than in sequence; the field behaves exactly like the
    ''' others.
    ''' </summary>
    Friend WithEvents a28 As System.Windows.Forms.PictureBox
    Friend WithEvents yonde As System.Windows.Forms.Label
    Friend WithEvents p1 As System.Windows.Forms.PictureBox
    Friend WithEvents muna As System.Windows.Forms.Label
    ''' <summary>
    ''' A System.Windows.Forms.Timer raises Tick on the UI thread through the message loop, so its
    ''' handlers can update controls directly without Invoke. A handler that blocks, for example by
    ''' sleeping, freezes the whole form until it returns, and ticks are not queued up while it
    ''' runs.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents r As System.Windows.Forms.Label
    Friend WithEvents rn As System.Windows.Forms.Label
    Friend WithEvents g As System.Windows.Forms.Label
    Friend WithEvents gn As System.Windows.Forms.Label
    Friend WithEvents b As System.Windows.Forms.Label
    Friend WithEvents bn As System.Windows.Forms.Label
    ''' <summary>
    ''' Timer2 through Timer4 are the same kind of timer as Timer1. Each keeps its own Interval and
    ''' Enabled state, so starting or stopping one does not affect the others.
    ''' </summary>
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents Timer3 As System.Windows.Forms.Timer
    Friend WithEvents Timer4 As System.Windows.Forms.Timer
    Friend WithEvents Label1 As System.Windows.Forms.Label
    ''' <summary>
    ''' The TextBox fields are declared in descending order from c67 to c1 and use the same count
    ''' and numbering as the PictureBox fields a1 to a67.
    ''' </summary>
    Friend WithEvents c67 As System.Windows.Forms.TextBox
    Friend WithEvents c66 As System.Windows.Forms.TextBox
    Friend WithEvents c65 As System.Windows.Forms.TextBox
    Friend WithEvents c64 As System.Windows.Forms.TextBox
    Friend WithEvents c63 As System.Windows.Forms.TextBox
    Friend WithEvents c62 As System.Windows.Forms.TextBox
    Friend WithEvents c61 As System.Windows.Forms.TextBox
    Friend WithEvents c60 As System.Windows.Forms.TextBox
    Friend WithEvents c59 As System.Windows.Forms.TextBox
    Friend WithEvents c58 As System.Windows.Forms.TextBox
    Friend WithEvents c57 As System.Windows.Forms.TextBox
    Friend WithEvents c56 As System.Windows.Forms.TextBox
    Friend WithEvents c55 As System.Windows.Forms.TextBox
    Friend WithEvents c54 As System.Windows.Forms.TextBox
    Friend WithEvents c53 As System.Windows.Forms.TextBox
    Friend WithEvents c52 As System.Windows.Forms.TextBox
    Friend WithEvents c51 As System.Windows.Forms.TextBox
    Friend WithEvents c50 As System.Windows.Forms.TextBox
    Friend WithEvents c49 As System.Windows.Forms.TextBox
    Friend WithEvents c48 As System.Windows.Forms.TextBox
    Friend WithEvents c47 As System.Windows.Forms.TextBox
    Friend WithEvents c46 As System.Windows.Forms.TextBox
    Friend WithEvents c45 As System.Windows.Forms.TextBox
    Friend WithEvents c44 As System.Windows.Forms.TextBox
    Friend WithEvents c43 As System.Windows.Forms.TextBox
    Friend WithEvents c42 As System.Windows.Forms.TextBox
    Friend WithEvents c41 As System.Windows.Forms.TextBox
    Friend WithEvents c40 As System.Windows.Forms.TextBox
    Friend WithEvents c39 As System.Windows.Forms.TextBox
    Friend WithEvents c38 As System.Windows.Forms.TextBox
    Friend WithEvents c37 As System.Windows.Forms.TextBox
    Friend WithEvents c36 As System.Windows.Forms.TextBox
    Friend WithEvents c35 As System.Windows.Forms.TextBox
    Friend WithEvents c34 As System.Windows.Forms.TextBox
    Friend WithEvents c33 As System.Windows.Forms.TextBox
    Friend WithEvents c32 As System.Windows.Forms.TextBox
    Friend WithEvents c31 As System.Windows.Forms.TextBox
    Friend WithEvents c30 As System.Windows.Forms.TextBox
    Friend WithEvents c29 As System.Windows.Forms.TextBox
    Friend WithEvents c28 As System.Windows.Forms.TextBox
    Friend WithEvents c27 As System.Windows.Forms.TextBox
    Friend WithEvents c26 As System.Windows.Forms.TextBox
    Friend WithEvents c25 As System.Windows.Forms.TextBox
    Friend WithEvents c24 As System.Windows.Forms.TextBox
    Friend WithEvents c23 As System.Windows.Forms.TextBox
    Friend WithEvents c22 As System.Windows.Forms.TextBox
    Friend WithEvents c21 As System.Windows.Forms.TextBox
    Friend WithEvents c20 As System.Windows.Forms.TextBox
    Friend WithEvents c19 As System.Windows.Forms.TextBox
    Friend WithEvents c18 As System.Windows.Forms.TextBox
    Friend WithEvents c17 As System.Windows.Forms.TextBox
    Friend WithEvents c16 As System.Windows.Forms.TextBox
    Friend WithEvents c15 As System.Windows.Forms.TextBox
    Friend WithEvents c14 As System.Windows.Forms.TextBox
    Friend WithEvents c13 As System.Windows.Forms.TextBox
    Friend WithEvents c12 As System.Windows.Forms.TextBox
    Friend WithEvents c11 As System.Windows.Forms.TextBox
    Friend WithEvents c10 As System.Windows.Forms.TextBox
    Friend WithEvents c9 As System.Windows.Forms.TextBox
    Friend WithEvents c8 As System.Windows.Forms.TextBox
    Friend WithEvents c7 As System.Windows.Forms.TextBox
    Friend WithEvents c6 As System.Windows.Forms.TextBox
    Friend WithEvents c5 As System.Windows.Forms.TextBox
    Friend WithEvents c4 As System.Windows.Forms.TextBox
    Friend WithEvents c3 As System.Windows.Forms.TextBox
    Friend WithEvents c2 As System.Windows.Forms.TextBox
    Friend WithEvents c1 As System.Windows.Forms.TextBox
    Friend WithEvents ca As System.Windows.Forms.Label
    Friend WithEvents hoko As System.Windows.Forms.Label

    ''' <summary>
    ''' Alias "mciSendStringA" binds to the ANSI export of winmm.dll, and a plain Declare marshals
    ''' String arguments as ANSI to match it. The function sends an MCI command string and returns
    ''' an MCI error code, where zero means success. uReturnLength gives the capacity of the buffer
    ''' that receives the reply text. hwndCallback names a window to receive notifications, and zero
    ''' means no window. Because the declaration is Private, only code inside this class can call
    ''' it.
    ''' </summary>
    Private Declare Function mciSendString Lib "winmm.dll" Alias "mciSendStringA" (ByRef lpstrCommand As String, ByRef lpstrReturnString As String, ByVal uReturnLength As Integer, ByVal hwndCallback As Integer) As Integer

End Class
