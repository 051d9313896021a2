Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Selectors"
    ''' <summary>
    ''' Each member here is the same-named IDs member plus 6000, e.g. The_Rock is 6100 here and 100
    ''' in IDs. Add or change both enums together. Member names must match the combo text with
    ''' spaces turned into underscores, or Enum.Parse fails.
    ''' </summary>
    Public Enum ENames As UInt16
        ''' <summary>
        ''' Parsing works by member name, so declaration order and value order do not matter to the
        ''' handlers in this file. Values run from 6100 to 6583 and fit in UInt16. Combo text must
        ''' match each name character for character, including the accented letters in two members,
        ''' because Enum.Parse as called here is case-sensitive.
        ''' </summary>
        The_Rock = 6100
        Stone_Cold_97 = 6101
        Triple_H = 6102
        Undertaker = 6103
        Chris_Jericho = 6104
        Kane = 6107
        Booker_T = 6108
        Mr_McMahon = 6115
        William_Regal = 6117
        André_The_Giant = 6119
        Big_Show = 6125
        Ric_Flair = 6130
        Jake_Roberts = 6132
        Sgt_Slaughter = 6138
        John_Cena = 6139
        Shawn_Michaels = 6145
        Rick_Rude = 6146
        Stephanie_McMahon = 6147
        Shane_McMahon = 6152
        Batista = 6160
        Randy_Orton = 6161
        Kofi_Kingston = 6176
        Bret_Hart = 6177
        Mark_Henry = 6179
        Jim_Neidhart = 6180
        Santino_Marella = 6201
        ''' <summary>
        ''' Members that differ only by a numeric suffix are separate entries with separate values,
        ''' here 6210 against 6103 for the unsuffixed form. The suffix must therefore appear in the
        ''' combo text, or Parse returns the other member or throws.
        ''' </summary>
        Undertaker_01 = 6210
        British_Bulldog = 6212
        The_Miz = 6218
        Zack_Ryder = 6219
        Honky_Tonk_Man = 6226
        Layla = 6228
        Randy_Savage = 6232
        Cactus_Jack = 6245
        Mankind = 6246
        Dude_Love = 6247
        Ultimate_Warrior = 6254
        Jack_Swagger = 6267
        Col_Mustafa = 6269
        General_Adnan = 6270
        R_Truth = 6272
        Dolph_Ziggler = 6275
        Goldust = 6277
        Sheamus = 6279
        Tyson_Kidd = 6282
        Natalya = 6290
        Alicia_Fox = 6297
        Tamina = 6299
        Faarooq = 6305
        Ken_Shamrock = 6311
        Billy_Gunn = 6313
        ''' <summary>
        ''' An underscore inside a name stands for a space in the combo text. Only spaces are
        ''' replaced before parsing, so text with a hyphen or apostrophe at that spot does not
        ''' parse.
        ''' </summary>
        X_Pac = 6314
        Daniel_Bryan = 6324
        Bad_News_Barrett = 6325
        Jimmy_Uso = 6332
        Jey_Uso = 6333
        Kevin_Nash = 6335
        Ricky_Steamboat = 6336
        Vader = 6337
        Heath_Slater = 6339
        Sin_Cara = 6342
        Brock_Lesnar = 6343
        The_Rock_03 = 6344
        Hunter_Hearst_Helmsley = 6345
        Undertaker_99 = 6346
        Chris_Jericho_01 = 6347
        Kane_01 = 6348
        Paul_Wight = 6351
        Ryback = 6353
        Cameron = 6354
        Naomi = 6355
        Triple_H_01 = 6358
        Cesaro = 6359
        Damien_Mizdow = 6360
        Dean_Ambrose = 6367
        Roman_Reigns = 6368
        Seth_Rollins = 6369
        Darren_Young = 6370
        Titus_O_Neil = 6371
        Big_E = 6384
        Fandango = 6385
        Brie_Bella = 6386
        Nikki_Bella = 6387
        Summer_Rae = 6389
        Curtis_Axel = 6397
        Bray_Wyatt = 6398
        Erick_Rowan = 6400
        Luke_Harper = 6401
        Lex_Luger = 6402
        Bam_Bam_Bigelow = 6403
        Diamond_Dallas_Page = 6404
        Fit_Finlay = 6405
        Lord_Steven_Regal = 6406
        Sting_99 = 6409
        Sting_91 = 6410
        Viktor = 6413
        Konnor = 6414
        Xavier_Woods = 6420
        Neville = 6422
        JBL = 6423
        Rusev = 6424
        Bo_Dallas = 6425
        Adam_Rose = 6428
        Sami_Zayn = 6429
        Paige = 6434
        Emma = 6435
        Christian = 6442
        Edge = 6444
        Mark_Henry_98 = 6445
        ''' <summary>
        ''' Values jump here from 6445 to 6513, and the run 6446 to 6512 has no members. This
        ''' matches IDs, where 512 is Empty and the wrestler ids resume at 513.
        ''' </summary>
        Sting = 6513
        Kalisto = 6514
        Stunning_Steve_Austin = 6515
        Superstar_Steve_Austin = 6516
        Stone_Cold_03 = 6517
        Eva_Marie = 6518
        Stone_Cold = 6519
        ''' <summary>
        ''' The gap from 6520 to 6552 is partly filled by the name-ordered block further down, which
        ''' holds 6551 and 6552.
        ''' </summary>
        Haku = 6553
        Mikey_Whipwreck = 6554
        Brian_Pillman = 6555
        D_Lo_Brown = 6556
        Kama_Mustafa = 6560
        Rikishi = 6562
        Savio_Vega = 6563
        Stardust = 6570
        Aiden_English = 6572
        Baron_Corbin = 6573
        Colin_Cassady = 6574
        Enzo_Amore = 6575
        Finn_Bálor = 6576
        Hideo_Itami = 6577
        Kevin_Owens = 6578
        Simon_Gotch = 6580
        Tyler_Breeze = 6581
        Arnold_T1 = 6582
        Arnold_T2 = 6583
        ''' <summary>
        ''' From here the members are listed by name, not by value, and their values fill gaps in
        ''' the run above. For example, 6249 lies between 6247 and 6254. Enum.GetNames returns names
        ''' sorted by value, so a list built that way would not show these last.
        ''' </summary>
        Bobby_Heenan = 6249
        Brad_Maddox = 6376
        Col_Robert_Parker = 6566
        Dok_Hendrix = 6568
        Gerald_Briscoe = 6567
        Howard_Finkel = 6252
        Jerry_Lawler = 6153
        Jim_Ross = 6172
        Jimmy_Hart = 6248
        Lana = 6430
        Lilian_Garcia = 6189
        Michael_Cole = 6150
        Miss_Elizabeth = 6253
        Mr_McMahon_1 = 6151
        Mr_McMahon_2 = 6564
        Pat_Patterson = 6569
        Paul_Bearer = 6251
        Paul_Heyman = 6374
        Renee_Young = 6551
        Rosa_Mendes = 6552
        Sensational_Sherri = 6263
        Special_Enforcer = 6571
        Stephanie_McMahon_Black_Suit = 6565
        Ted_DiBiase = 6136
        Tony_Chimel = 6407
        Trainer = 6194
        WWE_Crew_1 = 6287
        WWE_Crew_2 = 6288
        ''' <summary>
        ''' The last declared member is not the largest. The largest value is 6583, so the highest
        ''' member cannot be found by taking the last one.
        ''' </summary>
        Zeb_Colter = 6419
    End Enum
    ''' <summary>
    ''' Slot_1 to Slot_100 take 0 to 99, wrestler ids start at 100, Empty is 512 and Vacant is 1024.
    ''' No two members share a value, so a numeric value maps back to exactly one name.
    ''' </summary>
    Public Enum IDs As UInt16
        ''' <summary>
        ''' Vacant and Empty are declared first but are not the lowest values. ENames has no members
        ''' for Vacant, Empty or the slots, so only parsing against IDs accepts those texts.
        ''' </summary>
        Vacant = 1024
        ''' <summary>
        ''' Wrestler ids lie on both sides of Empty: 100 to 445 below it and 513 to 583 above it.
        ''' Comparing a value with 512 therefore does not separate wrestlers from Empty; only an
        ''' equality test does.
        ''' </summary>
        Empty = 512
        ''' <summary>
        ''' For every wrestler member, the IDs value plus 6000 equals the ENames value of the same
        ''' name, for example 583 + 6000 = 6583. Changing one enum alone leaves the two combos
        ''' storing values that no longer correspond.
        ''' </summary>
        The_Rock = 100
        Stone_Cold_97 = 101
        Triple_H = 102
        Undertaker = 103
        Chris_Jericho = 104
        Kane = 107
        Booker_T = 108
        Mr_McMahon = 115
        William_Regal = 117
        André_The_Giant = 119
        Big_Show = 125
        Ric_Flair = 130
        Jake_Roberts = 132
        Sgt_Slaughter = 138
        John_Cena = 139
        Shawn_Michaels = 145
        Rick_Rude = 146
        Stephanie_McMahon = 147
        Shane_McMahon = 152
        Batista = 160
        Randy_Orton = 161
        Kofi_Kingston = 176
        Bret_Hart = 177
        Mark_Henry = 179
        Jim_Neidhart = 180
        Santino_Marella = 201
        Undertaker_01 = 210
        British_Bulldog = 212
        The_Miz = 218
        Zack_Ryder = 219
        Honky_Tonk_Man = 226
        Layla = 228
        Randy_Savage = 232
        Cactus_Jack = 245
        Mankind = 246
        Dude_Love = 247
        Ultimate_Warrior = 254
        Jack_Swagger = 267
        Col_Mustafa = 269
        General_Adnan = 270
        R_Truth = 272
        Dolph_Ziggler = 275
        Goldust = 277
        Sheamus = 279
        Tyson_Kidd = 282
        Natalya = 290
        Alicia_Fox = 297
        Tamina = 299
        Faarooq = 305
        Ken_Shamrock = 311
        Billy_Gunn = 313
        X_Pac = 314
        Daniel_Bryan = 324
        Bad_News_Barrett = 325
        Jimmy_Uso = 332
        Jey_Uso = 333
        Kevin_Nash = 335
        Ricky_Steamboat = 336
        Vader = 337
        Heath_Slater = 339
        Sin_Cara = 342
        Brock_Lesnar = 343
        The_Rock_03 = 344
        Hunter_Hearst_Helmsley = 345
        Undertaker_99 = 346
        Chris_Jericho_01 = 347
        Kane_01 = 348
        Paul_Wight = 351
        Ryback = 353
        Cameron = 354
        Naomi = 355
        Triple_H_01 = 358
        Cesaro = 359
        Damien_Mizdow = 360
        Dean_Ambrose = 367
        Roman_Reigns = 368
        Seth_Rollins = 369
        Darren_Young = 370
        Titus_O_Neil = 371
        Big_E = 384
        Fandango = 385
        Brie_Bella = 386
        Nikki_Bella = 387
        Summer_Rae = 389
        Curtis_Axel = 397
        Bray_Wyatt = 398
        Erick_Rowan = 400
        Luke_Harper = 401
        Lex_Luger = 402
        Bam_Bam_Bigelow = 403
        Diamond_Dallas_Page = 404
        Fit_Finlay = 405
        Lord_Steven_Regal = 406
        Sting_99 = 409
        Sting_91 = 410
        Viktor = 413
        Konnor = 414
        Xavier_Woods = 420
        Neville = 422
        JBL = 423
        Rusev = 424
        Bo_Dallas = 425
        Adam_Rose = 428
        Sami_Zayn = 429
        Paige = 434
        Emma = 435
        Christian = 442
        Edge = 444
        Mark_Henry_98 = 445
        ''' <summary>
        ''' This is the first wrestler id above Empty. Its ENames partner is 6513, which keeps the
        ''' plus-6000 rule across the gap.
        ''' </summary>
        Sting = 513
        Kalisto = 514
        Stunning_Steve_Austin = 515
        Superstar_Steve_Austin = 516
        Stone_Cold_03 = 517
        Eva_Marie = 518
        Stone_Cold = 519
        Haku = 553
        Mikey_Whipwreck = 554
        Brian_Pillman = 555
        D_Lo_Brown = 556
        Kama_Mustafa = 560
        Rikishi = 562
        Savio_Vega = 563
        Stardust = 570
        Aiden_English = 572
        Baron_Corbin = 573
        Colin_Cassady = 574
        Enzo_Amore = 575
        Finn_Bálor = 576
        Hideo_Itami = 577
        Kevin_Owens = 578
        Simon_Gotch = 580
        Tyler_Breeze = 581
        Arnold_T1 = 582
        Arnold_T2 = 583
        ''' <summary>
        ''' As in ENames, this block is in name order and its values fill gaps. For example, 249
        ''' here pairs with 6249 there.
        ''' </summary>
        Bobby_Heenan = 249
        Brad_Maddox = 376
        Col_Robert_Parker = 566
        Dok_Hendrix = 568
        Gerald_Briscoe = 567
        Howard_Finkel = 252
        Jerry_Lawler = 153
        Jim_Ross = 172
        Jimmy_Hart = 248
        Lana = 430
        Lilian_Garcia = 189
        Michael_Cole = 150
        Miss_Elizabeth = 253
        Mr_McMahon_1 = 151
        Mr_McMahon_2 = 564
        Pat_Patterson = 569
        Paul_Bearer = 251
        Paul_Heyman = 374
        Renee_Young = 551
        Rosa_Mendes = 552
        Sensational_Sherri = 263
        Special_Enforcer = 571
        Stephanie_McMahon_Black_Suit = 565
        Ted_DiBiase = 136
        Tony_Chimel = 407
        Trainer = 194
        WWE_Crew_1 = 287
        WWE_Crew_2 = 288
        ''' <summary>
        ''' The slot members below are declared after the wrestler ids but hold the lowest values, 0
        ''' to 99.
        ''' </summary>
        Zeb_Colter = 419
        ''' <summary>
        ''' Slots are zero-based: Slot_N is N - 1.
        ''' </summary>
        Slot_1 = 0
        Slot_2 = 1
        Slot_3 = 2
        Slot_4 = 3
        Slot_5 = 4
        Slot_6 = 5
        Slot_7 = 6
        Slot_8 = 7
        Slot_9 = 8
        Slot_10 = 9
        Slot_11 = 10
        Slot_12 = 11
        Slot_13 = 12
        Slot_14 = 13
        Slot_15 = 14
        Slot_16 = 15
        Slot_17 = 16
        Slot_18 = 17
        Slot_19 = 18
        Slot_20 = 19
        Slot_21 = 20
        Slot_22 = 21
        Slot_23 = 22
        Slot_24 = 23
        Slot_25 = 24
        Slot_26 = 25
        Slot_27 = 26
        Slot_28 = 27
        Slot_29 = 28
        Slot_30 = 29
        Slot_31 = 30
        Slot_32 = 31
        Slot_33 = 32
        Slot_34 = 33
        Slot_35 = 34
        Slot_36 = 35
        Slot_37 = 36
        Slot_38 = 37
        Slot_39 = 38
        Slot_40 = 39
        Slot_41 = 40
        Slot_42 = 41
        Slot_43 = 42
        Slot_44 = 43
        Slot_45 = 44
        Slot_46 = 45
        Slot_47 = 46
        Slot_48 = 47
        Slot_49 = 48
        Slot_50 = 49
        Slot_51 = 50
        Slot_52 = 51
        Slot_53 = 52
        Slot_54 = 53
        Slot_55 = 54
        Slot_56 = 55
        Slot_57 = 56
        Slot_58 = 57
        Slot_59 = 58
        Slot_60 = 59
        Slot_61 = 60
        Slot_62 = 61
        Slot_63 = 62
        Slot_64 = 63
        Slot_65 = 64
        Slot_66 = 65
        Slot_67 = 66
        Slot_68 = 67
        Slot_69 = 68
        Slot_70 = 69
        Slot_71 = 70
        Slot_72 = 71
        Slot_73 = 72
        Slot_74 = 73
        Slot_75 = 74
        Slot_76 = 75
        Slot_77 = 76
        Slot_78 = 77
        Slot_79 = 78
        Slot_80 = 79
        Slot_81 = 80
        Slot_82 = 81
        Slot_83 = 82
        Slot_84 = 83
        Slot_85 = 84
        Slot_86 = 85
        Slot_87 = 86
        Slot_88 = 87
        Slot_89 = 88
        Slot_90 = 89
        Slot_91 = 90
        Slot_92 = 91
        Slot_93 = 92
        Slot_94 = 93
        Slot_95 = 94
        Slot_96 = 95
        Slot_97 = 96
        Slot_98 = 97
        Slot_99 = 98
        ''' <summary>
        ''' The slots end at 99, one below the first wrestler id 100. Any value under 100 is a slot,
        ''' and the two ranges never overlap.
        ''' </summary>
        Slot_100 = 99
    End Enum
#End Region
#Region "OffsetList"
    ''' <summary>
    ''' Records are 2992 bytes apart: Caw_n = 173812 + (n - 1) * 2992. For example, Caw_100 = 173812
    ''' + 99 * 2992 = 470020.
    ''' </summary>
    Public Enum Caw_Offsets As Long
        ''' <summary>
        ''' Each member is a byte position. Converting it to Long gives the start of that record,
        ''' for example Caw_2 = 173812 + 2992 = 176804. The formula also runs backwards: (value -
        ''' 173812) / 2992 + 1 gives n, so 470020 gives 100.
        ''' </summary>
        Caw_1 = 173812
        Caw_2 = 176804
        Caw_3 = 179796
        Caw_4 = 182788
        Caw_5 = 185780
        Caw_6 = 188772
        Caw_7 = 191764
        Caw_8 = 194756
        Caw_9 = 197748
        Caw_10 = 200740
        Caw_11 = 203732
        Caw_12 = 206724
        Caw_13 = 209716
        Caw_14 = 212708
        Caw_15 = 215700
        Caw_16 = 218692
        Caw_17 = 221684
        Caw_18 = 224676
        Caw_19 = 227668
        Caw_20 = 230660
        Caw_21 = 233652
        Caw_22 = 236644
        Caw_23 = 239636
        Caw_24 = 242628
        Caw_25 = 245620
        Caw_26 = 248612
        Caw_27 = 251604
        Caw_28 = 254596
        Caw_29 = 257588
        Caw_30 = 260580
        Caw_31 = 263572
        Caw_32 = 266564
        Caw_33 = 269556
        Caw_34 = 272548
        Caw_35 = 275540
        Caw_36 = 278532
        Caw_37 = 281524
        Caw_38 = 284516
        Caw_39 = 287508
        Caw_40 = 290500
        Caw_41 = 293492
        Caw_42 = 296484
        Caw_43 = 299476
        Caw_44 = 302468
        Caw_45 = 305460
        Caw_46 = 308452
        Caw_47 = 311444
        Caw_48 = 314436
        Caw_49 = 317428
        Caw_50 = 320420
        Caw_51 = 323412
        Caw_52 = 326404
        Caw_53 = 329396
        Caw_54 = 332388
        Caw_55 = 335380
        Caw_56 = 338372
        Caw_57 = 341364
        Caw_58 = 344356
        Caw_59 = 347348
        Caw_60 = 350340
        Caw_61 = 353332
        Caw_62 = 356324
        Caw_63 = 359316
        Caw_64 = 362308
        Caw_65 = 365300
        Caw_66 = 368292
        Caw_67 = 371284
        Caw_68 = 374276
        Caw_69 = 377268
        Caw_70 = 380260
        Caw_71 = 383252
        Caw_72 = 386244
        Caw_73 = 389236
        Caw_74 = 392228
        Caw_75 = 395220
        Caw_76 = 398212
        Caw_77 = 401204
        Caw_78 = 404196
        Caw_79 = 407188
        Caw_80 = 410180
        Caw_81 = 413172
        Caw_82 = 416164
        Caw_83 = 419156
        Caw_84 = 422148
        Caw_85 = 425140
        Caw_86 = 428132
        Caw_87 = 431124
        Caw_88 = 434116
        Caw_89 = 437108
        Caw_90 = 440100
        Caw_91 = 443092
        Caw_92 = 446084
        Caw_93 = 449076
        Caw_94 = 452068
        Caw_95 = 455060
        Caw_96 = 458052
        Caw_97 = 461044
        Caw_98 = 464036
        Caw_99 = 467028
        ''' <summary>
        ''' Offsets stop here. A 101st record at the same stride would start at 473012, and no
        ''' member names it.
        ''' </summary>
        Caw_100 = 470020
    End Enum
    ''' <summary>
    ''' Records are 672 bytes apart. Championship_50 = 1236230 + 49 * 672 = 1269158.
    ''' </summary>
    Public Enum Champion_Offsets As Long
        ''' <summary>
        ''' Championship_n = 1236230 + (n - 1) * 672, for example Championship_2 = 1236902. A 51st
        ''' entry at the same stride would start at 1269830.
        ''' </summary>
        Championship_1 = 1236230
        Championship_2 = 1236902
        Championship_3 = 1237574
        Championship_4 = 1238246
        Championship_5 = 1238918
        Championship_6 = 1239590
        Championship_7 = 1240262
        Championship_8 = 1240934
        Championship_9 = 1241606
        Championship_10 = 1242278
        Championship_11 = 1242950
        Championship_12 = 1243622
        Championship_13 = 1244294
        Championship_14 = 1244966
        Championship_15 = 1245638
        Championship_16 = 1246310
        Championship_17 = 1246982
        Championship_18 = 1247654
        Championship_19 = 1248326
        Championship_20 = 1248998
        Championship_21 = 1249670
        Championship_22 = 1250342
        Championship_23 = 1251014
        Championship_24 = 1251686
        Championship_25 = 1252358
        Championship_26 = 1253030
        Championship_27 = 1253702
        Championship_28 = 1254374
        Championship_29 = 1255046
        Championship_30 = 1255718
        Championship_31 = 1256390
        Championship_32 = 1257062
        Championship_33 = 1257734
        Championship_34 = 1258406
        Championship_35 = 1259078
        Championship_36 = 1259750
        Championship_37 = 1260422
        Championship_38 = 1261094
        Championship_39 = 1261766
        Championship_40 = 1262438
        Championship_41 = 1263110
        Championship_42 = 1263782
        Championship_43 = 1264454
        Championship_44 = 1265126
        Championship_45 = 1265798
        Championship_46 = 1266470
        Championship_47 = 1267142
        Championship_48 = 1267814
        Championship_49 = 1268486
        Championship_50 = 1269158
    End Enum
    ''' <summary>
    ''' These use the same 672-byte stride as the championships. CTitle_1 lies 4032 bytes (6 * 672)
    ''' past Championship_50, and CTitle_40 = 1273190 + 39 * 672 = 1299398.
    ''' </summary>
    Public Enum CTitle_Offsets As Long
        ''' <summary>
        ''' CTitle_n = 1273190 + (n - 1) * 672, for example CTitle_2 = 1273862. The distance from
        ''' Championship_1 is 36960, which is 55 strides, so CTitle_1 sits where a 56th championship
        ''' entry would be.
        ''' </summary>
        CTitle_1 = 1273190
        CTitle_2 = 1273862
        CTitle_3 = 1274534
        CTitle_4 = 1275206
        CTitle_5 = 1275878
        CTitle_6 = 1276550
        CTitle_7 = 1277222
        CTitle_8 = 1277894
        CTitle_9 = 1278566
        CTitle_10 = 1279238
        CTitle_11 = 1279910
        CTitle_12 = 1280582
        CTitle_13 = 1281254
        CTitle_14 = 1281926
        CTitle_15 = 1282598
        CTitle_16 = 1283270
        CTitle_17 = 1283942
        CTitle_18 = 1284614
        CTitle_19 = 1285286
        CTitle_20 = 1285958
        CTitle_21 = 1286630
        CTitle_22 = 1287302
        CTitle_23 = 1287974
        CTitle_24 = 1288646
        CTitle_25 = 1289318
        CTitle_26 = 1289990
        CTitle_27 = 1290662
        CTitle_28 = 1291334
        CTitle_29 = 1292006
        CTitle_30 = 1292678
        CTitle_31 = 1293350
        CTitle_32 = 1294022
        CTitle_33 = 1294694
        CTitle_34 = 1295366
        CTitle_35 = 1296038
        CTitle_36 = 1296710
        CTitle_37 = 1297382
        CTitle_38 = 1298054
        CTitle_39 = 1298726
        CTitle_40 = 1299398
    End Enum
    ''' <summary>
    ''' Entries are 27 bytes apart. Match_120 = 2001078 + 119 * 27 = 2004291.
    ''' </summary>
    Public Enum Match_Offsets As Long
        ''' <summary>
        ''' Match_n = 2001078 + (n - 1) * 27, for example Match_2 = 2001105 and Match_60 = 2002671.
        ''' The stride is odd, so entries alternate between even and odd byte positions. Match_1 is
        ''' even and Match_2 is odd.
        ''' </summary>
        Match_1 = 2001078
        Match_2 = 2001105
        Match_3 = 2001132
        Match_4 = 2001159
        Match_5 = 2001186
        Match_6 = 2001213
        Match_7 = 2001240
        Match_8 = 2001267
        Match_9 = 2001294
        Match_10 = 2001321
        Match_11 = 2001348
        Match_12 = 2001375
        Match_13 = 2001402
        Match_14 = 2001429
        Match_15 = 2001456
        Match_16 = 2001483
        Match_17 = 2001510
        Match_18 = 2001537
        Match_19 = 2001564
        Match_20 = 2001591
        Match_21 = 2001618
        Match_22 = 2001645
        Match_23 = 2001672
        Match_24 = 2001699
        Match_25 = 2001726
        Match_26 = 2001753
        Match_27 = 2001780
        Match_28 = 2001807
        Match_29 = 2001834
        Match_30 = 2001861
        Match_31 = 2001888
        Match_32 = 2001915
        Match_33 = 2001942
        Match_34 = 2001969
        Match_35 = 2001996
        Match_36 = 2002023
        Match_37 = 2002050
        Match_38 = 2002077
        Match_39 = 2002104
        Match_40 = 2002131
        Match_41 = 2002158
        Match_42 = 2002185
        Match_43 = 2002212
        Match_44 = 2002239
        Match_45 = 2002266
        Match_46 = 2002293
        Match_47 = 2002320
        Match_48 = 2002347
        Match_49 = 2002374
        Match_50 = 2002401
        Match_51 = 2002428
        Match_52 = 2002455
        Match_53 = 2002482
        Match_54 = 2002509
        Match_55 = 2002536
        Match_56 = 2002563
        Match_57 = 2002590
        Match_58 = 2002617
        Match_59 = 2002644
        Match_60 = 2002671
        Match_61 = 2002698
        Match_62 = 2002725
        Match_63 = 2002752
        Match_64 = 2002779
        Match_65 = 2002806
        Match_66 = 2002833
        Match_67 = 2002860
        Match_68 = 2002887
        Match_69 = 2002914
        Match_70 = 2002941
        Match_71 = 2002968
        Match_72 = 2002995
        Match_73 = 2003022
        Match_74 = 2003049
        Match_75 = 2003076
        Match_76 = 2003103
        Match_77 = 2003130
        Match_78 = 2003157
        Match_79 = 2003184
        Match_80 = 2003211
        Match_81 = 2003238
        Match_82 = 2003265
        Match_83 = 2003292
        Match_84 = 2003319
        Match_85 = 2003346
        Match_86 = 2003373
        Match_87 = 2003400
        Match_88 = 2003427
        Match_89 = 2003454
        Match_90 = 2003481
        Match_91 = 2003508
        Match_92 = 2003535
        Match_93 = 2003562
        Match_94 = 2003589
        Match_95 = 2003616
        Match_96 = 2003643
        Match_97 = 2003670
        Match_98 = 2003697
        Match_99 = 2003724
        Match_100 = 2003751
        Match_101 = 2003778
        Match_102 = 2003805
        Match_103 = 2003832
        Match_104 = 2003859
        Match_105 = 2003886
        Match_106 = 2003913
        Match_107 = 2003940
        Match_108 = 2003967
        Match_109 = 2003994
        Match_110 = 2004021
        Match_111 = 2004048
        Match_112 = 2004075
        Match_113 = 2004102
        Match_114 = 2004129
        Match_115 = 2004156
        Match_116 = 2004183
        Match_117 = 2004210
        Match_118 = 2004237
        Match_119 = 2004264
        ''' <summary>
        ''' A 121st entry at the same stride would start at 2004318. The 120 entries cover 3240
        ''' bytes from Match_1.
        ''' </summary>
        Match_120 = 2004291
    End Enum
#End Region
#Region "FormButtons"
    ''' <summary>
    ''' This writes the stable edits into WWE, serialises WWE, puts the result into the package and
    ''' closes everything. Without a file name it does nothing.
    ''' </summary>
    Private Sub TagSave_btn_Click(sender As Object, e As EventArgs) Handles TagSave_btn.Click
        ' OFD.FileName is the only thing checked. String.IsNullOrEmpty treats Nothing and an empty
        ' string alike, and in both cases no stable is written and nothing is saved or closed.
        If Not String.IsNullOrEmpty(OFD.FileName) Then
            ' Stables must be written before WWE.Save() is called, or the serialised bytes will
            ' not contain them.
            For Each Stable As Stable_List In Get_Stables2
                ' Each stable passes its own offset and data to WriteStables, one call per entry
                ' in the order Get_Stables2 yields them. An empty result writes nothing, and the
                ' save still goes ahead.
                WriteStables(Stable.Stable_Offset, Stable.Stab)
            Next
            ' The package's first embedded file is replaced under its own name, so the file
            ' name inside the package does not change.
            SR.Replace(WWE.Save(), SR.EmbeddedFiles(0).Name)
            ' All changes must be in the package before Finish. Nothing is written to SR after
            ' this point.
            SR.Finish()
            SR.Close()
            ' WWE is closed only after its data has been taken by Save(). Nothing in this
            ' handler reopens SR or WWE.
            WWE.Close()
        End If
    End Sub

#End Region

    ''' <summary>
    ''' This switches the shared view to custom titles. All lists are cleared first, so repeated
    ''' clicks do not append duplicate entries.
    ''' </summary>
    Private Sub Custom_Title_btn_Click(sender As Object, e As EventArgs) Handles Custom_Title_btn.Click
        ' The three lists share one place on the form. Bringing List_3 to the front shows it, and
        ' clearing the others keeps the hidden lists from holding entries of an earlier view.
        List_3.BringToFront()
        List_1.Items.Clear()
        List_2.Items.Clear()
        List_3.Items.Clear()
        ' Both views shown here clear Import_List, so its entries do not carry over when switching
        ' between them.
        Import_List.Items.Clear()
        ' LoadCTitles2 runs only after all the clears, so whatever it adds is the whole content of
        ' List_3.
        LoadCTitles2()
        ' If LoadCTitles2 added no items, setting index 0 throws ArgumentOutOfRangeException.
        List_3.SelectedIndex = 0
        ' The title here is fixed text, unlike the NPC view, which adds the item count.
        GroupPanel11.Text = "Custom Titles"
    End Sub

#Region "WrestlerlistItems"
    ''' <summary>
    ''' Edits apply to the wrestler selected in List_1. With nothing selected, the combo change is
    ''' ignored.
    ''' </summary>
    Private Sub Name_List_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Name_List.SelectedIndexChanged
        ' -1 means no selection. After the custom-title view is shown, List_1 is empty, so this
        ' handler and the other List_1 handlers below change nothing until the NPC view refills
        ' it.
        If Not List_1.SelectedIndex = -1 Then
            ' CType throws InvalidCastException if the selected item is not a WList. The parsed
            ' name is assigned to that item's Wrestler.
            Dim SelectedWrestler As WList = CType(List_1.SelectedItem, WList)
            ' Enum.Parse is case-sensitive and throws ArgumentException when the text, with spaces
            ' turned into underscores, is not a member name. Empty text throws too.
            SelectedWrestler.Wrestler.Name = DirectCast([Enum].Parse(GetType(Names), Name_List.Text.Replace(" ", "_")), Names)
        End If
    End Sub

    ''' <summary>
    ''' This uses the same guard and cast as the Name_List handler. Since ENames has no Empty,
    ''' Vacant or slot members, those texts make Parse throw here even though C_List accepts them.
    ''' </summary>
    Private Sub E_Name_List_SelectedIndexChanged(sender As Object, e As EventArgs) Handles E_Name_List.SelectedIndexChanged
        If Not List_1.SelectedIndex = -1 Then
            Dim SelectedWrestler As WList = CType(List_1.SelectedItem, WList)
            ' The numeric ENames value is stored, so "The Rock" becomes 6100.
            SelectedWrestler.Wrestler.NameE = DirectCast([Enum].Parse(GetType(ENames), E_Name_List.Text.Replace(" ", "_")), ENames)
        End If
    End Sub

    ''' <summary>
    ''' IDs also holds Empty, Vacant and the slots, so this combo can store 512, 1024 or 0 to 99 as
    ''' well as a wrestler id.
    ''' </summary>
    Private Sub C_List_SelectedIndexChanged(sender As Object, e As EventArgs) Handles C_List.SelectedIndexChanged
        If Not List_1.SelectedIndex = -1 Then
            Dim SelectedWrestler As WList = CType(List_1.SelectedItem, WList)
            ' This list parses against IDs, not ENames, so "The Rock" stores 100 and "Slot 1"
            ' stores 0.
            SelectedWrestler.Wrestler.NameC = DirectCast([Enum].Parse(GetType(IDs), C_List.Text.Replace(" ", "_")), IDs)
        End If
    End Sub
#End Region
    ''' <summary>
    ''' This switches the shared view to NPCs. Name and height editing are enabled, and attire
    ''' editing is turned off.
    ''' </summary>
    Private Sub NPCs_btn_Click(sender As Object, e As EventArgs) Handles NPCs_btn.Click
        ' The panels are enabled and disabled on every click, so this view's panel state does not
        ' depend on which view was shown before.
        Import_List.Items.Clear()
        Name_Panel_1.Enabled = True
        Name_Panel_2.Enabled = True
        Name_Panel_3.Enabled = True
        Height_1.Enabled = True
        ' Attire is not edited in this view, although List_1 is also the list the attire handlers
        ' write through.
        Attire_Panel.Enabled = False

        ' List_1 is brought to the front first. All three lists are then cleared so that custom
        ' titles left in List_3 do not stay behind it.
        List_1.BringToFront()
        List_1.Items.Clear()
        List_2.Items.Clear()
        List_3.Items.Clear()
        ' LoadNpcs2 starts from an empty List_1, so repeated clicks show each loaded NPC once
        ' instead of appending it again.
        LoadNpcs2()
        ' If LoadNpcs2 added no items, this throws ArgumentOutOfRangeException. Setting the index
        ' also raises List_1's SelectedIndexChanged.
        List_1.SelectedIndex = 0
        ' The count is read after LoadNpcs2 has filled the list, so it shows what was loaded.
        GroupPanel11.Text = "NPCs - " + CStr(List_1.Items.Count) + " Items Found"
    End Sub
    ''' <summary>
    ''' Every change is written at once into the wrestler selected in List_1. With no selection, the
    ''' new value is not stored anywhere.
    ''' </summary>
    Private Sub Height_1_ValueChanged(sender As Object, e As EventArgs) Handles Height_1.ValueChanged
        If Not List_1.SelectedIndex = -1 Then
            Dim SelectedWrestler As WList = CType(List_1.SelectedItem, WList)
            ' CUShort throws OverflowException for a value below 0 or above 65535. Only the
            ' trackbar's Minimum and Maximum keep Value inside that range.
            SelectedWrestler.Wrestler.Height = CUShort(Height_1.Value)
        End If
    End Sub

    ''' <summary>
    ''' Because the raw IDs value is stored, the text "Slot 5" stores 4, not 5, following the
    ''' zero-based slot rule.
    ''' </summary>
    Private Sub Attire_List_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Attire_List.SelectedIndexChanged
        If Not List_1.SelectedIndex = -1 Then
            Dim SelectedWrestler As WList = CType(List_1.SelectedItem, WList)
            ' Attire_2 takes the raw IDs value. That can be a wrestler id, a slot (Slot_1 to
            ' Slot_100 stored as 0 to 99), Empty (512) or Vacant (1024).
            SelectedWrestler.Wrestler.Attire_2 = DirectCast([Enum].Parse(GetType(IDs), Attire_List.Text.Replace(" ", "_")), IDs)
        End If
    End Sub

    ''' <summary>
    ''' Attire_1 and Attire_2 are set by separate controls. Toggling leaves the chosen attire id
    ''' untouched, and picking an id leaves this byte as it is.
    ''' </summary>
    Private Sub Attire_Toggle_CheckedChanged(sender As Object, e As EventArgs) Handles Attire_Toggle.CheckedChanged
        If Not List_1.SelectedIndex = -1 Then
            Dim SelectedWrestler As WList = CType(List_1.SelectedItem, WList)
            ' CByte(True) is 255 in Visual Basic, not 1. Attire_1 therefore becomes 255 when
            ' checked and 0 when unchecked.
            SelectedWrestler.Wrestler.Attire_1 = CByte(Attire_Toggle.Checked)
        End If
    End Sub
End Class
