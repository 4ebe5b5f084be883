' Loads the form's shared sound tables with one of two sets of Mandarin finals. set_sound_434
' fills 140 entries, which are 35 finals in four tones each. set_sound_P12 fills 33 untoned finals
' split into nine groups. Each entry n ties a .wav name in file_name(n) to display text in
' pinyin(n, 0), a group number in group(n) and a per-group count in type(n), and index(g, k) maps
' the k-th member of group g back to n. Both methods write the same arrays, so for every slot it
' writes, the method called last decides the contents. Neither method resizes file_name, pinyin,
' group, type or index, so those arrays must already reach entry 140, group 35 and column 4.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form
#Region "set_sound"
    ''' <summary>
    ''' Entries come in blocks of four consecutive numbers, tones 1 to 4 in order, so entry n
    ''' belongs to group (n + 3) \ 4 and is tone ((n - 1) Mod 4) + 1. For example, n = 59 gives
    ''' group (62 \ 4) = 15 and tone (58 Mod 4) + 1 = 3, which is "wan3.wav". Nothing computes this
    ''' layout; it is kept by hand, so inserting a final means renumbering every later entry and its
    ''' index row.
    ''' </summary>
    Sub set_sound_434()
        ' ReDim without Preserve builds a new array with upper bound 580 (581 elements, all
        ' default values) and throws away whatever counts an earlier set left behind. Both methods
        ' begin this way, so switching sets always starts these counts fresh.
        ReDim another_pinyin_count(580)
        '-------音---------
        '-a a ai an ao ang-
        '-e ei en eng er  -
        '-o ou            -
        '--------wa--------
        'wa wai wan wang
        '--------wo--------
        'wo wei wen weng 
        '--------wu--------
        'wu
        '-------ya---------
        'ya yao yan yang
        '-------ye---------
        'ye
        '-------yi---------
        'yi yin ying
        'yong
        'you
        '-------yu---------
        'yu yuan yue yun
        file_name(1) = "a1.wav" : pinyin(1, 0) = "ā" : group(1) = 1 : type(1) = 4
        ' Within a block, the digit in the file name, the tone mark in the text and the position
        ' in the block all agree: "a2.wav", "á" and entry 2 are the second member of group 1.
        file_name(2) = "a2.wav" : pinyin(2, 0) = "á" : group(2) = 1 : type(2) = 4
        file_name(3) = "a3.wav" : pinyin(3, 0) = "ǎ" : group(3) = 1 : type(3) = 4
        file_name(4) = "a4.wav" : pinyin(4, 0) = "à" : group(4) = 1 : type(4) = 4

        ' Group numbers rise by exactly one per block of four, so group(n) here always equals (n +
        ' 3) \ 4. The index table below depends on that match when it maps a group and tone back
        ' to n.
        file_name(5) = "ai1.wav" : pinyin(5, 0) = "āi" : group(5) = 2 : type(5) = 4
        file_name(6) = "ai2.wav" : pinyin(6, 0) = "ái" : group(6) = 2 : type(6) = 4
        file_name(7) = "ai3.wav" : pinyin(7, 0) = "ǎi" : group(7) = 2 : type(7) = 4
        file_name(8) = "ai4.wav" : pinyin(8, 0) = "ài" : group(8) = 2 : type(8) = 4

        file_name(9) = "an1.wav" : pinyin(9, 0) = "ān" : group(9) = 3 : type(9) = 4
        file_name(10) = "an2.wav" : pinyin(10, 0) = "án" : group(10) = 3 : type(10) = 4
        file_name(11) = "an3.wav" : pinyin(11, 0) = "ǎn" : group(11) = 3 : type(11) = 4
        file_name(12) = "an4.wav" : pinyin(12, 0) = "àn" : group(12) = 3 : type(12) = 4

        file_name(13) = "ang1.wav" : pinyin(13, 0) = "āng" : group(13) = 4 : type(13) = 4
        file_name(14) = "ang2.wav" : pinyin(14, 0) = "áng" : group(14) = 4 : type(14) = 4
        file_name(15) = "ang3.wav" : pinyin(15, 0) = "ǎng" : group(15) = 4 : type(15) = 4
        file_name(16) = "ang4.wav" : pinyin(16, 0) = "àng" : group(16) = 4 : type(16) = 4

        file_name(17) = "ao1.wav" : pinyin(17, 0) = "āo" : group(17) = 5 : type(17) = 4
        file_name(18) = "ao2.wav" : pinyin(18, 0) = "áo" : group(18) = 5 : type(18) = 4
        file_name(19) = "ao3.wav" : pinyin(19, 0) = "ǎo" : group(19) = 5 : type(19) = 4
        file_name(20) = "ao4.wav" : pinyin(20, 0) = "ào" : group(20) = 5 : type(20) = 4

        file_name(21) = "e1.wav" : pinyin(21, 0) = "ē" : group(21) = 6 : type(21) = 4
        file_name(22) = "e2.wav" : pinyin(22, 0) = "é" : group(22) = 6 : type(22) = 4
        file_name(23) = "e3.wav" : pinyin(23, 0) = "ě" : group(23) = 6 : type(23) = 4
        file_name(24) = "e4.wav" : pinyin(24, 0) = "è" : group(24) = 6 : type(24) = 4

        file_name(25) = "ei1.wav" : pinyin(25, 0) = "ēi" : group(25) = 7 : type(25) = 4
        file_name(26) = "ei2.wav" : pinyin(26, 0) = "éi" : group(26) = 7 : type(26) = 4
        file_name(27) = "ei3.wav" : pinyin(27, 0) = "ěi" : group(27) = 7 : type(27) = 4
        file_name(28) = "ei4.wav" : pinyin(28, 0) = "èi" : group(28) = 7 : type(28) = 4

        file_name(29) = "en1.wav" : pinyin(29, 0) = "ēn" : group(29) = 8 : type(29) = 4
        file_name(30) = "en2.wav" : pinyin(30, 0) = "én" : group(30) = 8 : type(30) = 4
        file_name(31) = "en3.wav" : pinyin(31, 0) = "ěn" : group(31) = 8 : type(31) = 4
        file_name(32) = "en4.wav" : pinyin(32, 0) = "èn" : group(32) = 8 : type(32) = 4

        file_name(33) = "eng1.wav" : pinyin(33, 0) = "ēng" : group(33) = 9 : type(33) = 4
        file_name(34) = "eng2.wav" : pinyin(34, 0) = "éng" : group(34) = 9 : type(34) = 4
        file_name(35) = "eng3.wav" : pinyin(35, 0) = "ěng" : group(35) = 9 : type(35) = 4
        file_name(36) = "eng4.wav" : pinyin(36, 0) = "èng" : group(36) = 9 : type(36) = 4

        file_name(37) = "er1.wav" : pinyin(37, 0) = "ēr" : group(37) = 10 : type(37) = 4
        file_name(38) = "er2.wav" : pinyin(38, 0) = "ér" : group(38) = 10 : type(38) = 4
        file_name(39) = "er3.wav" : pinyin(39, 0) = "ěr" : group(39) = 10 : type(39) = 4
        file_name(40) = "er4.wav" : pinyin(40, 0) = "èr" : group(40) = 10 : type(40) = 4

        file_name(41) = "o1.wav" : pinyin(41, 0) = "ō" : group(41) = 11 : type(41) = 4
        file_name(42) = "o2.wav" : pinyin(42, 0) = "ó" : group(42) = 11 : type(42) = 4
        file_name(43) = "o3.wav" : pinyin(43, 0) = "ǒ" : group(43) = 11 : type(43) = 4
        file_name(44) = "o4.wav" : pinyin(44, 0) = "ò" : group(44) = 11 : type(44) = 4

        file_name(45) = "ou1.wav" : pinyin(45, 0) = "ōu" : group(45) = 12 : type(45) = 4
        file_name(46) = "ou2.wav" : pinyin(46, 0) = "óu" : group(46) = 12 : type(46) = 4
        file_name(47) = "ou3.wav" : pinyin(47, 0) = "ǒu" : group(47) = 12 : type(47) = 4
        file_name(48) = "ou4.wav" : pinyin(48, 0) = "òu" : group(48) = 12 : type(48) = 4

        ' From entry 49 onward, the text shows the u, i or ü form first with the w/y spelling in
        ' parentheses, while the file name uses only the w/y spelling. pinyin(n, 0) and
        ' file_name(n) therefore differ by more than the tone digit from here on.
        file_name(49) = "wa1.wav" : pinyin(49, 0) = "uā (wā)" : group(49) = 13 : type(49) = 4  'wa
        file_name(50) = "wa2.wav" : pinyin(50, 0) = "uá (wá)" : group(50) = 13 : type(50) = 4
        file_name(51) = "wa3.wav" : pinyin(51, 0) = "uǎ (wǎ)" : group(51) = 13 : type(51) = 4
        file_name(52) = "wa4.wav" : pinyin(52, 0) = "uà (wà)" : group(52) = 13 : type(52) = 4

        file_name(53) = "wai1.wav" : pinyin(53, 0) = "uāi (wāi)" : group(53) = 14 : type(53) = 4
        file_name(54) = "wai2.wav" : pinyin(54, 0) = "uái (wái)" : group(54) = 14 : type(54) = 4
        file_name(55) = "wai3.wav" : pinyin(55, 0) = "uǎi (wǎi)" : group(55) = 14 : type(55) = 4
        file_name(56) = "wai4.wav" : pinyin(56, 0) = "uài (wài)" : group(56) = 14 : type(56) = 4

        file_name(57) = "wan1.wav" : pinyin(57, 0) = "uān (wān)" : group(57) = 15 : type(57) = 4
        file_name(58) = "wan2.wav" : pinyin(58, 0) = "uán (wán)" : group(58) = 15 : type(58) = 4
        file_name(59) = "wan3.wav" : pinyin(59, 0) = "uǎn (wǎn)" : group(59) = 15 : type(59) = 4
        file_name(60) = "wan4.wav" : pinyin(60, 0) = "uàn (wàn)" : group(60) = 15 : type(60) = 4

        file_name(61) = "wang1.wav" : pinyin(61, 0) = "uāng (wāng)" : group(61) = 16 : type(61) = 4
        file_name(62) = "wang2.wav" : pinyin(62, 0) = "uáng (wáng)" : group(62) = 16 : type(62) = 4
        file_name(63) = "wang3.wav" : pinyin(63, 0) = "uǎng (wǎng)" : group(63) = 16 : type(63) = 4
        file_name(64) = "wang4.wav" : pinyin(64, 0) = "uàng (wàng)" : group(64) = 16 : type(64) = 4

        ' Here the text spells the final as uei with the mark on e, and the parenthesised form is
        ' wei. Entries 65 to 68 still follow the four-per-group rule as group 17.
        file_name(65) = "wei1.wav" : pinyin(65, 0) = "uēi (wēi)" : group(65) = 17 : type(65) = 4  'wei
        file_name(66) = "wei2.wav" : pinyin(66, 0) = "uéi (wéi)" : group(66) = 17 : type(66) = 4
        file_name(67) = "wei3.wav" : pinyin(67, 0) = "uěi (wěi)" : group(67) = 17 : type(67) = 4
        file_name(68) = "wei4.wav" : pinyin(68, 0) = "uèi (wèi)" : group(68) = 17 : type(68) = 4

        file_name(69) = "wen1.wav" : pinyin(69, 0) = "uēn (wēn)" : group(69) = 18 : type(69) = 4  'wen
        file_name(70) = "wen2.wav" : pinyin(70, 0) = "uén (wén)" : group(70) = 18 : type(70) = 4
        file_name(71) = "wen3.wav" : pinyin(71, 0) = "uěn (wěn)" : group(71) = 18 : type(71) = 4
        file_name(72) = "wen4.wav" : pinyin(72, 0) = "uèn (wèn)" : group(72) = 18 : type(72) = 4

        file_name(73) = "weng1.wav" : pinyin(73, 0) = "uēng (wēng)" : group(73) = 19 : type(73) = 4  'weng
        file_name(74) = "weng2.wav" : pinyin(74, 0) = "uéng (wéng)" : group(74) = 19 : type(74) = 4
        file_name(75) = "weng3.wav" : pinyin(75, 0) = "uěng (wěng)" : group(75) = 19 : type(75) = 4
        file_name(76) = "weng4.wav" : pinyin(76, 0) = "uèng (wèng)" : group(76) = 19 : type(76) = 4

        file_name(77) = "wo1.wav" : pinyin(77, 0) = "uō (wō)" : group(77) = 20 : type(77) = 4  'wo
        file_name(78) = "wo2.wav" : pinyin(78, 0) = "uó (wó)" : group(78) = 20 : type(78) = 4
        file_name(79) = "wo3.wav" : pinyin(79, 0) = "uǒ (wǒ)" : group(79) = 20 : type(79) = 4
        file_name(80) = "wo4.wav" : pinyin(80, 0) = "uò (wò)" : group(80) = 20 : type(80) = 4

        ' For wu, the text starts with the bare vowel ū instead of a u-glide spelling. The same
        ' pattern applies to yi, yin and ying below, where the text starts with ī, īn and īng.
        file_name(81) = "wu1.wav" : pinyin(81, 0) = "ū (wū)" : group(81) = 21 : type(81) = 4  'wu
        file_name(82) = "wu2.wav" : pinyin(82, 0) = "ú (wú)" : group(82) = 21 : type(82) = 4
        file_name(83) = "wu3.wav" : pinyin(83, 0) = "ǔ (wǔ)" : group(83) = 21 : type(83) = 4
        file_name(84) = "wu4.wav" : pinyin(84, 0) = "ù (wù)" : group(84) = 21 : type(84) = 4

        ' The y-initial groups start at entry 85, group 22, and run in the order ya, yan, yang,
        ' yao, ye, yi, yin, ying, yong, you, yu, yuan, yue, yun. This differs from the order of
        ' the header comment, so group numbers here come from this sequence and not from that
        ' list.
        file_name(85) = "ya1.wav" : pinyin(85, 0) = "iā (yā)" : group(85) = 22 : type(85) = 4  'ya
        file_name(86) = "ya2.wav" : pinyin(86, 0) = "iá (yá)" : group(86) = 22 : type(86) = 4
        file_name(87) = "ya3.wav" : pinyin(87, 0) = "iǎ (yǎ)" : group(87) = 22 : type(87) = 4
        file_name(88) = "ya4.wav" : pinyin(88, 0) = "ià (yà)" : group(88) = 22 : type(88) = 4

        file_name(89) = "yan1.wav" : pinyin(89, 0) = "iān (yān)" : group(89) = 23 : type(89) = 4  'yan
        file_name(90) = "yan2.wav" : pinyin(90, 0) = "ián (yán)" : group(90) = 23 : type(90) = 4
        file_name(91) = "yan3.wav" : pinyin(91, 0) = "iǎn (yǎn)" : group(91) = 23 : type(91) = 4
        file_name(92) = "yan4.wav" : pinyin(92, 0) = "iàn (yàn)" : group(92) = 23 : type(92) = 4

        file_name(93) = "yang1.wav" : pinyin(93, 0) = "iāng (yāng)" : group(93) = 24 : type(93) = 4  'yang
        file_name(94) = "yang2.wav" : pinyin(94, 0) = "iáng (yáng)" : group(94) = 24 : type(94) = 4
        file_name(95) = "yang3.wav" : pinyin(95, 0) = "iǎng (yǎng)" : group(95) = 24 : type(95) = 4
        file_name(96) = "yang4.wav" : pinyin(96, 0) = "iàng (yàng)" : group(96) = 24 : type(96) = 4

        file_name(97) = "yao1.wav" : pinyin(97, 0) = "iāo (yāo)" : group(97) = 25 : type(97) = 4  'yao
        file_name(98) = "yao2.wav" : pinyin(98, 0) = "iáo (yáo)" : group(98) = 25 : type(98) = 4
        file_name(99) = "yao3.wav" : pinyin(99, 0) = "iǎo (yǎo)" : group(99) = 25 : type(99) = 4
        file_name(100) = "yao4.wav" : pinyin(100, 0) = "iào (yào)" : group(100) = 25 : type(100) = 4

        file_name(101) = "ye1.wav" : pinyin(101, 0) = "iē (yē)" : group(101) = 26 : type(101) = 4  'ye
        file_name(102) = "ye2.wav" : pinyin(102, 0) = "ié (yé)" : group(102) = 26 : type(102) = 4
        file_name(103) = "ye3.wav" : pinyin(103, 0) = "iě (yě)" : group(103) = 26 : type(103) = 4
        file_name(104) = "ye4.wav" : pinyin(104, 0) = "iè (yè)" : group(104) = 26 : type(104) = 4

        file_name(105) = "yi1.wav" : pinyin(105, 0) = "ī (yī)" : group(105) = 27 : type(105) = 4  'yi
        file_name(106) = "yi2.wav" : pinyin(106, 0) = "í (yí)" : group(106) = 27 : type(106) = 4
        file_name(107) = "yi3.wav" : pinyin(107, 0) = "ǐ (yǐ)" : group(107) = 27 : type(107) = 4
        file_name(108) = "yi4.wav" : pinyin(108, 0) = "ì (yì)" : group(108) = 27 : type(108) = 4

        file_name(109) = "yin1.wav" : pinyin(109, 0) = "īn (yīn)" : group(109) = 28 : type(109) = 4  'yin
        file_name(110) = "yin2.wav" : pinyin(110, 0) = "ín (yín)" : group(110) = 28 : type(110) = 4
        file_name(111) = "yin3.wav" : pinyin(111, 0) = "ǐn (yǐn)" : group(111) = 28 : type(111) = 4
        file_name(112) = "yin4.wav" : pinyin(112, 0) = "ìn (yìn)" : group(112) = 28 : type(112) = 4

        file_name(113) = "ying1.wav" : pinyin(113, 0) = "īng (yīng)" : group(113) = 29 : type(113) = 4  'ying
        file_name(114) = "ying2.wav" : pinyin(114, 0) = "íng (yíng)" : group(114) = 29 : type(114) = 4
        file_name(115) = "ying3.wav" : pinyin(115, 0) = "ǐng (yǐng)" : group(115) = 29 : type(115) = 4
        file_name(116) = "ying4.wav" : pinyin(116, 0) = "ìng (yìng)" : group(116) = 29 : type(116) = 4

        file_name(117) = "yong1.wav" : pinyin(117, 0) = "iōng (yōng)" : group(117) = 30 : type(117) = 4  'yong
        file_name(118) = "yong2.wav" : pinyin(118, 0) = "ióng (yóng)" : group(118) = 30 : type(118) = 4
        file_name(119) = "yong3.wav" : pinyin(119, 0) = "iǒng (yǒng)" : group(119) = 30 : type(119) = 4
        file_name(120) = "yong4.wav" : pinyin(120, 0) = "iòng (yòng)" : group(120) = 30 : type(120) = 4

        file_name(121) = "you1.wav" : pinyin(121, 0) = "iōu (yōu)" : group(121) = 31 : type(121) = 4  'you
        file_name(122) = "you2.wav" : pinyin(122, 0) = "ióu (yóu)" : group(122) = 31 : type(122) = 4
        file_name(123) = "you3.wav" : pinyin(123, 0) = "iǒu (yǒu)" : group(123) = 31 : type(123) = 4
        file_name(124) = "you4.wav" : pinyin(124, 0) = "iòu (yòu)" : group(124) = 31 : type(124) = 4

        ' For yu and yun, the tone mark sits on ü itself (ǖ, ǘ, ǚ, ǜ). For yuan and yue, the plain
        ' ü is kept and the mark moves to the following vowel, as in "üān".
        file_name(125) = "yu1.wav" : pinyin(125, 0) = "ǖ (yū)" : group(125) = 32 : type(125) = 4  'yu
        file_name(126) = "yu2.wav" : pinyin(126, 0) = "ǘ (yú)" : group(126) = 32 : type(126) = 4
        file_name(127) = "yu3.wav" : pinyin(127, 0) = "ǚ (yǔ)" : group(127) = 32 : type(127) = 4
        file_name(128) = "yu4.wav" : pinyin(128, 0) = "ǜ (yù)" : group(128) = 32 : type(128) = 4

        file_name(129) = "yuan1.wav" : pinyin(129, 0) = "üān (yuān)" : group(129) = 33 : type(129) = 4  'yuan
        file_name(130) = "yuan2.wav" : pinyin(130, 0) = "üán (yuán)" : group(130) = 33 : type(130) = 4
        file_name(131) = "yuan3.wav" : pinyin(131, 0) = "üǎn (yuǎn)" : group(131) = 33 : type(131) = 4
        file_name(132) = "yuan4.wav" : pinyin(132, 0) = "üàn (yuàn)" : group(132) = 33 : type(132) = 4

        file_name(133) = "yue1.wav" : pinyin(133, 0) = "üē (yuē)" : group(133) = 34 : type(133) = 4  'yue
        file_name(134) = "yue2.wav" : pinyin(134, 0) = "üé (yué)" : group(134) = 34 : type(134) = 4
        file_name(135) = "yue3.wav" : pinyin(135, 0) = "üě (yuě)" : group(135) = 34 : type(135) = 4
        file_name(136) = "yue4.wav" : pinyin(136, 0) = "üè (yuè)" : group(136) = 34 : type(136) = 4

        ' Group 35 is the highest group this method uses. Entry 140 is its fourth tone, and 35 × 4
        ' = 140 accounts for every entry written above.
        file_name(137) = "yun1.wav" : pinyin(137, 0) = "ǖn (yūn)" : group(137) = 35 : type(137) = 4  'yun
        file_name(138) = "yun2.wav" : pinyin(138, 0) = "ǘn (yún)" : group(138) = 35 : type(138) = 4
        file_name(139) = "yun3.wav" : pinyin(139, 0) = "ǚn (yǔn)" : group(139) = 35 : type(139) = 4
        ' Entry 140 is the last one written. Slots above 140 and slot 0 of file_name, pinyin,
        ' group and type are left untouched by this method.
        file_name(140) = "yun4.wav" : pinyin(140, 0) = "ǜn (yùn)" : group(140) = 35 : type(140) = 4

        ' index(g, k) is the reverse lookup from group and tone to entry number, and here it
        ' always equals 4 * (g - 1) + k. For example, index(1, 1) = 1 and index(35, 4) = 140.
        ' Every group row fills all four columns, and column 0 is never written.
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

        ' Worked check: index(15, 3) = 59, entry 59 is "wan3.wav", and group(59) = 15. So going
        ' from group and tone to file and back returns to the same group.
        index(15, 1) = 57 'wan
        index(15, 2) = 58
        index(15, 3) = 59
        index(15, 4) = 60

        index(16, 1) = 61
        index(16, 2) = 62
        index(16, 3) = 63
        index(16, 4) = 64

        index(17, 1) = 65 'wei
        index(17, 2) = 66
        index(17, 3) = 67
        index(17, 4) = 68

        index(18, 1) = 69 'wen
        index(18, 2) = 70
        index(18, 3) = 71
        index(18, 4) = 72

        index(19, 1) = 73 'weng
        index(19, 2) = 74
        index(19, 3) = 75
        index(19, 4) = 76

        index(20, 1) = 77 'wo
        index(20, 2) = 78
        index(20, 3) = 79
        index(20, 4) = 80

        ' Group 21 maps to entries 81 to 84. These are the wu sounds, whose text starts with the
        ' bare vowel, but their index row has the same shape as every other row.
        index(21, 1) = 81 'wu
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

        ' The last row ties group 35 to entries 137 to 140. Adding a group 36 would need both four
        ' new entries above and a new row here.
        index(35, 1) = 137
        index(35, 2) = 138
        index(35, 3) = 139
        index(35, 4) = 140

    End Sub

    ''' <summary>
    ''' Fills 33 entries with no tone marks. Groups 1 to 6 hold four entries each and groups 7 to 9
    ''' hold three. The order within a group is just the order listed and is not alphabetical; for
    ''' example, group 2 is ao, ou, o, er.
    ''' </summary>
    Sub set_sound_P12()
        'https://dict.revised.moe.edu.tw/cbdic/sounds/p12.htm
        ReDim another_pinyin_count(580)

        ' type(n) is 4 for each entry in groups 1 to 6, and those groups each hold four entries.
        ' In both methods, type(n) equals the number of members of the entry's group.
        file_name(1) = "ai.wav" : pinyin(1, 0) = "ai" : group(1) = 1 : type(1) = 4
        file_name(2) = "ei.wav" : pinyin(2, 0) = "ei" : group(2) = 1 : type(2) = 4
        file_name(3) = "wai.wav" : pinyin(3, 0) = "uai (wai)" : group(3) = 1 : type(3) = 4
        file_name(4) = "wei.wav" : pinyin(4, 0) = "uei (wei)" : group(4) = 1 : type(4) = 4

        file_name(5) = "ao.wav" : pinyin(5, 0) = "ao" : group(5) = 2 : type(5) = 4
        file_name(6) = "ou.wav" : pinyin(6, 0) = "ou" : group(6) = 2 : type(6) = 4
        file_name(7) = "o.wav" : pinyin(7, 0) = "o" : group(7) = 2 : type(7) = 4
        file_name(8) = "er.wav" : pinyin(8, 0) = "er" : group(8) = 2 : type(8) = 4

        file_name(9) = "an.wav" : pinyin(9, 0) = "an" : group(9) = 3 : type(9) = 4
        file_name(10) = "en.wav" : pinyin(10, 0) = "en" : group(10) = 3 : type(10) = 4
        file_name(11) = "ang.wav" : pinyin(11, 0) = "ang" : group(11) = 3 : type(11) = 4
        file_name(12) = "eng.wav" : pinyin(12, 0) = "eng" : group(12) = 3 : type(12) = 4

        ' Like set_sound_434, entries whose file name is the w/y spelling show the i, u or ü form
        ' first with that spelling in parentheses. Because the text has no tone marks, it is plain
        ' letters plus ü.
        file_name(13) = "yin.wav" : pinyin(13, 0) = "in (yin)" : group(13) = 4 : type(13) = 4
        file_name(14) = "ying.wav" : pinyin(14, 0) = "ing (ying)" : group(14) = 4 : type(14) = 4
        file_name(15) = "yun.wav" : pinyin(15, 0) = "ün (yun)" : group(15) = 4 : type(15) = 4
        file_name(16) = "yuan.wav" : pinyin(16, 0) = "üan (yuan)" : group(16) = 4 : type(16) = 4

        file_name(17) = "wan.wav" : pinyin(17, 0) = "uan (wan)" : group(17) = 5 : type(17) = 4
        file_name(18) = "wen.wav" : pinyin(18, 0) = "uen (wen)" : group(18) = 5 : type(18) = 4
        file_name(19) = "wang.wav" : pinyin(19, 0) = "uang (wang)" : group(19) = 5 : type(19) = 4
        file_name(20) = "weng.wav" : pinyin(20, 0) = "ueng (weng)" : group(20) = 5 : type(20) = 4

        file_name(21) = "yao.wav" : pinyin(21, 0) = "iao (yao)" : group(21) = 6 : type(21) = 4
        file_name(22) = "you.wav" : pinyin(22, 0) = "iou (you)" : group(22) = 6 : type(22) = 4
        file_name(23) = "yang.wav" : pinyin(23, 0) = "iang (yang)" : group(23) = 6 : type(23) = 4
        file_name(24) = "yong.wav" : pinyin(24, 0) = "iong (yong)" : group(24) = 6 : type(24) = 4

        ' type drops to 3 from entry 25 onward, matching the three-member groups 7 to 9. For
        ' example, entry 27, "wu.wav", is the third and last member of group 7.
        file_name(25) = "yi.wav" : pinyin(25, 0) = "i (yi)" : group(25) = 7 : type(25) = 3
        file_name(26) = "yu.wav" : pinyin(26, 0) = "ü (yu)" : group(26) = 7 : type(26) = 3
        file_name(27) = "wu.wav" : pinyin(27, 0) = "u (wu)" : group(27) = 7 : type(27) = 3

        file_name(28) = "yue.wav" : pinyin(28, 0) = "üe (yue)" : group(28) = 8 : type(28) = 3
        file_name(29) = "ye.wav" : pinyin(29, 0) = "ie (ye)" : group(29) = 8 : type(29) = 3
        file_name(30) = "yan.wav" : pinyin(30, 0) = "ian (yan)" : group(30) = 8 : type(30) = 3

        ' Group 9 mixes wa and wo with plain e. The only thing that puts entry 33 in this group is
        ' group(33) = 9 and its column in the index row.
        file_name(31) = "wa.wav" : pinyin(31, 0) = "ua (wa)" : group(31) = 9 : type(31) = 3
        file_name(32) = "wo.wav" : pinyin(32, 0) = "uo (wo)" : group(32) = 9 : type(32) = 3
        file_name(33) = "e.wav" : pinyin(33, 0) = "e" : group(33) = 9 : type(33) = 3

        ' Rows 1 to 6 use the same formula as set_sound_434, index(g, k) = 4 * (g - 1) + k. For
        ' example, index(4, 3) = 15, which is "yun.wav" in group 4.
        index(1, 1) = 1 : index(1, 2) = 2 : index(1, 3) = 3 : index(1, 4) = 4

        index(2, 1) = 5 : index(2, 2) = 6 : index(2, 3) = 7 : index(2, 4) = 8

        index(3, 1) = 9 : index(3, 2) = 10 : index(3, 3) = 11 : index(3, 4) = 12

        index(4, 1) = 13 : index(4, 2) = 14 : index(4, 3) = 15 : index(4, 4) = 16

        index(5, 1) = 17 : index(5, 2) = 18 : index(5, 3) = 19 : index(5, 4) = 20

        index(6, 1) = 21 : index(6, 2) = 22 : index(6, 3) = 23 : index(6, 4) = 24

        ' Rows 7 to 9 are three wide, so here index(g, k) = 25 + 3 * (g - 7) + (k - 1); for
        ' example, index(9, 3) = 25 + 6 + 2 = 33. Column 4 of these rows is not written by this
        ' method, so type(n) = 3 is what tells how many columns are filled.
        index(7, 1) = 25 : index(7, 2) = 26 : index(7, 3) = 27

        index(8, 1) = 28 : index(8, 2) = 29 : index(8, 3) = 30

        ' Entry 33 and group 9 are the last slots written. Entries 34 to 140 and index rows 10 to
        ' 35 that set_sound_434 filled are not cleared here.
        index(9, 1) = 31 : index(9, 2) = 32 : index(9, 3) = 33

    End Sub

#End Region

End Class
