' Stand-in for DevComponents DotNetBar (the real library is not to be had): items that hang in
' a shell or under a button and raise Click.
Imports System.Collections.ObjectModel
Imports System.ComponentModel

Namespace Global.DevComponents.DotNetBar
    Public Class BaseItem
        Inherits Component
        Public Property Name As String
        Public Property Text As String
        Public Property Visible As Boolean = True
        Public Property GlobalItem As Boolean
        Public Property Symbol As String
        Public Event Click As EventHandler

        Public Sub RaiseClick()
            OnClick(EventArgs.Empty)
        End Sub

        Protected Overridable Sub OnClick(ByVal e As EventArgs)
            RaiseEvent Click(Me, e)
        End Sub
    End Class

    Public Class ButtonItem
        Inherits BaseItem
    End Class

    Public Class SubItemsCollection
        Inherits Collection(Of BaseItem)
        Public Sub AddRange(ByVal items As BaseItem())
            For Each item As BaseItem In items
                Add(item)
            Next
        End Sub
    End Class
End Namespace

Namespace Global.DevComponents.DotNetBar.Metro
    Public Class MetroTabItem
        Inherits BaseItem
    End Class

    ''' <summary>Holds the shell's caption texts.</summary>
    Public Class SystemTextHolder
        Public Property MaximizeRibbonText As String
        Public Property MinimizeRibbonText As String
        Public Property QatAddItemText As String
        Public Property QatCustomizeMenuLabel As String
        Public Property QatCustomizeText As String
        Public Property QatDialogAddButton As String
        Public Property QatDialogCancelButton As String
        Public Property QatDialogCaption As String
        Public Property QatDialogCategoriesLabel As String
        Public Property QatDialogOkButton As String
        Public Property QatDialogPlacementCheckbox As String
        Public Property QatDialogRemoveButton As String
        Public Property QatPlaceAboveRibbonText As String
        Public Property QatPlaceBelowRibbonText As String
        Public Property QatRemoveItemText As String
    End Class

    ''' <summary>The window's top strip: shows each of its Items as a button that raises the
    ''' item's Click.</summary>
    Public Class MetroShell
        Inherits Panel
        Public ReadOnly Property Items As New SubItemsCollection
        Public ReadOnly Property BackgroundStyle As New ElementStyle
        Public ReadOnly Property SystemText As New SystemTextHolder
        Public Property CaptionVisible As Boolean
        Public Property HelpButtonText As String
        Public Property HelpButtonVisible As Boolean
        Public Property SettingsButtonVisible As Boolean
        Public Property KeyTipsFont As Font
        Public Property TabStripFont As Font

        Protected Overrides Sub OnCreateControl()
            MyBase.OnCreateControl()
            Dim left As Integer = 6
            For Each item As BaseItem In Items
                Dim target As BaseItem = item
                Dim button As New Button With {
                    .Text = item.Text, .Name = item.Name, .Location = New Point(left, 20),
                    .AutoSize = True, .Visible = item.Visible, .FlatStyle = FlatStyle.Flat}
                AddHandler button.Click, Sub() target.RaiseClick()
                Controls.Add(button)
                left += button.PreferredSize.Width + 6
            Next
        End Sub
    End Class
End Namespace
