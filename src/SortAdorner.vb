' Draws a small black triangle near the right edge of the adorned element, pointing up for an
' ascending sort and down for a descending one. The two shapes are parsed once and shared by every
' instance, and the direction is fixed when the adorner is created.
Imports System.Windows
Imports System.Windows.Documents
Imports System.Windows.Media
Imports System.ComponentModel

Public Class SortAdorner
    Inherits Adorner

    ''' <summary>
    ''' Both triangles are 10 units wide and 5 tall; the ascending one has its tip at the top and
    ''' the descending one at the bottom.
    ''' </summary>
    Private Shared ReadOnly _AscGeometry As Geometry = Geometry.Parse("M 0,5 L 10,5 L 5,0 Z")
    Private Shared ReadOnly _DescGeometry As Geometry = Geometry.Parse("M 0,0 L 10,0 L 5,5 Z")
    Public Property Direction As ListSortDirection
        Get
            Return _Direction
        End Get
        Private Set(value As ListSortDirection)
            _Direction = value
        End Set
    End Property
    Private _Direction As ListSortDirection
    Public Sub New(element As UIElement, dir As ListSortDirection)
        MyBase.New(element)
        _Direction = dir
    End Sub


    Protected Overrides Sub OnRender(drawingContext As DrawingContext)
        MyBase.OnRender(drawingContext)
        ' Elements narrower than 50 get no arrow. For a 120×25 element the shift is (105, 10), so
        ' the arrow spans x 105–115 and y 10–15 and sits centered vertically.
        If Not (AdornedElement.RenderSize.Width < 50) Then
            drawingContext.PushTransform(New TranslateTransform(AdornedElement.RenderSize.Width - 15, (AdornedElement.RenderSize.Height - 5) / 2))
            drawingContext.DrawGeometry(Brushes.Black, Nothing, IIf(_Direction = ListSortDirection.Ascending, _AscGeometry, _DescGeometry))
            drawingContext.Pop()
        End If
    End Sub

End Class
