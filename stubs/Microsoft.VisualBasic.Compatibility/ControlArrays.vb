' Stands in for the VB6 compatibility runtime (Microsoft.VisualBasic.Compatibility), which is not available on Mono:
' the control arrays of Microsoft.VisualBasic.Compatibility.VB6.
Imports System.ComponentModel
Imports System.Linq
Imports System.Windows.Forms

Namespace Microsoft.VisualBasic.Compatibility.VB6

    ''' <summary>Members indexed by Short; raises each member's events with the member as sender.</summary>
    Public MustInherit Class BaseControlArray(Of T As Control)
        Inherits Component
        Implements ISupportInitialize

        Protected ReadOnly Items As New SortedDictionary(Of Short, T)

        Public Event Click As EventHandler
        Public Event DoubleClick As EventHandler
        Public Event Enter As EventHandler
        Public Event Leave As EventHandler
        Public Event MouseHover As EventHandler
        Public Event MouseLeave As EventHandler
        Public Event TextChanged As EventHandler
        Public Event MouseClick As MouseEventHandler
        Public Event MouseDown As MouseEventHandler
        Public Event MouseMove As MouseEventHandler
        Public Event MouseUp As MouseEventHandler
        Public Event DragDrop As DragEventHandler
        Public Event DragEnter As DragEventHandler

        Protected Sub New(Container As IContainer)
            Container.Add(Me)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Default Public ReadOnly Property Item(Index As Short) As T
            Get
                Return Items(Index)
            End Get
        End Property

        Public Function GetIndex(ctl As T) As Short
            For Each kv In Items
                If kv.Value Is ctl Then Return kv.Key
            Next
            Return -1
        End Function

        Public Sub SetIndex(ctl As T, Index As Short)
            Dim old = GetIndex(ctl)
            If old >= 0 Then
                Items.Remove(old)
            Else
                AddHandler ctl.Click, Sub(s, e) RaiseEvent Click(s, e)
                AddHandler ctl.DoubleClick, Sub(s, e) RaiseEvent DoubleClick(s, e)
                AddHandler ctl.Enter, Sub(s, e) RaiseEvent Enter(s, e)
                AddHandler ctl.Leave, Sub(s, e) RaiseEvent Leave(s, e)
                AddHandler ctl.MouseHover, Sub(s, e) RaiseEvent MouseHover(s, e)
                AddHandler ctl.MouseLeave, Sub(s, e) RaiseEvent MouseLeave(s, e)
                AddHandler ctl.TextChanged, Sub(s, e) RaiseEvent TextChanged(s, e)
                AddHandler ctl.MouseClick, Sub(s, e) RaiseEvent MouseClick(s, e)
                AddHandler ctl.MouseDown, Sub(s, e) RaiseEvent MouseDown(s, e)
                AddHandler ctl.MouseMove, Sub(s, e) RaiseEvent MouseMove(s, e)
                AddHandler ctl.MouseUp, Sub(s, e) RaiseEvent MouseUp(s, e)
                AddHandler ctl.DragDrop, Sub(s, e) RaiseEvent DragDrop(s, e)
                AddHandler ctl.DragEnter, Sub(s, e) RaiseEvent DragEnter(s, e)
            End If
            Items(Index) = ctl
        End Sub
    End Class

    Public Class LabelArray
        Inherits BaseControlArray(Of Label)

        Public Sub New(Container As IContainer)
            MyBase.New(Container)
        End Sub

        ''' <summary>As VB6 Load: a new member like the lowest-indexed one, on the same parent, hidden until shown.</summary>
        Public Sub Load(Index As Short)
            Dim src = Items.Values.First()
            Dim l As New Label With {.Name = src.Name, .AutoSize = src.AutoSize, .Size = src.Size, .Location = src.Location,
                .Font = src.Font, .ForeColor = src.ForeColor, .BackColor = src.BackColor, .TextAlign = src.TextAlign,
                .BorderStyle = src.BorderStyle, .FlatStyle = src.FlatStyle, .Cursor = src.Cursor,
                .RightToLeft = src.RightToLeft, .UseCompatibleTextRendering = src.UseCompatibleTextRendering,
                .AllowDrop = src.AllowDrop, .Enabled = src.Enabled, .Text = src.Text, .Tag = src.Tag, .Visible = False}
            If Container IsNot Nothing Then
                For Each tip In Container.Components.OfType(Of ToolTip)()
                    tip.SetToolTip(l, tip.GetToolTip(src))
                Next
            End If
            If src.Parent IsNot Nothing Then src.Parent.Controls.Add(l)
            ' Unlike VB6 Load, which raises an error when the index is already loaded, this stub
            ' silently takes over an index that is in use. The earlier member is dropped from the
            ' array, but it stays on its parent and keeps raising the array's events.
            SetIndex(l, Index)
        End Sub
    End Class

    Public Class MaskedTextBoxArray
        Inherits BaseControlArray(Of MaskedTextBox)

        Public Sub New(Container As IContainer)
            MyBase.New(Container)
        End Sub
    End Class

    Public Class TextBoxArray
        Inherits BaseControlArray(Of TextBox)

        Public Sub New(Container As IContainer)
            MyBase.New(Container)
        End Sub
    End Class

    Public Class RadioButtonArray
        Inherits BaseControlArray(Of RadioButton)

        Public Sub New(Container As IContainer)
            MyBase.New(Container)
        End Sub
    End Class

    Public Class PictureBoxArray
        Inherits BaseControlArray(Of PictureBox)

        Public Sub New(Container As IContainer)
            MyBase.New(Container)
        End Sub
    End Class

End Namespace
