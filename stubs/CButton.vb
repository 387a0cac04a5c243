' Stand-in for the CButtonLib control library, which no package registry serves: a plain Windows
' Forms button that keeps the look properties the designer sets and raises ClickButtonArea when
' it is clicked. Gradient and shape drawing are not done.
Imports System.Drawing
Imports System.Windows.Forms

Namespace CButtonLib
    Public Class CButton
        Inherits Button

        Public Enum eFillType
            LinearGradientMode
        End Enum

        Public Enum eShape
            Rectangle
        End Enum

        Public Event ClickButtonArea(ByVal Sender As Object, ByVal e As MouseEventArgs)

        Public Property CenterPtTracker As DesignerRectTracker
        Public Property FocusPtTracker As DesignerRectTracker
        Public Property ColorFillBlend As cBlendItems
        Public Property ColorFillSolid As Color
        Public ReadOnly Property Corners As New cCorners
        Public Property FillType As eFillType
        Public Property FillTypeLinear As Drawing2D.LinearGradientMode
        Public ReadOnly Property FocalPoints As New cFocalPoints
        Public Property ImageSize As Size
        Public Property Shape As eShape
        Public Property SideImage As Image
        Public Property SideImageAlign As ContentAlignment
        Public Property SideImageSize As Size
        Public Property TextMargin As Padding
        Public Property TextSmoothingMode As Text.TextRenderingHint

        ''' <summary>
        ''' Every Click raises ClickButtonArea in this stub, including keyboard clicks, which get a
        ''' MouseEventArgs with no button at 0,0. CButtonLib raises it only for mouse clicks inside
        ''' the drawn shape.
        ''' </summary>
        Protected Overrides Sub OnClick(ByVal e As EventArgs)
            MyBase.OnClick(e)
            RaiseEvent ClickButtonArea(Me, If(TryCast(e, MouseEventArgs), New MouseEventArgs(MouseButtons.None, 1, 0, 0, 0)))
        End Sub
    End Class

    Public Class DesignerRectTracker
        Public Property IsActive As Boolean
        Public Property TrackerRectangle As RectangleF
    End Class

    Public Class cBlendItems
        Public Property iColor As Color()
        Public Property iPoint As Single()
    End Class

    Public Class cCorners
        Public Property All As Short
        Public Property LowerLeft As Short
        Public Property LowerRight As Short
        Public Property UpperLeft As Short
        Public Property UpperRight As Short
    End Class

    Public Class cFocalPoints
        Public Property CenterPtX As Single
        Public Property CenterPtY As Single
        Public Property FocusPtX As Single
        Public Property FocusPtY As Single
    End Class
End Namespace
