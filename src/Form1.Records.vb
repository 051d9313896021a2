' Builds two fixed catalogues (match entries and DLC entries), loads them into list controls, and
' converts title, wrestler and stable records between objects and fixed-offset fields in the
' shared stream B1. Each Read function moves B1 to the caller's offset minus 32 plus a field
' displacement and fills a new object; its Write or Save partner writes the same fields at the
' same displacements, so any layout change must be made in both. Each array-filling sub must run
' before the matching Load sub. Writers return True on success and False on any exception, and
' fields already written stay written. The Stat_1 handler changes only the selected wrestler
' object, not the stream.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form



    ''' <summary>
    ''' Fills Get_Matches2 slots 0 through 119, so the array needs at least 120 elements or an index
    ''' error is raised partway through. The number grows by 27 per entry: index 2 gets 2001078 + 2
    ''' × 27 = 2001132, and index 119 gets 2001078 + 119 × 27 = 2004291. When inserting or
    ''' reordering entries, keep each number matched to its name rather than to its slot.
    ''' </summary>
    Sub Matches2()
        Get_Matches2(0) = New Match_List("First Blood", 2001078)
        Get_Matches2(1) = New Match_List("Iron Man", 2001105)
        Get_Matches2(2) = New Match_List("Derrango", 2001132)
        Get_Matches2(3) = New Match_List("The Shield Conquers All", 2001159)
        Get_Matches2(4) = New Match_List("Hardcore & Hell", 2001186)
        Get_Matches2(5) = New Match_List("Art of the Submission", 2001213)
        Get_Matches2(6) = New Match_List("Battle for Nitro City", 2001240)
        Get_Matches2(7) = New Match_List("Mecke Race", 2001267)
        Get_Matches2(8) = New Match_List("Belfast Brawl", 2001294)
        Get_Matches2(9) = New Match_List("Luche Libre", 2001321)
        Get_Matches2(10) = New Match_List("49er Challenge", 2001348)
        Get_Matches2(11) = New Match_List("Home Wrecker", 2001375)
        Get_Matches2(12) = New Match_List("Fatal 5-Way-Elimination Match", 2001402)
        Get_Matches2(13) = New Match_List("One Night Stand", 2001429)
        Get_Matches2(14) = New Match_List("Jobber For Hire", 2001456)
        Get_Matches2(15) = New Match_List("Anvil Swing", 2001483)
        Get_Matches2(16) = New Match_List("Last Man Standing", 2001510)
        Get_Matches2(17) = New Match_List("30-Minute Landmine Submission Match", 2001537)
        Get_Matches2(18) = New Match_List("Gimme Some Hellish Dead", 2001564)
        Get_Matches2(19) = New Match_List("Way of the Submission", 2001591)
        Get_Matches2(20) = New Match_List("Return of the Evil Bloodline", 2001618)
        Get_Matches2(21) = New Match_List("Piece of the Fire", 2001645)
        Get_Matches2(22) = New Match_List("No Blood, No Screwjob", 2001672)
        Get_Matches2(23) = New Match_List("What a Game", 2001699)
        Get_Matches2(24) = New Match_List("The Kill Box", 2001726)
        Get_Matches2(25) = New Match_List("Culture in a Match", 2001753)
        Get_Matches2(26) = New Match_List("Singapore Showdown", 2001780)
        Get_Matches2(27) = New Match_List("A Tradition in Two Parts", 2001807)
        Get_Matches2(28) = New Match_List("The Bell Tolls No More", 2001834)
        Get_Matches2(29) = New Match_List("Indiana Plunder", 2001861)
        Get_Matches2(30) = New Match_List("Take the Microphone", 2001888)
        Get_Matches2(31) = New Match_List("Wreak the Havoc", 2001915)
        Get_Matches2(32) = New Match_List("HBK v HHH", 2001942)
        Get_Matches2(33) = New Match_List("A Chicken Fight", 2001969)
        Get_Matches2(34) = New Match_List("The Tower of Doom", 2001996)
        Get_Matches2(35) = New Match_List("Legend vs. Legend", 2002023)
        Get_Matches2(36) = New Match_List("Bullet Club v The Club", 2002050)
        Get_Matches2(37) = New Match_List("Guess Who's Back?", 2002077)
        Get_Matches2(38) = New Match_List("100% Wrestling", 2002104)
        Get_Matches2(39) = New Match_List("Giant-Slayer", 2002131)
        Get_Matches2(40) = New Match_List("Crash TV", 2002158)
        Get_Matches2(41) = New Match_List("The Undertaker v The Phenom", 2002185)
        Get_Matches2(42) = New Match_List("Cold Blooded", 2002212)
        Get_Matches2(43) = New Match_List("A Show for Shaw", 2002239)
        Get_Matches2(44) = New Match_List("Inferno", 2002266)
        Get_Matches2(45) = New Match_List("The Winter Who Saved Summer", 2002293)
        Get_Matches2(46) = New Match_List("Ruthless Aggression", 2002320)
        Get_Matches2(47) = New Match_List("Steel with Hunter", 2002347)
        Get_Matches2(48) = New Match_List("Rotten by Death", 2002374)
        Get_Matches2(49) = New Match_List("Dogfight", 2002401)
        Get_Matches2(50) = New Match_List("Steel v Steel", 2002428)
        Get_Matches2(51) = New Match_List("Denied", 2002455)
        Get_Matches2(52) = New Match_List("Sealed Fate", 2002482)
        Get_Matches2(53) = New Match_List("Wrestling's Long Road", 2002509)
        Get_Matches2(54) = New Match_List("The Mayor vs. the Prince", 2002536)
        Get_Matches2(55) = New Match_List("Diva Dames", 2002563)
        Get_Matches2(56) = New Match_List("All is Fair", 2002590)
        Get_Matches2(57) = New Match_List("Shutdown", 2002617)
        Get_Matches2(58) = New Match_List("The Montreal Screwjob", 2002644)
        Get_Matches2(59) = New Match_List("Bloodline Showdown", 2002671)
        Get_Matches2(60) = New Match_List("Slam into the Mix", 2002698)
        Get_Matches2(61) = New Match_List("Enter the Warzone", 2002725)
        Get_Matches2(62) = New Match_List("Two Heights of Hate, One in a Cage", 2002752)
        Get_Matches2(63) = New Match_List("Tower of Tools", 2002779)
        Get_Matches2(64) = New Match_List("Storm of Chaos in the Windy City", 2002806)
        Get_Matches2(65) = New Match_List("WrestleMania 13", 2002833)
        Get_Matches2(66) = New Match_List("WrestleMania XIV", 2002860)
        Get_Matches2(67) = New Match_List("WrestleMania 14x7", 2002887)
        Get_Matches2(68) = New Match_List("WrestleMania XV", 2002914)
        Get_Matches2(69) = New Match_List("Brawl Out of the Gates", 2002941)
        Get_Matches2(70) = New Match_List("WrestleMania 2000", 2002968)
        Get_Matches2(71) = New Match_List("WrestleMania X-Seven", 2002995)
        Get_Matches2(72) = New Match_List("WrestleMania X8", 2003022)
        Get_Matches2(73) = New Match_List("WrestleMania XIX", 2003049)
        Get_Matches2(74) = New Match_List("Battle of the Billions", 2003076)
        Get_Matches2(75) = New Match_List("WrestleMania XX", 2003103)
        Get_Matches2(76) = New Match_List("WrestleMania 21", 2003130)
        Get_Matches2(77) = New Match_List("WrestleMania XXII", 2003157)
        Get_Matches2(78) = New Match_List("WrestleMania 23", 2003184)
        Get_Matches2(79) = New Match_List("WrestleMania 24", 2003211)
        Get_Matches2(80) = New Match_List("WrestleMania 25", 2003238)
        Get_Matches2(81) = New Match_List("WrestleMania XXVI", 2003265)
        Get_Matches2(82) = New Match_List("WrestleMania XXVII", 2003292)
        Get_Matches2(83) = New Match_List("WrestleMania 28", 2003319)
        Get_Matches2(84) = New Match_List("WrestleMania 29", 2003346)
        Get_Matches2(85) = New Match_List("WrestleMania XXX", 2003373)
        Get_Matches2(86) = New Match_List("WrestleMania 31", 2003400)
        Get_Matches2(87) = New Match_List("WrestleMania 32", 2003427)
        Get_Matches2(88) = New Match_List("WrestleMania 33", 2003454)
        Get_Matches2(89) = New Match_List("WrestleMania 34", 2003481)
        Get_Matches2(90) = New Match_List("Money in the Bank 2010", 2003508)
        Get_Matches2(91) = New Match_List("Money in the Bank 2011", 2003535)
        Get_Matches2(92) = New Match_List("Money in the Bank 2012", 2003562)
        Get_Matches2(93) = New Match_List("Money in the Bank 2013", 2003589)
        Get_Matches2(94) = New Match_List("Money in the Bank 2014", 2003616)
        Get_Matches2(95) = New Match_List("Money in the Bank 2015", 2003643)
        Get_Matches2(96) = New Match_List("Money in the Bank 2016", 2003670)
        Get_Matches2(97) = New Match_List("Money in the Bank 2017", 2003697)
        Get_Matches2(98) = New Match_List("Money in the Bank 2018", 2003724)
        Get_Matches2(99) = New Match_List("Money in the Bank 2019", 2003751)
        Get_Matches2(100) = New Match_List("Money in the Bank 2020", 2003778)
        Get_Matches2(101) = New Match_List("Money in the Bank 2021", 2003805)
        Get_Matches2(102) = New Match_List("Money in the Bank 2022", 2003832)
        Get_Matches2(103) = New Match_List("Money in the Bank 2023", 2003859)
        Get_Matches2(104) = New Match_List("Money in the Bank 2024", 2003886)
        Get_Matches2(105) = New Match_List("Money in the Bank 2025", 2003913)
        Get_Matches2(106) = New Match_List("Money in the Bank 2026", 2003940)
        Get_Matches2(107) = New Match_List("WWE 2K Showdown", 2003967)
        ' These seven names contain a line feed, so the text after the colon sits on a second line
        ' wherever the name is shown.
        Get_Matches2(108) = New Match_List("World Heavyweight Championship: " + vbLf + "First Round", 2003994)
        Get_Matches2(109) = New Match_List("World Heavyweight Championship: " + vbLf + "Second Round", 2004021)
        Get_Matches2(110) = New Match_List("World Heavyweight Championship: " + vbLf + "Third Round", 2004048)
        Get_Matches2(111) = New Match_List("World Heavyweight Championship: " + vbLf + "Fourth Round", 2004075)
        Get_Matches2(112) = New Match_List("World Heavyweight Championship: " + vbLf + "Fifth Round", 2004102)
        Get_Matches2(113) = New Match_List("World Heavyweight Championship: " + vbLf + "Sixth Round", 2004129)
        Get_Matches2(114) = New Match_List("World Heavyweight Championship: " + vbLf + "Seventh Round", 2004156)
        Get_Matches2(115) = New Match_List("WWE Championship Guantlet Match", 2004183)
        Get_Matches2(116) = New Match_List("Intercontinental Championship Match", 2004210)
        Get_Matches2(117) = New Match_List("United States Championship Match", 2004237)
        Get_Matches2(118) = New Match_List("Tag Team Championship Match", 2004264)
        Get_Matches2(119) = New Match_List("Cruiserweight Championship Match", 2004291)
    End Sub

    ''' <summary>
    ''' Adds entries in array order, so the list shows them in the same order Matches2 assigned
    ''' them. Call it only after Matches2, otherwise the slots are still empty.
    ''' </summary>
    Private Sub LoadMatches2()
        For i As Integer = 0 To Get_Matches2.Length - 1
            List_4.Items.Add(Get_Matches2(i))
        Next
    End Sub

    ''' <summary>
    ''' Reads a title record whose fields sit at fixed displacements from TitlesOffsets − 32. The
    ''' four 16-bit champion values are 4 bytes apart (displacements 0, 4, 8, 12), so the two bytes
    ''' after each one are skipped. Two single bytes follow, at 29 and 18. Example: TitlesOffsets =
    ''' 1000 reads at 968, 972, 976, 980, then 997 and 986.
    ''' </summary>
    Shared Function ReadTitles(TitlesOffsets As Long) As Title_Stats
        Dim Titles As New Title_Stats
        B1.Position = (TitlesOffsets - 32)
        Titles.Champion_1 = B1.ReadUInt16
        B1.Position = (TitlesOffsets + 4 - 32)
        Titles.Champion_2 = B1.ReadUInt16
        B1.Position = (TitlesOffsets + 8 - 32)
        Titles.Champion_3 = B1.ReadUInt16
        B1.Position = (TitlesOffsets + 12 - 32)
        Titles.Champion_4 = B1.ReadUInt16
        ' Position is set before every read, so reading byte 29 before byte 18 works. Only the
        ' displacement matters, not the order.
        B1.Position = (TitlesOffsets + 29 - 32)
        Titles.Slot1 = B1.ReadUInt8
        B1.Position = (TitlesOffsets + 18 - 32)
        Titles.Champion_Type = B1.ReadUInt8
        Return Titles
    End Function

    ''' <summary>
    ''' Writes the same six fields at the same displacements ReadTitles uses, so a record read and
    ''' written back unchanged keeps its bytes. The skipped bytes between champion values are left
    ''' as they are.
    ''' </summary>
    Shared Function WriteTitles(TitlesOffsets As Long, Titles As Title_Stats) As Boolean
        Try
            B1.Position = (TitlesOffsets - 32)
            B1.WriteUInt16(Titles.Champion_1)
            B1.Position = (TitlesOffsets + 4 - 32)
            B1.WriteUInt16(Titles.Champion_2)
            B1.Position = (TitlesOffsets + 8 - 32)
            B1.WriteUInt16(Titles.Champion_3)
            B1.Position = (TitlesOffsets + 12 - 32)
            B1.WriteUInt16(Titles.Champion_4)
            B1.Position = (TitlesOffsets + 29 - 32)
            B1.WriteUInt8(Titles.Slot1)
            B1.Position = (TitlesOffsets + 18 - 32)
            B1.WriteUInt8(Titles.Champion_Type)
            ' Any exception ends up returning False. The writes that came before the failure are
            ' not undone.
            Return True
        Catch ex As Exception

        End Try
        Return False
    End Function


    ''' <summary>
    ''' Fills only slots 0 and 1. A longer Get_DLCs2 array would leave empty slots for LoadDLCs2 to
    ''' add.
    ''' </summary>
    Sub DLCs2()

        Get_DLCs2(0) = New WList("Road to WrestleMania Costume Pack", 60664)
        Get_DLCs2(1) = New WList("Accelerator Pack", 60876)

    End Sub

    ''' <summary>
    ''' Each entry goes into both List_1 and Import_List, so the two lists hold the same set. Both
    ''' are switched to ascending order after the adds, so the final order comes from the sort, not
    ''' from the array.
    ''' </summary>
    Private Sub LoadDLCs2()
        For i As Integer = 0 To Get_DLCs2.Length - 1
            List_1.Items.Add(Get_DLCs2(i))
            Import_List.Items.Add(Get_DLCs2(i))
        Next
        List_1.Sorted = True
        Import_List.SortOrder = SortOrder.Ascending
    End Sub

    ''' <summary>
    ''' Runs once when the form first loads. These controls stay disabled or hidden until other code
    ''' changes their Enabled or Visible state.
    ''' </summary>
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        TabControl4.Enabled = False
        TabControl2.Enabled = False
        GroupPanel1.Enabled = False
        TabItem7.Visible = False
    End Sub

    ''' <summary>
    ''' Builds a Wrestler from a record at offset − 32. Each read sets Position explicitly or
    ''' depends on the previous read moving it forward by the value's size. For offset = 1000 the
    ''' base is 968, so Name is read at 978, NameE at 982 and NameC at 976.
    ''' </summary>
    Shared Function ReadCharacter(offset As Long) As Wrestler
        Dim Newcharacter As New Wrestler
        B1.Position = (offset + 10 - 32)
        Newcharacter.Name = B1.ReadUInt16

        B1.Position = (offset + 14 - 32)
        Newcharacter.NameE = B1.ReadUInt16

        B1.Position = (offset + 8 - 32)
        Newcharacter.NameC = B1.ReadUInt16

        B1.Position = (offset + 26 - 32)
        ' Weight1 and Gender1 are consecutive bytes at displacements 26 and 27, because the first
        ' ReadUInt8 moves Position forward by one.
        Newcharacter.Weight1 = B1.ReadUInt8
        Newcharacter.Gender1 = B1.ReadUInt8

        B1.Position = (offset + 22 - 32)
        Newcharacter.Height = B1.ReadUInt16

        B1.Position = (offset + 113 - 32)
        Newcharacter.FaceHeel = B1.ReadUInt8

        B1.Position = (offset + 109 - 32)
        Newcharacter.Brand = B1.ReadUInt8

        B1.Position = (offset + 111 - 32)
        Newcharacter.BrandU = B1.ReadUInt8

        ' Unlocked2 comes first, at displacement 20, and Unlocked1 at 21. SaveCharacter has to
        ' keep this same order.
        B1.Position = (offset + 20 - 32)
        Newcharacter.Unlocked2 = B1.ReadUInt8
        Newcharacter.Unlocked1 = B1.ReadUInt8

        ' Stats1–Stats14 take the 14 bytes from displacement 36 through 49. The next block
        ' restarts at 52, so bytes 50 and 51 are skipped.
        B1.Position = (offset + 36 - 32)
        Newcharacter.Stats1 = B1.ReadUInt8
        Newcharacter.Stats2 = B1.ReadUInt8
        Newcharacter.Stats3 = B1.ReadUInt8
        Newcharacter.Stats4 = B1.ReadUInt8
        Newcharacter.Stats5 = B1.ReadUInt8
        Newcharacter.Stats6 = B1.ReadUInt8
        Newcharacter.Stats7 = B1.ReadUInt8
        Newcharacter.Stats8 = B1.ReadUInt8
        Newcharacter.Stats9 = B1.ReadUInt8
        Newcharacter.Stats10 = B1.ReadUInt8
        Newcharacter.Stats11 = B1.ReadUInt8
        Newcharacter.Stats12 = B1.ReadUInt8
        Newcharacter.Stats13 = B1.ReadUInt8
        Newcharacter.Stats14 = B1.ReadUInt8
        B1.Position = (offset + 52 - 32)
        Newcharacter.Stats15 = B1.ReadUInt8
        Newcharacter.Stats16 = B1.ReadUInt8
        Newcharacter.Stats17 = B1.ReadUInt8
        Newcharacter.Stats18 = B1.ReadUInt8

        ' A1–A8 fill displacements 56 through 63. The ID block begins directly after them at 64.
        B1.Position = (offset + 56 - 32)
        Newcharacter.A1 = B1.ReadUInt8
        Newcharacter.A2 = B1.ReadUInt8
        Newcharacter.A3 = B1.ReadUInt8
        Newcharacter.A4 = B1.ReadUInt8
        Newcharacter.A5 = B1.ReadUInt8
        Newcharacter.A6 = B1.ReadUInt8
        Newcharacter.A7 = B1.ReadUInt8
        Newcharacter.A8 = B1.ReadUInt8

        ' The ten 16-bit IDs are contiguous (64, 66, … 82). Each has its own Position, which gives
        ' the same result as sequential reads.
        B1.Position = (offset + 64 - 32)
        Newcharacter.ID1 = B1.ReadUInt16
        B1.Position = (offset + 66 - 32)
        Newcharacter.ID2 = B1.ReadUInt16
        B1.Position = (offset + 68 - 32)
        Newcharacter.ID3 = B1.ReadUInt16
        B1.Position = (offset + 70 - 32)
        Newcharacter.ID4 = B1.ReadUInt16
        B1.Position = (offset + 72 - 32)
        Newcharacter.ID5 = B1.ReadUInt16
        B1.Position = (offset + 74 - 32)
        Newcharacter.ID6 = B1.ReadUInt16
        B1.Position = (offset + 76 - 32)
        Newcharacter.ID7 = B1.ReadUInt16
        B1.Position = (offset + 78 - 32)
        Newcharacter.ID8 = B1.ReadUInt16
        B1.Position = (offset + 80 - 32)
        Newcharacter.ID9 = B1.ReadUInt16
        B1.Position = (offset + 82 - 32)
        Newcharacter.ID10 = B1.ReadUInt16

        Return Newcharacter

    End Function

    ''' <summary>
    ''' Writes every field ReadCharacter reads, at the same displacements, and leaves the bytes
    ''' neither function touches unchanged (for example 50–51 and the gaps before 109, 111 and 113).
    ''' It returns True once all writes finish and False if any write throws, with earlier fields
    ''' already written.
    ''' </summary>
    Private Function SaveCharacter(ByVal offset As Long, guy As Wrestler) As Boolean
        Try
            B1.Position = (offset + 10 - 32)
            B1.WriteUInt16(guy.Name)

            B1.Position = (offset + 14 - 32)
            B1.WriteUInt16(guy.NameE)

            B1.Position = (offset + 8 - 32)
            B1.WriteUInt16(guy.NameC)

            B1.Position = (offset + 26 - 32)
            B1.WriteUInt8(guy.Weight1)
            B1.WriteUInt8(guy.Gender1)

            B1.Position = (offset + 22 - 32)
            B1.WriteUInt16(guy.Height)

            B1.Position = (offset + 113 - 32)
            B1.WriteUInt8(guy.FaceHeel)

            B1.Position = (offset + 109 - 32)
            B1.WriteUInt8(guy.Brand)

            B1.Position = (offset + 111 - 32)
            B1.WriteUInt8(guy.BrandU)

            ' Unlocked2 goes to displacement 20 and Unlocked1 to 21, matching the read order.
            ' Swapping these two lines would swap the two bytes in the record.
            B1.Position = (offset + 20 - 32)
            B1.WriteUInt8(guy.Unlocked2)
            B1.WriteUInt8(guy.Unlocked1)


            B1.Position = (offset + 36 - 32)
            B1.WriteUInt8(guy.Stats1)
            B1.WriteUInt8(guy.Stats2)
            B1.WriteUInt8(guy.Stats3)
            B1.WriteUInt8(guy.Stats4)
            B1.WriteUInt8(guy.Stats5)
            B1.WriteUInt8(guy.Stats6)
            B1.WriteUInt8(guy.Stats7)
            B1.WriteUInt8(guy.Stats8)
            B1.WriteUInt8(guy.Stats9)
            B1.WriteUInt8(guy.Stats10)
            B1.WriteUInt8(guy.Stats11)
            B1.WriteUInt8(guy.Stats12)
            B1.WriteUInt8(guy.Stats13)
            B1.WriteUInt8(guy.Stats14)


            ' Moving to displacement 52 skips bytes 50 and 51, as ReadCharacter does. Continuing
            ' straight on from Stats14 would shift Stats15–Stats18 by two bytes.
            B1.Position = (offset + 52 - 32)
            B1.WriteUInt8(guy.Stats15)
            B1.WriteUInt8(guy.Stats16)
            B1.WriteUInt8(guy.Stats17)
            B1.WriteUInt8(guy.Stats18)

            B1.Position = (offset + 56 - 32)
            B1.WriteUInt8(guy.A1)
            B1.WriteUInt8(guy.A2)
            B1.WriteUInt8(guy.A3)
            B1.WriteUInt8(guy.A4)
            B1.WriteUInt8(guy.A5)
            B1.WriteUInt8(guy.A6)
            B1.WriteUInt8(guy.A7)
            B1.WriteUInt8(guy.A8)


            ' The IDs are written one after another from displacement 64. Each WriteUInt16 moves
            ' Position forward by 2, so ID10 lands at 82, where ReadCharacter reads it.
            B1.Position = (offset + 64 - 32)
            B1.WriteUInt16(guy.ID1)
            B1.WriteUInt16(guy.ID2)
            B1.WriteUInt16(guy.ID3)
            B1.WriteUInt16(guy.ID4)
            B1.WriteUInt16(guy.ID5)
            B1.WriteUInt16(guy.ID6)
            B1.WriteUInt16(guy.ID7)
            B1.WriteUInt16(guy.ID8)
            B1.WriteUInt16(guy.ID9)
            B1.WriteUInt16(guy.ID10)

            Return True
        Catch ex As Exception

        End Try
        Return False
    End Function

    ''' <summary>
    ''' Reads a stable record based at offset − 32. The name is a UTF-16 string at displacement 108
    ''' with a length argument of 27. Five 16-bit slot values sit contiguously at 0, 2, 4, 6 and 8,
    ''' and a single byte at 15 goes into Slot_Number. Bytes 10–14 are not read.
    ''' </summary>
    Shared Function ReadStables(ByVal offset As Long) As Stable_L
        Dim Stable_D As New Stable_L
        B1.Position = (offset + 108 - 32)
        Stable_D.S_Name = B1.ReadString(StringType.UTF16, 27)
        B1.Position = (offset - 32)
        Stable_D.Slot_1 = B1.ReadUInt16
        B1.Position = (offset + 2 - 32)
        Stable_D.Slot_2 = B1.ReadUInt16
        B1.Position = (offset + 4 - 32)
        Stable_D.Slot_3 = B1.ReadUInt16
        B1.Position = (offset + 6 - 32)
        Stable_D.Slot_4 = B1.ReadUInt16
        B1.Position = (offset + 8 - 32)
        Stable_D.Slot_5 = B1.ReadUInt16
        B1.Position = (offset + 15 - 32)
        Stable_D.Slot_Number = B1.ReadUInt8

        Return Stable_D

    End Function

    ''' <summary>
    ''' Writes the name first, then goes back to the start of the record for the slots, because each
    ''' field is placed by setting Position. The five slots are written sequentially from
    ''' displacement 0, so they land at 0–8 as ReadStables expects. Slot_Number is written at 15 and
    ''' bytes 10–14 are left unchanged.
    ''' </summary>
    Shared Function WriteStables(ByVal Stable_Offset As Long, Stable As Stable_L) As Boolean
        Try
            B1.Position = (Stable_Offset + 108 - 32)
            ' Uses the same encoding and length argument as ReadStables, so a name read and
            ' written back keeps its place and size in the record.
            B1.WriteString(Stable.S_Name, StringType.UTF16, 27)
            B1.Position = (Stable_Offset - 32)
            B1.WriteUInt16(Stable.Slot_1)
            B1.WriteUInt16(Stable.Slot_2)
            B1.WriteUInt16(Stable.Slot_3)
            B1.WriteUInt16(Stable.Slot_4)
            B1.WriteUInt16(Stable.Slot_5)
            B1.Position = (Stable_Offset + 15 - 32)
            B1.WriteUInt8(Stable.Slot_Number)
            Return True
        Catch ex As Exception

        End Try
        Return False

    End Function

    ''' <summary>
    ''' Copies the control's value into the label, then into Stats1 of the wrestler attached to the
    ''' selected List_1 entry. Nothing reaches B1 until SaveCharacter is called with that wrestler.
    ''' When nothing is selected (index −1), only the label changes.
    ''' </summary>
    Private Sub Stat_1_ValueChanged(sender As Object, e As EventArgs) Handles Stat_1.ValueChanged
        Stat_Val_1.Text = Stat_1.Value
        If Not (List_1.SelectedIndex = -1) Then
            ' SelectedItem is treated as a WList, which works because LoadDLCs2 fills List_1 with
            ' WList objects.
            Dim SelectedWrestler As WList = List_1.SelectedItem
            SelectedWrestler.Wrestler.Stats1 = Stat_1.Value
        End If
    End Sub

End Class
