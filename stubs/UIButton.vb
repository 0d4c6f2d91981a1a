' Stand-in for the Janus WinForms controls, which no registry here serves: a button that paints
' a gradient, its text and its border in the colours of StateStyles.FormatStyle.
Imports System.Drawing.Drawing2D

Namespace EditControls

    Public Class UIButton
        Inherits Button

        Public ReadOnly Property StateStyles As New StateStyles

        ''' <summary>
        ''' Colour of a one-pixel border; empty draws none.
        ''' </summary>
        Public Property FlatBorderColor As Color

        ''' <summary>
        ''' On, the button is painted as a standard button and ignores its styles.
        ''' </summary>
        Public Property UseThemes As Boolean = True

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Dim style As FormatStyle = StateStyles.FormatStyle
            Dim bounds As Rectangle = ClientRectangle
            If UseThemes OrElse bounds.Width = 0 OrElse bounds.Height = 0 Then
                MyBase.OnPaint(e)
                Return
            End If
            Dim back As Color = If(style.BackColor.IsEmpty, BackColor, style.BackColor)
            Dim toColor As Color = If(style.BackColorGradient.IsEmpty, back, style.BackColorGradient)
            Using brush As New LinearGradientBrush(bounds, back, toColor, CType(style.BackgroundGradientMode, LinearGradientMode))
                e.Graphics.FillRectangle(brush, bounds)
            End Using
            TextRenderer.DrawText(e.Graphics, Text, Font, bounds, If(style.ForeColor.IsEmpty, ForeColor, style.ForeColor),
                                  TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter Or TextFormatFlags.WordBreak)
            If Not FlatBorderColor.IsEmpty Then
                ControlPaint.DrawBorder(e.Graphics, bounds, FlatBorderColor, ButtonBorderStyle.Solid)
            End If
        End Sub
    End Class

End Namespace
