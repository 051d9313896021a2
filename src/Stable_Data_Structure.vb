''' <summary>
''' Stable_List stores a name and offset and, at construction, reads its Stable_L record through the
''' default Form1 instance; ToString returns the name for list display.
''' </summary>
Public Class Stable_L

    Public Slot_1 As UShort
    Public Slot_2 As UShort
    Public Slot_3 As UShort
    Public Slot_4 As UShort
    Public Slot_5 As UShort

    Public Slot_Number As Byte
    Public S_Name As String
    Public Del_Stable As String

End Class


Public Class Stable_List

    Public Name As String
    Public Stable_Offset As Long
    Public Stab As Stable_L

    Public Sub New(ByVal name As String, ByVal stable_offset As Long)
        Me.Name = name
        Me.Stable_Offset = stable_offset
        ' The read happens eagerly, so each new Stable_List reads at its offset.
        Stab = Form1.ReadStables(stable_offset)
    End Sub
    Public Overrides Function ToString() As String

        Return Name

    End Function
End Class
