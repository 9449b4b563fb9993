' Replaces the VB6 file-system lists of Microsoft.VisualBasic.Compatibility (namespace VB6):
' DriveListBox, DirListBox and FileListBox, with only the members the chooser calls. They list
' the real drives, folders and files.
Imports System.Collections.Generic
Imports System.IO
Imports System.Windows.Forms

Namespace Microsoft.VisualBasic.Compatibility.VB6

    ''' <summary>
    ''' The drives of the machine; Drive is the selected one.
    ''' </summary>
    Public Class DriveListBox
        Inherits ComboBox

        Public Sub New()
            DropDownStyle = ComboBoxStyle.DropDownList
            For Each d As DriveInfo In DriveInfo.GetDrives()
                Items.Add(d.Name)
            Next
        End Sub

        Public Property Drive As String
            Get
                Return CStr(SelectedItem)
            End Get
            Set(ByVal value As String)
                SelectedIndex = Items.IndexOf(value)
            End Set
        End Property
    End Class

    ''' <summary>
    ''' The folder Path with the folders above it and the folders below it. Setting Path to a
    ''' folder that can't be read throws; a new Path raises Change. A double-click on a folder
    ''' enters it.
    ''' </summary>
    Public Class DirListBox
        Inherits ListBox

        Private ReadOnly folders As New List(Of String)
        Private current As String = ""

        Public Event Change As EventHandler

        Public Property Path As String
            Get
                Return current
            End Get
            Set(ByVal value As String)
                Dim below As String() = Directory.GetDirectories(value)
                Array.Sort(below, StringComparer.OrdinalIgnoreCase)
                folders.Clear()
                Items.Clear()
                ' The folders above end at each separator; the root keeps its own.
                Dim depth As Integer = 0
                For i As Integer = 0 To value.Length - 2
                    If value(i) = "\"c OrElse value(i) = "/"c Then
                        AddFolder(value.Substring(0, If(i = 0 OrElse value(i - 1) = ":"c, i + 1, i)), depth)
                        depth += 1
                    End If
                Next
                AddFolder(value, depth)
                SelectedIndex = depth
                For Each d As String In below
                    AddFolder(IO.Path.Combine(value, IO.Path.GetFileName(d)), depth + 1)
                Next
                If value <> current Then
                    current = value
                    RaiseEvent Change(Me, EventArgs.Empty)
                End If
            End Set
        End Property

        Private Sub AddFolder(ByVal folder As String, ByVal depth As Integer)
            folders.Add(folder)
            Dim name As String = folder.TrimEnd("\"c, "/"c)
            name = name.Substring(name.LastIndexOfAny({"\"c, "/"c}) + 1)
            Items.Add(New String(" "c, depth * 2) & If(name = "", folder, name))
        End Sub

        Protected Overrides Sub OnDoubleClick(ByVal e As EventArgs)
            MyBase.OnDoubleClick(e)
            If SelectedIndex >= 0 Then Path = folders(SelectedIndex)
        End Sub
    End Class

    ''' <summary>
    ''' The files of Path whose names fit one of the ";"-separated patterns of Pattern, without
    ''' regard to case; FileName is the selected one. System files show only when System is set.
    ''' </summary>
    Public Class FileListBox
        Inherits ListBox

        Private folder As String = ""
        Private patterns As String = "*.*"

        Public Property System As Boolean

        Public Property Path As String
            Get
                Return folder
            End Get
            Set(ByVal value As String)
                folder = value
                Refill()
            End Set
        End Property

        Public Property Pattern As String
            Get
                Return patterns
            End Get
            Set(ByVal value As String)
                patterns = value
                Refill()
            End Set
        End Property

        Public ReadOnly Property FileName As String
            Get
                Return If(SelectedIndex < 0, "", CStr(SelectedItem))
            End Get
        End Property

        Private Sub Refill()
            Items.Clear()
            If folder = "" Then Exit Sub
            Dim names As New List(Of String)
            For Each f As String In Directory.GetFiles(folder)
                If Not System AndAlso (File.GetAttributes(f) And FileAttributes.System) <> 0 Then Continue For
                Dim name As String = IO.Path.GetFileName(f)
                For Each p As String In patterns.Split(";"c)
                    If LCase(name) Like LCase(p.Trim()) Then
                        names.Add(name)
                        Exit For
                    End If
                Next
            Next
            names.Sort(StringComparer.OrdinalIgnoreCase)
            Items.AddRange(names.ToArray())
        End Sub
    End Class

End Namespace
