' Holds the form's file dialog and fixed-size arrays for loaded entries, and releases the
' designer's components when the form is disposed.
Partial Public Class Form1

    Inherits System.Windows.Forms.Form

    Private OFD As New OpenFileDialog
    ''' <summary>
    ''' Visual Basic array bounds are inclusive, so (119) gives 120 slots, indexed 0 to 119.
    ''' </summary>
    Private Get_Superstars2(119) As WList
    Private Get_Divas2(12) As WList
    Private Get_DLCs2(1) As WList
    Private Get_Caws2(100) As WList
    Private Get_Stables2(139) As Stable_List
    Private Get_Titles2(48) As Title_List
    Private Get_CTitles2(39) As Title_List
    Private Get_Npcs2(28) As WList
    Private Get_Matches2(119) As Match_List

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block runs the base Dispose even if releasing the components throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
