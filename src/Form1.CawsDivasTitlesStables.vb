Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills Get_Caws2 with a new WList for each slot, index 0 to 99, on every call, replacing any
    ''' objects from an earlier call. Load_btn_Click runs this after a save is opened, and LoadCaws2
    ''' only reads the array, so this must run before LoadCaws2.
    ''' </summary>
    Private Sub Caws2()
        ' Slot offsets step by 2992, so slot n sits at 173812 + n * 2992, and slot 99 is 173812 +
        ' 296208 = 470020. Names can repeat (Kofi Kingston at 71 and 94), so the offset, not the
        ' name, identifies a slot. The array must hold at least 100 elements before this runs.
        Get_Caws2(0) = New WList("Tyson Kidd", 173812)
        Get_Caws2(1) = New WList("Goldust", 176804)
        Get_Caws2(2) = New WList("The Miz", 179796)
        Get_Caws2(3) = New WList("Chris Jericho", 182788)
        Get_Caws2(4) = New WList("Tugboat", 185780)
        Get_Caws2(5) = New WList("Nikolai Volkoff", 188772)
        Get_Caws2(6) = New WList("Iron Sheik", 191764)
        Get_Caws2(7) = New WList("Ivan Putski", 194756)
        Get_Caws2(8) = New WList("Koko B. Ware", 197748)
        Get_Caws2(9) = New WList("Braun Strowman", 200740)
        Get_Caws2(10) = New WList("Viktor", 203732)
        Get_Caws2(11) = New WList("Renee Young", 206724)
        Get_Caws2(12) = New WList("Mick Foley", 209716)
        Get_Caws2(13) = New WList("Goldberg", 212708)
        Get_Caws2(14) = New WList("CM Punk", 215700)
        Get_Caws2(15) = New WList("Eva Mary", 218692)
        Get_Caws2(16) = New WList("Jerry Lawler", 221684)
        Get_Caws2(17) = New WList("Jim Ross", 224676)
        Get_Caws2(18) = New WList("Mason Ryan", 227668)
        Get_Caws2(19) = New WList("Kai", 230660)
        Get_Caws2(20) = New WList("Curtis Axel", 233652)
        Get_Caws2(21) = New WList("Nash", 236644)
        Get_Caws2(22) = New WList("Stardust", 239636)
        Get_Caws2(23) = New WList("Sunny", 242628)
        Get_Caws2(24) = New WList("Tatanka", 245620)
        Get_Caws2(25) = New WList("Mr. Perfect", 248612)
        Get_Caws2(26) = New WList("Damien Sandow", 251604)
        Get_Caws2(27) = New WList("Rikishi", 254596)
        Get_Caws2(28) = New WList("Bad News Barrett", 257588)
        Get_Caws2(29) = New WList("Darren Young", 260580)
        Get_Caws2(30) = New WList("The Great Khali", 263572)
        Get_Caws2(31) = New WList("Diesel", 266564)
        Get_Caws2(32) = New WList("Sin Cara", 269556)
        Get_Caws2(33) = New WList("Fandango", 272548)
        Get_Caws2(34) = New WList("The Shield", 275540)
        Get_Caws2(35) = New WList("Heath Slater", 278532)
        Get_Caws2(36) = New WList("Wade Barrett", 281524)
        Get_Caws2(37) = New WList("Enzo", 284516)
        Get_Caws2(38) = New WList("Festus", 287508)
        Get_Caws2(39) = New WList("Cesaro", 290500)
        Get_Caws2(40) = New WList("Jinder Mahal", 293492)
        Get_Caws2(41) = New WList("Alberto Del Ria", 296484)
        Get_Caws2(42) = New WList("The Big Show", 299476)
        Get_Caws2(43) = New WList("Rusev", 302468)
        Get_Caws2(44) = New WList("Colin Cassady", 305460)
        Get_Caws2(45) = New WList("Jey Uso", 308452)
        Get_Caws2(46) = New WList("Jimmy Uso", 311444)
        Get_Caws2(47) = New WList("Seth Rollins", 314436)
        Get_Caws2(48) = New WList("Dusty Rhodes", 317428)
        Get_Caws2(49) = New WList("Simeon", 320420)
        Get_Caws2(50) = New WList("Samoa Joe", 323412)
        Get_Caws2(51) = New WList("Finn Balor", 326404)
        Get_Caws2(52) = New WList("Sanity", 329396)
        Get_Caws2(53) = New WList("Sami Zayn", 332388)
        Get_Caws2(54) = New WList("Neville", 335380)
        Get_Caws2(55) = New WList("Tye Dillinger", 338372)
        Get_Caws2(56) = New WList("Baron Corbin", 341364)
        Get_Caws2(57) = New WList("Booker T", 344356)
        Get_Caws2(58) = New WList("Titus ONeil", 347348)
        Get_Caws2(59) = New WList("Shawn Michaels", 350340)
        Get_Caws2(60) = New WList("Brock Lesner", 353332)
        Get_Caws2(61) = New WList("Brian ODonnell", 356324)
        Get_Caws2(62) = New WList("John Laurinaitis", 359316)

        ' Worked check of the stride: slot 63 is 173812 + 63 * 2992 = 173812 + 188496 = 362308.
        Get_Caws2(63) = New WList("Kevin Dunn", 362308)
        Get_Caws2(64) = New WList("Doinks the Clown", 365300)
        Get_Caws2(65) = New WList("Mr. Fuji", 368292)
        Get_Caws2(66) = New WList("Bradshaw", 371284)
        Get_Caws2(67) = New WList("Steve Austin", 374276)
        Get_Caws2(68) = New WList("Ric Flair", 377268)
        Get_Caws2(69) = New WList("Road Dogg", 380260)
        Get_Caws2(70) = New WList("Xavier Woods", 383252)
        Get_Caws2(71) = New WList("Kofi Kingston", 386244)
        Get_Caws2(72) = New WList("ADR", 389236)
        Get_Caws2(73) = New WList("Paul Bearer", 392228)
        Get_Caws2(74) = New WList("Sgt. Slaughterl", 395220)
        Get_Caws2(75) = New WList("Summer Rae", 398212)
        Get_Caws2(76) = New WList("Vader", 401204)
        Get_Caws2(77) = New WList("Dean Ambrose", 404196)
        Get_Caws2(78) = New WList("Howard Finkel", 407188)
        Get_Caws2(79) = New WList("Batista", 410180)
        Get_Caws2(80) = New WList("Tamina", 413172)
        Get_Caws2(81) = New WList("Val Venis", 416164)

        ' Slot 82 is 173812 + 82 * 2992 = 173812 + 245344 = 419156. Check any new or edited entry
        ' against this formula rather than copying a neighbour's offset.
        Get_Caws2(82) = New WList("Paige", 419156)
        Get_Caws2(83) = New WList("Scott Steiner", 422148)
        Get_Caws2(84) = New WList("René Goulet", 425140)
        Get_Caws2(85) = New WList("Lisa Marie Varon", 428132)
        Get_Caws2(86) = New WList("James Ellsworth", 431124)
        Get_Caws2(87) = New WList("Vickie Guerrero", 434116)
        Get_Caws2(88) = New WList("JBL", 437108)
        Get_Caws2(89) = New WList("Rick Rude", 440100)
        Get_Caws2(90) = New WList("Amy Dumas", 443092)
        Get_Caws2(91) = New WList("Justin Gabriel", 446084)
        Get_Caws2(92) = New WList("Sheamus", 449076)
        ' The label is display text only. "Antonio Cesaro" here and "Cesaro" at slot 39 are
        ' separate slots, 54 * 2992 = 161568 apart in offset (452068 - 290500).
        Get_Caws2(93) = New WList("Antonio Cesaro", 452068)
        Get_Caws2(94) = New WList("Kofi Kingston", 455060)
        Get_Caws2(95) = New WList("AJ Styles", 458052)
        Get_Caws2(96) = New WList("Ivory", 461044)
        Get_Caws2(97) = New WList("Kane", 464036)
        Get_Caws2(98) = New WList("Enzo Amore", 467028)
        Get_Caws2(99) = New WList("Big Cass", 470020)

    End Sub
    ''' <summary>
    ''' The loop bound is fixed at 99 instead of Length - 1. Any element past index 99 is never
    ''' listed, and an array shorter than 100 elements throws IndexOutOfRangeException. The same
    ''' object is added to both controls.
    ''' </summary>
    Private Sub LoadCaws2()
        For x As Integer = 0 To 99 Step 1
            List_1.Items.Add(Get_Caws2(x))
            Import_List.Items.Add(Get_Caws2(x))

        Next
    End Sub


    ''' <summary>
    ''' A Sub with no access modifier is Public in a class, unlike the Private loaders. It builds 13
    ''' new WList objects, indexes 0 to 12, and Load_btn_Click calls it right after Superstars2.
    ''' </summary>
    Sub Divas2()

        ' These offsets follow no fixed stride and are not in ascending order (the last entry is
        ' the lowest), so each one has to be kept exactly as listed rather than derived from its
        ' index.
        Get_Divas2(0) = New WList("Nikki Bella", 29924)
        ' Some neighbours sit 212 apart, such as 35224, 35436 and 35648 here, 40524 and 40736, and
        ' 43492 to 43916. The jumps between those runs vary, for example 35648 to 40524 is 4876,
        ' so no single step reproduces the table.
        Get_Divas2(1) = New WList("Kalisto", 35224)
        Get_Divas2(2) = New WList("Charlotte", 35436)
        Get_Divas2(3) = New WList("Rusev", 35648)
        Get_Divas2(4) = New WList("Zack Ryder", 40524)
        Get_Divas2(5) = New WList("Jinder Mahal", 40736)
        Get_Divas2(6) = New WList("Cesaro", 43492)
        Get_Divas2(7) = New WList("Billie Kay", 43704)
        Get_Divas2(8) = New WList("Curtis Axel", 43916)
        ' Sasha Banks and Bayley are again 212 apart (49852, 50064), while Wade Barrett is 3604
        ' further on at 53668.
        Get_Divas2(9) = New WList("Sasha Banks", 49852)
        Get_Divas2(10) = New WList("Bayley", 50064)
        Get_Divas2(11) = New WList("Wade Barrett", 53668)
        Get_Divas2(12) = New WList("Becky Lynch", 25472)

    End Sub
    ''' <summary>
    ''' Divas_btn_Click calls this after clearing List_1, List_2, List_3 and Import_List. When
    ''' reached that way, only the 13 diva entries are present when the sort below runs, and index 0
    ''' afterwards is the first name in sort order.
    ''' </summary>
    Private Sub LoadDivas2()

        ' Every element up to Length - 1 is added, so Divas2 must have assigned all of them first.
        ' These entries join whatever is already in both lists.
        For i As Integer = 0 To Get_Divas2.Length - 1
            List_1.Items.Add(Get_Divas2(i))
            Import_List.Items.Add(Get_Divas2(i))
        Next

        ' Sorting after the adds reorders the whole list, including entries added earlier by
        ' LoadCaws2. A list position then no longer matches an array index, so use the selected
        ' item itself to find its entry.
        List_1.Sorted = True
        ' List_1.Sorted is not set back to False here, so it stays True after this returns. Items
        ' later added to List_1, such as by LoadCaws2 after Caws_btn_Click, are then placed in
        ' sorted order as well.
        Import_List.SortOrder = System.Windows.Forms.SortOrder.Ascending

    End Sub

    ''' <summary>
    ''' A Public fill of 49 Title_List entries, indexes 0 to 48, each a new object on every call.
    ''' Load_btn_Click runs it after Caws2, and LoadTitles2 copies the entries into List_3.
    ''' </summary>
    Sub Titles2()

        ' Offsets step by 672 from 1236230, so entry n sits at 1236230 + n * 672, and entry 48 is
        ' 1236230 + 32256 = 1268486. Several names appear more than once, so the offset is what
        ' identifies an entry.
        Get_Titles2(0) = New Title_List("1500000 Dollar Championship 15", 1236230)
        Get_Titles2(1) = New Title_List("Attitude Era Championship 15", 1236902)
        Get_Titles2(2) = New Title_List("Attitude Era IC Championship 15", 1237574)
        Get_Titles2(3) = New Title_List("Attitude Era Womens Championship 15", 1238246)
        Get_Titles2(4) = New Title_List("Cruiserweight Championship 15", 1238918)
        Get_Titles2(5) = New Title_List("European Bulldog Championship 15", 1239590)
        Get_Titles2(6) = New Title_List("European Championship 15", 1240262)
        Get_Titles2(7) = New Title_List("Hart Trophy Championship 15", 1240934)
        Get_Titles2(8) = New Title_List("Heavyweight Championship 15", 1241606)
        Get_Titles2(9) = New Title_List("Intercontinental Championship 15", 1242278)

        ' Entry 10 is 1236230 + 10 * 672 = 1236230 + 6720 = 1242950.
        Get_Titles2(10) = New Title_List("United States Championship 15", 1242950)
        Get_Titles2(11) = New Title_List("World Championship 15", 1243622)
        Get_Titles2(12) = New Title_List("Olympic Gold Medal 15", 1244294)
        Get_Titles2(13) = New Title_List("Olympic Silver Medal 15", 1244966)
        Get_Titles2(14) = New Title_List("Olympic Bronze Medal 15", 1245638)
        Get_Titles2(15) = New Title_List("NXT Championship 15", 1246310)
        Get_Titles2(16) = New Title_List("NXT Tag Team Championship 15", 1246982)
        Get_Titles2(17) = New Title_List("Intercontinental Old School Championship 15", 1247654)
        Get_Titles2(18) = New Title_List("Smackdown Womens Championship 15", 1248326)
        Get_Titles2(19) = New Title_List("Smackdown World Championship 15", 1248998)

        Get_Titles2(20) = New Title_List("ECW Championship 15", 1249670)
        Get_Titles2(21) = New Title_List("ECW Tag Team Championship 15", 1250342)
        Get_Titles2(22) = New Title_List("United Kingdom Championship 15", 1251014)
        Get_Titles2(23) = New Title_List("NWA Womens Championship 15", 1251686)
        Get_Titles2(24) = New Title_List("Raw Womens Championship 15", 1252358)
        Get_Titles2(25) = New Title_List("WWE World Tag Team Championship 15", 1253030)
        Get_Titles2(26) = New Title_List("WWE United States Tag Team Championship 15", 1253702)
        Get_Titles2(27) = New Title_List("WWE Intercontinental Tag Team Championship 15", 1254374)
        Get_Titles2(28) = New Title_List("Slammy Award 15", 1255046)
        Get_Titles2(29) = New Title_List("Hardcore Championship 15", 1255718)

        Get_Titles2(30) = New Title_List("WCW United States Tag Team Championship 15", 1256390)
        Get_Titles2(31) = New Title_List("WCW World Tag Team Championship 15", 1257062)
        Get_Titles2(32) = New Title_List("WCW World Championship 15", 1257734)
        Get_Titles2(33) = New Title_List("WCW Womens Championship 15", 1258406)
        Get_Titles2(34) = New Title_List("WWE World Heavyweight Championship 15", 1259078)
        Get_Titles2(35) = New Title_List("WWE Tag Team Championship 15", 1259750)
        Get_Titles2(36) = New Title_List("WWE Womens Tag Team Championship 15", 1260422)
        Get_Titles2(37) = New Title_List("WWE Crusierweight Championship 15", 1261094)
        Get_Titles2(38) = New Title_List("WWE Intercontinental Championship 15", 1261766)
        Get_Titles2(39) = New Title_List("WWE Hardcore Division 15", 1262438)

        Get_Titles2(40) = New Title_List("WWE United States Championship 15", 1263110)
        Get_Titles2(41) = New Title_List("WWE Womans Championship 15", 1263782)
        Get_Titles2(42) = New Title_List("WWE Cruisserweight Title 15", 1264454)
        ' "WWE Intercontinental Championship 15" is used at entries 38, 43 and 45, at offsets
        ' 1261766, 1265126 and 1266470. For example, 1236230 + 43 * 672 = 1236230 + 28896 =
        ' 1265126.
        Get_Titles2(43) = New Title_List("WWE Intercontinental Championship 15", 1265126)
        Get_Titles2(44) = New Title_List("WWE Heavyweight Championship 15", 1265798)
        Get_Titles2(45) = New Title_List("WWE Intercontinental Championship 15", 1266470)
        Get_Titles2(46) = New Title_List("WWE Smackdown Tag Team Championship 15", 1267142)
        ' This entry has the same label as entry 16 (1246982). The two are 31 * 672 = 20832 apart.
        Get_Titles2(47) = New Title_List("NXT Tag Team Championship 15", 1267814)
        Get_Titles2(48) = New Title_List("WWE Smackdown Womens Champion 15", 1268486)

    End Sub

    ''' <summary>
    ''' Between the last Titles2 offset, 1268486, and the first one here, 1273190, lie 4704 = 7 *
    ''' 672. Stride positions 49 to 54 (1269158 to 1272518) are therefore named by neither array.
    ''' </summary>
    Sub CTitles2()

        ' Custom belt offsets continue the 672 stride used by Titles2, placed as if they followed
        ' it at index 55: 1236230 + 55 * 672 = 1273190. Entry n here sits at 1273190 + n * 672, so
        ' entry 39 is 1273190 + 26208 = 1299398. Every entry has the same name, so only the offset
        ' tells them apart.
        Get_CTitles2(0) = New Title_List("Championship Belt 15", 1273190)
        Get_CTitles2(1) = New Title_List("Championship Belt 15", 1273862)
        Get_CTitles2(2) = New Title_List("Championship Belt 15", 1274534)
        Get_CTitles2(3) = New Title_List("Championship Belt 15", 1275206)
        Get_CTitles2(4) = New Title_List("Championship Belt 15", 1275878)
        Get_CTitles2(5) = New Title_List("Championship Belt 15", 1276550)
        Get_CTitles2(6) = New Title_List("Championship Belt 15", 1277222)
        Get_CTitles2(7) = New Title_List("Championship Belt 15", 1277894)
        Get_CTitles2(8) = New Title_List("Championship Belt 15", 1278566)
        Get_CTitles2(9) = New Title_List("Championship Belt 15", 1279238)

        ' Entry 10 is 1273190 + 10 * 672 = 1273190 + 6720 = 1279910.
        Get_CTitles2(10) = New Title_List("Championship Belt 15", 1279910)
        Get_CTitles2(11) = New Title_List("Championship Belt 15", 1280582)
        Get_CTitles2(12) = New Title_List("Championship Belt 15", 1281254)
        Get_CTitles2(13) = New Title_List("Championship Belt 15", 1281926)
        Get_CTitles2(14) = New Title_List("Championship Belt 15", 1282598)
        Get_CTitles2(15) = New Title_List("Championship Belt 15", 1283270)
        Get_CTitles2(16) = New Title_List("Championship Belt 15", 1283942)
        Get_CTitles2(17) = New Title_List("Championship Belt 15", 1284614)
        Get_CTitles2(18) = New Title_List("Championship Belt 15", 1285286)
        Get_CTitles2(19) = New Title_List("Championship Belt 15", 1285958)
        Get_CTitles2(20) = New Title_List("Championship Belt 15", 1286630)
        Get_CTitles2(21) = New Title_List("Championship Belt 15", 1287302)
        Get_CTitles2(22) = New Title_List("Championship Belt 15", 1287974)
        Get_CTitles2(23) = New Title_List("Championship Belt 15", 1288646)
        Get_CTitles2(24) = New Title_List("Championship Belt 15", 1289318)
        Get_CTitles2(25) = New Title_List("Championship Belt 15", 1289990)
        Get_CTitles2(26) = New Title_List("Championship Belt 15", 1290662)
        Get_CTitles2(27) = New Title_List("Championship Belt 15", 1291334)
        Get_CTitles2(28) = New Title_List("Championship Belt 15", 1292006)

        ' Entry 29 is 1273190 + 29 * 672 = 1273190 + 19488 = 1292678.
        Get_CTitles2(29) = New Title_List("Championship Belt 15", 1292678)
        Get_CTitles2(30) = New Title_List("Championship Belt 15", 1293350)
        Get_CTitles2(31) = New Title_List("Championship Belt 15", 1294022)
        Get_CTitles2(32) = New Title_List("Championship Belt 15", 1294694)
        Get_CTitles2(33) = New Title_List("Championship Belt 15", 1295366)
        Get_CTitles2(34) = New Title_List("Championship Belt 15", 1296038)
        Get_CTitles2(35) = New Title_List("Championship Belt 15", 1296710)
        Get_CTitles2(36) = New Title_List("Championship Belt 15", 1297382)
        Get_CTitles2(37) = New Title_List("Championship Belt 15", 1298054)
        Get_CTitles2(38) = New Title_List("Championship Belt 15", 1298726)
        Get_CTitles2(39) = New Title_List("Championship Belt 15", 1299398)

    End Sub

    ''' <summary>
    ''' Nothing here clears List_3, so calling this and LoadTitles2 appends one set after the other.
    ''' The call order decides which set is shown first.
    ''' </summary>
    Private Sub LoadCTitles2()

        ' The custom belts are added in array order. Nothing sorts List_3 here, so its order is
        ' simply the order of these adds.
        For i As Integer = 0 To Get_CTitles2.Length - 1
            ' This array and Get_Titles2 are both filled with Title_List objects. An item taken
            ' from List_3 is therefore a Title_List whichever loader added it, and only its offset
            ' tells a custom belt from a named title.
            List_3.Items.Add(Get_CTitles2(i))
        Next

    End Sub

    ''' <summary>
    ''' Nothing here clears List_3, so these belts are appended after any entries already there.
    ''' </summary>
    Private Sub LoadTitles2()

        ' Category buttons such as Superstar_btn_Click clear List_3. Titles loaded before a
        ' category switch are gone until this runs again.
        For i As Integer = 0 To Get_Titles2.Length - 1
            List_3.Items.Add(Get_Titles2(i))
        Next

    End Sub

    ''' <summary>
    ''' One entry for each Stables_Offsets member, Exhibition Slot 1 to 70 then Universe Slot 1 to
    ''' 70, named after the member with spaces for underscores.
    ''' </summary>
    Sub Stables()
        ' i is the write position in Get_Stables2. The array must hold at least one element per
        ' Stables_Offsets member, or the write after its last element throws
        ' IndexOutOfRangeException.
        Dim i As Integer = 0
        ' Enum.GetValues returns the members sorted by their numeric value, not by declaration
        ' order. Get_Stables2 is therefore filled in ascending offset order.
        For Each slot As Stables_Offsets In [Enum].GetValues(GetType(Stables_Offsets))
            ' The enum value itself is passed as the offset. Its member name, with each underscore
            ' turned into a space (A_B becomes "A B"), is the display text.
            Get_Stables2(i) = New Stable_List(slot.ToString.Replace("_", " "), slot)
            i += 1
        Next
    End Sub

    ''' <summary>
    ''' Appends to List_2 without clearing or sorting it. Stables must have filled the array first,
    ''' and the list order matches the order Stables wrote.
    ''' </summary>
    Private Sub LoadStables()
        For i As Integer = 0 To Get_Stables2.Length - 1
            List_2.Items.Add(Get_Stables2(i))
        Next
    End Sub


End Class
