' Loads a fixed catalogue of 580 syllable recordings into parallel arrays, then builds a lookup
' from group and position back to entry number, all inside set_sound_K1. The first pass writes,
' entry by entry, the file name, one or more readings, the extra-reading count, the group number
' and the group size. The second pass fills index so that index(g, k) returns the entry number of
' the k-th member of group g, which undoes group(i). Entries are laid out in group order: four per
' group for groups 1 to 82 (entries 1 to 328) and three per group for groups 83 to 166 (entries
' 329 to 580). The method reads no input and only assigns constants, so running it again
' reproduces the same contents, and an edit to one entry has to be matched in group, type and
' index.
Partial Public Class Form1
    Inherits Form

    'Input K1 sound
    Public Sub set_sound_K1()

        ' Fills the parallel tables for all 580 sounds. One entry number i, from 1 to 580, ties
        ' together five values: the recording in file_name(i), its readings in pinyin(i, k), the
        ' number of extra readings in another_pinyin_count(i), its practice group in group(i) and
        ' that group's size in type(i). Index 0 of each array is never written.
        ReDim another_pinyin_count(580)

        ' The ReDim above runs without Preserve, so another_pinyin_count holds only zeros at this
        ' point, and each entry below then sets its own count, leaving element 0 as the only zero
        ' nobody writes. No other array is resized in this method. file_name, group and type must
        ' already accept index 580, pinyin must accept a second index of at least 13 (entry 228
        ' needs it), and index must accept 166 by 4. An undersized array would raise
        ' IndexOutOfRangeException partway through and leave the tables half filled.
        file_name(1) = "z_ba1.wav"
        ' A count of 0 means only pinyin(1, 0) is written for this entry. The number of readings
        ' is the count plus one, so a loop over readings runs its second index from 0 to the count
        ' inclusive, which here is a single pass over slot 0.
        another_pinyin_count(1) = 0
        ' Slot 0 holds the first reading, and for a count of 0 the only one. The string is the
        ' toned syllable, a space and the character. Single-reading entries like this one carry no
        ' trailing ellipsis, while multi-reading entries, starting with entry 4, end each reading
        ' with one. Nothing here splits the string, so readers receive the whole text as written.
        pinyin(1, 0) = "bā 八"
        ' Entries 1 to 4 share group 1, and the index rows at the end map group 1 back to exactly
        ' these four entry numbers, index(1, 1) = 1 through index(1, 4) = 4. Changing this number
        ' without moving the matching index row would leave group and index disagreeing about
        ' where entry 1 belongs.
        group(1) = 1
        ' The group size is stored on each entry rather than once per group, so all four members
        ' of group 1 carry the same 4, and every copy has to change together if the group grows or
        ' shrinks. The value matches the four index slots filled for group 1.
        type(1) = 4

        ' The tone digit before .wav matches the tone mark in the reading: 1 goes with the macron
        ' in bā, 2 with the acute mark in bái, 3 with the caron in bǎi and 4 with the grave mark
        ' in bài, as entries 1 to 4 show.
        file_name(2) = "z_bai2.wav"
        another_pinyin_count(2) = 0
        pinyin(2, 0) = "bái 白"
        group(2) = 1
        type(2) = 4

        file_name(3) = "z_bai3.wav"
        another_pinyin_count(3) = 0
        pinyin(3, 0) = "bǎi 百"
        group(3) = 1
        type(3) = 4

        file_name(4) = "z_bai4.wav"
        ' A count of 1 means two readings, written at slots 0 and 1 just below. The highest slot
        ' written for an entry equals its count, so count plus one is the number of pinyin columns
        ' filled in row 4. Slots above that are not touched here and keep whatever they held
        ' before this call.
        another_pinyin_count(4) = 1
        ' The parenthesized character after the first one is part of the same string, along with
        ' the trailing ellipsis. Each slot is a complete display text, and no slot stores the
        ' character alone.
        pinyin(4, 0) = "bài 败(敗) …"
        pinyin(4, 1) = "bài 拜(拝) …"
        group(4) = 1
        type(4) = 4

        ' Entry 5 opens group 2. In the first block the group follows from the entry number as (i
        ' - 1) \ 4 + 1 with integer division. For i = 5 that is 4 \ 4 + 1 = 2, and for i = 8 it is
        ' 7 \ 4 + 1 = 2, so entries 5 to 8 form group 2.
        file_name(5) = "z_ban1.wav"
        another_pinyin_count(5) = 0
        pinyin(5, 0) = "bān 班"
        group(5) = 2
        type(5) = 4

        file_name(6) = "z_ban3.wav"
        ' A count of 2 gives three readings at slots 0, 1 and 2, and all three share the one
        ' recording z_ban3.wav. The file is chosen per entry, not per reading, so every reading in
        ' a row plays the same sound.
        another_pinyin_count(6) = 2
        pinyin(6, 0) = "bǎn 坂 …"
        pinyin(6, 1) = "bǎn 板 …"
        pinyin(6, 2) = "bǎn 版 …"
        group(6) = 2
        type(6) = 4

        file_name(7) = "z_ban4.wav"
        another_pinyin_count(7) = 0
        pinyin(7, 0) = "bàn 半"
        group(7) = 2
        type(7) = 4

        file_name(8) = "z_bang4.wav"
        another_pinyin_count(8) = 0
        pinyin(8, 0) = "bàng 棒"
        group(8) = 2
        type(8) = 4

        ' Group 3 gathers ai4, wai4, zai1 and zai4, syllables with different spellings and tones.
        ' Group membership is fixed only by the numbers written here and cannot be worked out from
        ' the file names.
        file_name(9) = "z_ai4.wav"
        another_pinyin_count(9) = 0
        pinyin(9, 0) = "ài 爱(愛)"
        group(9) = 3
        type(9) = 4

        file_name(10) = "z_wai4.wav"
        another_pinyin_count(10) = 0
        pinyin(10, 0) = "wài 外"
        group(10) = 3
        type(10) = 4

        file_name(11) = "z_zai1.wav"
        another_pinyin_count(11) = 0
        pinyin(11, 0) = "zāi 灾(災)"
        group(11) = 3
        type(11) = 4

        file_name(12) = "z_zai4.wav"
        another_pinyin_count(12) = 1
        ' Two characters with the same toned syllable, 再 and 在, share this entry and its
        ' recording, and the count of 1 above records that the second one lives at slot 1.
        pinyin(12, 0) = "zài 再 …"
        pinyin(12, 1) = "zài 在 …"
        group(12) = 3
        type(12) = 4

        ' Entry 13 opens group 4, since (13 - 1) \ 4 + 1 = 4. Its members biao1, biao3, bo1 and
        ' bo2 map back through index(4, 1) to index(4, 4), which are 13, 14, 15 and 16.
        file_name(13) = "z_biao1.wav"
        another_pinyin_count(13) = 0
        pinyin(13, 0) = "biāo 标(標)"
        group(13) = 4
        type(13) = 4

        file_name(14) = "z_biao3.wav"
        another_pinyin_count(14) = 0
        pinyin(14, 0) = "biǎo 表"
        group(14) = 4
        type(14) = 4

        file_name(15) = "z_bo1.wav"
        another_pinyin_count(15) = 0
        pinyin(15, 0) = "bō 波"
        group(15) = 4
        type(15) = 4

        file_name(16) = "z_bo2.wav"
        another_pinyin_count(16) = 0
        pinyin(16, 0) = "bó 博"
        group(16) = 4
        type(16) = 4

        file_name(17) = "z_bu3.wav"
        another_pinyin_count(17) = 0
        pinyin(17, 0) = "bǔ 补(補)"
        group(17) = 5
        type(17) = 4

        file_name(18) = "z_bu4.wav"
        ' A count of 3 means four readings at slots 0 to 3 for the one recording z_bu4.wav. Group
        ' 5 holds entries 17 to 20, whose counts 0, 3, 2 and 1 give 1 + 4 + 3 + 2 = 10 readings
        ' across the group.
        another_pinyin_count(18) = 3
        pinyin(18, 0) = "bù 步(歩) …"
        pinyin(18, 1) = "bù 部 …"
        pinyin(18, 2) = "bù 布 …"
        pinyin(18, 3) = "bù 不 …"
        group(18) = 5
        type(18) = 4

        file_name(19) = "z_zhou1.wav"
        another_pinyin_count(19) = 2
        ' The same leading character 周 appears at slot 0 and at slot 1, once followed by a
        ' parenthesized form and once without. Entries are not deduplicated, so a search by
        ' character alone can match two slots of one row.
        pinyin(19, 0) = "zhōu 周(週) …"
        pinyin(19, 1) = "zhōu 周 …"
        pinyin(19, 2) = "zhōu 州 …"
        group(19) = 5
        type(19) = 4

        file_name(20) = "z_zhou4.wav"
        another_pinyin_count(20) = 1
        pinyin(20, 0) = "zhòu 宙 …"
        pinyin(20, 1) = "zhòu 昼 …"
        group(20) = 5
        type(20) = 4

        ' Group 6 holds cao1, cao3, zou3 and zou4, pairing two different syllables. index(6, 1) to
        ' index(6, 4) later give 21, 22, 23 and 24.
        file_name(21) = "z_cao1.wav"
        another_pinyin_count(21) = 0
        pinyin(21, 0) = "cāo 操"
        group(21) = 6
        type(21) = 4

        file_name(22) = "z_cao3.wav"
        another_pinyin_count(22) = 0
        pinyin(22, 0) = "cǎo 草"
        group(22) = 6
        type(22) = 4

        file_name(23) = "z_zou3.wav"
        another_pinyin_count(23) = 0
        pinyin(23, 0) = "zǒu 走"
        group(23) = 6
        type(23) = 4

        file_name(24) = "z_zou4.wav"
        another_pinyin_count(24) = 0
        pinyin(24, 0) = "zòu 奏"
        group(24) = 6
        type(24) = 4

        ' Entry 25 opens group 7, since (25 - 1) \ 4 + 1 = 7. The entry number, not the file name,
        ' ties file_name, pinyin, another_pinyin_count, group and type together, so reordering
        ' these blocks changes which recording each index value points to.
        file_name(25) = "z_ceng2.wav"
        another_pinyin_count(25) = 0
        pinyin(25, 0) = "céng 层(層)"
        group(25) = 7
        type(25) = 4

        file_name(26) = "z_san1.wav"
        another_pinyin_count(26) = 0
        pinyin(26, 0) = "sān 三"
        group(26) = 7
        type(26) = 4

        file_name(27) = "z_san4.wav"
        another_pinyin_count(27) = 0
        pinyin(27, 0) = "sàn 散"
        group(27) = 7
        type(27) = 4

        file_name(28) = "z_sen1.wav"
        another_pinyin_count(28) = 0
        pinyin(28, 0) = "sēn 森"
        group(28) = 7
        type(28) = 4

        file_name(29) = "z_cha1.wav"
        another_pinyin_count(29) = 0
        pinyin(29, 0) = "chā 差"
        group(29) = 8
        type(29) = 4

        file_name(30) = "z_cha2.wav"
        another_pinyin_count(30) = 2
        pinyin(30, 0) = "chá 茶 …"
        pinyin(30, 1) = "chá 査 …"
        pinyin(30, 2) = "chá 察 …"
        group(30) = 8
        type(30) = 4

        file_name(31) = "z_chao2.wav"
        another_pinyin_count(31) = 2
        pinyin(31, 0) = "cháo 巢(巣) …"
        pinyin(31, 1) = "cháo 朝 …"
        pinyin(31, 2) = "cháo 潮 …"
        group(31) = 8
        type(31) = 4

        file_name(32) = "z_che1.wav"
        another_pinyin_count(32) = 0
        pinyin(32, 0) = "chē 车(車)"
        group(32) = 8
        type(32) = 4


        ' Entry 33 falls in group (33 - 1) \ 4 + 1 = 9 as its first member, and index(9, 1) = 33
        ' later points here.
        file_name(33) = "z_chan3.wav"
        another_pinyin_count(33) = 0
        pinyin(33, 0) = "chǎn 产(産)"
        group(33) = 9
        type(33) = 4

        file_name(34) = "z_chang2.wav"
        another_pinyin_count(34) = 2
        pinyin(34, 0) = "cháng 长(長) …"
        pinyin(34, 1) = "cháng 肠(腸) …"
        pinyin(34, 2) = "cháng 常 …"
        group(34) = 9
        type(34) = 4

        file_name(35) = "z_chang3.wav"
        another_pinyin_count(35) = 0
        pinyin(35, 0) = "chǎng 场(場)"
        group(35) = 9
        type(35) = 4

        file_name(36) = "z_chang4.wav"
        another_pinyin_count(36) = 0
        pinyin(36, 0) = "chàng 唱"
        group(36) = 9
        type(36) = 4

        ' Group 10 holds chuan1, chuan2, chuang1 and chuang4, and all four have a count of 0, so
        ' the group carries exactly four readings, one per recording.
        file_name(37) = "z_chuan1.wav"
        another_pinyin_count(37) = 0
        pinyin(37, 0) = "chuān 川"
        group(37) = 10
        type(37) = 4

        file_name(38) = "z_chuan2.wav"
        another_pinyin_count(38) = 0
        pinyin(38, 0) = "chuán 船"
        group(38) = 10
        type(38) = 4

        file_name(39) = "z_chuang1.wav"
        another_pinyin_count(39) = 0
        pinyin(39, 0) = "chuāng 窗(窓)"
        group(39) = 10
        type(39) = 4

        file_name(40) = "z_chuang4.wav"
        another_pinyin_count(40) = 0
        pinyin(40, 0) = "chuàng 创(創)"
        group(40) = 10
        type(40) = 4

        file_name(41) = "z_ci2.wav"
        another_pinyin_count(41) = 2
        pinyin(41, 0) = "cí 词(詞) …"
        pinyin(41, 1) = "cí 磁 …"
        pinyin(41, 2) = "cí 辞 …"
        group(41) = 11
        type(41) = 4

        file_name(42) = "z_ci4.wav"
        another_pinyin_count(42) = 0
        pinyin(42, 0) = "cì 次"
        group(42) = 11
        type(42) = 4

        ' Entries 43 and 44 sit in group 11 with ci2 and ci4, so a group may mix syllables that
        ' begin with different letters, here c and z.
        file_name(43) = "z_zi1.wav"
        another_pinyin_count(43) = 1
        pinyin(43, 0) = "zī 资(資) …"
        pinyin(43, 1) = "zī 姿 …"
        group(43) = 11
        type(43) = 4

        file_name(44) = "z_zi4.wav"
        another_pinyin_count(44) = 1
        pinyin(44, 0) = "zì 字 …"
        pinyin(44, 1) = "zì 自 …"
        group(44) = 11
        type(44) = 4

        file_name(45) = "z_cong2.wav"
        another_pinyin_count(45) = 0
        pinyin(45, 0) = "cóng 从(従)"
        group(45) = 12
        type(45) = 4

        file_name(46) = "z_zong1.wav"
        another_pinyin_count(46) = 0
        pinyin(46, 0) = "zōng 宗"
        group(46) = 12
        type(46) = 4

        file_name(47) = "z_zong3.wav"
        another_pinyin_count(47) = 0
        pinyin(47, 0) = "zǒng 总(総)"
        group(47) = 12
        type(47) = 4

        file_name(48) = "z_zong4.wav"
        another_pinyin_count(48) = 0
        pinyin(48, 0) = "zòng 纵(縦)"
        group(48) = 12
        type(48) = 4

        ' Group 13 runs from entry 49 to entry 52: (49 - 1) \ 4 + 1 = 13 and (52 - 1) \ 4 + 1 =
        ' 13. This matches index(13, 1) = 49 through index(13, 4) = 52 in the second pass.
        file_name(49) = "z_da2.wav"
        another_pinyin_count(49) = 1
        pinyin(49, 0) = "dá 达(達) …"
        pinyin(49, 1) = "dá 答 …"
        group(49) = 13
        type(49) = 4

        file_name(50) = "z_da3.wav"
        another_pinyin_count(50) = 0
        pinyin(50, 0) = "dǎ 打 "
        group(50) = 13
        type(50) = 4

        file_name(51) = "z_da4.wav"
        another_pinyin_count(51) = 0
        pinyin(51, 0) = "dà 大"
        group(51) = 13
        type(51) = 4

        file_name(52) = "z_ta1.wav"
        another_pinyin_count(52) = 0
        pinyin(52, 0) = "tā 他"
        group(52) = 13
        type(52) = 4

        file_name(53) = "z_dan1.wav"
        another_pinyin_count(53) = 0
        pinyin(53, 0) = "dān 单(単)"
        group(53) = 14
        type(53) = 4

        file_name(54) = "z_dan4.wav"
        another_pinyin_count(54) = 0
        pinyin(54, 0) = "dàn 担"
        group(54) = 14
        type(54) = 4

        file_name(55) = "z_dang1.wav"
        another_pinyin_count(55) = 0
        pinyin(55, 0) = "dāng 当"
        group(55) = 14
        type(55) = 4

        file_name(56) = "z_dang3.wav"
        another_pinyin_count(56) = 0
        pinyin(56, 0) = "dǎng 党"
        group(56) = 14
        type(56) = 4

        file_name(57) = "z_dao1.wav"
        another_pinyin_count(57) = 0
        pinyin(57, 0) = "dāo 刀"
        group(57) = 15
        type(57) = 4

        file_name(58) = "z_dao3.wav"
        another_pinyin_count(58) = 1
        pinyin(58, 0) = "dǎo 岛(島) …"
        pinyin(58, 1) = "dǎo 导(導) …"
        group(58) = 15
        type(58) = 4

        file_name(59) = "z_dao4.wav"
        another_pinyin_count(59) = 0
        pinyin(59, 0) = "dào 道"
        group(59) = 15
        type(59) = 4

        file_name(60) = "z_tao3.wav"
        another_pinyin_count(60) = 0
        pinyin(60, 0) = "tǎo 讨(討)"
        group(60) = 15
        type(60) = 4

        ' Unlike the neighbouring names, z_de.wav has no tone digit before the extension, and the
        ' reading de has no tone mark. The entry is otherwise built like the rest, with a count of
        ' 0 and group 16.
        file_name(61) = "z_de.wav"
        another_pinyin_count(61) = 0
        pinyin(61, 0) = "de 的"
        group(61) = 16
        type(61) = 4

        ' z_de2.wav and z_de.wav are separate entries, 62 and 61, in the same group, so one
        ' spelling can appear twice in a group when the tones differ.
        file_name(62) = "z_de2.wav"
        another_pinyin_count(62) = 1
        pinyin(62, 0) = "dé 德(徳) …"
        pinyin(62, 1) = "dé 得 …"
        group(62) = 16
        type(62) = 4

        file_name(63) = "z_duo1.wav"
        another_pinyin_count(63) = 0
        pinyin(63, 0) = "duō 多"
        group(63) = 16
        type(63) = 4

        file_name(64) = "z_te4.wav"
        another_pinyin_count(64) = 0
        pinyin(64, 0) = "tè 特"
        group(64) = 16
        type(64) = 4

        file_name(65) = "z_deng1.wav"
        another_pinyin_count(65) = 1
        pinyin(65, 0) = "dēng 登 …"
        pinyin(65, 1) = "dēng 灯 …"
        group(65) = 17
        type(65) = 4

        file_name(66) = "z_deng3.wav"
        another_pinyin_count(66) = 0
        pinyin(66, 0) = "děng 等"
        group(66) = 17
        type(66) = 4

        ' tóng is placed in group 17, while tōng and tòng, entries 79 and 80, are in group 20, so
        ' the tones of one syllable can be split across different groups.
        file_name(67) = "z_tong2.wav"
        another_pinyin_count(67) = 2
        pinyin(67, 0) = "tóng 铜(銅) …"
        pinyin(67, 1) = "tóng 同 …"
        pinyin(67, 2) = "tóng 童 …"
        group(67) = 17
        type(67) = 4

        file_name(68) = "z_tong3.wav"
        another_pinyin_count(68) = 0
        pinyin(68, 0) = "tǒng 统(統)"
        group(68) = 17
        type(68) = 4

        file_name(69) = "z_di1.wav"
        another_pinyin_count(69) = 0
        pinyin(69, 0) = "dī 低"
        group(69) = 18
        type(69) = 4

        file_name(70) = "z_di2.wav"
        another_pinyin_count(70) = 1
        pinyin(70, 0) = "dí 敌(敵) …"
        pinyin(70, 1) = "dí 笛 …"
        group(70) = 18
        type(70) = 4

        file_name(71) = "z_di3.wav"
        another_pinyin_count(71) = 0
        pinyin(71, 0) = "dǐ 底"
        group(71) = 18
        type(71) = 4

        file_name(72) = "z_di4.wav"
        another_pinyin_count(72) = 2
        pinyin(72, 0) = "dì 地 …"
        pinyin(72, 1) = "dì 弟 …"
        pinyin(72, 2) = "dì 第 …"
        group(72) = 18
        type(72) = 4

        ' Both diǎn and diàn have a count of 1, so group 19, entries 73 to 76, carries 2 + 2 + 1 +
        ' 1 = 6 readings.
        file_name(73) = "z_dian3.wav"
        another_pinyin_count(73) = 1
        pinyin(73, 0) = "diǎn 点 …"
        pinyin(73, 1) = "diǎn 典 …"
        group(73) = 19
        type(73) = 4

        file_name(74) = "z_dian4.wav"
        another_pinyin_count(74) = 1
        pinyin(74, 0) = "diàn 电(電) …"
        pinyin(74, 1) = "diàn 店 …"
        group(74) = 19
        type(74) = 4

        file_name(75) = "z_tian1.wav"
        another_pinyin_count(75) = 0
        pinyin(75, 0) = "tiān 天"
        group(75) = 19
        type(75) = 4

        file_name(76) = "z_tian2.wav"
        another_pinyin_count(76) = 0
        pinyin(76, 0) = "tián 田"
        group(76) = 19
        type(76) = 4

        file_name(77) = "z_dong1.wav"
        another_pinyin_count(77) = 1
        pinyin(77, 0) = "dōng 东(東) …"
        pinyin(77, 1) = "dōng 冬 …"
        group(77) = 20
        type(77) = 4

        file_name(78) = "z_dong4.wav"
        another_pinyin_count(78) = 0
        pinyin(78, 0) = "dòng 动(動)"
        group(78) = 20
        type(78) = 4

        file_name(79) = "z_tong1.wav"
        another_pinyin_count(79) = 0
        pinyin(79, 0) = "tōng 通"
        group(79) = 20
        type(79) = 4

        file_name(80) = "z_tong4.wav"
        another_pinyin_count(80) = 0
        pinyin(80, 0) = "tòng 痛"
        group(80) = 20
        type(80) = 4

        ' Group 21 lists tu2, tu3, du2 and du4 in that order. The k position in index(21, k)
        ' follows this written order rather than tone or spelling, so index(21, 3) = 83 is du2.
        file_name(81) = "z_tu2.wav"
        another_pinyin_count(81) = 1
        pinyin(81, 0) = "tú 图(図) …"
        pinyin(81, 1) = "tú 徒 …"
        group(81) = 21
        type(81) = 4

        file_name(82) = "z_tu3.wav"
        another_pinyin_count(82) = 0
        pinyin(82, 0) = "tǔ 土"
        group(82) = 21
        type(82) = 4

        file_name(83) = "z_du2.wav"
        another_pinyin_count(83) = 2
        pinyin(83, 0) = "dú 读(読) …"
        pinyin(83, 1) = "dú 独 …"
        pinyin(83, 2) = "dú 毒 …"
        group(83) = 21
        type(83) = 4

        file_name(84) = "z_du4.wav"
        another_pinyin_count(84) = 0
        pinyin(84, 0) = "dù 度"
        group(84) = 21
        type(84) = 4

        file_name(85) = "z_fa1.wav"
        another_pinyin_count(85) = 0
        pinyin(85, 0) = "fā 发(発)"
        group(85) = 22
        type(85) = 4

        file_name(86) = "z_fa3.wav"
        another_pinyin_count(86) = 0
        pinyin(86, 0) = "fǎ 法"
        group(86) = 22
        type(86) = 4

        file_name(87) = "z_fo2.wav"
        another_pinyin_count(87) = 0
        pinyin(87, 0) = "fó 佛(仏)"
        group(87) = 22
        type(87) = 4

        file_name(88) = "z_fou3.wav"
        another_pinyin_count(88) = 0
        pinyin(88, 0) = "fǒu 否"
        group(88) = 22
        type(88) = 4

        file_name(89) = "z_fan1.wav"
        another_pinyin_count(89) = 0
        pinyin(89, 0) = "fān 番"
        group(89) = 23
        type(89) = 4

        ' fāng is placed between fān and fǎn, so the listed order within group 23 is fan1, fang1,
        ' fan3, fang3, and index(23, 2) = 90 therefore points at fang1.
        file_name(90) = "z_fang1.wav"
        another_pinyin_count(90) = 0
        pinyin(90, 0) = "fāng 方"
        group(90) = 23
        type(90) = 4

        file_name(91) = "z_fan3.wav"
        another_pinyin_count(91) = 1
        pinyin(91, 0) = "fǎn 反 …"
        pinyin(91, 1) = "fǎn 返 …"
        group(91) = 23
        type(91) = 4

        file_name(92) = "z_fang3.wav"
        another_pinyin_count(92) = 0
        pinyin(92, 0) = "fǎng 访(訪)"
        group(92) = 23
        type(92) = 4

        file_name(93) = "z_fen1.wav"
        another_pinyin_count(93) = 0
        pinyin(93, 0) = "fēn 分"
        group(93) = 24
        type(93) = 4

        file_name(94) = "z_fen3.wav"
        another_pinyin_count(94) = 0
        pinyin(94, 0) = "fěn 粉"
        group(94) = 24
        type(94) = 4

        file_name(95) = "z_fen4.wav"
        another_pinyin_count(95) = 0
        pinyin(95, 0) = "fèn 奋(奮)"
        group(95) = 24
        type(95) = 4

        file_name(96) = "z_feng1.wav"
        another_pinyin_count(96) = 1
        pinyin(96, 0) = "fēng 风(風) …"
        pinyin(96, 1) = "fēng 丰(豊) …"
        group(96) = 24
        type(96) = 4

        file_name(97) = "z_fu1.wav"
        another_pinyin_count(97) = 0
        pinyin(97, 0) = "fū 夫"
        group(97) = 25
        type(97) = 4

        file_name(98) = "z_fu2.wav"
        another_pinyin_count(98) = 1
        pinyin(98, 0) = "fú 服 …"
        pinyin(98, 1) = "fú 福 …"
        group(98) = 25
        type(98) = 4

        file_name(99) = "z_fu3.wav"
        another_pinyin_count(99) = 0
        pinyin(99, 0) = "fǔ 府"
        group(99) = 25
        type(99) = 4

        file_name(100) = "z_fu4.wav"
        ' A count of 8 means nine readings at slots 0 to 8. 复 leads both slot 2 and slot 3, each
        ' with a different parenthesized form, so the leading character alone does not pick out a
        ' slot.
        another_pinyin_count(100) = 8
        pinyin(100, 0) = "fù 负(負) …"
        pinyin(100, 1) = "fù 妇(婦) …"
        pinyin(100, 2) = "fù 复(復) …"
        pinyin(100, 3) = "fù 复(複) …"
        pinyin(100, 4) = "fù 父 …"
        pinyin(100, 5) = "fù 富 …"
        pinyin(100, 6) = "fù 腹 …"
        pinyin(100, 7) = "fù 付 …"
        pinyin(100, 8) = "fù 副 …"
        ' Entry 100 closes group 25, which holds entries 97 to 100 with counts 0, 1, 0 and 8,
        ' giving 1 + 2 + 1 + 9 = 13 readings for the group.
        group(100) = 25
        type(100) = 4

        file_name(101) = "z_gan1.wav"
        another_pinyin_count(101) = 0
        pinyin(101, 0) = "gān 干"
        group(101) = 26
        type(101) = 4

        ' gēn is placed among gān, gǎn and gǎng in group 26. The group number is stated directly
        ' rather than derived from the syllable.
        file_name(102) = "z_gen1.wav"
        another_pinyin_count(102) = 0
        pinyin(102, 0) = "gēn 根"
        group(102) = 26
        type(102) = 4

        file_name(103) = "z_gan3.wav"
        another_pinyin_count(103) = 0
        pinyin(103, 0) = "gǎn 感"
        group(103) = 26
        type(103) = 4

        file_name(104) = "z_gang3.wav"
        another_pinyin_count(104) = 0
        pinyin(104, 0) = "gǎng 港"
        group(104) = 26
        type(104) = 4

        ' Five readings at slots 0 to 4 share z_gong1.wav. Entry 105 opens group 27, since (105 -
        ' 1) \ 4 + 1 = 27.
        file_name(105) = "z_gong1.wav"
        another_pinyin_count(105) = 4
        pinyin(105, 0) = "gōng 宫(宮) …"
        pinyin(105, 1) = "gōng 弓 …"
        pinyin(105, 2) = "gōng 工 …"
        pinyin(105, 3) = "gōng 公 …"
        pinyin(105, 4) = "gōng 功 …"
        group(105) = 27
        type(105) = 4

        file_name(106) = "z_gong4.wav"
        another_pinyin_count(106) = 1
        pinyin(106, 0) = "gòng 供 …"
        pinyin(106, 1) = "gòng 共 …"
        group(106) = 27
        type(106) = 4

        file_name(107) = "z_kong1.wav"
        another_pinyin_count(107) = 0
        pinyin(107, 0) = "kōng 空"
        group(107) = 27
        type(107) = 4

        file_name(108) = "z_kun4.wav"
        another_pinyin_count(108) = 0
        pinyin(108, 0) = "kùn 困"
        group(108) = 27
        type(108) = 4

        file_name(109) = "z_guo2.wav"
        another_pinyin_count(109) = 0
        pinyin(109, 0) = "guó 国"
        group(109) = 28
        type(109) = 4

        file_name(110) = "z_guo3.wav"
        another_pinyin_count(110) = 0
        pinyin(110, 0) = "guǒ 果"
        group(110) = 28
        type(110) = 4

        file_name(111) = "z_guo4.wav"
        another_pinyin_count(111) = 0
        pinyin(111, 0) = "guò 过(過)"
        group(111) = 28
        type(111) = 4

        file_name(112) = "z_kuo4.wav"
        another_pinyin_count(112) = 0
        pinyin(112, 0) = "kuò 扩(拡)"
        group(112) = 28
        type(112) = 4

        file_name(113) = "z_he2.wav"
        another_pinyin_count(113) = 4
        pinyin(113, 0) = "hé 何 …"
        pinyin(113, 1) = "hé 合 …"
        pinyin(113, 2) = "hé 荷 …"
        pinyin(113, 3) = "hé 和 …"
        pinyin(113, 4) = "hé 河 …"
        group(113) = 29
        type(113) = 4

        file_name(114) = "z_he4.wav"
        another_pinyin_count(114) = 0
        pinyin(114, 0) = "hè 贺(賀)"
        group(114) = 29
        type(114) = 4

        file_name(115) = "z_hua1.wav"
        another_pinyin_count(115) = 0
        pinyin(115, 0) = "huā 花"
        group(115) = 29
        type(115) = 4

        file_name(116) = "z_hua4.wav"
        ' Three readings share z_hua4.wav. 画 at slot 0 has no parenthesized form while 话(話) at
        ' slot 1 has one, so the extra form is present or absent per slot, not per entry.
        another_pinyin_count(116) = 2
        pinyin(116, 0) = "huà 画 …"
        pinyin(116, 1) = "huà 话(話) …"
        pinyin(116, 2) = "huà 化 …"
        group(116) = 29
        type(116) = 4

        file_name(117) = "z_heng2.wav"
        another_pinyin_count(117) = 0
        pinyin(117, 0) = "héng 横"
        group(117) = 30
        type(117) = 4

        file_name(118) = "z_hong2.wav"
        another_pinyin_count(118) = 0
        pinyin(118, 0) = "hóng 红(紅)"
        group(118) = 30
        type(118) = 4

        file_name(119) = "z_huang2.wav"
        another_pinyin_count(119) = 1
        pinyin(119, 0) = "huáng 黄 …"
        pinyin(119, 1) = "huáng 皇 …"
        group(119) = 30
        type(119) = 4

        file_name(120) = "z_hun4.wav"
        another_pinyin_count(120) = 0
        pinyin(120, 0) = "hùn 混"
        group(120) = 30
        type(120) = 4

        file_name(121) = "z_ji1.wav"
        another_pinyin_count(121) = 3
        pinyin(121, 0) = "jī 机(機) …"
        pinyin(121, 1) = "jī 积(積) …"
        pinyin(121, 2) = "jī 基 …"
        pinyin(121, 3) = "jī 激 …"
        group(121) = 31
        type(121) = 4

        file_name(122) = "z_ji2.wav"
        another_pinyin_count(122) = 3
        pinyin(122, 0) = "jí 级(級) …"
        pinyin(122, 1) = "jí 极(極) …"
        pinyin(122, 2) = "jí 急 …"
        pinyin(122, 3) = "jí 集 …"
        group(122) = 31
        type(122) = 4

        file_name(123) = "z_ji3.wav"
        another_pinyin_count(123) = 0
        pinyin(123, 0) = "jǐ 己"
        group(123) = 31
        type(123) = 4

        file_name(124) = "z_ji4.wav"
        ' Nine readings at slots 0 to 8 hang off z_ji4.wav. Group 31, entries 121 to 124, has
        ' counts 3, 3, 0 and 8, so 4 + 4 + 1 + 9 = 18 readings across its four entries.
        another_pinyin_count(124) = 8
        pinyin(124, 0) = "jì 记(記) …"
        pinyin(124, 1) = "jì 计(計) …"
        pinyin(124, 2) = "jì 际(際) …"
        pinyin(124, 3) = "jì 济(済) …"
        pinyin(124, 4) = "jì 纪(紀) …"
        pinyin(124, 5) = "jì 寄 …"
        pinyin(124, 6) = "jì 技 …"
        pinyin(124, 7) = "jì 季 …"
        pinyin(124, 8) = "jì 绩(績) …"
        group(124) = 31
        type(124) = 4

        ' Entry 125 opens group 32, since (125 - 1) \ 4 + 1 = 32. The group ends with juan4, a
        ' different spelling from the jian and jiang entries before it.
        file_name(125) = "z_jian1.wav"
        another_pinyin_count(125) = 0
        pinyin(125, 0) = "jiān 间(間)"
        group(125) = 32
        type(125) = 4

        file_name(126) = "z_jian4.wav"
        another_pinyin_count(126) = 3
        pinyin(126, 0) = "jiàn 见(見) …"
        pinyin(126, 1) = "jiàn 件 …"
        pinyin(126, 2) = "jiàn 建 …"
        pinyin(126, 3) = "jiàn 健 …"
        group(126) = 32
        type(126) = 4

        file_name(127) = "z_jiang4.wav"
        another_pinyin_count(127) = 1
        pinyin(127, 0) = "jiàng 将 …"
        pinyin(127, 1) = "jiàng 降 …"
        group(127) = 32
        type(127) = 4

        file_name(128) = "z_juan4.wav"
        another_pinyin_count(128) = 0
        pinyin(128, 0) = "juàn 绢(絹)"
        group(128) = 32
        type(128) = 4

        file_name(129) = "z_jiao1.wav"
        another_pinyin_count(129) = 1
        pinyin(129, 0) = "jiāo 教 …"
        pinyin(129, 1) = "jiāo 交 …"
        group(129) = 33
        type(129) = 4

        file_name(130) = "z_jiao3.wav"
        another_pinyin_count(130) = 0
        pinyin(130, 0) = "jiǎo 角"
        group(130) = 33
        type(130) = 4

        ' Group 33 holds jiao1, jiao3, zhao1 and zhao4, and the zh entries sit here by their group
        ' number alone.
        file_name(131) = "z_zhao1.wav"
        another_pinyin_count(131) = 1
        pinyin(131, 0) = "zhāo 昭 …"
        pinyin(131, 1) = "zhāo 招 …"
        group(131) = 33
        type(131) = 4

        file_name(132) = "z_zhao4.wav"
        another_pinyin_count(132) = 1
        pinyin(132, 0) = "zhào 照 …"
        pinyin(132, 1) = "zhào 兆 …"
        group(132) = 33
        type(132) = 4

        file_name(133) = "z_jie1.wav"
        another_pinyin_count(133) = 2
        pinyin(133, 0) = "jiē 阶(階) …"
        pinyin(133, 1) = "jiē 接 …"
        pinyin(133, 2) = "jiē 街 …"
        group(133) = 34
        type(133) = 4

        file_name(134) = "z_jie2.wav"
        another_pinyin_count(134) = 2
        pinyin(134, 0) = "jié 洁(潔) …"
        pinyin(134, 1) = "jié 结(結) …"
        pinyin(134, 2) = "jié 节(節) …"
        group(134) = 34
        type(134) = 4

        file_name(135) = "z_jie3.wav"
        another_pinyin_count(135) = 0
        pinyin(135, 0) = "jiě 解"
        group(135) = 34
        type(135) = 4

        file_name(136) = "z_jie4.wav"
        another_pinyin_count(136) = 2
        pinyin(136, 0) = "jiè 界 …"
        pinyin(136, 1) = "jiè 届 …"
        pinyin(136, 2) = "jiè 借 …"
        group(136) = 34
        type(136) = 4

        file_name(137) = "z_jin1.wav"
        another_pinyin_count(137) = 3
        pinyin(137, 0) = "jīn 金 …"
        pinyin(137, 1) = "jīn 今 …"
        pinyin(137, 2) = "jīn 禁 …"
        pinyin(137, 3) = "jīn 筋 …"
        group(137) = 35
        type(137) = 4

        file_name(138) = "z_jin4.wav"
        another_pinyin_count(138) = 1
        pinyin(138, 0) = "jìn 进(進) …"
        pinyin(138, 1) = "jìn 近 …"
        group(138) = 35
        type(138) = 4

        file_name(139) = "z_jun1.wav"
        another_pinyin_count(139) = 2
        pinyin(139, 0) = "jūn 军(軍) …"
        pinyin(139, 1) = "jūn 君 …"
        pinyin(139, 2) = "jūn 均 …"
        group(139) = 35
        type(139) = 4

        file_name(140) = "z_jun4.wav"
        another_pinyin_count(140) = 0
        pinyin(140, 0) = "jùn 郡"
        group(140) = 35
        type(140) = 4

        ' Group 36 holds lan3, lang3, lian2 and lian4, all with a count of 0, so each of its
        ' members has exactly one reading at slot 0.
        file_name(141) = "z_lan3.wav"
        another_pinyin_count(141) = 0
        pinyin(141, 0) = "lǎn 览(覧)"
        group(141) = 36
        type(141) = 4

        file_name(142) = "z_lang3.wav"
        another_pinyin_count(142) = 0
        pinyin(142, 0) = "lǎng 朗"
        group(142) = 36
        type(142) = 4

        file_name(143) = "z_lian2.wav"
        another_pinyin_count(143) = 0
        pinyin(143, 0) = "lián 连(連)"
        group(143) = 36
        type(143) = 4

        file_name(144) = "z_lian4.wav"
        another_pinyin_count(144) = 0
        pinyin(144, 0) = "liàn 练(練)"
        group(144) = 36
        type(144) = 4

        file_name(145) = "z_lai2.wav"
        another_pinyin_count(145) = 0
        pinyin(145, 0) = "lái 来"
        group(145) = 37
        type(145) = 4

        file_name(146) = "z_lao2.wav"
        another_pinyin_count(146) = 0
        pinyin(146, 0) = "láo 劳(労)"
        group(146) = 37
        type(146) = 4

        file_name(147) = "z_lao3.wav"
        another_pinyin_count(147) = 0
        pinyin(147, 0) = "lǎo 老"
        group(147) = 37
        type(147) = 4

        file_name(148) = "z_lei4.wav"
        another_pinyin_count(148) = 0
        pinyin(148, 0) = "lèi 类(類)"
        group(148) = 37
        type(148) = 4

        file_name(149) = "z_le4.wav"
        another_pinyin_count(149) = 0
        pinyin(149, 0) = "lè 乐(楽)"
        group(149) = 38
        type(149) = 4

        ' The file name spells the vowel with v where the reading shows ü, so z_lve4.wav sits
        ' beside lüè. The same spelling returns for nv3, lv3 and lv4 later, so file names and
        ' readings cannot be converted into each other by copying letters.
        file_name(150) = "z_lve4.wav"
        another_pinyin_count(150) = 0
        pinyin(150, 0) = "lüè 略"
        group(150) = 38
        type(150) = 4

        file_name(151) = "z_luo4.wav"
        another_pinyin_count(151) = 0
        pinyin(151, 0) = "luò 落"
        group(151) = 38
        type(151) = 4

        file_name(152) = "z_re4.wav"
        another_pinyin_count(152) = 0
        pinyin(152, 0) = "rè 热(熱)"
        group(152) = 38
        type(152) = 4

        file_name(153) = "z_liao4.wav"
        another_pinyin_count(153) = 0
        pinyin(153, 0) = "liào 料"
        group(153) = 39
        type(153) = 4

        file_name(154) = "z_lie4.wav"
        another_pinyin_count(154) = 0
        pinyin(154, 0) = "liè 列"
        group(154) = 39
        type(154) = 4

        file_name(155) = "z_liu2.wav"
        another_pinyin_count(155) = 1
        pinyin(155, 0) = "liú 流 …"
        pinyin(155, 1) = "liú 留 …"
        group(155) = 39
        type(155) = 4

        file_name(156) = "z_liu4.wav"
        another_pinyin_count(156) = 0
        pinyin(156, 0) = "liù 六"
        group(156) = 39
        type(156) = 4

        file_name(157) = "z_luan3.wav"
        another_pinyin_count(157) = 0
        pinyin(157, 0) = "luǎn 卵"
        group(157) = 40
        type(157) = 4

        file_name(158) = "z_luan4.wav"
        another_pinyin_count(158) = 0
        pinyin(158, 0) = "luàn 乱"
        group(158) = 40
        type(158) = 4

        file_name(159) = "z_lun2.wav"
        another_pinyin_count(159) = 0
        pinyin(159, 0) = "lún 轮(輪)"
        group(159) = 40
        type(159) = 4

        file_name(160) = "z_lun4.wav"
        another_pinyin_count(160) = 0
        pinyin(160, 0) = "lùn 论(論)"
        group(160) = 40
        type(160) = 4

        ' Entry 161 opens group 41, since (161 - 1) \ 4 + 1 = 41, matching index(41, 1) = 161.
        file_name(161) = "z_mao2.wav"
        another_pinyin_count(161) = 0
        pinyin(161, 0) = "máo 毛"
        group(161) = 41
        type(161) = 4

        file_name(162) = "z_mao4.wav"
        another_pinyin_count(162) = 0
        pinyin(162, 0) = "mào 贸(貿)"
        group(162) = 41
        type(162) = 4

        file_name(163) = "z_mo2.wav"
        another_pinyin_count(163) = 0
        pinyin(163, 0) = "mó 模"
        group(163) = 41
        type(163) = 4

        file_name(164) = "z_mo4.wav"
        another_pinyin_count(164) = 0
        pinyin(164, 0) = "mò 末"
        group(164) = 41
        type(164) = 4

        file_name(165) = "z_mian2.wav"
        another_pinyin_count(165) = 0
        pinyin(165, 0) = "mián 绵(綿)"
        group(165) = 42
        type(165) = 4

        file_name(166) = "z_mian3.wav"
        another_pinyin_count(166) = 0
        pinyin(166, 0) = "miǎn 勉"
        group(166) = 42
        type(166) = 4

        file_name(167) = "z_mian4.wav"
        another_pinyin_count(167) = 0
        pinyin(167, 0) = "miàn 面"
        group(167) = 42
        type(167) = 4

        file_name(168) = "z_miao3.wav"
        another_pinyin_count(168) = 0
        pinyin(168, 0) = "miǎo 秒"
        group(168) = 42
        type(168) = 4

        file_name(169) = "z_min2.wav"
        another_pinyin_count(169) = 0
        pinyin(169, 0) = "mín 民"
        group(169) = 43
        type(169) = 4

        file_name(170) = "z_min3.wav"
        another_pinyin_count(170) = 0
        pinyin(170, 0) = "mǐn 皿"
        group(170) = 43
        type(170) = 4

        file_name(171) = "z_ming2.wav"
        another_pinyin_count(171) = 2
        pinyin(171, 0) = "míng 鸣(鳴) …"
        pinyin(171, 1) = "míng 名 …"
        pinyin(171, 2) = "míng 明 …"
        group(171) = 43
        type(171) = 4

        file_name(172) = "z_ming4.wav"
        another_pinyin_count(172) = 0
        pinyin(172, 0) = "mìng 命"
        group(172) = 43
        type(172) = 4

        file_name(173) = "z_na4.wav"
        another_pinyin_count(173) = 0
        pinyin(173, 0) = "nà 纳(納)"
        group(173) = 44
        type(173) = 4

        file_name(174) = "z_nian2.wav"
        another_pinyin_count(174) = 0
        pinyin(174, 0) = "nián 年"
        group(174) = 44
        type(174) = 4

        file_name(175) = "z_nian4.wav"
        another_pinyin_count(175) = 0
        pinyin(175, 0) = "niàn 念"
        group(175) = 44
        type(175) = 4

        file_name(176) = "z_nong2.wav"
        another_pinyin_count(176) = 0
        pinyin(176, 0) = "nóng 农(農)"
        group(176) = 44
        type(176) = 4

        file_name(177) = "z_nan2.wav"
        ' A count of 2 covers the three readings 难(難), 男 and 南 at slots 0 to 2. The blank line
        ' before group(177) leaves the entry whole, and group 45 still starts here.
        another_pinyin_count(177) = 2
        pinyin(177, 0) = "nán 难(難) …"
        pinyin(177, 1) = "nán 男 …"
        pinyin(177, 2) = "nán 南 …"

        group(177) = 45
        type(177) = 4

        file_name(178) = "z_nu3.wav"
        another_pinyin_count(178) = 0
        pinyin(178, 0) = "nǔ 努"
        group(178) = 45
        type(178) = 4

        file_name(179) = "z_nuan3.wav"
        another_pinyin_count(179) = 0
        pinyin(179, 0) = "nuǎn 暖"
        group(179) = 45
        type(179) = 4

        ' z_nv3.wav uses v for the ü in nǚ, the same spelling seen at z_lve4.wav.
        file_name(180) = "z_nv3.wav"
        another_pinyin_count(180) = 0
        pinyin(180, 0) = "nǚ 女"
        group(180) = 45
        type(180) = 4

        file_name(181) = "z_pai4.wav"
        another_pinyin_count(181) = 0
        pinyin(181, 0) = "pài 派"
        group(181) = 46
        type(181) = 4

        file_name(182) = "z_pei4.wav"
        another_pinyin_count(182) = 0
        pinyin(182, 0) = "pèi 配"
        group(182) = 46
        type(182) = 4

        file_name(183) = "z_pi1.wav"
        another_pinyin_count(183) = 0
        pinyin(183, 0) = "pī 批"
        group(183) = 46
        type(183) = 4

        file_name(184) = "z_pi2.wav"
        another_pinyin_count(184) = 0
        pinyin(184, 0) = "pí 皮"
        group(184) = 46
        type(184) = 4

        file_name(185) = "z_pan4.wav"
        another_pinyin_count(185) = 0
        pinyin(185, 0) = "pàn 判"
        group(185) = 47
        type(185) = 4

        file_name(186) = "z_pian4.wav"
        another_pinyin_count(186) = 0
        pinyin(186, 0) = "piàn 片"
        group(186) = 47
        type(186) = 4

        file_name(187) = "z_piao4.wav"
        another_pinyin_count(187) = 0
        pinyin(187, 0) = "piào 票"
        group(187) = 47
        type(187) = 4

        file_name(188) = "z_po4.wav"
        another_pinyin_count(188) = 0
        pinyin(188, 0) = "pò 破"
        group(188) = 47
        type(188) = 4

        ' Group 48, entries 189 to 192, has counts 2, 0, 0 and 3, for 3 + 1 + 1 + 4 = 9 readings.
        file_name(189) = "z_qi1.wav"
        another_pinyin_count(189) = 2
        pinyin(189, 0) = "qī 七 …"
        pinyin(189, 1) = "qī 期 …"
        pinyin(189, 2) = "qī 妻 …"
        group(189) = 48
        type(189) = 4

        file_name(190) = "z_qi2.wav"
        another_pinyin_count(190) = 0
        pinyin(190, 0) = "qí 旗"
        group(190) = 48
        type(190) = 4

        file_name(191) = "z_qi3.wav"
        another_pinyin_count(191) = 0
        pinyin(191, 0) = "qǐ 起"
        group(191) = 48
        type(191) = 4

        file_name(192) = "z_qi4.wav"
        another_pinyin_count(192) = 3
        pinyin(192, 0) = "qì 气(気) …"
        pinyin(192, 1) = "qì 器 …"
        pinyin(192, 2) = "qì 汽 …"
        pinyin(192, 3) = "qì 泣 …"
        group(192) = 48
        type(192) = 4

        file_name(193) = "z_qian1.wav"
        another_pinyin_count(193) = 0
        pinyin(193, 0) = "qiān 千"
        group(193) = 49
        type(193) = 4

        file_name(194) = "z_qian2.wav"
        another_pinyin_count(194) = 1
        pinyin(194, 0) = "qián 钱(銭) …"
        pinyin(194, 1) = "qián 前 …"
        group(194) = 49
        type(194) = 4

        file_name(195) = "z_qian3.wav"
        another_pinyin_count(195) = 0
        pinyin(195, 0) = "qiǎn 浅"
        group(195) = 49
        type(195) = 4

        file_name(196) = "z_qian4.wav"
        another_pinyin_count(196) = 0
        pinyin(196, 0) = "qiàn 欠"
        group(196) = 49
        type(196) = 4

        file_name(197) = "z_qin1.wav"
        another_pinyin_count(197) = 0
        pinyin(197, 0) = "qīn 亲(親)"
        group(197) = 50
        type(197) = 4

        file_name(198) = "z_qin2.wav"
        another_pinyin_count(198) = 0
        pinyin(198, 0) = "qín 勤"
        group(198) = 50
        type(198) = 4

        ' Three readings at slots 0 to 2. Group 50, entries 197 to 200, has counts 0, 0, 2 and 1,
        ' for 1 + 1 + 3 + 2 = 7 readings.
        file_name(199) = "z_qing1.wav"
        another_pinyin_count(199) = 2
        pinyin(199, 0) = "qīng 轻(軽) …"
        pinyin(199, 1) = "qīng 青 …"
        pinyin(199, 2) = "qīng 清 …"
        group(199) = 50
        type(199) = 4

        file_name(200) = "z_qing2.wav"
        another_pinyin_count(200) = 1
        pinyin(200, 0) = "qíng 晴 …"
        pinyin(200, 1) = "qíng 情 …"
        group(200) = 50
        type(200) = 4

        file_name(201) = "z_qu1.wav"
        another_pinyin_count(201) = 0
        pinyin(201, 0) = "qū 区"
        group(201) = 51
        type(201) = 4

        file_name(202) = "z_qu3.wav"
        another_pinyin_count(202) = 1
        pinyin(202, 0) = "qǔ 曲 …"
        pinyin(202, 1) = "qǔ 取 …"
        group(202) = 51
        type(202) = 4

        file_name(203) = "z_qu4.wav"
        another_pinyin_count(203) = 0
        pinyin(203, 0) = "qù 去"
        group(203) = 51
        type(203) = 4

        file_name(204) = "z_qun2.wav"
        another_pinyin_count(204) = 0
        pinyin(204, 0) = "qún 群"
        group(204) = 51
        type(204) = 4

        file_name(205) = "z_rou4.wav"
        another_pinyin_count(205) = 0
        pinyin(205, 0) = "ròu 肉"
        group(205) = 52
        type(205) = 4

        file_name(206) = "z_ru3.wav"
        another_pinyin_count(206) = 0
        pinyin(206, 0) = "rǔ 乳"
        group(206) = 52
        type(206) = 4

        file_name(207) = "z_ru4.wav"
        another_pinyin_count(207) = 0
        pinyin(207, 0) = "rù 入"
        group(207) = 52
        type(207) = 4

        file_name(208) = "z_ruo4.wav"
        another_pinyin_count(208) = 1
        pinyin(208, 0) = "ruò 弱 …"
        pinyin(208, 1) = "ruò 若 …"
        group(208) = 52
        type(208) = 4

        file_name(209) = "z_sha1.wav"
        another_pinyin_count(209) = 1
        pinyin(209, 0) = "shā 杀(殺) …"
        pinyin(209, 1) = "shā 砂 …"
        group(209) = 53
        type(209) = 4

        file_name(210) = "z_she2.wav"
        another_pinyin_count(210) = 0
        pinyin(210, 0) = "shé 舌"
        group(210) = 53
        type(210) = 4

        file_name(211) = "z_she3.wav"
        another_pinyin_count(211) = 0
        pinyin(211, 0) = "shě 舍(捨)"
        group(211) = 53
        type(211) = 4

        file_name(212) = "z_she4.wav"
        ' Four readings at slots 0 to 3. 舍 also leads entry 211 as shě, so the same character can
        ' appear under two entries with different recordings and different tones.
        another_pinyin_count(212) = 3
        pinyin(212, 0) = "shè 舍(舎) …"
        pinyin(212, 1) = "shè 设(設) …"
        pinyin(212, 2) = "shè 社 …"
        pinyin(212, 3) = "shè 射 …"
        group(212) = 53
        type(212) = 4

        file_name(213) = "z_shan1.wav"
        another_pinyin_count(213) = 0
        pinyin(213, 0) = "shān 山"
        group(213) = 54
        type(213) = 4

        file_name(214) = "z_shan4.wav"
        another_pinyin_count(214) = 0
        pinyin(214, 0) = "shàn 善"
        group(214) = 54
        type(214) = 4

        file_name(215) = "z_shen1.wav"
        another_pinyin_count(215) = 3
        pinyin(215, 0) = "shēn 申 …"
        pinyin(215, 1) = "shēn 身 …"
        pinyin(215, 2) = "shēn 深 …"
        pinyin(215, 3) = "shēn 参 …"
        group(215) = 54
        type(215) = 4

        file_name(216) = "z_shen2.wav"
        another_pinyin_count(216) = 0
        pinyin(216, 0) = "shén 神"
        group(216) = 54
        type(216) = 4

        file_name(217) = "z_shao1.wav"
        another_pinyin_count(217) = 0
        pinyin(217, 0) = "shāo 烧(焼)"
        group(217) = 55
        type(217) = 4

        file_name(218) = "z_shui3.wav"
        another_pinyin_count(218) = 0
        pinyin(218, 0) = "shuǐ 水"
        group(218) = 55
        type(218) = 4

        file_name(219) = "z_shui4.wav"
        another_pinyin_count(219) = 0
        pinyin(219, 0) = "shuì 税"
        group(219) = 55
        type(219) = 4

        file_name(220) = "z_shuo1.wav"
        another_pinyin_count(220) = 0
        pinyin(220, 0) = "shuō 说(説)"
        group(220) = 55
        type(220) = 4

        file_name(221) = "z_shao3.wav"
        another_pinyin_count(221) = 0
        pinyin(221, 0) = "shǎo 少"
        group(221) = 56
        type(221) = 4

        file_name(222) = "z_xiao1.wav"
        another_pinyin_count(222) = 0
        pinyin(222, 0) = "xiāo 消"
        group(222) = 56
        type(222) = 4

        file_name(223) = "z_xiao3.wav"
        another_pinyin_count(223) = 0
        pinyin(223, 0) = "xiǎo 小"
        group(223) = 56
        type(223) = 4

        file_name(224) = "z_xiao4.wav"
        another_pinyin_count(224) = 3
        pinyin(224, 0) = "xiào 校 …"
        pinyin(224, 1) = "xiào 效(効) …"
        pinyin(224, 2) = "xiào 孝 …"
        pinyin(224, 3) = "xiào 笑 …"
        group(224) = 56
        type(224) = 4

        file_name(225) = "z_shi1.wav"
        another_pinyin_count(225) = 2
        pinyin(225, 0) = "shī 诗(詩) …"
        pinyin(225, 1) = "shī 师(師) …"
        pinyin(225, 2) = "shī 失 …"
        group(225) = 57
        type(225) = 4

        file_name(226) = "z_shi2.wav"
        ' A count of 6 means seven readings at slots 0 to 6 for z_shi2.wav.
        another_pinyin_count(226) = 6
        pinyin(226, 0) = "shí 时(時) …"
        pinyin(226, 1) = "shí 实(実) …"
        pinyin(226, 2) = "shí 识(識) …"
        pinyin(226, 3) = "shí 十 …"
        pinyin(226, 4) = "shí 石 …"
        pinyin(226, 5) = "shí 食 …"
        pinyin(226, 6) = "shí 拾 …"
        group(226) = 57
        type(226) = 4

        file_name(227) = "z_shi3.wav"
        another_pinyin_count(227) = 3
        pinyin(227, 0) = "shǐ 矢 …"
        pinyin(227, 1) = "shǐ 使 …"
        pinyin(227, 2) = "shǐ 始 …"
        pinyin(227, 3) = "shǐ 史 …"
        group(227) = 57
        type(227) = 4

        file_name(228) = "z_shi4.wav"
        ' A count of 13 is the largest in this table, so pinyin must accept a second index of 13.
        ' The fourteen readings sit at slots 0 to 13 below, and a loop from 0 to the count visits
        ' all of them.
        another_pinyin_count(228) = 13
        pinyin(228, 0) = "shì 势(勢) …"
        pinyin(228, 1) = "shì 适(適) …"
        pinyin(228, 2) = "shì 视(視) …"
        pinyin(228, 3) = "shì 试(試) …"
        pinyin(228, 4) = "shì 市 …"
        pinyin(228, 5) = "shì 室 …"
        pinyin(228, 6) = "shì 仕 …"
        pinyin(228, 7) = "shì 式 …"
        pinyin(228, 8) = "shì 世 …"
        pinyin(228, 9) = "shì 示 …"
        pinyin(228, 10) = "shì 士 …"
        pinyin(228, 11) = "shì 氏 …"
        pinyin(228, 12) = "shì 是 …"
        pinyin(228, 13) = "shì 事 …"
        ' Group 57, entries 225 to 228, has counts 2, 6, 3 and 13, which give 3 + 7 + 4 + 14 = 28
        ' readings across four recordings.
        group(228) = 57
        type(228) = 4

        file_name(229) = "z_shu1.wav"
        another_pinyin_count(229) = 1
        pinyin(229, 0) = "shū 书(書) …"
        pinyin(229, 1) = "shū 输(輸) …"
        group(229) = 58
        type(229) = 4

        file_name(230) = "z_shu2.wav"
        another_pinyin_count(230) = 0
        pinyin(230, 0) = "shú 熟"
        group(230) = 58
        type(230) = 4

        file_name(231) = "z_shu3.wav"
        another_pinyin_count(231) = 3
        pinyin(231, 0) = "shǔ 数 …"
        pinyin(231, 1) = "shǔ 暑 …"
        pinyin(231, 2) = "shǔ 属 …"
        pinyin(231, 3) = "shǔ 署 …"
        group(231) = 58
        type(231) = 4

        file_name(232) = "z_shu4.wav"
        another_pinyin_count(232) = 3
        pinyin(232, 0) = "shù 术(術) …"
        pinyin(232, 1) = "shù 树(樹) …"
        pinyin(232, 2) = "shù 述 …"
        pinyin(232, 3) = "shù 束 …"
        group(232) = 58
        type(232) = 4

        file_name(233) = "z_shua1.wav"
        another_pinyin_count(233) = 0
        pinyin(233, 0) = "shuā 刷"
        group(233) = 59
        type(233) = 4

        ' Group 59 places xue2, xue3 and xue4 after shua1. xué has two readings, so index(59, 2) =
        ' 234 leads to a row with slots 0 and 1 filled.
        file_name(234) = "z_xue2.wav"
        another_pinyin_count(234) = 1
        pinyin(234, 0) = "xué 学 …"
        pinyin(234, 1) = "xué 穴 …"
        group(234) = 59
        type(234) = 4

        file_name(235) = "z_xue3.wav"
        another_pinyin_count(235) = 0
        pinyin(235, 0) = "xuě 雪"
        group(235) = 59
        type(235) = 4

        file_name(236) = "z_xue4.wav"
        another_pinyin_count(236) = 0
        pinyin(236, 0) = "xuè 血"
        group(236) = 59
        type(236) = 4

        file_name(237) = "z_shuai4.wav"
        another_pinyin_count(237) = 0
        pinyin(237, 0) = "shuài 率"
        group(237) = 60
        type(237) = 4

        file_name(238) = "z_shun4.wav"
        another_pinyin_count(238) = 0
        pinyin(238, 0) = "shùn 顺(順)"
        group(238) = 60
        type(238) = 4

        file_name(239) = "z_xuan1.wav"
        another_pinyin_count(239) = 0
        pinyin(239, 0) = "xuān 宣"
        group(239) = 60
        type(239) = 4

        file_name(240) = "z_xuan3.wav"
        another_pinyin_count(240) = 0
        pinyin(240, 0) = "xuǎn 选(選)"
        group(240) = 60
        type(240) = 4

        ' Group 61 opens at entry 241, since (241 - 1) \ 4 + 1 = 61, and its counts 3, 0, 3 and 2
        ' give 4 + 1 + 4 + 3 = 12 readings.
        file_name(241) = "z_si1.wav"
        another_pinyin_count(241) = 3
        pinyin(241, 0) = "sī 丝(糸) …"
        pinyin(241, 1) = "sī 思 …"
        pinyin(241, 2) = "sī 私 …"
        pinyin(241, 3) = "sī 司 …"
        group(241) = 61
        type(241) = 4

        file_name(242) = "z_si3.wav"
        another_pinyin_count(242) = 0
        pinyin(242, 0) = "sǐ 死"
        group(242) = 61
        type(242) = 4

        file_name(243) = "z_si4.wav"
        another_pinyin_count(243) = 3
        pinyin(243, 0) = "sì 饲(飼) …"
        pinyin(243, 1) = "sì 四 …"
        pinyin(243, 2) = "sì 寺 …"
        pinyin(243, 3) = "sì 似 …"
        group(243) = 61
        type(243) = 4

        file_name(244) = "z_su4.wav"
        another_pinyin_count(244) = 2
        pinyin(244, 0) = "sù 宿 …"
        pinyin(244, 1) = "sù 速 …"
        pinyin(244, 2) = "sù 素 …"
        group(244) = 61
        type(244) = 4

        file_name(245) = "z_suan1.wav"
        another_pinyin_count(245) = 0
        pinyin(245, 0) = "suān 酸"
        group(245) = 62
        type(245) = 4

        file_name(246) = "z_suan4.wav"
        another_pinyin_count(246) = 0
        pinyin(246, 0) = "suàn 算"
        group(246) = 62
        type(246) = 4

        file_name(247) = "z_sun1.wav"
        another_pinyin_count(247) = 0
        pinyin(247, 0) = "sūn 孙(孫)"
        group(247) = 62
        type(247) = 4

        file_name(248) = "z_sun3.wav"
        another_pinyin_count(248) = 0
        pinyin(248, 0) = "sǔn 损(損)"
        group(248) = 62
        type(248) = 4

        file_name(249) = "z_tan2.wav"
        another_pinyin_count(249) = 0
        pinyin(249, 0) = "tán 谈(談)"
        group(249) = 63
        type(249) = 4

        file_name(250) = "z_tan4.wav"
        another_pinyin_count(250) = 1
        pinyin(250, 0) = "tàn 炭 …"
        pinyin(250, 1) = "tàn 探 …"
        group(250) = 63
        type(250) = 4

        file_name(251) = "z_tang1.wav"
        another_pinyin_count(251) = 0
        pinyin(251, 0) = "tāng 汤(湯)"
        group(251) = 63
        type(251) = 4

        file_name(252) = "z_tang2.wav"
        another_pinyin_count(252) = 1
        pinyin(252, 0) = "táng 糖 …"
        pinyin(252, 1) = "táng 堂 …"
        group(252) = 63
        type(252) = 4

        file_name(253) = "z_ti2.wav"
        another_pinyin_count(253) = 1
        pinyin(253, 0) = "tí 题(題) …"
        pinyin(253, 1) = "tí 提 …"
        group(253) = 64
        type(253) = 4

        file_name(254) = "z_ti3.wav"
        another_pinyin_count(254) = 0
        pinyin(254, 0) = "tǐ 体"
        group(254) = 64
        type(254) = 4

        file_name(255) = "z_ting1.wav"
        another_pinyin_count(255) = 0
        pinyin(255, 0) = "tīng 厅(庁)"
        group(255) = 64
        type(255) = 4

        file_name(256) = "z_ting2.wav"
        another_pinyin_count(256) = 1
        pinyin(256, 0) = "tíng 庭 …"
        pinyin(256, 1) = "tíng 停 …"
        group(256) = 64
        type(256) = 4

        file_name(257) = "z_wei1.wav"
        another_pinyin_count(257) = 0
        pinyin(257, 0) = "wēi 危"
        group(257) = 65
        type(257) = 4

        file_name(258) = "z_wei2.wav"
        another_pinyin_count(258) = 0
        pinyin(258, 0) = "wéi 围(囲)"
        group(258) = 65
        type(258) = 4

        file_name(259) = "z_wei3.wav"
        another_pinyin_count(259) = 0
        pinyin(259, 0) = "wěi 委"
        group(259) = 65
        type(259) = 4

        file_name(260) = "z_wei4.wav"
        ' Five readings share z_wei4.wav. Group 65 holds wei1 through wei4, one entry per tone, in
        ' tone order.
        another_pinyin_count(260) = 4
        pinyin(260, 0) = "wèi 卫(衛) …"
        pinyin(260, 1) = "wèi 味 …"
        pinyin(260, 2) = "wèi 位 …"
        pinyin(260, 3) = "wèi 胃 …"
        pinyin(260, 4) = "wèi 未 …"
        group(260) = 65
        type(260) = 4

        file_name(261) = "z_wu1.wav"
        another_pinyin_count(261) = 0
        pinyin(261, 0) = "wū 屋"
        group(261) = 66
        type(261) = 4

        file_name(262) = "z_wu2.wav"
        another_pinyin_count(262) = 0
        pinyin(262, 0) = "wú 无(無)"
        group(262) = 66
        type(262) = 4

        file_name(263) = "z_wu3.wav"
        another_pinyin_count(263) = 2
        pinyin(263, 0) = "wǔ 五 …"
        pinyin(263, 1) = "wǔ 午 …"
        pinyin(263, 2) = "wǔ 武 …"
        group(263) = 66
        type(263) = 4

        file_name(264) = "z_wu4.wav"
        another_pinyin_count(264) = 2
        pinyin(264, 0) = "wù 务(務) …"
        pinyin(264, 1) = "wù 误(誤) …"
        pinyin(264, 2) = "wù 物 …"
        group(264) = 66
        type(264) = 4

        file_name(265) = "z_xi1.wav"
        another_pinyin_count(265) = 5
        pinyin(265, 0) = "xī 夕 …"
        pinyin(265, 1) = "xī 西 …"
        pinyin(265, 2) = "xī 昔 …"
        pinyin(265, 3) = "xī 息 …"
        pinyin(265, 4) = "xī 吸 …"
        pinyin(265, 5) = "xī 希 …"
        group(265) = 67
        type(265) = 4

        file_name(266) = "z_xi2.wav"
        another_pinyin_count(266) = 1
        pinyin(266, 0) = "xí 习(習) …"
        pinyin(266, 1) = "xí 席 …"
        group(266) = 67
        type(266) = 4

        file_name(267) = "z_xi3.wav"
        another_pinyin_count(267) = 1
        pinyin(267, 0) = "xǐ 洗 …"
        pinyin(267, 1) = "xǐ 喜 …"
        group(267) = 67
        type(267) = 4

        file_name(268) = "z_xi4.wav"
        another_pinyin_count(268) = 2
        pinyin(268, 0) = "xì 细(細) …"
        pinyin(268, 1) = "xì 系(係) …"
        ' 系 appears at slot 1 with a parenthesized form and again here at slot 2 without one, and
        ' both stay in row 268 under the count of 2.
        pinyin(268, 2) = "xì 系 …"
        group(268) = 67
        type(268) = 4

        file_name(269) = "z_xia4.wav"
        another_pinyin_count(269) = 1
        pinyin(269, 0) = "xià 下 …"
        pinyin(269, 1) = "xià 夏 …"
        group(269) = 68
        type(269) = 4

        ' Five readings at slots 0 to 4. xian4 is listed before xian1 and xian3 in group 68, so
        ' index(68, 2) = 270 is this entry even though it carries the highest tone.
        file_name(270) = "z_xian4.wav"
        another_pinyin_count(270) = 4
        pinyin(270, 0) = "xiàn 线(線) …"
        pinyin(270, 1) = "xiàn 县(県) …"
        pinyin(270, 2) = "xiàn 现(現) …"
        pinyin(270, 3) = "xiàn 宪(憲) …"
        pinyin(270, 4) = "xiàn 限 …"
        group(270) = 68
        type(270) = 4

        file_name(271) = "z_xian1.wav"
        another_pinyin_count(271) = 0
        pinyin(271, 0) = "xiān 先"
        group(271) = 68
        type(271) = 4

        file_name(272) = "z_xian3.wav"
        another_pinyin_count(272) = 0
        pinyin(272, 0) = "xiǎn 险(険)"
        group(272) = 68
        type(272) = 4

        file_name(273) = "z_ya1.wav"
        another_pinyin_count(273) = 0
        pinyin(273, 0) = "yā 压(圧)"
        group(273) = 69
        type(273) = 4

        file_name(274) = "z_ya2.wav"
        another_pinyin_count(274) = 0
        pinyin(274, 0) = "yá 芽"
        group(274) = 69
        type(274) = 4

        file_name(275) = "z_ye3.wav"
        another_pinyin_count(275) = 0
        pinyin(275, 0) = "yě 野"
        group(275) = 69
        type(275) = 4

        file_name(276) = "z_ye4.wav"
        another_pinyin_count(276) = 3
        pinyin(276, 0) = "yè 业(業) …"
        pinyin(276, 1) = "yè 叶(葉) …"
        pinyin(276, 2) = "yè 夜 …"
        pinyin(276, 3) = "yè 液 …"
        group(276) = 69
        type(276) = 4

        file_name(277) = "z_yan3.wav"
        another_pinyin_count(277) = 1
        pinyin(277, 0) = "yǎn 演 …"
        pinyin(277, 1) = "yǎn 眼 …"
        group(277) = 70
        type(277) = 4

        file_name(278) = "z_yang3.wav"
        another_pinyin_count(278) = 0
        pinyin(278, 0) = "yǎng 养(養)"
        group(278) = 70
        type(278) = 4

        file_name(279) = "z_yan2.wav"
        ' Eight readings at slots 0 to 7. yan2 is listed after yan3 and yang3, so the k order
        ' within group 70 is yan3, yang3, yan2, yan4.
        another_pinyin_count(279) = 7
        pinyin(279, 0) = "yán 盐(塩) …"
        pinyin(279, 1) = "yán 岩 …"
        pinyin(279, 2) = "yán 颜(顔) …"
        pinyin(279, 3) = "yán 言 …"
        pinyin(279, 4) = "yán 研 …"
        pinyin(279, 5) = "yán 延 …"
        pinyin(279, 6) = "yán 沿 …"
        pinyin(279, 7) = "yán 严(厳) …"
        group(279) = 70
        type(279) = 4

        file_name(280) = "z_yan4.wav"
        another_pinyin_count(280) = 0
        pinyin(280, 0) = "yàn 验(験)"
        group(280) = 70
        type(280) = 4

        file_name(281) = "z_yi1.wav"
        another_pinyin_count(281) = 2
        pinyin(281, 0) = "yī 一 …"
        pinyin(281, 1) = "yī 医 …"
        pinyin(281, 2) = "yī 衣 …"
        group(281) = 71
        type(281) = 4

        file_name(282) = "z_yi2.wav"
        another_pinyin_count(282) = 2
        pinyin(282, 0) = "yí 遗(遺) …"
        pinyin(282, 1) = "yí 移 …"
        pinyin(282, 2) = "yí 疑 …"
        group(282) = 71
        type(282) = 4

        file_name(283) = "z_yi3.wav"
        another_pinyin_count(283) = 0
        pinyin(283, 0) = "yǐ 以"
        group(283) = 71
        type(283) = 4

        file_name(284) = "z_yi4.wav"
        ' Ten readings at slots 0 to 9 share z_yi4.wav. The pinyin row for entry 284 is therefore
        ' filled up to its second index of 9.
        another_pinyin_count(284) = 9
        pinyin(284, 0) = "yì 义(義) …"
        pinyin(284, 1) = "yì 异(異) …"
        pinyin(284, 2) = "yì 译(訳) …"
        pinyin(284, 3) = "yì 亿(億) …"
        pinyin(284, 4) = "yì 议(議) …"
        pinyin(284, 5) = "yì 意 …"
        pinyin(284, 6) = "yì 役 …"
        pinyin(284, 7) = "yì 易 …"
        pinyin(284, 8) = "yì 益 …"
        pinyin(284, 9) = "yì 翌 …"
        group(284) = 71
        type(284) = 4

        file_name(285) = "z_yin1.wav"
        another_pinyin_count(285) = 1
        pinyin(285, 0) = "yīn 音 …"
        pinyin(285, 1) = "yīn 因 …"
        group(285) = 72
        type(285) = 4

        file_name(286) = "z_yin2.wav"
        another_pinyin_count(286) = 0
        pinyin(286, 0) = "yín 银(銀)"
        group(286) = 72
        type(286) = 4

        file_name(287) = "z_yin3.wav"
        another_pinyin_count(287) = 1
        pinyin(287, 0) = "yǐn 饮(飲) …"
        pinyin(287, 1) = "yǐn 引 …"
        group(287) = 72
        type(287) = 4

        file_name(288) = "z_yin4.wav"
        another_pinyin_count(288) = 0
        pinyin(288, 0) = "yìn 印"
        group(288) = 72
        type(288) = 4

        ' Group 73 runs you1 to you4 in tone order, and its counts 0, 3, 1 and 1 give 1 + 4 + 2 +
        ' 2 = 9 readings.
        file_name(289) = "z_you1.wav"
        another_pinyin_count(289) = 0
        pinyin(289, 0) = "yōu 优(優)"
        group(289) = 73
        type(289) = 4

        file_name(290) = "z_you2.wav"
        another_pinyin_count(290) = 3
        pinyin(290, 0) = "yóu 游(遊) …"
        pinyin(290, 1) = "yóu 邮(郵) …"
        pinyin(290, 2) = "yóu 由 …"
        pinyin(290, 3) = "yóu 油 …"
        group(290) = 73
        type(290) = 4

        file_name(291) = "z_you3.wav"
        another_pinyin_count(291) = 1
        pinyin(291, 0) = "yǒu 友 …"
        pinyin(291, 1) = "yǒu 有 …"
        group(291) = 73
        type(291) = 4

        file_name(292) = "z_you4.wav"
        another_pinyin_count(292) = 1
        pinyin(292, 0) = "yòu 右 …"
        pinyin(292, 1) = "yòu 幼 …"
        group(292) = 73
        type(292) = 4

        file_name(293) = "z_yue1.wav"
        another_pinyin_count(293) = 0
        pinyin(293, 0) = "yuē 约(約)"
        group(293) = 74
        type(293) = 4

        file_name(294) = "z_yue4.wav"
        another_pinyin_count(294) = 0
        pinyin(294, 0) = "yuè 月"
        group(294) = 74
        type(294) = 4

        file_name(295) = "z_yun2.wav"
        another_pinyin_count(295) = 1
        pinyin(295, 0) = "yún 云(雲) …"
        pinyin(295, 1) = "yún 芸 …"
        group(295) = 74
        type(295) = 4

        file_name(296) = "z_yun4.wav"
        another_pinyin_count(296) = 0
        pinyin(296, 0) = "yùn 运(運)"
        group(296) = 74
        type(296) = 4

        file_name(297) = "z_za2.wav"
        another_pinyin_count(297) = 0
        pinyin(297, 0) = "zá 杂(雑)"
        group(297) = 75
        type(297) = 4

        file_name(298) = "z_zao3.wav"
        another_pinyin_count(298) = 0
        pinyin(298, 0) = "zǎo 早"
        group(298) = 75
        type(298) = 4

        file_name(299) = "z_zao4.wav"
        another_pinyin_count(299) = 0
        pinyin(299, 0) = "zào 造"
        group(299) = 75
        type(299) = 4

        file_name(300) = "z_ze2.wav"
        another_pinyin_count(300) = 1
        pinyin(300, 0) = "zé 则(則) …"
        pinyin(300, 1) = "zé 责(責) …"
        group(300) = 75
        type(300) = 4

        file_name(301) = "z_zhan3.wav"
        another_pinyin_count(301) = 0
        pinyin(301, 0) = "zhǎn 展"
        group(301) = 76
        type(301) = 4

        file_name(302) = "z_zhan4.wav"
        another_pinyin_count(302) = 0
        pinyin(302, 0) = "zhàn 战(戦)"
        group(302) = 76
        type(302) = 4

        file_name(303) = "z_zhang1.wav"
        another_pinyin_count(303) = 1
        pinyin(303, 0) = "zhāng 张(張) …"
        pinyin(303, 1) = "zhāng 章 …"
        group(303) = 76
        type(303) = 4

        file_name(304) = "z_zhang4.wav"
        another_pinyin_count(304) = 1
        pinyin(304, 0) = "zhàng 帐(帳) …"
        pinyin(304, 1) = "zhàng 障 …"
        group(304) = 76
        type(304) = 4

        file_name(305) = "z_zhen1.wav"
        another_pinyin_count(305) = 1
        pinyin(305, 0) = "zhēn 针(針) …"
        pinyin(305, 1) = "zhēn 真 …"
        group(305) = 77
        type(305) = 4

        file_name(306) = "z_zheng1.wav"
        another_pinyin_count(306) = 1
        pinyin(306, 0) = "zhēng 蒸 …"
        pinyin(306, 1) = "zhēng 争 …"
        group(306) = 77
        type(306) = 4

        file_name(307) = "z_zheng3.wav"
        another_pinyin_count(307) = 0
        pinyin(307, 0) = "zhěng 整"
        group(307) = 77
        type(307) = 4

        file_name(308) = "z_zheng4.wav"
        another_pinyin_count(308) = 2
        pinyin(308, 0) = "zhèng 证(証) …"
        pinyin(308, 1) = "zhèng 正 …"
        pinyin(308, 2) = "zhèng 政 …"
        group(308) = 77
        type(308) = 4

        ' Group 78 opens at entry 309, since (309 - 1) \ 4 + 1 = 78. Its counts 3, 3, 2 and 7 give
        ' 4 + 4 + 3 + 8 = 19 readings across zhi1 to zhi4.
        file_name(309) = "z_zhi1.wav"
        another_pinyin_count(309) = 3
        pinyin(309, 0) = "zhī 知 …"
        pinyin(309, 1) = "zhī 支 …"
        pinyin(309, 2) = "zhī 枝 …"
        pinyin(309, 3) = "zhī 织(織) …"
        group(309) = 78
        type(309) = 4

        file_name(310) = "z_zhi2.wav"
        another_pinyin_count(310) = 3
        pinyin(310, 0) = "zhí 直 …"
        pinyin(310, 1) = "zhí 植 …"
        pinyin(310, 2) = "zhí 职(職) …"
        pinyin(310, 3) = "zhí 值(値) …"
        group(310) = 78
        type(310) = 4

        file_name(311) = "z_zhi3.wav"
        another_pinyin_count(311) = 2
        pinyin(311, 0) = "zhǐ 纸(紙) …"
        pinyin(311, 1) = "zhǐ 止 …"
        pinyin(311, 2) = "zhǐ 指 …"
        group(311) = 78
        type(311) = 4

        file_name(312) = "z_zhi4.wav"
        another_pinyin_count(312) = 7
        ' Among the eight readings, 志 leads slots 0 and 4 and 制 leads slots 2 and 5, each once
        ' with a parenthesized form and once without.
        pinyin(312, 0) = "zhì 志(誌) …"
        pinyin(312, 1) = "zhì 质(質) …"
        pinyin(312, 2) = "zhì 制(製) …"
        pinyin(312, 3) = "zhì 置 …"
        pinyin(312, 4) = "zhì 志 …"
        pinyin(312, 5) = "zhì 制 …"
        pinyin(312, 6) = "zhì 至 …"
        pinyin(312, 7) = "zhì 治 …"
        group(312) = 78
        type(312) = 4

        file_name(313) = "z_zhu1.wav"
        another_pinyin_count(313) = 1
        pinyin(313, 0) = "zhū 诸(諸) …"
        pinyin(313, 1) = "zhū 株 …"
        group(313) = 79
        type(313) = 4

        file_name(314) = "z_zhu2.wav"
        another_pinyin_count(314) = 0
        pinyin(314, 0) = "zhú 竹"
        group(314) = 79
        type(314) = 4

        file_name(315) = "z_zhu3.wav"
        another_pinyin_count(315) = 0
        pinyin(315, 0) = "zhǔ 主"
        group(315) = 79
        type(315) = 4

        file_name(316) = "z_zhu4.wav"
        ' Eight readings at slots 0 to 7. Group 79 then has counts 1, 0, 0 and 7, for 2 + 1 + 1 +
        ' 8 = 12 readings.
        another_pinyin_count(316) = 7
        pinyin(316, 0) = "zhù 筑(築) …"
        pinyin(316, 1) = "zhù 贮(貯) …"
        pinyin(316, 2) = "zhù 住 …"
        pinyin(316, 3) = "zhù 助 …"
        pinyin(316, 4) = "zhù 注 …"
        pinyin(316, 5) = "zhù 柱 …"
        pinyin(316, 6) = "zhù 著 …"
        pinyin(316, 7) = "zhù 祝 …"
        group(316) = 79
        type(316) = 4

        file_name(317) = "z_ran2.wav"
        another_pinyin_count(317) = 1
        pinyin(317, 0) = "rán 燃 …"
        pinyin(317, 1) = "rán 然 …"
        group(317) = 80
        type(317) = 4

        file_name(318) = "z_ran3.wav"
        another_pinyin_count(318) = 0
        pinyin(318, 0) = "rǎn 染"
        group(318) = 80
        type(318) = 4

        ' zhuàng and zhuǎn close group 80 after ran2 and ran3, so one group can hold two unrelated
        ' initials.
        file_name(319) = "z_zhuang4.wav"
        another_pinyin_count(319) = 0
        pinyin(319, 0) = "zhuàng 状"
        group(319) = 80
        type(319) = 4

        file_name(320) = "z_zhuan3.wav"
        another_pinyin_count(320) = 0
        pinyin(320, 0) = "zhuǎn 转(転)"
        group(320) = 80
        type(320) = 4

        file_name(321) = "z_zi3.wav"
        another_pinyin_count(321) = 0
        pinyin(321, 0) = "zǐ 子"
        group(321) = 81
        type(321) = 4

        file_name(322) = "z_zu2.wav"
        another_pinyin_count(322) = 2
        pinyin(322, 0) = "zú 足 …"
        pinyin(322, 1) = "zú 族 …"
        pinyin(322, 2) = "zú 卒 …"
        group(322) = 81
        type(322) = 4

        file_name(323) = "z_zu3.wav"
        another_pinyin_count(323) = 1
        pinyin(323, 0) = "zǔ 组(組) …"
        pinyin(323, 1) = "zǔ 祖 …"
        group(323) = 81
        type(323) = 4

        file_name(324) = "z_zui4.wav"
        another_pinyin_count(324) = 1
        pinyin(324, 0) = "zuì 罪 …"
        pinyin(324, 1) = "zuì 最 …"
        group(324) = 81
        type(324) = 4

        file_name(325) = "z_zun1.wav"
        another_pinyin_count(325) = 0
        pinyin(325, 0) = "zūn 尊"
        group(325) = 82
        type(325) = 4

        file_name(326) = "z_zuo2.wav"
        another_pinyin_count(326) = 0
        pinyin(326, 0) = "zuó 昨"
        group(326) = 82
        type(326) = 4

        file_name(327) = "z_zuo3.wav"
        another_pinyin_count(327) = 0
        pinyin(327, 0) = "zuǒ 左"
        group(327) = 82
        type(327) = 4

        ' Entry 328 is the last four-member slot. 82 groups of 4 fill entries 1 to 328, and
        ' index(82, 4) = 328 later points here.
        file_name(328) = "z_zuo4.wav"
        another_pinyin_count(328) = 1
        pinyin(328, 0) = "zuò 作 …"
        pinyin(328, 1) = "zuò 座 …"
        group(328) = 82
        type(328) = 4

        ' Entry 329 opens the three-member block with group 83. From here the group follows from
        ' the entry number as (i - 329) \ 3 + 83. For i = 329 that is 0 + 83 = 83, for i = 332 it
        ' is 1 + 83 = 84, and for i = 580 it is 83 + 83 = 166.
        file_name(329) = "z_an1.wav"
        another_pinyin_count(329) = 0
        pinyin(329, 0) = "ān 安"
        group(329) = 83
        ' type drops to 3 from this entry on, matching the three index slots filled for groups 83
        ' to 166. index(g, 4) is not written for those groups, so reading it returns whatever that
        ' element held before.
        type(329) = 3

        file_name(330) = "z_an4.wav"
        another_pinyin_count(330) = 2
        pinyin(330, 0) = "àn 暗 …"
        pinyin(330, 1) = "àn 岸 …"
        pinyin(330, 2) = "àn 案 …"
        group(330) = 83
        type(330) = 3

        file_name(331) = "z_en1.wav"
        another_pinyin_count(331) = 0
        pinyin(331, 0) = "ēn 恩"
        group(331) = 83
        type(331) = 3

        file_name(332) = "z_bao1.wav"
        another_pinyin_count(332) = 0
        pinyin(332, 0) = "bāo 包"
        group(332) = 84
        type(332) = 3

        file_name(333) = "z_bao3.wav"
        another_pinyin_count(333) = 1
        pinyin(333, 0) = "bǎo 保 …"
        pinyin(333, 1) = "bǎo 宝 …"
        group(333) = 84
        type(333) = 3

        file_name(334) = "z_bao4.wav"
        another_pinyin_count(334) = 1
        pinyin(334, 0) = "bào 报(報) …"
        pinyin(334, 1) = "bào 暴 …"
        group(334) = 84
        type(334) = 3

        file_name(335) = "z_bei1.wav"
        another_pinyin_count(335) = 0
        pinyin(335, 0) = "bēi 悲"
        group(335) = 85
        type(335) = 3

        file_name(336) = "z_bei3.wav"
        another_pinyin_count(336) = 0
        pinyin(336, 0) = "běi 北"
        group(336) = 85
        type(336) = 3

        file_name(337) = "z_bei4.wav"
        another_pinyin_count(337) = 3
        pinyin(337, 0) = "bèi 贝(貝) …"
        pinyin(337, 1) = "bèi 备(備) …"
        pinyin(337, 2) = "bèi 倍 …"
        pinyin(337, 3) = "bèi 背 …"
        group(337) = 85
        type(337) = 3

        ' Group 86 is er2, er3 and er4, three tones of one syllable, each with a single reading.
        file_name(338) = "z_er2.wav"
        another_pinyin_count(338) = 0
        pinyin(338, 0) = "ér 儿(児)"
        group(338) = 86
        type(338) = 3

        file_name(339) = "z_er3.wav"
        another_pinyin_count(339) = 0
        pinyin(339, 0) = "ěr 耳"
        group(339) = 86
        type(339) = 3

        file_name(340) = "z_er4.wav"
        another_pinyin_count(340) = 0
        pinyin(340, 0) = "èr 二"
        group(340) = 86
        type(340) = 3

        file_name(341) = "z_ben3.wav"
        another_pinyin_count(341) = 0
        pinyin(341, 0) = "běn 本"
        group(341) = 87
        type(341) = 3

        file_name(342) = "z_bing1.wav"
        another_pinyin_count(342) = 1
        pinyin(342, 0) = "bīng 冰(氷) …"
        pinyin(342, 1) = "bīng 兵 …"
        group(342) = 87
        type(342) = 3

        file_name(343) = "z_bing4.wav"
        another_pinyin_count(343) = 1
        pinyin(343, 0) = "bìng 并(並) …"
        pinyin(343, 1) = "bìng 病 …"
        group(343) = 87
        type(343) = 3

        file_name(344) = "z_bi2.wav"
        another_pinyin_count(344) = 0
        pinyin(344, 0) = "bí 鼻"
        group(344) = 88
        type(344) = 3

        file_name(345) = "z_bi3.wav"
        ' bǐ's two readings sit at slots 0 and 1. Group 88 joins bi2, bi3 and bi4.
        another_pinyin_count(345) = 1
        pinyin(345, 0) = "bǐ 笔(筆) …"
        pinyin(345, 1) = "bǐ 比 …"
        group(345) = 88
        type(345) = 3

        file_name(346) = "z_bi4.wav"
        another_pinyin_count(346) = 2
        pinyin(346, 0) = "bì 闭(閉) …"
        pinyin(346, 1) = "bì 陛 …"
        pinyin(346, 2) = "bì 必 …"
        group(346) = 88
        type(346) = 3

        file_name(347) = "z_bian1.wav"
        another_pinyin_count(347) = 1
        pinyin(347, 0) = "biān 编(編) …"
        pinyin(347, 1) = "biān 边(辺) …"
        group(347) = 89
        type(347) = 3

        file_name(348) = "z_bian4.wav"
        another_pinyin_count(348) = 2
        pinyin(348, 0) = "biàn 辩(弁) …"
        pinyin(348, 1) = "biàn 变(変) …"
        pinyin(348, 2) = "biàn 便 …"
        group(348) = 89
        type(348) = 3

        file_name(349) = "z_bie2.wav"
        another_pinyin_count(349) = 0
        pinyin(349, 0) = "bié 别(別)"
        group(349) = 89
        type(349) = 3


        ' Entry 350 opens group 90, since (350 - 329) \ 3 + 83 = 7 + 83 = 90, matching index(90,
        ' 1) = 350.
        file_name(350) = "z_cai2.wav"
        another_pinyin_count(350) = 3
        pinyin(350, 0) = "cái 财(財) …"
        pinyin(350, 1) = "cái 才 …"
        pinyin(350, 2) = "cái 裁 …"
        pinyin(350, 3) = "cái 材 …"
        group(350) = 90
        type(350) = 3

        file_name(351) = "z_cai3.wav"
        another_pinyin_count(351) = 0
        pinyin(351, 0) = "cǎi 采(採)"
        group(351) = 90
        type(351) = 3

        file_name(352) = "z_cai4.wav"
        another_pinyin_count(352) = 0
        pinyin(352, 0) = "cài 菜"
        group(352) = 90
        type(352) = 3

        file_name(353) = "z_can2.wav"
        another_pinyin_count(353) = 1
        pinyin(353, 0) = "cán 蚕 …"
        pinyin(353, 1) = "cán 残 …"
        group(353) = 91
        type(353) = 3

        file_name(354) = "z_cang1.wav"
        another_pinyin_count(354) = 0
        pinyin(354, 0) = "cāng 仓(倉)"
        group(354) = 91
        type(354) = 3

        file_name(355) = "z_cang2.wav"
        another_pinyin_count(355) = 0
        pinyin(355, 0) = "cáng 藏(蔵)"
        group(355) = 91
        type(355) = 3

        file_name(356) = "z_chen2.wav"
        another_pinyin_count(356) = 0
        pinyin(356, 0) = "chén 臣"
        group(356) = 92
        type(356) = 3

        file_name(357) = "z_cheng2.wav"
        ' Six readings at slots 0 to 5 share z_cheng2.wav.
        another_pinyin_count(357) = 5
        pinyin(357, 0) = "chéng 乘(乗) …"
        pinyin(357, 1) = "chéng 诚(誠) …"
        pinyin(357, 2) = "chéng 承 …"
        pinyin(357, 3) = "chéng 程 …"
        pinyin(357, 4) = "chéng 城 …"
        pinyin(357, 5) = "chéng 成 …"
        group(357) = 92
        type(357) = 3

        file_name(358) = "z_chong2.wav"
        another_pinyin_count(358) = 0
        pinyin(358, 0) = "chóng 虫"
        group(358) = 92
        type(358) = 3

        file_name(359) = "z_chi2.wav"
        another_pinyin_count(359) = 1
        pinyin(359, 0) = "chí 池 …"
        pinyin(359, 1) = "chí 持 …"
        group(359) = 93
        type(359) = 3

        file_name(360) = "z_chi3.wav"
        another_pinyin_count(360) = 1
        pinyin(360, 0) = "chǐ 齿(歯) …"
        pinyin(360, 1) = "chǐ 尺 …"
        group(360) = 93
        type(360) = 3

        file_name(361) = "z_chi4.wav"
        another_pinyin_count(361) = 0
        pinyin(361, 0) = "chì 赤"
        group(361) = 93
        type(361) = 3

        file_name(362) = "z_chu1.wav"
        another_pinyin_count(362) = 1
        pinyin(362, 0) = "chū 出 …"
        pinyin(362, 1) = "chū 初 …"
        group(362) = 94
        type(362) = 3

        file_name(363) = "z_chu2.wav"
        another_pinyin_count(363) = 0
        pinyin(363, 0) = "chú 除"
        group(363) = 94
        type(363) = 3

        file_name(364) = "z_chu3.wav"
        another_pinyin_count(364) = 0
        pinyin(364, 0) = "chǔ 处(処)"
        group(364) = 94
        type(364) = 3

        file_name(365) = "z_chui2.wav"
        another_pinyin_count(365) = 0
        pinyin(365, 0) = "chuí 垂"
        group(365) = 95
        type(365) = 3

        file_name(366) = "z_chun1.wav"
        another_pinyin_count(366) = 0
        pinyin(366, 0) = "chūn 春"
        group(366) = 95
        type(366) = 3

        file_name(367) = "z_chun2.wav"
        another_pinyin_count(367) = 0
        pinyin(367, 0) = "chún 纯(純)"
        group(367) = 95
        type(367) = 3

        file_name(368) = "z_cun1.wav"
        another_pinyin_count(368) = 0
        pinyin(368, 0) = "cūn 村"
        group(368) = 96
        type(368) = 3

        file_name(369) = "z_cun2.wav"
        another_pinyin_count(369) = 0
        pinyin(369, 0) = "cún 存"
        group(369) = 96
        type(369) = 3

        file_name(370) = "z_cun4.wav"
        another_pinyin_count(370) = 0
        pinyin(370, 0) = "cùn 寸"
        group(370) = 96
        type(370) = 3

        ' Four readings at slots 0 to 3. Group 97 joins dai4 with tai2 and tai4.
        file_name(371) = "z_dai4.wav"
        another_pinyin_count(371) = 3
        pinyin(371, 0) = "dài 贷(貸) …"
        pinyin(371, 1) = "dài 带(帯) …"
        pinyin(371, 2) = "dài 待 …"
        pinyin(371, 3) = "dài 代 …"
        group(371) = 97
        type(371) = 3

        file_name(372) = "z_tai2.wav"
        another_pinyin_count(372) = 0
        pinyin(372, 0) = "tái 台"
        group(372) = 97
        type(372) = 3

        file_name(373) = "z_tai4.wav"
        another_pinyin_count(373) = 1
        pinyin(373, 0) = "tài 态(態) …"
        pinyin(373, 1) = "tài 太 …"
        group(373) = 97
        type(373) = 3

        file_name(374) = "z_ding1.wav"
        another_pinyin_count(374) = 0
        pinyin(374, 0) = "dīng 丁"
        group(374) = 98
        type(374) = 3

        file_name(375) = "z_ding3.wav"
        another_pinyin_count(375) = 0
        pinyin(375, 0) = "dǐng 顶(頂)"
        group(375) = 98
        type(375) = 3

        file_name(376) = "z_ding4.wav"
        another_pinyin_count(376) = 0
        pinyin(376, 0) = "dìng 定"
        group(376) = 98
        type(376) = 3

        file_name(377) = "z_dou1.wav"
        another_pinyin_count(377) = 0
        pinyin(377, 0) = "dōu 都"
        group(377) = 99
        type(377) = 3

        file_name(378) = "z_dou4.wav"
        another_pinyin_count(378) = 0
        pinyin(378, 0) = "dòu 豆"
        group(378) = 99
        type(378) = 3

        file_name(379) = "z_tou2.wav"
        another_pinyin_count(379) = 1
        pinyin(379, 0) = "tóu 头(頭) …"
        pinyin(379, 1) = "tóu 投 …"
        group(379) = 99
        type(379) = 3

        file_name(380) = "z_duan3.wav"
        another_pinyin_count(380) = 0
        pinyin(380, 0) = "duǎn 短"
        group(380) = 100
        type(380) = 3

        file_name(381) = "z_duan4.wav"
        another_pinyin_count(381) = 1
        pinyin(381, 0) = "duàn 断 …"
        pinyin(381, 1) = "duàn 段 …"
        group(381) = 100
        type(381) = 3

        file_name(382) = "z_tuan2.wav"
        another_pinyin_count(382) = 0
        pinyin(382, 0) = "tuán 团(団)"
        group(382) = 100
        type(382) = 3

        file_name(383) = "z_dui4.wav"
        another_pinyin_count(383) = 1
        pinyin(383, 0) = "duì 对(対) …"
        pinyin(383, 1) = "duì 队(隊) …"
        group(383) = 101
        type(383) = 3

        file_name(384) = "z_tui1.wav"
        another_pinyin_count(384) = 0
        pinyin(384, 0) = "tuī 推"
        group(384) = 101
        type(384) = 3

        file_name(385) = "z_tui4.wav"
        another_pinyin_count(385) = 0
        pinyin(385, 0) = "tuì 退"
        group(385) = 101
        type(385) = 3

        ' Group 97's successors keep the formula: here (386 - 329) \ 3 + 83 = 19 + 83 = 102, and
        ' group 102 joins é and è with wǒ.
        file_name(386) = "z_e2.wav"
        another_pinyin_count(386) = 0
        pinyin(386, 0) = "é 额(額)"
        group(386) = 102
        type(386) = 3

        file_name(387) = "z_e4.wav"
        another_pinyin_count(387) = 0
        pinyin(387, 0) = "è 恶(悪)"
        group(387) = 102
        type(387) = 3

        file_name(388) = "z_wo3.wav"
        another_pinyin_count(388) = 0
        pinyin(388, 0) = "wǒ 我"
        group(388) = 102
        type(388) = 3

        file_name(389) = "z_fan4.wav"
        another_pinyin_count(389) = 1
        pinyin(389, 0) = "fàn 饭(飯) …"
        pinyin(389, 1) = "fàn 犯 …"
        group(389) = 103
        type(389) = 3

        file_name(390) = "z_fang2.wav"
        another_pinyin_count(390) = 0
        pinyin(390, 0) = "fáng 防"
        group(390) = 103
        type(390) = 3

        file_name(391) = "z_fang4.wav"
        another_pinyin_count(391) = 0
        pinyin(391, 0) = "fàng 放"
        group(391) = 103
        type(391) = 3

        file_name(392) = "z_fei1.wav"
        another_pinyin_count(392) = 1
        pinyin(392, 0) = "fēi 飞(飛) …"
        pinyin(392, 1) = "fēi 非 …"
        group(392) = 104
        type(392) = 3

        file_name(393) = "z_fei2.wav"
        another_pinyin_count(393) = 0
        pinyin(393, 0) = "féi 肥"
        group(393) = 104
        type(393) = 3

        file_name(394) = "z_fei4.wav"
        another_pinyin_count(394) = 1
        pinyin(394, 0) = "fèi 费(費) …"
        pinyin(394, 1) = "fèi 肺 …"
        group(394) = 104
        type(394) = 3

        file_name(395) = "z_gai3.wav"
        another_pinyin_count(395) = 0
        pinyin(395, 0) = "gǎi 改"
        group(395) = 105
        type(395) = 3

        file_name(396) = "z_kai1.wav"
        another_pinyin_count(396) = 0
        pinyin(396, 0) = "kāi 开(開)"
        group(396) = 105
        type(396) = 3

        file_name(397) = "z_kuai4.wav"
        another_pinyin_count(397) = 0
        pinyin(397, 0) = "kuài 快"
        group(397) = 105
        type(397) = 3

        file_name(398) = "z_gan4.wav"
        another_pinyin_count(398) = 0
        ' 干 also leads entry 101 as gān. Here it carries a parenthesized form and its own
        ' recording, so a lookup by character alone can return both entries.
        pinyin(398, 0) = "gàn 干(幹)"
        group(398) = 106
        type(398) = 3

        file_name(399) = "z_gang1.wav"
        another_pinyin_count(399) = 0
        pinyin(399, 0) = "gāng 钢(鋼)"
        group(399) = 106
        type(399) = 3

        file_name(400) = "z_geng1.wav"
        another_pinyin_count(400) = 0
        pinyin(400, 0) = "gēng 耕"
        group(400) = 106
        type(400) = 3

        file_name(401) = "z_gao1.wav"
        another_pinyin_count(401) = 0
        pinyin(401, 0) = "gāo 高"
        group(401) = 107
        type(401) = 3

        file_name(402) = "z_gao4.wav"
        another_pinyin_count(402) = 0
        pinyin(402, 0) = "gào 告"
        group(402) = 107
        type(402) = 3

        file_name(403) = "z_kao3.wav"
        another_pinyin_count(403) = 0
        pinyin(403, 0) = "kǎo 考"
        group(403) = 107
        type(403) = 3

        file_name(404) = "z_ge1.wav"
        another_pinyin_count(404) = 1
        pinyin(404, 0) = "gē 歌 …"
        pinyin(404, 1) = "gē 割 …"
        group(404) = 108
        type(404) = 3

        file_name(405) = "z_ge2.wav"
        another_pinyin_count(405) = 2
        pinyin(405, 0) = "gé 阁(閣) …"
        pinyin(405, 1) = "gé 格 …"
        pinyin(405, 2) = "gé 革 …"
        group(405) = 108
        type(405) = 3

        file_name(406) = "z_ge4.wav"
        another_pinyin_count(406) = 1
        pinyin(406, 0) = "gè 个(個) …"
        pinyin(406, 1) = "gè 各 …"
        group(406) = 108
        type(406) = 3

        file_name(407) = "z_gei3.wav"
        another_pinyin_count(407) = 0
        pinyin(407, 0) = "gěi 给(給)"
        group(407) = 109
        type(407) = 3

        file_name(408) = "z_gui1.wav"
        another_pinyin_count(408) = 1
        pinyin(408, 0) = "guī 归(帰) …"
        pinyin(408, 1) = "guī 规(規) …"
        group(408) = 109
        type(408) = 3

        file_name(409) = "z_gui4.wav"
        another_pinyin_count(409) = 0
        pinyin(409, 0) = "guì 贵(貴)"
        group(409) = 109
        type(409) = 3

        file_name(410) = "z_gou4.wav"
        another_pinyin_count(410) = 0
        pinyin(410, 0) = "gòu 构(構)"
        group(410) = 110
        type(410) = 3

        file_name(411) = "z_gu3.wav"
        another_pinyin_count(411) = 3
        ' 谷 leads slot 0 with a parenthesized form and slot 2 without one, both under one gǔ
        ' recording.
        pinyin(411, 0) = "gǔ 谷(穀) …"
        pinyin(411, 1) = "gǔ 古 …"
        pinyin(411, 2) = "gǔ 谷 …"
        pinyin(411, 3) = "gǔ 骨 …"
        group(411) = 110
        type(411) = 3

        file_name(412) = "z_gu4.wav"
        another_pinyin_count(412) = 1
        pinyin(412, 0) = "gù 故 …"
        pinyin(412, 1) = "gù 固 …"
        group(412) = 110
        type(412) = 3

        file_name(413) = "z_guan1.wav"
        another_pinyin_count(413) = 2
        pinyin(413, 0) = "guān 关(関) …"
        pinyin(413, 1) = "guān 观(観) …"
        pinyin(413, 2) = "guān 官 …"
        group(413) = 111
        type(413) = 3

        file_name(414) = "z_guang1.wav"
        another_pinyin_count(414) = 0
        pinyin(414, 0) = "guāng 光"
        group(414) = 111
        type(414) = 3

        file_name(415) = "z_guan3.wav"
        another_pinyin_count(415) = 1
        pinyin(415, 0) = "guǎn 馆(館) …"
        pinyin(415, 1) = "guǎn 管 …"
        group(415) = 111
        type(415) = 3

        file_name(416) = "z_guang3.wav"
        another_pinyin_count(416) = 0
        pinyin(416, 0) = "guǎng 广(広)"
        group(416) = 112
        type(416) = 3

        file_name(417) = "z_guan4.wav"
        another_pinyin_count(417) = 0
        pinyin(417, 0) = "guàn 惯(慣)"
        group(417) = 112
        type(417) = 3

        file_name(418) = "z_kuang4.wav"
        another_pinyin_count(418) = 0
        pinyin(418, 0) = "kuàng 矿(鉱)"
        group(418) = 112
        type(418) = 3

        file_name(419) = "z_hai3.wav"
        another_pinyin_count(419) = 0
        pinyin(419, 0) = "hǎi 海"
        group(419) = 113
        type(419) = 3

        file_name(420) = "z_hai4.wav"
        another_pinyin_count(420) = 0
        pinyin(420, 0) = "hài 害"
        group(420) = 113
        type(420) = 3

        file_name(421) = "z_hei1.wav"
        another_pinyin_count(421) = 0
        pinyin(421, 0) = "hēi 黒"
        group(421) = 113
        type(421) = 3

        file_name(422) = "z_han2.wav"
        another_pinyin_count(422) = 0
        pinyin(422, 0) = "hán 寒"
        group(422) = 114
        type(422) = 3

        file_name(423) = "z_han4.wav"
        another_pinyin_count(423) = 0
        pinyin(423, 0) = "hàn 汉(漢)"
        group(423) = 114
        type(423) = 3

        file_name(424) = "z_hang2.wav"
        another_pinyin_count(424) = 1
        ' 行 is read háng here. It reappears at entry 549 as xíng, with a separate recording in
        ' group 156.
        pinyin(424, 0) = "háng 行 …"
        pinyin(424, 1) = "háng 航 …"
        group(424) = 114
        type(424) = 3

        file_name(425) = "z_hao3.wav"
        another_pinyin_count(425) = 0
        pinyin(425, 0) = "hǎo 好"
        group(425) = 115
        type(425) = 3

        file_name(426) = "z_hao4.wav"
        another_pinyin_count(426) = 0
        pinyin(426, 0) = "hào 号"
        group(426) = 115
        type(426) = 3

        file_name(427) = "z_hou4.wav"
        another_pinyin_count(427) = 3
        pinyin(427, 0) = "hòu 后(後) …"
        ' 后 leads slot 0 with a parenthesized form and slot 1 without one, inside the four
        ' readings of entry 427.
        pinyin(427, 1) = "hòu 后 …"
        pinyin(427, 2) = "hòu 厚 …"
        pinyin(427, 3) = "hòu 候 …"
        group(427) = 115
        type(427) = 3

        file_name(428) = "z_hu1.wav"
        another_pinyin_count(428) = 0
        pinyin(428, 0) = "hū 呼"
        group(428) = 116
        type(428) = 3

        file_name(429) = "z_hu2.wav"
        another_pinyin_count(429) = 0
        pinyin(429, 0) = "hú 湖"
        group(429) = 116
        type(429) = 3

        file_name(430) = "z_hu4.wav"
        another_pinyin_count(430) = 1
        pinyin(430, 0) = "hù 护(護) …"
        pinyin(430, 1) = "hù 戸 …"
        group(430) = 116
        type(430) = 3

        file_name(431) = "z_hui1.wav"
        another_pinyin_count(431) = 1
        pinyin(431, 0) = "huī 灰 …"
        pinyin(431, 1) = "huī 挥(揮) …"
        group(431) = 117
        type(431) = 3

        file_name(432) = "z_hui2.wav"
        another_pinyin_count(432) = 0
        pinyin(432, 0) = "huí 回"
        group(432) = 117
        type(432) = 3

        file_name(433) = "z_hui4.wav"
        another_pinyin_count(433) = 1
        pinyin(433, 0) = "huì 会 …"
        pinyin(433, 1) = "huì 绘(絵) …"
        group(433) = 117
        type(433) = 3

        file_name(434) = "z_huo2.wav"
        another_pinyin_count(434) = 0
        pinyin(434, 0) = "huó 活"
        group(434) = 118
        type(434) = 3

        file_name(435) = "z_huo3.wav"
        another_pinyin_count(435) = 0
        pinyin(435, 0) = "huǒ 火"
        group(435) = 118
        type(435) = 3

        file_name(436) = "z_huo4.wav"
        another_pinyin_count(436) = 0
        pinyin(436, 0) = "huò 货(貨)"
        group(436) = 118
        type(436) = 3

        file_name(437) = "z_jia1.wav"
        another_pinyin_count(437) = 1
        pinyin(437, 0) = "jiā 家 …"
        pinyin(437, 1) = "jiā 加 …"
        group(437) = 119
        type(437) = 3

        file_name(438) = "z_jia3.wav"
        another_pinyin_count(438) = 0
        pinyin(438, 0) = "jiǎ 假(仮)"
        group(438) = 119
        type(438) = 3

        file_name(439) = "z_jia4.wav"
        another_pinyin_count(439) = 0
        pinyin(439, 0) = "jià 价(価)"
        group(439) = 119
        type(439) = 3

        file_name(440) = "z_jian3.wav"
        another_pinyin_count(440) = 2
        pinyin(440, 0) = "jiǎn 检(検) …"
        pinyin(440, 1) = "jiǎn 减(減) …"
        pinyin(440, 2) = "jiǎn 简(簡) …"
        group(440) = 120
        type(440) = 3

        file_name(441) = "z_jiang3.wav"
        another_pinyin_count(441) = 0
        pinyin(441, 0) = "jiǎng 讲(講)"
        group(441) = 120
        type(441) = 3

        file_name(442) = "z_juan3.wav"
        another_pinyin_count(442) = 0
        pinyin(442, 0) = "juǎn 卷(巻)"
        group(442) = 120
        type(442) = 3

        ' Group 121 opens at entry 443, since (443 - 329) \ 3 + 83 = 38 + 83 = 121. Its counts 2,
        ' 1 and 5 give 3 + 2 + 6 = 11 readings.
        file_name(443) = "z_jing1.wav"
        another_pinyin_count(443) = 2
        pinyin(443, 0) = "jīng 经(経) …"
        pinyin(443, 1) = "jīng 京 …"
        pinyin(443, 2) = "jīng 精 …"
        group(443) = 121
        type(443) = 3

        file_name(444) = "z_jing3.wav"
        another_pinyin_count(444) = 1
        pinyin(444, 0) = "jǐng 警 …"
        pinyin(444, 1) = "jǐng 景 …"
        group(444) = 121
        type(444) = 3

        file_name(445) = "z_jing4.wav"
        another_pinyin_count(445) = 5
        pinyin(445, 0) = "jìng 镜(鏡) …"
        pinyin(445, 1) = "jìng 竞(競) …"
        pinyin(445, 2) = "jìng 径 …"
        pinyin(445, 3) = "jìng 境 …"
        pinyin(445, 4) = "jìng 敬 …"
        pinyin(445, 5) = "jìng 静 …"
        group(445) = 121
        type(445) = 3

        file_name(446) = "z_jiu1.wav"
        another_pinyin_count(446) = 0
        pinyin(446, 0) = "jiū 究"
        group(446) = 122
        type(446) = 3

        file_name(447) = "z_jiu3.wav"
        another_pinyin_count(447) = 2
        pinyin(447, 0) = "jiǔ 九 …"
        pinyin(447, 1) = "jiǔ 酒 …"
        pinyin(447, 2) = "jiǔ 久 …"
        group(447) = 122
        type(447) = 3

        file_name(448) = "z_jiu4.wav"
        another_pinyin_count(448) = 2
        pinyin(448, 0) = "jiù 旧 …"
        pinyin(448, 1) = "jiù 就 …"
        pinyin(448, 2) = "jiù 救 …"
        group(448) = 122
        type(448) = 3

        file_name(449) = "z_ju2.wav"
        another_pinyin_count(449) = 0
        pinyin(449, 0) = "jú 局"
        group(449) = 123
        type(449) = 3

        file_name(450) = "z_ju4.wav"
        another_pinyin_count(450) = 2
        pinyin(450, 0) = "jù 剧(劇) …"
        pinyin(450, 1) = "jù 具 …"
        pinyin(450, 2) = "jù 句 …"
        group(450) = 123
        type(450) = 3

        file_name(451) = "z_jue2.wav"
        another_pinyin_count(451) = 0
        pinyin(451, 0) = "jué 决(決)"
        group(451) = 123
        type(451) = 3

        file_name(452) = "z_kan4.wav"
        another_pinyin_count(452) = 0
        pinyin(452, 0) = "kàn 看"
        group(452) = 124
        type(452) = 3


        ' kān is listed after kàn, so index(124, 1) = 452 is kan4 and index(124, 2) = 453 is kan1.
        ' The k order follows the written order, not the tone.
        file_name(453) = "z_kan1.wav"
        another_pinyin_count(453) = 0
        pinyin(453, 0) = "kān 刊"
        group(453) = 124
        type(453) = 3

        file_name(454) = "z_kang1.wav"
        another_pinyin_count(454) = 0
        pinyin(454, 0) = "kāng 康"
        group(454) = 124
        type(454) = 3

        file_name(455) = "z_ke1.wav"
        another_pinyin_count(455) = 0
        pinyin(455, 0) = "kē 科"
        group(455) = 125
        type(455) = 3

        file_name(456) = "z_ke3.wav"
        another_pinyin_count(456) = 0
        pinyin(456, 0) = "kě 可"
        group(456) = 125
        type(456) = 3

        file_name(457) = "z_ke4.wav"
        another_pinyin_count(457) = 2
        pinyin(457, 0) = "kè 课(課) …"
        pinyin(457, 1) = "kè 客 …"
        pinyin(457, 2) = "kè 刻 …"
        group(457) = 125
        type(457) = 3

        file_name(458) = "z_kou3.wav"
        another_pinyin_count(458) = 0
        pinyin(458, 0) = "kǒu 口"
        group(458) = 126
        type(458) = 3

        file_name(459) = "z_ku3.wav"
        another_pinyin_count(459) = 0
        pinyin(459, 0) = "kǔ 苦"
        group(459) = 126
        type(459) = 3

        file_name(460) = "z_ku4.wav"
        another_pinyin_count(460) = 0
        pinyin(460, 0) = "kù 库(庫)"
        group(460) = 126
        type(460) = 3

        ' Group 127 joins leng3 with ren2 and ren4. The group number is written directly rather
        ' than derived from the spelling.
        file_name(461) = "z_leng3.wav"
        another_pinyin_count(461) = 0
        pinyin(461, 0) = "lěng 冷"
        group(461) = 127
        type(461) = 3

        file_name(462) = "z_ren2.wav"
        another_pinyin_count(462) = 1
        pinyin(462, 0) = "rén 人 …"
        pinyin(462, 1) = "rén 仁 …"
        group(462) = 127
        type(462) = 3

        file_name(463) = "z_ren4.wav"
        another_pinyin_count(463) = 1
        pinyin(463, 0) = "rèn 认(認) …"
        pinyin(463, 1) = "rèn 任 …"
        group(463) = 127
        type(463) = 3

        file_name(464) = "z_li3.wav"
        another_pinyin_count(464) = 3
        ' 里 leads slots 0 and 1, once with a parenthesized form and once without, under one lǐ
        ' recording.
        pinyin(464, 0) = "lǐ 里(裏) …"
        pinyin(464, 1) = "lǐ 里 …"
        pinyin(464, 2) = "lǐ 理 …"
        pinyin(464, 3) = "lǐ 礼 …"
        group(464) = 128
        type(464) = 3

        file_name(465) = "z_li4.wav"
        another_pinyin_count(465) = 4
        pinyin(465, 0) = "lì 历(歴) …"
        pinyin(465, 1) = "lì 立 …"
        pinyin(465, 2) = "lì 力 …"
        pinyin(465, 3) = "lì 利 …"
        pinyin(465, 4) = "lì 例 …"
        group(465) = 128
        type(465) = 3

        file_name(466) = "z_ri4.wav"
        another_pinyin_count(466) = 0
        pinyin(466, 0) = "rì 日"
        group(466) = 128
        type(466) = 3

        file_name(467) = "z_liang2.wav"
        another_pinyin_count(467) = 0
        pinyin(467, 0) = "liáng 良"
        group(467) = 129
        type(467) = 3

        file_name(468) = "z_liang3.wav"
        another_pinyin_count(468) = 0
        pinyin(468, 0) = "liǎng 两(両)"
        group(468) = 129
        type(468) = 3

        file_name(469) = "z_liang4.wav"
        another_pinyin_count(469) = 0
        pinyin(469, 0) = "liàng 量"
        group(469) = 129
        type(469) = 3

        file_name(470) = "z_lin2.wav"
        another_pinyin_count(470) = 1
        pinyin(470, 0) = "lín 临(臨) …"
        pinyin(470, 1) = "lín 林 …"
        group(470) = 130
        type(470) = 3

        file_name(471) = "z_ling3.wav"
        another_pinyin_count(471) = 0
        pinyin(471, 0) = "lǐng 领(領)"
        group(471) = 130
        type(471) = 3

        file_name(472) = "z_ling4.wav"
        another_pinyin_count(472) = 0
        pinyin(472, 0) = "lìng 令"
        group(472) = 130
        type(472) = 3

        file_name(473) = "z_lu4.wav"
        another_pinyin_count(473) = 2
        pinyin(473, 0) = "lù 陆(陸) …"
        pinyin(473, 1) = "lù 录(録) …"
        pinyin(473, 2) = "lù 路 …"
        group(473) = 131
        type(473) = 3

        ' z_lv3.wav here and z_lv4.wav below use v for the ü shown in lǚ and lǜ.
        file_name(474) = "z_lv3.wav"
        another_pinyin_count(474) = 0
        pinyin(474, 0) = "lǚ 旅"
        group(474) = 131
        type(474) = 3

        file_name(475) = "z_lv4.wav"
        another_pinyin_count(475) = 1
        pinyin(475, 0) = "lǜ 律 …"
        pinyin(475, 1) = "lǜ 绿(緑) …"
        group(475) = 131
        type(475) = 3

        file_name(476) = "z_ma3.wav"
        another_pinyin_count(476) = 0
        pinyin(476, 0) = "mǎ 马(馬)"
        group(476) = 132
        type(476) = 3

        file_name(477) = "z_mu3.wav"
        another_pinyin_count(477) = 0
        pinyin(477, 0) = "mǔ 母"
        group(477) = 132
        type(477) = 3

        file_name(478) = "z_mu4.wav"
        ' Six readings at slots 0 to 5. Group 132 then has counts 0, 0 and 5, for 1 + 1 + 6 = 8
        ' readings.
        another_pinyin_count(478) = 5
        pinyin(478, 0) = "mù 木 …"
        pinyin(478, 1) = "mù 目 …"
        pinyin(478, 2) = "mù 墓 …"
        pinyin(478, 3) = "mù 暮 …"
        pinyin(478, 4) = "mù 幕 …"
        pinyin(478, 5) = "mù 牧 …"
        group(478) = 132
        type(478) = 3

        file_name(479) = "z_mai3.wav"
        another_pinyin_count(479) = 0
        pinyin(479, 0) = "mǎi 买(買)"
        group(479) = 133
        type(479) = 3

        file_name(480) = "z_mai4.wav"
        another_pinyin_count(480) = 2
        pinyin(480, 0) = "mài 卖(売) …"
        pinyin(480, 1) = "mài 麦 …"
        pinyin(480, 2) = "mài 脉(脈) …"
        group(480) = 133
        type(480) = 3

        file_name(481) = "z_man3.wav"
        another_pinyin_count(481) = 0
        pinyin(481, 0) = "mǎn 满(満)"
        group(481) = 133
        type(481) = 3

        file_name(482) = "z_mei2.wav"
        another_pinyin_count(482) = 1
        pinyin(482, 0) = "méi 枚 …"
        pinyin(482, 1) = "méi 梅 …"
        group(482) = 134
        type(482) = 3

        file_name(483) = "z_mei3.wav"
        another_pinyin_count(483) = 1
        pinyin(483, 0) = "měi 每(毎) …"
        pinyin(483, 1) = "měi 美 …"
        group(483) = 134
        type(483) = 3

        file_name(484) = "z_mei4.wav"
        another_pinyin_count(484) = 0
        pinyin(484, 0) = "mèi 妹"
        group(484) = 134
        type(484) = 3

        file_name(485) = "z_men2.wav"
        another_pinyin_count(485) = 0
        pinyin(485, 0) = "mén 门(門)"
        group(485) = 135
        type(485) = 3

        file_name(486) = "z_meng2.wav"
        another_pinyin_count(486) = 0
        pinyin(486, 0) = "méng 盟"
        group(486) = 135
        type(486) = 3

        file_name(487) = "z_meng4.wav"
        another_pinyin_count(487) = 0
        pinyin(487, 0) = "mèng 梦(夢)"
        group(487) = 135
        type(487) = 3

        file_name(488) = "z_mi2.wav"
        another_pinyin_count(488) = 0
        pinyin(488, 0) = "mí 迷"
        group(488) = 136
        type(488) = 3

        file_name(489) = "z_mi3.wav"
        another_pinyin_count(489) = 0
        pinyin(489, 0) = "mǐ 米"
        group(489) = 136
        type(489) = 3

        file_name(490) = "z_mi4.wav"
        another_pinyin_count(490) = 1
        pinyin(490, 0) = "mì 秘 …"
        pinyin(490, 1) = "mì 密 …"
        group(490) = 136
        type(490) = 3

        file_name(491) = "z_nao3.wav"
        another_pinyin_count(491) = 0
        pinyin(491, 0) = "nǎo 脑(脳)"
        group(491) = 137
        type(491) = 3

        file_name(492) = "z_niao3.wav"
        another_pinyin_count(492) = 0
        pinyin(492, 0) = "niǎo 鸟(鳥)"
        group(492) = 137
        type(492) = 3

        file_name(493) = "z_niu2.wav"
        another_pinyin_count(493) = 0
        pinyin(493, 0) = "niú 牛"
        group(493) = 137
        type(493) = 3

        file_name(494) = "z_nei4.wav"
        another_pinyin_count(494) = 0
        pinyin(494, 0) = "nèi 内"
        group(494) = 138
        type(494) = 3

        file_name(495) = "z_neng2.wav"
        another_pinyin_count(495) = 0
        pinyin(495, 0) = "néng 能"
        group(495) = 138
        type(495) = 3

        file_name(496) = "z_ni4.wav"
        another_pinyin_count(496) = 0
        pinyin(496, 0) = "nì 逆"
        group(496) = 138
        type(496) = 3

        file_name(497) = "z_pin2.wav"
        another_pinyin_count(497) = 0
        pinyin(497, 0) = "pín 贫(貧)"
        group(497) = 139
        type(497) = 3

        file_name(498) = "z_pin3.wav"
        another_pinyin_count(498) = 0
        pinyin(498, 0) = "pǐn 品"
        group(498) = 139
        type(498) = 3

        file_name(499) = "z_ping2.wav"
        another_pinyin_count(499) = 1
        pinyin(499, 0) = "píng 评(評) …"
        pinyin(499, 1) = "píng 平 …"
        group(499) = 139
        type(499) = 3

        ' Group 140 opens here, since (500 - 329) \ 3 + 83 = 57 + 83 = 140.
        file_name(500) = "z_qiang2.wav"
        another_pinyin_count(500) = 0
        pinyin(500, 0) = "qiáng 強"
        group(500) = 140
        type(500) = 3

        file_name(501) = "z_qiao2.wav"
        another_pinyin_count(501) = 0
        pinyin(501, 0) = "qiáo 桥(橋)"
        group(501) = 140
        type(501) = 3

        file_name(502) = "z_qie4.wav"
        another_pinyin_count(502) = 0
        pinyin(502, 0) = "qiè 切"
        group(502) = 140
        type(502) = 3

        file_name(503) = "z_qiu1.wav"
        another_pinyin_count(503) = 0
        pinyin(503, 0) = "qiū 秋"
        group(503) = 141
        type(503) = 3

        file_name(504) = "z_qiu2.wav"
        another_pinyin_count(504) = 1
        pinyin(504, 0) = "qiú 球 …"
        pinyin(504, 1) = "qiú 求 …"
        group(504) = 141
        type(504) = 3

        file_name(505) = "z_que4.wav"
        another_pinyin_count(505) = 0
        pinyin(505, 0) = "què 确(確)"
        group(505) = 141
        type(505) = 3

        file_name(506) = "z_quan2.wav"
        another_pinyin_count(506) = 3
        pinyin(506, 0) = "quán 权(権) …"
        pinyin(506, 1) = "quán 全 …"
        pinyin(506, 2) = "quán 泉 …"
        pinyin(506, 3) = "quán 拳 …"
        group(506) = 142
        type(506) = 3

        file_name(507) = "z_quan3.wav"
        another_pinyin_count(507) = 0
        pinyin(507, 0) = "quǎn 犬"
        group(507) = 142
        type(507) = 3

        file_name(508) = "z_quan4.wav"
        another_pinyin_count(508) = 0
        pinyin(508, 0) = "quàn 券"
        group(508) = 142
        type(508) = 3

        file_name(509) = "z_rong2.wav"
        another_pinyin_count(509) = 1
        pinyin(509, 0) = "róng 荣(栄) …"
        pinyin(509, 1) = "róng 容 …"
        group(509) = 143
        type(509) = 3

        ' zhōng sits in group 143 with róng, and only this number decides that grouping.
        file_name(510) = "z_zhong1.wav"
        another_pinyin_count(510) = 2
        pinyin(510, 0) = "zhōng 终(終) …"
        pinyin(510, 1) = "zhōng 中 …"
        pinyin(510, 2) = "zhōng 忠 …"
        group(510) = 143
        type(510) = 3

        file_name(511) = "z_zhong4.wav"
        another_pinyin_count(511) = 3
        pinyin(511, 0) = "zhòng 种(種) …"
        pinyin(511, 1) = "zhòng 重 …"
        pinyin(511, 2) = "zhòng 仲 …"
        pinyin(511, 3) = "zhòng 众(衆) …"
        group(511) = 143
        type(511) = 3

        file_name(512) = "z_se4.wav"
        another_pinyin_count(512) = 0
        pinyin(512, 0) = "sè 色"
        group(512) = 144
        type(512) = 3

        file_name(513) = "z_suo1.wav"
        another_pinyin_count(513) = 0
        pinyin(513, 0) = "suō 缩(縮)"
        group(513) = 144
        type(513) = 3

        file_name(514) = "z_suo3.wav"
        another_pinyin_count(514) = 0
        pinyin(514, 0) = "suǒ 所"
        group(514) = 144
        type(514) = 3

        file_name(515) = "z_shang1.wav"
        another_pinyin_count(515) = 1
        pinyin(515, 0) = "shāng 伤(傷) …"
        pinyin(515, 1) = "shāng 商 …"
        group(515) = 145
        type(515) = 3

        file_name(516) = "z_shang3.wav"
        another_pinyin_count(516) = 0
        pinyin(516, 0) = "shǎng 赏(賞)"
        group(516) = 145
        type(516) = 3

        file_name(517) = "z_shang4.wav"
        another_pinyin_count(517) = 0
        pinyin(517, 0) = "shàng 上"
        group(517) = 145
        type(517) = 3

        file_name(518) = "z_sheng1.wav"
        another_pinyin_count(518) = 1
        pinyin(518, 0) = "shēng 生 …"
        pinyin(518, 1) = "shēng 声 …"
        group(518) = 146
        type(518) = 3

        file_name(519) = "z_sheng3.wav"
        another_pinyin_count(519) = 0
        pinyin(519, 0) = "shěng 省"
        group(519) = 146
        type(519) = 3

        file_name(520) = "z_sheng4.wav"
        another_pinyin_count(520) = 2
        pinyin(520, 0) = "shèng 胜(勝) …"
        pinyin(520, 1) = "shèng 圣(聖) …"
        pinyin(520, 2) = "shèng 盛 …"
        group(520) = 146
        type(520) = 3

        file_name(521) = "z_shou1.wav"
        another_pinyin_count(521) = 0
        pinyin(521, 0) = "shōu 收(収)"
        group(521) = 147
        type(521) = 3

        file_name(522) = "z_shou3.wav"
        another_pinyin_count(522) = 2
        pinyin(522, 0) = "shǒu 手 …"
        pinyin(522, 1) = "shǒu 首 …"
        pinyin(522, 2) = "shǒu 守 …"
        group(522) = 147
        type(522) = 3

        file_name(523) = "z_shou4.wav"
        another_pinyin_count(523) = 1
        pinyin(523, 0) = "shòu 受 …"
        pinyin(523, 1) = "shòu 授 …"
        group(523) = 147
        type(523) = 3

        file_name(524) = "z_song1.wav"
        another_pinyin_count(524) = 0
        pinyin(524, 0) = "sōng 松"
        group(524) = 148
        type(524) = 3

        file_name(525) = "z_song4.wav"
        another_pinyin_count(525) = 0
        pinyin(525, 0) = "sòng 送"
        group(525) = 148
        type(525) = 3

        file_name(526) = "z_xiong1.wav"
        another_pinyin_count(526) = 1
        pinyin(526, 0) = "xiōng 兄 …"
        pinyin(526, 1) = "xiōng 胸 …"
        group(526) = 148
        type(526) = 3

        file_name(527) = "z_tiao2.wav"
        another_pinyin_count(527) = 1
        pinyin(527, 0) = "tiáo 调(調) …"
        pinyin(527, 1) = "tiáo 条 …"
        group(527) = 149
        type(527) = 3

        file_name(528) = "z_tie3.wav"
        another_pinyin_count(528) = 0
        pinyin(528, 0) = "tiě 铁(鉄)"
        group(528) = 149
        type(528) = 3

        ' z_ce4.wav closes group 149 after tiao2 and tie3, and its four readings sit at slots 0 to
        ' 3.
        file_name(529) = "z_ce4.wav"
        another_pinyin_count(529) = 3
        pinyin(529, 0) = "cè 测(測) …"
        pinyin(529, 1) = "cè 侧(側) …"
        pinyin(529, 2) = "cè 策 …"
        pinyin(529, 3) = "cè 册(冊) …"
        group(529) = 149
        type(529) = 3

        file_name(530) = "z_wan2.wav"
        another_pinyin_count(530) = 1
        pinyin(530, 0) = "wán 丸 …"
        pinyin(530, 1) = "wán 完 …"
        group(530) = 150
        type(530) = 3

        file_name(531) = "z_wan3.wav"
        another_pinyin_count(531) = 0
        pinyin(531, 0) = "wǎn 晩"
        group(531) = 150
        type(531) = 3

        file_name(532) = "z_wang3.wav"
        another_pinyin_count(532) = 0
        pinyin(532, 0) = "wǎng 往"
        group(532) = 150
        type(532) = 3

        file_name(533) = "z_wan4.wav"
        another_pinyin_count(533) = 0
        pinyin(533, 0) = "wàn 万"
        group(533) = 151
        type(533) = 3

        file_name(534) = "z_wang2.wav"
        another_pinyin_count(534) = 1
        pinyin(534, 0) = "wáng 王 …"
        pinyin(534, 1) = "wáng 亡 …"
        group(534) = 151
        type(534) = 3

        file_name(535) = "z_wang4.wav"
        another_pinyin_count(535) = 1
        pinyin(535, 0) = "wàng 忘 …"
        pinyin(535, 1) = "wàng 望 …"
        group(535) = 151
        type(535) = 3

        file_name(536) = "z_wen1.wav"
        another_pinyin_count(536) = 0
        pinyin(536, 0) = "wēn 温"
        group(536) = 152
        type(536) = 3

        file_name(537) = "z_wen2.wav"
        another_pinyin_count(537) = 1
        pinyin(537, 0) = "wén 闻(聞) …"
        pinyin(537, 1) = "wén 文 …"
        group(537) = 152
        type(537) = 3

        file_name(538) = "z_wen4.wav"
        another_pinyin_count(538) = 0
        pinyin(538, 0) = "wèn 问(問)"
        group(538) = 152
        type(538) = 3

        file_name(539) = "z_xiang1.wav"
        another_pinyin_count(539) = 0
        pinyin(539, 0) = "xiāng 箱"
        group(539) = 153
        type(539) = 3

        file_name(540) = "z_xiang3.wav"
        another_pinyin_count(540) = 0
        pinyin(540, 0) = "xiǎng 想"
        group(540) = 153
        type(540) = 3

        file_name(541) = "z_xiang4.wav"
        another_pinyin_count(541) = 3
        pinyin(541, 0) = "xiàng 向 …"
        pinyin(541, 1) = "xiàng 相 …"
        pinyin(541, 2) = "xiàng 像 …"
        pinyin(541, 3) = "xiàng 象 …"
        group(541) = 153
        type(541) = 3

        file_name(542) = "z_xie2.wav"
        another_pinyin_count(542) = 0
        pinyin(542, 0) = "xié 协(協)"
        group(542) = 154
        type(542) = 3

        file_name(543) = "z_xie3.wav"
        another_pinyin_count(543) = 0
        pinyin(543, 0) = "xiě 写"
        group(543) = 154
        type(543) = 3

        file_name(544) = "z_xie4.wav"
        another_pinyin_count(544) = 0
        pinyin(544, 0) = "xiè 谢(謝)"
        group(544) = 154
        type(544) = 3

        file_name(545) = "z_xin1.wav"
        another_pinyin_count(545) = 1
        pinyin(545, 0) = "xīn 心 …"
        pinyin(545, 1) = "xīn 新 …"
        group(545) = 155
        type(545) = 3

        file_name(546) = "z_xin4.wav"
        another_pinyin_count(546) = 0
        pinyin(546, 0) = "xìn 信"
        group(546) = 155
        type(546) = 3

        file_name(547) = "z_xun4.wav"
        another_pinyin_count(547) = 0
        pinyin(547, 0) = "xùn 训(訓)"
        group(547) = 155
        type(547) = 3

        file_name(548) = "z_xing1.wav"
        another_pinyin_count(548) = 1
        pinyin(548, 0) = "xīng 兴(興) …"
        pinyin(548, 1) = "xīng 星 …"
        group(548) = 156
        type(548) = 3

        file_name(549) = "z_xing2.wav"
        another_pinyin_count(549) = 2
        pinyin(549, 0) = "xíng 形 …"
        pinyin(549, 1) = "xíng 型 …"
        ' 行 is read xíng here. The same character led entry 424 as háng, so it is stored under two
        ' entries with two recordings.
        pinyin(549, 2) = "xíng 行 …"
        group(549) = 156
        type(549) = 3

        file_name(550) = "z_xing4.wav"
        another_pinyin_count(550) = 1
        pinyin(550, 0) = "xìng 性 …"
        pinyin(550, 1) = "xìng 幸 …"
        group(550) = 156
        type(550) = 3

        file_name(551) = "z_xiu1.wav"
        another_pinyin_count(551) = 1
        pinyin(551, 0) = "xiū 休 …"
        pinyin(551, 1) = "xiū 修 …"
        group(551) = 157
        type(551) = 3

        file_name(552) = "z_xu4.wav"
        another_pinyin_count(552) = 1
        pinyin(552, 0) = "xù 续(続) …"
        pinyin(552, 1) = "xù 序 …"
        group(552) = 157
        type(552) = 3

        file_name(553) = "z_xu3.wav"
        another_pinyin_count(553) = 0
        pinyin(553, 0) = "xǔ 许(許)"
        group(553) = 157
        type(553) = 3

        file_name(554) = "z_yang1.wav"
        another_pinyin_count(554) = 0
        pinyin(554, 0) = "yāng 央"
        group(554) = 158
        type(554) = 3

        file_name(555) = "z_yang2.wav"
        another_pinyin_count(555) = 2
        pinyin(555, 0) = "yáng 阳(陽) …"
        pinyin(555, 1) = "yáng 羊 …"
        pinyin(555, 2) = "yáng 洋 …"
        group(555) = 158
        type(555) = 3

        file_name(556) = "z_yang4.wav"
        another_pinyin_count(556) = 0
        pinyin(556, 0) = "yàng 样(様)"
        group(556) = 158
        type(556) = 3

        file_name(557) = "z_yao4.wav"
        another_pinyin_count(557) = 1
        pinyin(557, 0) = "yào 药(薬) …"
        pinyin(557, 1) = "yào 要 …"
        group(557) = 159
        type(557) = 3

        file_name(558) = "z_yong3.wav"
        another_pinyin_count(558) = 2
        pinyin(558, 0) = "yǒng 泳 …"
        pinyin(558, 1) = "yǒng 永 …"
        pinyin(558, 2) = "yǒng 勇 …"
        group(558) = 159
        type(558) = 3

        file_name(559) = "z_yong4.wav"
        another_pinyin_count(559) = 0
        pinyin(559, 0) = "yòng 用"
        group(559) = 159
        type(559) = 3

        file_name(560) = "z_ying1.wav"
        another_pinyin_count(560) = 1
        pinyin(560, 0) = "yīng 樱(桜) …"
        pinyin(560, 1) = "yīng 英 …"
        group(560) = 160
        type(560) = 3

        file_name(561) = "z_ying2.wav"
        another_pinyin_count(561) = 0
        pinyin(561, 0) = "yíng 营(営)"
        group(561) = 160
        type(561) = 3

        file_name(562) = "z_ying4.wav"
        another_pinyin_count(562) = 1
        pinyin(562, 0) = "yìng 应(応) …"
        pinyin(562, 1) = "yìng 映 …"
        group(562) = 160
        type(562) = 3

        ' Group 161 holds yu2, yu3 and yu4 with counts 3, 3 and 5, so 4 + 4 + 6 = 14 readings
        ' across three recordings.
        file_name(563) = "z_yu2.wav"
        another_pinyin_count(563) = 3
        pinyin(563, 0) = "yú 鱼(魚) …"
        pinyin(563, 1) = "yú 渔(漁) …"
        pinyin(563, 2) = "yú 予 …"
        pinyin(563, 3) = "yú 余 …"
        group(563) = 161
        type(563) = 3

        file_name(564) = "z_yu3.wav"
        another_pinyin_count(564) = 3
        pinyin(564, 0) = "yǔ 语(語) …"
        pinyin(564, 1) = "yǔ 雨 …"
        pinyin(564, 2) = "yǔ 羽 …"
        pinyin(564, 3) = "yǔ 宇 …"
        group(564) = 161
        type(564) = 3

        file_name(565) = "z_yu4.wav"
        another_pinyin_count(565) = 5
        pinyin(565, 0) = "yù 预(預) …"
        pinyin(565, 1) = "yù 玉 …"
        pinyin(565, 2) = "yù 育 …"
        pinyin(565, 3) = "yù 域 …"
        pinyin(565, 4) = "yù 欲 …"
        pinyin(565, 5) = "yù 浴 …"
        group(565) = 161
        type(565) = 3

        file_name(566) = "z_yuan2.wav"
        another_pinyin_count(566) = 5
        ' Six readings at slots 0 to 5. Group 162 holds yuan2, yuan3 and yuan4.
        pinyin(566, 0) = "yuán 圆(円) …"
        pinyin(566, 1) = "yuán 园(園) …"
        pinyin(566, 2) = "yuán 员(員) …"
        pinyin(566, 3) = "yuán 元 …"
        pinyin(566, 4) = "yuán 原 …"
        pinyin(566, 5) = "yuán 源 …"
        group(566) = 162
        type(566) = 3

        file_name(567) = "z_yuan3.wav"
        another_pinyin_count(567) = 0
        pinyin(567, 0) = "yuǎn 远(遠)"
        group(567) = 162
        type(567) = 3

        file_name(568) = "z_yuan4.wav"
        another_pinyin_count(568) = 1
        pinyin(568, 0) = "yuàn 愿(願) …"
        pinyin(568, 1) = "yuàn 院 …"
        group(568) = 162
        type(568) = 3

        file_name(569) = "z_zan4.wav"
        another_pinyin_count(569) = 0
        pinyin(569, 0) = "zàn 赞(賛)"
        group(569) = 163
        type(569) = 3

        file_name(570) = "z_zang1.wav"
        another_pinyin_count(570) = 0
        pinyin(570, 0) = "zāng 脏(臓)"
        group(570) = 163
        type(570) = 3

        file_name(571) = "z_zeng1.wav"
        another_pinyin_count(571) = 0
        pinyin(571, 0) = "zēng 增(増)"
        group(571) = 163
        type(571) = 3

        file_name(572) = "z_zhai2.wav"
        another_pinyin_count(572) = 0
        pinyin(572, 0) = "zhái 宅"
        group(572) = 164
        type(572) = 3

        file_name(573) = "z_zhui1.wav"
        another_pinyin_count(573) = 0
        pinyin(573, 0) = "zhuī 追"
        group(573) = 164
        type(573) = 3

        file_name(574) = "z_zhun3.wav"
        another_pinyin_count(574) = 0
        pinyin(574, 0) = "zhǔn 准(準)"
        group(574) = 164
        type(574) = 3

        file_name(575) = "z_zhe1.wav"
        another_pinyin_count(575) = 0
        pinyin(575, 0) = "zhē 遮"
        group(575) = 165
        type(575) = 3

        file_name(576) = "z_zhe2.wav"
        another_pinyin_count(576) = 0
        pinyin(576, 0) = "zhé 折"
        group(576) = 165
        type(576) = 3

        file_name(577) = "z_zhe3.wav"
        another_pinyin_count(577) = 0
        pinyin(577, 0) = "zhě 者"
        group(577) = 165
        type(577) = 3

        file_name(578) = "z_zhuan1.wav"
        another_pinyin_count(578) = 0
        pinyin(578, 0) = "zhuān 专(専)"
        group(578) = 166
        type(578) = 3

        file_name(579) = "z_zhuan4.wav"
        another_pinyin_count(579) = 0
        pinyin(579, 0) = "zhuàn 传(伝)"
        group(579) = 166
        type(579) = 3

        ' Entry 580 is the last one written. Its group, 166, is (580 - 329) \ 3 + 83 = 83 + 83,
        ' and index(166, 3) = 580 closes the lookup table.
        file_name(580) = "z_zhuang1.wav"
        another_pinyin_count(580) = 0
        pinyin(580, 0) = "zhuāng 装"
        group(580) = 166
        type(580) = 3


        ' The second pass fills index so that index(g, k) is the entry number of the k-th member
        ' of group g, the inverse of group(i). For groups 1 to 82 the value is 4 * (g - 1) + k, so
        ' index(1, 1) = 4 * 0 + 1 = 1 and index(1, 4) = 4.
        index(1, 1) = 1
        index(1, 2) = 2
        index(1, 3) = 3
        index(1, 4) = 4
        ' index(2, 1) = 4 * 1 + 1 = 5, the first of entries 5 to 8, which carry group 2.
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
        ' index(13, 1) = 4 * 12 + 1 = 49, pointing at z_da2.wav, whose group is 13.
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
        ' index(25, 4) = 4 * 24 + 4 = 100, the nine-reading fù entry. Reaching it through the
        ' index still leaves another_pinyin_count(100) as the only record that pinyin slots 0 to 8
        ' are filled.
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
        ' index(34, 1) = 4 * 33 + 1 = 133, the jiē entry with three readings.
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
        ' index(48, 1) = 4 * 47 + 1 = 189, and the next three rows continue to 192, mapping group
        ' 48 onto the qi entries.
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
        ' index(57, 4) = 4 * 56 + 4 = 228, the entry with fourteen readings.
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
        ' index(65, 1) = 257 through index(65, 4) = 260 map group 65 onto wei1 to wei4.
        index(65, 1) = 257
        index(65, 2) = 258
        index(65, 3) = 259
        index(65, 4) = 260
        index(66, 1) = 261
        index(66, 2) = 262
        index(66, 3) = 263
        index(66, 4) = 264
        index(67, 1) = 265
        index(67, 2) = 266
        index(67, 3) = 267
        index(67, 4) = 268
        index(68, 1) = 269
        index(68, 2) = 270
        index(68, 3) = 271
        index(68, 4) = 272
        index(69, 1) = 273
        index(69, 2) = 274
        index(69, 3) = 275
        index(69, 4) = 276
        index(70, 1) = 277
        index(70, 2) = 278
        index(70, 3) = 279
        index(70, 4) = 280
        index(71, 1) = 281
        index(71, 2) = 282
        index(71, 3) = 283
        ' index(71, 4) = 4 * 70 + 4 = 284, the entry with ten readings.
        index(71, 4) = 284
        index(72, 1) = 285
        index(72, 2) = 286
        index(72, 3) = 287
        index(72, 4) = 288
        index(73, 1) = 289
        index(73, 2) = 290
        index(73, 3) = 291
        index(73, 4) = 292
        index(74, 1) = 293
        index(74, 2) = 294
        index(74, 3) = 295
        index(74, 4) = 296
        index(75, 1) = 297
        index(75, 2) = 298
        index(75, 3) = 299
        index(75, 4) = 300
        index(76, 1) = 301
        index(76, 2) = 302
        index(76, 3) = 303
        index(76, 4) = 304
        index(77, 1) = 305
        index(77, 2) = 306
        index(77, 3) = 307
        index(77, 4) = 308
        index(78, 1) = 309
        index(78, 2) = 310
        index(78, 3) = 311
        index(78, 4) = 312
        index(79, 1) = 313
        index(79, 2) = 314
        index(79, 3) = 315
        index(79, 4) = 316
        index(80, 1) = 317
        index(80, 2) = 318
        index(80, 3) = 319
        index(80, 4) = 320
        index(81, 1) = 321
        index(81, 2) = 322
        index(81, 3) = 323
        index(81, 4) = 324
        index(82, 1) = 325
        index(82, 2) = 326
        index(82, 3) = 327
        ' index(82, 4) = 328 is the last four-slot row, and no later group gets a k = 4 value
        ' here.
        index(82, 4) = 328
        ' From group 83 on, each group has three slots and the value is 328 + 3 * (g - 83) + k. So
        ' index(83, 1) = 328 + 0 + 1 = 329, the first entry whose type is 3.
        index(83, 1) = 329
        index(83, 2) = 330
        index(83, 3) = 331
        ' index(84, 1) = 328 + 3 + 1 = 332, the bāo entry that starts group 84.
        index(84, 1) = 332
        index(84, 2) = 333
        index(84, 3) = 334
        index(85, 1) = 335
        index(85, 2) = 336
        index(85, 3) = 337
        index(86, 1) = 338
        index(86, 2) = 339
        index(86, 3) = 340
        index(87, 1) = 341
        index(87, 2) = 342
        index(87, 3) = 343
        index(88, 1) = 344
        index(88, 2) = 345
        index(88, 3) = 346
        index(89, 1) = 347
        index(89, 2) = 348
        index(89, 3) = 349
        index(90, 1) = 350
        index(90, 2) = 351
        index(90, 3) = 352
        index(91, 1) = 353
        index(91, 2) = 354
        index(91, 3) = 355
        index(92, 1) = 356
        index(92, 2) = 357
        index(92, 3) = 358
        index(93, 1) = 359
        index(93, 2) = 360
        index(93, 3) = 361
        index(94, 1) = 362
        index(94, 2) = 363
        index(94, 3) = 364
        index(95, 1) = 365
        index(95, 2) = 366
        index(95, 3) = 367
        index(96, 1) = 368
        index(96, 2) = 369
        index(96, 3) = 370
        index(97, 1) = 371
        index(97, 2) = 372
        index(97, 3) = 373
        index(98, 1) = 374
        index(98, 2) = 375
        index(98, 3) = 376
        index(99, 1) = 377
        index(99, 2) = 378
        index(99, 3) = 379
        ' index(100, 1) = 328 + 3 * 17 + 1 = 380, the duan3 entry whose group is 100.
        index(100, 1) = 380
        index(100, 2) = 381
        index(100, 3) = 382
        index(101, 1) = 383
        index(101, 2) = 384
        index(101, 3) = 385
        index(102, 1) = 386
        index(102, 2) = 387
        index(102, 3) = 388
        index(103, 1) = 389
        index(103, 2) = 390
        index(103, 3) = 391
        index(104, 1) = 392
        index(104, 2) = 393
        index(104, 3) = 394
        index(105, 1) = 395
        index(105, 2) = 396
        index(105, 3) = 397
        index(106, 1) = 398
        index(106, 2) = 399
        index(106, 3) = 400
        index(107, 1) = 401
        index(107, 2) = 402
        index(107, 3) = 403
        ' index(108, 1) = 328 + 3 * 25 + 1 = 404, the gē entry.
        index(108, 1) = 404
        index(108, 2) = 405
        index(108, 3) = 406
        index(109, 1) = 407
        index(109, 2) = 408
        index(109, 3) = 409
        index(110, 1) = 410
        index(110, 2) = 411
        index(110, 3) = 412
        index(111, 1) = 413
        index(111, 2) = 414
        index(111, 3) = 415
        index(112, 1) = 416
        index(112, 2) = 417
        index(112, 3) = 418
        index(113, 1) = 419
        index(113, 2) = 420
        index(113, 3) = 421
        index(114, 1) = 422
        index(114, 2) = 423
        index(114, 3) = 424
        index(115, 1) = 425
        index(115, 2) = 426
        index(115, 3) = 427
        index(116, 1) = 428
        index(116, 2) = 429
        index(116, 3) = 430
        index(117, 1) = 431
        index(117, 2) = 432
        index(117, 3) = 433
        index(118, 1) = 434
        index(118, 2) = 435
        index(118, 3) = 436
        index(119, 1) = 437
        index(119, 2) = 438
        index(119, 3) = 439
        index(120, 1) = 440
        index(120, 2) = 441
        index(120, 3) = 442
        index(121, 1) = 443
        index(121, 2) = 444
        index(121, 3) = 445
        index(122, 1) = 446
        index(122, 2) = 447
        index(122, 3) = 448
        index(123, 1) = 449
        index(123, 2) = 450
        index(123, 3) = 451
        ' index(124, 1) = 328 + 3 * 41 + 1 = 452 is kàn, and index(124, 2) = 453 is kān, following
        ' the written order of the entries.
        index(124, 1) = 452
        index(124, 2) = 453
        index(124, 3) = 454
        index(125, 1) = 455
        index(125, 2) = 456
        index(125, 3) = 457
        index(126, 1) = 458
        index(126, 2) = 459
        index(126, 3) = 460
        index(127, 1) = 461
        index(127, 2) = 462
        index(127, 3) = 463
        index(128, 1) = 464
        index(128, 2) = 465
        index(128, 3) = 466
        index(129, 1) = 467
        index(129, 2) = 468
        index(129, 3) = 469
        index(130, 1) = 470
        index(130, 2) = 471
        index(130, 3) = 472
        index(131, 1) = 473
        index(131, 2) = 474
        index(131, 3) = 475
        index(132, 1) = 476
        index(132, 2) = 477
        index(132, 3) = 478
        index(133, 1) = 479
        index(133, 2) = 480
        index(133, 3) = 481
        index(134, 1) = 482
        index(134, 2) = 483
        index(134, 3) = 484
        index(135, 1) = 485
        index(135, 2) = 486
        index(135, 3) = 487
        index(136, 1) = 488
        index(136, 2) = 489
        index(136, 3) = 490
        index(137, 1) = 491
        index(137, 2) = 492
        index(137, 3) = 493
        index(138, 1) = 494
        index(138, 2) = 495
        index(138, 3) = 496
        index(139, 1) = 497
        index(139, 2) = 498
        index(139, 3) = 499
        index(140, 1) = 500
        index(140, 2) = 501
        index(140, 3) = 502
        index(141, 1) = 503
        index(141, 2) = 504
        index(141, 3) = 505
        index(142, 1) = 506
        index(142, 2) = 507
        index(142, 3) = 508
        ' index(143, 1) = 328 + 3 * 60 + 1 = 509, the róng entry that starts group 143.
        index(143, 1) = 509
        index(143, 2) = 510
        index(143, 3) = 511
        ' index(144, 1) = 328 + 3 * 61 + 1 = 512.
        index(144, 1) = 512
        index(144, 2) = 513
        index(144, 3) = 514
        index(145, 1) = 515
        index(145, 2) = 516
        index(145, 3) = 517
        index(146, 1) = 518
        index(146, 2) = 519
        index(146, 3) = 520
        index(147, 1) = 521
        index(147, 2) = 522
        index(147, 3) = 523
        index(148, 1) = 524
        index(148, 2) = 525
        index(148, 3) = 526
        index(149, 1) = 527
        index(149, 2) = 528
        index(149, 3) = 529
        index(150, 1) = 530
        index(150, 2) = 531
        index(150, 3) = 532
        index(151, 1) = 533
        index(151, 2) = 534
        index(151, 3) = 535
        index(152, 1) = 536
        index(152, 2) = 537
        index(152, 3) = 538
        index(153, 1) = 539
        index(153, 2) = 540
        index(153, 3) = 541
        index(154, 1) = 542
        index(154, 2) = 543
        index(154, 3) = 544
        ' index(155, 1) = 328 + 3 * 72 + 1 = 545.
        index(155, 1) = 545
        index(155, 2) = 546
        index(155, 3) = 547
        index(156, 1) = 548
        index(156, 2) = 549
        index(156, 3) = 550
        index(157, 1) = 551
        index(157, 2) = 552
        index(157, 3) = 553
        index(158, 1) = 554
        index(158, 2) = 555
        index(158, 3) = 556
        index(159, 1) = 557
        index(159, 2) = 558
        index(159, 3) = 559
        index(160, 1) = 560
        index(160, 2) = 561
        index(160, 3) = 562
        index(161, 1) = 563
        index(161, 2) = 564
        index(161, 3) = 565
        index(162, 1) = 566
        index(162, 2) = 567
        index(162, 3) = 568
        index(163, 1) = 569
        index(163, 2) = 570
        index(163, 3) = 571
        index(164, 1) = 572
        index(164, 2) = 573
        index(164, 3) = 574
        index(165, 1) = 575
        index(165, 2) = 576
        index(165, 3) = 577
        ' Group 166 is the last group, and its three slots point at entries 578, 579 and 580. With
        ' it, every entry from 1 to 580 appears exactly once across the index table.
        index(166, 1) = 578
        index(166, 2) = 579
        ' index(166, 3) = 328 + 3 * 83 + 3 = 580. Adding, removing or moving an entry above shifts
        ' these numbers for every later group, so the index rows, the group values and the type
        ' values of the affected groups have to be renumbered together.
        index(166, 3) = 580

    End Sub

End Class
