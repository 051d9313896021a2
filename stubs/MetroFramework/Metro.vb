' Stand-in for MetroFramework (the real library is not to be had): a combo box and a track bar
' built on the Windows Forms controls they resemble, with the style settings the forms use.
Imports System.ComponentModel

Namespace Global.MetroFramework
    Public Enum MetroColorStyle
        [Default]
        Black
        Red
    End Enum

    Public Enum MetroThemeStyle
        [Default]
        Light
        Dark
    End Enum
End Namespace

Namespace Global.MetroFramework.Controls
    Public Class MetroComboBox
        Inherits ComboBox
        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor, True)
        End Sub
        Public Property Style As MetroColorStyle
        Public Property Theme As MetroThemeStyle
        Public Property UseSelectable As Boolean
    End Class

    ''' <summary>A track bar from 0 to Maximum; Value is kept inside that range.</summary>
    Public Class MetroTrackBar
        Inherits TrackBar
        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor, True)
            TickStyle = TickStyle.None
            AutoSize = False
            Maximum = 100
        End Sub
        Public Property Style As MetroColorStyle
        Public Property Theme As MetroThemeStyle
        Public Property MouseWheelBarPartitions As Integer

        <Browsable(True), EditorBrowsable(EditorBrowsableState.Always)>
        Public Overrides Property Text As String
            Get
                Return MyBase.Text
            End Get
            Set(ByVal value As String)
                MyBase.Text = value
            End Set
        End Property

        Public Shadows Event Scroll As ScrollEventHandler

        Protected Overrides Sub OnScroll(ByVal e As EventArgs)
            MyBase.OnScroll(e)
            RaiseEvent Scroll(Me, New ScrollEventArgs(ScrollEventType.ThumbTrack, Value))
        End Sub
    End Class
End Namespace
