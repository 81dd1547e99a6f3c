''' <summary>
''' Colour lookup form. Three things describe the same entry and must stay aligned: the Case number
''' in cerca, the position in ComboBox1.Items counted from 1, and the value of HScrollBar1. Adding,
''' removing or reordering an entry means changing all three, or the slider, the list and the swatch
''' stop agreeing.
''' </summary>
Public Class Form5

    ''' <summary>
    ''' Rp, Gp and Bp hold the red, green and blue components of the current entry, each 0 to 255.
    ''' cerca copies them from RGBp and shows them in TextBox2 to TextBox4.
    ''' </summary>
    Public Rp As Integer
    ''' <summary>
    ''' Within this class, each write to Rp, Gp and Bp comes either from a Color byte in cerca or
    ''' from a literal in Form5_Load, so the values stay between 0 and 255. The hex padding in cerca
    ''' depends on that range. A value of 256 or more would give a three-digit hex string, neither
    ''' length test would match, and the matching X field would keep the text it had from the
    ''' previous entry.
    ''' </summary>
    Public Gp As Integer
    ''' <summary>
    ''' The three component fields are Public, so another form can read the last shown components. A
    ''' value written to them from outside is not displayed until cerca or Form5_Load runs. cerca
    ''' then overwrites all three from RGBp before it uses them, so an outside write never reaches
    ''' the text boxes through cerca.
    ''' </summary>
    Public Bp As Integer
    ''' <summary>
    ''' Label of the current entry exactly as it appears in ComboBox1, including any " 2X" suffix.
    ''' cerca selects the list item by this text, so a label that differs by even one character
    ''' selects nothing.
    ''' </summary>
    Public pan As String
    ''' <summary>
    ''' One-based position of the current entry, equal to ComboBox1.SelectedIndex + 1 and to
    ''' HScrollBar1.Value. The two change handlers write it and cerca reads it.
    ''' </summary>
    Public numep As Integer
    ''' <summary>
    ''' Two-character uppercase hex forms of Rp, Gp and Bp, joined by cerca into the HTML code.
    ''' </summary>
    Public XRp, XGp, XBp As String
    ''' <summary>
    ''' Colour of the current entry. Until cerca first runs it holds the default Color, whose R, G
    ''' and B are all 0.
    ''' </summary>
    Public RGBp As Color

    ''' <summary>
    ''' Looks up entry numep, stores its label in pan and its colour in RGBp, then writes the result
    ''' to every control. Precondition: numep is between 1 and 938. There is no Case Else, so any
    ''' other value leaves pan and RGBp as they were. A value of 0 also makes the later
    ''' HScrollBar1.Value assignment throw ArgumentOutOfRangeException, because the bar's Minimum is
    ''' 1.
    ''' </summary>
    Private Sub cerca()
        ' Case k must carry the same label as ComboBox1.Items(k - 1). The label is the only link
        ' from this table back to the list, and the table ends at 938, the last item in the list.
        Select Case numep
            ' Case 1 is ComboBox1.Items(0) and HScrollBar1.Value 1, the bar's lowest value. It is
            ' also the entry shown when the form opens, reached through the SelectedItem
            ' assignment in Form5_Load.
            Case 1
                ' Labels are strings, not numbers, so "80" and "080" would be different items to
                ' ComboBox1. The text here has to match the list character for character, spaces
                ' included, because it is the value searched for when cerca selects the list item.
                pan = "80"
                ' FromArgb with three arguments builds an opaque colour with alpha 255. It throws
                ' ArgumentException when any component is below 0 or above 255, so a mistyped
                ' component fails only when this Case runs, at the moment a user reaches it, and
                ' not when the form is built.
                RGBp = Color.FromArgb(244, 237, 124)
            Case 2
                pan = "101"
                ' Traced through cerca: 244 gives F4, 237 gives ED and 71 gives 47. All three are
                ' two digits long, so no padding is applied and TextBox5 shows #F4ED47.
                RGBp = Color.FromArgb(244, 237, 71)
            Case 3
                pan = "102"
                RGBp = Color.FromArgb(249, 232, 20)
            Case 4
                pan = "103"
                ' The blue component needs padding. Hex(15) is the single character F, so cerca
                ' builds XBp as 0F. With C6 for 198 and AD for 173, the HTML code becomes #C6AD0F.
                ' Without the leading zero it would be the five-character #C6ADF.
                RGBp = Color.FromArgb(198, 173, 15)
            Case 5
                pan = "104"
                ' 12 is below 16, so it also takes the padded branch: Hex(12) is C and XBp becomes
                ' 0C. Together with AD for 173 and 9B for 155, the result is #AD9B0C.
                RGBp = Color.FromArgb(173, 155, 12)
            Case 6
                pan = "105"
                RGBp = Color.FromArgb(130, 117, 15)
            Case 7
                pan = "106"
                RGBp = Color.FromArgb(247, 232, 89)
            Case 8
                pan = "107"
                ' All three components are two digits in hex: F9 for 249, E5 for 229 and 26 for
                ' 38, giving #F9E526. Any value from 16 to 255 passes the second test of its pair
                ' and is used unchanged.
                RGBp = Color.FromArgb(249, 229, 38)
            Case 9
                pan = "108"
                RGBp = Color.FromArgb(249, 221, 22)
            Case 10
                pan = "109"
                RGBp = Color.FromArgb(249, 214, 22)
            Case 11
                pan = "110"
                RGBp = Color.FromArgb(216, 181, 17)
            Case 12
                pan = "111"
                RGBp = Color.FromArgb(170, 147, 10)
            Case 13
                pan = "112"
                RGBp = Color.FromArgb(153, 132, 10)
            Case 14
                pan = "113"
                RGBp = Color.FromArgb(249, 229, 91)
            Case 15
                pan = "114"
                RGBp = Color.FromArgb(249, 226, 76)
            Case 16
                pan = "115"
                RGBp = Color.FromArgb(249, 224, 76)
            ' Case 2 carries "101" and this Case carries "116", so up to here the label rises by
            ' one per Case. From the next entry on, the " 2X" entries and the four-digit labels
            ' break that step, and the Case number becomes the only reliable index into the table.
            Case 17
                pan = "116"
                RGBp = Color.FromArgb(252, 209, 22)
            ' A " 2X" label is a separate entry with its own colour. It directly follows its base
            ' number both here and in the list, so it takes up its own Case and its own list
            ' position.
            Case 18
                pan = "116 2X"
                RGBp = Color.FromArgb(247, 181, 12)
            Case 19
                pan = "117"
                RGBp = Color.FromArgb(198, 160, 12)
            Case 20
                pan = "118"
                RGBp = Color.FromArgb(170, 142, 10)
            Case 21
                pan = "119"
                RGBp = Color.FromArgb(137, 119, 25)
            Case 22
                pan = "120"
                RGBp = Color.FromArgb(249, 226, 127)
            ' Case 22 carries "120" and this Case carries "1205". A four-digit label sits directly
            ' after the three-digit label whose digits it starts with. The order therefore follows
            ' the list, not numeric value; in numeric order 1205 would come long after 121.
            Case 23
                pan = "1205"
                RGBp = Color.FromArgb(247, 232, 170)
            Case 24
                pan = "121"
                RGBp = Color.FromArgb(249, 224, 112)
            Case 25
                pan = "1215"
                RGBp = Color.FromArgb(249, 224, 140)
            Case 26
                pan = "122"
                RGBp = Color.FromArgb(252, 216, 86)
            Case 27
                pan = "1225"
                RGBp = Color.FromArgb(255, 204, 73)
            Case 28
                pan = "123"
                RGBp = Color.FromArgb(255, 198, 30)
            Case 29
                pan = "1235"
                RGBp = Color.FromArgb(252, 181, 20)
            Case 30
                pan = "124"
                RGBp = Color.FromArgb(224, 170, 15)
            Case 31
                pan = "1245"
                RGBp = Color.FromArgb(191, 145, 12)
            Case 32
                pan = "125"
                RGBp = Color.FromArgb(181, 140, 10)
            Case 33
                pan = "1255"
                RGBp = Color.FromArgb(163, 127, 20)
            Case 34
                pan = "126"
                RGBp = Color.FromArgb(163, 130, 5)
            Case 35
                pan = "1265"
                RGBp = Color.FromArgb(124, 99, 22)
            Case 36
                pan = "127"
                RGBp = Color.FromArgb(244, 226, 135)
            Case 37
                pan = "128"
                RGBp = Color.FromArgb(244, 219, 96)
            Case 38
                pan = "129"
                RGBp = Color.FromArgb(242, 209, 61)
            Case 39
                pan = "130"
                RGBp = Color.FromArgb(234, 175, 15)
            Case 40
                pan = "130 2X"
                ' The red and green components need no padding, but 0 does. Hex(0) is the single
                ' character 0, so XBp becomes 00. With E2 for 226 and 91 for 145, TextBox5 shows
                ' #E29100 while TextBox4 shows the plain decimal 0.
                RGBp = Color.FromArgb(226, 145, 0)
            Case 41
                pan = "131"
                RGBp = Color.FromArgb(198, 147, 10)
            Case 42
                pan = "132"
                RGBp = Color.FromArgb(158, 124, 10)
            Case 43
                pan = "133"
                RGBp = Color.FromArgb(112, 91, 10)
            Case 44
                pan = "134"
                RGBp = Color.FromArgb(255, 216, 127)
            Case 45
                pan = "1345"
                RGBp = Color.FromArgb(255, 214, 145)
            Case 46
                pan = "135"
                RGBp = Color.FromArgb(252, 201, 99)
            Case 47
                pan = "1355"
                RGBp = Color.FromArgb(252, 206, 135)
            Case 48
                pan = "136"
                RGBp = Color.FromArgb(252, 191, 73)
            Case 49
                pan = "1365"
                RGBp = Color.FromArgb(252, 186, 94)
            Case 50
                pan = "137"
                RGBp = Color.FromArgb(252, 163, 17)
            Case 51
                pan = "1375"
                RGBp = Color.FromArgb(249, 155, 12)
            Case 52
                pan = "138"
                RGBp = Color.FromArgb(216, 140, 2)
            Case 53
                pan = "1385"
                RGBp = Color.FromArgb(204, 122, 2)
            Case 54
                pan = "139"
                RGBp = Color.FromArgb(175, 117, 5)
            Case 55
                pan = "1395"
                RGBp = Color.FromArgb(153, 96, 7)
            Case 56
                pan = "140"
                RGBp = Color.FromArgb(122, 91, 17)
            Case 57
                pan = "1405"
                RGBp = Color.FromArgb(107, 71, 20)
            Case 58
                pan = "141"
                RGBp = Color.FromArgb(242, 206, 104)
            Case 59
                pan = "142"
                RGBp = Color.FromArgb(242, 191, 73)
            Case 60
                pan = "143"
                RGBp = Color.FromArgb(239, 178, 45)
            Case 61
                pan = "144"
                RGBp = Color.FromArgb(226, 140, 5)
            Case 62
                pan = "145"
                RGBp = Color.FromArgb(198, 127, 7)
            Case 63
                pan = "146"
                RGBp = Color.FromArgb(158, 107, 5)
            Case 64
                pan = "147"
                ' Traced: 114 gives 72, 94 gives 5E and 38 gives 26, so the HTML code is #725E26.
                ' Hex returns uppercase letters, which is why 5E and not 5e appears in TextBox5.
                RGBp = Color.FromArgb(114, 94, 38)
            Case 65
                pan = "148"
                RGBp = Color.FromArgb(255, 214, 155)
            Case 66
                pan = "1485"
                RGBp = Color.FromArgb(255, 183, 119)
            Case 67
                pan = "149"
                RGBp = Color.FromArgb(252, 204, 147)
            Case 68
                pan = "1495"
                RGBp = Color.FromArgb(255, 153, 63)
            Case 69
                pan = "150"
                RGBp = Color.FromArgb(252, 173, 86)
            Case 70
                pan = "1505"
                ' Worked through cerca: F4 for 244, 7C for 124 and 00 for the zero blue, so
                ' TextBox5 reads #F47C00. The same padding applies to a zero in any of the three
                ' positions, as the pairs of tests are identical for R, G and B.
                RGBp = Color.FromArgb(244, 124, 0)
            Case 71
                pan = "151"
                RGBp = Color.FromArgb(247, 127, 0)
            Case 72
                pan = "152"
                RGBp = Color.FromArgb(221, 117, 0)
            Case 73
                pan = "1525"
                RGBp = Color.FromArgb(181, 84, 0)
            Case 74
                pan = "153"
                RGBp = Color.FromArgb(188, 109, 10)
            Case 75
                pan = "1535"
                RGBp = Color.FromArgb(140, 68, 0)
            Case 76
                pan = "154"
                RGBp = Color.FromArgb(153, 89, 5)
            Case 77
                pan = "1545"
                RGBp = Color.FromArgb(76, 40, 15)
            Case 78
                pan = "155"
                RGBp = Color.FromArgb(244, 219, 170)
            Case 79
                pan = "1555"
                RGBp = Color.FromArgb(249, 191, 158)
            Case 80
                pan = "156"
                RGBp = Color.FromArgb(242, 198, 140)
            Case 81
                pan = "1565"
                RGBp = Color.FromArgb(252, 165, 119)
            Case 82
                pan = "157"
                RGBp = Color.FromArgb(237, 160, 79)
            Case 83
                pan = "1575"
                RGBp = Color.FromArgb(252, 135, 68)
            Case 84
                pan = "158"
                RGBp = Color.FromArgb(232, 117, 17)
            Case 85
                pan = "1585"
                RGBp = Color.FromArgb(249, 107, 7)
            Case 86
                pan = "159"
                RGBp = Color.FromArgb(198, 96, 5)
            Case 87
                pan = "1595"
                RGBp = Color.FromArgb(209, 91, 5)
            Case 88
                pan = "160"
                RGBp = Color.FromArgb(158, 84, 10)
            Case 89
                pan = "1605"
                RGBp = Color.FromArgb(160, 79, 17)
            Case 90
                pan = "161"
                RGBp = Color.FromArgb(99, 58, 17)
            Case 91
                pan = "1615"
                RGBp = Color.FromArgb(132, 63, 15)
            Case 92
                pan = "162"
                RGBp = Color.FromArgb(249, 198, 170)
            Case 93
                pan = "1625"
                RGBp = Color.FromArgb(249, 165, 140)
            Case 94
                pan = "163"
                RGBp = Color.FromArgb(252, 158, 112)
            Case 95
                pan = "1635"
                RGBp = Color.FromArgb(249, 142, 109)
            Case 96
                pan = "164"
                RGBp = Color.FromArgb(252, 127, 63)
            Case 97
                pan = "1645"
                RGBp = Color.FromArgb(249, 114, 66)
            Case 98
                pan = "165"
                ' 2 is a single hex digit, so XBp becomes 02. With F9 for 249 and 63 for 99, the
                ' result is #F96302. A small nonzero component pads the same way zero does.
                RGBp = Color.FromArgb(249, 99, 2)
            Case 99
                pan = "165 2X"
                ' This entry follows "165" at Case 98 and has its own colour. Traced: EA for 234,
                ' 4F for 79 and 00 for 0, so TextBox5 shows #EA4F00 and the three boxes show 234,
                ' 79 and 0.
                RGBp = Color.FromArgb(234, 79, 0)
            Case 100
                pan = "1655"
                RGBp = Color.FromArgb(249, 86, 2)
            Case 101
                pan = "166"
                RGBp = Color.FromArgb(221, 89, 0)
            Case 102
                pan = "1665"
                RGBp = Color.FromArgb(221, 79, 5)
            Case 103
                pan = "167"
                RGBp = Color.FromArgb(188, 79, 7)
            Case 104
                pan = "1675"
                RGBp = Color.FromArgb(165, 63, 15)
            Case 105
                pan = "168"
                RGBp = Color.FromArgb(109, 48, 17)
            Case 106
                pan = "1685"
                RGBp = Color.FromArgb(132, 53, 17)
            Case 107
                pan = "169"
                RGBp = Color.FromArgb(249, 186, 170)
            Case 108
                pan = "170"
                RGBp = Color.FromArgb(249, 137, 114)
            Case 109
                pan = "171"
                RGBp = Color.FromArgb(249, 96, 58)
            Case 110
                pan = "172"
                RGBp = Color.FromArgb(247, 73, 2)
            Case 111
                pan = "173"
                RGBp = Color.FromArgb(209, 68, 20)
            Case 112
                pan = "174"
                RGBp = Color.FromArgb(147, 51, 17)
            Case 113
                pan = "175"
                RGBp = Color.FromArgb(109, 51, 33)
            Case 114
                pan = "176"
                RGBp = Color.FromArgb(249, 175, 173)
            Case 115
                pan = "1765"
                RGBp = Color.FromArgb(249, 158, 163)
            Case 116
                pan = "1767"
                RGBp = Color.FromArgb(249, 178, 183)
            Case 117
                pan = "177"
                RGBp = Color.FromArgb(249, 130, 127)
            Case 118
                pan = "1775"
                RGBp = Color.FromArgb(249, 132, 142)
            Case 119
                pan = "1777"
                RGBp = Color.FromArgb(252, 102, 117)
            Case 120
                pan = "178"
                RGBp = Color.FromArgb(249, 94, 89)
            Case 121
                pan = "1785"
                RGBp = Color.FromArgb(252, 79, 89)
            Case 122
                pan = "1787"
                RGBp = Color.FromArgb(244, 63, 79)
            Case 123
                pan = "1788"
                ' Worked example: 239 gives EF, 43 gives 2B and 45 gives 2D. TextBox5 shows
                ' #EF2B2D and the three text boxes show 239, 43 and 45.
                RGBp = Color.FromArgb(239, 43, 45)
            Case 124
                pan = "179"
                RGBp = Color.FromArgb(226, 61, 40)
            Case 125
                pan = "1795"
                RGBp = Color.FromArgb(214, 40, 40)
            Case 126
                pan = "1797"
                RGBp = Color.FromArgb(204, 45, 48)
            Case 127
                pan = "180"
                RGBp = Color.FromArgb(193, 56, 40)
            Case 128
                pan = "1805"
                RGBp = Color.FromArgb(175, 38, 38)
            Case 129
                pan = "1807"
                RGBp = Color.FromArgb(160, 48, 51)
            Case 130
                pan = "181"
                RGBp = Color.FromArgb(124, 45, 35)
            Case 131
                pan = "1810"
                RGBp = Color.FromArgb(124, 33, 30)
            Case 132
                pan = "1817"
                RGBp = Color.FromArgb(91, 45, 40)
            Case 133
                pan = "182"
                RGBp = Color.FromArgb(249, 191, 193)
            Case 134
                pan = "183"
                RGBp = Color.FromArgb(252, 140, 153)
            Case 135
                pan = "184"
                RGBp = Color.FromArgb(252, 94, 114)
            Case 136
                pan = "185"
                ' Traced: E8 for 232, 11 for 17 and 2D for 45, giving #E8112D. 15 is the largest
                ' value that still needs a leading zero, and 17 lies just above it, so it takes
                ' the two-digit branch.
                RGBp = Color.FromArgb(232, 17, 45)
            Case 137
                pan = "185 2X"
                RGBp = Color.FromArgb(209, 22, 0)
            Case 138
                pan = "186"
                RGBp = Color.FromArgb(206, 17, 38)
            Case 139
                pan = "187"
                RGBp = Color.FromArgb(175, 30, 45)
            Case 140
                pan = "188"
                RGBp = Color.FromArgb(124, 33, 40)
            Case 141
                pan = "189"
                RGBp = Color.FromArgb(255, 163, 178)
            Case 142
                pan = "1895"
                RGBp = Color.FromArgb(252, 191, 201)
            Case 143
                pan = "190"
                RGBp = Color.FromArgb(252, 117, 142)
            Case 144
                pan = "1905"
                RGBp = Color.FromArgb(252, 155, 178)
            Case 145
                pan = "191"
                RGBp = Color.FromArgb(244, 71, 107)
            Case 146
                pan = "1915"
                RGBp = Color.FromArgb(244, 84, 124)
            Case 147
                pan = "192"
                ' The green component 5 pads to 05, while 229 gives E5 and 58 gives 3A, so the
                ' code is #E5053A.
                RGBp = Color.FromArgb(229, 5, 58)
            Case 148
                pan = "1925"
                RGBp = Color.FromArgb(224, 7, 71)
            Case 149
                pan = "193"
                RGBp = Color.FromArgb(219, 130, 140)
            Case 150
                pan = "1935"
                RGBp = Color.FromArgb(193, 5, 56)
            Case 151
                pan = "194"
                RGBp = Color.FromArgb(153, 33, 53)
            Case 152
                pan = "1945"
                RGBp = Color.FromArgb(168, 12, 53)
            ' Labels do not advance by a fixed step. Case 152 carries "1945" and this one carries
            ' "1955", so each label has to be copied exactly from the list and cannot be generated
            ' from its neighbours.
            Case 153
                pan = "1955"
                RGBp = Color.FromArgb(147, 22, 56)
            Case 154
                pan = "196"
                RGBp = Color.FromArgb(244, 201, 201)
            Case 155
                pan = "197"
                RGBp = Color.FromArgb(239, 153, 163)
            Case 156
                pan = "198"
                RGBp = Color.FromArgb(119, 45, 53)
            Case 157
                pan = "199"
                RGBp = Color.FromArgb(216, 28, 63)
            Case 158
                pan = "200"
                RGBp = Color.FromArgb(196, 30, 58)
            Case 159
                pan = "201"
                RGBp = Color.FromArgb(163, 38, 56)
            Case 160
                pan = "202"
                RGBp = Color.FromArgb(140, 38, 51)
            Case 161
                pan = "203"
                RGBp = Color.FromArgb(242, 175, 193)
            Case 162
                pan = "204"
                RGBp = Color.FromArgb(237, 122, 158)
            Case 163
                pan = "205"
                RGBp = Color.FromArgb(229, 76, 124)
            Case 164
                pan = "206"
                RGBp = Color.FromArgb(211, 5, 71)
            Case 165
                pan = "207"
                RGBp = Color.FromArgb(186, 170, 158)
            Case 166
                pan = "208"
                RGBp = Color.FromArgb(142, 35, 68)
            Case 167
                pan = "209"
                RGBp = Color.FromArgb(117, 38, 61)
            Case 168
                pan = "210"
                RGBp = Color.FromArgb(255, 160, 191)
            Case 169
                pan = "211"
                RGBp = Color.FromArgb(255, 119, 168)
            Case 170
                pan = "212"
                RGBp = Color.FromArgb(249, 79, 142)
            Case 171
                pan = "213"
                RGBp = Color.FromArgb(234, 15, 107)
            Case 172
                pan = "214"
                RGBp = Color.FromArgb(204, 2, 86)
            Case 173
                pan = "215"
                RGBp = Color.FromArgb(165, 5, 68)
            Case 174
                pan = "216"
                RGBp = Color.FromArgb(124, 30, 63)
            Case 175
                pan = "217"
                RGBp = Color.FromArgb(244, 191, 209)
            Case 176
                pan = "218"
                RGBp = Color.FromArgb(237, 114, 170)
            Case 177
                pan = "219"
                RGBp = Color.FromArgb(226, 50, 130)
            Case 178
                pan = "220"
                ' Here the padding falls in the middle position. Hex(0) is 0, so XGp is 00, and
                ' with AA for 170 and 4F for 79 the result is #AA004F.
                RGBp = Color.FromArgb(170, 0, 79)
            Case 179
                pan = "221"
                RGBp = Color.FromArgb(147, 0, 66)
            Case 180
                pan = "222"
                RGBp = Color.FromArgb(112, 25, 61)
            Case 181
                pan = "223"
                RGBp = Color.FromArgb(249, 147, 196)
            Case 182
                pan = "224"
                RGBp = Color.FromArgb(244, 107, 175)
            Case 183
                pan = "225"
                RGBp = Color.FromArgb(237, 40, 147)
            Case 184
                pan = "226"
                RGBp = Color.FromArgb(214, 2, 112)
            Case 185
                pan = "227"
                RGBp = Color.FromArgb(173, 0, 91)
            Case 186
                pan = "228"
                RGBp = Color.FromArgb(140, 0, 76)
            Case 187
                pan = "229"
                RGBp = Color.FromArgb(109, 33, 63)
            Case 188
                pan = "230"
                RGBp = Color.FromArgb(255, 160, 204)
            Case 189
                pan = "231"
                RGBp = Color.FromArgb(252, 112, 186)
            Case 190
                pan = "232"
                RGBp = Color.FromArgb(244, 63, 165)
            Case 191
                pan = "233"
                RGBp = Color.FromArgb(206, 0, 124)
            Case 192
                pan = "234"
                RGBp = Color.FromArgb(170, 0, 102)
            Case 193
                pan = "235"
                RGBp = Color.FromArgb(142, 5, 84)
            Case 194
                pan = "236"
                RGBp = Color.FromArgb(249, 175, 211)
            Case 195
                pan = "2365"
                RGBp = Color.FromArgb(247, 196, 216)
            Case 196
                pan = "237"
                RGBp = Color.FromArgb(244, 132, 196)
            Case 197
                pan = "2375"
                RGBp = Color.FromArgb(234, 107, 191)
            Case 198
                pan = "238"
                RGBp = Color.FromArgb(237, 79, 175)
            Case 199
                pan = "2385"
                RGBp = Color.FromArgb(219, 40, 165)
            Case 200
                pan = "239"
                RGBp = Color.FromArgb(224, 33, 158)
            Case 201
                pan = "239 2X"
                ' Traced: C4 for 196, 05 for 5 and 7C for 124, so TextBox5 shows #C4057C.
                RGBp = Color.FromArgb(196, 5, 124)
            Case 202
                pan = "2395"
                RGBp = Color.FromArgb(196, 0, 140)
            Case 203
                pan = "240"
                RGBp = Color.FromArgb(196, 15, 137)
            Case 204
                pan = "2405"
                RGBp = Color.FromArgb(168, 0, 122)
            Case 205
                pan = "241"
                RGBp = Color.FromArgb(173, 0, 117)
            Case 206
                pan = "2415"
                RGBp = Color.FromArgb(155, 0, 112)
            Case 207
                pan = "242"
                RGBp = Color.FromArgb(124, 28, 81)
            Case 208
                pan = "2425"
                RGBp = Color.FromArgb(135, 0, 91)
            Case 209
                pan = "243"
                RGBp = Color.FromArgb(242, 186, 216)
            Case 210
                pan = "244"
                RGBp = Color.FromArgb(237, 160, 211)
            Case 211
                pan = "245"
                RGBp = Color.FromArgb(232, 127, 201)
            Case 212
                pan = "246"
                RGBp = Color.FromArgb(204, 0, 160)
            Case 213
                pan = "247"
                RGBp = Color.FromArgb(183, 0, 142)
            Case 214
                pan = "248"
                RGBp = Color.FromArgb(163, 5, 127)
            Case 215
                pan = "249"
                RGBp = Color.FromArgb(127, 40, 96)
            Case 216
                pan = "250"
                RGBp = Color.FromArgb(237, 196, 221)
            Case 217
                pan = "251"
                RGBp = Color.FromArgb(226, 158, 214)
            Case 218
                pan = "252"
                RGBp = Color.FromArgb(211, 107, 198)
            Case 219
                pan = "253"
                RGBp = Color.FromArgb(175, 35, 165)
            Case 220
                pan = "254"
                RGBp = Color.FromArgb(160, 45, 150)
            Case 221
                pan = "255"
                RGBp = Color.FromArgb(119, 45, 107)
            Case 222
                pan = "256"
                RGBp = Color.FromArgb(229, 196, 214)
            Case 223
                pan = "2562"
                RGBp = Color.FromArgb(216, 168, 216)
            Case 224
                pan = "2563"
                RGBp = Color.FromArgb(209, 160, 204)
            Case 225
                pan = "2567"
                RGBp = Color.FromArgb(191, 147, 204)
            Case 226
                pan = "257"
                RGBp = Color.FromArgb(211, 165, 201)
            Case 227
                pan = "2572"
                RGBp = Color.FromArgb(198, 135, 209)
            Case 228
                pan = "2573"
                RGBp = Color.FromArgb(186, 124, 188)
            Case 229
                pan = "2577"
                RGBp = Color.FromArgb(170, 114, 191)
            Case 230
                pan = "258"
                RGBp = Color.FromArgb(155, 79, 150)
            Case 231
                pan = "2582"
                RGBp = Color.FromArgb(170, 71, 186)
            Case 232
                pan = "2583"
                RGBp = Color.FromArgb(158, 79, 165)
            Case 233
                pan = "2587"
                RGBp = Color.FromArgb(142, 71, 173)
            Case 234
                pan = "259"
                RGBp = Color.FromArgb(114, 22, 107)
            Case 235
                pan = "2592"
                RGBp = Color.FromArgb(147, 15, 165)
            Case 236
                ' The " 2X" suffix also follows four-digit labels. This item directly follows
                ' "2592" at Case 235, and its list item must carry the same single space before
                ' 2X.
                pan = "2592 2X"
                ' Traced: 72 for 114, 00 for 0 and 82 for 130, so the HTML code is #720082.
                RGBp = Color.FromArgb(114, 0, 130)
            Case 237
                pan = "2593"
                RGBp = Color.FromArgb(135, 43, 147)
            Case 238
                pan = "2597"
                RGBp = Color.FromArgb(102, 0, 140)
            Case 239
                pan = "260"
                RGBp = Color.FromArgb(104, 30, 91)
            Case 240
                pan = "2602"
                RGBp = Color.FromArgb(130, 12, 142)
            Case 241
                pan = "2603"
                RGBp = Color.FromArgb(112, 20, 122)
            Case 242
                pan = "2607"
                RGBp = Color.FromArgb(91, 2, 122)
            Case 243
                pan = "261"
                RGBp = Color.FromArgb(94, 33, 84)
            Case 244
                pan = "2612"
                RGBp = Color.FromArgb(112, 30, 114)
            Case 245
                pan = "2613"
                RGBp = Color.FromArgb(102, 17, 109)
            Case 246
                pan = "2617"
                RGBp = Color.FromArgb(86, 12, 112)
            Case 247
                pan = "262"
                RGBp = Color.FromArgb(84, 35, 68)
            Case 248
                pan = "2622"
                RGBp = Color.FromArgb(96, 45, 89)
            Case 249
                pan = "2623"
                RGBp = Color.FromArgb(91, 25, 94)
            Case 250
                pan = "2627"
                RGBp = Color.FromArgb(76, 20, 94)
            Case 251
                pan = "263"
                RGBp = Color.FromArgb(224, 206, 224)
            Case 252
                pan = "2635"
                RGBp = Color.FromArgb(201, 173, 216)
            Case 253
                pan = "264"
                RGBp = Color.FromArgb(198, 170, 219)
            Case 254
                pan = "2645"
                RGBp = Color.FromArgb(181, 145, 209)
            Case 255
                pan = "265"
                RGBp = Color.FromArgb(150, 99, 196)
            Case 256
                pan = "2655"
                RGBp = Color.FromArgb(155, 109, 198)
            Case 257
                pan = "266"
                RGBp = Color.FromArgb(109, 40, 170)
            Case 258
                pan = "2665"
                RGBp = Color.FromArgb(137, 79, 191)
            Case 259
                pan = "267"
                RGBp = Color.FromArgb(89, 17, 142)
            Case 260
                pan = "268"
                RGBp = Color.FromArgb(79, 33, 112)
            Case 261
                pan = "2685"
                RGBp = Color.FromArgb(86, 0, 140)
            Case 262
                pan = "269"
                RGBp = Color.FromArgb(68, 35, 89)
            Case 263
                pan = "2695"
                RGBp = Color.FromArgb(68, 35, 94)
            Case 264
                pan = "270"
                RGBp = Color.FromArgb(186, 175, 211)
            Case 265
                pan = "2705"
                RGBp = Color.FromArgb(173, 158, 211)
            Case 266
                pan = "2706"
                ' All three components are above 200 here: D1 for 209, CE for 206 and DD for 221,
                ' giving #D1CEDD.
                RGBp = Color.FromArgb(209, 206, 221)
            Case 267
                pan = "2707"
                RGBp = Color.FromArgb(191, 209, 229)
            Case 268
                pan = "2708"
                RGBp = Color.FromArgb(175, 188, 219)
            Case 269
                pan = "271"
                RGBp = Color.FromArgb(158, 145, 198)
            Case 270
                pan = "2715"
                RGBp = Color.FromArgb(147, 122, 204)
            Case 271
                pan = "2716"
                RGBp = Color.FromArgb(165, 160, 214)
            Case 272
                pan = "2717"
                RGBp = Color.FromArgb(165, 186, 224)
            Case 273
                pan = "2718"
                RGBp = Color.FromArgb(91, 119, 204)
            Case 274
                pan = "272"
                RGBp = Color.FromArgb(137, 119, 186)
            Case 275
                pan = "2725"
                RGBp = Color.FromArgb(114, 81, 188)
            Case 276
                pan = "2726"
                RGBp = Color.FromArgb(102, 86, 188)
            Case 277
                pan = "2727"
                RGBp = Color.FromArgb(94, 104, 196)
            Case 278
                pan = "2728"
                RGBp = Color.FromArgb(48, 68, 181)
            Case 279
                pan = "273"
                RGBp = Color.FromArgb(56, 25, 122)
            Case 280
                pan = "2735"
                RGBp = Color.FromArgb(79, 0, 147)
            Case 281
                pan = "2736"
                RGBp = Color.FromArgb(73, 48, 173)
            Case 282
                pan = "2738"
                RGBp = Color.FromArgb(45, 0, 142)
            Case 283
                pan = "274"
                RGBp = Color.FromArgb(43, 17, 102)
            Case 284
                pan = "2745"
                RGBp = Color.FromArgb(63, 0, 119)
            Case 285
                pan = "2746"
                RGBp = Color.FromArgb(63, 40, 147)
            Case 286
                pan = "2747"
                RGBp = Color.FromArgb(28, 20, 107)
            Case 287
                pan = "2748"
                RGBp = Color.FromArgb(30, 28, 119)
            Case 288
                pan = "275"
                RGBp = Color.FromArgb(38, 15, 84)
            Case 289
                pan = "2755"
                RGBp = Color.FromArgb(53, 0, 109)
            Case 290
                pan = "2756"
                RGBp = Color.FromArgb(51, 40, 117)
            Case 291
                pan = "2757"
                RGBp = Color.FromArgb(20, 22, 84)
            Case 292
                pan = "2758"
                RGBp = Color.FromArgb(25, 33, 104)
            Case 293
                pan = "276"
                RGBp = Color.FromArgb(43, 33, 71)
            Case 294
                pan = "2765"
                RGBp = Color.FromArgb(43, 12, 86)
            Case 295
                pan = "2766"
                RGBp = Color.FromArgb(43, 38, 91)
            Case 296
                pan = "2767"
                RGBp = Color.FromArgb(20, 33, 61)
            Case 297
                pan = "2768"
                RGBp = Color.FromArgb(17, 33, 81)
            Case 298
                pan = "277"
                RGBp = Color.FromArgb(181, 209, 232)
            Case 299
                pan = "278"
                RGBp = Color.FromArgb(153, 186, 221)
            Case 300
                pan = "279"
                RGBp = Color.FromArgb(102, 137, 204)
            Case 301
                pan = "280"
                RGBp = Color.FromArgb(0, 43, 127)
            Case 302
                pan = "281"
                RGBp = Color.FromArgb(0, 40, 104)
            Case 303
                pan = "282"
                RGBp = Color.FromArgb(0, 38, 84)
            Case 304
                pan = "283"
                RGBp = Color.FromArgb(155, 196, 226)
            Case 305
                pan = "284"
                RGBp = Color.FromArgb(117, 170, 219)
            Case 306
                pan = "285"
                RGBp = Color.FromArgb(58, 117, 196)
            Case 307
                pan = "286"
                ' A zero red component pads to 00 at the start of the code: 00, 38 for 56 and A8
                ' for 168 give #0038A8. Each pair is two characters long, so the "#" is followed
                ' by six characters for every matched entry.
                RGBp = Color.FromArgb(0, 56, 168)
            Case 308
                pan = "287"
                RGBp = Color.FromArgb(0, 56, 147)
            Case 309
                pan = "288"
                RGBp = Color.FromArgb(0, 51, 127)
            Case 310
                pan = "289"
                RGBp = Color.FromArgb(0, 38, 73)
            Case 311
                pan = "290"
                RGBp = Color.FromArgb(196, 216, 226)
            Case 312
                pan = "2905"
                RGBp = Color.FromArgb(147, 198, 224)
            Case 313
                pan = "291"
                RGBp = Color.FromArgb(168, 206, 226)
            Case 314
                pan = "2915"
                RGBp = Color.FromArgb(96, 175, 221)
            Case 315
                pan = "292"
                RGBp = Color.FromArgb(117, 178, 221)
            Case 316
                pan = "2925"
                ' Traced: 00, 8E for 142 and D6 for 214, so TextBox5 shows #008ED6.
                RGBp = Color.FromArgb(0, 142, 214)
            Case 317
                pan = "293"
                RGBp = Color.FromArgb(0, 81, 186)
            Case 318
                pan = "2935"
                RGBp = Color.FromArgb(0, 91, 191)
            Case 319
                pan = "294"
                RGBp = Color.FromArgb(0, 63, 135)
            Case 320
                pan = "2945"
                RGBp = Color.FromArgb(0, 84, 160)
            Case 321
                pan = "295"
                RGBp = Color.FromArgb(0, 56, 107)
            Case 322
                pan = "2955"
                RGBp = Color.FromArgb(0, 61, 107)
            Case 323
                pan = "296"
                RGBp = Color.FromArgb(0, 45, 71)
            Case 324
                pan = "2965"
                RGBp = Color.FromArgb(0, 51, 76)
            Case 325
                pan = "297"
                RGBp = Color.FromArgb(130, 198, 226)
            Case 326
                pan = "2975"
                RGBp = Color.FromArgb(186, 224, 226)
            Case 327
                pan = "298"
                RGBp = Color.FromArgb(81, 181, 224)
            Case 328
                pan = "2985"
                RGBp = Color.FromArgb(81, 191, 226)
            Case 329
                pan = "299"
                RGBp = Color.FromArgb(0, 163, 221)
            Case 330
                pan = "299 2X"
                ' Traced: 00 for 0, 7F for 127 and CC for 204, giving #007FCC. This entry sits
                ' right after "299" at Case 329, and the list must hold its item in the same
                ' place.
                RGBp = Color.FromArgb(0, 127, 204)
            Case 331
                pan = "2995"
                RGBp = Color.FromArgb(0, 165, 219)
            Case 332
                pan = "300"
                RGBp = Color.FromArgb(0, 114, 198)
            Case 333
                pan = "3005"
                RGBp = Color.FromArgb(0, 132, 201)
            Case 334
                pan = "301"
                RGBp = Color.FromArgb(0, 91, 153)
            Case 335
                pan = "3015"
                RGBp = Color.FromArgb(0, 112, 158)
            Case 336
                pan = "302"
                RGBp = Color.FromArgb(0, 79, 109)
            Case 337
                pan = "3025"
                RGBp = Color.FromArgb(0, 84, 107)
            Case 338
                pan = "303"
                RGBp = Color.FromArgb(0, 63, 84)
            Case 339
                pan = "3035"
                RGBp = Color.FromArgb(0, 68, 84)
            Case 340
                pan = "304"
                RGBp = Color.FromArgb(165, 221, 226)
            Case 341
                pan = "305"
                RGBp = Color.FromArgb(112, 206, 226)
            Case 342
                pan = "306"
                RGBp = Color.FromArgb(0, 188, 226)
            Case 343
                pan = "306 2X"
                ' Traced: 00, A3 for 163 and D1 for 209, giving #00A3D1. The entry follows "306"
                ' at Case 342, just as its item must follow that label's item in ComboBox1.
                RGBp = Color.FromArgb(0, 163, 209)
            Case 344
                pan = "307"
                RGBp = Color.FromArgb(0, 122, 165)
            Case 345
                pan = "308"
                RGBp = Color.FromArgb(0, 96, 124)
            Case 346
                pan = "309"
                RGBp = Color.FromArgb(0, 63, 73)
            Case 347
                pan = "310"
                RGBp = Color.FromArgb(114, 209, 221)
            Case 348
                pan = "3105"
                RGBp = Color.FromArgb(127, 214, 219)
            Case 349
                pan = "311"
                RGBp = Color.FromArgb(40, 196, 216)
            Case 350
                pan = "3115"
                RGBp = Color.FromArgb(45, 198, 214)
            Case 351
                pan = "312"
                RGBp = Color.FromArgb(0, 173, 198)
            Case 352
                pan = "3125"
                RGBp = Color.FromArgb(0, 183, 198)
            Case 353
                pan = "313"
                RGBp = Color.FromArgb(0, 153, 181)
            Case 354
                pan = "3135"
                RGBp = Color.FromArgb(0, 155, 170)
            Case 355
                pan = "314"
                RGBp = Color.FromArgb(0, 130, 155)
            Case 356
                pan = "3145"
                RGBp = Color.FromArgb(0, 132, 142)
            Case 357
                pan = "315"
                RGBp = Color.FromArgb(0, 107, 119)
            Case 358
                pan = "3155"
                RGBp = Color.FromArgb(0, 109, 117)
            Case 359
                pan = "316"
                RGBp = Color.FromArgb(0, 73, 79)
            Case 360
                pan = "3165"
                RGBp = Color.FromArgb(0, 86, 91)
            Case 361
                pan = "317"
                RGBp = Color.FromArgb(201, 232, 221)
            Case 362
                pan = "318"
                RGBp = Color.FromArgb(147, 221, 219)
            Case 363
                pan = "319"
                RGBp = Color.FromArgb(76, 206, 209)
            Case 364
                pan = "320"
                ' Traced: 00 for 0, 9E for 158 and A0 for 160, so TextBox5 shows #009EA0.
                RGBp = Color.FromArgb(0, 158, 160)
            Case 365
                pan = "320 2X"
                RGBp = Color.FromArgb(0, 127, 130)
            Case 366
                pan = "321"
                RGBp = Color.FromArgb(0, 135, 137)
            Case 367
                pan = "322"
                RGBp = Color.FromArgb(0, 114, 114)
            Case 368
                pan = "323"
                RGBp = Color.FromArgb(0, 102, 99)
            Case 369
                pan = "324"
                RGBp = Color.FromArgb(170, 221, 214)
            Case 370
                pan = "3242"
                RGBp = Color.FromArgb(135, 221, 209)
            Case 371
                pan = "3245"
                RGBp = Color.FromArgb(140, 224, 209)
            Case 372
                pan = "3248"
                RGBp = Color.FromArgb(122, 211, 193)
            Case 373
                pan = "325"
                RGBp = Color.FromArgb(86, 201, 193)
            Case 374
                pan = "3252"
                RGBp = Color.FromArgb(86, 214, 201)
            Case 375
                pan = "3255"
                RGBp = Color.FromArgb(71, 214, 193)
            Case 376
                pan = "3258"
                RGBp = Color.FromArgb(53, 196, 175)
            Case 377
                pan = "326"
                RGBp = Color.FromArgb(0, 178, 170)
            Case 378
                pan = "3262"
                RGBp = Color.FromArgb(0, 193, 181)
            Case 379
                pan = "3265"
                RGBp = Color.FromArgb(0, 198, 178)
            Case 380
                pan = "3268"
                RGBp = Color.FromArgb(0, 175, 153)
            Case 381
                pan = "327"
                RGBp = Color.FromArgb(0, 140, 130)
            Case 382
                pan = "327 2X"
                RGBp = Color.FromArgb(0, 137, 119)
            Case 383
                pan = "3272"
                RGBp = Color.FromArgb(0, 170, 158)
            Case 384
                pan = "3275"
                RGBp = Color.FromArgb(0, 178, 160)
            Case 385
                pan = "3278"
                RGBp = Color.FromArgb(0, 155, 132)
            Case 386
                pan = "328"
                RGBp = Color.FromArgb(0, 119, 112)
            Case 387
                pan = "3282"
                ' (0, 140, 130) is also Case 381's colour, under the label "327". Both entries
                ' produce the same swatch and the same #008C82, but their labels and positions
                ' differ. The slider and the list therefore still tell them apart, while the
                ' swatch alone does not.
                RGBp = Color.FromArgb(0, 140, 130)
            Case 388
                pan = "3285"
                RGBp = Color.FromArgb(0, 153, 135)
            Case 389
                pan = "3288"
                RGBp = Color.FromArgb(0, 130, 112)
            Case 390
                pan = "329"
                RGBp = Color.FromArgb(0, 109, 102)
            Case 391
                pan = "3292"
                RGBp = Color.FromArgb(0, 96, 86)
            Case 392
                pan = "3295"
                RGBp = Color.FromArgb(0, 130, 114)
            Case 393
                pan = "3298"
                RGBp = Color.FromArgb(0, 107, 91)
            Case 394
                pan = "330"
                RGBp = Color.FromArgb(0, 89, 81)
            Case 395
                pan = "3302"
                RGBp = Color.FromArgb(0, 73, 63)
            Case 396
                pan = "3305"
                RGBp = Color.FromArgb(0, 79, 66)
            Case 397
                pan = "3308"
                RGBp = Color.FromArgb(0, 68, 56)
            Case 398
                pan = "331"
                RGBp = Color.FromArgb(186, 234, 214)
            Case 399
                pan = "332"
                RGBp = Color.FromArgb(160, 229, 206)
            Case 400
                pan = "333"
                RGBp = Color.FromArgb(94, 221, 193)
            Case 401
                pan = "334"
                RGBp = Color.FromArgb(0, 153, 124)
            Case 402
                pan = "335"
                RGBp = Color.FromArgb(0, 124, 102)
            Case 403
                pan = "336"
                RGBp = Color.FromArgb(0, 104, 84)
            Case 404
                pan = "337"
                RGBp = Color.FromArgb(155, 219, 193)
            Case 405
                pan = "3375"
                RGBp = Color.FromArgb(142, 226, 188)
            Case 406
                pan = "338"
                RGBp = Color.FromArgb(122, 209, 181)
            Case 407
                pan = "3385"
                RGBp = Color.FromArgb(84, 216, 168)
            Case 408
                pan = "339"
                RGBp = Color.FromArgb(0, 178, 140)
            Case 409
                pan = "3395"
                RGBp = Color.FromArgb(0, 201, 147)
            Case 410
                pan = "340"
                RGBp = Color.FromArgb(0, 153, 119)
            Case 411
                pan = "3405"
                RGBp = Color.FromArgb(0, 178, 122)
            Case 412
                pan = "341"
                RGBp = Color.FromArgb(0, 122, 94)
            Case 413
                pan = "3415"
                RGBp = Color.FromArgb(0, 124, 89)
            Case 414
                pan = "342"
                RGBp = Color.FromArgb(0, 107, 84)
            Case 415
                pan = "3425"
                RGBp = Color.FromArgb(0, 104, 71)
            Case 416
                pan = "343"
                RGBp = Color.FromArgb(0, 86, 63)
            Case 417
                pan = "3435"
                ' 2 pads to 02, 73 gives 49 and 48 gives 30, so the result is #024930.
                RGBp = Color.FromArgb(2, 73, 48)
            Case 418
                pan = "344"
                RGBp = Color.FromArgb(181, 226, 191)
            Case 419
                pan = "345"
                RGBp = Color.FromArgb(150, 216, 175)
            Case 420
                pan = "346"
                RGBp = Color.FromArgb(112, 206, 155)
            Case 421
                pan = "347"
                RGBp = Color.FromArgb(0, 158, 96)
            Case 422
                pan = "348"
                RGBp = Color.FromArgb(0, 135, 81)
            Case 423
                pan = "349"
                RGBp = Color.FromArgb(0, 107, 63)
            Case 424
                pan = "350"
                RGBp = Color.FromArgb(35, 79, 51)
            Case 425
                pan = "351"
                RGBp = Color.FromArgb(181, 232, 191)
            Case 426
                pan = "352"
                RGBp = Color.FromArgb(153, 229, 178)
            Case 427
                pan = "353"
                RGBp = Color.FromArgb(132, 226, 168)
            Case 428
                pan = "354"
                RGBp = Color.FromArgb(0, 183, 96)
            Case 429
                pan = "355"
                RGBp = Color.FromArgb(0, 158, 73)
            Case 430
                pan = "356"
                RGBp = Color.FromArgb(0, 122, 61)
            Case 431
                pan = "357"
                RGBp = Color.FromArgb(33, 91, 51)
            Case 432
                pan = "358"
                RGBp = Color.FromArgb(170, 221, 150)
            Case 433
                pan = "359"
                RGBp = Color.FromArgb(160, 219, 142)
            Case 434
                pan = "360"
                RGBp = Color.FromArgb(96, 198, 89)
            Case 435
                pan = "361"
                RGBp = Color.FromArgb(30, 181, 58)
            Case 436
                pan = "362"
                RGBp = Color.FromArgb(51, 158, 53)
            Case 437
                pan = "363"
                RGBp = Color.FromArgb(61, 142, 51)
            Case 438
                pan = "364"
                RGBp = Color.FromArgb(58, 119, 40)
            Case 439
                pan = "365"
                RGBp = Color.FromArgb(211, 232, 163)
            Case 440
                pan = "366"
                RGBp = Color.FromArgb(196, 229, 142)
            Case 441
                pan = "367"
                RGBp = Color.FromArgb(170, 221, 109)
            Case 442
                pan = "368"
                RGBp = Color.FromArgb(91, 191, 33)
            Case 443
                pan = "368 2X"
                ' Two components pad here: 00 for 0 and 0F for 15, with 9E for 158 between them,
                ' giving #009E0F.
                RGBp = Color.FromArgb(0, 158, 15)
            Case 444
                pan = "369"
                RGBp = Color.FromArgb(86, 170, 28)
            Case 445
                pan = "370"
                RGBp = Color.FromArgb(86, 142, 20)
            Case 446
                pan = "371"
                RGBp = Color.FromArgb(86, 107, 33)
            Case 447
                pan = "372"
                RGBp = Color.FromArgb(216, 237, 150)
            Case 448
                pan = "373"
                RGBp = Color.FromArgb(206, 234, 130)
            Case 449
                pan = "374"
                RGBp = Color.FromArgb(186, 232, 96)
            Case 450
                pan = "375"
                ' Traced: 8C for 140, D6 for 214 and 00 for 0, giving #8CD600.
                RGBp = Color.FromArgb(140, 214, 0)
            Case 451
                pan = "375 2X"
                RGBp = Color.FromArgb(84, 188, 0)
            Case 452
                pan = "376"
                RGBp = Color.FromArgb(127, 186, 0)
            Case 453
                pan = "377"
                RGBp = Color.FromArgb(112, 147, 2)
            Case 454
                pan = "378"
                RGBp = Color.FromArgb(86, 99, 20)
            Case 455
                pan = "379"
                RGBp = Color.FromArgb(224, 234, 104)
            Case 456
                pan = "380"
                RGBp = Color.FromArgb(214, 229, 66)
            Case 457
                pan = "381"
                RGBp = Color.FromArgb(204, 226, 38)
            Case 458
                pan = "382"
                RGBp = Color.FromArgb(186, 216, 10)
            Case 459
                pan = "382 2X"
                RGBp = Color.FromArgb(158, 196, 0)
            Case 460
                pan = "383"
                RGBp = Color.FromArgb(163, 175, 7)
            Case 461
                pan = "384"
                RGBp = Color.FromArgb(147, 153, 5)
            Case 462
                pan = "385"
                RGBp = Color.FromArgb(112, 112, 20)
            Case 463
                pan = "386"
                RGBp = Color.FromArgb(232, 237, 96)
            Case 464
                pan = "387"
                RGBp = Color.FromArgb(224, 237, 68)
            Case 465
                pan = "388"
                RGBp = Color.FromArgb(214, 232, 15)
            Case 466
                pan = "389"
                RGBp = Color.FromArgb(206, 224, 7)
            Case 467
                pan = "390"
                RGBp = Color.FromArgb(186, 196, 5)
            Case 468
                pan = "391"
                RGBp = Color.FromArgb(158, 158, 7)
            Case 469
                pan = "392"
                RGBp = Color.FromArgb(132, 130, 5)
            Case 470
                pan = "393"
                RGBp = Color.FromArgb(242, 239, 135)
            Case 471
                pan = "3935"
                RGBp = Color.FromArgb(242, 237, 109)
            Case 472
                pan = "394"
                RGBp = Color.FromArgb(234, 237, 53)
            Case 473
                pan = "3945"
                RGBp = Color.FromArgb(239, 234, 7)
            Case 474
                pan = "395"
                RGBp = Color.FromArgb(229, 232, 17)
            Case 475
                pan = "3955"
                RGBp = Color.FromArgb(237, 226, 17)
            Case 476
                pan = "396"
                RGBp = Color.FromArgb(224, 226, 12)
            Case 477
                pan = "3965"
                RGBp = Color.FromArgb(232, 221, 17)
            Case 478
                pan = "397"
                RGBp = Color.FromArgb(193, 191, 10)
            Case 479
                pan = "3975"
                RGBp = Color.FromArgb(181, 168, 12)
            Case 480
                pan = "398"
                RGBp = Color.FromArgb(175, 168, 10)
            Case 481
                pan = "3985"
                RGBp = Color.FromArgb(153, 140, 10)
            Case 482
                pan = "399"
                RGBp = Color.FromArgb(153, 142, 7)
            Case 483
                pan = "3995"
                RGBp = Color.FromArgb(109, 96, 2)
            Case 484
                pan = "400"
                RGBp = Color.FromArgb(209, 198, 181)
            Case 485
                pan = "401"
                RGBp = Color.FromArgb(193, 181, 165)
            Case 486
                pan = "402"
                RGBp = Color.FromArgb(175, 165, 147)
            Case 487
                pan = "403"
                RGBp = Color.FromArgb(153, 140, 124)
            Case 488
                pan = "404"
                RGBp = Color.FromArgb(130, 117, 102)
            Case 489
                pan = "405"
                RGBp = Color.FromArgb(107, 94, 79)
            Case 490
                pan = "406"
                RGBp = Color.FromArgb(206, 193, 181)
            ' This Case carries "408" right after "406" at Case 490. An entry added between them
            ' would have to take Case 491 and shift every later Case, list item and bar position
            ' by one, up to the last Case and the bar's usable limit.
            Case 491
                pan = "408"
                RGBp = Color.FromArgb(168, 153, 140)
            Case 492
                pan = "409"
                RGBp = Color.FromArgb(153, 137, 124)
            Case 493
                pan = "410"
                RGBp = Color.FromArgb(124, 109, 99)
            Case 494
                pan = "411"
                RGBp = Color.FromArgb(102, 89, 76)
            Case 495
                pan = "412"
                RGBp = Color.FromArgb(61, 48, 40)
            Case 496
                pan = "413"
                RGBp = Color.FromArgb(198, 193, 178)
            Case 497
                pan = "414"
                RGBp = Color.FromArgb(181, 175, 160)
            Case 498
                pan = "415"
                RGBp = Color.FromArgb(163, 158, 140)
            Case 499
                pan = "416"
                RGBp = Color.FromArgb(142, 140, 122)
            Case 500
                pan = "417"
                RGBp = Color.FromArgb(119, 114, 99)
            Case 501
                pan = "418"
                RGBp = Color.FromArgb(96, 94, 79)
            Case 502
                pan = "419"
                ' Traced: 28 for 40, 28 for 40 and 21 for 33, giving #282821. Equal components
                ' give equal pairs, so the first four digits repeat.
                RGBp = Color.FromArgb(40, 40, 33)
            Case 503
                pan = "420"
                RGBp = Color.FromArgb(209, 204, 191)
            Case 504
                pan = "421"
                RGBp = Color.FromArgb(191, 186, 175)
            Case 505
                pan = "422"
                RGBp = Color.FromArgb(175, 170, 163)
            Case 506
                pan = "423"
                RGBp = Color.FromArgb(150, 147, 142)
            Case 507
                pan = "424"
                RGBp = Color.FromArgb(130, 127, 119)
            Case 508
                pan = "425"
                RGBp = Color.FromArgb(96, 96, 91)
            Case 509
                pan = "426"
                RGBp = Color.FromArgb(43, 43, 40)
            Case 510
                pan = "427"
                RGBp = Color.FromArgb(221, 219, 209)
            Case 511
                pan = "428"
                RGBp = Color.FromArgb(209, 206, 198)
            Case 512
                pan = "429"
                RGBp = Color.FromArgb(173, 175, 170)
            Case 513
                pan = "430"
                RGBp = Color.FromArgb(145, 150, 147)
            Case 514
                pan = "431"
                RGBp = Color.FromArgb(102, 109, 112)
            Case 515
                pan = "432"
                RGBp = Color.FromArgb(68, 79, 81)
            Case 516
                pan = "433"
                RGBp = Color.FromArgb(48, 56, 58)
            Case 517
                pan = "433 2X"
                ' Two components are below 16: 10 gives A and 12 gives C, padded to 0A and 0C.
                ' With 11 for 17, TextBox5 shows #0A0C11.
                RGBp = Color.FromArgb(10, 12, 17)
            Case 518
                pan = "434"
                RGBp = Color.FromArgb(224, 209, 198)
            Case 519
                pan = "435"
                RGBp = Color.FromArgb(211, 191, 183)
            Case 520
                pan = "436"
                RGBp = Color.FromArgb(188, 165, 158)
            Case 521
                pan = "437"
                RGBp = Color.FromArgb(140, 112, 107)
            Case 522
                pan = "438"
                RGBp = Color.FromArgb(89, 63, 61)
            Case 523
                pan = "439"
                RGBp = Color.FromArgb(73, 53, 51)
            Case 524
                pan = "440"
                RGBp = Color.FromArgb(63, 48, 43)
            Case 525
                pan = "441"
                RGBp = Color.FromArgb(209, 209, 198)
            Case 526
                pan = "442"
                RGBp = Color.FromArgb(186, 191, 183)
            Case 527
                pan = "443"
                RGBp = Color.FromArgb(163, 168, 163)
            Case 528
                pan = "444"
                RGBp = Color.FromArgb(137, 142, 140)
            Case 529
                pan = "445"
                RGBp = Color.FromArgb(86, 89, 89)
            Case 530
                pan = "446"
                RGBp = Color.FromArgb(73, 76, 73)
            Case 531
                pan = "447"
                RGBp = Color.FromArgb(63, 63, 56)
            Case 532
                pan = "448"
                RGBp = Color.FromArgb(84, 71, 45)
            Case 533
                pan = "4485"
                RGBp = Color.FromArgb(96, 76, 17)
            Case 534
                pan = "449"
                RGBp = Color.FromArgb(84, 71, 38)
            Case 535
                pan = "4495"
                RGBp = Color.FromArgb(135, 117, 48)
            Case 536
                pan = "450"
                RGBp = Color.FromArgb(96, 84, 43)
            Case 537
                pan = "4505"
                RGBp = Color.FromArgb(160, 145, 81)
            Case 538
                pan = "451"
                RGBp = Color.FromArgb(173, 160, 122)
            Case 539
                pan = "4515"
                RGBp = Color.FromArgb(188, 173, 117)
            Case 540
                pan = "452"
                RGBp = Color.FromArgb(196, 183, 150)
            Case 541
                pan = "452 2X"
                RGBp = Color.FromArgb(0, 153, 68)
            Case 542
                pan = "4525"
                RGBp = Color.FromArgb(204, 191, 142)
            Case 543
                pan = "453"
                RGBp = Color.FromArgb(214, 204, 175)
            Case 544
                pan = "4535"
                RGBp = Color.FromArgb(219, 206, 165)
            Case 545
                pan = "454"
                RGBp = Color.FromArgb(226, 216, 191)
            Case 546
                pan = "4545"
                RGBp = Color.FromArgb(229, 219, 186)
            Case 547
                pan = "455"
                RGBp = Color.FromArgb(102, 86, 20)
            Case 548
                pan = "456"
                RGBp = Color.FromArgb(153, 135, 20)
            Case 549
                pan = "457"
                RGBp = Color.FromArgb(181, 155, 12)
            Case 550
                pan = "458"
                RGBp = Color.FromArgb(221, 204, 107)
            Case 551
                pan = "459"
                RGBp = Color.FromArgb(226, 214, 124)
            Case 552
                pan = "460"
                RGBp = Color.FromArgb(234, 221, 150)
            Case 553
                pan = "461"
                RGBp = Color.FromArgb(237, 229, 173)
            Case 554
                pan = "462"
                RGBp = Color.FromArgb(91, 71, 35)
            Case 555
                pan = "4625"
                ' Traced: 47 for 71, 23 for 35 and 11 for 17, so the code is #472311.
                RGBp = Color.FromArgb(71, 35, 17)
            Case 556
                pan = "463"
                RGBp = Color.FromArgb(117, 84, 38)
            Case 557
                pan = "4635"
                RGBp = Color.FromArgb(140, 89, 51)
            Case 558
                pan = "464"
                RGBp = Color.FromArgb(135, 96, 40)
            Case 559
                pan = "464 2X"
                RGBp = Color.FromArgb(112, 66, 20)
            Case 560
                pan = "4645"
                RGBp = Color.FromArgb(178, 130, 96)
            Case 561
                pan = "465"
                RGBp = Color.FromArgb(193, 168, 117)
            Case 562
                pan = "4655"
                RGBp = Color.FromArgb(196, 153, 119)
            Case 563
                pan = "466"
                RGBp = Color.FromArgb(209, 191, 145)
            Case 564
                pan = "4665"
                RGBp = Color.FromArgb(216, 181, 150)
            Case 565
                pan = "467"
                RGBp = Color.FromArgb(221, 204, 165)
            Case 566
                pan = "4675"
                RGBp = Color.FromArgb(229, 198, 170)
            Case 567
                pan = "468"
                RGBp = Color.FromArgb(226, 214, 181)
            Case 568
                pan = "4685"
                RGBp = Color.FromArgb(237, 211, 188)
            Case 569
                pan = "469"
                RGBp = Color.FromArgb(96, 51, 17)
            Case 570
                pan = "4695"
                RGBp = Color.FromArgb(81, 38, 28)
            Case 571
                pan = "470"
                RGBp = Color.FromArgb(155, 79, 25)
            Case 572
                pan = "4705"
                RGBp = Color.FromArgb(124, 81, 61)
            Case 573
                pan = "471"
                RGBp = Color.FromArgb(188, 94, 30)
            Case 574
                pan = "471 2X"
                RGBp = Color.FromArgb(163, 68, 2)
            Case 575
                pan = "4715"
                RGBp = Color.FromArgb(153, 112, 91)
            Case 576
                pan = "472"
                RGBp = Color.FromArgb(234, 170, 122)
            Case 577
                pan = "4725"
                RGBp = Color.FromArgb(181, 145, 124)
            Case 578
                pan = "473"
                RGBp = Color.FromArgb(244, 196, 160)
            Case 579
                pan = "4735"
                RGBp = Color.FromArgb(204, 175, 155)
            Case 580
                pan = "474"
                RGBp = Color.FromArgb(244, 204, 170)
            Case 581
                pan = "4745"
                RGBp = Color.FromArgb(216, 191, 170)
            Case 582
                pan = "475"
                RGBp = Color.FromArgb(247, 211, 181)
            Case 583
                pan = "4755"
                RGBp = Color.FromArgb(226, 204, 186)
            Case 584
                pan = "476"
                RGBp = Color.FromArgb(89, 61, 43)
            Case 585
                pan = "477"
                RGBp = Color.FromArgb(99, 56, 38)
            Case 586
                pan = "478"
                RGBp = Color.FromArgb(122, 63, 40)
            Case 587
                pan = "479"
                RGBp = Color.FromArgb(175, 137, 112)
            Case 588
                pan = "480"
                RGBp = Color.FromArgb(211, 183, 163)
            Case 589
                pan = "481"
                RGBp = Color.FromArgb(224, 204, 186)
            Case 590
                pan = "482"
                RGBp = Color.FromArgb(229, 211, 193)
            Case 591
                pan = "483"
                RGBp = Color.FromArgb(107, 48, 33)
            Case 592
                pan = "484"
                RGBp = Color.FromArgb(155, 48, 28)
            Case 593
                pan = "485"
                ' Traced: D8 for 216, 1E for 30 and 05 for 5, giving #D81E05.
                RGBp = Color.FromArgb(216, 30, 5)
            Case 594
                pan = "485 2X"
                RGBp = Color.FromArgb(204, 12, 0)
            Case 595
                pan = "486"
                RGBp = Color.FromArgb(237, 158, 132)
            Case 596
                pan = "487"
                RGBp = Color.FromArgb(239, 181, 160)
            Case 597
                pan = "488"
                RGBp = Color.FromArgb(242, 196, 175)
            Case 598
                pan = "489"
                RGBp = Color.FromArgb(242, 209, 191)
            Case 599
                pan = "490"
                RGBp = Color.FromArgb(91, 38, 38)
            Case 600
                pan = "491"
                RGBp = Color.FromArgb(117, 40, 40)
            Case 601
                pan = "492"
                RGBp = Color.FromArgb(145, 51, 56)
            ' This Case carries "494" after "492" at Case 601. As with the other gaps between
            ' labels, the Case number still rises by exactly one, because the Case number counts
            ' list positions, not labels.
            Case 602
                pan = "494"
                RGBp = Color.FromArgb(242, 173, 178)
            Case 603
                pan = "495"
                RGBp = Color.FromArgb(244, 188, 191)
            Case 604
                pan = "496"
                RGBp = Color.FromArgb(247, 201, 198)
            Case 605
                pan = "497"
                RGBp = Color.FromArgb(81, 40, 38)
            Case 606
                pan = "4975"
                RGBp = Color.FromArgb(68, 30, 28)
            Case 607
                pan = "498"
                RGBp = Color.FromArgb(109, 51, 43)
            Case 608
                pan = "4985"
                RGBp = Color.FromArgb(132, 73, 73)
            Case 609
                pan = "499"
                RGBp = Color.FromArgb(122, 56, 45)
            Case 610
                pan = "4995"
                RGBp = Color.FromArgb(165, 107, 109)
            Case 611
                pan = "500"
                ' Traced: CE for 206, 89 for 137 and 8C for 140, giving #CE898C.
                RGBp = Color.FromArgb(206, 137, 140)
            Case 612
                pan = "5005"
                RGBp = Color.FromArgb(188, 135, 135)
            Case 613
                pan = "501"
                RGBp = Color.FromArgb(234, 178, 178)
            Case 614
                pan = "5015"
                RGBp = Color.FromArgb(216, 173, 168)
            Case 615
                pan = "502"
                RGBp = Color.FromArgb(242, 198, 196)
            Case 616
                pan = "5025"
                RGBp = Color.FromArgb(226, 188, 183)
            Case 617
                pan = "503"
                RGBp = Color.FromArgb(244, 209, 204)
            Case 618
                pan = "5035"
                RGBp = Color.FromArgb(237, 206, 198)
            Case 619
                pan = "504"
                RGBp = Color.FromArgb(81, 30, 38)
            Case 620
                pan = "505"
                RGBp = Color.FromArgb(102, 30, 43)
            Case 621
                pan = "506"
                RGBp = Color.FromArgb(122, 38, 56)
            Case 622
                pan = "507"
                RGBp = Color.FromArgb(216, 137, 155)
            Case 623
                pan = "508"
                RGBp = Color.FromArgb(232, 165, 175)
            Case 624
                pan = "509"
                RGBp = Color.FromArgb(242, 186, 191)
            Case 625
                pan = "510"
                RGBp = Color.FromArgb(244, 198, 201)
            Case 626
                pan = "511"
                RGBp = Color.FromArgb(96, 33, 68)
            Case 627
                pan = "5115"
                RGBp = Color.FromArgb(79, 33, 58)
            Case 628
                pan = "512"
                RGBp = Color.FromArgb(132, 33, 107)
            Case 629
                pan = "5125"
                RGBp = Color.FromArgb(117, 71, 96)
            Case 630
                pan = "513"
                RGBp = Color.FromArgb(158, 35, 135)
            Case 631
                pan = "5135"
                RGBp = Color.FromArgb(147, 107, 127)
            Case 632
                pan = "514"
                RGBp = Color.FromArgb(216, 132, 188)
            Case 633
                pan = "5145"
                RGBp = Color.FromArgb(173, 135, 153)
            Case 634
                pan = "515"
                RGBp = Color.FromArgb(232, 163, 201)
            Case 635
                pan = "5155"
                RGBp = Color.FromArgb(204, 175, 183)
            Case 636
                pan = "516"
                RGBp = Color.FromArgb(242, 186, 211)
            Case 637
                pan = "5165"
                RGBp = Color.FromArgb(224, 201, 204)
            Case 638
                pan = "517"
                RGBp = Color.FromArgb(244, 204, 216)
            Case 639
                pan = "5175"
                RGBp = Color.FromArgb(232, 214, 209)
            Case 640
                pan = "518"
                RGBp = Color.FromArgb(81, 45, 68)
            Case 641
                pan = "5185"
                RGBp = Color.FromArgb(71, 40, 53)
            Case 642
                pan = "519"
                RGBp = Color.FromArgb(99, 48, 94)
            Case 643
                pan = "5195"
                RGBp = Color.FromArgb(89, 51, 68)
            Case 644
                pan = "520"
                RGBp = Color.FromArgb(112, 53, 114)
            Case 645
                pan = "5205"
                RGBp = Color.FromArgb(142, 104, 119)
            Case 646
                pan = "521"
                RGBp = Color.FromArgb(181, 140, 178)
            Case 647
                pan = "5215"
                RGBp = Color.FromArgb(181, 147, 155)
            Case 648
                pan = "522"
                RGBp = Color.FromArgb(198, 163, 193)
            Case 649
                pan = "5225"
                RGBp = Color.FromArgb(204, 173, 175)
            Case 650
                pan = "523"
                RGBp = Color.FromArgb(211, 183, 204)
            Case 651
                pan = "5235"
                RGBp = Color.FromArgb(221, 198, 196)
            Case 652
                pan = "524"
                RGBp = Color.FromArgb(226, 204, 211)
            Case 653
                pan = "5245"
                RGBp = Color.FromArgb(229, 211, 204)
            Case 654
                pan = "525"
                RGBp = Color.FromArgb(81, 38, 84)
            Case 655
                pan = "5255"
                RGBp = Color.FromArgb(53, 38, 79)
            Case 656
                pan = "526"
                RGBp = Color.FromArgb(104, 33, 122)
            Case 657
                pan = "5265"
                RGBp = Color.FromArgb(73, 61, 99)
            Case 658
                pan = "527"
                RGBp = Color.FromArgb(122, 30, 153)
            Case 659
                pan = "5275"
                RGBp = Color.FromArgb(96, 86, 119)
            Case 660
                pan = "528"
                RGBp = Color.FromArgb(175, 114, 193)
            Case 661
                pan = "5285"
                RGBp = Color.FromArgb(140, 130, 153)
            Case 662
                pan = "529"
                RGBp = Color.FromArgb(206, 163, 211)
            Case 663
                pan = "5295"
                RGBp = Color.FromArgb(178, 168, 181)
            Case 664
                pan = "530"
                RGBp = Color.FromArgb(214, 175, 214)
            Case 665
                pan = "5305"
                RGBp = Color.FromArgb(204, 193, 198)
            Case 666
                pan = "531"
                RGBp = Color.FromArgb(229, 198, 219)
            Case 667
                pan = "5315"
                RGBp = Color.FromArgb(219, 211, 211)
            Case 668
                pan = "532"
                ' Traced: 35 for 53, 38 for 56 and 42 for 66, giving #353842.
                RGBp = Color.FromArgb(53, 56, 66)
            Case 669
                pan = "533"
                RGBp = Color.FromArgb(53, 63, 91)
            Case 670
                pan = "534"
                RGBp = Color.FromArgb(58, 73, 114)
            Case 671
                pan = "535"
                RGBp = Color.FromArgb(155, 163, 183)
            Case 672
                pan = "536"
                RGBp = Color.FromArgb(173, 178, 193)
            Case 673
                pan = "537"
                RGBp = Color.FromArgb(196, 198, 206)
            Case 674
                pan = "538"
                RGBp = Color.FromArgb(214, 211, 214)
            Case 675
                pan = "539"
                RGBp = Color.FromArgb(0, 48, 73)
            Case 676
                pan = "5395"
                ' 2 pads to 02, and with 28 for 40 and 3A for 58 the code is #02283A.
                RGBp = Color.FromArgb(2, 40, 58)
            Case 677
                pan = "540"
                RGBp = Color.FromArgb(0, 51, 91)
            Case 678
                pan = "5405"
                RGBp = Color.FromArgb(63, 96, 117)
            Case 679
                pan = "541"
                RGBp = Color.FromArgb(0, 63, 119)
            Case 680
                pan = "5415"
                RGBp = Color.FromArgb(96, 124, 140)
            Case 681
                pan = "542"
                RGBp = Color.FromArgb(102, 147, 188)
            Case 682
                pan = "5425"
                RGBp = Color.FromArgb(132, 153, 165)
            Case 683
                pan = "543"
                RGBp = Color.FromArgb(147, 183, 209)
            Case 684
                pan = "5435"
                RGBp = Color.FromArgb(175, 188, 191)
            Case 685
                pan = "544"
                RGBp = Color.FromArgb(183, 204, 219)
            Case 686
                pan = "5445"
                RGBp = Color.FromArgb(196, 204, 204)
            Case 687
                pan = "545"
                RGBp = Color.FromArgb(196, 211, 221)
            Case 688
                pan = "5455"
                RGBp = Color.FromArgb(214, 216, 211)
            Case 689
                pan = "546"
                RGBp = Color.FromArgb(12, 56, 68)
            Case 690
                pan = "5463"
                ' Traced: 00 for 0, 35 for 53 and 3A for 58, giving #00353A.
                RGBp = Color.FromArgb(0, 53, 58)
            Case 691
                pan = "5467"
                RGBp = Color.FromArgb(25, 56, 51)
            Case 692
                pan = "547"
                ' (0, 63, 84) is also the colour of Case 338, labelled "303". Both entries show
                ' #003F54 and the boxes 0, 63 and 84. Only their labels and positions distinguish
                ' them.
                RGBp = Color.FromArgb(0, 63, 84)
            Case 693
                pan = "5473"
                RGBp = Color.FromArgb(38, 104, 109)
            Case 694
                pan = "5477"
                RGBp = Color.FromArgb(58, 86, 79)
            Case 695
                pan = "548"
                RGBp = Color.FromArgb(0, 68, 89)
            Case 696
                pan = "5483"
                RGBp = Color.FromArgb(96, 145, 145)
            Case 697
                pan = "5487"
                RGBp = Color.FromArgb(102, 124, 114)
            Case 698
                pan = "549"
                RGBp = Color.FromArgb(94, 153, 170)
            Case 699
                pan = "5493"
                RGBp = Color.FromArgb(140, 175, 173)
            Case 700
                pan = "5497"
                RGBp = Color.FromArgb(145, 163, 153)
            Case 701
                pan = "550"
                RGBp = Color.FromArgb(135, 175, 191)
            Case 702
                pan = "5503"
                RGBp = Color.FromArgb(170, 196, 191)
            Case 703
                pan = "5507"
                RGBp = Color.FromArgb(175, 186, 178)
            Case 704
                pan = "551"
                RGBp = Color.FromArgb(163, 193, 201)
            Case 705
                pan = "5513"
                RGBp = Color.FromArgb(206, 216, 209)
            Case 706
                pan = "5517"
                RGBp = Color.FromArgb(201, 206, 196)
            Case 707
                pan = "552"
                RGBp = Color.FromArgb(196, 214, 214)
            Case 708
                pan = "5523"
                RGBp = Color.FromArgb(214, 221, 214)
            Case 709
                pan = "5527"
                RGBp = Color.FromArgb(206, 209, 198)
            Case 710
                pan = "553"
                ' Traced: 23 for 35, 44 for 68 and 35 for 53, giving #234435.
                RGBp = Color.FromArgb(35, 68, 53)
            Case 711
                pan = "5535"
                RGBp = Color.FromArgb(33, 61, 48)
            Case 712
                pan = "554"
                RGBp = Color.FromArgb(25, 94, 71)
            Case 713
                pan = "5545"
                RGBp = Color.FromArgb(79, 109, 94)
            Case 714
                pan = "555"
                RGBp = Color.FromArgb(7, 109, 84)
            Case 715
                pan = "5555"
                RGBp = Color.FromArgb(119, 145, 130)
            Case 716
                pan = "556"
                RGBp = Color.FromArgb(122, 168, 145)
            Case 717
                pan = "5565"
                RGBp = Color.FromArgb(150, 170, 153)
            Case 718
                pan = "557"
                RGBp = Color.FromArgb(163, 193, 173)
            Case 719
                pan = "5575"
                RGBp = Color.FromArgb(175, 191, 173)
            Case 720
                pan = "558"
                RGBp = Color.FromArgb(183, 206, 188)
            Case 721
                pan = "5585"
                RGBp = Color.FromArgb(196, 206, 191)
            Case 722
                pan = "559"
                RGBp = Color.FromArgb(198, 214, 196)
            Case 723
                pan = "5595"
                RGBp = Color.FromArgb(216, 219, 204)
            Case 724
                pan = "560"
                RGBp = Color.FromArgb(43, 76, 63)
            Case 725
                pan = "5605"
                RGBp = Color.FromArgb(35, 58, 45)
            Case 726
                pan = "561"
                RGBp = Color.FromArgb(38, 102, 89)
            Case 727
                pan = "5615"
                RGBp = Color.FromArgb(84, 104, 86)
            Case 728
                pan = "562"
                RGBp = Color.FromArgb(30, 122, 109)
            Case 729
                pan = "5625"
                RGBp = Color.FromArgb(114, 132, 112)
            Case 730
                pan = "563"
                RGBp = Color.FromArgb(127, 188, 170)
            Case 731
                pan = "5635"
                RGBp = Color.FromArgb(158, 170, 153)
            Case 732
                pan = "564"
                RGBp = Color.FromArgb(5, 112, 94)
            Case 733
                pan = "5645"
                RGBp = Color.FromArgb(188, 193, 178)
            Case 734
                pan = "565"
                RGBp = Color.FromArgb(188, 219, 204)
            Case 735
                pan = "5655"
                RGBp = Color.FromArgb(198, 204, 186)
            Case 736
                pan = "566"
                RGBp = Color.FromArgb(209, 226, 211)
            Case 737
                pan = "5665"
                RGBp = Color.FromArgb(214, 214, 198)
            Case 738
                pan = "567"
                RGBp = Color.FromArgb(38, 81, 66)
            ' This Case carries "569" directly after "567" at Case 738. The table and the list
            ' need the same order, so an entry placed between them in one must be placed between
            ' them in the other as well.
            Case 739
                pan = "569"
                RGBp = Color.FromArgb(0, 135, 114)
            Case 740
                pan = "570"
                RGBp = Color.FromArgb(127, 198, 178)
            Case 741
                pan = "571"
                RGBp = Color.FromArgb(170, 219, 198)
            Case 742
                pan = "572"
                RGBp = Color.FromArgb(188, 226, 206)
            Case 743
                pan = "573"
                RGBp = Color.FromArgb(204, 229, 214)
            Case 744
                pan = "574"
                RGBp = Color.FromArgb(73, 89, 40)
            Case 745
                pan = "5743"
                RGBp = Color.FromArgb(63, 73, 38)
            Case 746
                pan = "5747"
                RGBp = Color.FromArgb(66, 71, 22)
            Case 747
                pan = "575"
                RGBp = Color.FromArgb(84, 119, 48)
            Case 748
                pan = "5753"
                RGBp = Color.FromArgb(94, 102, 58)
            Case 749
                pan = "5757"
                RGBp = Color.FromArgb(107, 112, 43)
            Case 750
                pan = "576"
                RGBp = Color.FromArgb(96, 142, 58)
            Case 751
                pan = "5763"
                RGBp = Color.FromArgb(119, 124, 79)
            Case 752
                pan = "5767"
                RGBp = Color.FromArgb(140, 145, 79)
            Case 753
                pan = "577"
                RGBp = Color.FromArgb(181, 204, 142)
            Case 754
                pan = "5773"
                RGBp = Color.FromArgb(155, 158, 114)
            Case 755
                pan = "5777"
                RGBp = Color.FromArgb(170, 173, 117)
            Case 756
                pan = "578"
                RGBp = Color.FromArgb(198, 214, 160)
            Case 757
                pan = "5783"
                RGBp = Color.FromArgb(181, 181, 142)
            Case 758
                pan = "5787"
                RGBp = Color.FromArgb(198, 198, 153)
            Case 759
                pan = "579"
                RGBp = Color.FromArgb(201, 214, 163)
            Case 760
                pan = "5793"
                RGBp = Color.FromArgb(198, 198, 165)
            Case 761
                pan = "5797"
                RGBp = Color.FromArgb(211, 209, 170)
            Case 762
                pan = "580"
                RGBp = Color.FromArgb(216, 221, 181)
            Case 763
                pan = "5803"
                RGBp = Color.FromArgb(216, 214, 183)
            Case 764
                pan = "5807"
                RGBp = Color.FromArgb(224, 221, 188)
            Case 765
                pan = "581"
                ' 17 is just above the padding range, so it gives 11. With 60 for 96 and 5E for
                ' 94, the code is #605E11.
                RGBp = Color.FromArgb(96, 94, 17)
            Case 766
                pan = "5815"
                RGBp = Color.FromArgb(73, 68, 17)
            Case 767
                pan = "582"
                RGBp = Color.FromArgb(135, 137, 5)
            Case 768
                pan = "5825"
                RGBp = Color.FromArgb(117, 112, 43)
            Case 769
                pan = "583"
                RGBp = Color.FromArgb(170, 186, 10)
            Case 770
                pan = "5835"
                RGBp = Color.FromArgb(158, 153, 89)
            Case 771
                pan = "584"
                RGBp = Color.FromArgb(206, 214, 73)
            Case 772
                pan = "5845"
                RGBp = Color.FromArgb(178, 170, 112)
            Case 773
                pan = "585"
                RGBp = Color.FromArgb(219, 224, 107)
            Case 774
                pan = "5855"
                RGBp = Color.FromArgb(204, 198, 147)
            Case 775
                pan = "586"
                RGBp = Color.FromArgb(226, 229, 132)
            Case 776
                pan = "5865"
                RGBp = Color.FromArgb(214, 206, 163)
            Case 777
                pan = "587"
                RGBp = Color.FromArgb(232, 232, 155)
            Case 778
                pan = "5875"
                RGBp = Color.FromArgb(224, 219, 181)
            ' This Case carries "600" after "5875" at Case 778. The labels drop from four digits
            ' back to three here, so neither the numeric nor the alphabetic order of the labels
            ' predicts the Case number.
            Case 779
                pan = "600"
                RGBp = Color.FromArgb(244, 237, 175)
            Case 780
                pan = "601"
                RGBp = Color.FromArgb(242, 237, 158)
            Case 781
                pan = "602"
                RGBp = Color.FromArgb(242, 234, 135)
            Case 782
                pan = "603"
                RGBp = Color.FromArgb(237, 232, 91)
            Case 783
                pan = "604"
                RGBp = Color.FromArgb(232, 221, 33)
            Case 784
                pan = "605"
                RGBp = Color.FromArgb(221, 206, 17)
            Case 785
                pan = "606"
                RGBp = Color.FromArgb(211, 191, 17)
            Case 786
                pan = "607"
                RGBp = Color.FromArgb(242, 234, 188)
            Case 787
                pan = "608"
                RGBp = Color.FromArgb(239, 232, 173)
            Case 788
                pan = "609"
                RGBp = Color.FromArgb(234, 229, 150)
            Case 789
                pan = "610"
                RGBp = Color.FromArgb(226, 219, 114)
            Case 790
                pan = "611"
                RGBp = Color.FromArgb(214, 206, 73)
            Case 791
                pan = "612"
                RGBp = Color.FromArgb(196, 186, 0)
            Case 792
                pan = "613"
                RGBp = Color.FromArgb(175, 160, 12)
            Case 793
                pan = "614"
                RGBp = Color.FromArgb(234, 226, 183)
            Case 794
                pan = "615"
                RGBp = Color.FromArgb(226, 219, 170)
            Case 795
                pan = "616"
                RGBp = Color.FromArgb(221, 214, 155)
            Case 796
                pan = "617"
                RGBp = Color.FromArgb(204, 196, 124)
            Case 797
                pan = "618"
                RGBp = Color.FromArgb(181, 170, 89)
            Case 798
                pan = "619"
                RGBp = Color.FromArgb(150, 140, 40)
            Case 799
                pan = "620"
                RGBp = Color.FromArgb(132, 119, 17)
            Case 800
                pan = "621"
                RGBp = Color.FromArgb(216, 221, 206)
            Case 801
                pan = "622"
                RGBp = Color.FromArgb(193, 209, 191)
            Case 802
                pan = "623"
                RGBp = Color.FromArgb(165, 191, 170)
            Case 803
                pan = "624"
                RGBp = Color.FromArgb(127, 160, 140)
            Case 804
                pan = "625"
                RGBp = Color.FromArgb(91, 135, 114)
            Case 805
                pan = "626"
                RGBp = Color.FromArgb(33, 84, 63)
            Case 806
                pan = "627"
                ' 12 pads to 0C, and with 30 for 48 and 26 for 38 TextBox5 shows #0C3026.
                RGBp = Color.FromArgb(12, 48, 38)
            Case 807
                pan = "628"
                RGBp = Color.FromArgb(204, 226, 221)
            Case 808
                pan = "629"
                RGBp = Color.FromArgb(178, 216, 216)
            Case 809
                pan = "630"
                RGBp = Color.FromArgb(140, 204, 211)
            Case 810
                pan = "631"
                RGBp = Color.FromArgb(84, 183, 198)
            Case 811
                pan = "632"
                RGBp = Color.FromArgb(0, 160, 186)
            Case 812
                pan = "633"
                RGBp = Color.FromArgb(0, 127, 153)
            Case 813
                pan = "634"
                RGBp = Color.FromArgb(0, 102, 127)
            Case 814
                pan = "635"
                RGBp = Color.FromArgb(186, 224, 224)
            Case 815
                pan = "636"
                RGBp = Color.FromArgb(153, 214, 221)
            Case 816
                pan = "637"
                RGBp = Color.FromArgb(107, 201, 219)
            Case 817
                pan = "638"
                RGBp = Color.FromArgb(0, 181, 214)
            Case 818
                pan = "639"
                RGBp = Color.FromArgb(0, 160, 196)
            Case 819
                pan = "640"
                RGBp = Color.FromArgb(0, 140, 178)
            Case 820
                pan = "641"
                RGBp = Color.FromArgb(0, 122, 165)
            Case 821
                pan = "642"
                RGBp = Color.FromArgb(209, 216, 216)
            Case 822
                pan = "643"
                RGBp = Color.FromArgb(198, 209, 214)
            Case 823
                pan = "644"
                RGBp = Color.FromArgb(155, 175, 196)
            Case 824
                pan = "645"
                RGBp = Color.FromArgb(119, 150, 178)
            Case 825
                pan = "646"
                RGBp = Color.FromArgb(94, 130, 163)
            Case 826
                pan = "647"
                RGBp = Color.FromArgb(38, 84, 124)
            Case 827
                pan = "648"
                ' Traced: 00 for 0, 30 for 48 and 5E for 94, giving #00305E.
                RGBp = Color.FromArgb(0, 48, 94)
            Case 828
                pan = "649"
                RGBp = Color.FromArgb(214, 214, 216)
            Case 829
                pan = "650"
                RGBp = Color.FromArgb(191, 198, 209)
            Case 830
                pan = "651"
                RGBp = Color.FromArgb(155, 170, 191)
            Case 831
                pan = "652"
                RGBp = Color.FromArgb(109, 135, 168)
            Case 832
                pan = "653"
                RGBp = Color.FromArgb(51, 86, 135)
            Case 833
                pan = "654"
                ' 15 is the largest value that still needs padding and gives 0F. With 2B for 43
                ' and 5B for 91, the code is #0F2B5B.
                RGBp = Color.FromArgb(15, 43, 91)
            Case 834
                pan = "655"
                RGBp = Color.FromArgb(12, 28, 71)
            Case 835
                pan = "656"
                RGBp = Color.FromArgb(214, 219, 224)
            Case 836
                pan = "657"
                RGBp = Color.FromArgb(193, 201, 221)
            Case 837
                pan = "658"
                RGBp = Color.FromArgb(165, 175, 214)
            Case 838
                pan = "659"
                RGBp = Color.FromArgb(127, 140, 191)
            Case 839
                pan = "660"
                RGBp = Color.FromArgb(89, 96, 168)
            Case 840
                pan = "661"
                RGBp = Color.FromArgb(45, 51, 142)
            Case 841
                pan = "662"
                ' 12 pads to 0C, 25 gives 19 and 117 gives 75, so the result is #0C1975.
                RGBp = Color.FromArgb(12, 25, 117)
            Case 842
                pan = "663"
                RGBp = Color.FromArgb(226, 211, 214)
            Case 843
                pan = "664"
                RGBp = Color.FromArgb(216, 204, 209)
            Case 844
                pan = "665"
                RGBp = Color.FromArgb(198, 181, 196)
            Case 845
                pan = "666"
                RGBp = Color.FromArgb(168, 147, 173)
            Case 846
                pan = "667"
                RGBp = Color.FromArgb(127, 102, 137)
            Case 847
                pan = "668"
                RGBp = Color.FromArgb(102, 73, 117)
            Case 848
                pan = "669"
                RGBp = Color.FromArgb(71, 43, 89)
            Case 849
                pan = "670"
                RGBp = Color.FromArgb(242, 214, 216)
            Case 850
                pan = "671"
                RGBp = Color.FromArgb(239, 198, 211)
            Case 851
                pan = "672"
                RGBp = Color.FromArgb(234, 170, 196)
            Case 852
                pan = "673"
                RGBp = Color.FromArgb(224, 140, 178)
            Case 853
                pan = "674"
                RGBp = Color.FromArgb(211, 107, 158)
            Case 854
                pan = "675"
                RGBp = Color.FromArgb(188, 56, 119)
            Case 855
                pan = "676"
                ' The zero green component pads to 00, between A0 for 160 and 54 for 84, giving
                ' #A00054.
                RGBp = Color.FromArgb(160, 0, 84)
            Case 856
                pan = "677"
                RGBp = Color.FromArgb(237, 214, 214)
            Case 857
                pan = "678"
                RGBp = Color.FromArgb(234, 204, 206)
            Case 858
                pan = "679"
                RGBp = Color.FromArgb(229, 191, 198)
            Case 859
                pan = "680"
                RGBp = Color.FromArgb(211, 158, 175)
            Case 860
                pan = "681"
                RGBp = Color.FromArgb(183, 114, 142)
            Case 861
                pan = "682"
                RGBp = Color.FromArgb(160, 81, 117)
            Case 862
                pan = "683"
                RGBp = Color.FromArgb(127, 40, 79)
            Case 863
                pan = "684"
                RGBp = Color.FromArgb(239, 204, 206)
            Case 864
                pan = "685"
                RGBp = Color.FromArgb(234, 191, 196)
            Case 865
                pan = "686"
                RGBp = Color.FromArgb(224, 170, 186)
            Case 866
                pan = "687"
                RGBp = Color.FromArgb(201, 137, 158)
            Case 867
                pan = "688"
                RGBp = Color.FromArgb(178, 102, 132)
            Case 868
                pan = "689"
                RGBp = Color.FromArgb(147, 66, 102)
            Case 869
                pan = "690"
                RGBp = Color.FromArgb(112, 35, 66)
            Case 870
                pan = "691"
                RGBp = Color.FromArgb(239, 209, 201)
            Case 871
                pan = "692"
                RGBp = Color.FromArgb(232, 191, 186)
            Case 872
                pan = "693"
                RGBp = Color.FromArgb(219, 168, 165)
            Case 873
                pan = "694"
                RGBp = Color.FromArgb(201, 140, 140)
            Case 874
                pan = "695"
                RGBp = Color.FromArgb(178, 107, 112)
            Case 875
                pan = "696"
                RGBp = Color.FromArgb(142, 71, 73)
            Case 876
                pan = "697"
                RGBp = Color.FromArgb(127, 56, 58)
            Case 877
                pan = "698"
                RGBp = Color.FromArgb(247, 209, 204)
            Case 878
                pan = "699"
                RGBp = Color.FromArgb(247, 191, 191)
            Case 879
                pan = "700"
                RGBp = Color.FromArgb(242, 165, 170)
            Case 880
                pan = "701"
                RGBp = Color.FromArgb(232, 135, 142)
            Case 881
                pan = "702"
                RGBp = Color.FromArgb(214, 96, 109)
            Case 882
                pan = "703"
                RGBp = Color.FromArgb(183, 56, 68)
            Case 883
                pan = "704"
                RGBp = Color.FromArgb(158, 40, 40)
            Case 884
                pan = "705"
                RGBp = Color.FromArgb(249, 221, 214)
            Case 885
                pan = "706"
                RGBp = Color.FromArgb(252, 201, 198)
            Case 886
                pan = "707"
                RGBp = Color.FromArgb(252, 173, 175)
            Case 887
                pan = "708"
                RGBp = Color.FromArgb(249, 142, 153)
            Case 888
                pan = "709"
                RGBp = Color.FromArgb(242, 104, 119)
            Case 889
                pan = "710"
                RGBp = Color.FromArgb(224, 66, 81)
            Case 890
                pan = "711"
                RGBp = Color.FromArgb(209, 45, 51)
            Case 891
                pan = "712"
                RGBp = Color.FromArgb(255, 211, 170)
            Case 892
                pan = "713"
                RGBp = Color.FromArgb(249, 201, 163)
            Case 893
                pan = "714"
                RGBp = Color.FromArgb(249, 186, 130)
            Case 894
                pan = "715"
                RGBp = Color.FromArgb(252, 158, 73)
            Case 895
                pan = "716"
                RGBp = Color.FromArgb(242, 132, 17)
            Case 896
                pan = "717"
                ' Traced: D3 for 211, 6D for 109 and 00 for 0, giving #D36D00.
                RGBp = Color.FromArgb(211, 109, 0)
            Case 897
                pan = "718"
                RGBp = Color.FromArgb(191, 91, 0)
            Case 898
                pan = "719"
                RGBp = Color.FromArgb(244, 209, 175)
            Case 899
                pan = "720"
                RGBp = Color.FromArgb(239, 196, 158)
            Case 900
                pan = "721"
                RGBp = Color.FromArgb(232, 178, 130)
            Case 901
                pan = "722"
                RGBp = Color.FromArgb(209, 142, 84)
            Case 902
                pan = "723"
                RGBp = Color.FromArgb(186, 117, 48)
            Case 903
                pan = "724"
                RGBp = Color.FromArgb(142, 73, 5)
            Case 904
                pan = "725"
                RGBp = Color.FromArgb(117, 56, 2)
            Case 905
                pan = "726"
                RGBp = Color.FromArgb(237, 211, 181)
            Case 906
                pan = "727"
                RGBp = Color.FromArgb(226, 191, 155)
            Case 907
                pan = "728"
                RGBp = Color.FromArgb(211, 168, 124)
            Case 908
                pan = "729"
                RGBp = Color.FromArgb(193, 142, 96)
            Case 909
                pan = "730"
                RGBp = Color.FromArgb(170, 117, 63)
            Case 910
                pan = "731"
                RGBp = Color.FromArgb(114, 63, 10)
            Case 911
                pan = "732"
                RGBp = Color.FromArgb(96, 51, 10)
            ' This Case carries "801" after "732" at Case 911. From here the entries come in pairs
            ' of a label and its " 2X" partner, each pair taking two consecutive Case numbers and
            ' two consecutive list positions.
            Case 912
                pan = "801"
                ' Traced: 00 for 0, AA for 170 and CC for 204, giving #00AACC.
                RGBp = Color.FromArgb(0, 170, 204)
            Case 913
                pan = "801 2X"
                RGBp = Color.FromArgb(0, 137, 175)
            Case 914
                pan = "802"
                RGBp = Color.FromArgb(96, 221, 73)
            Case 915
                pan = "802 2X"
                RGBp = Color.FromArgb(28, 206, 40)
            Case 916
                pan = "803"
                RGBp = Color.FromArgb(255, 237, 56)
            Case 917
                pan = "803 2X"
                RGBp = Color.FromArgb(255, 216, 22)
            Case 918
                pan = "804"
                RGBp = Color.FromArgb(255, 147, 56)
            Case 919
                pan = "804 2X"
                RGBp = Color.FromArgb(255, 127, 30)
            Case 920
                pan = "805"
                RGBp = Color.FromArgb(249, 89, 81)
            Case 921
                pan = "805 2X"
                RGBp = Color.FromArgb(249, 58, 43)
            Case 922
                pan = "806"
                ' 255 is the largest byte value and gives FF, the longest hex a component can
                ' produce here. With 00 for 0 and 93 for 147, the code is #FF0093.
                RGBp = Color.FromArgb(255, 0, 147)
            Case 923
                pan = "806 2X"
                RGBp = Color.FromArgb(247, 2, 124)
            Case 924
                pan = "807"
                RGBp = Color.FromArgb(214, 0, 158)
            Case 925
                pan = "807 2X"
                RGBp = Color.FromArgb(191, 0, 140)
            Case 926
                pan = "808"
                RGBp = Color.FromArgb(0, 181, 155)
            Case 927
                pan = "808 2X"
                RGBp = Color.FromArgb(0, 160, 135)
            Case 928
                pan = "809"
                RGBp = Color.FromArgb(221, 224, 15)
            Case 929
                pan = "809 2X"
                RGBp = Color.FromArgb(214, 214, 12)
            Case 930
                pan = "810"
                RGBp = Color.FromArgb(255, 204, 30)
            Case 931
                pan = "810 2X"
                RGBp = Color.FromArgb(255, 188, 33)
            Case 932
                pan = "811"
                RGBp = Color.FromArgb(255, 114, 71)
            Case 933
                pan = "811 2X"
                RGBp = Color.FromArgb(255, 84, 22)
            Case 934
                pan = "812"
                RGBp = Color.FromArgb(252, 35, 102)
            Case 935
                pan = "812 2X"
                RGBp = Color.FromArgb(252, 7, 79)
            ' "813" has no " 2X" partner, so "814" follows at Case 937. From here a base label
            ' falls on an odd Case number rather than an even one, so counting pairs cannot stand
            ' in for the table.
            Case 936
                pan = "813"
                RGBp = Color.FromArgb(229, 0, 153)
            Case 937
                pan = "814"
                RGBp = Color.FromArgb(140, 96, 193)
            Case 938
                pan = "814 2X"
                ' The last entry in the table. Traced: 70 for 112, 3F for 63 and AF for 175, so
                ' TextBox5 shows #703FAF and the boxes show 112, 63 and 175.
                RGBp = Color.FromArgb(112, 63, 175)
        End Select
        ' Color.R, G and B are Bytes, 0 to 255, widened here into Integer.
        Rp = RGBp.R
        ' These three assignments run after the Select whether or not a Case matched. For an
        ' unmatched numep they reread the previous RGBp, or 0, 0 and 0 if no Case has matched
        ' since the form was created.
        Gp = RGBp.G
        Bp = RGBp.B
        ' Hex returns uppercase digits without leading zeros. For 0 to 255 it gives one or two
        ' characters, so exactly one line of each pair assigns. Example: (0, 43, 127) gives "0",
        ' "2B" and "7F", padded to "#002B7F". Without the padding the result would be the
        ' five-digit "#02B7F".
        If Len(Hex(Rp)) = 1 Then XRp = "0" & Hex(Rp)
        ' Both tests call Hex(Rp) afresh rather than reading XRp, so the padded text written by
        ' the line above is not overwritten here. For Rp = 15, Hex gives F of length 1: this test
        ' is false and XRp stays 0F.
        If Len(Hex(Rp)) = 2 Then XRp = Hex(Rp)
        ' For Case 40, Hex(145) is 91, so this first test is false and only the next line assigns
        ' XGp.
        If Len(Hex(Gp)) = 1 Then XGp = "0" & Hex(Gp)
        If Len(Hex(Gp)) = 2 Then XGp = Hex(Gp)
        ' For Case 443, Hex(15) is F, so this test holds and XBp becomes 0F. The following test
        ' again sees length 1 and leaves it unchanged.
        If Len(Hex(Bp)) = 1 Then XBp = "0" & Hex(Bp)
        If Len(Hex(Bp)) = 2 Then XBp = Hex(Bp)
        ' Digits go in R, G, B order behind "#", the usual HTML colour notation. Example: Case 1
        ' (244, 237, 124) gives "#F4ED7C".
        TextBox5.Text = "#" & XRp & XGp & XBp
        ' Setting SelectedItem searches ComboBox1.Items for the first item equal to pan and
        ' selects it. If that changes the index, SelectedIndexChanged runs and calls cerca again
        ' with numep = index + 1 before this call goes on. Since numep is a field, the rest of
        ' this call then uses whatever value that nested call left in it.
        ComboBox1.SelectedItem = pan
        ' This also re-enters: ValueChanged fires when the value differs, and its handler calls
        ' cerca again. The chain ends because a ComboBox or ScrollBar raises its change event only
        ' when the value really changes, so the innermost call finds both controls already at
        ' numep. Example: picking the fifth list item gives numep 5. cerca moves the bar from 1 to
        ' 5, the bar's handler calls cerca with 5, and there both assignments change nothing.
        HScrollBar1.Value = numep
        ' Assigning an Integer to Text converts it implicitly (244 becomes "244"). This compiles
        ' only with Option Strict off.
        TextBox2.Text = Rp
        ' TextBox3 and TextBox4 take the same implicit conversion. For Case 4, the three boxes
        ' read 198, 173 and 15, next to #C6AD0F in TextBox5, so the decimal and hex views always
        ' come from the same three fields.
        TextBox3.Text = Gp
        TextBox4.Text = Bp
        ' PictureBox1 overlaps TextBox1 with a 3-pixel inset and is added to Controls before it,
        ' so it draws on top and the sunken TextBox1 shows around it as a frame.
        PictureBox1.BackColor = RGBp
    End Sub

    ''' <summary>
    ''' The form has ControlBox = False, so this image is the on-screen way to close it.
    ''' </summary>
    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        ' Close ends the form from inside its own click handler. The fields keep whatever cerca
        ' last wrote, but Form5_Load sets the display back to Case 1 whenever it runs.
        Me.Close()
    End Sub

    ''' <summary>
    ''' Help text. The two flags are tested separately: if both are 1, both message boxes appear one
    ''' after the other; if neither is 1, the click does nothing.
    ''' </summary>
    Private Sub PictureBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox3.Click
        ' Only the exact value 1 shows the first message; 0, 2 or any other value skips it.
        If Form6.it = 1 Then
            ' MessageBox.Show returns only after the box is closed, and its result is discarded,
            ' so any button just closes it. When both tests hold, the second box therefore waits
            ' until this one is dismissed.
            MessageBox.Show("In questa sessione è possibile visualizzare i colori Pantone. Utilizzare il menù a tendina per scegliere il colore oppure visualizzarlo facendo scorrere il cursore. Oltre al colore  vengono visualizzati i valori RGB e #HTML.", "Pantone")
        End If
        ' Same rule as the test above: only the value 1 shows this message. The title text is
        ' identical in both boxes, and only the body differs.
        If Form6.ing = 1 Then
            MessageBox.Show("In this session, you can view the colour Pantone. Please use the drop-down menu in order to select the colour or display it by scrolling down the list with the cursor. Together with the colours, also the RGB and #HTML values will be displayed.", "Pantone")
        End If
    End Sub

    ''' <summary>
    ''' Maximum is 947, but with the default LargeChange of 10 the user can drag, page or arrow only
    ''' up to 947 - 10 + 1 = 938, the last Case in cerca. Changing LargeChange or Maximum moves that
    ''' limit. With LargeChange 1, for example, the bar could reach 939 to 947, which match no Case.
    ''' </summary>
    Private Sub HScrollBar1_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles HScrollBar1.ValueChanged
        ' Value is also set from code in cerca and Form5_Load, and this handler runs for those
        ' changes as well.
        numep = HScrollBar1.Value
        ' Worked through: the user moves the bar to 40, numep becomes 40 and cerca picks "130 2X".
        ' Its SelectedItem assignment moves the list to index 39, whose handler sets numep to 40
        ' and calls cerca once more; in that call both controls are already at 40. Back in this
        ' call, the bar assignment writes 40 over 40 and raises nothing.
        Call cerca()
    End Sub

    ''' <summary>
    ''' Runs for user picks and for every SelectedItem assignment that moves the index, including
    ''' the one in Form5_Load.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' List items are numbered from 0 and Cases from 1. With nothing selected, SelectedIndex is
        ' -1 and numep becomes 0, which is outside the table.
        numep = ComboBox1.SelectedIndex + 1
        ' Worked through: picking the eighteenth list item gives SelectedIndex 17 and numep 18, so
        ' cerca shows "116 2X" with #F7B50C, from F7 for 247, B5 for 181 and 0C for 12. Its bar
        ' assignment then moves HScrollBar1 to 18, and the bar's handler runs cerca once more with
        ' the same number.
        Call cerca()
    End Sub

    ''' <summary>
    ''' Moves the controls to whole-number multiples of a base layout. Sizes stay at their designer
    ''' values, so at factor 2 the controls keep their size and only the gaps between them grow.
    ''' </summary>
    Private Sub Form5_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Resize
        ' Resize runs for each size change, including every step of a drag. Because the factors
        ' below are rounded to whole numbers, the controls stay put until a factor reaches the
        ' next integer and then jump to the new positions.
        Dim w As Integer = Me.Width
        Dim h As Integer = Me.Height
        ' Width and Height are the outer size, borders and caption included, slightly above the
        ' 240 x 268 client area set in the designer, so at design size the factor comes out as 1.
        ' The Double quotient is rounded to Integer by implicit conversion with banker's rounding:
        ' width 480 gives 2, 600 (2.5) gives 2, 360 (1.5) gives 2, and 120 or less gives 0, which
        ' puts every control at x = 0.
        Dim wresize As Integer = w / 240
        ' Height follows the same rounding: 536 gives 2, 402 (1.5) gives 2, 670 (2.5) also gives
        ' 2, and 134 or less gives 0, which puts every control at y = 0.
        Dim hresize As Integer = h / 268
        ' Base for the landscape layout, 320 x 188. Width 640 gives 2 and height 376 gives 2, with
        ' the same rounding as above.
        Dim wresize1 As Integer = w / 320
        ' All four factors are computed on each Resize, but only one pair is read, chosen by the
        ' screen test below. For this pair, height 282 (1.5) gives 2, 470 (2.5) also gives 2, and
        ' 94 or less gives 0.
        Dim hresize1 As Integer = h / 188
        ' The choice follows the primary screen's proportions, not the form's own shape, so a
        ' narrow window on a landscape screen still gets the landscape layout. Portrait (taller
        ' than wide) uses the 240 x 268 coordinates and landscape the 320 x 188 ones.
        If Screen.PrimaryScreen.Bounds.Height > Screen.PrimaryScreen.Bounds.Width Then
            ' These coordinates are the designer's, so with both factors at 1 this branch
            ' reproduces the designer layout.
            Me.TextBox1.Location = New Point(1 * wresize, 1 * hresize)
            ' At factor 2, TextBox1 lands at (2, 2) and PictureBox1 at (8, 8). Positions scale but
            ' sizes do not, so the inset between them grows from 3 to 6 pixels on the left and
            ' top.
            Me.PictureBox1.Location = New Point(4 * wresize, 4 * hresize)
            ' Label1 sits 16 pixels above ComboBox1 at factor 1 (y 88 and 104). At factor 2 the
            ' gap becomes 32 while both keep their designer height.
            Me.Label1.Location = New Point(70 * wresize, 88 * hresize)
            Me.ComboBox1.Location = New Point(70 * wresize, 104 * hresize)
            ' At factor 1 the bar starts at y 131, 27 pixels below the list's 104. At factor 3 it
            ' moves to y 393 while the list moves to 312, so vertical gaps triple while the
            ' controls stay the same size.
            Me.HScrollBar1.Location = New Point(4 * wresize, 131 * hresize)
            Me.Label2.Location = New Point(4 * wresize, 157 * hresize)
            ' The three component boxes are 35 pixels apart at factor 1 (x 4, 39 and 74) and 70
            ' apart at factor 2 (x 8, 78 and 148). Their widths are not scaled, so the boxes
            ' spread out rather than grow.
            Me.TextBox2.Location = New Point(4 * wresize, 174 * hresize)
            Me.TextBox3.Location = New Point(39 * wresize, 174 * hresize)
            Me.TextBox4.Location = New Point(74 * wresize, 174 * hresize)
            ' Label3 and TextBox5 share x 156 and are 17 pixels apart vertically (157 and 174),
            ' the same spacing as Label2 above TextBox2. Because equal x values stay equal after
            ' scaling, each label remains aligned with its box at any factor.
            Me.Label3.Location = New Point(156 * wresize, 157 * hresize)
            Me.TextBox5.Location = New Point(156 * wresize, 174 * hresize)
            ' Both image buttons share y 230 at factor 1. At factor 2 they move to y 460, with
            ' PictureBox2 at x 8 and PictureBox3 at x 420.
            Me.PictureBox2.Location = New Point(4 * wresize, 230 * hresize)
            Me.PictureBox3.Location = New Point(210 * wresize, 230 * hresize)
        Else
            ' Landscape layout: the swatch block shifts 39 pixels to the right, and the two image
            ' buttons move up to y = 154 at the outer edges. PictureBox3 ends at 287 + 26 = 313,
            ' inside the 320 base width.
            Me.TextBox1.Location = New Point(40 * wresize1, 1 * hresize1)
            ' The swatch keeps the same 3-pixel inset inside TextBox1 as in the portrait layout,
            ' at (43, 4) inside (40, 1). At factor 2 these positions become (86, 8) and (80, 2).
            Me.PictureBox1.Location = New Point(43 * wresize1, 4 * hresize1)
            ' Label1 and ComboBox1 move right from x 70 to 110 and up from y 88 and 104 to 83 and
            ' 99, keeping the 16-pixel gap between label and list.
            Me.Label1.Location = New Point(110 * wresize1, 83 * hresize1)
            Me.ComboBox1.Location = New Point(110 * wresize1, 99 * hresize1)
            ' The bar's left edge at x 43 lines up with PictureBox1's x 43, just as both sit at x
            ' 4 in the portrait layout. The bar rises from y 131 to 125.
            Me.HScrollBar1.Location = New Point(43 * wresize1, 125 * hresize1)
            ' Label2 and the three component boxes shift right by 31 from the portrait layout (4
            ' to 35, 39 to 70, 74 to 105) and stay 35 pixels apart. The label now sits 16 pixels
            ' above the boxes (147 and 163) instead of 17.
            Me.Label2.Location = New Point(35 * wresize1, 147 * hresize1)
            Me.TextBox2.Location = New Point(35 * wresize1, 163 * hresize1)
            Me.TextBox3.Location = New Point(70 * wresize1, 163 * hresize1)
            Me.TextBox4.Location = New Point(105 * wresize1, 163 * hresize1)
            ' Label3 and TextBox5 move from x 156 to 202, 46 pixels to the right of the portrait
            ' layout and 97 beyond TextBox4's left edge at 105.
            Me.Label3.Location = New Point(202 * wresize1, 147 * hresize1)
            Me.TextBox5.Location = New Point(202 * wresize1, 163 * hresize1)
            ' PictureBox2 keeps x 4 from the portrait layout; only its y changes, from 230 to 154.
            Me.PictureBox2.Location = New Point(4 * wresize1, 154 * hresize1)
            Me.PictureBox3.Location = New Point(287 * wresize1, 154 * hresize1)
        End If

    End Sub

    ''' <summary>
    ''' Shows Case 1 at start. numep is not set here. Assigning SelectedItem moves the list from no
    ''' selection to index 0, and its SelectedIndexChanged handler sets numep to 1 and runs cerca,
    ''' which already fills every control. The literal values below repeat Case 1 and must stay
    ''' equal to it, or the first display will differ from what the same entry shows when chosen
    ''' again.
    ''' </summary>
    Private Sub Form5_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' These assignments run before the list is touched, so the fields already hold Case 1's
        ' components even if the SelectedItem assignment below raises no event.
        Rp = 244
        Gp = 237
        Bp = 124
        ' This value is the text searched for in ComboBox1.Items on the next line, so it must
        ' equal Case 1's label exactly.
        pan = "80"
        ' If index 0 is already selected when this runs, no SelectedIndexChanged fires and cerca
        ' does not run. numep then keeps its previous value, and only the literal lines below fill
        ' the controls.
        ComboBox1.SelectedItem = pan
        ' Already 1 from the designer, so this raises no ValueChanged.
        HScrollBar1.Value = 1
        ' These lines assign strings where cerca assigns the Integer fields. Both ways the boxes
        ' end up showing 244, 237 and 124.
        TextBox2.Text = "244"
        TextBox3.Text = "237"
        TextBox4.Text = "124"
        ' F4, ED and 7C are 244, 237 and 124 in hex, the same values as the three boxes above.
        TextBox5.Text = "#F4ED7C"
        ' The three-argument FromArgb sets alpha to 255, as every entry in the table does, so this
        ' swatch matches the one cerca draws for Case 1.
        PictureBox1.BackColor = Color.FromArgb(Rp, Gp, Bp)

    End Sub
End Class
