' Stand-in for the Visual Basic PowerPacks shapes, which are not to be had on this machine. It holds only
' what frmMain and frmSplash use: a ShapeContainer control that draws every visible line and oval with its
' border width, and draws again when a shape is shown or hidden.

Public Class ShapeContainer
    Inherits Control

    Public ReadOnly Shapes As New ShapeCollection(Me)

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        MyBase.OnPaint(e)
        For Each objShape As Shape In Shapes
            If objShape.Visible Then
                Using objPen As New Pen(ForeColor, objShape.BorderWidth)
                    objShape.Draw(e.Graphics, objPen)
                End Using
            End If
        Next
    End Sub
End Class

Public Class ShapeCollection
    Inherits System.Collections.ObjectModel.Collection(Of Shape)

    Private ReadOnly mobjContainer As ShapeContainer

    Friend Sub New(ByVal pobjContainer As ShapeContainer)
        mobjContainer = pobjContainer
    End Sub

    Public Sub AddRange(ByVal pobjShapes() As Shape)
        For Each objShape As Shape In pobjShapes
            objShape.Container = mobjContainer
            Add(objShape)
        Next
        mobjContainer.Invalidate()
    End Sub
End Class

Public MustInherit Class Shape
    Private mblnVisible As Boolean = True

    Friend Container As ShapeContainer
    Public Name As String
    Public BorderWidth As Integer = 1

    Public Property Visible() As Boolean
        Get
            Return mblnVisible
        End Get
        Set(ByVal value As Boolean)
            mblnVisible = value
            If Container IsNot Nothing Then Container.Invalidate()
        End Set
    End Property

    Friend MustOverride Sub Draw(ByVal pobjGraphics As Graphics, ByVal pobjPen As Pen)
End Class

Public Class LineShape
    Inherits Shape

    Public X1, Y1, X2, Y2 As Integer

    Friend Overrides Sub Draw(ByVal pobjGraphics As Graphics, ByVal pobjPen As Pen)
        pobjGraphics.DrawLine(pobjPen, X1, Y1, X2, Y2)
    End Sub
End Class

Public Class OvalShape
    Inherits Shape

    Public Location As Point
    Public Size As Size

    Friend Overrides Sub Draw(ByVal pobjGraphics As Graphics, ByVal pobjPen As Pen)
        pobjGraphics.DrawEllipse(pobjPen, New Rectangle(Location, Size))
    End Sub
End Class
