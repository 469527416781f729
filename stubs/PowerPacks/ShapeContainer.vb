' Stands in for Microsoft.VisualBasic.PowerPacks.ShapeContainer, which does not exist outside Windows.
' It holds the shapes and draws them on its parent's surface, under the parent's controls; the
' container itself stays hidden so it covers no control and takes no mouse input from the form.
Imports System.Collections.ObjectModel
Imports System.Drawing
Imports System.Windows.Forms

Namespace Microsoft.VisualBasic.PowerPacks

    Public Class ShapeCollection
        Inherits Collection(Of Shape)

        Private ReadOnly owner As ShapeContainer

        Friend Sub New(ByVal owner As ShapeContainer)
            Me.owner = owner
        End Sub

        Public Sub AddRange(ByVal shapes As Shape())
            For Each s As Shape In shapes
                Add(s)
            Next
        End Sub

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As Shape)
            MyBase.InsertItem(index, item)
            item.Parent = owner
        End Sub
    End Class

    Public Class ShapeContainer
        Inherits Control

        Private ReadOnly _shapes As ShapeCollection
        Private host As Control

        Public Sub New()
            _shapes = New ShapeCollection(Me)
            Visible = False
        End Sub

        Public ReadOnly Property Shapes As ShapeCollection
            Get
                Return _shapes
            End Get
        End Property

        Protected Overrides Sub OnParentChanged(ByVal e As EventArgs)
            MyBase.OnParentChanged(e)
            If host IsNot Nothing Then
                RemoveHandler host.Paint, AddressOf HostPaint
                RemoveHandler host.Resize, AddressOf HostResize
            End If
            host = Parent
            If host IsNot Nothing Then
                AddHandler host.Paint, AddressOf HostPaint
                AddHandler host.Resize, AddressOf HostResize
                host.Invalidate()
            End If
        End Sub

        Private Sub HostResize(ByVal sender As Object, ByVal e As EventArgs)
            host.Invalidate()
        End Sub

        ' The designer sizes the container to the parent's client area; the parent growing past that
        ' moves/stretches the shapes by their anchors.
        Private Sub HostPaint(ByVal sender As Object, ByVal e As PaintEventArgs)
            Dim dx As Integer = host.ClientSize.Width - Right
            Dim dy As Integer = host.ClientSize.Height - Bottom
            Dim g As Graphics = e.Graphics
            Dim state As Drawing2D.GraphicsState = g.Save()
            g.TranslateTransform(Left, Top)
            For Each s As Shape In _shapes
                s.Draw(g, dx, dy)
            Next
            g.Restore(state)
        End Sub
    End Class

End Namespace
