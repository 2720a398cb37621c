' Stand-in for the third-party Glass.GlassButton: a Button with the three colours that the
' library's forms set, drawn as an outer border, an inner border and a shine on the upper half.
Public Class GlassButton
    Inherits Button

    Public Property InnerBorderColor As Color = Color.Black
    Public Property OuterBorderColor As Color = Color.White
    Public Property ShineColor As Color = Color.White

    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        MyBase.OnPaint(e)
        Dim r As Rectangle = ClientRectangle
        r.Width -= 1
        r.Height -= 1
        Using shine As New SolidBrush(Color.FromArgb(60, ShineColor)), outer As New Pen(OuterBorderColor), inner As New Pen(InnerBorderColor)
            e.Graphics.FillRectangle(shine, 1, 1, r.Width - 1, r.Height \ 2)
            e.Graphics.DrawRectangle(outer, r)
            r.Inflate(-1, -1)
            e.Graphics.DrawRectangle(inner, r)
        End Using
    End Sub
End Class
