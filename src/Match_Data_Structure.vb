''' <summary>
''' Match_List pairs a display name with a Long offset and carries a Match_Stats record, and
''' ToString returns the name so list controls show it; the constructor leaves Match_Stats unset.
''' </summary>
Public Class Match_List


    Public Name As String
    Public Matches_Offset As Long
    Public Match_Stats As Match_Stats
    Public Sub New(ByVal name As String, ByVal matches_offset As Long)
        Me.Name = name
        Me.Matches_Offset = matches_offset
    End Sub
    Public Overrides Function ToString() As String

        Return Name

    End Function

End Class

Public Class Match_Stats
    ''' <summary>
    ''' Every option, rule and slot value is held as one Byte.
    ''' </summary>
    Public Post_Match_Replay_1, Interference, Bar_Speed, Ring_Type, Option_1, Option_2, Option_3, Option_4, Option_5, Option_6, Option_7, Option_8, Option_9, Option_10, Option_11, Rule_1, Rule_2, Rule_3, Rule_4, Rule_5, Rule_6, Slot_1, Slot_2, Slot_3, Slot_4 As Byte

End Class
