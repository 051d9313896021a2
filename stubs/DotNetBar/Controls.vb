' Stand-in for DevComponents DotNetBar (the real library is not to be had): labels, buttons
' and editors built on the Windows Forms control each resembles.
Imports System.ComponentModel

Namespace Global.DevComponents.DotNetBar
    Public Class LabelX
        Inherits Label
        Public ReadOnly Property BackgroundStyle As New ElementStyle
        Public Property Symbol As String
        Public Property TextAlignment As StringAlignment
            Get
                Select Case TextAlign
                    Case ContentAlignment.MiddleCenter : Return StringAlignment.Center
                    Case ContentAlignment.MiddleRight : Return StringAlignment.Far
                End Select
                Return StringAlignment.Near
            End Get
            Set(ByVal value As StringAlignment)
                TextAlign = {ContentAlignment.MiddleLeft, ContentAlignment.MiddleCenter, ContentAlignment.MiddleRight}(value)
            End Set
        End Property
    End Class

    ''' <summary>A button; with SubItems it opens them as a menu from its right edge.</summary>
    Public Class ButtonX
        Inherits Button
        Private Const ArrowWidth As Integer = 16
        Public Property ColorTable As eButtonColor
        Public Property Style As eDotNetBarStyle
        Public Property Symbol As String
        Public Property Checked As Boolean
        Public ReadOnly Property SubItems As New SubItemsCollection
        Public Property TextColor As Color
            Get
                Return ForeColor
            End Get
            Set(ByVal value As Color)
                ForeColor = value
            End Set
        End Property

        Protected Overrides Sub OnMouseUp(ByVal e As MouseEventArgs)
            If SubItems.Count > 0 AndAlso e.X >= Width - ArrowWidth Then
                Dim menu As New ContextMenuStrip
                For Each item As BaseItem In SubItems
                    Dim target As BaseItem = item
                    menu.Items.Add(item.Text, Nothing, Sub() target.RaiseClick()).Name = item.Name
                Next
                menu.Show(Me, New Point(0, Height))
                Return
            End If
            MyBase.OnMouseUp(e)
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            If SubItems.Count > 0 Then
                TextRenderer.DrawText(e.Graphics, ChrW(&H25BE), Font, New Rectangle(Width - ArrowWidth, 0, ArrowWidth, Height), ForeColor)
            End If
        End Sub
    End Class
End Namespace

Namespace Global.DevComponents.DotNetBar.Controls
    ''' <summary>A panel that shows its Text as a caption above its controls.</summary>
    Public Class GroupPanel
        Inherits Panel
        Public ReadOnly Property Style As New ElementStyle
        Public ReadOnly Property StyleMouseDown As New ElementStyle
        Public ReadOnly Property StyleMouseOver As New ElementStyle
        Public Property CanvasColor As Color
        Public Property ColorSchemeStyle As eDotNetBarStyle

        <Browsable(True), EditorBrowsable(EditorBrowsableState.Always)>
        Public Overrides Property Text As String
            Get
                Return MyBase.Text
            End Get
            Set(ByVal value As String)
                MyBase.Text = value
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            ControlPaint.DrawBorder(e.Graphics, ClientRectangle, Color.Gray, ButtonBorderStyle.Solid)
            TextRenderer.DrawText(e.Graphics, Text, Font, New Point(4, Height - Font.Height - 2), ForeColor)
        End Sub
    End Class

    Public Class SwitchButton
        Inherits CheckBox
        Public Sub New()
            Appearance = Windows.Forms.Appearance.Button
        End Sub
        Public ReadOnly Property BackgroundStyle As New ElementStyle
        Public Property Style As eDotNetBarStyle
        Public Property OffBackColor As Color
        Public Property OnBackColor As Color
        Public Property SwitchBackColor As Color
        Public Property SwitchBorderColor As Color

        ''' <summary>Draws the switch: its on or off colour, its border and ON or OFF.</summary>
        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            Dim back As Color = If(Checked, OnBackColor, OffBackColor)
            Using brush As New SolidBrush(If(back.IsEmpty, SystemColors.Control, back))
                e.Graphics.FillRectangle(brush, ClientRectangle)
            End Using
            ControlPaint.DrawBorder(e.Graphics, ClientRectangle, If(SwitchBorderColor.IsEmpty, Color.Gray, SwitchBorderColor), ButtonBorderStyle.Solid)
            TextRenderer.DrawText(e.Graphics, If(Checked, "ON", "OFF"), Font, ClientRectangle, ForeColor)
        End Sub
    End Class

    Public Class TextBoxX
        Inherits TextBox
        Public ReadOnly Property Border As New ElementStyle
    End Class

    Public Class ProgressBarX
        Inherits ProgressBar
        Public ReadOnly Property BackgroundStyle As New ElementStyle
        Public Shadows Property Style As eDotNetBarStyle
    End Class

    Public Class CheckBoxX
        Inherits CheckBox
        Public ReadOnly Property BackgroundStyle As New ElementStyle
        Public Property Style As eDotNetBarStyle
    End Class
End Namespace
