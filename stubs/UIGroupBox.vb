' Stand-in for the Janus WinForms controls, which no registry here serves: a container that
' paints its FormatStyle colours and frames its contents by FrameStyle.
Namespace EditControls

    Public Enum FrameStyle
        ''' <summary>No frame: the contents reach the edges.</summary>
        None
        ''' <summary>No border lines: the contents reach the edges.</summary>
        NoBorders
        ''' <summary>A blank border that keeps docked contents 3 pixels from the edges.</summary>
        EmptyBorder
    End Enum

    Public Class UIGroupBox
        Inherits Panel
        Implements System.ComponentModel.ISupportInitialize

        Private _FrameStyle As FrameStyle = FrameStyle.None

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor, True)
        End Sub

        ''' <summary>
        ''' Colours that replace BackColor and ForeColor when UseThemes is off.
        ''' </summary>
        Public ReadOnly Property FormatStyle As New FormatStyle

        ''' <summary>
        ''' On, the box keeps the system's look and ignores FormatStyle.
        ''' </summary>
        Public Property UseThemes As Boolean = True

        Public Property FrameStyle As FrameStyle
            Get
                Return _FrameStyle
            End Get
            Set(value As FrameStyle)
                _FrameStyle = value
                Padding = If(value = FrameStyle.EmptyBorder, New Padding(3), Padding.Empty)
            End Set
        End Property

        Public Overrides Property BackColor As Color
            Get
                Return If(UseThemes OrElse FormatStyle.BackColor.IsEmpty, MyBase.BackColor, FormatStyle.BackColor)
            End Get
            Set(value As Color)
                MyBase.BackColor = value
            End Set
        End Property

        Public Overrides Property ForeColor As Color
            Get
                Return If(UseThemes OrElse FormatStyle.ForeColor.IsEmpty, MyBase.ForeColor, FormatStyle.ForeColor)
            End Get
            Set(value As Color)
                MyBase.ForeColor = value
            End Set
        End Property

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
            SuspendLayout()
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
            ResumeLayout(False)
        End Sub
    End Class

End Namespace
