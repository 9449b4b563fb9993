Imports System.IO
Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the program's own forms: events are raised on the controls as a user's input would
''' raise them, modal forms are worked from the message loop they run, and each test gets its own
''' predata folder as the current directory.
''' </summary>
Public Class Harness
    Implements IDisposable

    Private ReadOnly startDir As String = CurDir()
    Public ReadOnly Root As String = Path.Combine(Path.GetTempPath(), "geojapan-" & Guid.NewGuid().ToString("N"))
    Private Shared failure As Exception
    Public Shared Messages As New List(Of String)

    ''' <summary>The program's default form instances, as its own code reaches them.</summary>
    Friend Shared ReadOnly Property Forms As geojapan.My.MyProject.MyForms
        Get
            Return geojapan.My.MyProject.Forms
        End Get
    End Property

    Shared Sub New()
        ' An exception in a handler run by a message loop is kept for the test, not shown.
        AddHandler Application.ThreadException, Sub(s, e) If failure Is Nothing Then failure = e.Exception
    End Sub

    Public Sub New()
        Directory.CreateDirectory(Path.Combine(Root, "predata"))
        ChDir(Root)
        Pic("predata\red.png", 5, 5)
        Pic("predata\arrow.png", 7, 5)
        Pic("predata\white.png", 300, 200)
        Pic("predata\doga.png", 40, 30)
        Messages.Clear()
        failure = Nothing
    End Sub

    ''' <summary>A picture of one colour, w by h, at a path under the test's folder.</summary>
    Public Function Pic(ByVal name As String, ByVal w As Integer, ByVal h As Integer) As String
        Dim file As String = Path.Combine(Root, name.Replace("\", "/"))
        Directory.CreateDirectory(Path.GetDirectoryName(file))
        Using b As New Bitmap(w, h)
            b.Save(file, Imaging.ImageFormat.Png)
        End Using
        Return file
    End Function

    ''' <summary>An area folder with its map and a kdata.csv of the header and the rows given.</summary>
    Public Sub Area(ByVal name As String, ParamArray rows As String())
        Pic("predata\" & name & "\kmap.png", 720, 540)
        File.WriteAllLines(Data(name), {"地点Ｘ座標,地点Ｙ座標,マーク種類,地点名,ファイル名,説明文"}.Concat(rows), Text.Encoding.Default)
    End Sub

    Public Function Data(ByVal name As String) As String
        Return Path.Combine(Root, "predata", name, "kdata.csv")
    End Function

    Public Function Rows(ByVal name As String) As String()
        Return File.ReadAllLines(Data(name), Text.Encoding.Default)
    End Function

    ''' <summary>Runs act on the modal form that the next step opens, once its loop is idle.</summary>
    Public Shared Sub Later(Of T As Form)(ByVal act As Action(Of T), Optional ByVal typeName As String = Nothing)
        Dim h As EventHandler = Nothing
        h = Sub(s, e)
                Dim f As T = Application.OpenForms.OfType(Of T)().LastOrDefault(Function(x) x.Visible AndAlso (typeName Is Nothing OrElse x.GetType().Name = typeName))
                If f Is Nothing Then Exit Sub
                RemoveHandler Application.Idle, h
                Try
                    act(f)
                Catch ex As Exception
                    If failure Is Nothing Then failure = ex
                    For Each open As Form In Application.OpenForms.Cast(Of Form)().Reverse().ToArray()
                        open.Close()
                    Next
                End Try
            End Sub
        AddHandler Application.Idle, h
    End Sub

    ''' <summary>Closes the message box that the next step opens, keeping its text.</summary>
    Public Shared Sub AnswerMessage()
        Later(Of Form)(Sub(f)
                           Messages.Add(CStr(f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)))
                           f.Close()
                       End Sub, "MessageBoxForm")
    End Sub

    ''' <summary>Opens the modal form with show and runs act inside it; act closes it.</summary>
    Public Shared Sub Modal(Of T As Form)(ByVal show As Action, ByVal act As Action(Of T))
        Later(act)
        show()
        Dim ex As Exception = failure
        failure = Nothing
        If ex IsNot Nothing Then Throw New Exception(ex.ToString(), ex)
    End Sub

    Private Shared Sub Raise(ByVal c As Control, ByVal name As String, ByVal e As EventArgs)
        GetType(Control).GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {e})
    End Sub

    Public Shared Sub Click(ByVal c As Control)
        Raise(c, "OnClick", EventArgs.Empty)
    End Sub

    Public Shared Sub DoubleClick(ByVal c As Control)
        Raise(c, "OnDoubleClick", EventArgs.Empty)
    End Sub

    Public Shared Sub MouseDown(ByVal c As Control, ByVal button As MouseButtons, Optional ByVal x As Integer = 1, Optional ByVal y As Integer = 1)
        Raise(c, "OnMouseDown", New MouseEventArgs(button, 1, x, y, 0))
    End Sub

    Public Shared Sub MouseMove(ByVal c As Control, Optional ByVal x As Integer = 1, Optional ByVal y As Integer = 1)
        Raise(c, "OnMouseMove", New MouseEventArgs(MouseButtons.None, 0, x, y, 0))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ChDir(startDir)
        Forms.FrmFLDIR = Nothing
        Forms.FrmPref = Nothing
        Forms.Frmgeojapan = Nothing
        Directory.Delete(Root, True)
    End Sub
End Class
