' Stand-in for the Janus Ribbon parts that the form uses (form adorner, status bar, label
' command): holders of what the designer sets; the status bar docks at the bottom.

Namespace Janus.Windows.Ribbon
    Public Enum Office2007ColorScheme
        Black
        DarkGray
    End Enum

    Public Class SuperTipSettings
        Public Property ImageListProvider As Object
    End Class

    Public Class SuperTipComponent
        Public Property AutoPopDelay As Integer
        Public Property ImageList As ImageList
    End Class

    Public Class CommandBase
        Public Property Key As String
        Public Property Name As String
        Public Property Text As String
    End Class

    Public Class LabelCommand
        Inherits CommandBase
        Public ReadOnly Property SuperTipSettings As New SuperTipSettings
    End Class

    ''' <summary>
    ''' Form and the colour settings are only stored and change nothing on screen, unlike Janus,
    ''' where the adorner draws the form in the Office 2007 scheme.
    ''' </summary>
    Public Class OfficeFormAdorner
        Inherits Component
        Implements ISupportInitialize
        Public Property Form As Form
        Public Property Office2007ColorScheme As Office2007ColorScheme
        Public Property Office2007CustomColor As Color

        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class RibbonStatusBar
        Inherits StatusStrip
        Public ReadOnly Property LeftPanelCommands As New List(Of CommandBase)
        Public ReadOnly Property SuperTipComponent As New SuperTipComponent
        Public Property Office2007ColorScheme As Office2007ColorScheme
        Public Property Office2007CustomColor As Color
        Public Property UseCompatibleTextRendering As Boolean
        Public Property ImageSize As Size
        Public Property ShowToolTips As Boolean
    End Class
End Namespace
