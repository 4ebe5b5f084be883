' Builds the form's sound catalogue: each of 391 numbered recordings gets a .wav file name, a
' display pinyin string in column 0 of pinyin, a group number and a type value. Afterwards index
' lists which recordings make up each group. The routine works in three phases:
' another_pinyin_count is reallocated as an all-default array, the per-recording rows are written
' in ascending recording order, and the group-to-recording table is filled last. group and index
' describe the same partition in opposite directions, so recording i sits in group(i) and appears
' exactly once in that group's row of index. Groups 1 to 66 and group 107 have four members and
' type 4; groups 67 to 106 and group 108 have three members and type 3.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the parallel tables for 391 recordings, numbered 1 to 391, and 108 practice groups.
    ''' Element 0 of file_name, group and type is never written here. Every write is a plain
    ''' assignment, so a second call rewrites the same values. The exception is another_pinyin_count,
    ''' which is reallocated on each call. file_name, group, type and the first dimension of pinyin
    ''' must already accept index 391, and index must accept (108, 4). Otherwise an
    ''' IndexOutOfRangeException stops the routine partway, and the entries written before the
    ''' failing line keep their new values.
    ''' </summary>
    Sub set_sound_P34()

        ' ReDim without Preserve discards the previous array and allocates a new one with upper
        ' bound 580, so indices 0 through 580 (581 elements) all hold the element type's default
        ' value. Nothing later in this routine writes to it, so after every call the whole array
        ' is back to defaults, whatever was stored before. Any values another routine wants kept
        ' there must be written after this routine runs, not before. Its bound of 580 is larger
        ' than the 391 recordings written here.
        ReDim another_pinyin_count(580)

        ' Each recording takes a four-line block: file name, display text, group and type, all
        ' keyed by the same recording number. A new recording needs all four lines plus a matching
        ' cell in index further down. Leaving any line out leaves that table's slot holding
        ' whatever it held before the call. For plain syllables the file stem and the display text
        ' are identical, as with a.wav and "a" here.
        file_name(1) = "a.wav"
        ' Only column 0 of pinyin's second dimension is written for any recording, so every other
        ' column keeps its prior contents and a second call does not clear them.
        pinyin(1, 0) = "a"
        ' Groups 1 to 66 each take four consecutive recordings, so group g starts at recording 4g
        ' - 3 and ends at 4g. Group 1 therefore covers recordings 1 to 4, and its row in index,
        ' written later, is 1, 2, 3, 4. Across the whole routine, group values never decrease as
        ' the recording number rises.
        group(1) = 1
        ' type is 4 for every recording from 1 to 264. Across the whole table it equals the number
        ' of recordings in the entry's group: four-member groups carry 4 and three-member groups
        ' carry 3. Moving a recording between groups changes two group sizes, so both groups' type
        ' values and index rows need updating to keep that match.
        type(1) = 4

        file_name(2) = "ya.wav"
        ' The display text is not always the file stem: ya.wav is shown as "ya (ia)", with a
        ' second spelling in parentheses. The same pattern recurs for many w- and y- syllables
        ' further down. So the file name cannot be rebuilt from pinyin by appending ".wav", nor
        ' pinyin from the file name by stripping it.
        pinyin(2, 0) = "ya (ia)"
        group(2) = 1
        type(2) = 4

        file_name(3) = "fa.wav"
        pinyin(3, 0) = "fa"
        group(3) = 1
        type(3) = 4

        file_name(4) = "ha.wav"
        pinyin(4, 0) = "ha"
        group(4) = 1
        type(4) = 4

        ' Group 2 starts here because 4 × 2 - 3 = 5. Recordings 5 to 8 belong to it, and its index
        ' row is 5, 6, 7, 8.
        file_name(5) = "cha.wav"
        pinyin(5, 0) = "cha"
        group(5) = 2
        type(5) = 4

        file_name(6) = "qia.wav"
        pinyin(6, 0) = "qia"
        group(6) = 2
        type(6) = 4

        file_name(7) = "xia.wav"
        pinyin(7, 0) = "xia"
        group(7) = 2
        type(7) = 4

        file_name(8) = "sha.wav"
        pinyin(8, 0) = "sha"
        group(8) = 2
        type(8) = 4

        file_name(9) = "ga.wav"
        pinyin(9, 0) = "ga"
        group(9) = 3
        type(9) = 4

        ' Recordings in one group need not share their final letters or their length: group 3
        ' mixes ga, gai, gei and guai. Membership comes only from the number written on each
        ' block, not from anything derived from the strings.
        file_name(10) = "gai.wav"
        pinyin(10, 0) = "gai"
        group(10) = 3
        type(10) = 4

        file_name(11) = "gei.wav"
        pinyin(11, 0) = "gei"
        group(11) = 3
        type(11) = 4

        file_name(12) = "guai.wav"
        pinyin(12, 0) = "guai"
        group(12) = 3
        type(12) = 4

        file_name(13) = "ka.wav"
        pinyin(13, 0) = "ka"
        group(13) = 4
        type(13) = 4

        file_name(14) = "kai.wav"
        pinyin(14, 0) = "kai"
        group(14) = 4
        type(14) = 4

        file_name(15) = "kei.wav"
        pinyin(15, 0) = "kei"
        group(15) = 4
        type(15) = 4

        file_name(16) = "kuai.wav"
        pinyin(16, 0) = "kuai"
        group(16) = 4
        type(16) = 4

        file_name(17) = "ca.wav"
        pinyin(17, 0) = "ca"
        group(17) = 5
        type(17) = 4

        file_name(18) = "cai.wav"
        pinyin(18, 0) = "cai"
        group(18) = 5
        type(18) = 4

        file_name(19) = "sa.wav"
        pinyin(19, 0) = "sa"
        group(19) = 5
        type(19) = 4

        file_name(20) = "sai.wav"
        pinyin(20, 0) = "sai"
        group(20) = 5
        type(20) = 4

        file_name(21) = "ai.wav"
        pinyin(21, 0) = "ai"
        group(21) = 6
        type(21) = 4

        file_name(22) = "ei.wav"
        pinyin(22, 0) = "ei"
        group(22) = 6
        type(22) = 4

        file_name(23) = "wai.wav"
        pinyin(23, 0) = "wai (uai)"
        group(23) = 6
        type(23) = 4

        file_name(24) = "wei.wav"
        pinyin(24, 0) = "wei (uei)"
        group(24) = 6
        type(24) = 4

        file_name(25) = "bai.wav"
        pinyin(25, 0) = "bai"
        group(25) = 7
        type(25) = 4

        file_name(26) = "bei.wav"
        pinyin(26, 0) = "bei"
        group(26) = 7
        type(26) = 4

        file_name(27) = "pai.wav"
        pinyin(27, 0) = "pai"
        group(27) = 7
        type(27) = 4

        file_name(28) = "pei.wav"
        pinyin(28, 0) = "pei"
        group(28) = 7
        type(28) = 4

        ' Group 8 begins at 4 × 8 - 3 = 29 and runs to 32, matching index(8, 1) = 29 through
        ' index(8, 4) = 32 further down. Inserting a recording in the middle of this run would
        ' shift every later recording number, every later group boundary and every later cell of
        ' index.
        file_name(29) = "mai.wav"
        pinyin(29, 0) = "mai"
        group(29) = 8
        type(29) = 4

        file_name(30) = "mei.wav"
        pinyin(30, 0) = "mei"
        group(30) = 8
        type(30) = 4

        file_name(31) = "mao.wav"
        pinyin(31, 0) = "mao"
        group(31) = 8
        type(31) = 4

        file_name(32) = "mou.wav"
        pinyin(32, 0) = "mou"
        group(32) = 8
        type(32) = 4

        file_name(33) = "fei.wav"
        pinyin(33, 0) = "fei"
        group(33) = 9
        type(33) = 4

        file_name(34) = "hei.wav"
        pinyin(34, 0) = "hei"
        group(34) = 9
        type(34) = 4

        file_name(35) = "hai.wav"
        pinyin(35, 0) = "hai"
        group(35) = 9
        type(35) = 4

        file_name(36) = "huai.wav"
        pinyin(36, 0) = "huai"
        group(36) = 9
        type(36) = 4

        file_name(37) = "dui.wav"
        pinyin(37, 0) = "dui"
        group(37) = 10
        type(37) = 4

        file_name(38) = "tui.wav"
        pinyin(38, 0) = "tui"
        group(38) = 10
        type(38) = 4

        file_name(39) = "zhui.wav"
        pinyin(39, 0) = "zhui"
        group(39) = 10
        type(39) = 4

        file_name(40) = "rui.wav"
        pinyin(40, 0) = "rui"
        group(40) = 10
        type(40) = 4

        file_name(41) = "nai.wav"
        pinyin(41, 0) = "nai"
        group(41) = 11
        type(41) = 4

        file_name(42) = "nei.wav"
        pinyin(42, 0) = "nei"
        group(42) = 11
        type(42) = 4

        file_name(43) = "lai.wav"
        pinyin(43, 0) = "lai"
        group(43) = 11
        type(43) = 4

        file_name(44) = "lei.wav"
        pinyin(44, 0) = "lei"
        group(44) = 11
        type(44) = 4

        file_name(45) = "chuai.wav"
        pinyin(45, 0) = "chuai"
        group(45) = 12
        type(45) = 4

        file_name(46) = "chui.wav"
        pinyin(46, 0) = "chui"
        group(46) = 12
        type(46) = 4

        file_name(47) = "shuai.wav"
        pinyin(47, 0) = "shuai"
        group(47) = 12
        type(47) = 4

        file_name(48) = "shui.wav"
        pinyin(48, 0) = "shui"
        group(48) = 12
        type(48) = 4

        file_name(49) = "ao.wav"
        pinyin(49, 0) = "ao"
        group(49) = 13
        type(49) = 4

        file_name(50) = "ou.wav"
        pinyin(50, 0) = "ou"
        group(50) = 13
        type(50) = 4

        ' Group 13 holds ao, ou, o and er. The single-vowel and er syllables use the same
        ' four-line block as every other recording, with no special handling.
        file_name(51) = "o.wav"
        pinyin(51, 0) = "o"
        group(51) = 13
        type(51) = 4

        file_name(52) = "er.wav"
        pinyin(52, 0) = "er"
        group(52) = 13
        type(52) = 4

        file_name(53) = "bo.wav"
        pinyin(53, 0) = "bo"
        group(53) = 14
        type(53) = 4

        file_name(54) = "po.wav"
        pinyin(54, 0) = "po"
        group(54) = 14
        type(54) = 4

        file_name(55) = "mo.wav"
        pinyin(55, 0) = "mo"
        group(55) = 14
        type(55) = 4

        file_name(56) = "fo.wav"
        pinyin(56, 0) = "fo"
        group(56) = 14
        type(56) = 4

        file_name(57) = "dao.wav"
        pinyin(57, 0) = "dao"
        group(57) = 15
        type(57) = 4

        file_name(58) = "dou.wav"
        pinyin(58, 0) = "dou"
        group(58) = 15
        type(58) = 4

        file_name(59) = "tao.wav"
        pinyin(59, 0) = "tao"
        group(59) = 15
        type(59) = 4

        file_name(60) = "tou.wav"
        pinyin(60, 0) = "tou"
        group(60) = 15
        type(60) = 4

        file_name(61) = "nao.wav"
        pinyin(61, 0) = "nao"
        group(61) = 16
        type(61) = 4

        file_name(62) = "nou.wav"
        pinyin(62, 0) = "nou"
        group(62) = 16
        type(62) = 4

        file_name(63) = "lao.wav"
        pinyin(63, 0) = "lao"
        group(63) = 16
        type(63) = 4

        file_name(64) = "lou.wav"
        pinyin(64, 0) = "lou"
        group(64) = 16
        type(64) = 4

        file_name(65) = "zhao.wav"
        pinyin(65, 0) = "zhao"
        group(65) = 17
        type(65) = 4

        file_name(66) = "zhou.wav"
        pinyin(66, 0) = "zhou"
        group(66) = 17
        type(66) = 4

        file_name(67) = "rao.wav"
        pinyin(67, 0) = "rao"
        group(67) = 17
        type(67) = 4

        file_name(68) = "rou.wav"
        pinyin(68, 0) = "rou"
        group(68) = 17
        type(68) = 4

        file_name(69) = "chao.wav"
        pinyin(69, 0) = "chao"
        group(69) = 18
        type(69) = 4

        file_name(70) = "chou.wav"
        pinyin(70, 0) = "chou"
        group(70) = 18
        type(70) = 4

        file_name(71) = "shao.wav"
        pinyin(71, 0) = "shao"
        group(71) = 18
        type(71) = 4

        file_name(72) = "shou.wav"
        pinyin(72, 0) = "shou"
        group(72) = 18
        type(72) = 4

        file_name(73) = "gao.wav"
        pinyin(73, 0) = "gao"
        group(73) = 19
        type(73) = 4

        file_name(74) = "gou.wav"
        pinyin(74, 0) = "gou"
        group(74) = 19
        type(74) = 4

        file_name(75) = "kao.wav"
        pinyin(75, 0) = "kao"
        group(75) = 19
        type(75) = 4

        file_name(76) = "kou.wav"
        pinyin(76, 0) = "kou"
        group(76) = 19
        type(76) = 4

        ' Groups 20 to 35 all keep the same order inside the group, the -an, -en, -ang and -eng
        ' syllables in that order. Here group 20 opens at recording 77 = 4 × 20 - 3 and ends at 80
        ' = 4 × 20.
        file_name(77) = "an.wav"
        pinyin(77, 0) = "an"
        group(77) = 20
        type(77) = 4

        file_name(78) = "en.wav"
        pinyin(78, 0) = "en"
        group(78) = 20
        type(78) = 4

        file_name(79) = "ang.wav"
        pinyin(79, 0) = "ang"
        group(79) = 20
        type(79) = 4

        file_name(80) = "eng.wav"
        pinyin(80, 0) = "eng"
        group(80) = 20
        type(80) = 4

        file_name(81) = "ban.wav"
        pinyin(81, 0) = "ban"
        group(81) = 21
        type(81) = 4

        file_name(82) = "ben.wav"
        pinyin(82, 0) = "ben"
        group(82) = 21
        type(82) = 4

        file_name(83) = "bang.wav"
        pinyin(83, 0) = "bang"
        group(83) = 21
        type(83) = 4

        file_name(84) = "beng.wav"
        pinyin(84, 0) = "beng"
        group(84) = 21
        type(84) = 4

        file_name(85) = "pan.wav"
        pinyin(85, 0) = "pan"
        group(85) = 22
        type(85) = 4

        file_name(86) = "pen.wav"
        pinyin(86, 0) = "pen"
        group(86) = 22
        type(86) = 4

        file_name(87) = "pang.wav"
        pinyin(87, 0) = "pang"
        group(87) = 22
        type(87) = 4

        file_name(88) = "peng.wav"
        pinyin(88, 0) = "peng"
        group(88) = 22
        type(88) = 4

        file_name(89) = "man.wav"
        pinyin(89, 0) = "man"
        group(89) = 23
        type(89) = 4

        file_name(90) = "men.wav"
        pinyin(90, 0) = "men"
        group(90) = 23
        type(90) = 4

        file_name(91) = "mang.wav"
        pinyin(91, 0) = "mang"
        group(91) = 23
        type(91) = 4

        file_name(92) = "meng.wav"
        pinyin(92, 0) = "meng"
        group(92) = 23
        type(92) = 4

        file_name(93) = "fan.wav"
        pinyin(93, 0) = "fan"
        group(93) = 24
        type(93) = 4

        file_name(94) = "fen.wav"
        pinyin(94, 0) = "fen"
        group(94) = 24
        type(94) = 4

        file_name(95) = "fang.wav"
        pinyin(95, 0) = "fang"
        group(95) = 24
        type(95) = 4

        file_name(96) = "feng.wav"
        pinyin(96, 0) = "feng"
        group(96) = 24
        type(96) = 4

        file_name(97) = "han.wav"
        pinyin(97, 0) = "han"
        group(97) = 25
        type(97) = 4

        file_name(98) = "hen.wav"
        pinyin(98, 0) = "hen"
        group(98) = 25
        type(98) = 4

        file_name(99) = "hang.wav"
        pinyin(99, 0) = "hang"
        group(99) = 25
        type(99) = 4

        file_name(100) = "heng.wav"
        pinyin(100, 0) = "heng"
        group(100) = 25
        type(100) = 4

        file_name(101) = "nan.wav"
        pinyin(101, 0) = "nan"
        group(101) = 26
        type(101) = 4

        file_name(102) = "nen.wav"
        pinyin(102, 0) = "nen"
        group(102) = 26
        type(102) = 4

        file_name(103) = "nang.wav"
        pinyin(103, 0) = "nang"
        group(103) = 26
        type(103) = 4

        file_name(104) = "neng.wav"
        pinyin(104, 0) = "neng"
        group(104) = 26
        type(104) = 4

        file_name(105) = "zhan.wav"
        pinyin(105, 0) = "zhan"
        group(105) = 27
        type(105) = 4

        file_name(106) = "zhen.wav"
        pinyin(106, 0) = "zhen"
        group(106) = 27
        type(106) = 4

        file_name(107) = "zhang.wav"
        pinyin(107, 0) = "zhang"
        group(107) = 27
        type(107) = 4

        file_name(108) = "zheng.wav"
        pinyin(108, 0) = "zheng"
        group(108) = 27
        type(108) = 4

        file_name(109) = "ran.wav"
        pinyin(109, 0) = "ran"
        group(109) = 28
        type(109) = 4

        file_name(110) = "ren.wav"
        pinyin(110, 0) = "ren"
        group(110) = 28
        type(110) = 4

        file_name(111) = "rang.wav"
        pinyin(111, 0) = "rang"
        group(111) = 28
        type(111) = 4

        file_name(112) = "reng.wav"
        pinyin(112, 0) = "reng"
        group(112) = 28
        type(112) = 4

        ' Because of that fixed order, slot 1 of each index row from 20 to 35 is the -an syllable.
        ' For example, index(29, 1) = 113 is chan, and index(29, 4) = 116 is cheng.
        file_name(113) = "chan.wav"
        pinyin(113, 0) = "chan"
        group(113) = 29
        type(113) = 4

        file_name(114) = "chen.wav"
        pinyin(114, 0) = "chen"
        group(114) = 29
        type(114) = 4

        file_name(115) = "chang.wav"
        pinyin(115, 0) = "chang"
        group(115) = 29
        type(115) = 4

        file_name(116) = "cheng.wav"
        pinyin(116, 0) = "cheng"
        group(116) = 29
        type(116) = 4

        file_name(117) = "shan.wav"
        pinyin(117, 0) = "shan"
        group(117) = 30
        type(117) = 4

        file_name(118) = "shen.wav"
        pinyin(118, 0) = "shen"
        group(118) = 30
        type(118) = 4

        file_name(119) = "shang.wav"
        pinyin(119, 0) = "shang"
        group(119) = 30
        type(119) = 4

        file_name(120) = "sheng.wav"
        pinyin(120, 0) = "sheng"
        group(120) = 30
        type(120) = 4

        file_name(121) = "gan.wav"
        pinyin(121, 0) = "gan"
        group(121) = 31
        type(121) = 4

        file_name(122) = "gen.wav"
        pinyin(122, 0) = "gen"
        group(122) = 31
        type(122) = 4

        file_name(123) = "gang.wav"
        pinyin(123, 0) = "gang"
        group(123) = 31
        type(123) = 4

        file_name(124) = "geng.wav"
        pinyin(124, 0) = "geng"
        group(124) = 31
        type(124) = 4

        file_name(125) = "kan.wav"
        pinyin(125, 0) = "kan"
        group(125) = 32
        type(125) = 4

        file_name(126) = "ken.wav"
        pinyin(126, 0) = "ken"
        group(126) = 32
        type(126) = 4

        file_name(127) = "kang.wav"
        pinyin(127, 0) = "kang"
        group(127) = 32
        type(127) = 4

        file_name(128) = "keng.wav"
        pinyin(128, 0) = "keng"
        group(128) = 32
        type(128) = 4

        file_name(129) = "zan.wav"
        pinyin(129, 0) = "zan"
        group(129) = 33
        type(129) = 4

        file_name(130) = "zen.wav"
        pinyin(130, 0) = "zen"
        group(130) = 33
        type(130) = 4

        file_name(131) = "zang.wav"
        pinyin(131, 0) = "zang"
        group(131) = 33
        type(131) = 4

        file_name(132) = "zeng.wav"
        pinyin(132, 0) = "zeng"
        group(132) = 33
        type(132) = 4

        file_name(133) = "can.wav"
        pinyin(133, 0) = "can"
        group(133) = 34
        type(133) = 4

        file_name(134) = "cen.wav"
        pinyin(134, 0) = "cen"
        group(134) = 34
        type(134) = 4

        file_name(135) = "cang.wav"
        pinyin(135, 0) = "cang"
        group(135) = 34
        type(135) = 4

        file_name(136) = "ceng.wav"
        pinyin(136, 0) = "ceng"
        group(136) = 34
        type(136) = 4

        file_name(137) = "san.wav"
        pinyin(137, 0) = "san"
        group(137) = 35
        type(137) = 4

        file_name(138) = "sen.wav"
        pinyin(138, 0) = "sen"
        group(138) = 35
        type(138) = 4

        file_name(139) = "sang.wav"
        pinyin(139, 0) = "sang"
        group(139) = 35
        type(139) = 4

        file_name(140) = "seng.wav"
        pinyin(140, 0) = "seng"
        group(140) = 35
        type(140) = 4

        ' To find the index cell that points back at a recording in groups 1 to 66, take g =
        ' group(i) and k = i - 4(g - 1). For recording 143 (pi), g = 36 and k = 143 - 140 = 3,
        ' which matches index(36, 3) = 143.
        file_name(141) = "bi.wav"
        pinyin(141, 0) = "bi"
        group(141) = 36
        type(141) = 4

        file_name(142) = "bu.wav"
        pinyin(142, 0) = "bu"
        group(142) = 36
        type(142) = 4

        file_name(143) = "pi.wav"
        pinyin(143, 0) = "pi"
        group(143) = 36
        type(143) = 4

        file_name(144) = "pu.wav"
        pinyin(144, 0) = "pu"
        group(144) = 36
        type(144) = 4

        file_name(145) = "di.wav"
        pinyin(145, 0) = "di"
        group(145) = 37
        type(145) = 4

        file_name(146) = "du.wav"
        pinyin(146, 0) = "du"
        group(146) = 37
        type(146) = 4

        file_name(147) = "ti.wav"
        pinyin(147, 0) = "ti"
        group(147) = 37
        type(147) = 4

        file_name(148) = "tu.wav"
        pinyin(148, 0) = "tu"
        group(148) = 37
        type(148) = 4

        file_name(149) = "zhi.wav"
        pinyin(149, 0) = "zhi"
        group(149) = 38
        type(149) = 4

        file_name(150) = "ri.wav"
        pinyin(150, 0) = "ri"
        group(150) = 38
        type(150) = 4

        file_name(151) = "ji.wav"
        pinyin(151, 0) = "ji"
        group(151) = 38
        type(151) = 4

        file_name(152) = "ju.wav"
        pinyin(152, 0) = "ju"
        group(152) = 38
        type(152) = 4

        file_name(153) = "chu.wav"
        pinyin(153, 0) = "chu"
        group(153) = 39
        type(153) = 4

        file_name(154) = "shu.wav"
        pinyin(154, 0) = "shu"
        group(154) = 39
        type(154) = 4

        file_name(155) = "gu.wav"
        pinyin(155, 0) = "gu"
        group(155) = 39
        type(155) = 4

        file_name(156) = "ku.wav"
        pinyin(156, 0) = "ku"
        group(156) = 39
        type(156) = 4

        file_name(157) = "bie.wav"
        pinyin(157, 0) = "bie"
        group(157) = 40
        type(157) = 4

        file_name(158) = "bian.wav"
        pinyin(158, 0) = "bian"
        group(158) = 40
        type(158) = 4

        file_name(159) = "pie.wav"
        pinyin(159, 0) = "pie"
        group(159) = 40
        type(159) = 4

        file_name(160) = "pian.wav"
        pinyin(160, 0) = "pian"
        group(160) = 40
        type(160) = 4

        file_name(161) = "die.wav"
        pinyin(161, 0) = "die"
        group(161) = 41
        type(161) = 4

        file_name(162) = "dian.wav"
        pinyin(162, 0) = "dian"
        group(162) = 41
        type(162) = 4

        file_name(163) = "tie.wav"
        pinyin(163, 0) = "tie"
        group(163) = 41
        type(163) = 4

        file_name(164) = "tian.wav"
        pinyin(164, 0) = "tian"
        group(164) = 41
        type(164) = 4

        ' Group 42 ends with miu at 168, while its first three members are -iao syllables. The
        ' position within the group, not the spelling, decides the slot, so here index(42, 4) =
        ' 168.
        file_name(165) = "biao.wav"
        pinyin(165, 0) = "biao"
        group(165) = 42
        type(165) = 4

        file_name(166) = "piao.wav"
        pinyin(166, 0) = "piao"
        group(166) = 42
        type(166) = 4

        file_name(167) = "miao.wav"
        pinyin(167, 0) = "miao"
        group(167) = 42
        type(167) = 4

        file_name(168) = "miu.wav"
        pinyin(168, 0) = "miu"
        group(168) = 42
        type(168) = 4

        file_name(169) = "jiao.wav"
        pinyin(169, 0) = "jiao"
        group(169) = 43
        type(169) = 4

        file_name(170) = "jiu.wav"
        pinyin(170, 0) = "jiu"
        group(170) = 43
        type(170) = 4

        file_name(171) = "jiang.wav"
        pinyin(171, 0) = "jiang"
        group(171) = 43
        type(171) = 4

        file_name(172) = "jiong.wav"
        pinyin(172, 0) = "jiong"
        group(172) = 43
        type(172) = 4

        file_name(173) = "qiao.wav"
        pinyin(173, 0) = "qiao"
        group(173) = 44
        type(173) = 4

        file_name(174) = "qiu.wav"
        pinyin(174, 0) = "qiu"
        group(174) = 44
        type(174) = 4

        file_name(175) = "qiang.wav"
        pinyin(175, 0) = "qiang"
        group(175) = 44
        type(175) = 4

        file_name(176) = "qiong.wav"
        pinyin(176, 0) = "qiong"
        group(176) = 44
        type(176) = 4

        file_name(177) = "xiao.wav"
        pinyin(177, 0) = "xiao"
        group(177) = 45
        type(177) = 4

        file_name(178) = "xiu.wav"
        pinyin(178, 0) = "xiu"
        group(178) = 45
        type(178) = 4

        file_name(179) = "xiang.wav"
        pinyin(179, 0) = "xiang"
        group(179) = 45
        type(179) = 4

        file_name(180) = "xiong.wav"
        pinyin(180, 0) = "xiong"
        group(180) = 45
        type(180) = 4

        ' Every syllable in group 46 carries a parenthesised alternative in its display text. "yun
        ' (ün)" and "yuan (üan)" put ü only inside the parentheses, while their file names stay
        ' yun.wav and yuan.wav.
        file_name(181) = "yin.wav"
        pinyin(181, 0) = "yin (in)"
        group(181) = 46
        type(181) = 4

        file_name(182) = "ying.wav"
        pinyin(182, 0) = "ying (ing)"
        group(182) = 46
        type(182) = 4

        file_name(183) = "yun.wav"
        pinyin(183, 0) = "yun (ün)"
        group(183) = 46
        type(183) = 4

        file_name(184) = "yuan.wav"
        pinyin(184, 0) = "yuan (üan)"
        group(184) = 46
        type(184) = 4

        file_name(185) = "bin.wav"
        pinyin(185, 0) = "bin"
        group(185) = 47
        type(185) = 4

        file_name(186) = "bing.wav"
        pinyin(186, 0) = "bing"
        group(186) = 47
        type(186) = 4

        file_name(187) = "pin.wav"
        pinyin(187, 0) = "pin"
        group(187) = 47
        type(187) = 4

        file_name(188) = "ping.wav"
        pinyin(188, 0) = "ping"
        group(188) = 47
        type(188) = 4

        file_name(189) = "nin.wav"
        pinyin(189, 0) = "nin"
        group(189) = 48
        type(189) = 4

        file_name(190) = "ning.wav"
        pinyin(190, 0) = "ning"
        group(190) = 48
        type(190) = 4

        file_name(191) = "lin.wav"
        pinyin(191, 0) = "lin"
        group(191) = 48
        type(191) = 4

        file_name(192) = "ling.wav"
        pinyin(192, 0) = "ling"
        group(192) = 48
        type(192) = 4

        file_name(193) = "jin.wav"
        pinyin(193, 0) = "jin"
        group(193) = 49
        type(193) = 4

        file_name(194) = "jing.wav"
        pinyin(194, 0) = "jing"
        group(194) = 49
        type(194) = 4

        file_name(195) = "jun.wav"
        pinyin(195, 0) = "jun"
        group(195) = 49
        type(195) = 4

        file_name(196) = "juan.wav"
        pinyin(196, 0) = "juan"
        group(196) = 49
        type(196) = 4

        file_name(197) = "qin.wav"
        pinyin(197, 0) = "qin"
        group(197) = 50
        type(197) = 4

        file_name(198) = "qing.wav"
        pinyin(198, 0) = "qing"
        group(198) = 50
        type(198) = 4

        file_name(199) = "qun.wav"
        pinyin(199, 0) = "qun"
        group(199) = 50
        type(199) = 4

        file_name(200) = "quan.wav"
        pinyin(200, 0) = "quan"
        group(200) = 50
        type(200) = 4

        file_name(201) = "xin.wav"
        pinyin(201, 0) = "xin"
        group(201) = 51
        type(201) = 4

        file_name(202) = "xing.wav"
        pinyin(202, 0) = "xing"
        group(202) = 51
        type(202) = 4

        file_name(203) = "xun.wav"
        pinyin(203, 0) = "xun"
        group(203) = 51
        type(203) = 4

        file_name(204) = "xuan.wav"
        pinyin(204, 0) = "xuan"
        group(204) = 51
        type(204) = 4

        ' Group 52 starts at 205 = 4 × 52 - 3. From here to group 56 each group alternates -uo and
        ' -e syllables, e.g. duo, de, tuo and te at 205 to 208.
        file_name(205) = "duo.wav"
        pinyin(205, 0) = "duo"
        group(205) = 52
        type(205) = 4

        file_name(206) = "de.wav"
        pinyin(206, 0) = "de"
        group(206) = 52
        type(206) = 4

        file_name(207) = "tuo.wav"
        pinyin(207, 0) = "tuo"
        group(207) = 52
        type(207) = 4

        file_name(208) = "te.wav"
        pinyin(208, 0) = "te"
        group(208) = 52
        type(208) = 4

        file_name(209) = "zhuo.wav"
        pinyin(209, 0) = "zhuo"
        group(209) = 53
        type(209) = 4

        file_name(210) = "zhe.wav"
        pinyin(210, 0) = "zhe"
        group(210) = 53
        type(210) = 4

        file_name(211) = "ruo.wav"
        pinyin(211, 0) = "ruo"
        group(211) = 53
        type(211) = 4

        file_name(212) = "re.wav"
        pinyin(212, 0) = "re"
        group(212) = 53
        type(212) = 4

        file_name(213) = "chuo.wav"
        pinyin(213, 0) = "chuo"
        group(213) = 54
        type(213) = 4

        file_name(214) = "che.wav"
        pinyin(214, 0) = "che"
        group(214) = 54
        type(214) = 4

        file_name(215) = "shuo.wav"
        pinyin(215, 0) = "shuo"
        group(215) = 54
        type(215) = 4

        file_name(216) = "she.wav"
        pinyin(216, 0) = "she"
        group(216) = 54
        type(216) = 4

        file_name(217) = "guo.wav"
        pinyin(217, 0) = "guo"
        group(217) = 55
        type(217) = 4

        file_name(218) = "ge.wav"
        pinyin(218, 0) = "ge"
        group(218) = 55
        type(218) = 4

        file_name(219) = "kuo.wav"
        pinyin(219, 0) = "kuo"
        group(219) = 55
        type(219) = 4

        file_name(220) = "ke.wav"
        pinyin(220, 0) = "ke"
        group(220) = 55
        type(220) = 4

        file_name(221) = "zuo.wav"
        pinyin(221, 0) = "zuo"
        group(221) = 56
        type(221) = 4

        file_name(222) = "ze.wav"
        pinyin(222, 0) = "ze"
        group(222) = 56
        type(222) = 4

        file_name(223) = "cuo.wav"
        pinyin(223, 0) = "cuo"
        group(223) = 56
        type(223) = 4

        file_name(224) = "ce.wav"
        pinyin(224, 0) = "ce"
        group(224) = 56
        type(224) = 4

        file_name(225) = "suo.wav"
        pinyin(225, 0) = "suo"
        group(225) = 57
        type(225) = 4

        file_name(226) = "se.wav"
        pinyin(226, 0) = "se"
        group(226) = 57
        type(226) = 4

        file_name(227) = "suan.wav"
        pinyin(227, 0) = "suan"
        group(227) = 57
        type(227) = 4

        file_name(228) = "sun.wav"
        pinyin(228, 0) = "sun"
        group(228) = 57
        type(228) = 4

        ' Group 58 is made up entirely of rows with parenthesised alternatives, from "wan (uan)"
        ' to "weng (ueng)". The file names keep only the part before the space, e.g. wang.wav.
        file_name(229) = "wan.wav"
        pinyin(229, 0) = "wan (uan)"
        group(229) = 58
        type(229) = 4

        file_name(230) = "wen.wav"
        pinyin(230, 0) = "wen (uen)"
        group(230) = 58
        type(230) = 4

        file_name(231) = "wang.wav"
        pinyin(231, 0) = "wang (uang)"
        group(231) = 58
        type(231) = 4

        file_name(232) = "weng.wav"
        pinyin(232, 0) = "weng (ueng)"
        group(232) = 58
        type(232) = 4

        file_name(233) = "duan.wav"
        pinyin(233, 0) = "duan"
        group(233) = 59
        type(233) = 4

        file_name(234) = "dun.wav"
        pinyin(234, 0) = "dun"
        group(234) = 59
        type(234) = 4

        file_name(235) = "tuan.wav"
        pinyin(235, 0) = "tuan"
        group(235) = 59
        type(235) = 4

        file_name(236) = "tun.wav"
        pinyin(236, 0) = "tun"
        group(236) = 59
        type(236) = 4

        file_name(237) = "zuan.wav"
        pinyin(237, 0) = "zuan"
        group(237) = 60
        type(237) = 4

        file_name(238) = "zun.wav"
        pinyin(238, 0) = "zun"
        group(238) = 60
        type(238) = 4

        file_name(239) = "cuan.wav"
        pinyin(239, 0) = "cuan"
        group(239) = 60
        type(239) = 4

        file_name(240) = "cun.wav"
        pinyin(240, 0) = "cun"
        group(240) = 60
        type(240) = 4

        ' Group 61 mixes initials: zha, jia, zhu and ru. Row order follows the grouping, not the
        ' alphabetical order of pinyin or file_name, so a binary search on either array would not
        ' find entries in this table.
        file_name(241) = "zha.wav"
        pinyin(241, 0) = "zha"
        group(241) = 61
        type(241) = 4

        file_name(242) = "jia.wav"
        pinyin(242, 0) = "jia"
        group(242) = 61
        type(242) = 4

        file_name(243) = "zhu.wav"
        pinyin(243, 0) = "zhu"
        group(243) = 61
        type(243) = 4

        file_name(244) = "ru.wav"
        pinyin(244, 0) = "ru"
        group(244) = 61
        type(244) = 4

        file_name(245) = "mi.wav"
        pinyin(245, 0) = "mi"
        group(245) = 62
        type(245) = 4

        file_name(246) = "ci.wav"
        pinyin(246, 0) = "ci"
        group(246) = 62
        type(246) = 4

        file_name(247) = "si.wav"
        pinyin(247, 0) = "si"
        group(247) = 62
        type(247) = 4

        file_name(248) = "su.wav"
        pinyin(248, 0) = "su"
        group(248) = 62
        type(248) = 4

        file_name(249) = "yao.wav"
        pinyin(249, 0) = "yao (iao)"
        group(249) = 63
        type(249) = 4

        file_name(250) = "you.wav"
        pinyin(250, 0) = "you (iou)"
        group(250) = 63
        type(250) = 4

        file_name(251) = "yang.wav"
        pinyin(251, 0) = "yang (iang)"
        group(251) = 63
        type(251) = 4

        file_name(252) = "yong.wav"
        pinyin(252, 0) = "yong (iong)"
        group(252) = 63
        type(252) = 4

        ' In file names the letter ü is written as v, giving lv.wav, while the display text holds
        ' the real character in "lü". The same substitution is used for nv.wav, nve.wav and
        ' lve.wav in the three-member groups, so no file name set here contains ü.
        file_name(253) = "lv.wav"
        pinyin(253, 0) = "lü"
        group(253) = 64
        type(253) = 4

        file_name(254) = "lu.wav"
        pinyin(254, 0) = "lu"
        group(254) = 64
        type(254) = 4

        file_name(255) = "luo.wav"
        pinyin(255, 0) = "luo"
        group(255) = 64
        type(255) = 4

        file_name(256) = "le.wav"
        pinyin(256, 0) = "le"
        group(256) = 64
        type(256) = 4

        file_name(257) = "zhua.wav"
        pinyin(257, 0) = "zhua"
        group(257) = 65
        type(257) = 4

        file_name(258) = "shua.wav"
        pinyin(258, 0) = "shua"
        group(258) = 65
        type(258) = 4

        file_name(259) = "gua.wav"
        pinyin(259, 0) = "gua"
        group(259) = 65
        type(259) = 4

        file_name(260) = "kua.wav"
        pinyin(260, 0) = "kua"
        group(260) = 65
        type(260) = 4

        ' Group 66 is the last group of the four-member run. It starts at 261 = 4 × 66 - 3 and
        ' ends at 264, the last recording with type 4 before the switch at 265.
        file_name(261) = "mu.wav"
        pinyin(261, 0) = "mu"
        group(261) = 66
        type(261) = 4

        file_name(262) = "me.wav"
        pinyin(262, 0) = "me"
        group(262) = 66
        type(262) = 4

        file_name(263) = "fu.wav"
        pinyin(263, 0) = "fu"
        group(263) = 66
        type(263) = 4

        file_name(264) = "hu.wav"
        pinyin(264, 0) = "hu"
        group(264) = 66
        type(264) = 4

        ' From recording 265 the groups shrink to three members and type drops to 3. For groups 67
        ' to 106 the first recording is 265 + 3(g - 67), so group 67 itself covers 265 to 267, and
        ' its index row fills slots 1 to 3 only.
        file_name(265) = "ba.wav"
        pinyin(265, 0) = "ba"
        group(265) = 67
        type(265) = 3

        file_name(266) = "pa.wav"
        pinyin(266, 0) = "pa"
        group(266) = 67
        type(266) = 3

        file_name(267) = "ma.wav"
        pinyin(267, 0) = "ma"
        group(267) = 67
        type(267) = 3

        file_name(268) = "da.wav"
        pinyin(268, 0) = "da"
        group(268) = 68
        type(268) = 3

        file_name(269) = "ta.wav"
        pinyin(269, 0) = "ta"
        group(269) = 68
        type(269) = 3

        file_name(270) = "na.wav"
        pinyin(270, 0) = "na"
        group(270) = 68
        type(270) = 3

        file_name(271) = "la.wav"
        pinyin(271, 0) = "la"
        group(271) = 69
        type(271) = 3

        file_name(272) = "lia.wav"
        pinyin(272, 0) = "lia"
        group(272) = 69
        type(272) = 3

        file_name(273) = "li.wav"
        pinyin(273, 0) = "li"
        group(273) = 69
        type(273) = 3

        file_name(274) = "za.wav"
        pinyin(274, 0) = "za"
        group(274) = 70
        type(274) = 3

        file_name(275) = "zai.wav"
        pinyin(275, 0) = "zai"
        group(275) = 70
        type(275) = 3

        file_name(276) = "zei.wav"
        pinyin(276, 0) = "zei"
        group(276) = 70
        type(276) = 3

        file_name(277) = "dai.wav"
        pinyin(277, 0) = "dai"
        group(277) = 71
        type(277) = 3

        file_name(278) = "dei.wav"
        pinyin(278, 0) = "dei"
        group(278) = 71
        type(278) = 3

        file_name(279) = "tai.wav"
        pinyin(279, 0) = "tai"
        group(279) = 71
        type(279) = 3

        file_name(280) = "zhai.wav"
        pinyin(280, 0) = "zhai"
        group(280) = 72
        type(280) = 3

        file_name(281) = "zhei.wav"
        pinyin(281, 0) = "zhei"
        group(281) = 72
        type(281) = 3

        file_name(282) = "zhuai.wav"
        pinyin(282, 0) = "zhuai"
        group(282) = 72
        type(282) = 3

        file_name(283) = "chai.wav"
        pinyin(283, 0) = "chai"
        group(283) = 73
        type(283) = 3

        file_name(284) = "shai.wav"
        pinyin(284, 0) = "shai"
        group(284) = 73
        type(284) = 3

        file_name(285) = "shei.wav"
        pinyin(285, 0) = "shei"
        group(285) = 73
        type(285) = 3

        file_name(286) = "bao.wav"
        pinyin(286, 0) = "bao"
        group(286) = 74
        type(286) = 3

        file_name(287) = "pao.wav"
        pinyin(287, 0) = "pao"
        group(287) = 74
        type(287) = 3

        file_name(288) = "pou.wav"
        pinyin(288, 0) = "pou"
        group(288) = 74
        type(288) = 3

        ' Group 75 lists hou before hao, unlike the -ao then -ou order used in groups 15 to 19.
        ' Slot order is still recording order, so index(75, 1) = 289 is hou.
        file_name(289) = "hou.wav"
        pinyin(289, 0) = "hou"
        group(289) = 75
        type(289) = 3

        file_name(290) = "hao.wav"
        pinyin(290, 0) = "hao"
        group(290) = 75
        type(290) = 3

        file_name(291) = "fou.wav"
        pinyin(291, 0) = "fou"
        group(291) = 75
        type(291) = 3

        file_name(292) = "zui.wav"
        pinyin(292, 0) = "zui"
        group(292) = 76
        type(292) = 3

        file_name(293) = "zao.wav"
        pinyin(293, 0) = "zao"
        group(293) = 76
        type(293) = 3

        file_name(294) = "zou.wav"
        pinyin(294, 0) = "zou"
        group(294) = 76
        type(294) = 3

        file_name(295) = "cui.wav"
        pinyin(295, 0) = "cui"
        group(295) = 77
        type(295) = 3

        file_name(296) = "cao.wav"
        pinyin(296, 0) = "cao"
        group(296) = 77
        type(296) = 3

        file_name(297) = "cou.wav"
        pinyin(297, 0) = "cou"
        group(297) = 77
        type(297) = 3

        file_name(298) = "sui.wav"
        pinyin(298, 0) = "sui"
        group(298) = 78
        type(298) = 3

        file_name(299) = "sao.wav"
        pinyin(299, 0) = "sao"
        group(299) = 78
        type(299) = 3

        file_name(300) = "sou.wav"
        pinyin(300, 0) = "sou"
        group(300) = 78
        type(300) = 3

        ' Group 79 starts at 265 + 3 × (79 - 67) = 301 and ends at 303. Its recordings dan, dang
        ' and deng get index(79, 1), index(79, 2) and index(79, 3) = 301, 302 and 303.
        file_name(301) = "dan.wav"
        pinyin(301, 0) = "dan"
        group(301) = 79
        type(301) = 3

        file_name(302) = "dang.wav"
        pinyin(302, 0) = "dang"
        group(302) = 79
        type(302) = 3

        file_name(303) = "deng.wav"
        pinyin(303, 0) = "deng"
        group(303) = 79
        type(303) = 3

        file_name(304) = "tan.wav"
        pinyin(304, 0) = "tan"
        group(304) = 80
        type(304) = 3

        file_name(305) = "tang.wav"
        pinyin(305, 0) = "tang"
        group(305) = 80
        type(305) = 3

        file_name(306) = "teng.wav"
        pinyin(306, 0) = "teng"
        group(306) = 80
        type(306) = 3

        file_name(307) = "lan.wav"
        pinyin(307, 0) = "lan"
        group(307) = 81
        type(307) = 3

        file_name(308) = "lang.wav"
        pinyin(308, 0) = "lang"
        group(308) = 81
        type(308) = 3

        file_name(309) = "leng.wav"
        pinyin(309, 0) = "leng"
        group(309) = 81
        type(309) = 3

        ' Group 82 gives each y- or w- syllable a parenthesised alternative: "yi (i)", "yu (ü)"
        ' and "wu (u)". "yu (ü)" shows ü in the display text while its file is yu.wav, so this row
        ' does not follow the v-for-ü spelling used by lv.wav and nv.wav.
        file_name(310) = "yi.wav"
        pinyin(310, 0) = "yi (i)"
        group(310) = 82
        type(310) = 3

        file_name(311) = "yu.wav"
        pinyin(311, 0) = "yu (ü)"
        group(311) = 82
        type(311) = 3

        file_name(312) = "wu.wav"
        pinyin(312, 0) = "wu (u)"
        group(312) = 82
        type(312) = 3

        file_name(313) = "ni.wav"
        pinyin(313, 0) = "ni"
        group(313) = 83
        type(313) = 3

        file_name(314) = "nv.wav"
        pinyin(314, 0) = "nü"
        group(314) = 83
        type(314) = 3

        file_name(315) = "nu.wav"
        pinyin(315, 0) = "nu"
        group(315) = 83
        type(315) = 3

        file_name(316) = "chi.wav"
        pinyin(316, 0) = "chi"
        group(316) = 84
        type(316) = 3

        file_name(317) = "qi.wav"
        pinyin(317, 0) = "qi"
        group(317) = 84
        type(317) = 3

        file_name(318) = "qu.wav"
        pinyin(318, 0) = "qu"
        group(318) = 84
        type(318) = 3

        file_name(319) = "xi.wav"
        pinyin(319, 0) = "xi"
        group(319) = 85
        type(319) = 3

        file_name(320) = "xu.wav"
        pinyin(320, 0) = "xu"
        group(320) = 85
        type(320) = 3

        file_name(321) = "shi.wav"
        pinyin(321, 0) = "shi"
        group(321) = 85
        type(321) = 3

        file_name(322) = "zu.wav"
        pinyin(322, 0) = "zu"
        group(322) = 86
        type(322) = 3

        file_name(323) = "cu.wav"
        pinyin(323, 0) = "cu"
        group(323) = 86
        type(323) = 3

        file_name(324) = "zi.wav"
        pinyin(324, 0) = "zi"
        group(324) = 86
        type(324) = 3

        file_name(325) = "yue.wav"
        pinyin(325, 0) = "yue (üe)"
        group(325) = 87
        type(325) = 3

        file_name(326) = "ye.wav"
        pinyin(326, 0) = "ye (ie)"
        group(326) = 87
        type(326) = 3

        file_name(327) = "yan.wav"
        pinyin(327, 0) = "yan (ian)"
        group(327) = 87
        type(327) = 3

        file_name(328) = "mie.wav"
        pinyin(328, 0) = "mie"
        group(328) = 88
        type(328) = 3

        file_name(329) = "mian.wav"
        pinyin(329, 0) = "mian"
        group(329) = 88
        type(329) = 3

        file_name(330) = "min.wav"
        pinyin(330, 0) = "min"
        group(330) = 88
        type(330) = 3

        file_name(331) = "nve.wav"
        pinyin(331, 0) = "nüe"
        group(331) = 89
        type(331) = 3

        file_name(332) = "nie.wav"
        pinyin(332, 0) = "nie"
        group(332) = 89
        type(332) = 3

        file_name(333) = "nian.wav"
        pinyin(333, 0) = "nian"
        group(333) = 89
        type(333) = 3

        file_name(334) = "lve.wav"
        pinyin(334, 0) = "lüe"
        group(334) = 90
        type(334) = 3

        file_name(335) = "lie.wav"
        pinyin(335, 0) = "lie"
        group(335) = 90
        type(335) = 3

        file_name(336) = "lian.wav"
        pinyin(336, 0) = "lian"
        group(336) = 90
        type(336) = 3

        ' Groups 89 to 93 keep one order: the -üe or -ue syllable first, then -ie, then -ian. In
        ' group 91 that gives jue at 337, jie at 338 and jian at 339.
        file_name(337) = "jue.wav"
        pinyin(337, 0) = "jue"
        group(337) = 91
        type(337) = 3

        file_name(338) = "jie.wav"
        pinyin(338, 0) = "jie"
        group(338) = 91
        type(338) = 3

        file_name(339) = "jian.wav"
        pinyin(339, 0) = "jian"
        group(339) = 91
        type(339) = 3

        file_name(340) = "que.wav"
        pinyin(340, 0) = "que"
        group(340) = 92
        type(340) = 3

        file_name(341) = "qie.wav"
        pinyin(341, 0) = "qie"
        group(341) = 92
        type(341) = 3

        file_name(342) = "qian.wav"
        pinyin(342, 0) = "qian"
        group(342) = 92
        type(342) = 3

        file_name(343) = "xue.wav"
        pinyin(343, 0) = "xue"
        group(343) = 93
        type(343) = 3

        file_name(344) = "xie.wav"
        pinyin(344, 0) = "xie"
        group(344) = 93
        type(344) = 3

        file_name(345) = "xian.wav"
        pinyin(345, 0) = "xian"
        group(345) = 93
        type(345) = 3

        file_name(346) = "diao.wav"
        pinyin(346, 0) = "diao"
        group(346) = 94
        type(346) = 3

        file_name(347) = "tiao.wav"
        pinyin(347, 0) = "tiao"
        group(347) = 94
        type(347) = 3

        file_name(348) = "diu.wav"
        pinyin(348, 0) = "diu"
        group(348) = 94
        type(348) = 3

        file_name(349) = "niao.wav"
        pinyin(349, 0) = "niao"
        group(349) = 95
        type(349) = 3

        file_name(350) = "niu.wav"
        pinyin(350, 0) = "niu"
        group(350) = 95
        type(350) = 3

        file_name(351) = "niang.wav"
        pinyin(351, 0) = "niang"
        group(351) = 95
        type(351) = 3

        file_name(352) = "liao.wav"
        pinyin(352, 0) = "liao"
        group(352) = 96
        type(352) = 3

        file_name(353) = "liu.wav"
        pinyin(353, 0) = "liu"
        group(353) = 96
        type(353) = 3

        file_name(354) = "liang.wav"
        pinyin(354, 0) = "liang"
        group(354) = 96
        type(354) = 3

        file_name(355) = "ming.wav"
        pinyin(355, 0) = "ming"
        group(355) = 97
        type(355) = 3

        file_name(356) = "ding.wav"
        pinyin(356, 0) = "ding"
        group(356) = 97
        type(356) = 3

        file_name(357) = "ting.wav"
        pinyin(357, 0) = "ting"
        group(357) = 97
        type(357) = 3

        ' Group 98 starts at 265 + 3 × (98 - 67) = 358 and ends at 360. Its first two rows carry
        ' parenthesised alternatives, "wa (ua)" and "wo (uo)", while "e" at 360 matches its file
        ' stem exactly.
        file_name(358) = "wa.wav"
        pinyin(358, 0) = "wa (ua)"
        group(358) = 98
        type(358) = 3

        file_name(359) = "wo.wav"
        pinyin(359, 0) = "wo (uo)"
        group(359) = 98
        type(359) = 3

        file_name(360) = "e.wav"
        pinyin(360, 0) = "e"
        group(360) = 98
        type(360) = 3

        file_name(361) = "hua.wav"
        pinyin(361, 0) = "hua"
        group(361) = 99
        type(361) = 3

        file_name(362) = "huo.wav"
        pinyin(362, 0) = "huo"
        group(362) = 99
        type(362) = 3

        file_name(363) = "he.wav"
        pinyin(363, 0) = "he"
        group(363) = 99
        type(363) = 3

        file_name(364) = "nuo.wav"
        pinyin(364, 0) = "nuo"
        group(364) = 100
        type(364) = 3

        file_name(365) = "ne.wav"
        pinyin(365, 0) = "ne"
        group(365) = 100
        type(365) = 3

        file_name(366) = "nuan.wav"
        pinyin(366, 0) = "nuan"
        group(366) = 100
        type(366) = 3

        file_name(367) = "huan.wav"
        pinyin(367, 0) = "huan"
        group(367) = 101
        type(367) = 3

        file_name(368) = "hun.wav"
        pinyin(368, 0) = "hun"
        group(368) = 101
        type(368) = 3

        file_name(369) = "huang.wav"
        pinyin(369, 0) = "huang"
        group(369) = 101
        type(369) = 3

        file_name(370) = "zhuan.wav"
        pinyin(370, 0) = "zhuan"
        group(370) = 102
        type(370) = 3

        file_name(371) = "zhun.wav"
        pinyin(371, 0) = "zhun"
        group(371) = 102
        type(371) = 3

        file_name(372) = "zhuang.wav"
        pinyin(372, 0) = "zhuang"
        group(372) = 102
        type(372) = 3

        file_name(373) = "chuan.wav"
        pinyin(373, 0) = "chuan"
        group(373) = 103
        type(373) = 3

        file_name(374) = "chun.wav"
        pinyin(374, 0) = "chun"
        group(374) = 103
        type(374) = 3

        file_name(375) = "chuang.wav"
        pinyin(375, 0) = "chuang"
        group(375) = 103
        type(375) = 3

        ' To find the index cell for a recording in groups 67 to 106, take k = i - 264 - 3(g -
        ' 67). For recording 377 (shun) in group 104, k = 377 - 264 - 111 = 2, which matches
        ' index(104, 2) = 377.
        file_name(376) = "shuan.wav"
        pinyin(376, 0) = "shuan"
        group(376) = 104
        type(376) = 3

        file_name(377) = "shun.wav"
        pinyin(377, 0) = "shun"
        group(377) = 104
        type(377) = 3

        file_name(378) = "shuang.wav"
        pinyin(378, 0) = "shuang"
        group(378) = 104
        type(378) = 3

        file_name(379) = "guan.wav"
        pinyin(379, 0) = "guan"
        group(379) = 105
        type(379) = 3

        file_name(380) = "gun.wav"
        pinyin(380, 0) = "gun"
        group(380) = 105
        type(380) = 3

        file_name(381) = "guang.wav"
        pinyin(381, 0) = "guang"
        group(381) = 105
        type(381) = 3

        file_name(382) = "kuan.wav"
        pinyin(382, 0) = "kuan"
        group(382) = 106
        type(382) = 3

        file_name(383) = "kun.wav"
        pinyin(383, 0) = "kun"
        group(383) = 106
        type(383) = 3

        file_name(384) = "kuang.wav"
        pinyin(384, 0) = "kuang"
        group(384) = 106
        type(384) = 3

        ' Group 107 breaks the three-member run. luan, lun, ruan and run make four recordings, 385
        ' to 388, and they carry type 4 again. The three-member formula still gives 265 + 3 × 40 =
        ' 385 as this group's start. But the fourth member pushes group 108 to 389 instead of the
        ' 388 that formula predicts, so positions from here on cannot be computed from a fixed
        ' stride.
        file_name(385) = "luan.wav"
        pinyin(385, 0) = "luan"
        group(385) = 107
        type(385) = 4

        file_name(386) = "lun.wav"
        pinyin(386, 0) = "lun"
        group(386) = 107
        type(386) = 4

        file_name(387) = "ruan.wav"
        pinyin(387, 0) = "ruan"
        group(387) = 107
        type(387) = 4

        file_name(388) = "run.wav"
        pinyin(388, 0) = "run"
        group(388) = 107
        type(388) = 4

        ' Group 108 returns to three members and type 3, spanning 389 to 391. Recording 391 is the
        ' last row. Adding a recording after it means extending every parallel array past 391 and
        ' filling index(108, 4), or adding a new group, which needs a row 109 in index.
        file_name(389) = "gui.wav"
        pinyin(389, 0) = "gui"
        group(389) = 108
        type(389) = 3

        file_name(390) = "hui.wav"
        pinyin(390, 0) = "hui"
        group(390) = 108
        type(390) = 3

        file_name(391) = "kui.wav"
        pinyin(391, 0) = "kui"
        group(391) = 108
        type(391) = 3

        ' index is filled row by row: index(g, k) is the recording number of the k-th member of
        ' group g, with k counted from 1. Slots follow ascending recording numbers, so index(1, 1)
        ' = 1 points back at a.wav. Column 0 of every row, and row 0, are never written.
        index(1, 1) = 1
        index(1, 2) = 2
        index(1, 3) = 3
        index(1, 4) = 4
        index(2, 1) = 5
        index(2, 2) = 6
        index(2, 3) = 7
        index(2, 4) = 8
        index(3, 1) = 9
        index(3, 2) = 10
        index(3, 3) = 11
        index(3, 4) = 12
        index(4, 1) = 13
        index(4, 2) = 14
        index(4, 3) = 15
        index(4, 4) = 16
        index(5, 1) = 17
        index(5, 2) = 18
        index(5, 3) = 19
        index(5, 4) = 20
        index(6, 1) = 21
        index(6, 2) = 22
        index(6, 3) = 23
        index(6, 4) = 24
        index(7, 1) = 25
        index(7, 2) = 26
        index(7, 3) = 27
        index(7, 4) = 28
        index(8, 1) = 29
        index(8, 2) = 30
        index(8, 3) = 31
        index(8, 4) = 32
        index(9, 1) = 33
        index(9, 2) = 34
        index(9, 3) = 35
        index(9, 4) = 36
        ' For groups 1 to 66, index(g, k) = 4(g - 1) + k. For example, index(10, 3) = 36 + 3 = 39,
        ' the recording whose file is zhui.wav and whose group is 10.
        index(10, 1) = 37
        index(10, 2) = 38
        index(10, 3) = 39
        index(10, 4) = 40
        index(11, 1) = 41
        index(11, 2) = 42
        index(11, 3) = 43
        index(11, 4) = 44
        index(12, 1) = 45
        index(12, 2) = 46
        index(12, 3) = 47
        index(12, 4) = 48
        index(13, 1) = 49
        index(13, 2) = 50
        index(13, 3) = 51
        index(13, 4) = 52
        index(14, 1) = 53
        index(14, 2) = 54
        index(14, 3) = 55
        index(14, 4) = 56
        index(15, 1) = 57
        index(15, 2) = 58
        index(15, 3) = 59
        index(15, 4) = 60
        index(16, 1) = 61
        index(16, 2) = 62
        index(16, 3) = 63
        index(16, 4) = 64
        index(17, 1) = 65
        index(17, 2) = 66
        index(17, 3) = 67
        index(17, 4) = 68
        index(18, 1) = 69
        index(18, 2) = 70
        index(18, 3) = 71
        index(18, 4) = 72
        index(19, 1) = 73
        index(19, 2) = 74
        index(19, 3) = 75
        index(19, 4) = 76
        index(20, 1) = 77
        index(20, 2) = 78
        index(20, 3) = 79
        index(20, 4) = 80
        index(21, 1) = 81
        index(21, 2) = 82
        index(21, 3) = 83
        index(21, 4) = 84
        index(22, 1) = 85
        index(22, 2) = 86
        index(22, 3) = 87
        index(22, 4) = 88
        index(23, 1) = 89
        index(23, 2) = 90
        index(23, 3) = 91
        index(23, 4) = 92
        index(24, 1) = 93
        index(24, 2) = 94
        index(24, 3) = 95
        index(24, 4) = 96
        index(25, 1) = 97
        index(25, 2) = 98
        index(25, 3) = 99
        index(25, 4) = 100
        index(26, 1) = 101
        index(26, 2) = 102
        index(26, 3) = 103
        index(26, 4) = 104
        index(27, 1) = 105
        index(27, 2) = 106
        index(27, 3) = 107
        index(27, 4) = 108
        index(28, 1) = 109
        index(28, 2) = 110
        index(28, 3) = 111
        index(28, 4) = 112
        index(29, 1) = 113
        index(29, 2) = 114
        index(29, 3) = 115
        index(29, 4) = 116
        index(30, 1) = 117
        index(30, 2) = 118
        index(30, 3) = 119
        index(30, 4) = 120
        index(31, 1) = 121
        index(31, 2) = 122
        index(31, 3) = 123
        index(31, 4) = 124
        index(32, 1) = 125
        index(32, 2) = 126
        index(32, 3) = 127
        index(32, 4) = 128
        index(33, 1) = 129
        index(33, 2) = 130
        index(33, 3) = 131
        index(33, 4) = 132
        index(34, 1) = 133
        index(34, 2) = 134
        index(34, 3) = 135
        index(34, 4) = 136
        index(35, 1) = 137
        index(35, 2) = 138
        index(35, 3) = 139
        index(35, 4) = 140
        index(36, 1) = 141
        index(36, 2) = 142
        index(36, 3) = 143
        index(36, 4) = 144
        index(37, 1) = 145
        index(37, 2) = 146
        index(37, 3) = 147
        index(37, 4) = 148
        index(38, 1) = 149
        index(38, 2) = 150
        index(38, 3) = 151
        index(38, 4) = 152
        index(39, 1) = 153
        index(39, 2) = 154
        index(39, 3) = 155
        index(39, 4) = 156
        index(40, 1) = 157
        index(40, 2) = 158
        index(40, 3) = 159
        index(40, 4) = 160
        index(41, 1) = 161
        index(41, 2) = 162
        index(41, 3) = 163
        index(41, 4) = 164
        index(42, 1) = 165
        index(42, 2) = 166
        index(42, 3) = 167
        index(42, 4) = 168
        index(43, 1) = 169
        index(43, 2) = 170
        index(43, 3) = 171
        index(43, 4) = 172
        index(44, 1) = 173
        index(44, 2) = 174
        index(44, 3) = 175
        index(44, 4) = 176
        ' Row 45 holds 177 to 180, the recordings xiao, xiu, xiang and xiong, each of which has
        ' group(i) = 45 in its block above. A change on either side must be mirrored on the other,
        ' or group and index stop describing the same grouping.
        index(45, 1) = 177
        index(45, 2) = 178
        index(45, 3) = 179
        index(45, 4) = 180
        index(46, 1) = 181
        index(46, 2) = 182
        index(46, 3) = 183
        index(46, 4) = 184
        index(47, 1) = 185
        index(47, 2) = 186
        index(47, 3) = 187
        index(47, 4) = 188
        index(48, 1) = 189
        index(48, 2) = 190
        index(48, 3) = 191
        index(48, 4) = 192
        index(49, 1) = 193
        index(49, 2) = 194
        index(49, 3) = 195
        index(49, 4) = 196
        index(50, 1) = 197
        index(50, 2) = 198
        index(50, 3) = 199
        index(50, 4) = 200
        index(51, 1) = 201
        index(51, 2) = 202
        index(51, 3) = 203
        index(51, 4) = 204
        index(52, 1) = 205
        index(52, 2) = 206
        index(52, 3) = 207
        index(52, 4) = 208
        index(53, 1) = 209
        index(53, 2) = 210
        index(53, 3) = 211
        index(53, 4) = 212
        index(54, 1) = 213
        index(54, 2) = 214
        index(54, 3) = 215
        index(54, 4) = 216
        index(55, 1) = 217
        index(55, 2) = 218
        index(55, 3) = 219
        index(55, 4) = 220
        index(56, 1) = 221
        index(56, 2) = 222
        index(56, 3) = 223
        index(56, 4) = 224
        index(57, 1) = 225
        index(57, 2) = 226
        index(57, 3) = 227
        index(57, 4) = 228
        index(58, 1) = 229
        index(58, 2) = 230
        index(58, 3) = 231
        index(58, 4) = 232
        index(59, 1) = 233
        index(59, 2) = 234
        index(59, 3) = 235
        index(59, 4) = 236
        index(60, 1) = 237
        index(60, 2) = 238
        index(60, 3) = 239
        index(60, 4) = 240
        index(61, 1) = 241
        index(61, 2) = 242
        index(61, 3) = 243
        index(61, 4) = 244
        index(62, 1) = 245
        index(62, 2) = 246
        index(62, 3) = 247
        index(62, 4) = 248
        index(63, 1) = 249
        index(63, 2) = 250
        index(63, 3) = 251
        index(63, 4) = 252
        index(64, 1) = 253
        index(64, 2) = 254
        index(64, 3) = 255
        index(64, 4) = 256
        index(65, 1) = 257
        index(65, 2) = 258
        index(65, 3) = 259
        index(65, 4) = 260
        ' Row 66 is the last four-slot row of the main run. It ends at index(66, 4) = 264, the
        ' same boundary where type switches from 4 to 3.
        index(66, 1) = 261
        index(66, 2) = 262
        index(66, 3) = 263
        index(66, 4) = 264
        ' From row 67 on, only slots 1 to 3 are assigned. Slot 4 of these rows is not touched, so
        ' it keeps its prior value: the element default if the array was freshly allocated, or any
        ' value stored there earlier. Within this routine, the type value 3 on each member
        ' recording is what records that only three slots are filled.
        index(67, 1) = 265
        index(67, 2) = 266
        index(67, 3) = 267
        index(68, 1) = 268
        index(68, 2) = 269
        index(68, 3) = 270
        index(69, 1) = 271
        index(69, 2) = 272
        index(69, 3) = 273
        index(70, 1) = 274
        index(70, 2) = 275
        index(70, 3) = 276
        index(71, 1) = 277
        index(71, 2) = 278
        index(71, 3) = 279
        index(72, 1) = 280
        index(72, 2) = 281
        index(72, 3) = 282
        index(73, 1) = 283
        index(73, 2) = 284
        index(73, 3) = 285
        index(74, 1) = 286
        index(74, 2) = 287
        index(74, 3) = 288
        index(75, 1) = 289
        index(75, 2) = 290
        index(75, 3) = 291
        index(76, 1) = 292
        index(76, 2) = 293
        index(76, 3) = 294
        index(77, 1) = 295
        index(77, 2) = 296
        index(77, 3) = 297
        index(78, 1) = 298
        index(78, 2) = 299
        index(78, 3) = 300
        index(79, 1) = 301
        index(79, 2) = 302
        index(79, 3) = 303
        ' For rows 67 to 106, index(g, k) = 264 + 3(g - 67) + k. For row 80 slot 2 that is 264 +
        ' 39 + 2 = 305, the recording tang.wav, whose group is 80.
        index(80, 1) = 304
        index(80, 2) = 305
        index(80, 3) = 306
        index(81, 1) = 307
        index(81, 2) = 308
        index(81, 3) = 309
        index(82, 1) = 310
        index(82, 2) = 311
        index(82, 3) = 312
        index(83, 1) = 313
        index(83, 2) = 314
        index(83, 3) = 315
        index(84, 1) = 316
        index(84, 2) = 317
        index(84, 3) = 318
        index(85, 1) = 319
        index(85, 2) = 320
        index(85, 3) = 321
        index(86, 1) = 322
        index(86, 2) = 323
        index(86, 3) = 324
        index(87, 1) = 325
        index(87, 2) = 326
        index(87, 3) = 327
        index(88, 1) = 328
        index(88, 2) = 329
        index(88, 3) = 330
        index(89, 1) = 331
        index(89, 2) = 332
        index(89, 3) = 333
        index(90, 1) = 334
        index(90, 2) = 335
        index(90, 3) = 336
        index(91, 1) = 337
        index(91, 2) = 338
        index(91, 3) = 339
        index(92, 1) = 340
        index(92, 2) = 341
        index(92, 3) = 342
        index(93, 1) = 343
        index(93, 2) = 344
        index(93, 3) = 345
        ' Row 94 lists 346, 347 and 348 in slot order, which are diao, tiao and diu. Slot order is
        ' recording order, not alphabetical order of the display text.
        index(94, 1) = 346
        index(94, 2) = 347
        index(94, 3) = 348
        index(95, 1) = 349
        index(95, 2) = 350
        index(95, 3) = 351
        index(96, 1) = 352
        index(96, 2) = 353
        index(96, 3) = 354
        index(97, 1) = 355
        index(97, 2) = 356
        index(97, 3) = 357
        index(98, 1) = 358
        index(98, 2) = 359
        index(98, 3) = 360
        index(99, 1) = 361
        index(99, 2) = 362
        index(99, 3) = 363
        index(100, 1) = 364
        index(100, 2) = 365
        index(100, 3) = 366
        index(101, 1) = 367
        index(101, 2) = 368
        index(101, 3) = 369
        index(102, 1) = 370
        index(102, 2) = 371
        index(102, 3) = 372
        index(103, 1) = 373
        index(103, 2) = 374
        index(103, 3) = 375
        index(104, 1) = 376
        index(104, 2) = 377
        index(104, 3) = 378
        index(105, 1) = 379
        index(105, 2) = 380
        index(105, 3) = 381
        index(106, 1) = 382
        index(106, 2) = 383
        index(106, 3) = 384
        ' Row 107 is the only row after 66 that fills slot 4. This matches its four recordings,
        ' 385 to 388, and their type value of 4.
        index(107, 1) = 385
        index(107, 2) = 386
        index(107, 3) = 387
        index(107, 4) = 388
        ' Row 108 is the last row written and ends at index(108, 3) = 391, and its slot 4 is left
        ' untouched like the other three-member rows. After this line, every recording from 1 to
        ' 391 appears in exactly one filled cell of index.
        index(108, 1) = 389
        index(108, 2) = 390
        index(108, 3) = 391

    End Sub


End Class
