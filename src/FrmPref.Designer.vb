<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class FrmPref
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer
    Public ToolTip1 As System.Windows.Forms.ToolTip
    Public WithEvents pfail As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents maph As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents ENDD As System.Windows.Forms.ToolStripMenuItem
    Public WithEvents MainMenu1 As System.Windows.Forms.MenuStrip
    Public WithEvents Command4 As System.Windows.Forms.Button
    Public WithEvents Command3 As System.Windows.Forms.Button
    Public WithEvents kaku As System.Windows.Forms.Button
    Public WithEvents List1 As System.Windows.Forms.ListBox
    Public WithEvents Command1 As System.Windows.Forms.Button
    Public WithEvents Text1 As System.Windows.Forms.TextBox
    Public WithEvents Image1 As System.Windows.Forms.PictureBox
    Public WithEvents Image2 As System.Windows.Forms.PictureBox
    Public WithEvents _mesb_50 As System.Windows.Forms.Label
    Public WithEvents _mesb_49 As System.Windows.Forms.Label
    Public WithEvents _mesb_48 As System.Windows.Forms.Label
    Public WithEvents _mesb_47 As System.Windows.Forms.Label
    Public WithEvents _mesb_46 As System.Windows.Forms.Label
    Public WithEvents _mesb_45 As System.Windows.Forms.Label
    Public WithEvents _mesb_44 As System.Windows.Forms.Label
    Public WithEvents _mesb_43 As System.Windows.Forms.Label
    Friend WithEvents ヘルプToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmt As System.Windows.Forms.Label
    Friend WithEvents mmap As System.Windows.Forms.PictureBox
    Friend WithEvents nmchg As System.Windows.Forms.TextBox
    Friend WithEvents nextp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mback As System.Windows.Forms.Button
    Friend WithEvents pgo As System.Windows.Forms.Button
    Friend WithEvents pback As System.Windows.Forms.Button
    Friend WithEvents glist As System.Windows.Forms.ComboBox
    Friend WithEvents vgo As System.Windows.Forms.Button
    Friend WithEvents vstop As System.Windows.Forms.Button
    Friend WithEvents vpause As System.Windows.Forms.Button

    Private Declare Ansi Function mciSendString Lib "winmm.dll" Alias "mciSendStringA" (ByVal lpstrCommand As String, ByVal lpstrReturnString As String, ByVal uReturnLength As Integer, ByVal hwndCallback As Integer) As Integer
End Class
