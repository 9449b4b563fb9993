' Replaces the control arrays of Microsoft.VisualBasic.Compatibility (namespace VB6), which no
' registry serves here: PictureBoxArray and LabelArray, with only the members the forms call.
Imports System.ComponentModel
Imports System.Collections.Generic
Imports System.Windows.Forms

Namespace Microsoft.VisualBasic.Compatibility.VB6

    ''' <summary>
    ''' Members are added with SetIndex. Click, MouseDown, MouseMove and MouseLeave of every member
    ''' are raised here with that member as sender, so a handler reads the index with GetIndex.
    ''' </summary>
    Public MustInherit Class ControlArray(Of T As Control)
        Inherits Component
        Implements ISupportInitialize

        Private ReadOnly members As New Dictionary(Of Short, T)
        Private ReadOnly indexes As New Dictionary(Of Control, Short)

        Public Event Click As EventHandler
        Public Event MouseDown As MouseEventHandler
        Public Event MouseMove As MouseEventHandler
        Public Event MouseLeave As EventHandler

        Protected Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub

        Public Sub SetIndex(ByVal member As T, ByVal index As Short)
            members(index) = member
            indexes(member) = index
            AddHandler member.Click, Sub(sender, e) RaiseEvent Click(sender, e)
            AddHandler member.MouseDown, Sub(sender, e) RaiseEvent MouseDown(sender, e)
            AddHandler member.MouseMove, Sub(sender, e) RaiseEvent MouseMove(sender, e)
            AddHandler member.MouseLeave, Sub(sender, e) RaiseEvent MouseLeave(sender, e)
        End Sub

        Public Function GetIndex(ByVal member As Object) As Short
            Return indexes(CType(member, Control))
        End Function

        Default Public ReadOnly Property Item(ByVal index As Short) As T
            Get
                Return members(index)
            End Get
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class PictureBoxArray
        Inherits ControlArray(Of PictureBox)

        Public Sub New(ByVal container As IContainer)
            MyBase.New(container)
        End Sub
    End Class

    Public Class LabelArray
        Inherits ControlArray(Of Label)

        Public Sub New(ByVal container As IContainer)
            MyBase.New(container)
        End Sub
    End Class

End Namespace
