Imports System.Runtime.InteropServices
Namespace Strings
''' <summary>
''' The class has only Shared members and no instance fields, so this layout attribute does not
''' change how any of the members below are stored or read.
''' </summary>
<StructLayout(LayoutKind.Auto, CharSet:=CharSet.Auto)> _
Class StringTable
    ''' <summary>
    ''' Holds the decoded bytes once the shared constructor has finished. Load reads it by offset
    ''' and count for every getter, so the array must keep the exact layout the getters assume.
    ''' Assigning a new array, or changing bytes after construction, changes what any text not yet
    ''' cached decodes to, but leaves texts already in Cache untouched.
    ''' </summary>
    Friend Shared EncodedData() As Byte
    ''' <summary>
    ''' One slot per getter, indexed by the getter's number. Nothing in a slot means the text has
    ''' not been decoded yet. Once a slot is filled it is never cleared by the code here, so a
    ''' decoded text stays in memory for the life of the process.
    ''' </summary>
    Friend Shared Cache() As String
    ''' <summary>
    ''' Decodes one span of the decoded buffer, stores the result in Cache(index) and returns it.
    ''' The index must be the getter's own number. The getter reads the slot with that same number,
    ''' so passing another index would store this text under a different number, and the getter
    ''' would keep missing its own slot. It would then decode again on every call, while the other
    ''' getter returned this text instead of its own.
    ''' </summary>
    Shared Private Function Load(ByVal index As Integer, ByVal offset As Integer, ByVal count As Integer) As String
        ' The count is in bytes, not characters. A span holding multi-byte UTF-8 sequences decodes
        ' to fewer characters than its count. A span that starts or ends inside a multi-byte
        ' sequence decodes the cut bytes to the replacement character U+FFFD, because
        ' Encoding.UTF8 replaces invalid sequences instead of throwing. So every offset and every
        ' offset plus count must fall on a character boundary in the decoded buffer.
        Dim value As String = System.Text.Encoding.UTF8.GetString(EncodedData, offset, count)
        ' The cached value is written only after decoding succeeds. Two threads that miss the
        ' cache at the same time each decode the same span and each write an equal string to the
        ' same slot; the later write is the one kept. No lock is taken, so a slot may be decoded
        ' more than once, but the text it ends up holding is the same either way.
        Cache(index) = value
        ' The first caller gets back the same instance just stored in Cache(index). Each later
        ' call goes through the getter's If and returns that slot instead, so every caller after
        ' the first shares one instance, unless two first calls raced and the later write replaced
        ' the earlier one with an equal string. If GetString throws, for example because offset
        ' plus count runs past the end of EncodedData, neither the store nor this return is
        ' reached. The slot then stays Nothing, and the next call to the same getter tries the
        ' decode again and fails the same way.
        Return value
    End Function
    ''' <summary>
    ''' Returns the first text in the table. Its span starts at offset 0, so it is the only getter
    ''' whose bytes begin at the very start of the decoded buffer. Nothing can be placed in front of
    ''' it without shifting every offset below by the number of bytes inserted.
    ''' </summary>
    Public Shared Function GetString0() As String
        ' The two-argument If returns Cache(0) when it is not Nothing and evaluates Load only
        ' otherwise. Load therefore runs at most once per slot after a successful decode. All
        ' getters below follow this pattern. The first number passed to Load must match both the
        ' getter's name and the Cache index read on the same line.
        Return If(Cache(0), Load(0, 0, 6))
    End Function
    Public Shared Function GetString1() As String
        ' Starts at 6, where GetString0's 6-byte span ends. Ends before 23, where GetString2
        ' begins: 6 + 17 = 23. The spans are laid end to end in index order, so changing the count
        ' here means moving every later offset by the same amount.
        Return If(Cache(1), Load(1, 6, 17))
    End Function
    Public Shared Function GetString2() As String
        ' Starts at 23, where GetString1 ends, and takes 10 bytes, so it stops at 33, where
        ' GetString3 begins. Every span with a nonzero count starts where the one before it ends,
        ' so no two of them share a byte.
        Return If(Cache(2), Load(2, 23, 10))
    End Function
    ''' <summary>
    ''' This getter reads the longest span among the first thirty getters. Shortening its text by
    ''' some number of bytes means subtracting that number from every offset from GetString4's 92
    ''' onward. Otherwise each later getter would start partway into its neighbour's bytes.
    ''' </summary>
    Public Shared Function GetString3() As String
        ' A 59-byte span, so 33 + 59 = 92. The returned string can have fewer than 59 characters:
        ' a UTF-8 sequence of two, three or four bytes yields one or two UTF-16 characters, so
        ' Length never exceeds the count.
        Return If(Cache(3), Load(3, 33, 59))
    End Function
    Public Shared Function GetString4() As String
        ' Starts at 92, the end of GetString3's 59 bytes, and takes 6, ending at 98.
        Return If(Cache(4), Load(4, 92, 6))
    End Function
    Public Shared Function GetString5() As String
        ' Seven bytes, 98 to 105. If this count became 8 while GetString6 kept offset 105, both
        ' getters would decode byte 105, and this text would gain a trailing byte that belongs to
        ' the next one.
        Return If(Cache(5), Load(5, 98, 7))
    End Function
    Public Shared Function GetString6() As String
        ' Starts where GetString5 ends, at 105, and takes 10 bytes: 105 + 10 = 115, the offset
        ' GetString7 uses.
        Return If(Cache(6), Load(6, 105, 10))
    End Function
    Public Shared Function GetString7() As String
        ' Twelve bytes from 115, ending at 127, where GetString8 begins.
        Return If(Cache(7), Load(7, 115, 12))
    End Function
    Public Shared Function GetString8() As String
        ' A 6-byte span; 127 + 6 = 133, where GetString9 begins.
        Return If(Cache(8), Load(8, 127, 6))
    End Function
    Public Shared Function GetString9() As String
        ' Fourteen bytes from 133, the end of GetString8, up to 147.
        Return If(Cache(9), Load(9, 133, 14))
    End Function
    Public Shared Function GetString10() As String
        ' Six bytes from 147; 147 + 6 = 153, the start of GetString11's 20-byte span.
        Return If(Cache(10), Load(10, 147, 6))
    End Function
    Public Shared Function GetString11() As String
        ' Twenty bytes, 153 + 20 = 173, where GetString12 begins.
        Return If(Cache(11), Load(11, 153, 20))
    End Function
    Public Shared Function GetString12() As String
        ' Slots 12 and 13 both hold 6-byte spans, at 173 and at 179. Equal counts do not make the
        ' texts equal, because each getter reads its own bytes.
        Return If(Cache(12), Load(12, 173, 6))
    End Function
    Public Shared Function GetString13() As String
        ' Six bytes from 179, the end of GetString12, up to 185.
        Return If(Cache(13), Load(13, 179, 6))
    End Function
    Public Shared Function GetString14() As String
        ' Eighteen bytes from 185 to 203.
        Return If(Cache(14), Load(14, 185, 18))
    End Function
    Public Shared Function GetString15() As String
        ' Seventeen bytes starting where GetString14 ends; 203 + 17 = 220.
        Return If(Cache(15), Load(15, 203, 17))
    End Function
    ''' <summary>
    ''' Calling this getter fills slot 16 and no other. No getter reads or fills any slot but its
    ''' own, so the getters can be called in any order, and a text that no caller asks for is never
    ''' decoded.
    ''' </summary>
    Public Shared Function GetString16() As String
        ' Seven bytes, 220 to 227.
        Return If(Cache(16), Load(16, 220, 7))
    End Function
    Public Shared Function GetString17() As String
        ' Twelve bytes from 227 to 239. GetString18 also takes twelve, from 239 to 251.
        Return If(Cache(17), Load(17, 227, 12))
    End Function
    Public Shared Function GetString18() As String
        ' Twelve bytes, 239 + 12 = 251.
        Return If(Cache(18), Load(18, 239, 12))
    End Function
    Public Shared Function GetString19() As String
        ' Seven bytes from 251, where GetString18 ends, up to 258.
        Return If(Cache(19), Load(19, 251, 7))
    End Function
    Public Shared Function GetString20() As String
        ' Sixteen bytes from 258 to 274. GetString21 takes the next sixteen, up to 290.
        Return If(Cache(20), Load(20, 258, 16))
    End Function
    Public Shared Function GetString21() As String
        ' Sixteen bytes, 274 + 16 = 290.
        Return If(Cache(21), Load(21, 274, 16))
    End Function
    Public Shared Function GetString22() As String
        ' Twelve bytes from 290, the end of GetString21, up to 302.
        Return If(Cache(22), Load(22, 290, 12))
    End Function
    Public Shared Function GetString23() As String
        ' Seven bytes from 302; 302 + 7 = 309.
        Return If(Cache(23), Load(23, 302, 7))
    End Function
    Public Shared Function GetString24() As String
        ' Fourteen bytes, 309 to 323.
        Return If(Cache(24), Load(24, 309, 14))
    End Function
    Public Shared Function GetString25() As String
        ' Nine bytes starting where GetString24 ends; 323 + 9 = 332.
        Return If(Cache(25), Load(25, 323, 9))
    End Function
    Public Shared Function GetString26() As String
        ' Sixteen bytes from 332 to 348.
        Return If(Cache(26), Load(26, 332, 16))
    End Function
    Public Shared Function GetString27() As String
        ' Twelve bytes, 348 to 360.
        Return If(Cache(27), Load(27, 348, 12))
    End Function
    Public Shared Function GetString28() As String
        ' Eighteen bytes from 360, where GetString27 ends; 360 + 18 = 378.
        Return If(Cache(28), Load(28, 360, 18))
    End Function
    Public Shared Function GetString29() As String
        ' Twenty-three bytes from 378 to 401.
        Return If(Cache(29), Load(29, 378, 23))
    End Function
    Public Shared Function GetString30() As String
        ' Eight bytes, 401 to 409.
        Return If(Cache(30), Load(30, 401, 8))
    End Function
    ''' <summary>
    ''' Strings in .NET are immutable, so returning the one cached instance to every caller cannot
    ''' let one caller change what the next caller receives.
    ''' </summary>
    Public Shared Function GetString31() As String
        ' A 3-byte span from 409 to 412. Three bytes decode to a single character when they form
        ' one three-byte UTF-8 sequence, and to three characters when all three are ASCII.
        Return If(Cache(31), Load(31, 409, 3))
    End Function
    Public Shared Function GetString32() As String
        ' Thirteen bytes from 412, the end of GetString31; 412 + 13 = 425.
        Return If(Cache(32), Load(32, 412, 13))
    End Function
    Public Shared Function GetString33() As String
        ' Seven bytes from 425 to 432.
        Return If(Cache(33), Load(33, 425, 7))
    End Function
    Public Shared Function GetString34() As String
        ' Fourteen bytes, 432 to 446.
        Return If(Cache(34), Load(34, 432, 14))
    End Function
    Public Shared Function GetString35() As String
        ' Nine bytes from 446; 446 + 9 = 455, where GetString36 begins.
        Return If(Cache(35), Load(35, 446, 9))
    End Function
    Public Shared Function GetString36() As String
        ' Ends at 455 + 5 = 460, which is where both GetString37 and GetString38 begin.
        Return If(Cache(36), Load(36, 455, 5))
    End Function
    ''' <summary>
    ''' This span has a count of 0 and shares offset 460 with GetString38. UTF8.GetString with a
    ''' count of 0 returns an empty string, not Nothing. The If check treats that empty string as
    ''' already cached, so this slot is filled on the first call and not decoded again.
    ''' </summary>
    Public Shared Function GetString37() As String
        ' After the first call the If receives an empty string rather than Nothing, so slot 37 is
        ' the one slot whose cached text has Length 0. A caller that tests the result with
        ' String.IsNullOrEmpty gets True here even though the slot is filled.
        Return If(Cache(37), Load(37, 460, 0))
    End Function
    Public Shared Function GetString38() As String
        ' Begins at 460, the same offset as the empty span in GetString37. Because that span has a
        ' count of 0, both read from the same starting byte without any bytes overlapping. This
        ' span ends at 469, where GetString39 begins.
        Return If(Cache(38), Load(38, 460, 9))
    End Function
    Public Shared Function GetString39() As String
        ' Eleven bytes from 469, where GetString38 ends, up to 480.
        Return If(Cache(39), Load(39, 469, 11))
    End Function
    Public Shared Function GetString40() As String
        ' Thirteen bytes from 480; 480 + 13 = 493.
        Return If(Cache(40), Load(40, 480, 13))
    End Function
    Public Shared Function GetString41() As String
        ' Eight bytes, 493 to 501.
        Return If(Cache(41), Load(41, 493, 8))
    End Function
    Public Shared Function GetString42() As String
        ' Six bytes starting where GetString41 ends; 501 + 6 = 507.
        Return If(Cache(42), Load(42, 501, 6))
    End Function
    Public Shared Function GetString43() As String
        ' Twelve bytes from 507 to 519.
        Return If(Cache(43), Load(43, 507, 12))
    End Function
    Public Shared Function GetString44() As String
        ' Twenty-three bytes, 519 to 542, the longest span between GetString30 and GetString60.
        Return If(Cache(44), Load(44, 519, 23))
    End Function
    Public Shared Function GetString45() As String
        ' Eleven bytes from 542; 542 + 11 = 553.
        Return If(Cache(45), Load(45, 542, 11))
    End Function
    ''' <summary>
    ''' After the first successful call, Object.ReferenceEquals on two results of this getter is
    ''' True, because both come from slot 46. That holds unless two first calls raced and the later
    ''' store replaced the earlier instance.
    ''' </summary>
    Public Shared Function GetString46() As String
        ' Ten bytes, 553 to 563. GetString47 follows with another ten, 563 to 573.
        Return If(Cache(46), Load(46, 553, 10))
    End Function
    Public Shared Function GetString47() As String
        Return If(Cache(47), Load(47, 563, 10))
    End Function
    Public Shared Function GetString48() As String
        ' Eleven bytes from 573, the end of GetString47; 573 + 11 = 584.
        Return If(Cache(48), Load(48, 573, 11))
    End Function
    Public Shared Function GetString49() As String
        ' Twenty-one bytes from 584 to 605.
        Return If(Cache(49), Load(49, 584, 21))
    End Function
    Public Shared Function GetString50() As String
        ' Nine bytes, 605 to 614.
        Return If(Cache(50), Load(50, 605, 9))
    End Function
    Public Shared Function GetString51() As String
        ' Eight bytes from 614. It opens a run of four 8-byte spans, GetString51 to GetString54,
        ' which start at 614, 622, 630 and 638 and end at 646.
        Return If(Cache(51), Load(51, 614, 8))
    End Function
    Public Shared Function GetString52() As String
        Return If(Cache(52), Load(52, 622, 8))
    End Function
    Public Shared Function GetString53() As String
        Return If(Cache(53), Load(53, 630, 8))
    End Function
    Public Shared Function GetString54() As String
        ' Last of the four 8-byte spans: 638 + 8 = 646, where GetString55 begins.
        Return If(Cache(54), Load(54, 638, 8))
    End Function
    Public Shared Function GetString55() As String
        ' Six bytes, 646 to 652.
        Return If(Cache(55), Load(55, 646, 6))
    End Function
    Public Shared Function GetString56() As String
        ' Thirteen bytes starting where GetString55 ends; 652 + 13 = 665.
        Return If(Cache(56), Load(56, 652, 13))
    End Function
    Public Shared Function GetString57() As String
        ' Twelve bytes from 665 to 677.
        Return If(Cache(57), Load(57, 665, 12))
    End Function
    Public Shared Function GetString58() As String
        ' Eight bytes, 677 to 685.
        Return If(Cache(58), Load(58, 677, 8))
    End Function
    Public Shared Function GetString59() As String
        ' Eleven bytes from 685; 685 + 11 = 696.
        Return If(Cache(59), Load(59, 685, 11))
    End Function
    Public Shared Function GetString60() As String
        ' Ten bytes from 696 to 706.
        Return If(Cache(60), Load(60, 696, 10))
    End Function
    ''' <summary>
    ''' Of the getters before GetString70, this one reads the most bytes. Its text is decoded only
    ''' on first use, so a long span costs nothing until some caller asks for it.
    ''' </summary>
    Public Shared Function GetString61() As String
        ' A 55-byte span; 706 + 55 = 761. If this count were too large, the end would run into
        ' GetString62's bytes, and those bytes would appear at the end of this text.
        Return If(Cache(61), Load(61, 706, 55))
    End Function
    Public Shared Function GetString62() As String
        ' Seven bytes from 761, where GetString61 ends, up to 768.
        Return If(Cache(62), Load(62, 761, 7))
    End Function
    Public Shared Function GetString63() As String
        ' Twelve bytes from 768; 768 + 12 = 780.
        Return If(Cache(63), Load(63, 768, 12))
    End Function
    Public Shared Function GetString64() As String
        ' Nine bytes, 780 to 789.
        Return If(Cache(64), Load(64, 780, 9))
    End Function
    Public Shared Function GetString65() As String
        ' Five bytes starting where GetString64 ends; 789 + 5 = 794.
        Return If(Cache(65), Load(65, 789, 5))
    End Function
    Public Shared Function GetString66() As String
        ' Seventeen bytes from 794 to 811.
        Return If(Cache(66), Load(66, 794, 17))
    End Function
    Public Shared Function GetString67() As String
        ' Twelve bytes; 811 + 12 = 823.
        Return If(Cache(67), Load(67, 811, 12))
    End Function
    Public Shared Function GetString68() As String
        ' Five bytes, 823 to 828.
        Return If(Cache(68), Load(68, 823, 5))
    End Function
    Public Shared Function GetString69() As String
        ' Thirteen bytes from 828, the end of GetString68; 828 + 13 = 841.
        Return If(Cache(69), Load(69, 828, 13))
    End Function
    Public Shared Function GetString70() As String
        ' A 37-byte span, 841 to 878. It starts a stretch of four long spans, GetString70 to
        ' GetString73, of 37, 41, 47 and 57 bytes, which together cover 841 to 1023.
        Return If(Cache(70), Load(70, 841, 37))
    End Function
    Public Shared Function GetString71() As String
        ' Forty-one bytes; 878 + 41 = 919.
        Return If(Cache(71), Load(71, 878, 41))
    End Function
    Public Shared Function GetString72() As String
        ' Forty-seven bytes from 919 to 966.
        Return If(Cache(72), Load(72, 919, 47))
    End Function
    Public Shared Function GetString73() As String
        ' Fifty-seven bytes; 966 + 57 = 1023, the offset where GetString74 starts.
        Return If(Cache(73), Load(73, 966, 57))
    End Function
    Public Shared Function GetString74() As String
        ' Begins at 1023 and ends at 1034, where the two-byte span of GetString75 begins.
        Return If(Cache(74), Load(74, 1023, 11))
    End Function
    Public Shared Function GetString75() As String
        ' A two-byte span; it decodes to one or two characters. It ends at 1036, where GetString76
        ' begins.
        Return If(Cache(75), Load(75, 1034, 2))
    End Function
    Public Shared Function GetString76() As String
        ' Twenty-five bytes from 1036; 1036 + 25 = 1061, where the two-byte span of GetString77
        ' begins.
        Return If(Cache(76), Load(76, 1036, 25))
    End Function
    Public Shared Function GetString77() As String
        ' A two-byte span between 1061 and 1062. GetString78 begins at 1063.
        Return If(Cache(77), Load(77, 1061, 2))
    End Function
    Public Shared Function GetString78() As String
        ' Three bytes, 1063 to 1066. GetString79 takes the next three, up to 1069.
        Return If(Cache(78), Load(78, 1063, 3))
    End Function
    ''' <summary>
    ''' A zero byte in any span decodes to the character U+0000 and stays inside the returned
    ''' string, because UTF8.GetString decodes exactly count bytes and does not stop at a zero.
    ''' </summary>
    Public Shared Function GetString79() As String
        ' Three bytes from 1066; 1066 + 3 = 1069.
        Return If(Cache(79), Load(79, 1066, 3))
    End Function
    Public Shared Function GetString80() As String
        ' Fourteen bytes, 1069 to 1083.
        Return If(Cache(80), Load(80, 1069, 14))
    End Function
    Public Shared Function GetString81() As String
        ' Five bytes starting where GetString80 ends; 1083 + 5 = 1088.
        Return If(Cache(81), Load(81, 1083, 5))
    End Function
    Public Shared Function GetString82() As String
        ' Eleven bytes from 1088 to 1099.
        Return If(Cache(82), Load(82, 1088, 11))
    End Function
    Public Shared Function GetString83() As String
        ' Three bytes, 1099 to 1102.
        Return If(Cache(83), Load(83, 1099, 3))
    End Function
    Public Shared Function GetString84() As String
        ' Five bytes from 1102. The next getter also takes five, so 1102, 1107 and 1112 are the
        ' bounds of the two spans.
        Return If(Cache(84), Load(84, 1102, 5))
    End Function
    Public Shared Function GetString85() As String
        ' Five bytes, 1107 + 5 = 1112.
        Return If(Cache(85), Load(85, 1107, 5))
    End Function
    Public Shared Function GetString86() As String
        ' Eight bytes from 1112, the end of GetString85, up to 1120.
        Return If(Cache(86), Load(86, 1112, 8))
    End Function
    Public Shared Function GetString87() As String
        ' Three bytes; 1120 + 3 = 1123.
        Return If(Cache(87), Load(87, 1120, 3))
    End Function
    Public Shared Function GetString88() As String
        ' Four bytes from 1123 to 1127.
        Return If(Cache(88), Load(88, 1123, 4))
    End Function
    Public Shared Function GetString89() As String
        ' Thirty-six bytes; 1127 + 36 = 1163.
        Return If(Cache(89), Load(89, 1127, 36))
    End Function
    Public Shared Function GetString90() As String
        ' Nineteen bytes from 1163; 1163 + 19 = 1182, where the first of two one-byte spans sits.
        Return If(Cache(90), Load(90, 1163, 19))
    End Function
    Public Shared Function GetString91() As String
        ' A one-byte span. In UTF-8 a single byte decodes to one character: the byte's own ASCII
        ' character if its value is below 128, otherwise U+FFFD. It ends at 1183, where
        ' GetString92 begins.
        Return If(Cache(91), Load(91, 1182, 1))
    End Function
    Public Shared Function GetString92() As String
        ' Another one-byte span, so the same single-character rule applies. It ends at 1184, where
        ' GetString93 begins.
        Return If(Cache(92), Load(92, 1183, 1))
    End Function
    Public Shared Function GetString93() As String
        ' Four bytes from 1184, the byte right after GetString92's single byte at 1183.
        Return If(Cache(93), Load(93, 1184, 4))
    End Function
    Public Shared Function GetString94() As String
        ' Five bytes, 1188 to 1193.
        Return If(Cache(94), Load(94, 1188, 5))
    End Function
    Public Shared Function GetString95() As String
        ' Four bytes; 1193 + 4 = 1197.
        Return If(Cache(95), Load(95, 1193, 4))
    End Function
    ''' <summary>
    ''' If EncodedData were replaced by a shorter array before this getter's first call, the span
    ''' 1197 to 1243 could run past the end. Load would then throw from GetString before storing
    ''' anything, so the slot would stay Nothing and each later call would fail the same way.
    ''' </summary>
    Public Shared Function GetString96() As String
        ' A 46-byte span, 1197 to 1243.
        Return If(Cache(96), Load(96, 1197, 46))
    End Function
    Public Shared Function GetString97() As String
        ' Eleven bytes from 1243, where GetString96 ends; 1243 + 11 = 1254.
        Return If(Cache(97), Load(97, 1243, 11))
    End Function
    Public Shared Function GetString98() As String
        ' Twenty-seven bytes from 1254 to 1281.
        Return If(Cache(98), Load(98, 1254, 27))
    End Function
    Public Shared Function GetString99() As String
        ' Fourteen bytes; 1281 + 14 = 1295.
        Return If(Cache(99), Load(99, 1281, 14))
    End Function
    Public Shared Function GetString100() As String
        ' Twenty-seven bytes, 1295 to 1322, the same count as GetString98.
        Return If(Cache(100), Load(100, 1295, 27))
    End Function
    Public Shared Function GetString101() As String
        ' Forty-one bytes; 1322 + 41 = 1363.
        Return If(Cache(101), Load(101, 1322, 41))
    End Function
    Public Shared Function GetString102() As String
        ' Thirty-three bytes from 1363 to 1396.
        Return If(Cache(102), Load(102, 1363, 33))
    End Function
    Public Shared Function GetString103() As String
        ' Fifteen bytes; 1396 + 15 = 1411.
        Return If(Cache(103), Load(103, 1396, 15))
    End Function
    Public Shared Function GetString104() As String
        ' Thirty-eight bytes, 1411 to 1449.
        Return If(Cache(104), Load(104, 1411, 38))
    End Function
    Public Shared Function GetString105() As String
        ' Six bytes starting where GetString104 ends; 1449 + 6 = 1455.
        Return If(Cache(105), Load(105, 1449, 6))
    End Function
    Public Shared Function GetString106() As String
        ' Fifteen bytes from 1455 to 1470.
        Return If(Cache(106), Load(106, 1455, 15))
    End Function
    Public Shared Function GetString107() As String
        ' Thirteen bytes; 1470 + 13 = 1483.
        Return If(Cache(107), Load(107, 1470, 13))
    End Function
    Public Shared Function GetString108() As String
        ' Nine bytes, 1483 to 1492.
        Return If(Cache(108), Load(108, 1483, 9))
    End Function
    Public Shared Function GetString109() As String
        ' Three bytes from 1492; 1492 + 3 = 1495.
        Return If(Cache(109), Load(109, 1492, 3))
    End Function
    Public Shared Function GetString110() As String
        ' Eight bytes, 1495 to 1503.
        Return If(Cache(110), Load(110, 1495, 8))
    End Function
    Public Shared Function GetString111() As String
        ' Six bytes starting where GetString110 ends; 1503 + 6 = 1509.
        Return If(Cache(111), Load(111, 1503, 6))
    End Function
    Public Shared Function GetString112() As String
        ' Five bytes from 1509 to 1514.
        Return If(Cache(112), Load(112, 1509, 5))
    End Function
    Public Shared Function GetString113() As String
        ' Thirteen bytes; 1514 + 13 = 1527.
        Return If(Cache(113), Load(113, 1514, 13))
    End Function
    Public Shared Function GetString114() As String
        ' Seven bytes, 1527 to 1534.
        Return If(Cache(114), Load(114, 1527, 7))
    End Function
    Public Shared Function GetString115() As String
        ' Twenty-four bytes; 1534 + 24 = 1558.
        Return If(Cache(115), Load(115, 1534, 24))
    End Function
    Public Shared Function GetString116() As String
        ' Four bytes from 1558 to 1562.
        Return If(Cache(116), Load(116, 1558, 4))
    End Function
    ''' <summary>
    ''' Slot 117 is read without a lock. A thread that sees Nothing falls through to Load even while
    ''' another thread is decoding the same span, and both end up returning equal strings.
    ''' </summary>
    Public Shared Function GetString117() As String
        ' Nine bytes; 1562 + 9 = 1571.
        Return If(Cache(117), Load(117, 1562, 9))
    End Function
    Public Shared Function GetString118() As String
        ' Nineteen bytes, 1571 to 1590.
        Return If(Cache(118), Load(118, 1571, 19))
    End Function
    Public Shared Function GetString119() As String
        ' Twenty-one bytes from 1590. GetString120 is also 21 bytes long, so together these two
        ' spans cover 1590 to 1632.
        Return If(Cache(119), Load(119, 1590, 21))
    End Function
    Public Shared Function GetString120() As String
        ' Twenty-one bytes; 1611 + 21 = 1632.
        Return If(Cache(120), Load(120, 1611, 21))
    End Function
    Public Shared Function GetString121() As String
        ' Fourteen bytes, 1632 to 1646.
        Return If(Cache(121), Load(121, 1632, 14))
    End Function
    Public Shared Function GetString122() As String
        ' Six bytes starting where GetString121 ends; 1646 + 6 = 1652.
        Return If(Cache(122), Load(122, 1646, 6))
    End Function
    Public Shared Function GetString123() As String
        ' Four bytes from 1652 to 1656.
        Return If(Cache(123), Load(123, 1652, 4))
    End Function
    Public Shared Function GetString124() As String
        ' Nine bytes; 1656 + 9 = 1665.
        Return If(Cache(124), Load(124, 1656, 9))
    End Function
    Public Shared Function GetString125() As String
        ' Seven bytes, 1665 to 1672.
        Return If(Cache(125), Load(125, 1665, 7))
    End Function
    Public Shared Function GetString126() As String
        ' Eight bytes; 1672 + 8 = 1680.
        Return If(Cache(126), Load(126, 1672, 8))
    End Function
    Public Shared Function GetString127() As String
        ' Seven bytes from 1680 to 1687.
        Return If(Cache(127), Load(127, 1680, 7))
    End Function
    Public Shared Function GetString128() As String
        ' Five bytes; 1687 + 5 = 1692.
        Return If(Cache(128), Load(128, 1687, 5))
    End Function
    Public Shared Function GetString129() As String
        ' Ten bytes, 1692 to 1702.
        Return If(Cache(129), Load(129, 1692, 10))
    End Function
    Public Shared Function GetString130() As String
        ' Seven bytes starting where GetString129 ends; 1702 + 7 = 1709.
        Return If(Cache(130), Load(130, 1702, 7))
    End Function
    Public Shared Function GetString131() As String
        ' Twelve bytes from 1709 to 1721.
        Return If(Cache(131), Load(131, 1709, 12))
    End Function
    Public Shared Function GetString132() As String
        ' Ten bytes; 1721 + 10 = 1731.
        Return If(Cache(132), Load(132, 1721, 10))
    End Function
    Public Shared Function GetString133() As String
        ' Six bytes, 1731 to 1737.
        Return If(Cache(133), Load(133, 1731, 6))
    End Function
    ''' <summary>
    ''' A 4-byte span can hold a single four-byte UTF-8 sequence, which decodes to a surrogate pair,
    ''' so even this short span may yield two UTF-16 characters for one code point.
    ''' </summary>
    Public Shared Function GetString134() As String
        ' Four bytes; 1737 + 4 = 1741.
        Return If(Cache(134), Load(134, 1737, 4))
    End Function
    Public Shared Function GetString135() As String
        ' Eleven bytes from 1741 to 1752.
        Return If(Cache(135), Load(135, 1741, 11))
    End Function
    Public Shared Function GetString136() As String
        ' Nine bytes, 1752 to 1761. GetString137 is also nine bytes, ending at 1770.
        Return If(Cache(136), Load(136, 1752, 9))
    End Function
    Public Shared Function GetString137() As String
        ' Nine bytes; 1761 + 9 = 1770.
        Return If(Cache(137), Load(137, 1761, 9))
    End Function
    Public Shared Function GetString138() As String
        ' Four bytes from 1770, where GetString137 ends, up to 1774.
        Return If(Cache(138), Load(138, 1770, 4))
    End Function
    Public Shared Function GetString139() As String
        ' Eight bytes from 1774. GetString139 to GetString141 are three 8-byte spans in a row, at
        ' 1774, 1782 and 1790, ending at 1798.
        Return If(Cache(139), Load(139, 1774, 8))
    End Function
    Public Shared Function GetString140() As String
        Return If(Cache(140), Load(140, 1782, 8))
    End Function
    Public Shared Function GetString141() As String
        ' Last of the three 8-byte spans; 1790 + 8 = 1798.
        Return If(Cache(141), Load(141, 1790, 8))
    End Function
    Public Shared Function GetString142() As String
        ' Nine bytes, 1798 to 1807.
        Return If(Cache(142), Load(142, 1798, 9))
    End Function
    Public Shared Function GetString143() As String
        ' Sixteen bytes; 1807 + 16 = 1823.
        Return If(Cache(143), Load(143, 1807, 16))
    End Function
    Public Shared Function GetString144() As String
        ' Eleven bytes from 1823 to 1834.
        Return If(Cache(144), Load(144, 1823, 11))
    End Function
    Public Shared Function GetString145() As String
        ' Nine bytes starting where GetString144 ends; 1834 + 9 = 1843.
        Return If(Cache(145), Load(145, 1834, 9))
    End Function
    Public Shared Function GetString146() As String
        ' Fourteen bytes, 1843 to 1857.
        Return If(Cache(146), Load(146, 1843, 14))
    End Function
    Public Shared Function GetString147() As String
        ' Twelve bytes; 1857 + 12 = 1869.
        Return If(Cache(147), Load(147, 1857, 12))
    End Function
    Public Shared Function GetString148() As String
        ' Ten bytes from 1869 to 1879.
        Return If(Cache(148), Load(148, 1869, 10))
    End Function
    Public Shared Function GetString149() As String
        ' Eleven bytes; 1879 + 11 = 1890.
        Return If(Cache(149), Load(149, 1879, 11))
    End Function
    Public Shared Function GetString150() As String
        ' Six bytes, 1890 to 1896.
        Return If(Cache(150), Load(150, 1890, 6))
    End Function
    Public Shared Function GetString151() As String
        ' Fourteen bytes from 1896. GetString152 takes fourteen more, so the pair covers 1896 to
        ' 1924.
        Return If(Cache(151), Load(151, 1896, 14))
    End Function
    Public Shared Function GetString152() As String
        ' Fourteen bytes; 1910 + 14 = 1924.
        Return If(Cache(152), Load(152, 1910, 14))
    End Function
    Public Shared Function GetString153() As String
        ' Nine bytes from 1924, where GetString152 ends, up to 1933.
        Return If(Cache(153), Load(153, 1924, 9))
    End Function
    Public Shared Function GetString154() As String
        ' Ten bytes; 1933 + 10 = 1943.
        Return If(Cache(154), Load(154, 1933, 10))
    End Function
    Public Shared Function GetString155() As String
        ' Thirteen bytes from 1943 to 1956.
        Return If(Cache(155), Load(155, 1943, 13))
    End Function
    Public Shared Function GetString156() As String
        ' Fourteen bytes; 1956 + 14 = 1970.
        Return If(Cache(156), Load(156, 1956, 14))
    End Function
    Public Shared Function GetString157() As String
        ' Twelve bytes, 1970 to 1982.
        Return If(Cache(157), Load(157, 1970, 12))
    End Function
    Public Shared Function GetString158() As String
        ' Twenty-seven bytes; 1982 + 27 = 2009.
        Return If(Cache(158), Load(158, 1982, 27))
    End Function
    Public Shared Function GetString159() As String
        ' Thirty bytes from 2009 to 2039.
        Return If(Cache(159), Load(159, 2009, 30))
    End Function
    Public Shared Function GetString160() As String
        ' Seventeen bytes starting where GetString159 ends; 2039 + 17 = 2056.
        Return If(Cache(160), Load(160, 2039, 17))
    End Function
    Public Shared Function GetString161() As String
        ' Thirteen bytes, 2056 to 2069. The next getter is also thirteen bytes long.
        Return If(Cache(161), Load(161, 2056, 13))
    End Function
    Public Shared Function GetString162() As String
        ' Thirteen bytes; 2069 + 13 = 2082.
        Return If(Cache(162), Load(162, 2069, 13))
    End Function
    Public Shared Function GetString163() As String
        ' Sixteen bytes from 2082 to 2098.
        Return If(Cache(163), Load(163, 2082, 16))
    End Function
    Public Shared Function GetString164() As String
        ' Nineteen bytes; 2098 + 19 = 2117.
        Return If(Cache(164), Load(164, 2098, 19))
    End Function
    Public Shared Function GetString165() As String
        ' Twenty-two bytes, 2117 to 2139.
        Return If(Cache(165), Load(165, 2117, 22))
    End Function
    Public Shared Function GetString166() As String
        ' Nine bytes; 2139 + 9 = 2148.
        Return If(Cache(166), Load(166, 2139, 9))
    End Function
    Public Shared Function GetString167() As String
        ' Eleven bytes from 2148 to 2159.
        Return If(Cache(167), Load(167, 2148, 11))
    End Function
    Public Shared Function GetString168() As String
        ' Fourteen bytes starting where GetString167 ends; 2159 + 14 = 2173.
        Return If(Cache(168), Load(168, 2159, 14))
    End Function
    Public Shared Function GetString169() As String
        ' Ten bytes, 2173 to 2183.
        Return If(Cache(169), Load(169, 2173, 10))
    End Function
    Public Shared Function GetString170() As String
        ' Twenty-five bytes; 2183 + 25 = 2208.
        Return If(Cache(170), Load(170, 2183, 25))
    End Function
    Public Shared Function GetString171() As String
        ' Fifteen bytes from 2208 to 2223.
        Return If(Cache(171), Load(171, 2208, 15))
    End Function
    Public Shared Function GetString172() As String
        ' Five bytes from 2223. GetString172 to GetString183 are a run of twelve short spans of
        ' three to seven bytes, which together cover 57 bytes, from 2223 to 2280.
        Return If(Cache(172), Load(172, 2223, 5))
    End Function
    Public Shared Function GetString173() As String
        ' Four bytes, 2228 to 2232.
        Return If(Cache(173), Load(173, 2228, 4))
    End Function
    Public Shared Function GetString174() As String
        ' Five bytes; 2232 + 5 = 2237.
        Return If(Cache(174), Load(174, 2232, 5))
    End Function
    Public Shared Function GetString175() As String
        ' Four bytes from 2237 to 2241.
        Return If(Cache(175), Load(175, 2237, 4))
    End Function
    Public Shared Function GetString176() As String
        ' Five bytes; 2241 + 5 = 2246.
        Return If(Cache(176), Load(176, 2241, 5))
    End Function
    Public Shared Function GetString177() As String
        ' Seven bytes, 2246 to 2253, the longest span in the short run.
        Return If(Cache(177), Load(177, 2246, 7))
    End Function
    Public Shared Function GetString178() As String
        ' Four bytes; 2253 + 4 = 2257.
        Return If(Cache(178), Load(178, 2253, 4))
    End Function
    Public Shared Function GetString179() As String
        ' Six bytes from 2257 to 2263.
        Return If(Cache(179), Load(179, 2257, 6))
    End Function
    Public Shared Function GetString180() As String
        ' Six bytes; 2263 + 6 = 2269.
        Return If(Cache(180), Load(180, 2263, 6))
    End Function
    Public Shared Function GetString181() As String
        ' Four bytes, 2269 to 2273.
        Return If(Cache(181), Load(181, 2269, 4))
    End Function
    Public Shared Function GetString182() As String
        ' Four bytes; 2273 + 4 = 2277.
        Return If(Cache(182), Load(182, 2273, 4))
    End Function
    Public Shared Function GetString183() As String
        ' Three bytes from 2277 to 2280, the last of the short run.
        Return If(Cache(183), Load(183, 2277, 3))
    End Function
    Public Shared Function GetString184() As String
        ' Eleven bytes starting where GetString183 ends; 2280 + 11 = 2291.
        Return If(Cache(184), Load(184, 2280, 11))
    End Function
    Public Shared Function GetString185() As String
        ' Seven bytes, 2291 to 2298.
        Return If(Cache(185), Load(185, 2291, 7))
    End Function
    Public Shared Function GetString186() As String
        ' Four bytes; 2298 + 4 = 2302.
        Return If(Cache(186), Load(186, 2298, 4))
    End Function
    Public Shared Function GetString187() As String
        ' Six bytes from 2302 to 2308.
        Return If(Cache(187), Load(187, 2302, 6))
    End Function
    Public Shared Function GetString188() As String
        ' Nine bytes; 2308 + 9 = 2317.
        Return If(Cache(188), Load(188, 2308, 9))
    End Function
    Public Shared Function GetString189() As String
        ' Fourteen bytes, 2317 to 2331. GetString190 is fourteen bytes too, ending at 2345.
        Return If(Cache(189), Load(189, 2317, 14))
    End Function
    Public Shared Function GetString190() As String
        ' Fourteen bytes; 2331 + 14 = 2345.
        Return If(Cache(190), Load(190, 2331, 14))
    End Function
    Public Shared Function GetString191() As String
        ' Fifteen bytes from 2345 to 2360.
        Return If(Cache(191), Load(191, 2345, 15))
    End Function
    Public Shared Function GetString192() As String
        ' Seventeen bytes; 2360 + 17 = 2377.
        Return If(Cache(192), Load(192, 2360, 17))
    End Function
    Public Shared Function GetString193() As String
        ' Seven bytes, 2377 to 2384, followed by another seven up to 2391.
        Return If(Cache(193), Load(193, 2377, 7))
    End Function
    Public Shared Function GetString194() As String
        ' Seven bytes; 2384 + 7 = 2391.
        Return If(Cache(194), Load(194, 2384, 7))
    End Function
    Public Shared Function GetString195() As String
        ' Fourteen bytes from 2391, where GetString194 ends, up to 2405.
        Return If(Cache(195), Load(195, 2391, 14))
    End Function
    Public Shared Function GetString196() As String
        ' Six bytes; 2405 + 6 = 2411, where GetString197's single byte sits.
        Return If(Cache(196), Load(196, 2405, 6))
    End Function
    Public Shared Function GetString197() As String
        ' A one-byte span at 2411; it decodes to exactly one character. GetString198 begins right
        ' after it, at 2412.
        Return If(Cache(197), Load(197, 2411, 1))
    End Function
    Public Shared Function GetString198() As String
        ' Six bytes from 2412, directly after the one-byte span at 2411.
        Return If(Cache(198), Load(198, 2412, 6))
    End Function
    Public Shared Function GetString199() As String
        ' Eight bytes, 2418 to 2426.
        Return If(Cache(199), Load(199, 2418, 8))
    End Function
    Public Shared Function GetString200() As String
        ' Ten bytes; 2426 + 10 = 2436.
        Return If(Cache(200), Load(200, 2426, 10))
    End Function
    Public Shared Function GetString201() As String
        ' Twelve bytes from 2436 to 2448.
        Return If(Cache(201), Load(201, 2436, 12))
    End Function
    Public Shared Function GetString202() As String
        ' Eight bytes starting where GetString201 ends; 2448 + 8 = 2456.
        Return If(Cache(202), Load(202, 2448, 8))
    End Function
    Public Shared Function GetString203() As String
        ' Sixteen bytes, 2456 to 2472.
        Return If(Cache(203), Load(203, 2456, 16))
    End Function
    Public Shared Function GetString204() As String
        ' Thirteen bytes; 2472 + 13 = 2485.
        Return If(Cache(204), Load(204, 2472, 13))
    End Function
    Public Shared Function GetString205() As String
        ' Nineteen bytes from 2485 to 2504.
        Return If(Cache(205), Load(205, 2485, 19))
    End Function
    Public Shared Function GetString206() As String
        ' Eighteen bytes; 2504 + 18 = 2522.
        Return If(Cache(206), Load(206, 2504, 18))
    End Function
    Public Shared Function GetString207() As String
        ' Twenty-three bytes, 2522 to 2545.
        Return If(Cache(207), Load(207, 2522, 23))
    End Function
    Public Shared Function GetString208() As String
        ' Thirteen bytes; 2545 + 13 = 2558.
        Return If(Cache(208), Load(208, 2545, 13))
    End Function
    Public Shared Function GetString209() As String
        ' Sixteen bytes from 2558. GetString210 takes sixteen more, so the pair covers 2558 to
        ' 2590.
        Return If(Cache(209), Load(209, 2558, 16))
    End Function
    Public Shared Function GetString210() As String
        ' Sixteen bytes; 2574 + 16 = 2590.
        Return If(Cache(210), Load(210, 2574, 16))
    End Function
    Public Shared Function GetString211() As String
        ' Seven bytes, 2590 to 2597.
        Return If(Cache(211), Load(211, 2590, 7))
    End Function
    Public Shared Function GetString212() As String
        ' Nine bytes starting where GetString211 ends; 2597 + 9 = 2606.
        Return If(Cache(212), Load(212, 2597, 9))
    End Function
    Public Shared Function GetString213() As String
        ' Four bytes from 2606 to 2610.
        Return If(Cache(213), Load(213, 2606, 4))
    End Function
    Public Shared Function GetString214() As String
        ' Eighteen bytes; 2610 + 18 = 2628.
        Return If(Cache(214), Load(214, 2610, 18))
    End Function
    Public Shared Function GetString215() As String
        ' Eight bytes, 2628 to 2636.
        Return If(Cache(215), Load(215, 2628, 8))
    End Function
    Public Shared Function GetString216() As String
        ' Sixteen bytes; 2636 + 16 = 2652. GetString217 takes another sixteen, up to 2668.
        Return If(Cache(216), Load(216, 2636, 16))
    End Function
    Public Shared Function GetString217() As String
        ' Sixteen bytes from 2652 to 2668.
        Return If(Cache(217), Load(217, 2652, 16))
    End Function
    Public Shared Function GetString218() As String
        ' Six bytes; 2668 + 6 = 2674.
        Return If(Cache(218), Load(218, 2668, 6))
    End Function
    Public Shared Function GetString219() As String
        ' Twenty-one bytes, 2674 to 2695. GetString220 is also 21 bytes and ends at 2716.
        Return If(Cache(219), Load(219, 2674, 21))
    End Function
    Public Shared Function GetString220() As String
        ' Twenty-one bytes; 2695 + 21 = 2716.
        Return If(Cache(220), Load(220, 2695, 21))
    End Function
    Public Shared Function GetString221() As String
        ' Eight bytes from 2716, where GetString220 ends, up to 2724.
        Return If(Cache(221), Load(221, 2716, 8))
    End Function
    Public Shared Function GetString222() As String
        ' Thirteen bytes; 2724 + 13 = 2737.
        Return If(Cache(222), Load(222, 2724, 13))
    End Function
    Public Shared Function GetString223() As String
        ' Eighteen bytes, 2737 to 2755.
        Return If(Cache(223), Load(223, 2737, 18))
    End Function
    Public Shared Function GetString224() As String
        ' Twenty-one bytes; 2755 + 21 = 2776.
        Return If(Cache(224), Load(224, 2755, 21))
    End Function
    Public Shared Function GetString225() As String
        ' Eighteen bytes from 2776 to 2794.
        Return If(Cache(225), Load(225, 2776, 18))
    End Function
    Public Shared Function GetString226() As String
        ' Twelve bytes; 2794 + 12 = 2806, followed by another twelve up to 2818.
        Return If(Cache(226), Load(226, 2794, 12))
    End Function
    Public Shared Function GetString227() As String
        ' Twelve bytes, 2806 to 2818.
        Return If(Cache(227), Load(227, 2806, 12))
    End Function
    Public Shared Function GetString228() As String
        ' Six bytes; 2818 + 6 = 2824.
        Return If(Cache(228), Load(228, 2818, 6))
    End Function
    Public Shared Function GetString229() As String
        ' Eight bytes from 2824 to 2832.
        Return If(Cache(229), Load(229, 2824, 8))
    End Function
    Public Shared Function GetString230() As String
        ' Eleven bytes starting where GetString229 ends; 2832 + 11 = 2843.
        Return If(Cache(230), Load(230, 2832, 11))
    End Function
    Public Shared Function GetString231() As String
        ' Twelve bytes, 2843 to 2855.
        Return If(Cache(231), Load(231, 2843, 12))
    End Function
    Public Shared Function GetString232() As String
        ' Four bytes; 2855 + 4 = 2859.
        Return If(Cache(232), Load(232, 2855, 4))
    End Function
    Public Shared Function GetString233() As String
        ' Five bytes from 2859 to 2864.
        Return If(Cache(233), Load(233, 2859, 5))
    End Function
    Public Shared Function GetString234() As String
        ' Eleven bytes; 2864 + 11 = 2875.
        Return If(Cache(234), Load(234, 2864, 11))
    End Function
    Public Shared Function GetString235() As String
        ' Ten bytes, 2875 to 2885.
        Return If(Cache(235), Load(235, 2875, 10))
    End Function
    Public Shared Function GetString236() As String
        ' Four bytes; 2885 + 4 = 2889.
        Return If(Cache(236), Load(236, 2885, 4))
    End Function
    Public Shared Function GetString237() As String
        ' Ten bytes from 2889 to 2899.
        Return If(Cache(237), Load(237, 2889, 10))
    End Function
    Public Shared Function GetString238() As String
        ' Twelve bytes; 2899 + 12 = 2911.
        Return If(Cache(238), Load(238, 2899, 12))
    End Function
    Public Shared Function GetString239() As String
        ' Four bytes, 2911 to 2915, where GetString240 begins.
        Return If(Cache(239), Load(239, 2911, 4))
    End Function
    Public Shared Function GetString240() As String
        ' Ends at 2915 + 13 = 2928, which is where the run of one-byte spans begins.
        Return If(Cache(240), Load(240, 2915, 13))
    End Function
    Public Shared Function GetString241() As String
        ' First of four consecutive one-byte spans, at 2928 to 2931. Each of them decodes to
        ' exactly one character.
        Return If(Cache(241), Load(241, 2928, 1))
    End Function
    Public Shared Function GetString242() As String
        ' Second of the four one-byte spans, at 2929.
        Return If(Cache(242), Load(242, 2929, 1))
    End Function
    Public Shared Function GetString243() As String
        ' Third one-byte span, at 2930.
        Return If(Cache(243), Load(243, 2930, 1))
    End Function
    Public Shared Function GetString244() As String
        ' Last of the four one-byte spans. GetString245 begins at 2932, right after this byte.
        Return If(Cache(244), Load(244, 2931, 1))
    End Function
    Public Shared Function GetString245() As String
        ' Fifteen bytes from 2932, right after the last single-byte span; 2932 + 15 = 2947.
        Return If(Cache(245), Load(245, 2932, 15))
    End Function
    Public Shared Function GetString246() As String
        ' Ends at 2947 + 41 = 2988, where the 109-byte span of GetString247 begins.
        Return If(Cache(246), Load(246, 2947, 41))
    End Function
    Public Shared Function GetString247() As String
        ' The longest span in the table, at 109 bytes. It ends at 2988 + 109 = 3097, where
        ' GetString248 begins. Because the count is in bytes, this text may hold fewer than 109
        ' characters.
        Return If(Cache(247), Load(247, 2988, 109))
    End Function
    Public Shared Function GetString248() As String
        ' Fourteen bytes from 3097, the end of the 109-byte span; 3097 + 14 = 3111.
        Return If(Cache(248), Load(248, 3097, 14))
    End Function
    Public Shared Function GetString249() As String
        ' Twenty-seven bytes, 3111 to 3138.
        Return If(Cache(249), Load(249, 3111, 27))
    End Function
    Public Shared Function GetString250() As String
        ' Thirteen bytes; 3138 + 13 = 3151.
        Return If(Cache(250), Load(250, 3138, 13))
    End Function
    Public Shared Function GetString251() As String
        ' Forty-two bytes from 3151 to 3193.
        Return If(Cache(251), Load(251, 3151, 42))
    End Function
    Public Shared Function GetString252() As String
        ' Eighteen bytes starting where GetString251 ends; 3193 + 18 = 3211.
        Return If(Cache(252), Load(252, 3193, 18))
    End Function
    Public Shared Function GetString253() As String
        ' Fourteen bytes, 3211 to 3225.
        Return If(Cache(253), Load(253, 3211, 14))
    End Function
    Public Shared Function GetString254() As String
        ' Thirty-eight bytes; 3225 + 38 = 3263.
        Return If(Cache(254), Load(254, 3225, 38))
    End Function
    Public Shared Function GetString255() As String
        ' Six bytes from 3263 to 3269.
        Return If(Cache(255), Load(255, 3263, 6))
    End Function
    Public Shared Function GetString256() As String
        ' Eight bytes from 3269. GetString256 to GetString261 are six 8-byte spans in a row, at
        ' 3269, 3277, 3285, 3293, 3301 and 3309. Together they cover 6 × 8 = 48 bytes and end at
        ' 3317.
        Return If(Cache(256), Load(256, 3269, 8))
    End Function
    ''' <summary>
    ''' A new text would take index 814, which means raising the cache bound to match. Its span
    ''' would start at 11023, where GetString813's ends; putting it anywhere else shifts offsets
    ''' that other getters already use.
    ''' </summary>
    Public Shared Function GetString257() As String
        Return If(Cache(257), Load(257, 3277, 8))
    End Function
    Public Shared Function GetString258() As String
        Return If(Cache(258), Load(258, 3285, 8))
    End Function
    Public Shared Function GetString259() As String
        Return If(Cache(259), Load(259, 3293, 8))
    End Function
    Public Shared Function GetString260() As String
        Return If(Cache(260), Load(260, 3301, 8))
    End Function
    Public Shared Function GetString261() As String
        ' Last of the six 8-byte spans; 3309 + 8 = 3317.
        Return If(Cache(261), Load(261, 3309, 8))
    End Function
    Public Shared Function GetString262() As String
        ' Nine bytes, 3317 to 3326.
        Return If(Cache(262), Load(262, 3317, 9))
    End Function
    Public Shared Function GetString263() As String
        ' Twenty-eight bytes; 3326 + 28 = 3354.
        Return If(Cache(263), Load(263, 3326, 28))
    End Function
    Public Shared Function GetString264() As String
        ' Twelve bytes from 3354, where GetString263 ends, up to 3366.
        Return If(Cache(264), Load(264, 3354, 12))
    End Function
    Public Shared Function GetString265() As String
        ' Five bytes; 3366 + 5 = 3371.
        Return If(Cache(265), Load(265, 3366, 5))
    End Function
    Public Shared Function GetString266() As String
        ' Twenty bytes, 3371 to 3391.
        Return If(Cache(266), Load(266, 3371, 20))
    End Function
    Public Shared Function GetString267() As String
        ' Thirty-six bytes; 3391 + 36 = 3427.
        Return If(Cache(267), Load(267, 3391, 36))
    End Function
    Public Shared Function GetString268() As String
        ' Forty-three bytes from 3427 to 3470.
        Return If(Cache(268), Load(268, 3427, 43))
    End Function
    Public Shared Function GetString269() As String
        ' Forty-six bytes; 3470 + 46 = 3516.
        Return If(Cache(269), Load(269, 3470, 46))
    End Function
    Public Shared Function GetString270() As String
        ' Forty-eight bytes from 3516. GetString270 to GetString272 are three 48-byte spans at
        ' 3516, 3564 and 3612, which cover 144 bytes and end at 3660.
        Return If(Cache(270), Load(270, 3516, 48))
    End Function
    Public Shared Function GetString271() As String
        Return If(Cache(271), Load(271, 3564, 48))
    End Function
    Public Shared Function GetString272() As String
        ' Last of the three 48-byte spans; 3612 + 48 = 3660.
        Return If(Cache(272), Load(272, 3612, 48))
    End Function
    Public Shared Function GetString273() As String
        ' Five bytes, 3660 to 3665.
        Return If(Cache(273), Load(273, 3660, 5))
    End Function
    Public Shared Function GetString274() As String
        ' Eleven bytes starting where GetString273 ends; 3665 + 11 = 3676.
        Return If(Cache(274), Load(274, 3665, 11))
    End Function
    Public Shared Function GetString275() As String
        ' Thirty-one bytes from 3676 to 3707.
        Return If(Cache(275), Load(275, 3676, 31))
    End Function
    Public Shared Function GetString276() As String
        ' Eleven bytes; 3707 + 11 = 3718.
        Return If(Cache(276), Load(276, 3707, 11))
    End Function
    Public Shared Function GetString277() As String
        ' Thirty-four bytes, 3718 to 3752.
        Return If(Cache(277), Load(277, 3718, 34))
    End Function
    Public Shared Function GetString278() As String
        ' Sixteen bytes; 3752 + 16 = 3768.
        Return If(Cache(278), Load(278, 3752, 16))
    End Function
    Public Shared Function GetString279() As String
        ' Nine bytes from 3768 to 3777.
        Return If(Cache(279), Load(279, 3768, 9))
    End Function
    Public Shared Function GetString280() As String
        ' Eight bytes; 3777 + 8 = 3785.
        Return If(Cache(280), Load(280, 3777, 8))
    End Function
    Public Shared Function GetString281() As String
        ' Seven bytes, 3785 to 3792.
        Return If(Cache(281), Load(281, 3785, 7))
    End Function
    Public Shared Function GetString282() As String
        ' Twelve bytes starting where GetString281 ends; 3792 + 12 = 3804.
        Return If(Cache(282), Load(282, 3792, 12))
    End Function
    Public Shared Function GetString283() As String
        ' Fourteen bytes from 3804 to 3818.
        Return If(Cache(283), Load(283, 3804, 14))
    End Function
    Public Shared Function GetString284() As String
        ' Twelve bytes; 3818 + 12 = 3830.
        Return If(Cache(284), Load(284, 3818, 12))
    End Function
    Public Shared Function GetString285() As String
        ' Thirteen bytes, 3830 to 3843. GetString286 also takes thirteen, ending at 3856.
        Return If(Cache(285), Load(285, 3830, 13))
    End Function
    Public Shared Function GetString286() As String
        ' Thirteen bytes; 3843 + 13 = 3856.
        Return If(Cache(286), Load(286, 3843, 13))
    End Function
    Public Shared Function GetString287() As String
        ' Eighteen bytes from 3856 to 3874.
        Return If(Cache(287), Load(287, 3856, 18))
    End Function
    Public Shared Function GetString288() As String
        ' Thirteen bytes from 3874. GetString288 to GetString290 are three 13-byte spans at 3874,
        ' 3887 and 3900, ending at 3913.
        Return If(Cache(288), Load(288, 3874, 13))
    End Function
    Public Shared Function GetString289() As String
        Return If(Cache(289), Load(289, 3887, 13))
    End Function
    Public Shared Function GetString290() As String
        ' Last of the three 13-byte spans; 3900 + 13 = 3913.
        Return If(Cache(290), Load(290, 3900, 13))
    End Function
    Public Shared Function GetString291() As String
        ' Nine bytes, 3913 to 3922.
        Return If(Cache(291), Load(291, 3913, 9))
    End Function
    Public Shared Function GetString292() As String
        ' Thirteen bytes; 3922 + 13 = 3935.
        Return If(Cache(292), Load(292, 3922, 13))
    End Function
    Public Shared Function GetString293() As String
        ' Ten bytes from 3935, where GetString292 ends, up to 3945.
        Return If(Cache(293), Load(293, 3935, 10))
    End Function
    Public Shared Function GetString294() As String
        ' Fourteen bytes; 3945 + 14 = 3959.
        Return If(Cache(294), Load(294, 3945, 14))
    End Function
    Public Shared Function GetString295() As String
        ' Thirteen bytes, 3959 to 3972. The next getter takes thirteen more, up to 3985.
        Return If(Cache(295), Load(295, 3959, 13))
    End Function
    Public Shared Function GetString296() As String
        ' Thirteen bytes; 3972 + 13 = 3985.
        Return If(Cache(296), Load(296, 3972, 13))
    End Function
    Public Shared Function GetString297() As String
        ' Nine bytes from 3985 to 3994. GetString298 is nine bytes as well, up to 4003.
        Return If(Cache(297), Load(297, 3985, 9))
    End Function
    Public Shared Function GetString298() As String
        ' Nine bytes; 3994 + 9 = 4003.
        Return If(Cache(298), Load(298, 3994, 9))
    End Function
    Public Shared Function GetString299() As String
        ' Twelve bytes, 4003 to 4015.
        Return If(Cache(299), Load(299, 4003, 12))
    End Function
    Public Shared Function GetString300() As String
        ' Ten bytes; 4015 + 10 = 4025.
        Return If(Cache(300), Load(300, 4015, 10))
    End Function
    Public Shared Function GetString301() As String
        ' Seventeen bytes from 4025 to 4042.
        Return If(Cache(301), Load(301, 4025, 17))
    End Function
    Public Shared Function GetString302() As String
        ' Eleven bytes starting where GetString301 ends; 4042 + 11 = 4053.
        Return If(Cache(302), Load(302, 4042, 11))
    End Function
    Public Shared Function GetString303() As String
        ' Ten bytes, 4053 to 4063.
        Return If(Cache(303), Load(303, 4053, 10))
    End Function
    Public Shared Function GetString304() As String
        ' Eighteen bytes; 4063 + 18 = 4081.
        Return If(Cache(304), Load(304, 4063, 18))
    End Function
    Public Shared Function GetString305() As String
        ' Twelve bytes from 4081 to 4093.
        Return If(Cache(305), Load(305, 4081, 12))
    End Function
    Public Shared Function GetString306() As String
        ' Eleven bytes; 4093 + 11 = 4104.
        Return If(Cache(306), Load(306, 4093, 11))
    End Function
    Public Shared Function GetString307() As String
        ' Twenty-three bytes, 4104 to 4127.
        Return If(Cache(307), Load(307, 4104, 23))
    End Function
    Public Shared Function GetString308() As String
        ' Seventeen bytes; 4127 + 17 = 4144.
        Return If(Cache(308), Load(308, 4127, 17))
    End Function
    Public Shared Function GetString309() As String
        ' Sixteen bytes from 4144 to 4160.
        Return If(Cache(309), Load(309, 4144, 16))
    End Function
    Public Shared Function GetString310() As String
        ' Twenty-two bytes starting where GetString309 ends; 4160 + 22 = 4182.
        Return If(Cache(310), Load(310, 4160, 22))
    End Function
    Public Shared Function GetString311() As String
        ' Sixteen bytes, 4182 to 4198. GetString312 adds sixteen more, up to 4214.
        Return If(Cache(311), Load(311, 4182, 16))
    End Function
    Public Shared Function GetString312() As String
        ' Sixteen bytes; 4198 + 16 = 4214.
        Return If(Cache(312), Load(312, 4198, 16))
    End Function
    Public Shared Function GetString313() As String
        ' Twenty bytes from 4214 to 4234.
        Return If(Cache(313), Load(313, 4214, 20))
    End Function
    Public Shared Function GetString314() As String
        ' Thirteen bytes; 4234 + 13 = 4247.
        Return If(Cache(314), Load(314, 4234, 13))
    End Function
    Public Shared Function GetString315() As String
        ' Eighteen bytes, 4247 to 4265.
        Return If(Cache(315), Load(315, 4247, 18))
    End Function
    Public Shared Function GetString316() As String
        ' Twenty bytes; 4265 + 20 = 4285.
        Return If(Cache(316), Load(316, 4265, 20))
    End Function
    Public Shared Function GetString317() As String
        ' Seventeen bytes from 4285 to 4302.
        Return If(Cache(317), Load(317, 4285, 17))
    End Function
    Public Shared Function GetString318() As String
        ' Eleven bytes starting where GetString317 ends; 4302 + 11 = 4313.
        Return If(Cache(318), Load(318, 4302, 11))
    End Function
    Public Shared Function GetString319() As String
        ' Fifteen bytes, 4313 to 4328.
        Return If(Cache(319), Load(319, 4313, 15))
    End Function
    Public Shared Function GetString320() As String
        ' Twenty bytes; 4328 + 20 = 4348.
        Return If(Cache(320), Load(320, 4328, 20))
    End Function
    Public Shared Function GetString321() As String
        ' Twenty-two bytes from 4348 to 4370.
        Return If(Cache(321), Load(321, 4348, 22))
    End Function
    Public Shared Function GetString322() As String
        ' Sixteen bytes; 4370 + 16 = 4386.
        Return If(Cache(322), Load(322, 4370, 16))
    End Function
    Public Shared Function GetString323() As String
        ' Nineteen bytes, 4386 to 4405.
        Return If(Cache(323), Load(323, 4386, 19))
    End Function
    Public Shared Function GetString324() As String
        ' Thirty bytes; 4405 + 30 = 4435.
        Return If(Cache(324), Load(324, 4405, 30))
    End Function
    Public Shared Function GetString325() As String
        ' Twenty-nine bytes from 4435 to 4464.
        Return If(Cache(325), Load(325, 4435, 29))
    End Function
    Public Shared Function GetString326() As String
        ' Twenty bytes starting where GetString325 ends; 4464 + 20 = 4484.
        Return If(Cache(326), Load(326, 4464, 20))
    End Function
    Public Shared Function GetString327() As String
        ' Thirty-four bytes, 4484 to 4518.
        Return If(Cache(327), Load(327, 4484, 34))
    End Function
    Public Shared Function GetString328() As String
        ' Thirty-six bytes; 4518 + 36 = 4554.
        Return If(Cache(328), Load(328, 4518, 36))
    End Function
    Public Shared Function GetString329() As String
        ' Twenty bytes from 4554 to 4574.
        Return If(Cache(329), Load(329, 4554, 20))
    End Function
    Public Shared Function GetString330() As String
        ' Thirty-nine bytes; 4574 + 39 = 4613.
        Return If(Cache(330), Load(330, 4574, 39))
    End Function
    Public Shared Function GetString331() As String
        ' Thirty-six bytes, 4613 to 4649.
        Return If(Cache(331), Load(331, 4613, 36))
    End Function
    Public Shared Function GetString332() As String
        ' Twenty-three bytes; 4649 + 23 = 4672.
        Return If(Cache(332), Load(332, 4649, 23))
    End Function
    Public Shared Function GetString333() As String
        ' Seventeen bytes from 4672 to 4689.
        Return If(Cache(333), Load(333, 4672, 17))
    End Function
    Public Shared Function GetString334() As String
        ' Sixteen bytes starting where GetString333 ends; 4689 + 16 = 4705.
        Return If(Cache(334), Load(334, 4689, 16))
    End Function
    Public Shared Function GetString335() As String
        ' Twenty bytes, 4705 to 4725.
        Return If(Cache(335), Load(335, 4705, 20))
    End Function
    Public Shared Function GetString336() As String
        ' Seventeen bytes; 4725 + 17 = 4742.
        Return If(Cache(336), Load(336, 4725, 17))
    End Function
    Public Shared Function GetString337() As String
        ' Sixteen bytes from 4742 to 4758.
        Return If(Cache(337), Load(337, 4742, 16))
    End Function
    Public Shared Function GetString338() As String
        ' Ten bytes; 4758 + 10 = 4768.
        Return If(Cache(338), Load(338, 4758, 10))
    End Function
    Public Shared Function GetString339() As String
        ' Thirty-three bytes from 4768. GetString339 to GetString344 are six spans of 32 to 42
        ' bytes, which together cover 223 bytes, from 4768 to 4991.
        Return If(Cache(339), Load(339, 4768, 33))
    End Function
    Public Shared Function GetString340() As String
        ' Thirty-two bytes, 4801 to 4833.
        Return If(Cache(340), Load(340, 4801, 32))
    End Function
    Public Shared Function GetString341() As String
        ' Thirty-seven bytes; 4833 + 37 = 4870.
        Return If(Cache(341), Load(341, 4833, 37))
    End Function
    Public Shared Function GetString342() As String
        ' Forty-two bytes from 4870 to 4912.
        Return If(Cache(342), Load(342, 4870, 42))
    End Function
    Public Shared Function GetString343() As String
        ' Forty bytes; 4912 + 40 = 4952.
        Return If(Cache(343), Load(343, 4912, 40))
    End Function
    Public Shared Function GetString344() As String
        ' Thirty-nine bytes, 4952 to 4991, the last of the six longer spans.
        Return If(Cache(344), Load(344, 4952, 39))
    End Function
    Public Shared Function GetString345() As String
        ' Eleven bytes starting where GetString344 ends; 4991 + 11 = 5002.
        Return If(Cache(345), Load(345, 4991, 11))
    End Function
    Public Shared Function GetString346() As String
        ' Sixteen bytes from 5002 to 5018.
        Return If(Cache(346), Load(346, 5002, 16))
    End Function
    Public Shared Function GetString347() As String
        ' Ten bytes; 5018 + 10 = 5028.
        Return If(Cache(347), Load(347, 5018, 10))
    End Function
    Public Shared Function GetString348() As String
        ' Eight bytes, 5028 to 5036.
        Return If(Cache(348), Load(348, 5028, 8))
    End Function
    Public Shared Function GetString349() As String
        ' Nine bytes; 5036 + 9 = 5045.
        Return If(Cache(349), Load(349, 5036, 9))
    End Function
    Public Shared Function GetString350() As String
        ' Four bytes from 5045 to 5049.
        Return If(Cache(350), Load(350, 5045, 4))
    End Function
    Public Shared Function GetString351() As String
        ' Six bytes; 5049 + 6 = 5055.
        Return If(Cache(351), Load(351, 5049, 6))
    End Function
    Public Shared Function GetString352() As String
        ' Eleven bytes, 5055 to 5066.
        Return If(Cache(352), Load(352, 5055, 11))
    End Function
    Public Shared Function GetString353() As String
        ' Six bytes starting where GetString352 ends; 5066 + 6 = 5072.
        Return If(Cache(353), Load(353, 5066, 6))
    End Function
    Public Shared Function GetString354() As String
        ' Forty-four bytes from 5072 to 5116.
        Return If(Cache(354), Load(354, 5072, 44))
    End Function
    Public Shared Function GetString355() As String
        ' Six bytes; 5116 + 6 = 5122.
        Return If(Cache(355), Load(355, 5116, 6))
    End Function
    Public Shared Function GetString356() As String
        ' Eight bytes, 5122 to 5130.
        Return If(Cache(356), Load(356, 5122, 8))
    End Function
    Public Shared Function GetString357() As String
        ' Forty-nine bytes; 5130 + 49 = 5179.
        Return If(Cache(357), Load(357, 5130, 49))
    End Function
    Public Shared Function GetString358() As String
        ' Eight bytes from 5179 to 5187.
        Return If(Cache(358), Load(358, 5179, 8))
    End Function
    Public Shared Function GetString359() As String
        ' Ten bytes; 5187 + 10 = 5197.
        Return If(Cache(359), Load(359, 5187, 10))
    End Function
    Public Shared Function GetString360() As String
        ' Twenty-one bytes, 5197 to 5218.
        Return If(Cache(360), Load(360, 5197, 21))
    End Function
    Public Shared Function GetString361() As String
        ' Four bytes starting where GetString360 ends; 5218 + 4 = 5222.
        Return If(Cache(361), Load(361, 5218, 4))
    End Function
    Public Shared Function GetString362() As String
        ' Eleven bytes from 5222 to 5233.
        Return If(Cache(362), Load(362, 5222, 11))
    End Function
    Public Shared Function GetString363() As String
        ' Eight bytes; 5233 + 8 = 5241.
        Return If(Cache(363), Load(363, 5233, 8))
    End Function
    Public Shared Function GetString364() As String
        ' Twelve bytes, 5241 to 5253.
        Return If(Cache(364), Load(364, 5241, 12))
    End Function
    Public Shared Function GetString365() As String
        ' Twenty-one bytes; 5253 + 21 = 5274.
        Return If(Cache(365), Load(365, 5253, 21))
    End Function
    Public Shared Function GetString366() As String
        ' Nineteen bytes from 5274 to 5293.
        Return If(Cache(366), Load(366, 5274, 19))
    End Function
    Public Shared Function GetString367() As String
        ' Twenty-one bytes; 5293 + 21 = 5314.
        Return If(Cache(367), Load(367, 5293, 21))
    End Function
    Public Shared Function GetString368() As String
        ' Four bytes, 5314 to 5318.
        Return If(Cache(368), Load(368, 5314, 4))
    End Function
    Public Shared Function GetString369() As String
        ' Twenty-two bytes starting where GetString368 ends; 5318 + 22 = 5340.
        Return If(Cache(369), Load(369, 5318, 22))
    End Function
    Public Shared Function GetString370() As String
        ' Five bytes from 5340 to 5345.
        Return If(Cache(370), Load(370, 5340, 5))
    End Function
    Public Shared Function GetString371() As String
        ' Thirty-three bytes; 5345 + 33 = 5378.
        Return If(Cache(371), Load(371, 5345, 33))
    End Function
    Public Shared Function GetString372() As String
        ' Eighteen bytes, 5378 to 5396.
        Return If(Cache(372), Load(372, 5378, 18))
    End Function
    Public Shared Function GetString373() As String
        ' Four bytes; 5396 + 4 = 5400.
        Return If(Cache(373), Load(373, 5396, 4))
    End Function
    Public Shared Function GetString374() As String
        ' Eighteen bytes from 5400 to 5418.
        Return If(Cache(374), Load(374, 5400, 18))
    End Function
    Public Shared Function GetString375() As String
        ' Eleven bytes; 5418 + 11 = 5429.
        Return If(Cache(375), Load(375, 5418, 11))
    End Function
    Public Shared Function GetString376() As String
        ' Eight bytes, 5429 to 5437.
        Return If(Cache(376), Load(376, 5429, 8))
    End Function
    Public Shared Function GetString377() As String
        ' Nineteen bytes starting where GetString376 ends; 5437 + 19 = 5456.
        Return If(Cache(377), Load(377, 5437, 19))
    End Function
    Public Shared Function GetString378() As String
        ' Eighteen bytes from 5456 to 5474.
        Return If(Cache(378), Load(378, 5456, 18))
    End Function
    Public Shared Function GetString379() As String
        ' Twelve bytes; 5474 + 12 = 5486.
        Return If(Cache(379), Load(379, 5474, 12))
    End Function
    Public Shared Function GetString380() As String
        ' Twenty-one bytes, 5486 to 5507. GetString381 takes the next twenty-one, up to 5528.
        Return If(Cache(380), Load(380, 5486, 21))
    End Function
    Public Shared Function GetString381() As String
        ' Twenty-one bytes; 5507 + 21 = 5528.
        Return If(Cache(381), Load(381, 5507, 21))
    End Function
    Public Shared Function GetString382() As String
        ' Nine bytes from 5528 to 5537.
        Return If(Cache(382), Load(382, 5528, 9))
    End Function
    Public Shared Function GetString383() As String
        ' Seventeen bytes; 5537 + 17 = 5554.
        Return If(Cache(383), Load(383, 5537, 17))
    End Function
    Public Shared Function GetString384() As String
        ' Ten bytes, 5554 to 5564.
        Return If(Cache(384), Load(384, 5554, 10))
    End Function
    Public Shared Function GetString385() As String
        ' Sixteen bytes starting where GetString384 ends; 5564 + 16 = 5580.
        Return If(Cache(385), Load(385, 5564, 16))
    End Function
    Public Shared Function GetString386() As String
        ' Seven bytes from 5580 to 5587.
        Return If(Cache(386), Load(386, 5580, 7))
    End Function
    Public Shared Function GetString387() As String
        ' Four bytes; 5587 + 4 = 5591, where the two-byte span of GetString388 begins.
        Return If(Cache(387), Load(387, 5587, 4))
    End Function
    Public Shared Function GetString388() As String
        ' Two-byte span at 5591. GetString389 begins at 5593.
        Return If(Cache(388), Load(388, 5591, 2))
    End Function
    Public Shared Function GetString389() As String
        ' Six bytes from 5593, right after the two-byte span at 5591.
        Return If(Cache(389), Load(389, 5593, 6))
    End Function
    Public Shared Function GetString390() As String
        ' Ten bytes, 5599 to 5609.
        Return If(Cache(390), Load(390, 5599, 10))
    End Function
    Public Shared Function GetString391() As String
        ' Seven bytes; 5609 + 7 = 5616.
        Return If(Cache(391), Load(391, 5609, 7))
    End Function
    Public Shared Function GetString392() As String
        ' Twenty bytes from 5616 to 5636, where GetString393's two bytes begin.
        Return If(Cache(392), Load(392, 5616, 20))
    End Function
    Public Shared Function GetString393() As String
        ' Two-byte span at 5636. GetString394 begins at 5638.
        Return If(Cache(393), Load(393, 5636, 2))
    End Function
    Public Shared Function GetString394() As String
        ' Thirteen bytes from 5638; 5638 + 13 = 5651.
        Return If(Cache(394), Load(394, 5638, 13))
    End Function
    Public Shared Function GetString395() As String
        ' Fifty-two bytes, 5651 to 5703.
        Return If(Cache(395), Load(395, 5651, 52))
    End Function
    Public Shared Function GetString396() As String
        ' Nine bytes starting where GetString395 ends; 5703 + 9 = 5712.
        Return If(Cache(396), Load(396, 5703, 9))
    End Function
    Public Shared Function GetString397() As String
        ' Twenty-one bytes from 5712 to 5733.
        Return If(Cache(397), Load(397, 5712, 21))
    End Function
    Public Shared Function GetString398() As String
        ' Ten bytes; 5733 + 10 = 5743.
        Return If(Cache(398), Load(398, 5733, 10))
    End Function
    Public Shared Function GetString399() As String
        ' Sixteen bytes, 5743 to 5759.
        Return If(Cache(399), Load(399, 5743, 16))
    End Function
    Public Shared Function GetString400() As String
        ' Twenty bytes; 5759 + 20 = 5779.
        Return If(Cache(400), Load(400, 5759, 20))
    End Function
    Public Shared Function GetString401() As String
        ' Nine bytes from 5779 to 5788.
        Return If(Cache(401), Load(401, 5779, 9))
    End Function
    Public Shared Function GetString402() As String
        ' Twenty-two bytes; 5788 + 22 = 5810.
        Return If(Cache(402), Load(402, 5788, 22))
    End Function
    Public Shared Function GetString403() As String
        ' Seven bytes, 5810 to 5817. GetString404 is seven bytes as well, ending at 5824.
        Return If(Cache(403), Load(403, 5810, 7))
    End Function
    Public Shared Function GetString404() As String
        ' Seven bytes; 5817 + 7 = 5824.
        Return If(Cache(404), Load(404, 5817, 7))
    End Function
    Public Shared Function GetString405() As String
        ' Five bytes from 5824, where GetString404 ends, up to 5829.
        Return If(Cache(405), Load(405, 5824, 5))
    End Function
    Public Shared Function GetString406() As String
        ' Eleven bytes; 5829 + 11 = 5840.
        Return If(Cache(406), Load(406, 5829, 11))
    End Function
    Public Shared Function GetString407() As String
        ' Six bytes, 5840 to 5846.
        Return If(Cache(407), Load(407, 5840, 6))
    End Function
    Public Shared Function GetString408() As String
        ' Ten bytes; 5846 + 10 = 5856.
        Return If(Cache(408), Load(408, 5846, 10))
    End Function
    Public Shared Function GetString409() As String
        ' Eight bytes from 5856 to 5864.
        Return If(Cache(409), Load(409, 5856, 8))
    End Function
    Public Shared Function GetString410() As String
        ' Six bytes; 5864 + 6 = 5870.
        Return If(Cache(410), Load(410, 5864, 6))
    End Function
    Public Shared Function GetString411() As String
        ' Nine bytes, 5870 to 5879.
        Return If(Cache(411), Load(411, 5870, 9))
    End Function
    Public Shared Function GetString412() As String
        ' Ten bytes starting where GetString411 ends; 5879 + 10 = 5889.
        Return If(Cache(412), Load(412, 5879, 10))
    End Function
    Public Shared Function GetString413() As String
        ' Seven bytes from 5889 to 5896.
        Return If(Cache(413), Load(413, 5889, 7))
    End Function
    Public Shared Function GetString414() As String
        ' Four bytes; 5896 + 4 = 5900.
        Return If(Cache(414), Load(414, 5896, 4))
    End Function
    Public Shared Function GetString415() As String
        ' Five bytes, 5900 to 5905, where the two single-byte spans begin.
        Return If(Cache(415), Load(415, 5900, 5))
    End Function
    Public Shared Function GetString416() As String
        ' One-byte span at 5905; it decodes to exactly one character. GetString417 covers the next
        ' byte, 5906.
        Return If(Cache(416), Load(416, 5905, 1))
    End Function
    Public Shared Function GetString417() As String
        ' One-byte span at 5906. GetString418 begins at 5907, right after it.
        Return If(Cache(417), Load(417, 5906, 1))
    End Function
    Public Shared Function GetString418() As String
        ' Eight bytes from 5907; 5907 + 8 = 5915.
        Return If(Cache(418), Load(418, 5907, 8))
    End Function
    Public Shared Function GetString419() As String
        ' Twenty-five bytes, 5915 to 5940.
        Return If(Cache(419), Load(419, 5915, 25))
    End Function
    Public Shared Function GetString420() As String
        ' Twenty-two bytes; 5940 + 22 = 5962.
        Return If(Cache(420), Load(420, 5940, 22))
    End Function
    Public Shared Function GetString421() As String
        ' Eight bytes from 5962 to 5970.
        Return If(Cache(421), Load(421, 5962, 8))
    End Function
    Public Shared Function GetString422() As String
        ' Twenty-three bytes starting where GetString421 ends; 5970 + 23 = 5993.
        Return If(Cache(422), Load(422, 5970, 23))
    End Function
    Public Shared Function GetString423() As String
        ' Fifty-two bytes, 5993 to 6045, the same count as GetString395.
        Return If(Cache(423), Load(423, 5993, 52))
    End Function
    Public Shared Function GetString424() As String
        ' Thirty-five bytes; 6045 + 35 = 6080.
        Return If(Cache(424), Load(424, 6045, 35))
    End Function
    Public Shared Function GetString425() As String
        ' Four bytes from 6080 to 6084.
        Return If(Cache(425), Load(425, 6080, 4))
    End Function
    Public Shared Function GetString426() As String
        ' Nineteen bytes; 6084 + 19 = 6103.
        Return If(Cache(426), Load(426, 6084, 19))
    End Function
    Public Shared Function GetString427() As String
        ' Eight bytes, 6103 to 6111, where the 88-byte span begins.
        Return If(Cache(427), Load(427, 6103, 8))
    End Function
    ''' <summary>
    ''' At 88 bytes this span is the longest in the table after GetString247's 109 bytes; every
    ''' other span is 70 bytes or shorter.
    ''' </summary>
    Public Shared Function GetString428() As String
        ' An 88-byte span. It ends at 6111 + 88 = 6199, where GetString429 begins.
        Return If(Cache(428), Load(428, 6111, 88))
    End Function
    Public Shared Function GetString429() As String
        ' Twenty-five bytes from 6199; 6199 + 25 = 6224.
        Return If(Cache(429), Load(429, 6199, 25))
    End Function
    Public Shared Function GetString430() As String
        ' Thirty-one bytes, 6224 to 6255.
        Return If(Cache(430), Load(430, 6224, 31))
    End Function
    Public Shared Function GetString431() As String
        ' Twenty-nine bytes; 6255 + 29 = 6284.
        Return If(Cache(431), Load(431, 6255, 29))
    End Function
    Public Shared Function GetString432() As String
        ' Twenty-eight bytes from 6284 to 6312.
        Return If(Cache(432), Load(432, 6284, 28))
    End Function
    Public Shared Function GetString433() As String
        ' Twelve bytes starting where GetString432 ends; 6312 + 12 = 6324.
        Return If(Cache(433), Load(433, 6312, 12))
    End Function
    Public Shared Function GetString434() As String
        ' Sixteen bytes, 6324 to 6340.
        Return If(Cache(434), Load(434, 6324, 16))
    End Function
    Public Shared Function GetString435() As String
        ' Twenty-five bytes; 6340 + 25 = 6365.
        Return If(Cache(435), Load(435, 6340, 25))
    End Function
    Public Shared Function GetString436() As String
        ' Twenty-three bytes from 6365 to 6388.
        Return If(Cache(436), Load(436, 6365, 23))
    End Function
    Public Shared Function GetString437() As String
        ' Three bytes; 6388 + 3 = 6391.
        Return If(Cache(437), Load(437, 6388, 3))
    End Function
    Public Shared Function GetString438() As String
        ' Four bytes, 6391 to 6395.
        Return If(Cache(438), Load(438, 6391, 4))
    End Function
    Public Shared Function GetString439() As String
        ' Ten bytes; 6395 + 10 = 6405. GetString440 takes ten more, up to 6415.
        Return If(Cache(439), Load(439, 6395, 10))
    End Function
    Public Shared Function GetString440() As String
        ' Ten bytes from 6405 to 6415.
        Return If(Cache(440), Load(440, 6405, 10))
    End Function
    Public Shared Function GetString441() As String
        ' Eight bytes starting where GetString440 ends; 6415 + 8 = 6423.
        Return If(Cache(441), Load(441, 6415, 8))
    End Function
    Public Shared Function GetString442() As String
        ' Nine bytes, 6423 to 6432.
        Return If(Cache(442), Load(442, 6423, 9))
    End Function
    Public Shared Function GetString443() As String
        ' Ten bytes; 6432 + 10 = 6442.
        Return If(Cache(443), Load(443, 6432, 10))
    End Function
    Public Shared Function GetString444() As String
        ' Twenty-four bytes from 6442 to 6466.
        Return If(Cache(444), Load(444, 6442, 24))
    End Function
    Public Shared Function GetString445() As String
        ' Six bytes; 6466 + 6 = 6472, where GetString446's two bytes begin.
        Return If(Cache(445), Load(445, 6466, 6))
    End Function
    Public Shared Function GetString446() As String
        ' Two-byte span at 6472. GetString447 begins at 6474.
        Return If(Cache(446), Load(446, 6472, 2))
    End Function
    Public Shared Function GetString447() As String
        ' Seven bytes from 6474; 6474 + 7 = 6481.
        Return If(Cache(447), Load(447, 6474, 7))
    End Function
    Public Shared Function GetString448() As String
        ' Ten bytes, 6481 to 6491.
        Return If(Cache(448), Load(448, 6481, 10))
    End Function
    Public Shared Function GetString449() As String
        ' Four bytes; 6491 + 4 = 6495.
        Return If(Cache(449), Load(449, 6491, 4))
    End Function
    Public Shared Function GetString450() As String
        ' Five bytes from 6495 to 6500.
        Return If(Cache(450), Load(450, 6495, 5))
    End Function
    Public Shared Function GetString451() As String
        ' Six bytes starting where GetString450 ends; 6500 + 6 = 6506.
        Return If(Cache(451), Load(451, 6500, 6))
    End Function
    Public Shared Function GetString452() As String
        ' Eleven bytes, 6506 to 6517.
        Return If(Cache(452), Load(452, 6506, 11))
    End Function
    Public Shared Function GetString453() As String
        ' Five bytes; 6517 + 5 = 6522.
        Return If(Cache(453), Load(453, 6517, 5))
    End Function
    Public Shared Function GetString454() As String
        ' Seven bytes from 6522 to 6529.
        Return If(Cache(454), Load(454, 6522, 7))
    End Function
    Public Shared Function GetString455() As String
        ' Four bytes; 6529 + 4 = 6533.
        Return If(Cache(455), Load(455, 6529, 4))
    End Function
    Public Shared Function GetString456() As String
        ' Six bytes, 6533 to 6539.
        Return If(Cache(456), Load(456, 6533, 6))
    End Function
    Public Shared Function GetString457() As String
        ' Twenty-three bytes; 6539 + 23 = 6562.
        Return If(Cache(457), Load(457, 6539, 23))
    End Function
    Public Shared Function GetString458() As String
        ' Twenty-four bytes from 6562. GetString459 takes another twenty-four, so the pair covers
        ' 6562 to 6610.
        Return If(Cache(458), Load(458, 6562, 24))
    End Function
    Public Shared Function GetString459() As String
        ' Twenty-four bytes; 6586 + 24 = 6610.
        Return If(Cache(459), Load(459, 6586, 24))
    End Function
    Public Shared Function GetString460() As String
        ' Nine bytes, 6610 to 6619.
        Return If(Cache(460), Load(460, 6610, 9))
    End Function
    Public Shared Function GetString461() As String
        ' Eleven bytes starting where GetString460 ends; 6619 + 11 = 6630.
        Return If(Cache(461), Load(461, 6619, 11))
    End Function
    Public Shared Function GetString462() As String
        ' Twelve bytes from 6630 to 6642.
        Return If(Cache(462), Load(462, 6630, 12))
    End Function
    Public Shared Function GetString463() As String
        ' Twenty-one bytes; 6642 + 21 = 6663.
        Return If(Cache(463), Load(463, 6642, 21))
    End Function
    Public Shared Function GetString464() As String
        ' Nine bytes, 6663 to 6672.
        Return If(Cache(464), Load(464, 6663, 9))
    End Function
    Public Shared Function GetString465() As String
        ' Seventeen bytes; 6672 + 17 = 6689.
        Return If(Cache(465), Load(465, 6672, 17))
    End Function
    Public Shared Function GetString466() As String
        ' Twelve bytes from 6689 to 6701.
        Return If(Cache(466), Load(466, 6689, 12))
    End Function
    Public Shared Function GetString467() As String
        ' Seven bytes; 6701 + 7 = 6708.
        Return If(Cache(467), Load(467, 6701, 7))
    End Function
    Public Shared Function GetString468() As String
        ' Six bytes, 6708 to 6714.
        Return If(Cache(468), Load(468, 6708, 6))
    End Function
    Public Shared Function GetString469() As String
        ' Eleven bytes starting where GetString468 ends; 6714 + 11 = 6725.
        Return If(Cache(469), Load(469, 6714, 11))
    End Function
    Public Shared Function GetString470() As String
        ' Fifteen bytes from 6725 to 6740.
        Return If(Cache(470), Load(470, 6725, 15))
    End Function
    Public Shared Function GetString471() As String
        ' Ten bytes; 6740 + 10 = 6750.
        Return If(Cache(471), Load(471, 6740, 10))
    End Function
    Public Shared Function GetString472() As String
        ' Sixteen bytes, 6750 to 6766.
        Return If(Cache(472), Load(472, 6750, 16))
    End Function
    Public Shared Function GetString473() As String
        ' Fourteen bytes; 6766 + 14 = 6780.
        Return If(Cache(473), Load(473, 6766, 14))
    End Function
    Public Shared Function GetString474() As String
        ' Sixteen bytes from 6780 to 6796.
        Return If(Cache(474), Load(474, 6780, 16))
    End Function
    Public Shared Function GetString475() As String
        ' Fourteen bytes; 6796 + 14 = 6810. GetString476 takes fourteen more, up to 6824.
        Return If(Cache(475), Load(475, 6796, 14))
    End Function
    Public Shared Function GetString476() As String
        ' Fourteen bytes, 6810 to 6824.
        Return If(Cache(476), Load(476, 6810, 14))
    End Function
    Public Shared Function GetString477() As String
        ' Sixteen bytes starting where GetString476 ends; 6824 + 16 = 6840.
        Return If(Cache(477), Load(477, 6824, 16))
    End Function
    Public Shared Function GetString478() As String
        ' Thirty-six bytes from 6840 to 6876.
        Return If(Cache(478), Load(478, 6840, 36))
    End Function
    Public Shared Function GetString479() As String
        ' Ten bytes; 6876 + 10 = 6886.
        Return If(Cache(479), Load(479, 6876, 10))
    End Function
    Public Shared Function GetString480() As String
        ' Eighteen bytes, 6886 to 6904.
        Return If(Cache(480), Load(480, 6886, 18))
    End Function
    Public Shared Function GetString481() As String
        ' Eleven bytes; 6904 + 11 = 6915.
        Return If(Cache(481), Load(481, 6904, 11))
    End Function
    Public Shared Function GetString482() As String
        ' Eighteen bytes from 6915 to 6933.
        Return If(Cache(482), Load(482, 6915, 18))
    End Function
    Public Shared Function GetString483() As String
        ' Eleven bytes; 6933 + 11 = 6944.
        Return If(Cache(483), Load(483, 6933, 11))
    End Function
    Public Shared Function GetString484() As String
        ' Nine bytes, 6944 to 6953.
        Return If(Cache(484), Load(484, 6944, 9))
    End Function
    Public Shared Function GetString485() As String
        ' Fifteen bytes starting where GetString484 ends; 6953 + 15 = 6968.
        Return If(Cache(485), Load(485, 6953, 15))
    End Function
    Public Shared Function GetString486() As String
        ' Ten bytes from 6968 to 6978.
        Return If(Cache(486), Load(486, 6968, 10))
    End Function
    Public Shared Function GetString487() As String
        ' Twenty-three bytes; 6978 + 23 = 7001.
        Return If(Cache(487), Load(487, 6978, 23))
    End Function
    Public Shared Function GetString488() As String
        ' Seventeen bytes, 7001 to 7018.
        Return If(Cache(488), Load(488, 7001, 17))
    End Function
    Public Shared Function GetString489() As String
        ' Nine bytes; 7018 + 9 = 7027.
        Return If(Cache(489), Load(489, 7018, 9))
    End Function
    Public Shared Function GetString490() As String
        ' Ten bytes from 7027 to 7037.
        Return If(Cache(490), Load(490, 7027, 10))
    End Function
    Public Shared Function GetString491() As String
        ' Sixteen bytes; 7037 + 16 = 7053. GetString492 takes sixteen more, up to 7069.
        Return If(Cache(491), Load(491, 7037, 16))
    End Function
    Public Shared Function GetString492() As String
        ' Sixteen bytes, 7053 to 7069.
        Return If(Cache(492), Load(492, 7053, 16))
    End Function
    Public Shared Function GetString493() As String
        ' Nine bytes starting where GetString492 ends; 7069 + 9 = 7078.
        Return If(Cache(493), Load(493, 7069, 9))
    End Function
    Public Shared Function GetString494() As String
        ' Eleven bytes from 7078 to 7089.
        Return If(Cache(494), Load(494, 7078, 11))
    End Function
    Public Shared Function GetString495() As String
        ' Ten bytes; 7089 + 10 = 7099.
        Return If(Cache(495), Load(495, 7089, 10))
    End Function
    Public Shared Function GetString496() As String
        ' Sixteen bytes, 7099 to 7115. The next span is sixteen bytes too, ending at 7131.
        Return If(Cache(496), Load(496, 7099, 16))
    End Function
    Public Shared Function GetString497() As String
        ' Sixteen bytes; 7115 + 16 = 7131.
        Return If(Cache(497), Load(497, 7115, 16))
    End Function
    Public Shared Function GetString498() As String
        ' Nine bytes from 7131 to 7140.
        Return If(Cache(498), Load(498, 7131, 9))
    End Function
    Public Shared Function GetString499() As String
        ' Six bytes; 7140 + 6 = 7146.
        Return If(Cache(499), Load(499, 7140, 6))
    End Function
    Public Shared Function GetString500() As String
        ' Ten bytes, 7146 to 7156.
        Return If(Cache(500), Load(500, 7146, 10))
    End Function
    Public Shared Function GetString501() As String
        ' Eleven bytes starting where GetString500 ends; 7156 + 11 = 7167.
        Return If(Cache(501), Load(501, 7156, 11))
    End Function
    Public Shared Function GetString502() As String
        ' Eight bytes from 7167 to 7175.
        Return If(Cache(502), Load(502, 7167, 8))
    End Function
    Public Shared Function GetString503() As String
        ' Seven bytes; 7175 + 7 = 7182.
        Return If(Cache(503), Load(503, 7175, 7))
    End Function
    Public Shared Function GetString504() As String
        ' Nine bytes, 7182 to 7191.
        Return If(Cache(504), Load(504, 7182, 9))
    End Function
    Public Shared Function GetString505() As String
        ' Seventeen bytes; 7191 + 17 = 7208.
        Return If(Cache(505), Load(505, 7191, 17))
    End Function
    Public Shared Function GetString506() As String
        ' Ten bytes from 7208 to 7218.
        Return If(Cache(506), Load(506, 7208, 10))
    End Function
    Public Shared Function GetString507() As String
        ' Eight bytes; 7218 + 8 = 7226.
        Return If(Cache(507), Load(507, 7218, 8))
    End Function
    Public Shared Function GetString508() As String
        ' Nine bytes, 7226 to 7235.
        Return If(Cache(508), Load(508, 7226, 9))
    End Function
    Public Shared Function GetString509() As String
        ' Ten bytes starting where GetString508 ends; 7235 + 10 = 7245.
        Return If(Cache(509), Load(509, 7235, 10))
    End Function
    Public Shared Function GetString510() As String
        ' Seven bytes from 7245 to 7252.
        Return If(Cache(510), Load(510, 7245, 7))
    End Function
    Public Shared Function GetString511() As String
        ' Four bytes; 7252 + 4 = 7256.
        Return If(Cache(511), Load(511, 7252, 4))
    End Function
    Public Shared Function GetString512() As String
        ' Three bytes, 7256 to 7259.
        Return If(Cache(512), Load(512, 7256, 3))
    End Function
    Public Shared Function GetString513() As String
        ' Thirteen bytes; 7259 + 13 = 7272.
        Return If(Cache(513), Load(513, 7259, 13))
    End Function
    Public Shared Function GetString514() As String
        ' Six bytes from 7272 to 7278.
        Return If(Cache(514), Load(514, 7272, 6))
    End Function
    Public Shared Function GetString515() As String
        ' Fifteen bytes; 7278 + 15 = 7293.
        Return If(Cache(515), Load(515, 7278, 15))
    End Function
    Public Shared Function GetString516() As String
        ' Six bytes, 7293 to 7299. GetString517 is six bytes too, ending at 7305.
        Return If(Cache(516), Load(516, 7293, 6))
    End Function
    Public Shared Function GetString517() As String
        ' Six bytes; 7299 + 6 = 7305.
        Return If(Cache(517), Load(517, 7299, 6))
    End Function
    Public Shared Function GetString518() As String
        ' Five bytes from 7305, where GetString517 ends, up to 7310.
        Return If(Cache(518), Load(518, 7305, 5))
    End Function
    Public Shared Function GetString519() As String
        ' Six bytes; 7310 + 6 = 7316.
        Return If(Cache(519), Load(519, 7310, 6))
    End Function
    Public Shared Function GetString520() As String
        ' Nine bytes, 7316 to 7325.
        Return If(Cache(520), Load(520, 7316, 9))
    End Function
    Public Shared Function GetString521() As String
        ' Sixteen bytes; 7325 + 16 = 7341.
        Return If(Cache(521), Load(521, 7325, 16))
    End Function
    Public Shared Function GetString522() As String
        ' Eleven bytes from 7341 to 7352.
        Return If(Cache(522), Load(522, 7341, 11))
    End Function
    Public Shared Function GetString523() As String
        ' Eight bytes; 7352 + 8 = 7360.
        Return If(Cache(523), Load(523, 7352, 8))
    End Function
    Public Shared Function GetString524() As String
        ' Twelve bytes, 7360 to 7372.
        Return If(Cache(524), Load(524, 7360, 12))
    End Function
    Public Shared Function GetString525() As String
        ' Nine bytes; 7372 + 9 = 7381. GetString526 takes nine more, up to 7390.
        Return If(Cache(525), Load(525, 7372, 9))
    End Function
    Public Shared Function GetString526() As String
        ' Nine bytes from 7381 to 7390.
        Return If(Cache(526), Load(526, 7381, 9))
    End Function
    Public Shared Function GetString527() As String
        ' Five bytes starting where GetString526 ends; 7390 + 5 = 7395.
        Return If(Cache(527), Load(527, 7390, 5))
    End Function
    Public Shared Function GetString528() As String
        ' Three bytes, 7395 to 7398, where the two one-byte spans begin.
        Return If(Cache(528), Load(528, 7395, 3))
    End Function
    Public Shared Function GetString529() As String
        ' One-byte span at 7398, followed directly by another one-byte span at 7399.
        Return If(Cache(529), Load(529, 7398, 1))
    End Function
    Public Shared Function GetString530() As String
        ' One-byte span at 7399. The two-byte spans of GetString531 to GetString538 follow it from
        ' 7400.
        Return If(Cache(530), Load(530, 7399, 1))
    End Function
    Public Shared Function GetString531() As String
        ' First of eight consecutive two-byte spans, covering 7400 to 7415. A two-byte span
        ' decodes to one character if it holds a single two-byte UTF-8 sequence, and to two
        ' characters if it holds two ASCII bytes.
        Return If(Cache(531), Load(531, 7400, 2))
    End Function
    Public Shared Function GetString532() As String
        ' Second two-byte span, 7402 to 7404.
        Return If(Cache(532), Load(532, 7402, 2))
    End Function
    Public Shared Function GetString533() As String
        ' Third two-byte span, 7404 to 7406.
        Return If(Cache(533), Load(533, 7404, 2))
    End Function
    Public Shared Function GetString534() As String
        ' Fourth two-byte span, 7406 to 7408.
        Return If(Cache(534), Load(534, 7406, 2))
    End Function
    Public Shared Function GetString535() As String
        ' Fifth two-byte span, 7408 to 7410.
        Return If(Cache(535), Load(535, 7408, 2))
    End Function
    Public Shared Function GetString536() As String
        ' Sixth two-byte span, 7410 to 7412.
        Return If(Cache(536), Load(536, 7410, 2))
    End Function
    Public Shared Function GetString537() As String
        ' Seventh two-byte span, 7412 to 7414.
        Return If(Cache(537), Load(537, 7412, 2))
    End Function
    Public Shared Function GetString538() As String
        ' Last of the eight two-byte spans. It ends at 7414 + 2 = 7416, where GetString539 begins.
        Return If(Cache(538), Load(538, 7414, 2))
    End Function
    Public Shared Function GetString539() As String
        ' Fourteen bytes from 7416, after the eight two-byte spans; 7416 + 14 = 7430.
        Return If(Cache(539), Load(539, 7416, 14))
    End Function
    Public Shared Function GetString540() As String
        ' Six bytes, 7430 to 7436.
        Return If(Cache(540), Load(540, 7430, 6))
    End Function
    Public Shared Function GetString541() As String
        ' Eighteen bytes; 7436 + 18 = 7454.
        Return If(Cache(541), Load(541, 7436, 18))
    End Function
    Public Shared Function GetString542() As String
        ' Fourteen bytes from 7454 to 7468.
        Return If(Cache(542), Load(542, 7454, 14))
    End Function
    Public Shared Function GetString543() As String
        ' Seventeen bytes starting where GetString542 ends; 7468 + 17 = 7485.
        Return If(Cache(543), Load(543, 7468, 17))
    End Function
    Public Shared Function GetString544() As String
        ' Nine bytes, 7485 to 7494.
        Return If(Cache(544), Load(544, 7485, 9))
    End Function
    Public Shared Function GetString545() As String
        ' Seventeen bytes; 7494 + 17 = 7511. GetString546 adds seventeen more, up to 7528.
        Return If(Cache(545), Load(545, 7494, 17))
    End Function
    Public Shared Function GetString546() As String
        ' Seventeen bytes from 7511 to 7528.
        Return If(Cache(546), Load(546, 7511, 17))
    End Function
    Public Shared Function GetString547() As String
        ' Six bytes; 7528 + 6 = 7534.
        Return If(Cache(547), Load(547, 7528, 6))
    End Function
    Public Shared Function GetString548() As String
        ' Fourteen bytes, 7534 to 7548.
        Return If(Cache(548), Load(548, 7534, 14))
    End Function
    Public Shared Function GetString549() As String
        ' Eight bytes; 7548 + 8 = 7556.
        Return If(Cache(549), Load(549, 7548, 8))
    End Function
    Public Shared Function GetString550() As String
        ' Five bytes from 7556 to 7561.
        Return If(Cache(550), Load(550, 7556, 5))
    End Function
    Public Shared Function GetString551() As String
        ' Nine bytes starting where GetString550 ends; 7561 + 9 = 7570.
        Return If(Cache(551), Load(551, 7561, 9))
    End Function
    Public Shared Function GetString552() As String
        ' Twelve bytes, 7570 to 7582.
        Return If(Cache(552), Load(552, 7570, 12))
    End Function
    Public Shared Function GetString553() As String
        ' Seven bytes; 7582 + 7 = 7589.
        Return If(Cache(553), Load(553, 7582, 7))
    End Function
    Public Shared Function GetString554() As String
        ' Ten bytes from 7589 to 7599.
        Return If(Cache(554), Load(554, 7589, 10))
    End Function
    Public Shared Function GetString555() As String
        ' Twelve bytes; 7599 + 12 = 7611.
        Return If(Cache(555), Load(555, 7599, 12))
    End Function
    Public Shared Function GetString556() As String
        ' Twenty bytes, 7611 to 7631.
        Return If(Cache(556), Load(556, 7611, 20))
    End Function
    Public Shared Function GetString557() As String
        ' Eight bytes; 7631 + 8 = 7639.
        Return If(Cache(557), Load(557, 7631, 8))
    End Function
    Public Shared Function GetString558() As String
        ' Thirteen bytes from 7639 to 7652.
        Return If(Cache(558), Load(558, 7639, 13))
    End Function
    Public Shared Function GetString559() As String
        ' Seven bytes starting where GetString558 ends; 7652 + 7 = 7659.
        Return If(Cache(559), Load(559, 7652, 7))
    End Function
    Public Shared Function GetString560() As String
        ' Eleven bytes, 7659 to 7670.
        Return If(Cache(560), Load(560, 7659, 11))
    End Function
    Public Shared Function GetString561() As String
        ' Thirteen bytes; 7670 + 13 = 7683.
        Return If(Cache(561), Load(561, 7670, 13))
    End Function
    Public Shared Function GetString562() As String
        ' Nine bytes from 7683 to 7692.
        Return If(Cache(562), Load(562, 7683, 9))
    End Function
    Public Shared Function GetString563() As String
        ' Twenty bytes; 7692 + 20 = 7712.
        Return If(Cache(563), Load(563, 7692, 20))
    End Function
    Public Shared Function GetString564() As String
        ' Ten bytes, 7712 to 7722.
        Return If(Cache(564), Load(564, 7712, 10))
    End Function
    Public Shared Function GetString565() As String
        ' Nine bytes; 7722 + 9 = 7731.
        Return If(Cache(565), Load(565, 7722, 9))
    End Function
    Public Shared Function GetString566() As String
        ' Seven bytes from 7731. GetString566 to GetString573 are eight short spans of five to
        ' seven bytes, which together cover 49 bytes, from 7731 to 7780.
        Return If(Cache(566), Load(566, 7731, 7))
    End Function
    Public Shared Function GetString567() As String
        ' Six bytes, 7738 to 7744.
        Return If(Cache(567), Load(567, 7738, 6))
    End Function
    Public Shared Function GetString568() As String
        ' Seven bytes; 7744 + 7 = 7751.
        Return If(Cache(568), Load(568, 7744, 7))
    End Function
    Public Shared Function GetString569() As String
        ' Five bytes from 7751 to 7756.
        Return If(Cache(569), Load(569, 7751, 5))
    End Function
    Public Shared Function GetString570() As String
        ' Six bytes; 7756 + 6 = 7762.
        Return If(Cache(570), Load(570, 7756, 6))
    End Function
    Public Shared Function GetString571() As String
        ' Seven bytes, 7762 to 7769.
        Return If(Cache(571), Load(571, 7762, 7))
    End Function
    Public Shared Function GetString572() As String
        ' Six bytes; 7769 + 6 = 7775.
        Return If(Cache(572), Load(572, 7769, 6))
    End Function
    Public Shared Function GetString573() As String
        ' Five bytes from 7775 to 7780, the last of the short run.
        Return If(Cache(573), Load(573, 7775, 5))
    End Function
    Public Shared Function GetString574() As String
        ' Nine bytes; 7780 + 9 = 7789, where the pair of two-byte spans begins.
        Return If(Cache(574), Load(574, 7780, 9))
    End Function
    Public Shared Function GetString575() As String
        ' Two-byte span at 7789, followed directly by another two-byte span at 7791.
        Return If(Cache(575), Load(575, 7789, 2))
    End Function
    Public Shared Function GetString576() As String
        ' Two-byte span at 7791. GetString577 begins at 7793, right after it.
        Return If(Cache(576), Load(576, 7791, 2))
    End Function
    Public Shared Function GetString577() As String
        ' Seven bytes from 7793; 7793 + 7 = 7800.
        Return If(Cache(577), Load(577, 7793, 7))
    End Function
    Public Shared Function GetString578() As String
        ' Six bytes from 7800. GetString578 to GetString582 are five 6-byte spans at 7800, 7806,
        ' 7812, 7818 and 7824, which cover 30 bytes and end at 7830.
        Return If(Cache(578), Load(578, 7800, 6))
    End Function
    Public Shared Function GetString579() As String
        Return If(Cache(579), Load(579, 7806, 6))
    End Function
    Public Shared Function GetString580() As String
        Return If(Cache(580), Load(580, 7812, 6))
    End Function
    Public Shared Function GetString581() As String
        Return If(Cache(581), Load(581, 7818, 6))
    End Function
    Public Shared Function GetString582() As String
        ' Last of the five 6-byte spans; 7824 + 6 = 7830, where GetString583's two bytes begin.
        Return If(Cache(582), Load(582, 7824, 6))
    End Function
    Public Shared Function GetString583() As String
        ' Two-byte span at 7830. GetString584 begins at 7832.
        Return If(Cache(583), Load(583, 7830, 2))
    End Function
    Public Shared Function GetString584() As String
        ' Six bytes from 7832, after the two-byte span. GetString585 takes six more, up to 7844.
        Return If(Cache(584), Load(584, 7832, 6))
    End Function
    Public Shared Function GetString585() As String
        ' Six bytes; 7838 + 6 = 7844.
        Return If(Cache(585), Load(585, 7838, 6))
    End Function
    Public Shared Function GetString586() As String
        ' Fourteen bytes, 7844 to 7858.
        Return If(Cache(586), Load(586, 7844, 14))
    End Function
    Public Shared Function GetString587() As String
        ' Twenty-eight bytes; 7858 + 28 = 7886.
        Return If(Cache(587), Load(587, 7858, 28))
    End Function
    Public Shared Function GetString588() As String
        ' Twelve bytes from 7886, where GetString587 ends, up to 7898.
        Return If(Cache(588), Load(588, 7886, 12))
    End Function
    Public Shared Function GetString589() As String
        ' Seven bytes; 7898 + 7 = 7905.
        Return If(Cache(589), Load(589, 7898, 7))
    End Function
    Public Shared Function GetString590() As String
        ' Nine bytes, 7905 to 7914.
        Return If(Cache(590), Load(590, 7905, 9))
    End Function
    Public Shared Function GetString591() As String
        ' Eight bytes; 7914 + 8 = 7922.
        Return If(Cache(591), Load(591, 7914, 8))
    End Function
    Public Shared Function GetString592() As String
        ' Six bytes from 7922 to 7928.
        Return If(Cache(592), Load(592, 7922, 6))
    End Function
    Public Shared Function GetString593() As String
        ' Ten bytes; 7928 + 10 = 7938.
        Return If(Cache(593), Load(593, 7928, 10))
    End Function
    Public Shared Function GetString594() As String
        ' Seven bytes, 7938 to 7945.
        Return If(Cache(594), Load(594, 7938, 7))
    End Function
    Public Shared Function GetString595() As String
        ' Eleven bytes starting where GetString594 ends; 7945 + 11 = 7956.
        Return If(Cache(595), Load(595, 7945, 11))
    End Function
    Public Shared Function GetString596() As String
        ' Seventeen bytes from 7956 to 7973.
        Return If(Cache(596), Load(596, 7956, 17))
    End Function
    Public Shared Function GetString597() As String
        ' Seven bytes; 7973 + 7 = 7980.
        Return If(Cache(597), Load(597, 7973, 7))
    End Function
    Public Shared Function GetString598() As String
        ' Sixteen bytes, 7980 to 7996.
        Return If(Cache(598), Load(598, 7980, 16))
    End Function
    Public Shared Function GetString599() As String
        ' Ten bytes; 7996 + 10 = 8006. GetString600 takes ten more, up to 8016.
        Return If(Cache(599), Load(599, 7996, 10))
    End Function
    Public Shared Function GetString600() As String
        ' Ten bytes from 8006 to 8016.
        Return If(Cache(600), Load(600, 8006, 10))
    End Function
    Public Shared Function GetString601() As String
        ' Eight bytes starting where GetString600 ends; 8016 + 8 = 8024.
        Return If(Cache(601), Load(601, 8016, 8))
    End Function
    Public Shared Function GetString602() As String
        ' Nine bytes, 8024 to 8033.
        Return If(Cache(602), Load(602, 8024, 9))
    End Function
    Public Shared Function GetString603() As String
        ' Eight bytes; 8033 + 8 = 8041.
        Return If(Cache(603), Load(603, 8033, 8))
    End Function
    Public Shared Function GetString604() As String
        ' Eleven bytes from 8041 to 8052.
        Return If(Cache(604), Load(604, 8041, 11))
    End Function
    Public Shared Function GetString605() As String
        ' Ten bytes; 8052 + 10 = 8062.
        Return If(Cache(605), Load(605, 8052, 10))
    End Function
    Public Shared Function GetString606() As String
        ' Nineteen bytes, 8062 to 8081.
        Return If(Cache(606), Load(606, 8062, 19))
    End Function
    Public Shared Function GetString607() As String
        ' Ten bytes; 8081 + 10 = 8091. The next getter also takes ten, up to 8101.
        Return If(Cache(607), Load(607, 8081, 10))
    End Function
    Public Shared Function GetString608() As String
        ' Ten bytes from 8091 to 8101.
        Return If(Cache(608), Load(608, 8091, 10))
    End Function
    Public Shared Function GetString609() As String
        ' Seven bytes from 8101. GetString609 to GetString613 alternate seven- and six-byte spans:
        ' 7 + 6 + 7 + 6 + 7 = 33 bytes, from 8101 to 8134.
        Return If(Cache(609), Load(609, 8101, 7))
    End Function
    Public Shared Function GetString610() As String
        ' Six bytes, 8108 to 8114.
        Return If(Cache(610), Load(610, 8108, 6))
    End Function
    Public Shared Function GetString611() As String
        ' Seven bytes; 8114 + 7 = 8121.
        Return If(Cache(611), Load(611, 8114, 7))
    End Function
    Public Shared Function GetString612() As String
        ' Six bytes from 8121 to 8127.
        Return If(Cache(612), Load(612, 8121, 6))
    End Function
    Public Shared Function GetString613() As String
        ' Seven bytes; 8127 + 7 = 8134.
        Return If(Cache(613), Load(613, 8127, 7))
    End Function
    Public Shared Function GetString614() As String
        ' Twelve bytes, 8134 to 8146.
        Return If(Cache(614), Load(614, 8134, 12))
    End Function
    Public Shared Function GetString615() As String
        ' Nine bytes starting where GetString614 ends; 8146 + 9 = 8155.
        Return If(Cache(615), Load(615, 8146, 9))
    End Function
    Public Shared Function GetString616() As String
        ' Twenty-two bytes from 8155 to 8177.
        Return If(Cache(616), Load(616, 8155, 22))
    End Function
    Public Shared Function GetString617() As String
        ' Nine bytes; 8177 + 9 = 8186.
        Return If(Cache(617), Load(617, 8177, 9))
    End Function
    Public Shared Function GetString618() As String
        ' Twenty bytes, 8186 to 8206.
        Return If(Cache(618), Load(618, 8186, 20))
    End Function
    Public Shared Function GetString619() As String
        ' Ten bytes; 8206 + 10 = 8216.
        Return If(Cache(619), Load(619, 8206, 10))
    End Function
    Public Shared Function GetString620() As String
        ' Four bytes from 8216 to 8220.
        Return If(Cache(620), Load(620, 8216, 4))
    End Function
    Public Shared Function GetString621() As String
        ' Seven bytes; 8220 + 7 = 8227.
        Return If(Cache(621), Load(621, 8220, 7))
    End Function
    Public Shared Function GetString622() As String
        ' Twenty bytes, 8227 to 8247.
        Return If(Cache(622), Load(622, 8227, 20))
    End Function
    Public Shared Function GetString623() As String
        ' Six bytes starting where GetString622 ends; 8247 + 6 = 8253.
        Return If(Cache(623), Load(623, 8247, 6))
    End Function
    Public Shared Function GetString624() As String
        ' Nine bytes from 8253 to 8262.
        Return If(Cache(624), Load(624, 8253, 9))
    End Function
    Public Shared Function GetString625() As String
        ' Twelve bytes; 8262 + 12 = 8274.
        Return If(Cache(625), Load(625, 8262, 12))
    End Function
    Public Shared Function GetString626() As String
        ' Eleven bytes, 8274 to 8285.
        Return If(Cache(626), Load(626, 8274, 11))
    End Function
    Public Shared Function GetString627() As String
        ' Six bytes; 8285 + 6 = 8291.
        Return If(Cache(627), Load(627, 8285, 6))
    End Function
    Public Shared Function GetString628() As String
        ' Seven bytes from 8291 to 8298.
        Return If(Cache(628), Load(628, 8291, 7))
    End Function
    Public Shared Function GetString629() As String
        ' Twenty-six bytes; 8298 + 26 = 8324.
        Return If(Cache(629), Load(629, 8298, 26))
    End Function
    Public Shared Function GetString630() As String
        ' Ten bytes, 8324 to 8334. GetString631 takes ten more, up to 8344.
        Return If(Cache(630), Load(630, 8324, 10))
    End Function
    Public Shared Function GetString631() As String
        ' Ten bytes; 8334 + 10 = 8344.
        Return If(Cache(631), Load(631, 8334, 10))
    End Function
    Public Shared Function GetString632() As String
        ' Twelve bytes from 8344, where GetString631 ends, up to 8356.
        Return If(Cache(632), Load(632, 8344, 12))
    End Function
    Public Shared Function GetString633() As String
        ' Twenty-three bytes; 8356 + 23 = 8379.
        Return If(Cache(633), Load(633, 8356, 23))
    End Function
    Public Shared Function GetString634() As String
        ' Fifteen bytes, 8379 to 8394.
        Return If(Cache(634), Load(634, 8379, 15))
    End Function
    Public Shared Function GetString635() As String
        ' Twenty-five bytes; 8394 + 25 = 8419.
        Return If(Cache(635), Load(635, 8394, 25))
    End Function
    Public Shared Function GetString636() As String
        ' Twenty-two bytes from 8419 to 8441.
        Return If(Cache(636), Load(636, 8419, 22))
    End Function
    Public Shared Function GetString637() As String
        ' Six bytes; 8441 + 6 = 8447.
        Return If(Cache(637), Load(637, 8441, 6))
    End Function
    Public Shared Function GetString638() As String
        ' Ten bytes, 8447 to 8457.
        Return If(Cache(638), Load(638, 8447, 10))
    End Function
    Public Shared Function GetString639() As String
        ' Twelve bytes starting where GetString638 ends; 8457 + 12 = 8469.
        Return If(Cache(639), Load(639, 8457, 12))
    End Function
    Public Shared Function GetString640() As String
        ' Thirteen bytes from 8469 to 8482.
        Return If(Cache(640), Load(640, 8469, 13))
    End Function
    Public Shared Function GetString641() As String
        ' Twelve bytes; 8482 + 12 = 8494.
        Return If(Cache(641), Load(641, 8482, 12))
    End Function
    Public Shared Function GetString642() As String
        ' Thirteen bytes, 8494 to 8507.
        Return If(Cache(642), Load(642, 8494, 13))
    End Function
    Public Shared Function GetString643() As String
        ' Eleven bytes; 8507 + 11 = 8518.
        Return If(Cache(643), Load(643, 8507, 11))
    End Function
    Public Shared Function GetString644() As String
        ' Six bytes from 8518 to 8524.
        Return If(Cache(644), Load(644, 8518, 6))
    End Function
    Public Shared Function GetString645() As String
        ' Ten bytes; 8524 + 10 = 8534.
        Return If(Cache(645), Load(645, 8524, 10))
    End Function
    Public Shared Function GetString646() As String
        ' Seven bytes, 8534 to 8541.
        Return If(Cache(646), Load(646, 8534, 7))
    End Function
    Public Shared Function GetString647() As String
        ' Eighteen bytes starting where GetString646 ends; 8541 + 18 = 8559.
        Return If(Cache(647), Load(647, 8541, 18))
    End Function
    Public Shared Function GetString648() As String
        ' Nine bytes from 8559 to 8568.
        Return If(Cache(648), Load(648, 8559, 9))
    End Function
    Public Shared Function GetString649() As String
        ' Eight bytes; 8568 + 8 = 8576.
        Return If(Cache(649), Load(649, 8568, 8))
    End Function
    Public Shared Function GetString650() As String
        ' Twelve bytes, 8576 to 8588.
        Return If(Cache(650), Load(650, 8576, 12))
    End Function
    Public Shared Function GetString651() As String
        ' Six bytes; 8588 + 6 = 8594.
        Return If(Cache(651), Load(651, 8588, 6))
    End Function
    Public Shared Function GetString652() As String
        ' Seven bytes from 8594. GetString652 to GetString657 are six 7-byte spans at 8594, 8601,
        ' 8608, 8615, 8622 and 8629, which cover 42 bytes and end at 8636.
        Return If(Cache(652), Load(652, 8594, 7))
    End Function
    Public Shared Function GetString653() As String
        Return If(Cache(653), Load(653, 8601, 7))
    End Function
    Public Shared Function GetString654() As String
        Return If(Cache(654), Load(654, 8608, 7))
    End Function
    Public Shared Function GetString655() As String
        Return If(Cache(655), Load(655, 8615, 7))
    End Function
    Public Shared Function GetString656() As String
        Return If(Cache(656), Load(656, 8622, 7))
    End Function
    Public Shared Function GetString657() As String
        ' Last of the six 7-byte spans; 8629 + 7 = 8636.
        Return If(Cache(657), Load(657, 8629, 7))
    End Function
    Public Shared Function GetString658() As String
        ' Nineteen bytes, 8636 to 8655.
        Return If(Cache(658), Load(658, 8636, 19))
    End Function
    Public Shared Function GetString659() As String
        ' Six bytes; 8655 + 6 = 8661.
        Return If(Cache(659), Load(659, 8655, 6))
    End Function
    Public Shared Function GetString660() As String
        ' Twelve bytes from 8661, where GetString659 ends, up to 8673.
        Return If(Cache(660), Load(660, 8661, 12))
    End Function
    Public Shared Function GetString661() As String
        ' Forty-nine bytes; 8673 + 49 = 8722.
        Return If(Cache(661), Load(661, 8673, 49))
    End Function
    Public Shared Function GetString662() As String
        ' Thirteen bytes, 8722 to 8735.
        Return If(Cache(662), Load(662, 8722, 13))
    End Function
    Public Shared Function GetString663() As String
        ' Thirty-three bytes; 8735 + 33 = 8768.
        Return If(Cache(663), Load(663, 8735, 33))
    End Function
    Public Shared Function GetString664() As String
        ' Fifteen bytes from 8768 to 8783.
        Return If(Cache(664), Load(664, 8768, 15))
    End Function
    Public Shared Function GetString665() As String
        ' Six bytes; 8783 + 6 = 8789.
        Return If(Cache(665), Load(665, 8783, 6))
    End Function
    Public Shared Function GetString666() As String
        ' Fifteen bytes, 8789 to 8804. GetString667 takes fifteen more, up to 8819.
        Return If(Cache(666), Load(666, 8789, 15))
    End Function
    Public Shared Function GetString667() As String
        ' Fifteen bytes; 8804 + 15 = 8819.
        Return If(Cache(667), Load(667, 8804, 15))
    End Function
    Public Shared Function GetString668() As String
        ' Thirty-eight bytes from 8819, where GetString667 ends, up to 8857.
        Return If(Cache(668), Load(668, 8819, 38))
    End Function
    Public Shared Function GetString669() As String
        ' Nine bytes; 8857 + 9 = 8866.
        Return If(Cache(669), Load(669, 8857, 9))
    End Function
    Public Shared Function GetString670() As String
        ' Seventeen bytes, 8866 to 8883.
        Return If(Cache(670), Load(670, 8866, 17))
    End Function
    Public Shared Function GetString671() As String
        ' Six bytes; 8883 + 6 = 8889.
        Return If(Cache(671), Load(671, 8883, 6))
    End Function
    Public Shared Function GetString672() As String
        ' Seventeen bytes from 8889 to 8906.
        Return If(Cache(672), Load(672, 8889, 17))
    End Function
    Public Shared Function GetString673() As String
        ' Nine bytes; 8906 + 9 = 8915. GetString674 is nine bytes too, ending at 8924.
        Return If(Cache(673), Load(673, 8906, 9))
    End Function
    Public Shared Function GetString674() As String
        ' Nine bytes, 8915 to 8924.
        Return If(Cache(674), Load(674, 8915, 9))
    End Function
    Public Shared Function GetString675() As String
        ' Eighteen bytes starting where GetString674 ends; 8924 + 18 = 8942.
        Return If(Cache(675), Load(675, 8924, 18))
    End Function
    Public Shared Function GetString676() As String
        ' Seven bytes from 8942 to 8949.
        Return If(Cache(676), Load(676, 8942, 7))
    End Function
    Public Shared Function GetString677() As String
        ' Nine bytes; 8949 + 9 = 8958.
        Return If(Cache(677), Load(677, 8949, 9))
    End Function
    Public Shared Function GetString678() As String
        ' Eighteen bytes, 8958 to 8976. The next getter takes eighteen more, up to 8994.
        Return If(Cache(678), Load(678, 8958, 18))
    End Function
    Public Shared Function GetString679() As String
        ' Eighteen bytes; 8976 + 18 = 8994.
        Return If(Cache(679), Load(679, 8976, 18))
    End Function
    Public Shared Function GetString680() As String
        ' Seven bytes from 8994 to 9001.
        Return If(Cache(680), Load(680, 8994, 7))
    End Function
    Public Shared Function GetString681() As String
        ' Eleven bytes; 9001 + 11 = 9012.
        Return If(Cache(681), Load(681, 9001, 11))
    End Function
    Public Shared Function GetString682() As String
        ' Seven bytes, 9012 to 9019.
        Return If(Cache(682), Load(682, 9012, 7))
    End Function
    Public Shared Function GetString683() As String
        ' Eighteen bytes starting where GetString682 ends; 9019 + 18 = 9037.
        Return If(Cache(683), Load(683, 9019, 18))
    End Function
    Public Shared Function GetString684() As String
        ' Nine bytes from 9037 to 9046.
        Return If(Cache(684), Load(684, 9037, 9))
    End Function
    Public Shared Function GetString685() As String
        ' Eighteen bytes; 9046 + 18 = 9064.
        Return If(Cache(685), Load(685, 9046, 18))
    End Function
    Public Shared Function GetString686() As String
        ' Seven bytes, 9064 to 9071, followed by another seven up to 9078.
        Return If(Cache(686), Load(686, 9064, 7))
    End Function
    Public Shared Function GetString687() As String
        ' Seven bytes; 9071 + 7 = 9078.
        Return If(Cache(687), Load(687, 9071, 7))
    End Function
    Public Shared Function GetString688() As String
        ' Nineteen bytes from 9078 to 9097.
        Return If(Cache(688), Load(688, 9078, 19))
    End Function
    Public Shared Function GetString689() As String
        ' Twenty-two bytes; 9097 + 22 = 9119.
        Return If(Cache(689), Load(689, 9097, 22))
    End Function
    Public Shared Function GetString690() As String
        ' Eighteen bytes, 9119 to 9137.
        Return If(Cache(690), Load(690, 9119, 18))
    End Function
    Public Shared Function GetString691() As String
        ' Twenty-six bytes starting where GetString690 ends; 9137 + 26 = 9163.
        Return If(Cache(691), Load(691, 9137, 26))
    End Function
    Public Shared Function GetString692() As String
        ' Seven bytes from 9163 to 9170.
        Return If(Cache(692), Load(692, 9163, 7))
    End Function
    Public Shared Function GetString693() As String
        ' Forty-two bytes; 9170 + 42 = 9212.
        Return If(Cache(693), Load(693, 9170, 42))
    End Function
    Public Shared Function GetString694() As String
        ' Thirteen bytes, 9212 to 9225.
        Return If(Cache(694), Load(694, 9212, 13))
    End Function
    Public Shared Function GetString695() As String
        ' Thirty-two bytes; 9225 + 32 = 9257.
        Return If(Cache(695), Load(695, 9225, 32))
    End Function
    Public Shared Function GetString696() As String
        ' Forty-five bytes from 9257 to 9302.
        Return If(Cache(696), Load(696, 9257, 45))
    End Function
    Public Shared Function GetString697() As String
        ' Twenty-three bytes; 9302 + 23 = 9325.
        Return If(Cache(697), Load(697, 9302, 23))
    End Function
    Public Shared Function GetString698() As String
        ' Twenty-seven bytes, 9325 to 9352.
        Return If(Cache(698), Load(698, 9325, 27))
    End Function
    Public Shared Function GetString699() As String
        ' Fifteen bytes starting where GetString698 ends; 9352 + 15 = 9367.
        Return If(Cache(699), Load(699, 9352, 15))
    End Function
    Public Shared Function GetString700() As String
        ' Six bytes from 9367 to 9373.
        Return If(Cache(700), Load(700, 9367, 6))
    End Function
    Public Shared Function GetString701() As String
        ' Seven bytes; 9373 + 7 = 9380.
        Return If(Cache(701), Load(701, 9373, 7))
    End Function
    Public Shared Function GetString702() As String
        ' Fifty-one bytes, 9380 to 9431.
        Return If(Cache(702), Load(702, 9380, 51))
    End Function
    Public Shared Function GetString703() As String
        ' Eight bytes; 9431 + 8 = 9439.
        Return If(Cache(703), Load(703, 9431, 8))
    End Function
    Public Shared Function GetString704() As String
        ' Thirteen bytes from 9439 to 9452.
        Return If(Cache(704), Load(704, 9439, 13))
    End Function
    Public Shared Function GetString705() As String
        ' Twelve bytes; 9452 + 12 = 9464.
        Return If(Cache(705), Load(705, 9452, 12))
    End Function
    Public Shared Function GetString706() As String
        ' Eight bytes, 9464 to 9472.
        Return If(Cache(706), Load(706, 9464, 8))
    End Function
    Public Shared Function GetString707() As String
        ' Fourteen bytes starting where GetString706 ends; 9472 + 14 = 9486.
        Return If(Cache(707), Load(707, 9472, 14))
    End Function
    Public Shared Function GetString708() As String
        ' Seven bytes from 9486 to 9493.
        Return If(Cache(708), Load(708, 9486, 7))
    End Function
    Public Shared Function GetString709() As String
        ' Ten bytes; 9493 + 10 = 9503.
        Return If(Cache(709), Load(709, 9493, 10))
    End Function
    Public Shared Function GetString710() As String
        ' Sixteen bytes, 9503 to 9519.
        Return If(Cache(710), Load(710, 9503, 16))
    End Function
    Public Shared Function GetString711() As String
        ' Fourteen bytes; 9519 + 14 = 9533.
        Return If(Cache(711), Load(711, 9519, 14))
    End Function
    Public Shared Function GetString712() As String
        ' Eleven bytes from 9533 to 9544.
        Return If(Cache(712), Load(712, 9533, 11))
    End Function
    Public Shared Function GetString713() As String
        ' Eight bytes; 9544 + 8 = 9552.
        Return If(Cache(713), Load(713, 9544, 8))
    End Function
    Public Shared Function GetString714() As String
        ' Seven bytes, 9552 to 9559.
        Return If(Cache(714), Load(714, 9552, 7))
    End Function
    Public Shared Function GetString715() As String
        ' Eight bytes starting where GetString714 ends; 9559 + 8 = 9567.
        Return If(Cache(715), Load(715, 9559, 8))
    End Function
    Public Shared Function GetString716() As String
        ' Six bytes from 9567 to 9573.
        Return If(Cache(716), Load(716, 9567, 6))
    End Function
    Public Shared Function GetString717() As String
        ' Eighteen bytes; 9573 + 18 = 9591.
        Return If(Cache(717), Load(717, 9573, 18))
    End Function
    Public Shared Function GetString718() As String
        ' Eight bytes, 9591 to 9599.
        Return If(Cache(718), Load(718, 9591, 8))
    End Function
    Public Shared Function GetString719() As String
        ' Thirteen bytes; 9599 + 13 = 9612.
        Return If(Cache(719), Load(719, 9599, 13))
    End Function
    Public Shared Function GetString720() As String
        ' Six bytes from 9612 to 9618.
        Return If(Cache(720), Load(720, 9612, 6))
    End Function
    Public Shared Function GetString721() As String
        ' Eleven bytes; 9618 + 11 = 9629.
        Return If(Cache(721), Load(721, 9618, 11))
    End Function
    Public Shared Function GetString722() As String
        ' Six bytes, 9629 to 9635.
        Return If(Cache(722), Load(722, 9629, 6))
    End Function
    Public Shared Function GetString723() As String
        ' Ten bytes starting where GetString722 ends; 9635 + 10 = 9645.
        Return If(Cache(723), Load(723, 9635, 10))
    End Function
    Public Shared Function GetString724() As String
        ' Eight bytes from 9645 to 9653.
        Return If(Cache(724), Load(724, 9645, 8))
    End Function
    Public Shared Function GetString725() As String
        ' Nine bytes; 9653 + 9 = 9662.
        Return If(Cache(725), Load(725, 9653, 9))
    End Function
    Public Shared Function GetString726() As String
        ' Twenty-three bytes, 9662 to 9685.
        Return If(Cache(726), Load(726, 9662, 23))
    End Function
    Public Shared Function GetString727() As String
        ' Sixteen bytes; 9685 + 16 = 9701.
        Return If(Cache(727), Load(727, 9685, 16))
    End Function
    Public Shared Function GetString728() As String
        ' Ten bytes from 9701 to 9711.
        Return If(Cache(728), Load(728, 9701, 10))
    End Function
    Public Shared Function GetString729() As String
        ' Eleven bytes; 9711 + 11 = 9722. GetString730 takes eleven more, up to 9733.
        Return If(Cache(729), Load(729, 9711, 11))
    End Function
    Public Shared Function GetString730() As String
        ' Eleven bytes, 9722 to 9733.
        Return If(Cache(730), Load(730, 9722, 11))
    End Function
    Public Shared Function GetString731() As String
        ' Fourteen bytes starting where GetString730 ends; 9733 + 14 = 9747.
        Return If(Cache(731), Load(731, 9733, 14))
    End Function
    Public Shared Function GetString732() As String
        ' Twenty-three bytes from 9747 to 9770.
        Return If(Cache(732), Load(732, 9747, 23))
    End Function
    Public Shared Function GetString733() As String
        ' Thirty-five bytes; 9770 + 35 = 9805.
        Return If(Cache(733), Load(733, 9770, 35))
    End Function
    Public Shared Function GetString734() As String
        ' Forty-five bytes, 9805 to 9850.
        Return If(Cache(734), Load(734, 9805, 45))
    End Function
    Public Shared Function GetString735() As String
        ' Twenty-seven bytes; 9850 + 27 = 9877.
        Return If(Cache(735), Load(735, 9850, 27))
    End Function
    Public Shared Function GetString736() As String
        ' Sixteen bytes from 9877 to 9893.
        Return If(Cache(736), Load(736, 9877, 16))
    End Function
    Public Shared Function GetString737() As String
        ' Six bytes; 9893 + 6 = 9899.
        Return If(Cache(737), Load(737, 9893, 6))
    End Function
    Public Shared Function GetString738() As String
        ' Four bytes, 9899 to 9903.
        Return If(Cache(738), Load(738, 9899, 4))
    End Function
    Public Shared Function GetString739() As String
        ' Eleven bytes starting where GetString738 ends; 9903 + 11 = 9914.
        Return If(Cache(739), Load(739, 9903, 11))
    End Function
    Public Shared Function GetString740() As String
        ' Thirty-one bytes from 9914 to 9945.
        Return If(Cache(740), Load(740, 9914, 31))
    End Function
    Public Shared Function GetString741() As String
        ' Twenty-five bytes; 9945 + 25 = 9970.
        Return If(Cache(741), Load(741, 9945, 25))
    End Function
    Public Shared Function GetString742() As String
        ' Fifteen bytes, 9970 to 9985.
        Return If(Cache(742), Load(742, 9970, 15))
    End Function
    Public Shared Function GetString743() As String
        ' Eleven bytes; 9985 + 11 = 9996.
        Return If(Cache(743), Load(743, 9985, 11))
    End Function
    Public Shared Function GetString744() As String
        ' Twenty-seven bytes from 9996 to 10023. Every offset from here on has five digits.
        Return If(Cache(744), Load(744, 9996, 27))
    End Function
    Public Shared Function GetString745() As String
        ' Eleven bytes; 10023 + 11 = 10034.
        Return If(Cache(745), Load(745, 10023, 11))
    End Function
    Public Shared Function GetString746() As String
        ' Nineteen bytes, 10034 to 10053.
        Return If(Cache(746), Load(746, 10034, 19))
    End Function
    Public Shared Function GetString747() As String
        ' Sixteen bytes starting where GetString746 ends; 10053 + 16 = 10069.
        Return If(Cache(747), Load(747, 10053, 16))
    End Function
    Public Shared Function GetString748() As String
        ' Seventeen bytes from 10069 to 10086.
        Return If(Cache(748), Load(748, 10069, 17))
    End Function
    Public Shared Function GetString749() As String
        ' Thirteen bytes; 10086 + 13 = 10099.
        Return If(Cache(749), Load(749, 10086, 13))
    End Function
    Public Shared Function GetString750() As String
        ' Seventeen bytes, 10099 to 10116.
        Return If(Cache(750), Load(750, 10099, 17))
    End Function
    Public Shared Function GetString751() As String
        ' Four bytes; 10116 + 4 = 10120.
        Return If(Cache(751), Load(751, 10116, 4))
    End Function
    Public Shared Function GetString752() As String
        ' Ten bytes from 10120 to 10130.
        Return If(Cache(752), Load(752, 10120, 10))
    End Function
    Public Shared Function GetString753() As String
        ' Fifty-nine bytes; 10130 + 59 = 10189.
        Return If(Cache(753), Load(753, 10130, 59))
    End Function
    Public Shared Function GetString754() As String
        ' Eleven bytes, 10189 to 10200.
        Return If(Cache(754), Load(754, 10189, 11))
    End Function
    Public Shared Function GetString755() As String
        ' Twenty-five bytes starting where GetString754 ends; 10200 + 25 = 10225.
        Return If(Cache(755), Load(755, 10200, 25))
    End Function
    Public Shared Function GetString756() As String
        ' Four bytes from 10225 to 10229.
        Return If(Cache(756), Load(756, 10225, 4))
    End Function
    Public Shared Function GetString757() As String
        ' Nine bytes; 10229 + 9 = 10238.
        Return If(Cache(757), Load(757, 10229, 9))
    End Function
    Public Shared Function GetString758() As String
        ' Eleven bytes, 10238 to 10249.
        Return If(Cache(758), Load(758, 10238, 11))
    End Function
    Public Shared Function GetString759() As String
        ' Fifty-seven bytes from 10249. GetString759 to GetString763 are five long spans of 57,
        ' 56, 39, 66 and 60 bytes, which together cover 278 bytes, from 10249 to 10527.
        Return If(Cache(759), Load(759, 10249, 57))
    End Function
    Public Shared Function GetString760() As String
        ' Fifty-six bytes, 10306 to 10362.
        Return If(Cache(760), Load(760, 10306, 56))
    End Function
    Public Shared Function GetString761() As String
        ' Thirty-nine bytes; 10362 + 39 = 10401, where the 66-byte span begins.
        Return If(Cache(761), Load(761, 10362, 39))
    End Function
    Public Shared Function GetString762() As String
        ' A 66-byte span. It ends at 10401 + 66 = 10467, where GetString763 begins.
        Return If(Cache(762), Load(762, 10401, 66))
    End Function
    Public Shared Function GetString763() As String
        ' Sixty bytes from 10467; 10467 + 60 = 10527.
        Return If(Cache(763), Load(763, 10467, 60))
    End Function
    Public Shared Function GetString764() As String
        ' Five bytes, 10527 to 10532.
        Return If(Cache(764), Load(764, 10527, 5))
    End Function
    Public Shared Function GetString765() As String
        ' Ten bytes starting where GetString764 ends; 10532 + 10 = 10542.
        Return If(Cache(765), Load(765, 10532, 10))
    End Function
    Public Shared Function GetString766() As String
        ' Seven bytes from 10542 to 10549, where GetString767's two bytes begin.
        Return If(Cache(766), Load(766, 10542, 7))
    End Function
    Public Shared Function GetString767() As String
        ' Two-byte span at 10549. GetString768 begins at 10551.
        Return If(Cache(767), Load(767, 10549, 2))
    End Function
    Public Shared Function GetString768() As String
        ' Twelve bytes from 10551; 10551 + 12 = 10563.
        Return If(Cache(768), Load(768, 10551, 12))
    End Function
    Public Shared Function GetString769() As String
        ' Ends at 10563 + 17 = 10580, where the run of one-byte spans begins.
        Return If(Cache(769), Load(769, 10563, 17))
    End Function
    Public Shared Function GetString770() As String
        ' First of sixteen consecutive one-byte spans, covering 10580 to 10595, from GetString770
        ' to GetString785. Each decodes to exactly one character: ASCII if the byte is below 128,
        ' otherwise U+FFFD.
        Return If(Cache(770), Load(770, 10580, 1))
    End Function
    Public Shared Function GetString771() As String
        ' Second of the sixteen one-byte spans, at 10581.
        Return If(Cache(771), Load(771, 10581, 1))
    End Function
    Public Shared Function GetString772() As String
        Return If(Cache(772), Load(772, 10582, 1))
    End Function
    Public Shared Function GetString773() As String
        Return If(Cache(773), Load(773, 10583, 1))
    End Function
    Public Shared Function GetString774() As String
        Return If(Cache(774), Load(774, 10584, 1))
    End Function
    Public Shared Function GetString775() As String
        Return If(Cache(775), Load(775, 10585, 1))
    End Function
    Public Shared Function GetString776() As String
        Return If(Cache(776), Load(776, 10586, 1))
    End Function
    Public Shared Function GetString777() As String
        ' Eighth of the sixteen one-byte spans, at 10587.
        Return If(Cache(777), Load(777, 10587, 1))
    End Function
    Public Shared Function GetString778() As String
        ' Ninth of the sixteen one-byte spans, at 10588.
        Return If(Cache(778), Load(778, 10588, 1))
    End Function
    Public Shared Function GetString779() As String
        Return If(Cache(779), Load(779, 10589, 1))
    End Function
    Public Shared Function GetString780() As String
        Return If(Cache(780), Load(780, 10590, 1))
    End Function
    Public Shared Function GetString781() As String
        Return If(Cache(781), Load(781, 10591, 1))
    End Function
    Public Shared Function GetString782() As String
        Return If(Cache(782), Load(782, 10592, 1))
    End Function
    Public Shared Function GetString783() As String
        Return If(Cache(783), Load(783, 10593, 1))
    End Function
    Public Shared Function GetString784() As String
        ' Fifteenth of the sixteen one-byte spans, at 10594.
        Return If(Cache(784), Load(784, 10594, 1))
    End Function
    Public Shared Function GetString785() As String
        ' Last of the sixteen one-byte spans. GetString786 begins at 10596, right after this byte.
        Return If(Cache(785), Load(785, 10595, 1))
    End Function
    Public Shared Function GetString786() As String
        ' Seventeen bytes from 10596, right after the sixteen single bytes; 10596 + 17 = 10613.
        Return If(Cache(786), Load(786, 10596, 17))
    End Function
    Public Shared Function GetString787() As String
        ' Thirty-nine bytes, 10613 to 10652.
        Return If(Cache(787), Load(787, 10613, 39))
    End Function
    Public Shared Function GetString788() As String
        ' Eleven bytes; 10652 + 11 = 10663.
        Return If(Cache(788), Load(788, 10652, 11))
    End Function
    Public Shared Function GetString789() As String
        ' Thirty-three bytes from 10663 to 10696.
        Return If(Cache(789), Load(789, 10663, 33))
    End Function
    Public Shared Function GetString790() As String
        ' Nine bytes starting where GetString789 ends; 10696 + 9 = 10705.
        Return If(Cache(790), Load(790, 10696, 9))
    End Function
    Public Shared Function GetString791() As String
        ' Ten bytes, 10705 to 10715.
        Return If(Cache(791), Load(791, 10705, 10))
    End Function
    Public Shared Function GetString792() As String
        ' Eight bytes; 10715 + 8 = 10723. GetString793 takes eight more, up to 10731.
        Return If(Cache(792), Load(792, 10715, 8))
    End Function
    Public Shared Function GetString793() As String
        ' Eight bytes from 10723 to 10731.
        Return If(Cache(793), Load(793, 10723, 8))
    End Function
    Public Shared Function GetString794() As String
        ' Ten bytes; 10731 + 10 = 10741, where the 70-byte span begins.
        Return If(Cache(794), Load(794, 10731, 10))
    End Function
    Public Shared Function GetString795() As String
        ' A 70-byte span, the second longest after GetString247. It ends at 10741 + 70 = 10811,
        ' where GetString796 begins.
        Return If(Cache(795), Load(795, 10741, 70))
    End Function
    Public Shared Function GetString796() As String
        ' Six bytes from 10811, the end of the 70-byte span; 10811 + 6 = 10817.
        Return If(Cache(796), Load(796, 10811, 6))
    End Function
    Public Shared Function GetString797() As String
        ' Sixteen bytes, 10817 to 10833.
        Return If(Cache(797), Load(797, 10817, 16))
    End Function
    Public Shared Function GetString798() As String
        ' Twelve bytes; 10833 + 12 = 10845, where a single-byte span sits.
        Return If(Cache(798), Load(798, 10833, 12))
    End Function
    Public Shared Function GetString799() As String
        ' One-byte span at 10845; it decodes to exactly one character. GetString800 begins at
        ' 10846.
        Return If(Cache(799), Load(799, 10845, 1))
    End Function
    Public Shared Function GetString800() As String
        ' Six bytes from 10846. GetString801 is six bytes too, so the two cover 10846 to 10858.
        Return If(Cache(800), Load(800, 10846, 6))
    End Function
    Public Shared Function GetString801() As String
        ' Six bytes; 10852 + 6 = 10858.
        Return If(Cache(801), Load(801, 10852, 6))
    End Function
    Public Shared Function GetString802() As String
        ' Four bytes, 10858 to 10862.
        Return If(Cache(802), Load(802, 10858, 4))
    End Function
    Public Shared Function GetString803() As String
        ' One-byte span at 10862; it decodes to exactly one character. GetString804 begins at
        ' 10863.
        Return If(Cache(803), Load(803, 10862, 1))
    End Function
    Public Shared Function GetString804() As String
        ' Twelve bytes from 10863; 10863 + 12 = 10875.
        Return If(Cache(804), Load(804, 10863, 12))
    End Function
    Public Shared Function GetString805() As String
        ' Eight bytes, 10875 to 10883.
        Return If(Cache(805), Load(805, 10875, 8))
    End Function
    Public Shared Function GetString806() As String
        ' Six bytes starting where GetString805 ends; 10883 + 6 = 10889.
        Return If(Cache(806), Load(806, 10883, 6))
    End Function
    Public Shared Function GetString807() As String
        ' Five bytes from 10889 to 10894.
        Return If(Cache(807), Load(807, 10889, 5))
    End Function
    Public Shared Function GetString808() As String
        ' Four bytes; 10894 + 4 = 10898.
        Return If(Cache(808), Load(808, 10894, 4))
    End Function
    Public Shared Function GetString809() As String
        ' Eight bytes, 10898 to 10906.
        Return If(Cache(809), Load(809, 10898, 8))
    End Function
    Public Shared Function GetString810() As String
        ' Twenty-eight bytes; 10906 + 28 = 10934. GetString811 takes twenty-eight more.
        Return If(Cache(810), Load(810, 10906, 28))
    End Function
    Public Shared Function GetString811() As String
        ' Twenty-eight bytes from 10934 to 10962, where GetString812 begins.
        Return If(Cache(811), Load(811, 10934, 28))
    End Function
    Public Shared Function GetString812() As String
        ' Ends at 10962 + 26 = 10988, where the final span in GetString813 begins.
        Return If(Cache(812), Load(812, 10962, 26))
    End Function
    Public Shared Function GetString813() As String
        ' The last span. It ends at 10988 + 35 = 11023, so EncodedData must be at least 11023
        ' bytes long, or this getter throws ArgumentOutOfRangeException. It is also the highest
        ' index, 813, which is why the cache is allocated with bound 813.
        Return If(Cache(813), Load(813, 10988, 35))
    End Function
    ''' <summary>
    ''' The runtime runs this shared constructor before the first access to any shared member of the
    ''' class. So Cache and EncodedData are already allocated, and the bytes already decoded, before
    ''' any GetStringN or Load runs. If this constructor throws, the type cannot be used, and every
    ''' later call to any getter fails with a TypeInitializationException.
    ''' </summary>
    Shared Sub New()
        ' The bound 813 gives 814 slots, indexed 0 to 813, one per getter from GetString0 to
        ' GetString813. Adding a getter with index 814 or higher means raising this bound;
        ' otherwise Cache(814) throws IndexOutOfRangeException on the first call. Every slot
        ' starts as Nothing, which is how the getters know a text has not been decoded yet.
        Cache = New String(813) {}
        ' The values here are stored before decoding. A span's offset and count index into the
        ' array only after the loop below has rewritten every byte. A byte's stored value depends
        ' on both the decoded byte and its position, so editing a text here means re-encoding it
        ' at its position. Changing the length of any text means moving every later offset in the
        ' getters as well.
        EncodedData = New Byte() {250, 202, 198, 204, 194, 158, 255, 200, 197, 204, 197, 129, 243, 238, 132, 246, 223, 214, 209, 219, 209, 211, 216, 241, 219, 221, 219, 253, 215, 213, 209, 217, 184, 197, 237, 236, 234, 175, 207, 248, 241, 247, 239, 236, 239, 253, 225, 165, 201, 244, 254, 237, 233, 254, 238, 248, 178, 172, 176, 188, 182, 212, 248, 252,
            137, 128, 200, 157, 129, 207, 191, 136, 140, 135, 192, 184, 137, 146, 150, 197, 168, 158, 137, 140, 151, 141, 153, 144, 151, 157, 132, 130, 166, 150, 154, 144, 166, 242, 158, 172, 188, 171, 173, 163, 163, 143, 169, 175, 173, 139, 165, 167, 191, 183, 233, 145, 177, 168, 252, 169, 189, 243, 133, 162, 179, 247, 235, 185,
            75, 73, 77, 69, 25, 237, 133, 13, 110, 66, 78, 85, 67, 68, 76, 118, 85, 93, 76, 85, 95, 93, 89, 81, 10, 90, 94, 87, 89, 119, 88, 84, 100, 127, 109, 106, 102, 124, 99, 107, 118, 45, 99, 110, 107, 87, 101, 107, 127, 119, 43, 85, 127, 125, 121, 113, 35, 80, 120, 116, 117, 124, 125, 123,
            13, 75, 61, 25, 10, 14, 24, 8, 76, 77, 78, 53, 7, 5, 8, 0, 54, 26, 1, 22, 11, 11, 44, 28, 28, 22, 28, 64, 52, 2, 0, 1, 37, 37, 121, 10, 38, 42, 47, 38, 98, 22, 48, 37, 39, 51, 33, 9, 59, 57, 61, 53, 8, 58, 46, 46, 59, 60, 62, 7, 51, 37, 39, 60,
            197, 197, 252, 200, 204, 195, 201, 225, 195, 218, 207, 212, 210, 247, 197, 203, 223, 215, 244, 216, 220, 218, 208, 237, 192, 220, 212, 196, 213, 195, 250, 212, 231, 238, 216, 251, 225, 235, 249, 238, 246, 163, 206, 224, 235, 226, 199, 228, 246, 242, 250, 235, 247, 211, 253, 255, 247, 255, 211, 254, 230, 238, 230, 252,
            141, 131, 156, 170, 129, 159, 149, 159, 139, 132, 136, 149, 170, 134, 134, 128, 150, 184, 151, 148, 142, 158, 146, 132, 188, 146, 157, 148, 181, 152, 153, 133, 171, 165, 177, 233, 128, 174, 161, 168, 150, 166, 184, 181, 132, 168, 188, 129, 191, 168, 187, 171, 183, 175, 168, 180, 189, 189, 132, 180, 174, 163, 150, 186,
            82, 111, 77, 90, 77, 93, 69, 93, 86, 74, 79, 79, 8, 115, 65, 93, 78, 116, 115, 123, 75, 75, 72, 82, 92, 21, 127, 122, 122, 86, 86, 80, 102, 58, 63, 39, 71, 98, 109, 106, 103, 79, 97, 99, 99, 107, 53, 50, 86, 116, 127, 118, 78, 118, 127, 105, 103, 97, 117, 83, 121, 111, 85, 119,
            5, 30, 28, 43, 1, 23, 93, 44, 0, 12, 21, 21, 39, 5, 11, 16, 14, 91, 3, 73, 3, 41, 25, 15, 1, 26, 31, 31, 86, 12, 68, 8, 40, 63, 38, 8, 45, 59, 37, 59, 35, 55, 41, 46, 40, 6, 7, 17, 19, 13, 25, 13, 27, 47, 61, 51, 55, 63, 97, 48, 53, 35, 11, 60,
            206, 244, 196, 200, 204, 202, 192, 232, 204, 215, 197, 211, 134, 230, 199, 209, 211, 205, 217, 205, 215, 208, 210, 157, 241, 220, 212, 212, 150, 141, 209, 216, 235, 226, 228, 214, 226, 238, 238, 232, 238, 198, 237, 224, 239, 235, 164, 204, 222, 187, 162, 247, 255, 242, 249, 194, 254, 242, 242, 244, 250, 209, 225, 249,
            134, 203, 166, 136, 131, 138, 204, 215, 163, 128, 148, 136, 144, 134, 144, 140, 149, 149, 155, 150, 154, 154, 136, 152, 138, 135, 178, 158, 142, 131, 140, 129, 149, 174, 165, 168, 167, 163, 184, 181, 182, 156, 174, 160, 171, 162, 176, 164, 184, 139, 185, 190, 187, 237, 142, 184, 181, 186, 163, 165, 179, 165, 164, 180,
            68, 78, 68, 102, 90, 95, 64, 76, 64, 70, 76, 23, 118, 75, 65, 68, 73, 94, 24, 78, 95, 86, 72, 19, 28, 95, 81, 83, 83, 91, 12, 27, 67, 102, 105, 110, 107, 123, 105, 117, 118, 65, 111, 121, 55, 115, 101, 103, 89, 116, 118, 109, 108, 112, 112, 44, 126, 122, 126, 122, 90, 118, 118, 112,
            6, 90, 43, 5, 7, 12, 7, 77, 10, 6, 18, 4, 70, 19, 11, 69, 29, 20, 12, 22, 94, 6, 19, 8, 0, 83, 20, 16, 5, 31, 22, 26, 43, 57, 44, 105, 58, 32, 108, 41, 39, 34, 35, 53, 47, 49, 37, 49, 63, 123, 60, 60, 40, 54, 63, 56, 124, 17, 37, 40, 16, 56, 38, 56,
            248, 206, 207, 192, 221, 219, 222, 204, 214, 202, 207, 207, 243, 212, 193, 215, 154, 242, 214, 223, 209, 218, 209, 220, 219, 223, 252, 248, 245, 242, 250, 230, 207, 171, 219, 221, 207, 219, 217, 222, 162, 185, 160, 210, 223, 212, 208, 192, 215, 187, 209, 221, 190, 165, 188, 251, 252, 242, 253, 244, 247, 244, 224, 252,
            156, 138, 156, 140, 193, 154, 159, 136, 144, 175, 143, 128, 130, 142, 138, 130, 212, 213, 214, 244, 244, 182, 136, 221, 133, 154, 156, 157, 214, 131, 149, 158, 175, 235, 174, 172, 185, 239, 161, 164, 172, 182, 180, 164, 181, 230, 133, 169, 182, 251, 139, 172, 174, 175, 179, 175, 166, 182, 180, 241, 144, 190, 184, 176,
            89, 11, 84, 3, 0, 75, 67, 78, 25, 3, 10, 15, 66, 72, 71, 93, 1, 27, 18, 23, 76, 75, 90, 116, 92, 19, 100, 67, 95, 86, 88, 21, 92, 110, 122, 122, 103, 96, 98, 45, 109, 109, 108, 120, 38, 50, 36, 99, 115, 119, 125, 106, 62, 124, 125, 115, 50, 113, 117, 49, 102, 101, 123, 118,
            15, 24, 27, 12, 10, 78, 37, 3, 66, 55, 18, 8, 7, 11, 68, 51, 31, 9, 11, 16, 17, 17, 92, 18, 28, 31, 9, 81, 67, 87, 27, 7, 106, 39, 45, 58, 61, 111, 42, 36, 46, 38, 51, 97, 37, 40, 49, 41, 62, 123, 58, 60, 126, 47, 46, 50, 49, 54, 35, 34, 51, 51, 117, 25,
            197, 202, 204, 192, 192, 200, 130, 131, 140, 131, 173, 171, 239, 211, 132, 210, 211, 215, 212, 153, 202, 222, 215, 216, 146, 213, 213, 198, 150, 218, 221, 219, 255, 255, 237, 250, 175, 241, 168, 163, 230, 236, 174, 243, 242, 206, 234, 243, 245, 240, 253, 203, 251, 238, 233, 244, 224, 246, 244, 216, 226, 242, 249, 230,
            169, 132, 134, 157, 143, 134, 130, 158, 169, 134, 153, 160, 130, 131, 141, 145, 159, 150, 139, 186, 145, 138, 146, 137, 129, 134, 146, 152, 130, 146, 153, 134, 171, 175, 172, 189, 171, 183, 184, 157, 174, 166, 161, 178, 163, 231, 183, 160, 182, 190, 187, 173, 254, 190, 252, 187, 189, 191, 180, 180, 164, 247, 160, 186,
            10, 74, 76, 77, 14, 73, 69, 65, 71, 80, 1, 11, 8, 67, 75, 70, 22, 17, 22, 93, 81, 92, 68, 6, 18, 25, 30, 67, 66, 81, 24, 14, 36, 111, 103, 106, 32, 107, 99, 110, 122, 45, 114, 117, 96, 67, 107, 37, 99, 116, 109, 57, 105, 126, 114, 105, 50, 103, 127, 49, 68, 114, 121, 122,
            28, 14, 72, 40, 2, 3, 76, 43, 11, 15, 5, 18, 70, 1, 22, 10, 23, 91, 12, 17, 27, 95, 48, 20, 1, 7, 81, 50, 26, 18, 21, 7, 106, 13, 33, 37, 43, 60, 10, 36, 46, 38, 96, 13, 47, 52, 48, 101, 51, 40, 120, 56, 50, 45, 57, 60, 54, 42, 112, 20, 59, 39, 32, 44,
            139, 255, 199, 221, 207, 195, 140, 235, 203, 207, 197, 210, 134, 157, 132, 227, 211, 215, 221, 153, 242, 214, 207, 201, 146, 218, 195, 145, 215, 219, 198, 208, 235, 239, 241, 169, 235, 226, 252, 249, 251, 173, 208, 237, 227, 230, 247, 224, 186, 232, 253, 245, 251, 252, 232, 189, 243, 231, 176, 253, 243, 246, 231, 225,
            202, 132, 134, 140, 206, 137, 133, 129, 135, 195, 148, 142, 198, 149, 129, 136, 149, 141, 157, 189, 145, 223, 133, 146, 135, 211, 135, 144, 152, 131, 212, 145, 175, 167, 173, 189, 171, 239, 191, 168, 174, 166, 163, 181, 163, 163, 228, 163, 179, 183, 189, 170, 154, 186, 176, 184, 166, 182, 240, 130, 179, 187, 177, 182,
            94, 78, 76, 109, 75, 67, 73, 89, 75, 77, 71, 15, 8, 9, 41, 47, 115, 79, 24, 78, 87, 83, 80, 29, 70, 82, 91, 84, 22, 81, 81, 66, 42, 102, 97, 103, 123, 123, 105, 126, 35, 71, 101, 109, 99, 115, 97, 74, 106, 126, 118, 112, 112, 120, 60, 91, 123, 127, 117, 63, 56, 57, 68, 103,
            5, 8, 13, 26, 29, 6, 2, 10, 76, 77, 78, 108, 108, 33, 13, 9, 31, 91, 66, 89, 94, 80, 92, 93, 52, 26, 28, 20, 86, 77, 84, 85, 7, 34, 38, 58, 110, 111, 31, 40, 33, 48, 3, 46, 43, 55, 40, 32, 46, 62, 60, 121, 55, 49, 124, 25, 61, 61, 53, 127, 120, 121, 18, 60,
            198, 206, 136, 234, 193, 218, 192, 201, 204, 132, 212, 129, 196, 194, 132, 234, 202, 222, 214, 220, 218, 158, 237, 200, 219, 199, 231, 222, 196, 211, 246, 212, 249, 226, 235, 199, 235, 247, 248, 206, 234, 226, 238, 230, 227, 200, 246, 198, 245, 246, 245, 252, 240, 235, 221, 254, 241, 246, 224, 229, 215, 251, 248, 214,
            130, 138, 134, 142, 139, 156, 165, 131, 166, 140, 131, 179, 131, 141, 129, 134, 142, 186, 148, 149, 189, 151, 157, 147, 149, 150, 131, 184, 152, 179, 155, 150, 139, 168, 188, 160, 184, 170, 136, 162, 161, 182, 173, 164, 168, 179, 151, 173, 187, 171, 189, 170, 138, 166, 172, 184, 134, 182, 168, 165, 144, 165, 181, 184,
            79, 99, 73, 90, 122, 74, 84, 89, 113, 70, 67, 85, 79, 72, 74, 86, 114, 94, 89, 93, 91, 77, 79, 111, 83, 93, 87, 84, 101, 95, 85, 69, 111, 89, 105, 103, 105, 106, 74, 98, 109, 119, 101, 115, 117, 78, 106, 105, 115, 117, 125, 74, 118, 126, 108, 120, 97, 91, 105, 97, 115, 101, 120, 124,
            4, 0, 27, 58, 26, 22, 0, 8, 17, 37, 15, 15, 18, 41, 5, 8, 31, 61, 25, 11, 59, 30, 15, 9, 60, 18, 29, 20, 55, 4, 23, 28, 35, 24, 45, 37, 43, 44, 56, 36, 45, 45, 7, 46, 18, 40, 24, 22, 63, 56, 44, 48, 49, 49, 25, 51, 54, 61, 63, 37, 51, 36, 24, 58,
            201, 202, 220, 192, 193, 193, 252, 204, 197, 198, 243, 196, 210, 210, 212, 246, 207, 203, 200, 203, 219, 204, 207, 248, 220, 215, 222, 222, 194, 210, 199, 250, 248, 226, 237, 231, 250, 238, 248, 228, 237, 237, 212, 238, 246, 202, 229, 247, 253, 242, 246, 208, 240, 252, 244, 248, 225, 199, 255, 193, 249, 254, 250, 225,
            153, 169, 135, 157, 154, 128, 129, 160, 131, 145, 135, 136, 136, 171, 129, 131, 142, 182, 153, 139, 153, 150, 146, 175, 155, 148, 152, 133, 187, 150, 134, 146, 163, 165, 143, 188, 186, 187, 169, 191, 138, 166, 161, 165, 163, 181, 128, 172, 169, 175, 185, 183, 189, 186, 154, 178, 189, 167, 181, 163, 146, 190, 167, 161,
            75, 69, 75, 76, 126, 78, 75, 72, 117, 74, 68, 85, 78, 119, 69, 66, 95, 115, 93, 80, 89, 87, 72, 123, 91, 65, 67, 69, 102, 86, 83, 80, 94, 121, 105, 112, 65, 123, 100, 104, 112, 83, 97, 102, 99, 116, 80, 119, 123, 98, 75, 124, 125, 107, 117, 114, 124, 64, 100, 112, 100, 99, 91, 113,
            14, 42, 6, 13, 43, 25, 9, 3, 50, 2, 7, 4, 21, 47, 1, 4, 30, 30, 10, 63, 17, 16, 8, 24, 0, 55, 25, 23, 16, 18, 6, 16, 36, 63, 14, 32, 60, 60, 56, 29, 35, 36, 37, 9, 35, 38, 32, 32, 40, 29, 55, 54, 42, 58, 46, 11, 55, 33, 36, 56, 53, 54, 56, 20,
            198, 194, 207, 199, 195, 202, 194, 217, 239, 202, 210, 211, 201, 213, 233, 196, 200, 220, 209, 215, 205, 235, 203, 210, 226, 210, 215, 212, 197, 248, 218, 250, 228, 238, 202, 230, 225, 228, 202, 226, 238, 231, 208, 243, 239, 233, 240, 236, 244, 252, 218, 246, 241, 244, 218, 242, 254, 247, 194, 244, 224, 199, 230, 252,
            132, 159, 129, 135, 137, 173, 131, 130, 137, 165, 143, 141, 130, 183, 150, 140, 148, 143, 145, 151, 153, 172, 148, 152, 151, 135, 131, 182, 131, 131, 128, 144, 184, 155, 167, 186, 143, 191, 188, 161, 171, 160, 161, 181, 175, 168, 170, 150, 185, 169, 189, 188, 176, 138, 172, 185, 179, 167, 185, 191, 177, 133, 177, 165,
            75, 76, 65, 71, 79, 91, 73, 111, 87, 74, 76, 85, 111, 73, 96, 74, 89, 78, 85, 92, 80, 75, 108, 79, 93, 67, 85, 67, 66, 94, 81, 70, 68, 126, 101, 107, 107, 125, 44, 98, 100, 35, 80, 96, 97, 98, 119, 83, 123, 119, 109, 124, 73, 119, 125, 105, 69, 123, 121, 114, 126, 89, 117, 120,
            15, 8, 7, 28, 0, 27, 36, 2, 15, 6, 43, 4, 31, 50, 10, 12, 14, 62, 0, 13, 27, 17, 24, 56, 28, 23, 59, 20, 15, 49, 29, 27, 46, 31, 45, 49, 58, 17, 125, 127, 16, 38, 48, 45, 39, 36, 33, 40, 63, 53, 44, 31, 49, 45, 43, 60, 32, 55, 7, 35, 55, 39, 18, 58,
            216, 198, 201, 221, 227, 206, 216, 206, 202, 224, 193, 210, 195, 234, 197, 209, 217, 211, 239, 209, 209, 211, 217, 234, 221, 193, 212, 252, 215, 195, 215, 221, 221, 226, 228, 237, 237, 238, 254, 233, 241, 206, 225, 245, 229, 239, 215, 234, 239, 245, 252, 234, 210, 246, 247, 248, 223, 242, 228, 242, 254, 214, 248, 249,
            189, 132, 154, 141, 168, 128, 158, 128, 145, 166, 152, 132, 133, 146, 144, 128, 168, 158, 136, 149, 159, 156, 153, 174, 147, 133, 153, 159, 145, 215, 178, 156, 166, 174, 230, 231, 224, 156, 173, 187, 167, 130, 179, 158, 153, 151, 165, 162, 191, 132, 158, 176, 178, 186, 146, 188, 191, 182, 150, 184, 186, 178, 146, 186,
            88, 70, 73, 93, 98, 64, 79, 70, 97, 76, 77, 76, 67, 73, 80, 86, 106, 90, 75, 74, 73, 80, 78, 89, 115, 87, 84, 101, 89, 101, 81, 86, 111, 101, 124, 79, 103, 99, 105, 126, 85, 113, 105, 117, 99, 87, 101, 118, 105, 108, 119, 107, 122, 77, 121, 124, 118, 92, 126, 125, 111, 69, 113, 118,
            5, 6, 5, 12, 0, 11, 9, 9, 39, 14, 2, 4, 2, 51, 22, 16, 31, 47, 1, 9, 27, 57, 19, 19, 6, 0, 35, 16, 0, 18, 58, 20, 62, 34, 62, 44, 30, 38, 47, 57, 55, 49, 37, 7, 41, 53, 41, 36, 46, 8, 57, 47, 59, 25, 51, 47, 63, 32, 20, 48, 34, 54, 7, 52,
            220, 206, 233, 218, 239, 224, 239, 232, 238, 198, 212, 213, 195, 213, 243, 202, 200, 223, 150, 248, 206, 207, 208, 212, 209, 210, 196, 216, 217, 217, 226, 220, 249, 226, 234, 229, 235, 203, 227, 238, 247, 238, 229, 239, 242, 244, 203, 245, 255, 245, 219, 246, 240, 249, 245, 239, 255, 208, 255, 255, 224, 242, 230, 230,
            131, 132, 134, 154, 188, 138, 141, 137, 173, 141, 140, 152, 182, 134, 151, 150, 141, 148, 138, 157, 186, 144, 159, 136, 159, 150, 158, 133, 166, 150, 135, 134, 189, 164, 186, 173, 154, 170, 161, 189, 174, 162, 180, 164, 148, 162, 178, 160, 168, 175, 143, 171, 183, 171, 185, 141, 179, 160, 163, 166, 185, 165, 176, 145,
            69, 72, 93, 68, 75, 65, 88, 122, 80, 74, 84, 68, 118, 70, 87, 86, 77, 84, 74, 93, 106, 90, 81, 77, 94, 82, 68, 84, 115, 89, 87, 90, 110, 98, 102, 110, 65, 127, 105, 99, 67, 109, 100, 83, 99, 119, 101, 108, 104, 84, 104, 124, 112, 81, 115, 79, 119, 99, 113, 120, 100, 83, 125, 116,
            6, 4, 15, 58, 6, 0, 27, 42, 16, 2, 13, 12, 7, 19, 13, 6, 27, 23, 61, 11, 12, 16, 14, 14, 33, 27, 31, 6, 37, 7, 17, 25, 38, 34, 38, 46, 11, 61, 62, 34, 48, 48, 18, 36, 43, 40, 50, 32, 18, 62, 57, 61, 59, 45, 14, 56, 63, 60, 38, 52, 16, 56, 59, 33,
            207, 217, 230, 198, 220, 194, 205, 193, 246, 198, 205, 209, 202, 198, 208, 192, 244, 222, 207, 237, 219, 210, 204, 209, 211, 199, 213, 245, 217, 212, 193, 216, 239, 229, 252, 221, 247, 255, 233, 222, 227, 245, 229, 194, 234, 232, 247, 224, 211, 245, 235, 252, 236, 235, 222, 239, 247, 242, 251, 216, 248, 228, 241, 231,
            158, 173, 129, 133, 139, 163, 133, 131, 137, 162, 148, 149, 135, 132, 140, 136, 159, 149, 140, 184, 157, 139, 149, 139, 151, 164, 153, 159, 146, 152, 131, 163, 163, 174, 191, 155, 171, 174, 168, 164, 172, 164, 140, 160, 191, 168, 177, 177, 134, 244, 245, 227, 157, 179, 179, 174, 187, 189, 183, 241, 144, 190, 184, 176,
            4, 5, 6, 121, 66, 74, 77, 94, 71, 3, 97, 69, 66, 7, 98, 76, 86, 94, 75, 25, 87, 81, 28, 123, 91, 95, 85, 17, 122, 94, 71, 65, 42, 127, 103, 41, 94, 125, 99, 110, 103, 112, 115, 32, 95, 104, 113, 37, 121, 122, 118, 57, 112, 112, 104, 61, 97, 118, 124, 116, 117, 99, 52, 123,
            11, 31, 1, 31, 11, 79, 10, 2, 14, 7, 5, 19, 70, 8, 20, 17, 19, 20, 22, 89, 9, 22, 8, 21, 82, 30, 21, 3, 17, 30, 26, 18, 106, 36, 56, 61, 39, 32, 34, 99, 98, 7, 47, 97, 63, 40, 49, 101, 45, 58, 54, 45, 126, 43, 51, 125, 49, 60, 62, 37, 63, 57, 33, 48,
            138, 220, 193, 221, 198, 143, 195, 217, 202, 198, 210, 129, 192, 200, 192, 192, 200, 155, 215, 201, 202, 214, 211, 211, 141, 245, 223, 221, 210, 210, 198, 149, 197, 251, 252, 224, 225, 225, 255, 195, 237, 163, 239, 227, 236, 226, 231, 241, 186, 232, 253, 245, 251, 252, 232, 189, 230, 252, 176, 227, 243, 250, 251, 227,
            143, 197, 186, 140, 131, 128, 154, 136, 194, 172, 130, 139, 131, 132, 144, 182, 159, 151, 157, 154, 138, 223, 147, 141, 134, 154, 159, 159, 214, 131, 155, 213, 184, 174, 165, 166, 184, 170, 236, 165, 167, 162, 164, 164, 180, 231, 165, 171, 190, 251, 190, 182, 177, 171, 185, 175, 252, 144, 162, 180, 183, 163, 189, 187,
            77, 11, 110, 70, 66, 75, 73, 95, 12, 13, 14, 117, 84, 70, 71, 78, 104, 94, 78, 80, 77, 86, 83, 83, 65, 119, 95, 17, 79, 88, 65, 21, 125, 106, 102, 125, 46, 123, 99, 45, 97, 111, 111, 114, 99, 39, 112, 109, 115, 104, 56, 120, 110, 111, 112, 116, 113, 114, 100, 120, 121, 121, 43, 86,
            6, 4, 27, 12, 81, 59, 13, 15, 50, 2, 7, 4, 87, 51, 5, 7, 42, 26, 31, 28, 76, 43, 29, 31, 34, 18, 23, 20, 69, 35, 21, 23, 26, 42, 47, 44, 122, 27, 45, 47, 18, 34, 39, 36, 115, 19, 37, 39, 10, 58, 63, 60, 104, 11, 61, 63, 2, 50, 55, 52, 103, 103, 4, 39,
            197, 200, 205, 218, 221, 143, 197, 222, 130, 225, 213, 210, 223, 135, 244, 201, 223, 218, 203, 220, 158, 232, 221, 212, 198, 157, 224, 195, 217, 212, 209, 198, 249, 171, 202, 252, 253, 246, 197, 233, 238, 230, 161, 214, 233, 245, 224, 165, 202, 244, 239, 252, 236, 191, 201, 233, 251, 255, 249, 229, 255, 242, 231, 212,
            137, 136, 141, 153, 154, 128, 158, 191, 135, 137, 133, 130, 146, 179, 150, 132, 153, 144, 172, 150, 145, 147, 175, 137, 128, 154, 128, 188, 147, 153, 129, 188, 190, 174, 165, 155, 171, 162, 163, 187, 167, 140, 162, 171, 163, 164, 176, 182, 188, 169, 183, 180, 154, 176, 191, 168, 191, 182, 190, 165, 165, 131, 187, 186,
            70, 120, 92, 91, 71, 95, 97, 72, 76, 86, 105, 85, 67, 74, 103, 77, 91, 85, 95, 92, 110, 94, 91, 88, 97, 86, 68, 68, 70, 88, 82, 84, 102, 103, 76, 102, 109, 122, 97, 104, 108, 119, 115, 85, 105, 104, 104, 86, 110, 105, 113, 105, 83, 122, 114, 104, 91, 103, 117, 124, 69, 103, 120, 124,
            30, 59, 9, 14, 11, 28, 5, 3, 22, 12, 51, 4, 22, 6, 22, 4, 14, 30, 47, 22, 12, 27, 58, 20, 30, 22, 3, 37, 25, 24, 24, 38, 62, 57, 33, 57, 3, 42, 34, 56, 11, 55, 37, 44, 20, 34, 41, 42, 44, 62, 16, 60, 63, 59, 57, 47, 20, 60, 63, 37, 51, 37, 18, 39,
            197, 198, 236, 198, 205, 218, 193, 200, 204, 215, 211, 245, 201, 200, 200, 246, 206, 201, 209, 201, 243, 218, 210, 200, 251, 199, 213, 220, 251, 210, 198, 210, 239, 202, 228, 229, 200, 230, 224, 232, 241, 202, 238, 245, 233, 212, 237, 235, 253, 247, 253, 221, 241, 252, 233, 240, 247, 253, 228, 197, 249, 248, 248, 198,
            158, 153, 129, 153, 163, 138, 130, 152, 171, 151, 133, 140, 181, 147, 133, 151, 142, 189, 151, 154, 139, 140, 153, 153, 187, 135, 149, 156, 181, 159, 145, 150, 161, 162, 166, 174, 238, 131, 165, 174, 167, 173, 179, 164, 232, 233, 234, 149, 182, 190, 185, 170, 187, 255, 171, 188, 187, 167, 241, 182, 179, 163, 251, 185,
            67, 72, 77, 71, 93, 74, 104, 66, 2, 90, 79, 84, 6, 80, 69, 75, 78, 27, 76, 86, 30, 92, 80, 82, 65, 86, 16, 80, 70, 71, 88, 92, 105, 106, 124, 96, 97, 97, 44, 50, 71, 123, 105, 117, 38, 70, 116, 117, 118, 114, 123, 120, 106, 118, 115, 115, 83, 119, 116, 49, 80, 126, 120, 112,
            25, 56, 13, 14, 1, 10, 76, 56, 43, 0, 20, 25, 32, 14, 10, 1, 25, 15, 0, 43, 27, 15, 16, 28, 17, 22, 32, 60, 38, 22, 6, 20, 45, 57, 41, 57, 38, 111, 1, 44, 48, 40, 35, 53, 62, 21, 33, 53, 54, 58, 59, 60, 10, 28, 8, 60, 48, 115, 19, 57, 55, 37, 53, 54,
            222, 206, 218, 202, 218, 215, 254, 200, 210, 207, 193, 194, 195, 234, 232, 231, 247, 218, 214, 204, 223, 211, 156, 241, 219, 221, 213, 145, 244, 197, 209, 212, 225, 171, 235, 253, 246, 201, 229, 227, 230, 206, 229, 239, 243, 215, 201, 230, 238, 227, 222, 240, 240, 251, 209, 248, 252, 230, 196, 210, 245, 227, 236, 211,
            131, 133, 140, 164, 139, 129, 153, 172, 166, 162, 142, 152, 198, 163, 141, 130, 147, 143, 155, 141, 134, 185, 149, 147, 150, 190, 149, 159, 131, 182, 184, 180, 164, 178, 232, 133, 171, 187, 184, 168, 176, 160, 180, 185, 128, 174, 170, 161, 151, 190, 182, 172, 147, 147, 158, 190, 166, 171, 150, 184, 184, 179, 153, 176,
            68, 94, 105, 106, 111, 65, 85, 13, 97, 75, 65, 83, 71, 68, 80, 64, 72, 75, 89, 87, 91, 83, 113, 92, 91, 93, 68, 80, 84, 91, 81, 120, 107, 98, 102, 100, 107, 97, 121, 82, 118, 108, 111, 109, 100, 102, 118, 81, 117, 116, 116, 74, 106, 109, 117, 109, 35, 112, 125, 117, 87, 115, 112, 83,
            3, 7, 13, 26, 64, 38, 1, 12, 5, 6, 3, 12, 2, 38, 0, 1, 60, 18, 20, 28, 13, 95, 61, 25, 22, 83, 54, 24, 26, 18, 7, 22, 39, 47, 9, 45, 42, 9, 35, 33, 38, 38, 50, 111, 15, 42, 37, 34, 63, 56, 53, 61, 31, 59, 56, 27, 61, 63, 52, 52, 36, 119, 21, 49,
            206, 139, 238, 198, 194, 203, 201, 223, 193, 206, 196, 243, 195, 202, 203, 211, 223, 232, 221, 213, 219, 220, 200, 216, 214, 157, 249, 220, 215, 208, 209, 214, 231, 239, 218, 236, 227, 224, 250, 232, 209, 230, 236, 228, 229, 243, 225, 225, 186, 201, 253, 244, 241, 233, 249, 189, 193, 246, 252, 244, 245, 227, 241, 241,
            137, 134, 140, 170, 130, 138, 141, 159, 164, 138, 140, 132, 170, 142, 151, 145, 212, 178, 149, 152, 153, 154, 159, 144, 150, 176, 156, 148, 151, 133, 178, 156, 166, 174, 132, 160, 189, 187, 236, 142, 174, 166, 161, 179, 230, 129, 173, 169, 191, 251, 148, 176, 173, 171, 136, 178, 189, 191, 131, 165, 164, 190, 164, 134,
            79, 91, 73, 91, 79, 91, 67, 95, 19, 19, 67, 76, 66, 72, 84, 64, 84, 79, 89, 75, 89, 90, 72, 114, 66, 86, 94, 17, 98, 86, 70, 82, 111, 127, 40, 79, 97, 99, 104, 104, 112, 87, 111, 110, 106, 84, 112, 119, 115, 107, 75, 124, 110, 126, 110, 124, 102, 124, 98, 32, 39, 117, 96, 123,
            53, 24, 13, 29, 26, 6, 2, 10, 76, 42, 13, 0, 1, 2, 6, 17, 20, 36, 11, 28, 10, 11, 21, 19, 21, 83, 54, 30, 26, 19, 17, 7, 106, 4, 56, 61, 39, 32, 34, 62, 22, 44, 47, 45, 21, 51, 54, 44, 42, 8, 61, 41, 63, 45, 61, 41, 61, 33, 97, 99, 37, 50, 56, 48,
            201, 223, 203, 198, 195, 194, 205, 195, 198, 231, 228, 227, 136, 238, 201, 196, 221, 222, 203, 220, 210, 218, 223, 201, 209, 220, 221, 220, 215, 217, 208, 241, 206, 201, 219, 236, 226, 234, 239, 249, 162, 192, 239, 236, 235, 230, 234, 225, 186, 207, 225, 233, 251, 222, 255, 254, 247, 227, 228, 177, 249, 229, 180, 199,
            143, 129, 141, 138, 154, 207, 184, 159, 131, 128, 139, 193, 165, 143, 133, 139, 157, 158, 139, 171, 155, 146, 147, 139, 151, 211, 191, 147, 156, 146, 151, 129, 185, 235, 174, 187, 161, 162, 236, 137, 173, 160, 181, 172, 163, 169, 176, 182, 142, 180, 183, 181, 141, 171, 174, 180, 162, 128, 181, 161, 183, 165, 181, 161,
            69, 89, 25, 29, 109, 71, 77, 67, 69, 70, 0, 113, 71, 64, 65, 5, 105, 94, 76, 76, 78, 31, 83, 91, 18, 82, 92, 93, 22, 115, 91, 86, 127, 102, 109, 103, 122, 124, 95, 125, 110, 106, 116, 33, 86, 102, 99, 96, 105, 59, 113, 119, 106, 112, 60, 78, 119, 99, 113, 99, 119, 99, 113, 53,
            61, 4, 26, 13, 78, 41, 5, 1, 7, 16, 52, 14, 9, 11, 55, 17, 8, 18, 8, 42, 27, 15, 29, 15, 19, 7, 31, 3, 71, 66, 38, 16, 39, 36, 62, 44, 110, 7, 41, 44, 38, 38, 50, 97, 39, 41, 32, 101, 28, 52, 55, 45, 59, 45, 124, 59, 32, 60, 61, 113, 18, 56, 55, 32,
            199, 206, 198, 221, 221, 226, 201, 223, 197, 198, 128, 224, 202, 203, 132, 227, 211, 215, 221, 202, 158, 246, 210, 201, 221, 147, 227, 216, 216, 208, 216, 208, 170, 207, 231, 234, 251, 226, 233, 227, 246, 224, 239, 239, 240, 226, 246, 241, 238, 244, 247, 245, 252, 234, 232, 233, 253, 253, 190, 216, 251, 246, 243, 240,
            137, 132, 134, 159, 139, 157, 152, 153, 141, 140, 140, 131, 147, 147, 144, 138, 148, 168, 140, 152, 140, 139, 220, 190, 157, 157, 134, 148, 132, 132, 157, 154, 164, 159, 167, 166, 162, 156, 184, 191, 171, 179, 147, 164, 182, 166, 182, 164, 174, 180, 170, 232, 237, 171, 190, 177, 141, 163, 162, 190, 181, 178, 167, 166,
            69, 91, 92, 64, 65, 65, 79, 64, 70, 124, 79, 81, 82, 78, 75, 75, 20, 114, 85, 88, 89, 90, 95, 80, 86, 108, 95, 65, 66, 94, 91, 91, 59, 37, 40, 72, 109, 108, 105, 125, 118, 35, 111, 115, 38, 85, 97, 111, 127, 120, 108, 57, 74, 109, 125, 126, 121, 51, 83, 121, 119, 121, 115, 112,
            25, 89, 70, 73, 60, 10, 1, 2, 20, 6, 64, 46, 4, 13, 1, 6, 14, 8, 88, 31, 12, 16, 17, 93, 54, 28, 19, 4, 27, 18, 26, 1, 57, 120, 102, 105, 13, 39, 45, 35, 37, 38, 96, 17, 39, 32, 33, 101, 9, 62, 44, 44, 46, 127, 51, 59, 114, 50, 60, 61, 118, 19, 59, 54,
            223, 198, 205, 199, 218, 220, 152, 131, 130, 240, 208, 205, 207, 211, 132, 225, 213, 216, 205, 212, 219, 209, 200, 157, 251, 221, 196, 222, 150, 228, 209, 197, 235, 249, 233, 253, 235, 175, 219, 226, 240, 231, 160, 199, 239, 235, 225, 246, 175, 181, 184, 203, 251, 242, 243, 235, 247, 179, 216, 244, 247, 243, 241, 231,
            202, 205, 200, 175, 129, 128, 152, 136, 144, 195, 134, 147, 137, 138, 196, 161, 149, 152, 141, 148, 155, 145, 136, 142, 196, 221, 208, 188, 147, 133, 147, 144, 234, 138, 164, 165, 238, 137, 165, 161, 167, 176, 224, 136, 168, 179, 171, 229, 137, 178, 182, 190, 178, 186, 252, 153, 189, 176, 165, 188, 179, 185, 160, 182,
            71, 79, 119, 70, 94, 91, 69, 66, 76, 80, 67, 76, 66, 119, 86, 74, 89, 94, 75, 74, 16, 118, 81, 92, 85, 86, 83, 92, 82, 103, 70, 90, 105, 110, 123, 122, 98, 124, 120, 75, 107, 111, 101, 114, 64, 110, 104, 96, 58, 85, 121, 116, 123, 79, 125, 105, 122, 64, 100, 112, 98, 98, 103, 101,
            11, 5, 13, 5, 40, 6, 0, 8, 17, 82, 44, 0, 4, 2, 8, 87, 90, 40, 44, 60, 46, 95, 77, 93, 72, 83, 49, 53, 50, 87, 50, 60, 6, 14, 27, 105, 7, 1, 108, 1, 11, 16, 20, 97, 110, 3, 11, 6, 118, 123, 28, 22, 29, 7, 112, 125, 0, 7, 22, 120, 6, 54, 58, 48,
            198, 153, 196, 203, 194, 233, 197, 193, 199, 208, 128, 242, 242, 226, 244, 133, 136, 155, 130, 153, 237, 250, 240, 248, 241, 231, 144, 242, 249, 250, 249, 244, 196, 207, 168, 221, 193, 175, 220, 200, 208, 197, 207, 211, 203, 167, 198, 196, 206, 216, 208, 185, 206, 205, 211, 222, 215, 192, 195, 252, 243, 249, 225, 216,
            139, 130, 134, 164, 139, 129, 153, 190, 150, 145, 137, 145, 215, 161, 141, 137, 159, 175, 151, 150, 146, 172, 136, 143, 155, 131, 189, 148, 152, 130, 189, 129, 175, 166, 142, 160, 162, 170, 161, 163, 183, 130, 164, 165, 128, 174, 168, 160, 169, 154, 188, 189, 254, 153, 181, 177, 183, 190, 190, 164, 151, 179, 176, 147,
            69, 71, 76, 76, 92, 110, 72, 73, 2, 101, 73, 77, 67, 84, 4, 67, 72, 84, 85, 25, 120, 80, 80, 89, 87, 65, 100, 94, 89, 91, 103, 65, 120, 98, 120, 90, 107, 127, 109, 127, 99, 119, 111, 115, 52, 66, 124, 108, 110, 79, 119, 118, 114, 76, 104, 111, 123, 99, 93, 116, 120, 98, 93, 97,
            15, 6, 45, 17, 7, 27, 56, 2, 13, 15, 19, 53, 9, 8, 8, 54, 14, 9, 17, 9, 51, 26, 18, 8, 59, 7, 21, 28, 34, 24, 27, 25, 57, 24, 60, 40, 60, 59, 10, 36, 44, 39, 18, 36, 54, 43, 37, 38, 63, 15, 55, 54, 50, 12, 40, 47, 59, 35, 29, 52, 56, 34, 29, 33,
            207, 198, 252, 198, 193, 195, 255, 217, 208, 202, 208, 236, 195, 201, 209, 236, 206, 222, 213, 136, 246, 218, 208, 205, 230, 220, 223, 221, 229, 195, 198, 220, 250, 198, 237, 231, 251, 198, 248, 232, 239, 176, 237, 239, 243, 198, 231, 241, 243, 237, 249, 237, 251, 222, 255, 233, 251, 229, 241, 229, 243, 195, 251, 250,
            134, 184, 156, 155, 135, 159, 191, 136, 146, 130, 146, 128, 146, 136, 150, 220, 174, 148, 151, 149, 173, 139, 142, 148, 130, 190, 149, 159, 131, 190, 128, 144, 167, 255, 155, 189, 175, 187, 185, 190, 145, 183, 178, 168, 182, 246, 144, 170, 181, 183, 139, 173, 172, 182, 172, 142, 166, 178, 164, 164, 165, 155, 181, 183,
            79, 71, 25, 125, 65, 64, 64, 126, 86, 81, 73, 81, 117, 83, 69, 81, 79, 72, 116, 88, 92, 90, 80, 15, 94, 81, 92, 98, 66, 86, 64, 64, 121, 95, 105, 107, 98, 106, 64, 108, 123, 108, 117, 117, 86, 102, 106, 96, 118, 40, 104, 119, 114, 111, 110, 114, 113, 118, 99, 98, 122, 117, 120, 69,
            24, 4, 11, 12, 29, 28, 63, 25, 3, 23, 21, 18, 5, 10, 0, 54, 14, 20, 8, 42, 10, 16, 12, 13, 16, 63, 17, 19, 19, 27, 71, 81, 62, 35, 33, 58, 96, 6, 47, 34, 44, 37, 50, 44, 11, 38, 45, 43, 24, 58, 44, 58, 54, 127, 11, 50, 32, 55, 112, 4, 34, 62, 56, 60,
            222, 194, 205, 218, 225, 228, 254, 232, 229, 234, 243, 245, 227, 245, 225, 225, 154, 239, 247, 248, 208, 159, 201, 205, 214, 210, 196, 212, 150, 214, 194, 212, 227, 231, 233, 235, 226, 234, 172, 253, 238, 230, 225, 242, 227, 167, 224, 234, 237, 245, 244, 246, 255, 251, 188, 244, 230, 179, 246, 227, 249, 250, 180, 226,
            143, 137, 155, 128, 154, 138, 194, 138, 144, 140, 149, 145, 164, 136, 156, 212, 191, 149, 140, 156, 140, 223, 176, 146, 149, 154, 158, 209, 178, 146, 128, 148, 163, 167, 187, 233, 244, 163, 165, 163, 169, 143, 161, 163, 163, 171, 246, 131, 181, 169, 191, 188, 170, 255, 140, 188, 161, 160, 167, 190, 164, 179, 250, 155,
            79, 92, 8, 92, 93, 74, 94, 13, 81, 74, 71, 79, 83, 87, 4, 77, 95, 73, 93, 90, 86, 90, 95, 86, 112, 92, 72, 0, 100, 82, 89, 80, 103, 105, 109, 123, 46, 99, 99, 106, 107, 109, 32, 101, 99, 115, 101, 108, 118, 104, 122, 108, 106, 107, 115, 115, 32, 113, 101, 101, 98, 120, 122, 36,
            38, 4, 15, 0, 0, 27, 20, 25, 50, 2, 19, 18, 17, 8, 22, 1, 22, 26, 26, 28, 18, 77, 44, 28, 1, 0, 7, 30, 4, 19, 84, 79, 62, 51, 60, 12, 35, 46, 37, 33, 46, 34, 34, 36, 42, 118, 40, 42, 61, 50, 54, 31, 49, 45, 49, 8, 33, 54, 34, 113, 26, 56, 51, 60,
            196, 216, 204, 204, 218, 206, 197, 193, 246, 209, 213, 196, 214, 198, 215, 214, 217, 149, 248, 222, 219, 203, 147, 200, 193, 214, 194, 225, 218, 210, 213, 198, 239, 171, 237, 231, 250, 234, 254, 173, 244, 226, 236, 232, 226, 167, 225, 232, 251, 242, 244, 183, 206, 243, 249, 252, 225, 246, 176, 244, 248, 227, 241, 231,
            202, 155, 137, 154, 157, 152, 131, 159, 134, 205, 147, 142, 128, 147, 147, 132, 136, 158, 171, 128, 141, 139, 153, 144, 220, 189, 149, 133, 216, 160, 145, 151, 143, 179, 171, 172, 190, 187, 165, 162, 172, 147, 172, 164, 167, 180, 161, 229, 185, 179, 189, 186, 181, 255, 165, 178, 167, 161, 240, 184, 184, 163, 177, 167,
            68, 78, 92, 9, 77, 64, 66, 67, 71, 64, 84, 72, 73, 73, 4, 68, 84, 95, 24, 77, 76, 70, 28, 92, 85, 82, 89, 95, 24, 98, 90, 84, 104, 103, 109, 41, 122, 96, 44, 110, 109, 109, 110, 100, 101, 115, 40, 37, 110, 105, 97, 57, 127, 120, 125, 116, 124, 51, 124, 112, 98, 114, 102, 59,
            63, 56, 45, 59, 34, 0, 11, 4, 12, 67, 51, 20, 5, 4, 1, 22, 9, 29, 13, 21, 18, 6, 82, 56, 0, 1, 31, 3, 86, 77, 84, 38, 51, 56, 60, 44, 35, 111, 45, 46, 33, 38, 51, 50, 102, 35, 33, 43, 51, 62, 60, 121, 114, 127, 25, 47, 32, 60, 34, 113, 63, 57, 116, 32,
            218, 207, 201, 221, 199, 193, 203, 141, 210, 209, 207, 197, 211, 196, 208, 133, 211, 213, 222, 214, 204, 210, 221, 201, 219, 220, 222, 159, 234, 217, 228, 217, 239, 234, 251, 236, 174, 204, 227, 227, 246, 226, 227, 245, 166, 211, 235, 165, 204, 254, 246, 253, 241, 237, 189, 220, 241, 240, 245, 226, 229, 183, 208, 240,
            132, 130, 141, 141, 206, 170, 158, 159, 141, 145, 192, 204, 198, 214, 212, 208, 203, 201, 206, 192, 204, 202, 201, 206, 197, 198, 175, 156, 147, 147, 157, 148, 231, 187, 164, 168, 183, 163, 165, 190, 182, 238, 163, 173, 163, 166, 182, 244, 233, 235, 224, 232, 234, 235, 228, 238, 227, 140, 179, 163, 185, 164, 167, 138,
            73, 66, 90, 74, 66, 74, 115, 75, 80, 66, 77, 68, 23, 20, 20, 29, 11, 15, 12, 0, 15, 12, 99, 73, 91, 80, 91, 110, 85, 94, 70, 86, 102, 110, 87, 111, 124, 110, 97, 104, 99, 111, 105, 102, 104, 88, 103, 96, 116, 111, 125, 107, 124, 126, 127, 118, 117, 97, 127, 100, 120, 115, 75, 118,
            5, 7, 7, 27, 12, 14, 24, 14, 10, 78, 23, 14, 20, 3, 73, 3, 19, 21, 28, 84, 88, 82, 14, 24, 2, 31, 17, 18, 19, 21, 21, 1, 41, 35, 101, 62, 33, 61, 40, 96, 36, 42, 46, 37, 107, 53, 33, 53, 54, 58, 59, 60, 60, 56, 109, 63, 61, 63, 52, 50, 58, 50, 53, 39,
            245, 199, 205, 207, 218, 202, 212, 206, 199, 252, 194, 192, 210, 196, 204, 195, 211, 215, 221, 230, 208, 218, 203, 219, 219, 223, 213, 210, 218, 216, 199, 208, 236, 228, 228, 237, 235, 253, 211, 227, 231, 244, 230, 243, 239, 226, 234, 225, 233, 243, 241, 233, 193, 175, 174, 176, 231, 204, 161, 161, 164, 163, 236, 162,
            220, 211, 129, 157, 143, 131, 133, 142, 174, 210, 140, 128, 136, 147, 129, 134, 146, 183, 151, 152, 154, 154, 142, 180, 145, 156, 158, 156, 151, 158, 154, 152, 171, 162, 166, 248, 163, 174, 165, 163, 160, 164, 173, 160, 175, 169, 166, 162, 188, 178, 182, 184, 178, 177, 185, 170, 176, 180, 190, 180, 161, 181, 179, 173,
            70, 68, 88, 76, 64, 92, 73, 76, 80, 64, 72, 82, 67, 75, 65, 70, 78, 100, 90, 88, 93, 84, 91, 79, 93, 70, 94, 85, 105, 84, 91, 89, 101, 121, 123, 108, 98, 106, 111, 121, 93, 97, 97, 98, 109, 96, 118, 106, 111, 117, 124, 70, 125, 112, 112, 114, 96, 34, 99, 116, 122, 114, 119, 97,
            53, 9, 9, 10, 5, 8, 30, 2, 23, 13, 4, 62, 5, 8, 8, 10, 8, 73, 12, 28, 6, 11, 35, 31, 29, 31, 20, 5, 19, 15, 0, 42, 35, 63, 41, 37, 39, 44, 56, 40, 58, 55, 31, 40, 50, 38, 40, 44, 57, 106, 47, 54, 44, 59, 63, 50, 39, 61, 36, 56, 56, 35, 49, 39,
            204, 202, 203, 204, 241, 159, 157, 224, 199, 209, 199, 196, 224, 206, 200, 192, 238, 218, 218, 213, 219, 243, 221, 196, 221, 198, 196, 225, 215, 217, 209, 217, 190, 223, 250, 236, 236, 250, 239, 229, 231, 247, 160, 204, 213, 197, 241, 241, 238, 244, 246, 171, 221, 254, 242, 254, 247, 255, 196, 240, 244, 212, 251, 251,
            158, 153, 135, 133, 223, 174, 143, 142, 135, 147, 148, 193, 201, 199, 182, 128, 144, 158, 155, 141, 185, 141, 147, 136, 130, 177, 159, 137, 199, 199, 166, 144, 160, 174, 171, 189, 141, 167, 162, 172, 165, 166, 179, 158, 180, 165, 150, 160, 176, 190, 187, 173, 254, 156, 180, 188, 188, 180, 181, 162, 151, 180, 183, 176,
            90, 95, 107, 65, 79, 65, 75, 72, 81, 124, 82, 67, 103, 68, 71, 64, 74, 79, 24, 122, 86, 94, 82, 90, 87, 64, 98, 84, 91, 88, 66, 80, 42, 68, 106, 99, 107, 108, 120, 126, 97, 107, 107, 94, 116, 106, 114, 106, 120, 113, 113, 119, 109, 118, 120, 120, 64, 118, 125, 126, 96, 114, 52, 102,
            15, 7, 13, 29, 11, 11, 76, 2, 0, 9, 5, 2, 18, 71, 13, 11, 9, 18, 28, 28, 94, 11, 25, 5, 6, 17, 31, 9, 49, 5, 27, 0, 58, 9, 39, 49, 127, 120, 47, 37, 41, 28, 50, 44, 48, 33, 43, 42, 46, 62, 42, 61, 44, 48, 62, 55, 20, 33, 63, 60, 118, 17, 59, 58,
            222, 206, 218, 202, 198, 196, 243, 223, 207, 213, 200, 196, 199, 195, 193, 215, 222, 201, 215, 219, 212, 249, 206, 210, 223, 147, 248, 212, 215, 211, 209, 199, 201, 227, 237, 234, 229, 205, 227, 245, 177, 199, 242, 224, 241, 238, 234, 226, 186, 212, 250, 243, 251, 252, 232, 238, 213, 225, 255, 228, 230, 213, 251, 237,
            219, 211, 139, 129, 133, 176, 158, 128, 148, 133, 143, 142, 146, 130, 150, 141, 131, 139, 157, 139, 146, 150, 146, 150, 129, 144, 152, 154, 169, 133, 153, 131, 162, 178, 184, 172, 188, 163, 165, 163, 169, 176, 131, 169, 163, 164, 175, 135, 181, 163, 236, 158, 172, 176, 169, 173, 144, 188, 168, 224, 224, 180, 188, 190,
            117, 89, 69, 95, 72, 64, 67, 89, 71, 81, 84, 89, 82, 68, 76, 78, 101, 73, 85, 79, 86, 90, 93, 89, 87, 65, 68, 73, 66, 116, 92, 80, 105, 96, 74, 102, 118, 61, 88, 104, 122, 119, 32, 71, 116, 102, 105, 96, 105, 92, 106, 118, 107, 111, 94, 114, 106, 34, 37, 114, 126, 124, 75, 103,
            7, 29, 14, 6, 1, 27, 9, 31, 11, 14, 7, 2, 14, 12, 59, 23, 23, 13, 16, 28, 31, 27, 25, 15, 27, 30, 23, 50, 30, 18, 23, 30, 8, 36, 48, 120, 7, 34, 45, 42, 39, 48, 16, 32, 33, 34, 100, 22, 63, 47, 13, 41, 10, 62, 62, 30, 61, 61, 36, 35, 57, 59, 102, 1,
            203, 201, 248, 200, 201, 202, 155, 224, 195, 209, 199, 200, 200, 212, 227, 215, 213, 206, 200, 251, 209, 199, 141, 240, 211, 193, 215, 216, 216, 159, 253, 219, 170, 194, 230, 234, 230, 234, 255, 164, 246, 251, 244, 222, 225, 242, 240, 241, 255, 233, 236, 225, 234, 192, 240, 248, 244, 231, 228, 233, 226, 200, 230, 252,
            141, 131, 156, 157, 150, 155, 179, 143, 141, 151, 148, 142, 139, 147, 156, 145, 165, 143, 151, 137, 178, 154, 154, 137, 166, 156, 128, 146, 155, 149, 171, 146, 191, 191, 188, 172, 188, 191, 163, 190, 142, 162, 162, 164, 170, 241, 131, 176, 174, 175, 189, 171, 254, 143, 179, 174, 187, 167, 185, 190, 184, 155, 181, 183,
            79, 71, 29, 101, 79, 77, 73, 65, 22, 113, 73, 70, 78, 83, 102, 74, 78, 79, 87, 84, 121, 77, 83, 72, 66, 113, 95, 73, 4, 103, 85, 82, 111, 43, 71, 123, 103, 106, 98, 121, 99, 119, 105, 110, 104, 117, 102, 90, 106, 116, 106, 109, 108, 126, 117, 105, 66, 124, 98, 101, 100, 118, 125, 97,
            56, 9, 55, 5, 15, 1, 8, 30, 1, 2, 16, 4, 42, 6, 10, 1, 9, 24, 25, 9, 27, 56, 14, 18, 7, 3, 50, 30, 14, 67, 36, 20, 45, 46, 59, 8, 34, 35, 120, 117, 115, 113, 113, 119, 116, 119, 118, 113, 104, 99, 107, 107, 109, 105, 104, 109, 49, 62, 50, 14, 38, 50, 38, 55,
            197, 196, 195, 197, 203, 219, 224, 204, 192, 198, 204, 152, 245, 207, 193, 192, 206, 200, 152, 233, 219, 205, 156, 255, 221, 220, 219, 221, 211, 195, 249, 220, 248, 249, 231, 251, 174, 194, 237, 255, 229, 234, 238, 242, 180, 167, 212, 228, 253, 254, 235, 185, 206, 250, 238, 189, 193, 251, 245, 244, 226, 213, 251, 250,
            129, 203, 174, 134, 130, 139, 190, 136, 148, 134, 146, 146, 131, 199, 166, 138, 149, 144, 216, 191, 145, 147, 152, 158, 159, 145, 175, 156, 131, 155, 128, 156, 186, 167, 173, 185, 175, 168, 169, 190, 142, 162, 162, 164, 170, 255, 137, 176, 182, 175, 177, 169, 178, 186, 252, 141, 179, 180, 181, 162, 130, 182, 182, 133,
            75, 76, 77, 17, 126, 78, 92, 72, 80, 100, 82, 78, 83, 87, 102, 74, 66, 13, 104, 88, 78, 90, 78, 29, 97, 92, 69, 67, 85, 82, 120, 84, 104, 110, 100, 56, 62, 73, 101, 127, 113, 119, 32, 81, 103, 96, 97, 65, 127, 125, 121, 108, 114, 107, 60, 73, 96, 114, 105, 80, 99, 99, 123, 120,
            11, 31, 1, 10, 15, 3, 0, 20, 66, 48, 5, 13, 3, 4, 16, 42, 20, 23, 1, 89, 49, 17, 25, 30, 31, 17, 47, 23, 31, 5, 7, 1, 58, 42, 47, 44, 2, 46, 46, 40, 46, 114, 113, 14, 50, 47, 33, 55, 122, 11, 57, 62, 59, 44, 63, 48, 48, 12, 63, 37, 62, 50, 38, 37,
            203, 204, 205, 238, 220, 192, 217, 221, 224, 204, 216, 148, 246, 198, 195, 192, 154, 232, 209, 195, 219, 151, 245, 211, 146, 250, 222, 210, 222, 210, 199, 156, 222, 243, 252, 214, 230, 234, 229, 234, 234, 247, 244, 249, 242, 216, 243, 236, 254, 239, 240, 213, 255, 253, 249, 241, 163, 167, 216, 244, 255, 240, 252, 225,
            166, 138, 138, 140, 130, 222, 223, 186, 139, 135, 148, 137, 170, 130, 144, 145, 159, 137, 172, 152, 156, 147, 147, 148, 150, 191, 149, 149, 145, 146, 134, 185, 175, 172, 169, 165, 139, 183, 169, 174, 183, 183, 169, 183, 163, 134, 247, 132, 238, 234, 233, 249, 166, 255, 237, 234, 129, 176, 162, 180, 179, 185, 149, 135,
            105, 99, 8, 104, 111, 125, 111, 101, 2, 97, 105, 114, 105, 7, 102, 16, 115, 104, 119, 25, 124, 11, 127, 8, 120, 122, 99, 17, 116, 3, 126, 124, 89, 43, 74, 58, 93, 99, 101, 105, 103, 35, 55, 47, 51, 39, 124, 37, 43, 43, 72, 118, 109, 107, 60, 78, 113, 97, 121, 97, 98, 55, 87, 96,
            25, 31, 7, 4, 78, 63, 13, 10, 7, 67, 51, 8, 28, 2, 7, 8, 24, 36, 8, 24, 25, 26, 8, 4, 2, 22, 60, 16, 20, 18, 24, 68, 120, 27, 41, 46, 43, 111, 24, 52, 50, 38, 20, 32, 36, 23, 37, 34, 63, 98, 20, 56, 39, 48, 41, 41, 21, 33, 63, 36, 38, 21, 59, 45,
            152, 155, 251, 204, 205, 219, 197, 194, 204, 192, 200, 202, 249, 244, 209, 213, 200, 222, 203, 202, 237, 202, 204, 205, 192, 214, 195, 194, 150, 242, 218, 209, 228, 228, 252, 236, 253, 195, 237, 239, 231, 239, 178, 177, 213, 226, 231, 241, 243, 244, 246, 185, 205, 235, 253, 239, 230, 179, 197, 225, 213, 248, 250, 225,
            131, 133, 157, 134, 155, 156, 162, 136, 149, 195, 163, 142, 138, 146, 137, 139, 180, 158, 143, 217, 174, 158, 155, 152, 183, 133, 149, 159, 214, 167, 149, 146, 175, 132, 172, 173, 238, 191, 173, 170, 167, 160, 173, 163, 153, 180, 176, 164, 168, 175, 173, 169, 153, 173, 179, 168, 162, 145, 191, 169, 228, 230, 156, 176,
            75, 79, 77, 91, 93, 15, 109, 67, 70, 3, 102, 78, 73, 83, 65, 87, 73, 79, 64, 77, 97, 89, 83, 82, 70, 86, 66, 69, 78, 67, 107, 93, 111, 106, 108, 108, 124, 67, 109, 111, 103, 111, 50, 51, 78, 98, 101, 97, 127, 105, 84, 120, 124, 122, 112, 47, 33, 85, 127, 126, 98, 114, 102, 89,
            11, 9, 13, 5, 92, 94, 42, 31, 13, 14, 64, 36, 2, 0, 1, 69, 64, 86, 59, 17, 27, 28, 23, 63, 29, 11, 69, 53, 31, 17, 18, 16, 56, 46, 38, 61, 110, 0, 40, 41, 98, 2, 46, 37, 102, 2, 50, 32, 52, 24, 48, 60, 61, 52, 30, 50, 42, 101, 20, 56, 48, 49, 49, 39,
            207, 197, 220, 137, 232, 198, 222, 222, 214, 131, 240, 192, 193, 194, 227, 215, 213, 206, 200, 251, 209, 199, 142, 143, 226, 210, 215, 212, 250, 214, 214, 208, 230, 185, 188, 223, 235, 253, 248, 228, 225, 226, 236, 161, 199, 235, 237, 226, 244, 246, 253, 247, 234, 191, 166, 222, 247, 253, 228, 244, 228, 221, 225, 230,
            158, 130, 142, 128, 139, 139, 143, 128, 128, 188, 150, 132, 148, 147, 141, 134, 155, 151, 171, 137, 146, 150, 136, 221, 162, 146, 151, 148, 133, 167, 149, 155, 175, 167, 253, 133, 175, 173, 169, 161, 240, 245, 129, 165, 162, 231, 183, 176, 188, 189, 177, 161, 254, 168, 181, 169, 186, 243, 163, 161, 186, 190, 160, 245,
            76, 66, 68, 76, 90, 87, 88, 114, 81, 86, 70, 71, 79, 95, 99, 87, 85, 78, 72, 123, 81, 71, 14, 14, 64, 81, 111, 66, 87, 71, 86, 76, 122, 106, 111, 108, 93, 127, 96, 100, 118, 35, 68, 110, 101, 114, 105, 96, 116, 111, 56, 91, 103, 63, 76, 124, 117, 118, 99, 99, 116, 72, 103, 112,
            26, 9, 17, 26, 11, 12, 24, 4, 13, 13, 51, 17, 10, 14, 16, 69, 62, 20, 27, 12, 19, 26, 18, 9, 82, 49, 9, 81, 37, 18, 23, 1, 35, 36, 38, 27, 43, 34, 35, 59, 39, 99, 8, 36, 39, 35, 33, 55, 122, 116, 120, 31, 49, 48, 40, 56, 32, 3, 49, 63, 51, 59, 98, 18,
            216, 196, 221, 217, 236, 192, 212, 159, 151, 209, 194, 254, 212, 202, 210, 195, 213, 212, 204, 220, 204, 237, 217, 208, 221, 197, 213, 145, 240, 216, 219, 193, 239, 249, 250, 235, 209, 253, 225, 251, 234, 230, 225, 229, 227, 245, 214, 224, 247, 244, 238, 252, 190, 215, 249, 252, 246, 246, 226, 220, 243, 229, 243, 240,
            202, 173, 129, 133, 139, 156, 188, 140, 140, 134, 140, 214, 161, 149, 139, 144, 138, 185, 151, 129, 204, 199, 176, 156, 144, 150, 156, 195, 193, 185, 149, 152, 175, 235, 167, 175, 238, 130, 169, 191, 165, 166, 224, 135, 175, 171, 161, 177, 162, 175, 135, 180, 187, 173, 187, 184, 129, 182, 164, 165, 191, 185, 179, 166,
            90, 74, 70, 76, 66, 127, 94, 66, 65, 70, 83, 82, 118, 70, 74, 64, 86, 15, 104, 88, 80, 90, 80, 11, 4, 99, 81, 95, 83, 91, 2, 0, 90, 106, 102, 108, 98, 57, 56, 93, 99, 109, 101, 109, 48, 52, 84, 100, 116, 126, 116, 40, 45, 83, 125, 127, 119, 127, 34, 36, 80, 126, 120, 112,
            74, 45, 7, 5, 10, 10, 30, 77, 45, 19, 20, 8, 9, 9, 23, 53, 27, 21, 29, 21, 70, 28, 20, 22, 61, 5, 21, 3, 33, 5, 29, 1, 47, 8, 58, 44, 47, 59, 41, 109, 35, 99, 14, 36, 49, 103, 2, 42, 54, 63, 61, 43, 126, 119, 26, 50, 32, 115, 2, 52, 38, 37, 59, 54,
            207, 216, 219, 192, 192, 200, 140, 254, 195, 206, 197, 129, 224, 206, 200, 192, 201, 146, 219, 209, 213, 236, 221, 208, 215, 245, 223, 221, 210, 210, 198, 229, 248, 228, 235, 236, 253, 252, 172, 228, 236, 163, 206, 224, 242, 238, 242, 224, 186, 221, 247, 245, 250, 250, 238, 189, 253, 245, 176, 215, 255, 251, 241, 230,
            137, 134, 140, 189, 143, 157, 139, 136, 150, 165, 143, 141, 130, 130, 150, 167, 136, 148, 143, 138, 155, 139, 132, 137, 166, 146, 130, 150, 147, 131, 178, 154, 166, 175, 173, 187, 173, 167, 167, 153, 163, 177, 167, 164, 178, 129, 171, 169, 190, 190, 170, 137, 172, 176, 191, 184, 161, 160, 240, 144, 186, 187, 244, 147,
            67, 71, 77, 90, 14, 70, 66, 13, 67, 3, 115, 68, 86, 70, 86, 68, 78, 94, 24, 127, 81, 83, 88, 88, 64, 116, 66, 94, 67, 71, 118, 90, 114, 56, 92, 104, 108, 99, 105, 65, 99, 122, 111, 116, 114, 87, 101, 107, 127, 119, 33, 85, 127, 125, 121, 113, 37, 33, 48, 65, 119, 112, 113, 102,
            74, 27, 13, 27, 78, 60, 4, 8, 7, 23, 35, 14, 11, 5, 11, 39, 21, 3, 74, 62, 12, 16, 9, 13, 48, 28, 8, 70, 34, 22, 22, 25, 47, 7, 41, 48, 33, 58, 56, 29, 35, 45, 37, 45, 119, 112, 8, 36, 56, 62, 52, 104, 107, 24, 46, 50, 39, 35, 18, 62, 46, 111, 0, 52,
            200, 199, 205, 229, 207, 214, 195, 216, 214, 243, 193, 207, 195, 203, 149, 157, 238, 218, 218, 213, 219, 243, 221, 196, 221, 198, 196, 225, 215, 217, 209, 217, 187, 178, 196, 232, 236, 234, 224, 188, 180, 197, 242, 238, 235, 167, 193, 225, 253, 254, 184, 163, 210, 254, 254, 248, 254, 162, 168, 197, 247, 245, 248, 240,
            166, 138, 145, 134, 155, 155, 188, 140, 140, 134, 140, 211, 214, 160, 150, 138, 143, 139, 186, 150, 134, 198, 168, 156, 144, 159, 149, 189, 151, 142, 155, 128, 190, 155, 169, 167, 171, 163, 254, 252, 142, 162, 162, 164, 170, 246, 253, 181, 180, 183, 135, 186, 182, 180, 191, 181, 185, 140, 163, 165, 183, 165, 160, 182,
            69, 69, 94, 76, 92, 92, 69, 66, 76, 112, 84, 64, 84, 83, 4, 102, 85, 85, 78, 92, 76, 76, 85, 82, 92, 19, 95, 95, 22, 120, 127, 86, 98, 96, 87, 100, 107, 125, 107, 104, 117, 106, 116, 105, 100, 117, 97, 100, 113, 86, 125, 107, 121, 122, 60, 123, 123, 127, 117, 49, 97, 126, 96, 125,
            74, 27, 9, 14, 11, 79, 14, 31, 7, 2, 11, 46, 22, 19, 13, 10, 20, 8, 43, 28, 18, 26, 31, 9, 82, 18, 30, 8, 86, 24, 26, 16, 106, 36, 56, 61, 39, 32, 34, 109, 54, 44, 96, 32, 37, 36, 52, 32, 46, 123, 55, 43, 126, 45, 57, 55, 55, 48, 36, 127, 23, 52, 55, 37,
            207, 223, 135, 251, 203, 197, 201, 206, 214, 240, 197, 205, 195, 196, 208, 133, 219, 213, 193, 153, 209, 209, 217, 157, 221, 209, 218, 212, 213, 195, 148, 193, 229, 171, 250, 236, 227, 224, 250, 232, 172, 208, 229, 237, 227, 243, 237, 234, 244, 187, 247, 233, 234, 246, 243, 243, 225, 179, 228, 254, 182, 229, 241, 248,
            133, 157, 141, 201, 134, 138, 141, 137, 135, 145, 192, 128, 136, 131, 196, 131, 149, 148, 140, 156, 140, 209, 174, 152, 159, 156, 134, 148, 214, 159, 145, 148, 174, 174, 186, 233, 161, 189, 236, 171, 173, 172, 180, 164, 180, 129, 173, 169, 191, 251, 182, 184, 179, 186, 252, 190, 179, 189, 240, 191, 185, 163, 244, 183,
            79, 11, 74, 69, 79, 65, 71, 3, 111, 70, 82, 70, 67, 7, 98, 76, 86, 94, 24, 119, 95, 82, 89, 116, 92, 64, 89, 85, 83, 120, 65, 65, 121, 98, 108, 108, 94, 99, 105, 108, 113, 102, 32, 114, 99, 107, 97, 102, 110, 59, 121, 57, 120, 112, 112, 121, 119, 97, 48, 101, 121, 55, 103, 116,
            28, 14, 72, 8, 2, 3, 76, 29, 16, 12, 3, 4, 21, 20, 1, 1, 90, 29, 17, 21, 27, 12, 93, 31, 6, 29, 47, 2, 2, 24, 4, 5, 43, 37, 45, 37, 62, 61, 35, 42, 48, 38, 51, 50, 22, 53, 43, 34, 40, 62, 43, 42, 24, 48, 46, 48, 2, 33, 63, 54, 36, 50, 39, 38,
            249, 206, 198, 205, 199, 193, 203, 141, 237, 247, 240, 143, 136, 137, 208, 221, 206, 248, 215, 221, 219, 237, 217, 206, 215, 221, 212, 145, 249, 227, 228, 215, 254, 229, 203, 251, 235, 238, 248, 232, 195, 224, 227, 238, 243, 233, 240, 198, 232, 254, 249, 237, 251, 191, 221, 254, 241, 252, 229, 255, 226, 210, 250, 225,
            143, 153, 200, 166, 186, 191, 204, 215, 150, 134, 152, 149, 164, 136, 156, 215, 150, 153, 148, 186, 145, 155, 153, 137, 138, 135, 160, 144, 133, 132, 198, 153, 171, 169, 173, 165, 251, 140, 163, 163, 164, 170, 178, 172, 230, 151, 165, 182, 169, 172, 183, 171, 186, 255, 230, 169, 170, 167, 128, 176, 165, 164, 229, 135,
            79, 76, 65, 90, 90, 74, 94, 13, 99, 80, 0, 27, 74, 70, 70, 64, 86, 15, 76, 65, 74, 121, 73, 81, 94, 125, 81, 92, 83, 91, 85, 87, 111, 103, 59, 107, 122, 97, 95, 104, 108, 103, 79, 117, 118, 84, 97, 107, 126, 59, 87, 77, 78, 120, 110, 114, 103, 99, 82, 126, 110, 37, 81, 123,
            30, 14, 26, 73, 29, 6, 11, 3, 79, 22, 16, 65, 2, 2, 16, 4, 19, 23, 11, 89, 68, 60, 14, 24, 19, 7, 21, 81, 55, 20, 23, 26, 63, 37, 60, 105, 116, 60, 37, 42, 44, 54, 48, 7, 41, 53, 41, 16, 41, 62, 42, 121, 13, 54, 59, 51, 39, 35, 51, 35, 51, 54, 32, 48,
            133, 222, 219, 204, 220, 252, 201, 195, 198, 202, 206, 198, 134, 232, 208, 213, 148, 149, 150, 233, 210, 218, 221, 206, 215, 147, 213, 223, 194, 210, 198, 149, 236, 254, 228, 229, 174, 225, 237, 224, 231, 173, 208, 224, 245, 244, 243, 234, 232, 255, 184, 234, 246, 240, 233, 241, 246, 179, 242, 244, 182, 161, 180, 250,
            152, 203, 133, 134, 156, 138, 204, 142, 138, 130, 146, 146, 200, 183, 133, 150, 137, 140, 151, 139, 154, 223, 149, 142, 210, 157, 159, 133, 214, 154, 149, 129, 169, 163, 161, 167, 169, 225, 236, 157, 174, 166, 161, 178, 163, 231, 161, 171, 174, 190, 170, 249, 191, 184, 189, 180, 188, 253, 128, 189, 179, 182, 167, 176,
            10, 78, 70, 93, 75, 93, 12, 98, 118, 115, 0, 66, 73, 85, 86, 64, 89, 79, 84, 64, 16, 124, 78, 88, 83, 71, 89, 95, 81, 23, 97, 70, 111, 121, 38, 39, 32, 78, 111, 121, 107, 117, 101, 84, 117, 98, 118, 118, 115, 124, 118, 108, 110, 48, 105, 110, 119, 97, 81, 127, 54, 88, 64, 69,
            74, 24, 13, 7, 26, 79, 24, 2, 66, 26, 15, 20, 20, 71, 1, 8, 27, 18, 20, 89, 55, 27, 92, 71, 82, 38, 3, 20, 4, 87, 39, 28, 45, 37, 61, 57, 110, 28, 57, 46, 33, 38, 51, 50, 32, 50, 40, 41, 35, 117, 21, 56, 55, 49, 16, 60, 43, 60, 37, 37, 6, 54, 58, 48,
            198, 219, 193, 202, 218, 218, 222, 200, 224, 204, 216, 144, 246, 206, 199, 209, 207, 201, 221, 251, 209, 199, 142, 147, 240, 210, 211, 218, 209, 197, 219, 192, 228, 239, 193, 228, 239, 232, 233, 221, 235, 224, 244, 244, 244, 226, 198, 234, 226, 169, 218, 236, 247, 243, 248, 189, 196, 246, 226, 226, 255, 248, 250, 181,
            208, 203, 220, 199, 219, 174, 156, 157, 142, 138, 131, 128, 146, 142, 139, 139, 174, 146, 140, 149, 155, 190, 140, 141, 158, 154, 147, 144, 130, 158, 155, 155, 234, 159, 161, 189, 162, 170, 159, 189, 174, 162, 179, 169, 149, 164, 182, 160, 191, 181, 233, 155, 171, 182, 176, 185, 242, 133, 181, 163, 165, 190, 187, 187,
            10, 80, 24, 84, 14, 83, 12, 91, 110, 119, 115, 12, 98, 100, 21, 21, 9, 8, 66, 105, 13, 6, 107, 100, 101, 119, 117, 95, 2, 99, 80, 97, 127, 103, 75, 75, 56, 96, 89, 93, 50, 104, 102, 115, 87, 112, 124, 95, 104, 126, 118, 97, 120, 79, 85, 44, 116, 91, 125, 32, 46, 34, 121, 44,
            41, 95, 50, 37, 37, 32, 59, 60, 53, 36, 81, 15, 82, 9, 1, 16, 8, 26, 22, 28, 80, 28, 19, 16, 26, 7, 4, 1, 5, 77, 91, 90, 36, 46, 61, 59, 47, 33, 41, 99, 33, 44, 45, 110, 51, 52, 33, 55, 117, 45, 106, 119, 107, 19, 8, 31, 5, 1, 20, 4, 2, 30, 56, 52,
            196, 223, 205, 202, 198, 220, 195, 203, 214, 203, 212, 213, 214, 157, 139, 138, 205, 204, 207, 151, 210, 222, 210, 201, 215, 208, 216, 194, 217, 209, 192, 155, 233, 228, 229, 166, 230, 234, 224, 253, 175, 225, 225, 245, 229, 239, 169, 242, 245, 233, 252, 180, 235, 235, 245, 241, 251, 231, 249, 244, 229, 185, 252, 225,
            135, 135, 128, 157, 154, 159, 214, 194, 205, 148, 151, 150, 200, 139, 133, 139, 142, 158, 155, 145, 141, 144, 154, 137, 220, 144, 159, 156, 217, 181, 129, 140, 231, 169, 169, 189, 173, 167, 225, 186, 173, 177, 164, 236, 179, 179, 173, 169, 179, 175, 177, 188, 173, 241, 180, 169, 191, 191, 184, 165, 162, 167, 238, 250,
            5, 92, 95, 94, 0, 67, 77, 67, 86, 70, 67, 73, 85, 72, 66, 81, 20, 88, 87, 84, 17, 92, 83, 83, 70, 82, 83, 69, 24, 95, 64, 88, 102, 99, 124, 125, 126, 53, 35, 34, 117, 116, 119, 47, 106, 102, 106, 113, 127, 120, 112, 106, 113, 121, 104, 51, 113, 124, 125, 62, 99, 103, 112, 116,
            30, 14, 12, 31, 11, 29, 31, 4, 13, 13, 79, 3, 7, 19, 7, 13, 87, 12, 23, 11, 26, 82, 9, 9, 27, 31, 25, 5, 31, 18, 7, 91, 60, 46, 58, 33, 58, 59, 60, 119, 109, 108, 55, 54, 49, 105, 40, 36, 52, 47, 61, 58, 54, 44, 51, 59, 38, 125, 51, 62, 59, 120, 48, 58,
            221, 197, 196, 198, 207, 203, 131, 207, 195, 215, 195, 201, 139, 208, 203, 215, 222, 150, 205, 205, 215, 211, 213, 201, 219, 214, 195, 159, 204, 222, 196, 225, 248, 226, 233, 229, 220, 234, 235, 228, 241, 247, 229, 243, 227, 227, 193, 253, 234, 242, 234, 252, 250, 250, 242, 190, 228, 242, 252, 248, 242, 200, 240, 244,
            147, 152, 203, 202, 143, 140, 152, 132, 148, 130, 148, 136, 137, 137, 187, 129, 155, 143, 157, 218, 222, 190, 207, 190, 183, 202, 198, 195, 178, 194, 196, 194, 140, 250, 138, 177, 146, 147, 226, 145, 146, 171, 185, 178, 175, 164, 165, 169, 158, 169, 177, 175, 187, 172, 185, 177, 183, 176, 164, 241, 134, 165, 187, 182,
            79, 88, 91, 70, 92, 102, 104, 13, 68, 81, 79, 76, 6, 112, 77, 75, 9, 9, 103, 105, 76, 80, 95, 88, 65, 64, 95, 67, 102, 69, 91, 86, 111, 120, 123, 102, 124, 70, 72, 90, 107, 109, 51, 51, 89, 73, 97, 113, 109, 116, 106, 114, 95, 123, 125, 109, 102, 118, 98, 82, 121, 121, 114, 124,
            13, 30, 26, 8, 26, 6, 3, 3, 43, 51, 37, 15, 7, 5, 8, 0, 30, 54, 25, 26, 63, 27, 24, 15, 23, 0, 3, 25, 2, 3, 4, 6, 112, 100, 103, 102, 47, 63, 37, 98, 52, 114, 111, 52, 53, 34, 54, 104, 59, 60, 61, 55, 42, 18, 51, 39, 59, 63, 60, 48, 121, 99, 122, 101,
            138, 131, 203, 198, 195, 223, 205, 217, 203, 193, 204, 196, 157, 135, 233, 246, 243, 254, 152, 143, 144, 143, 135, 157, 229, 218, 222, 213, 217, 192, 199, 149, 196, 223, 168, 188, 160, 189, 183, 173, 172, 205, 197, 213, 166, 196, 200, 215, 186, 170, 182, 169, 176, 172, 171, 173, 167, 168, 185, 210, 227, 228, 224, 250,
            135, 138, 152, 153, 130, 134, 143, 140, 150, 138, 143, 143, 201, 141, 151, 138, 148, 174, 136, 149, 145, 158, 152, 174, 134, 129, 153, 159, 145, 140, 135, 129, 171, 191, 189, 186, 136, 142, 133, 129, 135, 135, 164, 160, 178, 166, 185, 140, 180, 173, 185, 181, 183, 187, 252, 158, 189, 183, 181, 144, 181, 163, 139, 150,
            69, 79, 77, 121, 92, 64, 79, 100, 102, 109, 105, 98, 111, 99, 108, 97, 115, 127, 107, 86, 88, 75, 75, 92, 64, 86, 123, 116, 111, 23, 102, 112, 77, 66, 91, 93, 75, 93, 73, 73, 34, 80, 85, 66, 69, 66, 87, 86, 92, 78, 84, 85, 71, 62, 75, 116, 124, 85, 127, 99, 123, 100, 75, 71,
            15, 8, 29, 27, 29, 6, 26, 8, 36, 12, 18, 12, 37, 21, 1, 4, 14, 30, 47, 16, 16, 57, 19, 15, 31, 0, 47, 34, 19, 18, 61, 27, 36, 46, 58, 12, 54, 44, 41, 61, 54, 42, 47, 47, 22, 53, 43, 53, 63, 41, 44, 32, 126, 60, 61, 51, 114, 60, 62, 61, 47, 119, 54, 48,
            138, 216, 205, 221, 142, 219, 195, 141, 236, 204, 212, 201, 207, 201, 195}
        ' Decodes the buffer in place, exactly once, inside the shared constructor. Every offset
        ' and count in the getters refers to these decoded bytes, not to the literal values above.
        ' Running this loop a second time over the same array would not restore the bytes; it
        ' would apply the key again. Each byte depends on its own position i, so inserting or
        ' removing a byte in the literal shifts the key for every later byte as well as their
        ' offsets.
        For i As Integer = 0 To EncodedData.Length - 1
            ' The XOR runs in Integer because i is an Integer, so the result can exceed 255 once i
            ' reaches 256. And &HFF keeps only the low eight bits, so CByte never sees a value
            ' above 255; without the mask, Visual Basic's default overflow checking would make
            ' CByte throw. For example, at i = 300 the term 300 Xor 170 is 390, which has its
            ' ninth bit set, and the mask clears that bit.
            EncodedData(i) = CByte((EncodedData(i) Xor i Xor 170) And &HFF)
        Next
    End Sub
End Class
End Namespace
