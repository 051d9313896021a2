''' <summary>
''' Title_List keeps a name and offset and fills TitleStats through Form1.ReadTitles at that offset
''' during construction; ToString returns the name for display in lists.
''' </summary>
Public Class Title_List
    Public Name As String
    Public Offset As Long
    Public TitleStats As Title_Stats

    Public Sub New(ByVal name As String, ByVal offset As Long)
        Me.Name = name
        Me.Offset = offset
        TitleStats = Form1.ReadTitles(offset)
    End Sub
    Public Overrides Function ToString() As String

        Return Name

    End Function

End Class

''' <summary>
''' Holds the champion name, four UShort champion fields, a type byte and a slot byte.
''' </summary>
Public Class Title_Stats
    Public Champ_Name As String
    Public Champion_1 As UShort
    Public Champion_2 As UShort
    Public Champion_3 As UShort
    Public Champion_4 As UShort
    Public Champion_Type As Byte
    Public Slot1 As Byte
End Class
