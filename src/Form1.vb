' Declares the form's DotNetBar tab panels and tab items, plus fields for an STFS package, a
' WWE2K16 object and three RWStream streams.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods handle these controls' events through Handles clauses.
    ''' </summary>
    Friend WithEvents TabControlPanel28 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents TabItem24 As DevComponents.DotNetBar.TabItem
    Friend WithEvents TabControlPanel25 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents TabItem23 As DevComponents.DotNetBar.TabItem
    Friend WithEvents TabControlPanel13 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents TabItem13 As DevComponents.DotNetBar.TabItem

    ''' <summary>
    ''' Dim at class level makes these fields Private.
    ''' </summary>
    Dim SR As Isolib.STFSPackage.Stfs
    Dim WWE As WWE2K16
    ''' <summary>
    ''' Unlike B2 and B3, B1 is Shared, so every Form1 instance reads and writes the same stream.
    ''' </summary>
    Private Shared B1 As Isolib.IOPackage.RWStream
    Dim B2 As Isolib.IOPackage.RWStream
    Dim B3 As Isolib.IOPackage.RWStream

End Class
