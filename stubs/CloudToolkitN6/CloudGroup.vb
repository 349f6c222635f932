' Stands in for the CloudToolkitN6 control library (CloudGroup, CloudHeader.IconAlignement), which no
' registry serves: a panel that keeps the properties the designers set and paints its header text
' in a strip above its child controls.
Namespace CloudToolkitN6

    Public Class CloudHeader
        Public Enum IconAlignement
            Left
            Right
        End Enum
    End Class

    Public Class CloudGroup
        Inherits Panel

        Private Const HeaderHeight As Integer = 26
        Private _headerText As String = ""

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.ResizeRedraw Or ControlStyles.OptimizedDoubleBuffer, True)
        End Sub

        Public Property AnimationEnabled As Boolean
        Public Property AnimationSpeed As Integer
        Public Property BorderColor As Color = Color.DarkGray
        Public Property BorderWidth As Single = 1.0!
        Public Property FillColor1 As Color = Color.White
        Public Property FillColor2 As Color = Color.LightSteelBlue
        Public Property FillColor2_1 As Color
        Public Property FillColor2_2 As Color
        Public Property FontColorMouseOn As Color
        Public Property FontColorNormal As Color = Color.Navy
        Public Property Icon As Image
        Public Property IconAlign As CloudHeader.IconAlignement
        Public Property IconPadding As Integer
        Public Property ImageHeader As Boolean
        Public Property IsOpen As Boolean = True
        Public Property MaximumHeight As Integer
        Public Property PanelColor As Color = SystemColors.Control

        Public Property HeaderText As String
            Get
                Return _headerText
            End Get
            Set(value As String)
                _headerText = value
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Dim g = e.Graphics
            Dim header As New Rectangle(0, 0, Width, HeaderHeight)
            Using b As New SolidBrush(PanelColor)
                g.FillRectangle(b, 0, HeaderHeight, Width, Math.Max(0, Height - HeaderHeight))
            End Using
            Using b As New Drawing2D.LinearGradientBrush(header, FillColor1, FillColor2, Drawing2D.LinearGradientMode.Vertical)
                g.FillRectangle(b, header)
            End Using
            Dim textLeft = 6
            If Icon IsNot Nothing Then
                Dim x = If(IconAlign = CloudHeader.IconAlignement.Left, IconPadding, Width - IconPadding - Icon.Width)
                g.DrawImage(Icon, x, Math.Max(0, (HeaderHeight - Icon.Height) \ 2))
                If IconAlign = CloudHeader.IconAlignement.Left Then textLeft = x + Icon.Width + IconPadding
            End If
            Using f As New Font(Font, FontStyle.Bold)
                TextRenderer.DrawText(g, HeaderText, f, New Rectangle(textLeft, 0, Width - textLeft, HeaderHeight), FontColorNormal, TextFormatFlags.VerticalCenter Or TextFormatFlags.EndEllipsis)
            End Using
            Using p As New Pen(BorderColor, BorderWidth)
                g.DrawRectangle(p, 0, 0, Width - 1, Height - 1)
                g.DrawLine(p, 0, HeaderHeight, Width, HeaderHeight)
            End Using
            MyBase.OnPaint(e)
        End Sub
    End Class

End Namespace
