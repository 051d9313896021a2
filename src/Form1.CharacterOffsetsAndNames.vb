' Holds three constant tables as enums nested in the form: a numeric offset per character, an
' offset per stable slot, and a 16-bit number per character. The tables carry no code, and Offsets
' and Names are linked only by matching member names. Every Offsets value equals 21232 plus a
' whole multiple of 212. Stables_Offsets values step by 328 from one of two bases, so new entries
' should keep those spacings. Members are not declared in numeric order, so code that needs sorted
' values has to sort them itself.
Partial Public Class Form1
    Inherits Form

    ''' <summary>
    ''' Long is the underlying type, so each member converts straight to a 64-bit offset. The
    ''' largest value here is 60876, well inside that range.
    ''' </summary>
    Public Enum Offsets As Long

#Region "Superstar_Offsets"
        ''' <summary>
        ''' Values step by 212: Stone_Cold_97 is 21444 = 21232 + 212. Writing an offset as 21232 +
        ''' 212 × k gives k = 0 here, so (value − 21232) / 212 yields a member's slot index. That
        ''' division leaves no remainder for any member in this enum.
        ''' </summary>
        [The_Rock] = 21232
        [Stone_Cold_97] = 21444
        [Triple_H] = 21656
        [Undertaker] = 21868
        [Chris_Jericho] = 22080
        ''' <summary>
        ''' Skipped slots show up as larger jumps. 22716 − 22080 = 636 = 3 × 212, so two 212-wide
        ''' positions between Chris_Jericho and Kane have no member. A new member could take one of
        ''' them, for example 22292 (k = 5).
        ''' </summary>
        [Kane] = 22716
        [Booker_T] = 22928
        [Mr_McMahon] = 23140
        [William_Regal] = 23352
        [André_The_Giant] = 23564
        [Big_Show] = 23776
        [Ric_Flair] = 23988
        [Jake_Roberts] = 24200
        [Sgt_Slaughter] = 24624
        [John_Cena] = 24836
        [Shawn_Michaels] = 25048
        [Rick_Rude] = 25260
        [Stephanie_McMahon] = 25472
        [Shane_McMahon] = 26108
        [Batista] = 26532
        [Randy_Orton] = 26744
        [Kofi_Kingston] = 27168
        [Bret_Hart] = 27380
        [Mark_Henry] = 27592
        [Jim_Neidhart] = 27804
        [Santino_Marella] = 28652
        ''' <summary>
        ''' Suffixed variants such as Undertaker_01 and Undertaker_99 are separate members with
        ''' their own offsets (28864 and 39464). They are not aliases of Undertaker at 21868.
        ''' </summary>
        [Undertaker_01] = 28864
        [British_Bulldog] = 29076
        [The_Miz] = 29288
        [Zack_Ryder] = 29500
        [Honky_Tonk_Man] = 29712
        [Layla] = 29924
        [Randy_Savage] = 30136
        [Cactus_Jack] = 30348
        [Mankind] = 30560
        [Dude_Love] = 30772
        [Ultimate_Warrior] = 32044
        [Jack_Swagger] = 33104
        [Col_Mustafa] = 33316
        [General_Adnan] = 33528
        [R_Truth] = 33740
        [Dolph_Ziggler] = 33952
        [Goldust] = 34164
        [Sheamus] = 34376
        [Tyson_Kidd] = 34588
        [Natalya] = 35224
        [Alicia_Fox] = 35436
        [Tamina] = 35648
        [Faarooq] = 35860
        [Ken_Shamrock] = 36072
        [Billy_Gunn] = 36284
        [X_Pac] = 36496
        [Daniel_Bryan] = 36708
        [Bad_News_Barrett] = 36920
        [Jimmy_Uso] = 37132
        [Jey_Uso] = 37344
        [Kevin_Nash] = 37556
        [Ricky_Steamboat] = 37768
        [Vader] = 37980
        [Heath_Slater] = 38404
        [Sin_Cara] = 38616
        [Brock_Lesnar] = 38828
        [The_Rock_03] = 39040
        [Hunter_Hearst_Helmsley] = 39252
        [Undertaker_99] = 39464
        [Chris_Jericho_01] = 39676
        [Kane_01] = 39888
        [Paul_Wight] = 40100
        [Ryback] = 40312
        [Cameron] = 40524
        [Naomi] = 40736
        [Triple_H_01] = 40948
        [Cesaro] = 41160
        [Damien_Mizdow] = 41372
        [Dean_Ambrose] = 41584
        [Roman_Reigns] = 41796
        [Seth_Rollins] = 42008
        [Darren_Young] = 42220
        [Titus_O_Neil] = 42432
        [Big_E] = 43068
        [Fandango] = 43280
        [Brie_Bella] = 43492
        [Nikki_Bella] = 43704
        [Summer_Rae] = 43916
        [Curtis_Axel] = 44128
        [Bray_Wyatt] = 44340
        [Erick_Rowan] = 44764
        [Luke_Harper] = 44976
        [Lex_Luger] = 45188
        [Bam_Bam_Bigelow] = 45400
        [Diamond_Dallas_Page] = 45612
        [Fit_Finlay] = 45824
        [Lord_Steven_Regal] = 46036
        [Sting_99] = 46460
        [Sting_91] = 46672
        [Viktor] = 46884
        [Konnor] = 47096
        [Xavier_Woods] = 47732
        [Neville] = 47944
        [JBL] = 48156
        [Rusev] = 48368
        [Bo_Dallas] = 48580
        [Adam_Rose] = 48792
        [Sami_Zayn] = 49004
        [Paige] = 49852
        [Emma] = 50064
        [Christian] = 51548
        [Edge] = 51760
        [Mark_Henry_98] = 51972
        [Sting] = 52608
        [Kalisto] = 52820
        [Stunning_Steve_Austin] = 53032
        [Superstar_Steve_Austin] = 53244
        [Stone_Cold_03] = 53456
        [Eva_Marie] = 53668
        [Stone_Cold] = 53880
        [Haku] = 54728
        [Mikey_Whipwreck] = 54940
        [Brian_Pillman] = 55152
        [D_Lo_Brown] = 55364
        [Kama_Mustafa] = 56212
        [Rikishi] = 56636
        [Savio_Vega] = 56848
        [Stardust] = 58332
        [Aiden_English] = 58756
        [Baron_Corbin] = 58968
        [Colin_Cassady] = 59180
        [Enzo_Amore] = 59392
        ''' <summary>
        ''' The accented á is part of the identifier. Name-based lookups such as [Enum].Parse need
        ''' the exact accented string, and an unaccented spelling does not match.
        ''' </summary>
        [Finn_Bálor] = 59604
        [Hideo_Itami] = 59816
        [Kevin_Owens] = 60028
        [Simon_Gotch] = 60240
        [Tyler_Breeze] = 60452
        [Arnold_T1] = 60664
        [Arnold_T2] = 60876
        ''' <summary>
        ''' From here to the end, members are listed alphabetically rather than by value, and they
        ''' fill gaps left above. Bobby_Heenan's 31196 is 21232 + 47 × 212, which falls between
        ''' Dude_Love (30772) and Ultimate_Warrior (32044). Any assumption that declaration order
        ''' follows the numbers does not hold for this block.
        ''' </summary>
        [Bobby_Heenan] = 31196
        [Brad_Maddox] = 42856
        [Col_Robert_Parker] = 57484
        [Dok_Hendrix] = 57908
        [Gerald_Briscoe] = 57696
        [Howard_Finkel] = 31620
        [Jerry_Lawler] = 26320
        [Jim_Ross] = 26956
        [Jimmy_Hart] = 30984
        [Lana] = 49216
        [Lilian_Garcia] = 28016
        [Michael_Cole] = 25684
        [Miss_Elizabeth] = 31832
        [Mr_McMahon_1] = 25896
        [Mr_McMahon_2] = 57060
        [Pat_Patterson] = 58120
        [Paul_Bearer] = 31408
        [Paul_Heyman] = 42644
        [Renee_Young] = 54304
        [Rosa_Mendes] = 54516
        [Sensational_Sherri] = 32892
        [Special_Enforcer] = 58544
        [Stephanie_McMahon_2] = 57272
        [Ted_DiBiase] = 24412
        [Tony_Chimel] = 46248
        [Trainer] = 28440
        [WWE_Crew_1] = 34800
        [WWE_Crew_2] = 35012
        [Zeb_Colter] = 47520
#End Region

    End Enum

    ''' <summary>
    ''' Two runs of 70 slots each, matching the region label, with each slot starting 328 past the
    ''' previous one. The values reach 163584 and use Long as in Offsets.
    ''' </summary>
    Public Enum Stables_Offsets As Long

#Region "Stables Offsets - 70"

        ''' <summary>
        ''' Exhibition_Slot_n = 108152 + 328 × (n − 1). As a check, slot 70 is 108152 + 328 × 69 =
        ''' 130784.
        ''' </summary>
        [Exhibition_Slot_1] = 108152
        [Exhibition_Slot_2] = 108480
        [Exhibition_Slot_3] = 108808
        [Exhibition_Slot_4] = 109136
        [Exhibition_Slot_5] = 109464
        [Exhibition_Slot_6] = 109792
        [Exhibition_Slot_7] = 110120
        [Exhibition_Slot_8] = 110448
        [Exhibition_Slot_9] = 110776
        [Exhibition_Slot_10] = 111104
        [Exhibition_Slot_11] = 111432
        [Exhibition_Slot_12] = 111760
        [Exhibition_Slot_13] = 112088
        [Exhibition_Slot_14] = 112416
        [Exhibition_Slot_15] = 112744
        [Exhibition_Slot_16] = 113072
        [Exhibition_Slot_17] = 113400
        [Exhibition_Slot_18] = 113728
        [Exhibition_Slot_19] = 114056
        [Exhibition_Slot_20] = 114384
        [Exhibition_Slot_21] = 114712
        [Exhibition_Slot_22] = 115040
        [Exhibition_Slot_23] = 115368
        [Exhibition_Slot_24] = 115696
        [Exhibition_Slot_25] = 116024
        [Exhibition_Slot_26] = 116352
        [Exhibition_Slot_27] = 116680
        [Exhibition_Slot_28] = 117008
        [Exhibition_Slot_29] = 117336
        [Exhibition_Slot_30] = 117664
        [Exhibition_Slot_31] = 117992
        [Exhibition_Slot_32] = 118320
        [Exhibition_Slot_33] = 118648
        [Exhibition_Slot_34] = 118976
        [Exhibition_Slot_35] = 119304
        [Exhibition_Slot_36] = 119632
        [Exhibition_Slot_37] = 119960
        [Exhibition_Slot_38] = 120288
        [Exhibition_Slot_39] = 120616
        [Exhibition_Slot_40] = 120944
        [Exhibition_Slot_41] = 121272
        [Exhibition_Slot_42] = 121600
        [Exhibition_Slot_43] = 121928
        [Exhibition_Slot_44] = 122256
        [Exhibition_Slot_45] = 122584
        [Exhibition_Slot_46] = 122912
        [Exhibition_Slot_47] = 123240
        [Exhibition_Slot_48] = 123568
        [Exhibition_Slot_49] = 123896
        [Exhibition_Slot_50] = 124224
        [Exhibition_Slot_51] = 124552
        [Exhibition_Slot_52] = 124880
        [Exhibition_Slot_53] = 125208
        [Exhibition_Slot_54] = 125536
        [Exhibition_Slot_55] = 125864
        [Exhibition_Slot_56] = 126192
        [Exhibition_Slot_57] = 126520
        [Exhibition_Slot_58] = 126848
        [Exhibition_Slot_59] = 127176
        [Exhibition_Slot_60] = 127504
        [Exhibition_Slot_61] = 127832
        [Exhibition_Slot_62] = 128160
        [Exhibition_Slot_63] = 128488
        [Exhibition_Slot_64] = 128816
        [Exhibition_Slot_65] = 129144
        [Exhibition_Slot_66] = 129472
        [Exhibition_Slot_67] = 129800
        [Exhibition_Slot_68] = 130128
        [Exhibition_Slot_69] = 130456
        [Exhibition_Slot_70] = 130784

        ''' <summary>
        ''' A second run with the same 328 step. It starts at 140952, which is 10168 = 31 × 328 past
        ''' Exhibition_Slot_70. So Universe_Slot_n = 140952 + 328 × (n − 1), and slot 70 is 163584.
        ''' An Exhibition_Slot_71 at 131112 would still sit well below this run.
        ''' </summary>
        [Universe_Slot_1] = 140952
        [Universe_Slot_2] = 141280
        [Universe_Slot_3] = 141608
        [Universe_Slot_4] = 141936
        [Universe_Slot_5] = 142264
        [Universe_Slot_6] = 142592
        [Universe_Slot_7] = 142920
        [Universe_Slot_8] = 143248
        [Universe_Slot_9] = 143576
        [Universe_Slot_10] = 143904
        [Universe_Slot_11] = 144232
        [Universe_Slot_12] = 144560
        [Universe_Slot_13] = 144888
        [Universe_Slot_14] = 145216
        [Universe_Slot_15] = 145544
        [Universe_Slot_16] = 145872
        [Universe_Slot_17] = 146200
        [Universe_Slot_18] = 146528
        [Universe_Slot_19] = 146856
        [Universe_Slot_20] = 147184
        [Universe_Slot_21] = 147512
        [Universe_Slot_22] = 147840
        [Universe_Slot_23] = 148168
        [Universe_Slot_24] = 148496
        [Universe_Slot_25] = 148824
        [Universe_Slot_26] = 149152
        [Universe_Slot_27] = 149480
        [Universe_Slot_28] = 149808
        [Universe_Slot_29] = 150136
        [Universe_Slot_30] = 150464
        [Universe_Slot_31] = 150792
        [Universe_Slot_32] = 151120
        [Universe_Slot_33] = 151448
        [Universe_Slot_34] = 151776
        [Universe_Slot_35] = 152104
        [Universe_Slot_36] = 152432
        [Universe_Slot_37] = 152760
        [Universe_Slot_38] = 153088
        [Universe_Slot_39] = 153416
        [Universe_Slot_40] = 153744
        [Universe_Slot_41] = 154072
        [Universe_Slot_42] = 154400
        [Universe_Slot_43] = 154728
        [Universe_Slot_44] = 155056
        [Universe_Slot_45] = 155384
        [Universe_Slot_46] = 155712
        [Universe_Slot_47] = 156040
        [Universe_Slot_48] = 156368
        [Universe_Slot_49] = 156696
        [Universe_Slot_50] = 157024
        [Universe_Slot_51] = 157352
        [Universe_Slot_52] = 157680
        [Universe_Slot_53] = 158008
        [Universe_Slot_54] = 158336
        [Universe_Slot_55] = 158664
        [Universe_Slot_56] = 158992
        [Universe_Slot_57] = 159320
        [Universe_Slot_58] = 159648
        [Universe_Slot_59] = 159976
        [Universe_Slot_60] = 160304
        [Universe_Slot_61] = 160632
        [Universe_Slot_62] = 160960
        [Universe_Slot_63] = 161288
        [Universe_Slot_64] = 161616
        [Universe_Slot_65] = 161944
        [Universe_Slot_66] = 162272
        [Universe_Slot_67] = 162600
        [Universe_Slot_68] = 162928
        [Universe_Slot_69] = 163256
        [Universe_Slot_70] = 163584

#End Region

    End Enum

    ''' <summary>
    ''' UShort limits these values to 0 through 65535, and every member here lies between 1100 and
    ''' 1583. Member names mirror Offsets, so a caller can fetch a character's offset and its number
    ''' from the two enums with the same name string.
    ''' </summary>
    Public Enum Names As UShort

#Region "Superstar_Names"
        ''' <summary>
        ''' Numbering starts at 1100 and skips values that have no member, such as 1105 and 1106
        ''' between Chris_Jericho and Kane. These gaps do not track the 212-wide gaps in Offsets.
        ''' For example, Mr_McMahon is 1115, while its offset sits only 9 steps of 212 after
        ''' The_Rock's.
        ''' </summary>
        [The_Rock] = 1100
        [Stone_Cold_97] = 1101
        [Triple_H] = 1102
        [Undertaker] = 1103
        [Chris_Jericho] = 1104
        [Kane] = 1107
        [Booker_T] = 1108
        [Mr_McMahon] = 1115
        [William_Regal] = 1117
        [André_The_Giant] = 1119
        [Big_Show] = 1125
        [Ric_Flair] = 1130
        [Jake_Roberts] = 1132
        [Sgt_Slaughter] = 1138
        [John_Cena] = 1139
        [Shawn_Michaels] = 1145
        [Rick_Rude] = 1146
        [Stephanie_McMahon] = 1147
        [Shane_McMahon] = 1152
        [Batista] = 1160
        [Randy_Orton] = 1161
        [Kofi_Kingston] = 1176
        [Bret_Hart] = 1177
        [Mark_Henry] = 1179
        [Jim_Neidhart] = 1180
        [Santino_Marella] = 1201
        [Undertaker_01] = 1210
        [British_Bulldog] = 1212
        [The_Miz] = 1218
        [Zack_Ryder] = 1219
        [Honky_Tonk_Man] = 1226
        [Layla] = 1228
        [Randy_Savage] = 1232
        [Cactus_Jack] = 1245
        [Mankind] = 1246
        [Dude_Love] = 1247
        [Ultimate_Warrior] = 1254
        [Jack_Swagger] = 1267
        [Col_Mustafa] = 1269
        [General_Adnan] = 1270
        [R_Truth] = 1272
        [Dolph_Ziggler] = 1275
        [Goldust] = 1277
        [Sheamus] = 1279
        [Tyson_Kidd] = 1282
        [Natalya] = 1290
        [Alicia_Fox] = 1297
        [Tamina] = 1299
        [Faarooq] = 1305
        [Ken_Shamrock] = 1311
        [Billy_Gunn] = 1313
        [X_Pac] = 1314
        [Daniel_Bryan] = 1324
        [Bad_News_Barrett] = 1325
        [Jimmy_Uso] = 1332
        [Jey_Uso] = 1333
        [Kevin_Nash] = 1335
        [Ricky_Steamboat] = 1336
        [Vader] = 1337
        [Heath_Slater] = 1339
        [Sin_Cara] = 1342
        [Brock_Lesnar] = 1343
        [The_Rock_03] = 1344
        [Hunter_Hearst_Helmsley] = 1345
        [Undertaker_99] = 1346
        [Chris_Jericho_01] = 1347
        [Kane_01] = 1348
        [Paul_Wight] = 1351
        [Ryback] = 1353
        [Cameron] = 1354
        [Naomi] = 1355
        [Triple_H_01] = 1358
        [Cesaro] = 1359
        [Damien_Mizdow] = 1360
        [Dean_Ambrose] = 1367
        [Roman_Reigns] = 1368
        [Seth_Rollins] = 1369
        [Darren_Young] = 1370
        [Titus_O_Neil] = 1371
        [Big_E] = 1384
        [Fandango] = 1385
        [Brie_Bella] = 1386
        [Nikki_Bella] = 1387
        [Summer_Rae] = 1389
        [Curtis_Axel] = 1397
        [Bray_Wyatt] = 1398
        [Erick_Rowan] = 1400
        [Luke_Harper] = 1401
        [Lex_Luger] = 1402
        [Bam_Bam_Bigelow] = 1403
        [Diamond_Dallas_Page] = 1404
        [Fit_Finlay] = 1405
        [Lord_Steven_Regal] = 1406
        [Sting_99] = 1409
        [Sting_91] = 1410
        [Viktor] = 1413
        [Konnor] = 1414
        [Xavier_Woods] = 1420
        [Neville] = 1422
        [JBL] = 1423
        [Rusev] = 1424
        [Bo_Dallas] = 1425
        [Adam_Rose] = 1428
        [Sami_Zayn] = 1429
        [Paige] = 1434
        [Emma] = 1435
        [Christian] = 1442
        [Edge] = 1444
        [Mark_Henry_98] = 1445
        [Sting] = 1513
        [Kalisto] = 1514
        [Stunning_Steve_Austin] = 1515
        [Superstar_Steve_Austin] = 1516
        [Stone_Cold_03] = 1517
        [Eva_Marie] = 1518
        [Stone_Cold] = 1519
        [Haku] = 1553
        [Mikey_Whipwreck] = 1554
        [Brian_Pillman] = 1555
        [D_Lo_Brown] = 1556
        [Kama_Mustafa] = 1560
        [Rikishi] = 1562
        [Savio_Vega] = 1563
        [Stardust] = 1570
        [Aiden_English] = 1572
        [Baron_Corbin] = 1573
        [Colin_Cassady] = 1574
        [Enzo_Amore] = 1575
        [Finn_Bálor] = 1576
        [Hideo_Itami] = 1577
        [Kevin_Owens] = 1578
        [Simon_Gotch] = 1580
        [Tyler_Breeze] = 1581
        [Arnold_T1] = 1582
        [Arnold_T2] = 1583
        ''' <summary>
        ''' As in Offsets, this closing block is alphabetical by member name rather than numeric,
        ''' and it fills earlier gaps. For example, Bobby_Heenan's 1249 falls between Jimmy_Hart
        ''' (1248) and Paul_Bearer (1251).
        ''' </summary>
        [Bobby_Heenan] = 1249
        [Brad_Maddox] = 1376
        [Col_Robert_Parker] = 1566
        [Dok_Hendrix] = 1568
        [Gerald_Briscoe] = 1567
        [Howard_Finkel] = 1252
        [Jerry_Lawler] = 1153
        [Jim_Ross] = 1172
        [Jimmy_Hart] = 1248
        [Lana] = 1430
        [Lilian_Garcia] = 1189
        [Michael_Cole] = 1150
        [Miss_Elizabeth] = 1253
        [Mr_McMahon_1] = 1151
        [Mr_McMahon_2] = 1564
        [Pat_Patterson] = 1569
        [Paul_Bearer] = 1251
        [Paul_Heyman] = 1374
        [Renee_Young] = 1551
        [Rosa_Mendes] = 1552
        [Sensational_Sherri] = 1263
        [Special_Enforcer] = 1571
        ''' <summary>
        ''' This member is named Stephanie_McMahon_Black_Suit, while the Offsets entry in the same
        ''' position is Stephanie_McMahon_2. Matching the two enums by member name therefore leaves
        ''' this pair unmatched, and a name-based mapping has to treat it on its own.
        ''' </summary>
        [Stephanie_McMahon_Black_Suit] = 1565
        [Ted_DiBiase] = 1136
        [Tony_Chimel] = 1407
        [Trainer] = 1194
        [WWE_Crew_1] = 1287
        [WWE_Crew_2] = 1288
        [Zeb_Colter] = 1419
#End Region

    End Enum

End Class
