' Stand-in for the Janus WinForms controls, which no registry here serves: the colours that the
' stand-in group box and button paint with.
Namespace UI

    ''' <summary>
    ''' Direction of a button's gradient; the values are those of LinearGradientMode, which paints it.
    ''' </summary>
    Public Enum BackgroundGradientMode
        Vertical = 1
        ForwardDiagonal = 2
        ''' <summary>The backward diagonal.</summary>
        Backward = 3
    End Enum

End Namespace

Namespace EditControls

    ''' <summary>
    ''' Colours of a control; an empty colour leaves the control's own.
    ''' </summary>
    Public Class FormatStyle
        Public Property BackColor As Color
        ''' <summary>The colour the background runs to; empty paints BackColor alone.</summary>
        Public Property BackColorGradient As Color
        Public Property BackgroundGradientMode As UI.BackgroundGradientMode = UI.BackgroundGradientMode.Vertical
        Public Property ForeColor As Color
    End Class

    ''' <summary>
    ''' The styles of a button.
    ''' </summary>
    Public Class StateStyles
        Public ReadOnly Property FormatStyle As New FormatStyle
    End Class

End Namespace
