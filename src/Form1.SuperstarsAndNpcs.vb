' Builds two fixed tables of WList entries, each pairing a display string with a Long value, and
' copies them into the List_1 and Import_List controls. Superstars2 and NPCs2 only fill the
' Get_Superstars2 and Get_Npcs2 arrays. LoadSuperstars2 and LoadNpcs2 read those arrays, so each
' fill method has to run before its matching load method. Both load methods append to the same two
' controls without clearing them and then turn on sorting, so the final order on screen comes from
' the controls' sorting rather than from array index.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writes indices 0 through 119, which is 120 entries. Get_Superstars2 must therefore have at
    ''' least 120 elements, or the assignment at index 119 throws IndexOutOfRangeException. Any slot
    ''' beyond 119 is left as Nothing, and LoadSuperstars2 will still reach it.
    ''' </summary>
    Sub Superstars2()


        ' The Long values rise with the index in steps that are multiples of 212. For example,
        ' 21232 to 21444 is one step, while 22080 to 22716 is three. The skipped steps leave gaps
        ' that NPCs2 values occupy, such as 26320 between 26108 and 26532.
        Get_Superstars2(0) = New WList("ERICK ROWAN", 21232L)
        Get_Superstars2(1) = New WList("KALISTO", 21444L)
        Get_Superstars2(2) = New WList("ENZO AMORE", 21656L)
        Get_Superstars2(3) = New WList("BIG CASS", 21868L)
        Get_Superstars2(4) = New WList("NEVILLE", 22080L)
        Get_Superstars2(5) = New WList("SASHA BANKS", 22716L)
        Get_Superstars2(6) = New WList("BAYLEY", 22928L)
        Get_Superstars2(7) = New WList("LINDSEY LUCHA", 23140L)
        Get_Superstars2(8) = New WList("JASON JORDAN", 23352L)
        Get_Superstars2(9) = New WList("CHAD GABLE", 23564L)
        Get_Superstars2(10) = New WList("TJ PEREZ", 23776L)
        Get_Superstars2(11) = New WList("MARIO CASSADY", 23988L)
        Get_Superstars2(12) = New WList("MARGARET", 24200L)
        Get_Superstars2(13) = New WList("JINDER MAHAL", 24624L)
        Get_Superstars2(14) = New WList("SHELTON BENJAMIN", 24836L)
        Get_Superstars2(15) = New WList("CHARLOTTE FLAIR", 25048L)
        ' The leading space is kept in the string passed to WList, so it is part of whatever text
        ' the sorted lists compare for this entry.
        Get_Superstars2(16) = New WList(" NICKY", 25260L)
        Get_Superstars2(17) = New WList("NO MERCY CENA", 26108L)
        Get_Superstars2(18) = New WList("BALOR", 26532L)
        Get_Superstars2(19) = New WList("ALICIA FOX", 26744L)
        Get_Superstars2(20) = New WList("ASUKA", 27168L)
        Get_Superstars2(21) = New WList("TONY NESE", 27380L)
        Get_Superstars2(22) = New WList("KEVIN OWENS", 27592L)
        Get_Superstars2(23) = New WList("GIANNA", 27804L)
        Get_Superstars2(24) = New WList("ADRIAN NEVILLE", 28652L)
        Get_Superstars2(25) = New WList("DANIEL BRYAN", 28864L)
        Get_Superstars2(26) = New WList("SUMIT MITTAL", 29076L)
        Get_Superstars2(27) = New WList("BLISS", 29288L)
        Get_Superstars2(28) = New WList("NATALYA", 29500L)
        Get_Superstars2(29) = New WList("PAIGE", 29712L)
        Get_Superstars2(30) = New WList("NEO SANGRIA", 30136L)
        Get_Superstars2(31) = New WList("LACEY EVANS", 30348L)
        Get_Superstars2(32) = New WList("JUDE JAMES", 30560L)
        Get_Superstars2(33) = New WList("DASH WILDER", 30772L)
        Get_Superstars2(34) = New WList("ENZO FINN RAWANO", 32044L)
        Get_Superstars2(35) = New WList("RAVEN", 33104L)
        Get_Superstars2(36) = New WList("JON MOXLEY", 33316L)
        Get_Superstars2(37) = New WList("CHELSEA GREEN", 33528L)
        Get_Superstars2(38) = New WList("BRANDON TATE", 33740L)
        Get_Superstars2(39) = New WList("ROYCE", 33952L)
        Get_Superstars2(40) = New WList("REALIZE", 34164L)
        ' This is the same name as index 38 but with a different value (33740 versus 34376). The
        ' name alone does not identify an entry, and two entries with this name are added to each
        ' list.
        Get_Superstars2(41) = New WList("BRANDON TATE", 34376L)
        Get_Superstars2(42) = New WList("DREW GULAK", 34588L)
        Get_Superstars2(43) = New WList("AIRIER HEAD", 35860L)
        Get_Superstars2(44) = New WList("ARIEL", 36072L)
        Get_Superstars2(45) = New WList("ONIX", 36284L)
        Get_Superstars2(46) = New WList("JIMMY UCE", 36496L)
        Get_Superstars2(47) = New WList("MIKA", 36708L)
        Get_Superstars2(48) = New WList("SUPERNOVA", 36920L)
        Get_Superstars2(49) = New WList("ALFRED HAWN", 37132L)
        Get_Superstars2(50) = New WList("HERO", 37344L)
        Get_Superstars2(51) = New WList("DWAYNE BRADDOCK", 37556L)
        Get_Superstars2(52) = New WList("RIC FLAIR", 37768L)
        Get_Superstars2(53) = New WList("CHEK HOLE", 37980L)
        Get_Superstars2(54) = New WList("ISHYA THUGG", 38404L)
        Get_Superstars2(55) = New WList("KAYE FOSTER", 38616L)
        Get_Superstars2(56) = New WList("CZW", 38828L)
        Get_Superstars2(57) = New WList("MIKE SINGS", 39040L)
        Get_Superstars2(58) = New WList("KANE JR", 39252L)
        Get_Superstars2(59) = New WList("NICKY JR", 39464L)
        Get_Superstars2(60) = New WList("WALTER", 39676L)
        Get_Superstars2(61) = New WList("TAMINA SNOOKA", 39888L)
        Get_Superstars2(62) = New WList("DOLPH ZIGGLER", 40100L)
        Get_Superstars2(63) = New WList("MADDY G", 40312L)
        ' The trailing space stays in the name string exactly as written.
        Get_Superstars2(64) = New WList("KASABIAN ", 40948L)
        Get_Superstars2(65) = New WList("KOFI KINGSTON", 41160L)
        Get_Superstars2(66) = New WList("MARVEL GUY", 41372L)
        Get_Superstars2(67) = New WList("HOMEBOY", 41584L)
        Get_Superstars2(68) = New WList("SOCIOPATH", 41796L)
        Get_Superstars2(69) = New WList("TODD GRISHAM", 42008L)
        Get_Superstars2(70) = New WList("CARMELLA", 42220L)
        Get_Superstars2(71) = New WList("LIO RUSH", 42432L)
        Get_Superstars2(72) = New WList("IVORY", 43068L)
        Get_Superstars2(73) = New WList("ALEISTER BLACK", 43280L)
        Get_Superstars2(74) = New WList("KARL ANDERSON", 44128L)
        Get_Superstars2(75) = New WList("ROSS LIPSON", 44340L)
        Get_Superstars2(76) = New WList("JEFF FARGO", 44764L)
        Get_Superstars2(77) = New WList("GEORGE FARGO", 44976L)
        Get_Superstars2(78) = New WList("RO BLAINES", 45188L)
        Get_Superstars2(79) = New WList("DENNIS ROD", 45400L)
        Get_Superstars2(80) = New WList("CARLO CORDANO", 45612L)
        Get_Superstars2(81) = New WList("NIKKI CROSS", 45824L)
        Get_Superstars2(82) = New WList("BJ LAWLER", 46036L)
        Get_Superstars2(83) = New WList("MANDY ROSE", 46460L)
        Get_Superstars2(84) = New WList("MARK MENZ", 46672L)
        Get_Superstars2(85) = New WList("OTIS", 46884L)
        Get_Superstars2(86) = New WList("DAMIEN SANDOW", 47096L)
        Get_Superstars2(87) = New WList("TIM WHO GISBERT", 47732L)
        Get_Superstars2(88) = New WList("BRAY WYATT", 47944L)
        Get_Superstars2(89) = New WList("NIKOLAI VOLKOFF", 48156L)
        Get_Superstars2(90) = New WList("ANDRE THE GIANT", 48368L)
        Get_Superstars2(91) = New WList("TAMAJIN NITTANDA", 48580L)
        Get_Superstars2(92) = New WList("SMOKES BACON", 48792L)
        Get_Superstars2(93) = New WList("SANTINO MARELLA", 49004L)
        Get_Superstars2(94) = New WList("TAJIRI", 51548L)
        Get_Superstars2(95) = New WList("JSUSPel", 51760L)
        Get_Superstars2(96) = New WList("NICOLA YOHANA", 51972L)
        Get_Superstars2(97) = New WList("RYBAXEL", 52608L)
        Get_Superstars2(98) = New WList("NIKOLAI WOLKOV", 52820L)
        Get_Superstars2(99) = New WList("JOEL GERTNER", 53032L)
        Get_Superstars2(100) = New WList("ROSE KING", 53244L)
        Get_Superstars2(101) = New WList("KHARMA", 53456L)
        Get_Superstars2(102) = New WList("HARRY SMITH", 53880L)
        Get_Superstars2(103) = New WList("MOJO ROWAN", 54728L)
        Get_Superstars2(104) = New WList("SLAM DUNK HART", 54940L)
        Get_Superstars2(105) = New WList("STEAMBOAT CARTER", 55152L)
        Get_Superstars2(106) = New WList("KAMALA", 55364L)
        Get_Superstars2(107) = New WList("JERRY LAWLER", 56212L)
        Get_Superstars2(108) = New WList("SHEAMUS", 56636L)
        Get_Superstars2(109) = New WList("GOLDEN DISCO RHODES", 56848L)
        Get_Superstars2(110) = New WList("MARK ALMOND", 58332L)
        Get_Superstars2(111) = New WList("SANTINO MANIASCO", 58756L)
        Get_Superstars2(112) = New WList("MARK DIAMOND STAR", 58968L)
        Get_Superstars2(113) = New WList("LUCHA CLAUS", 59180L)
        Get_Superstars2(114) = New WList("ULTIMO DRAGON", 59392L)
        Get_Superstars2(115) = New WList("RAY BIG", 59604L)
        Get_Superstars2(116) = New WList("BACKLASH", 59816L)
        Get_Superstars2(117) = New WList("CHRIS BUGS", 60028L)
        Get_Superstars2(118) = New WList("CHRIS MASADA", 60240L)
        Get_Superstars2(119) = New WList("UGO DESTINY", 60452L)

    End Sub
    ''' <summary>
    ''' Copies every slot of Get_Superstars2 into both controls, so Superstars2 must fill the array
    ''' first. Items are appended to whatever the controls already hold, so calling this twice adds
    ''' every entry twice.
    ''' </summary>
    Private Sub LoadSuperstars2()
        For i As Integer = 0 To Get_Superstars2.Length - 1
            List_1.Items.Add(Get_Superstars2(i))
            Import_List.Items.Add(Get_Superstars2(i))
        Next
        ' Sorting is switched on only after all the adds. Both controls end up in their own
        ' ascending order, and the index order from Superstars2 is not kept in the display.
        List_1.Sorted = True
        Import_List.SortOrder = SortOrder.Ascending

    End Sub

    ''' <summary>
    ''' Fills indices 0 through 28, which is 29 entries, so Get_Npcs2 needs at least 29 elements.
    ''' Unlike Superstars2, the values here do not rise with the index.
    ''' </summary>
    Private Sub NPCs2()

        ' Each value here sits on the same 212-step grid as the superstar values, for example
        ' 31196 = 212 × 147 + 32. Several fall in the superstar list's gaps, such as 31196 between
        ' 30984 at index 8 and 31408 at index 16.
        Get_Npcs2(0) = New WList("(CO) REF_Dean_Ambrose", 31196L)
        Get_Npcs2(1) = New WList("(CO) DRG_Goldust_P1", 42856L)
        Get_Npcs2(2) = New WList("(CO) Wrestlemania_Entrance", 57484L)
        Get_Npcs2(3) = New WList("(CO) TGToR_Resurrection", 57908L)
        ' Index 4 holds 57696, which is smaller than 57908 at index 3. Array order here is not
        ' value order, and the display order comes from the sorting applied in LoadNpcs2.
        Get_Npcs2(4) = New WList("(CO) TGToR_Vengeance", 57696L)
        Get_Npcs2(5) = New WList("(CO)DNV_N.Sanada_P1", 31620L)
        Get_Npcs2(6) = New WList("(CO)Brie_Happy", 26320L)
        Get_Npcs2(7) = New WList("(CO)FL_DoublerTag", 26956L)
        Get_Npcs2(8) = New WList("(CO)FLV_Spinebuster", 30984L)
        Get_Npcs2(9) = New WList("(CO)MM_MrMcMahon", 49216L)
        Get_Npcs2(10) = New WList("(CO)BAR_Jericho_LatinFiesta2_Default", 28016L)
        Get_Npcs2(11) = New WList("(CO) MIT_Ace_Debut_Earmuffs_Stair", 25684L)
        Get_Npcs2(12) = New WList("(CO) MIT_Sin_Cara_Pregame", 31832L)
        Get_Npcs2(13) = New WList("(CO) MIT_Brodus_Debut_Car", 25896L)
        Get_Npcs2(14) = New WList("(CO) WM_Hulkamania_P3", 57060L)
        Get_Npcs2(15) = New WList("(CO) Survivor_Team_Cena_Final", 58120L)
        Get_Npcs2(16) = New WList("(CO) HIAC_Kane_P1", 31408L)
        Get_Npcs2(17) = New WList("(CO) SHRW_KalistoRef_P1", 42644L)
        Get_Npcs2(18) = New WList("(CO) Royal_Rumble_2009", 54304L)
        Get_Npcs2(19) = New WList("(CO) NDQ_MysteryMan1_Towers", 54516L)
        Get_Npcs2(20) = New WList("(CO) FL_NoReq_Titles_Midcard_Titles", 32892L)
        Get_Npcs2(21) = New WList("(CO) ICoTB_11_Taker_P2", 58544L)
        Get_Npcs2(22) = New WList("(CO) ICoTB_19_Rollins_P1", 57272L)
        Get_Npcs2(23) = New WList("(CO) Legends_Max_Mini_Go_To_Sleep", 24412L)
        Get_Npcs2(24) = New WList("(CO) bf1_match_11_ddp", 46248L)
        Get_Npcs2(25) = New WList("(CO) ESPN_PPV_Build_Up_Stone_Cold", 28440L)
        Get_Npcs2(26) = New WList("(CO) Undertaker_Retirement_P2", 34800L)
        Get_Npcs2(27) = New WList("(CO) Undertaker_Retirement_P3", 35012L)
        Get_Npcs2(28) = New WList("(CO) FLC_JeriKaneFinish", 47520L)
    End Sub

    ''' <summary>
    ''' Performs the same copy as LoadSuperstars2 but reads Get_Npcs2, so it must run after NPCs2.
    ''' If it runs after LoadSuperstars2, the NPC entries join the superstar entries in the same two
    ''' controls instead of replacing them. It is Public while LoadSuperstars2 is Private, so it can
    ''' also be called from outside the form.
    ''' </summary>
    Public Sub LoadNpcs2()
        For i As Integer = 0 To Get_Npcs2.Length - 1
            List_1.Items.Add(Get_Npcs2(i))
            Import_List.Items.Add(Get_Npcs2(i))
        Next
        ' If LoadSuperstars2 already enabled sorting, these assignments set the same values again.
        ' The NPC entries end up interleaved with the superstar entries according to each
        ' control's ascending order.
        List_1.Sorted = True
        Import_List.SortOrder = SortOrder.Ascending
    End Sub

End Class
