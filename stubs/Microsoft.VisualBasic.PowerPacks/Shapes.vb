' Stand-in for the PowerPacks line shape and its container, which are not to be had on this machine.
' Only the members that the forms call are here.
Imports System.Drawing.Drawing2D

''' <summary>A line drawn by the ShapeContainer that holds it, in its coordinates.</summary>
Public Class LineShape
    Public Property X1 As Integer
    Public Property Y1 As Integer
    Public Property X2 As Integer
    Public Property Y2 As Integer
    Public Property BorderColor As Color = Color.Black
    Public Property BorderStyle As DashStyle = DashStyle.Solid
    Public Property BorderWidth As Integer = 1
    Public Property Visible As Boolean = True
    Public Property Name As String
End Class

''' <summary>Fills its parent behind the other controls and draws its shapes.</summary>
Public Class ShapeContainer
    Inherits Control

    Public ReadOnly Property Shapes As New List(Of LineShape)

    Public Sub New()
        Dock = DockStyle.Fill
        ' Transparent, so that the parent's own drawing, such as a group box's frame, shows through.
        SetStyle(ControlStyles.SupportsTransparentBackColor, True)
        BackColor = Color.Transparent
    End Sub

    Protected Overrides Sub OnParentChanged(ByVal e As EventArgs)
        MyBase.OnParentChanged(e)
        If Parent Is Nothing Then Return
        ' The parent may be in a suspended layout that resumes without a layout pass.
        Bounds = Parent.DisplayRectangle
        SendToBack()
    End Sub

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        MyBase.OnPaint(e)
        For Each line As LineShape In Shapes
            If line.Visible Then
                Using pen As New Pen(line.BorderColor, line.BorderWidth)
                    pen.DashStyle = line.BorderStyle
                    e.Graphics.DrawLine(pen, line.X1, line.Y1, line.X2, line.Y2)
                End Using
            End If
        Next
    End Sub
End Class
