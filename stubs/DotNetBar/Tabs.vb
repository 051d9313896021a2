' Stand-in for DevComponents DotNetBar (the real library is not to be had): a tab control whose
' tabs are items attached to panels. Choosing a tab shows its panel and hides the others.
Imports System.Collections.ObjectModel
Imports System.ComponentModel

Namespace Global.DevComponents.DotNetBar
    Public Class TabItem
        Inherits Component
        Private visible_ As Boolean = True
        Friend Owner As TabControl

        Public Sub New()
        End Sub
        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub
        Public Property Name As String
        Public Property Text As String
        Public Property AttachedControl As Control
        Public Property Visible As Boolean
            Get
                Return visible_
            End Get
            Set(ByVal value As Boolean)
                visible_ = value
                If Owner IsNot Nothing Then Owner.RefreshTabs()
            End Set
        End Property
    End Class

    Public Class TabsCollection
        Inherits Collection(Of TabItem)
        Private ReadOnly owner_ As TabControl
        Friend Sub New(ByVal owner As TabControl)
            owner_ = owner
        End Sub
        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As TabItem)
            MyBase.InsertItem(index, item)
            item.Owner = owner_
            owner_.RefreshTabs()
        End Sub
    End Class

    Public Class TabControlPanel
        Inherits Panel
        Public ReadOnly Property Style As New ElementStyle
        Public Property TabItem As TabItem
    End Class

    Public Class TabControl
        Inherits Control
        Implements ISupportInitialize
        Private ReadOnly strip_ As New FlowLayoutPanel With {.Dock = DockStyle.Top, .Height = 27, .WrapContents = False}
        Private selected_ As Integer = -1

        Public Sub New()
            Tabs = New TabsCollection(Me)
            Controls.Add(strip_)
        End Sub
        Public ReadOnly Property Tabs As TabsCollection
        Public Property CanReorderTabs As Boolean
        Public Property SelectedTabFont As Font
        Public Property Style As eTabStripStyle
        Public Property TabLayoutType As eTabLayoutType

        Public Property SelectedTabIndex As Integer
            Get
                Return selected_
            End Get
            Set(ByVal value As Integer)
                selected_ = value
                ShowSelected()
            End Set
        End Property

        ''' <summary>Lays out one button a visible tab, then shows the chosen tab.</summary>
        Friend Sub RefreshTabs()
            strip_.Controls.Clear()
            For i As Integer = 0 To Tabs.Count - 1
                Dim index As Integer = i
                Dim button As New RadioButton With {
                    .Appearance = Appearance.Button, .AutoSize = True, .Text = Tabs(i).Text,
                    .Name = Tabs(i).Name, .Visible = Tabs(i).Visible, .FlatStyle = FlatStyle.Flat}
                AddHandler button.Click, Sub() SelectedTabIndex = index
                strip_.Controls.Add(button)
            Next
            ShowSelected()
        End Sub

        ''' <summary>Shows the chosen tab's panel and hides the others.</summary>
        Private Sub ShowSelected()
            For i As Integer = 0 To Tabs.Count - 1
                If i < strip_.Controls.Count Then CType(strip_.Controls(i), RadioButton).Checked = (i = selected_)
                Dim panel As Control = Tabs(i).AttachedControl
                If panel IsNot Nothing Then
                    panel.Visible = Tabs(i).Visible AndAlso i = selected_
                    If panel.Visible Then panel.BringToFront()
                End If
            Next
        End Sub

        ' The strip docks first so that a panel docked Fill takes the room below it.
        Protected Overrides Sub OnControlAdded(ByVal e As ControlEventArgs)
            MyBase.OnControlAdded(e)
            strip_.SendToBack()
        End Sub

        Protected Overrides Sub OnCreateControl()
            MyBase.OnCreateControl()
            RefreshTabs()
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            RefreshTabs()
        End Sub
    End Class
End Namespace
