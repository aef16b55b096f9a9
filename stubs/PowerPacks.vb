' Stand-in for the Visual Basic Power Packs shapes (Microsoft.VisualBasic.PowerPacks), which are
' not to be had on this machine. Only the members frmStart.Designer.vb uses: the container paints
' its visible lines and its filled ovals on its own surface behind the form's other controls.
Namespace Global.Microsoft.VisualBasic.PowerPacks

    Public Enum BackStyle
        Transparent = 0
        Opaque = 1
    End Enum

    Public MustInherit Class Shape
        Public Property Name As String
        Public Property Visible As Boolean = True
        Public Property BorderColor As Color = Color.Black
        Public Property BorderWidth As Integer = 1
        Friend MustOverride Sub Paint(g As Graphics)
    End Class

    Public Class LineShape
        Inherits Shape
        Public Property X1 As Integer
        Public Property X2 As Integer
        Public Property Y1 As Integer
        Public Property Y2 As Integer

        Friend Overrides Sub Paint(g As Graphics)
            Using p As New Pen(BorderColor, BorderWidth)
                g.DrawLine(p, X1, Y1, X2, Y2)
            End Using
        End Sub
    End Class

    Public Class OvalShape
        Inherits Shape
        Public Property BackColor As Color = Color.White
        Public Property BackStyle As BackStyle = BackStyle.Transparent
        Public Property Location As Point
        Public Property Size As Size

        Friend Overrides Sub Paint(g As Graphics)
            Dim r As New Rectangle(Location, Size)
            If BackStyle = BackStyle.Opaque Then
                Using b As New SolidBrush(BackColor)
                    g.FillEllipse(b, r)
                End Using
            End If
            Using p As New Pen(BorderColor, BorderWidth)
                g.DrawEllipse(p, r)
            End Using
        End Sub
    End Class

    Public Class ShapeContainer
        Inherits UserControl
        Public ReadOnly Property Shapes As New List(Of Shape)

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            e.Graphics.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
            For Each s In Shapes
                If s.Visible Then s.Paint(e.Graphics)
            Next
        End Sub
    End Class

End Namespace
