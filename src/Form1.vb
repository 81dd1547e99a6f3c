''' <summary>
''' Lookup form for the RAL colours. The designer list in ComboBox2, the scroll bar range and the
''' Case numbers in cerca describe the same 189 colours in the same order. Position 1 is "1000" and
''' position 189 is "9018". Adding, removing or reordering a colour means changing all three
''' together.
''' </summary>
Public Class Form1

    ''' <summary>
    ''' Channel values of the colour currently shown, each 0 to 255. cerca sets them, and Form1_Load
    ''' sets them for the first colour.
    ''' </summary>
    Public R As Integer
    ''' <summary>
    ''' G is written in each Case before the name is chosen. The hex digits computed after the
    ''' Select therefore come from the entry just matched, or from the previous entry when no Case
    ''' matched.
    ''' </summary>
    Public G As Integer
    ''' <summary>
    ''' B feeds the last two hex digits and the third FromArgb argument. For example, 98 in RAL 5001
    ''' becomes "62" and 0 in RAL 1003 becomes "00".
    ''' </summary>
    Public B As Integer
    ''' <summary>
    ''' Display name of the current colour. It is Italian unless Form6.ing is 1, in which case the
    ''' English name replaces it.
    ''' </summary>
    Public colore As String
    ''' <summary>
    ''' Four-digit RAL code of the current colour, kept as text because cerca selects the ComboBox2
    ''' item by this exact string. A code differing from the item text by even one character would
    ''' select nothing or the wrong item.
    ''' </summary>
    Public ral As String
    ''' <summary>
    ''' One-based position of the current colour. It equals HScrollBar1.Value and
    ''' ComboBox2.SelectedIndex + 1. For example, "2000" is item index 26 and nume 27.
    ''' </summary>
    Public nume As Integer

    ''' <summary>
    ''' Loads the colour at position nume into the fields and then pushes it to every control. nume
    ''' must be between 1 and 198, otherwise assigning HScrollBar1.Value throws. Only 1 to 189 have
    ''' a Case. A value from 190 to 198 matches nothing, so the previous colour's fields are shown
    ''' again.
    ''' </summary>
    Private Sub cerca()
        ' Case numbers must follow the order of ComboBox2.Items exactly. The selection set back on
        ' the combo at the end of this method is what keeps the two in step.
        Select Case nume
            ' Each Case sets all five fields, so no value from the previously shown colour
            ' survives a matched entry. Case 1 must agree with the hard-coded start-up values in
            ' Form1_Load.
            Case 1
                ' This string must equal the first ComboBox2 item, because the SelectedItem
                ' assignment at the end of cerca looks the item up by text.
                ral = "1000"
                ' After the Select, 200, 186 and 128 become the pairs C8, BA and 80. None of them
                ' needs padding, because each is 16 or more.
                R = 200
                G = 186
                B = 128
                colore = "Beige verde"
                ' Each entry first assigns the Italian name and then overwrites it only when
                ' Form6.ing is exactly 1. Any other value of ing leaves the Italian name.
                If Form6.ing = 1 Then colore = "Green beige"
            ' Every number from 1 to 189 has exactly one Case, with no gaps, so each scroll bar
            ' value and each combo index in that range lands on one entry.
            Case 2
                ral = "1001"
                R = 206
                G = 177
                B = 129
                colore = "Beige"
                If Form6.ing = 1 Then colore = "Pale beige"
            Case 3
                ral = "1002"
                R = 210
                G = 173
                B = 107
                colore = "Giallo sabbia"
                If Form6.ing = 1 Then colore = "Sand yellow"
            ' B is 0 here, so Hex gives "0" and the padding branch turns it into "00". With F6 for
            ' 246 and AC for 172, TextBox4 shows "#F6AC00".
            Case 4
                ral = "1003"
                R = 246
                G = 172
                B = 0
                colore = "Giallo segnale"
                If Form6.ing = 1 Then colore = "Signal yellow"
            Case 5
                ral = "1004"
                R = 228
                G = 164
                B = 0
                colore = "Giallo oro"
                If Form6.ing = 1 Then colore = "Golden yellow"
            Case 6
                ral = "1005"
                R = 197
                G = 147
                B = 0
                colore = "Giallo miele"
                If Form6.ing = 1 Then colore = "Honey yellow"
            Case 7
                ral = "1006"
                R = 228
                G = 153
                B = 0
                colore = "Giallo polenta"
                If Form6.ing = 1 Then colore = "Maize yellow "
            Case 8
                ral = "1007"
                R = 230
                G = 145
                B = 0
                colore = "Giallo narciso"
                If Form6.ing = 1 Then colore = "Chrome yellow"
            ' The code jumps from 1007 to 1011 while the Case number rises by only one. Positions
            ' count entries, not codes, so a position cannot be computed from the code.
            Case 9
                ral = "1011"
                R = 171
                G = 127
                B = 75
                colore = "Beige marrone"
                If Form6.ing = 1 Then colore = "Brown beige"
            ' R 220, G 181 and B 43 become DC, B5 and 2B, so the HTML box shows "#DCB52B".
            Case 10
                ral = "1012"
                R = 220
                G = 181
                B = 43
                colore = "Giallo limone"
                If Form6.ing = 1 Then colore = "Lemon yellow"
            Case 11
                ral = "1013"
                R = 228
                G = 219
                B = 197
                colore = "Bianco perla"
                If Form6.ing = 1 Then colore = "Pearl white"
            Case 12
                ral = "1014"
                R = 220
                G = 197
                B = 149
                colore = "Avorio"
                If Form6.ing = 1 Then colore = "Ivory"
            Case 13
                ral = "1015"
                R = 231
                G = 214
                B = 182
                colore = "Avorio chiaro"
                If Form6.ing = 1 Then colore = "Light ivory"
            Case 14
                ral = "1016"
                R = 240
                G = 232
                B = 64
                colore = "Giallo zolfo"
                If Form6.ing = 1 Then colore = "Sulphur yellow"
            Case 15
                ral = "1017"
                R = 245
                G = 172
                B = 72
                colore = "Giallo zafferano"
                If Form6.ing = 1 Then colore = "Saffron yellow"
            Case 16
                ral = "1018"
                R = 250
                G = 210
                B = 51
                colore = "Giallo zinco"
                If Form6.ing = 1 Then colore = "Zinc yellow"
            Case 17
                ral = "1019"
                R = 164
                G = 144
                B = 119
                colore = "Beige grigio"
                If Form6.ing = 1 Then colore = "Grey beige"
            Case 18
                ral = "1020"
                R = 160
                G = 145
                B = 98
                colore = "Giallo oliva"
                If Form6.ing = 1 Then colore = "Olive yellow"
            Case 19
                ral = "1021"
                R = 243
                G = 188
                B = 0
                colore = "Giallo navone"
                If Form6.ing = 1 Then colore = "Cadmium yellow"
            Case 20
                ral = "1023"
                R = 248
                G = 192
                B = 0
                colore = "Giallo traffico"
                If Form6.ing = 1 Then colore = "Traffic yellow"
            Case 21
                ral = "1024"
                R = 183
                G = 144
                B = 73
                colore = "Giallo ocra"
                If Form6.ing = 1 Then colore = "Ochre yellow"
            Case 22
                ral = "1027"
                R = 162
                G = 132
                B = 17
                colore = "Giallo curry"
                If Form6.ing = 1 Then colore = "Curry ellow "
            ' R is 255 here, the top of the channel range, which Hex turns into "FF". With A2 for
            ' 162 and the padded "00", the result is "#FFA200".
            Case 23
                ral = "1028"
                R = 255
                G = 162
                B = 0
                colore = "Giallo melone"
                If Form6.ing = 1 Then colore = "Melon yellow"
            Case 24
                ral = "1032"
                R = 224
                G = 167
                B = 0
                colore = "Giallo scopa"
                If Form6.ing = 1 Then colore = "Broom yellow"
            Case 25
                ral = "1033"
                R = 246
                G = 156
                B = 0
                colore = "Giallo dalia"
                If Form6.ing = 1 Then colore = "Dahlia yellow"
            Case 26
                ral = "1034"
                R = 237
                G = 160
                B = 78
                colore = "Giallo pastello"
                If Form6.ing = 1 Then colore = "Pastel yellow"
            ' Entries are grouped by the first digit of the code. Each group continues the count
            ' of the one before, so inserting a colour among the 26 entries of the 1000 group
            ' shifts every later Case number, starting here.
            Case 27
                ral = "2000"
                R = 221
                G = 113
                B = 0
                colore = "Arancio giallo"
                If Form6.ing = 1 Then colore = "Yellow orange"
            Case 28
                ral = "2001"
                R = 190
                G = 74
                B = 34
                colore = "Rosso arancio"
                If Form6.ing = 1 Then colore = "Red orange"
            Case 29
                ral = "2002"
                R = 194
                G = 51
                B = 28
                colore = "Arancio sangue"
                If Form6.ing = 1 Then colore = "Vermillion"
            Case 30
                ral = "2003"
                R = 247
                G = 119
                B = 38
                colore = "Arancio pastello"
                If Form6.ing = 1 Then colore = "Pastel orange"
            Case 31
                ral = "2004"
                R = 236
                G = 83
                B = 0
                colore = "Arancio puro"
                If Form6.ing = 1 Then colore = "Pure orange"
            Case 32
                ral = "2008"
                R = 239
                G = 107
                B = 27
                colore = "Arancio rosso chiaro"
                If Form6.ing = 1 Then colore = "Bright red orange"
            Case 33
                ral = "2009"
                R = 225
                G = 81
                B = 5
                colore = "Arancio traffico"
                If Form6.ing = 1 Then colore = "Traffic orange"
            Case 34
                ral = "2010"
                R = 209
                G = 89
                B = 26
                colore = "Arancio segnale"
                If Form6.ing = 1 Then colore = "Signal orange"
            Case 35
                ral = "2011"
                R = 233
                G = 114
                B = 19
                colore = "Arancio profondo"
                If Form6.ing = 1 Then colore = "Deep orange"
            Case 36
                ral = "2012"
                R = 217
                G = 97
                B = 72
                colore = "Arancio salmone"
                If Form6.ing = 1 Then colore = "Salmon orange"
            ' The 3000 group starts at position 37, after the ten 2000 entries at 27 to 36. R 169,
            ' G 30 and B 31 give "#A91E1F".
            Case 37
                ral = "3000"
                R = 169
                G = 30
                B = 31
                colore = "Rosso fuoco"
                If Form6.ing = 1 Then colore = "Flame red"
            Case 38
                ral = "3001"
                R = 158
                G = 21
                B = 25
                colore = "Rosso segnale"
                If Form6.ing = 1 Then colore = "Signal red"
            Case 39
                ral = "3002"
                R = 159
                G = 22
                B = 28
                colore = "Rosso carmino"
                If Form6.ing = 1 Then colore = "Carmine red"
            ' G is 2 here, which Hex gives as "2" and the padding turns into "02". The full code
            ' is "#860217".
            Case 40
                ral = "3003"
                R = 134
                G = 2
                B = 23
                colore = "Rosso rubino"
                If Form6.ing = 1 Then colore = "Ruby red"
            Case 41
                ral = "3004"
                R = 106
                G = 18
                B = 30
                colore = "Rosso porpora"
                If Form6.ing = 1 Then colore = "Purple red"
            Case 42
                ral = "3005"
                R = 87
                G = 27
                B = 36
                colore = "Rosso vino"
                If Form6.ing = 1 Then colore = "Wine red"
            Case 43
                ral = "3007"
                R = 63
                G = 34
                B = 36
                colore = "Amaranto"
                If Form6.ing = 1 Then colore = "Black red"
            Case 44
                ral = "3009"
                R = 106
                G = 49
                B = 45
                colore = "Rosso ossido"
                If Form6.ing = 1 Then colore = "Oxide red"
            Case 45
                ral = "3011"
                R = 122
                G = 28
                B = 31
                colore = "Rosso bruno"
                If Form6.ing = 1 Then colore = "Brown red"
            Case 46
                ral = "3012"
                R = 198
                G = 132
                B = 109
                colore = "Rosso beige"
                If Form6.ing = 1 Then colore = "Beige red"
            Case 47
                ral = "3013"
                R = 153
                G = 41
                B = 35
                colore = "Rosso pomodoro"
                If Form6.ing = 1 Then colore = "Tomato red"
            Case 48
                ral = "3014"
                R = 204
                G = 110
                B = 115
                colore = "Rosa antico"
                If Form6.ing = 1 Then colore = "Antique pink"
            Case 49
                ral = "3015"
                R = 222
                G = 154
                B = 164
                colore = "Rosa chiaro"
                If Form6.ing = 1 Then colore = "Light pink"
            Case 50
                ral = "3016"
                R = 169
                G = 54
                B = 41
                colore = "Rosso corallo"
                If Form6.ing = 1 Then colore = "Coral red"
            Case 51
                ral = "3017"
                R = 207
                G = 77
                B = 90
                colore = "Rosato"
                If Form6.ing = 1 Then colore = "Rose"
            Case 52
                ral = "3018"
                R = 207
                G = 56
                B = 74
                colore = "Rosso fragola"
                If Form6.ing = 1 Then colore = "Strawberry red"
            Case 53
                ral = "3020"
                R = 190
                G = 17
                B = 16
                colore = "Rosso traffico"
                If Form6.ing = 1 Then colore = "Traffic red"
            Case 54
                ral = "3022"
                R = 210
                G = 103
                B = 82
                colore = "Rosso salmone"
                If Form6.ing = 1 Then colore = "Salmon red"
            Case 55
                ral = "3027"
                R = 176
                G = 19
                B = 59
                colore = "Rosso lampone"
                If Form6.ing = 1 Then colore = "Rasberry red"
            Case 56
                ral = "3031"
                R = 169
                G = 45
                B = 56
                colore = "Rosso orientale"
                If Form6.ing = 1 Then colore = "Orient red"
            ' The 4000 group takes positions 57 to 66, ten entries ending with the Magenta entry.
            Case 57
                ral = "4001"
                R = 133
                G = 93
                B = 129
                colore = "Rosso lilla"
                If Form6.ing = 1 Then colore = "Red lilac"
            Case 58
                ral = "4002"
                R = 146
                G = 57
                B = 74
                colore = "Rosso violetto"
                If Form6.ing = 1 Then colore = "Red violet"
            Case 59
                ral = "4003"
                R = 204
                G = 89
                B = 142
                colore = "Viola erika"
                If Form6.ing = 1 Then colore = "Heather violet"
            Case 60
                ral = "4004"
                R = 104
                G = 22
                B = 55
                colore = "Viola bordeaux"
                If Form6.ing = 1 Then colore = "Claret violet"
            Case 61
                ral = "4005"
                R = 124
                G = 99
                B = 153
                colore = "Lilla blu"
                If Form6.ing = 1 Then colore = "Blue lilac"
            Case 62
                ral = "4006"
                R = 148
                G = 43
                B = 111
                colore = "Porpora traffico"
                If Form6.ing = 1 Then colore = "Traffic purple"
            Case 63
                ral = "4007"
                R = 71
                G = 33
                B = 57
                colore = "Viola porpora"
                If Form6.ing = 1 Then colore = "Purple violet"
            Case 64
                ral = "4008"
                R = 138
                G = 66
                B = 128
                colore = "Violetto segnale"
                If Form6.ing = 1 Then colore = "Signal violet"
            Case 65
                ral = "4009"
                R = 156
                G = 131
                B = 143
                colore = "Violetto pastello"
                If Form6.ing = 1 Then colore = "Pastel violet"
            ' This is the last 4000 entry, so the next Case starts the 5000 group. Its name is set
            ' without the language test, unlike its neighbours.
            Case 66
                ral = "4010"
                R = 192
                G = 53
                B = 115
                ' This entry has no English line, so "Magenta" is shown in both languages.
                colore = "Magenta"
            ' The 5000 group runs from 67 to 89, 23 entries in all.
            Case 67
                ral = "5000"
                R = 45
                G = 74
                B = 110
                colore = "Blu violetto"
                If Form6.ing = 1 Then colore = "Blue violet"
            Case 68
                ral = "5001"
                R = 4
                G = 70
                B = 98
                colore = "Blu verde"
                If Form6.ing = 1 Then colore = "Green blue"
            Case 69
                ral = "5002"
                R = 22
                G = 50
                B = 121
                colore = "Blu oltremare"
                If Form6.ing = 1 Then colore = "Ultramarine blue"
            Case 70
                ral = "5003"
                R = 20
                G = 49
                B = 84
                colore = "Blu zaffiro"
                If Form6.ing = 1 Then colore = "Sapphire blue"
            Case 71
                ral = "5004"
                R = 28
                G = 32
                B = 42
                colore = "Blu scuro"
                If Form6.ing = 1 Then colore = "Black blue"
            ' R is 0 here, so the code starts "#00". With 47 for 71 and 85 for 133, it is
            ' "#004785".
            Case 72
                ral = "5005"
                R = 0
                G = 71
                B = 133
                colore = "Blu segnale"
                If Form6.ing = 1 Then colore = "Signal blue"
            Case 73
                ral = "5007"
                R = 55
                G = 98
                B = 137
                colore = "Blu brillante"
                If Form6.ing = 1 Then colore = "Brillant blue"
            Case 74
                ral = "5008"
                R = 44
                G = 57
                B = 67
                colore = "Blu grigio"
                If Form6.ing = 1 Then colore = "Grey blue"
            Case 75
                ral = "5009"
                R = 23
                G = 88
                B = 116
                colore = "Blu azzurro"
                If Form6.ing = 1 Then colore = "Azure blue"
            Case 76
                ral = "5010"
                R = 0
                G = 69
                B = 121
                colore = "Blu genziana"
                If Form6.ing = 1 Then colore = "Gentian blue"
            Case 77
                ral = "5011"
                R = 18
                G = 39
                B = 58
                colore = "Blu acciaio"
                If Form6.ing = 1 Then colore = "Steel blue"
            ' R 17, G 128 and B 180 give 11, 80 and B4, so the HTML box shows "#1180B4".
            Case 78
                ral = "5012"
                R = 17
                G = 128
                B = 180
                colore = "Blu luce"
                If Form6.ing = 1 Then colore = "Light blue"
            Case 79
                ral = "5013"
                R = 29
                G = 48
                B = 83
                colore = "Blu cobalto"
                If Form6.ing = 1 Then colore = "Cobalt blue"
            Case 80
                ral = "5014"
                R = 99
                G = 120
                B = 147
                colore = "Blu colomba"
                If Form6.ing = 1 Then colore = "Pigeon blue"
            Case 81
                ral = "5015"
                R = 0
                G = 115
                B = 175
                colore = "Blu cielo"
                If Form6.ing = 1 Then colore = "Sky blue"
            Case 82
                ral = "5017"
                R = 0
                G = 81
                B = 140
                colore = "Blu traffico"
                If Form6.ing = 1 Then colore = "Traffic blue"
            ' R 0 pads to "00", and 137 and 140 become 89 and 8C, giving "#00898C".
            Case 83
                ral = "5018"
                R = 0
                G = 137
                B = 140
                colore = "Blu turchese"
                If Form6.ing = 1 Then colore = "Turquoise blue"
            Case 84
                ral = "5019"
                R = 0
                G = 86
                B = 130
                colore = "Blu capri"
                If Form6.ing = 1 Then colore = "Capri blue"
            Case 85
                ral = "5020"
                R = 0
                G = 62
                B = 72
                colore = "Blu oceano"
                If Form6.ing = 1 Then colore = "Ocean blue"
            Case 86
                ral = "5021"
                R = 0
                G = 116
                B = 120
                colore = "Blu acqua"
                If Form6.ing = 1 Then colore = "Water blue"
            Case 87
                ral = "5022"
                R = 34
                G = 40
                B = 86
                colore = "Blu notte"
                If Form6.ing = 1 Then colore = "Night blue"
            Case 88
                ral = "5023"
                R = 69
                G = 101
                B = 139
                colore = "Blu universo"
                If Form6.ing = 1 Then colore = "Universe blue"
            Case 89
                ral = "5024"
                R = 96
                G = 144
                B = 170
                colore = "Blu pastello"
                If Form6.ing = 1 Then colore = "Pastel blue"
            ' The 6000 group spans positions 90 to 121, 32 entries.
            Case 90
                ral = "6000"
                R = 51
                G = 115
                B = 95
                colore = "Verde patina"
                If Form6.ing = 1 Then colore = "Patina green"
            Case 91
                ral = "6001"
                R = 41
                G = 105
                B = 52
                colore = "Verde smeraldo"
                If Form6.ing = 1 Then colore = "Emerald green"
            Case 92
                ral = "6002"
                R = 42
                G = 95
                B = 43
                colore = "Verde foglia"
                If Form6.ing = 1 Then colore = "Leaf green"
            Case 93
                ral = "6003"
                R = 78
                G = 83
                B = 58
                colore = "Verde oliva"
                If Form6.ing = 1 Then colore = "Olive green"
            ' R is 15 here, the largest value that still needs padding. Hex gives "F", stored as
            ' "0F", and the code is "#0F4343".
            Case 94
                ral = "6004"
                R = 15
                ' R 12 becomes "0C", G 64 becomes "40" and B 48 becomes "30", so the code is
                ' "#0C4030".
                G = 67
                B = 67
                colore = "Verde blu"
                If Form6.ing = 1 Then colore = "Blue green"
            Case 95
                ral = "6005"
                R = 12
                G = 64
                B = 48
                colore = "Verde muschio"
                If Form6.ing = 1 Then colore = "Moss green"
            Case 96
                ral = "6006"
                R = 59
                G = 59
                B = 49
                colore = "Verde oliva grigio"
                If Form6.ing = 1 Then colore = "Grey olive"
            Case 97
                ral = "6007"
                R = 46
                G = 55
                B = 37
                colore = "Verde bottiglia"
                If Form6.ing = 1 Then colore = "Bottle green"
            Case 98
                ral = "6008"
                R = 49
                G = 47
                B = 32
                colore = "Verde bruno"
                If Form6.ing = 1 Then colore = "Brown green"
            Case 99
                ral = "6009"
                R = 36
                G = 52
                B = 39
                colore = "Verde abete"
                If Form6.ing = 1 Then colore = "Fir green"
            Case 100
                ral = "6010"
                R = 65
                G = 110
                B = 50
                colore = "Verde erba"
                If Form6.ing = 1 Then colore = "Grass green"
            Case 101
                ral = "6011"
                R = 104
                G = 127
                B = 88
                colore = "Verde reseda"
                If Form6.ing = 1 Then colore = "Reseda green"
            Case 102
                ral = "6012"
                R = 44
                G = 60
                B = 55
                colore = "Verde scuro"
                If Form6.ing = 1 Then colore = "Black green"
            Case 103
                ral = "6013"
                R = 118
                G = 117
                B = 87
                colore = "Verde canna"
                If Form6.ing = 1 Then colore = "Reed green"
            Case 104
                ral = "6014"
                R = 68
                G = 64
                B = 47
                colore = "Verde oliva giallo"
                If Form6.ing = 1 Then colore = "Yellow olive"
            Case 105
                ral = "6015"
                R = 56
                G = 59
                B = 50
                colore = "Verde oliva scuro"
                If Form6.ing = 1 Then colore = "Olive dark"
            Case 106
                ral = "6016"
                R = 0
                G = 103
                B = 77
                colore = "Verde turchese"
                If Form6.ing = 1 Then colore = "Turquoise green"
            Case 107
                ral = "6017"
                R = 78
                G = 133
                B = 65
                colore = "Verde maggio"
                If Form6.ing = 1 Then colore = "May green"
            Case 108
                ral = "6018"
                R = 77
                G = 156
                B = 53
                colore = "Verde giallo"
                If Form6.ing = 1 Then colore = "Yellow green"
            ' 175, 207 and 170 give AF, CF and AA, so the HTML box shows "#AFCFAA".
            Case 109
                ral = "6019"
                R = 175
                G = 207
                B = 170
                colore = "Verde pastello"
                If Form6.ing = 1 Then colore = "Pastel green"
            Case 110
                ral = "6020"
                R = 58
                G = 71
                B = 50
                colore = "Verde cromo"
                If Form6.ing = 1 Then colore = "Chrome green"
            Case 111
                ral = "6021"
                R = 130
                G = 156
                B = 120
                colore = "Verde pallido"
                If Form6.ing = 1 Then colore = "Pale green"
            Case 112
                ral = "6022"
                R = 57
                G = 53
                B = 38
                colore = "Verde oliva bruno"
                If Form6.ing = 1 Then colore = "Brown olive "
            Case 113
                ral = "6024"
                R = 0
                G = 129
                B = 82
                colore = "Verde traffico"
                If Form6.ing = 1 Then colore = "Traffic green"
            Case 114
                ral = "6025"
                R = 88
                G = 113
                B = 59
                colore = "Verde felce"
                If Form6.ing = 1 Then colore = "Fern green"
            Case 115
                ral = "6026"
                R = 0
                G = 89
                B = 76
                colore = "Verde opale"
                If Form6.ing = 1 Then colore = "Opal green"
            Case 116
                ral = "6027"
                R = 116
                G = 184
                B = 181
                colore = "Verde chiaro"
                If Form6.ing = 1 Then colore = "Turkish green"
            Case 117
                ral = "6028"
                R = 48
                G = 84
                B = 67
                colore = "Verde pino"
                If Form6.ing = 1 Then colore = "Pine green"
            Case 118
                ral = "6029"
                R = 0
                G = 110
                B = 59
                colore = "Verde menta"
                If Form6.ing = 1 Then colore = "Mint green"
            Case 119
                ral = "6032"
                R = 0
                G = 126
                B = 78
                colore = "Verde segnale"
                If Form6.ing = 1 Then colore = "Signal green"
            Case 120
                ral = "6033"
                R = 62
                G = 133
                B = 125
                colore = "Verde menta turchese"
                If Form6.ing = 1 Then colore = "Mint turquoise"
            Case 121
                ral = "6034"
                R = 114
                G = 170
                B = 168
                colore = "Verde turchese pastello"
                If Form6.ing = 1 Then colore = "Pastel turquoise"
            ' The 7000 group spans positions 122 to 158. At 37 entries it is the largest group.
            ' The nine groups add up to the 189 Cases.
            Case 122
                ral = "7000"
                R = 118
                G = 132
                B = 138
                colore = "Grigio vaio"
                If Form6.ing = 1 Then colore = "Squirrel grey"
            Case 123
                ral = "7001"
                R = 141
                G = 149
                B = 155
                colore = "Grigio argento"
                If Form6.ing = 1 Then colore = "Silver grey"
            Case 124
                ral = "7002"
                R = 130
                G = 123
                B = 99
                colore = "Grigio oliva"
                If Form6.ing = 1 Then colore = "Olive grey"
            Case 125
                ral = "7003"
                R = 118
                G = 116
                B = 101
                colore = "Grigio muschio"
                If Form6.ing = 1 Then colore = "Moss grey"
            ' All three channels are above 15, so no padding applies. 151 becomes 97 and 153
            ' becomes 99, giving "#979799".
            Case 126
                ral = "7004"
                R = 151
                G = 151
                B = 153
                colore = "Grigio segnale"
                If Form6.ing = 1 Then colore = "Smouse grey"
            Case 127
                ral = "7005"
                R = 107
                G = 111
                B = 108
                colore = "Grigio topo"
                If Form6.ing = 1 Then colore = "Mouse grey"
            Case 128
                ral = "7006"
                R = 117
                G = 104
                B = 90
                colore = "Grigio beige"
                If Form6.ing = 1 Then colore = "Beige grey"
            Case 129
                ral = "7008"
                R = 118
                G = 98
                B = 63
                colore = "Grigio kaki"
                If Form6.ing = 1 Then colore = "Kaki grey"
            Case 130
                ral = "7009"
                R = 88
                G = 92
                B = 81
                colore = "Grigio verde"
                If Form6.ing = 1 Then colore = "Green grey"
            Case 131
                ral = "7010"
                R = 87
                G = 90
                B = 85
                colore = "Grigio tenda"
                If Form6.ing = 1 Then colore = "Tarpaulin grey"
            Case 132
                ral = "7011"
                R = 81
                G = 88
                B = 91
                colore = "Grigio ferro"
                If Form6.ing = 1 Then colore = "Iron grey"
            Case 133
                ral = "7012"
                R = 87
                G = 93
                B = 94
                colore = "Grigio basalto"
                If Form6.ing = 1 Then colore = "Basalt grey"
            Case 134
                ral = "7013"
                R = 85
                G = 80
                B = 66
                colore = "Grigio marrone"
                If Form6.ing = 1 Then colore = "Brown grey"
            Case 135
                ral = "7015"
                R = 78
                G = 81
                B = 87
                colore = "Grigio ardesia"
                If Form6.ing = 1 Then colore = "Slate grey"
            Case 136
                ral = "7016"
                R = 54
                G = 61
                B = 65
                colore = "Grigio antracite"
                If Form6.ing = 1 Then colore = "Anthacrite grey"
            Case 137
                ral = "7021"
                R = 47
                G = 51
                B = 53
                colore = "Grigio scuro"
                If Form6.ing = 1 Then colore = "Black grey"
            Case 138
                ral = "7022"
                R = 71
                G = 69
                B = 64
                colore = "Grigio umbro"
                If Form6.ing = 1 Then colore = "Umber rey"
            Case 139
                ral = "7023"
                R = 124
                G = 126
                B = 115
                colore = "Grigio calcestruzzo"
                If Form6.ing = 1 Then colore = "Concrete grey"
            Case 140
                ral = "7024"
                R = 68
                G = 73
                B = 79
                colore = "Grigio grafite"
                If Form6.ing = 1 Then colore = "Graphite grey"
            Case 141
                ral = "7026"
                R = 52
                G = 63
                B = 65
                colore = "Grigio granito"
                If Form6.ing = 1 Then colore = "Granite grey"
            Case 142
                ral = "7030"
                R = 141
                G = 138
                B = 129
                colore = "Grigio pietra"
                If Form6.ing = 1 Then colore = "Stone grey"
            Case 143
                ral = "7031"
                R = 90
                G = 102
                B = 107
                colore = "Grigio blu"
                If Form6.ing = 1 Then colore = "Blue grey"
            Case 144
                ral = "7032"
                R = 179
                G = 175
                B = 156
                colore = "Grigio siliceo"
                If Form6.ing = 1 Then colore = "Pebble grey"
            Case 145
                ral = "7033"
                R = 121
                G = 127
                B = 114
                colore = "Grigio cemento"
                If Form6.ing = 1 Then colore = "Cement grey"
            Case 146
                ral = "7034"
                R = 144
                G = 135
                B = 109
                colore = "Grigio giallo"
                If Form6.ing = 1 Then colore = "Yellow grey"
            Case 147
                ral = "7035"
                R = 193
                G = 197
                B = 192
                colore = "Grigio luce"
                If Form6.ing = 1 Then colore = "Light grey"
            Case 148
                ral = "7036"
                R = 146
                G = 142
                B = 140
                colore = "Grigio platino"
                If Form6.ing = 1 Then colore = "Platinum grey"
            Case 149
                ral = "7037"
                R = 122
                G = 124
                B = 122
                colore = "Grigio polvere"
                If Form6.ing = 1 Then colore = "Dust grey"
            Case 150
                ral = "7038"
                R = 172
                G = 174
                B = 166
                colore = "Grigio agata"
                If Form6.ing = 1 Then colore = "Agate grey"
            Case 151
                ral = "7039"
                R = 108
                G = 105
                B = 97
                colore = "Grigio quarzo"
                If Form6.ing = 1 Then colore = "Quarz grey"
            Case 152
                ral = "7040"
                R = 150
                G = 157
                B = 161
                colore = "Grigio finestra"
                If Form6.ing = 1 Then colore = "Window grey"
            Case 153
                ral = "7042"
                R = 141
                G = 145
                B = 145
                colore = "Grigio traffico A"
                If Form6.ing = 1 Then colore = "Traffic grey A"
            Case 154
                ral = "7043"
                R = 77
                G = 81
                B = 80
                colore = "Grigio traffico B"
                If Form6.ing = 1 Then colore = "Traffic grey B"
            Case 155
                ral = "7044"
                R = 182
                G = 178
                B = 166
                colore = "Grigio seta"
                If Form6.ing = 1 Then colore = "Silk grey"
            Case 156
                ral = "7045"
                R = 140
                G = 145
                B = 148
                colore = "Grigio telefono 1"
                If Form6.ing = 1 Then colore = "Tele grey 1"
            Case 157
                ral = "7046"
                R = 124
                G = 131
                B = 135
                colore = "Grigio telefono 2"
                If Form6.ing = 1 Then colore = "Tele grey 2"
            Case 158
                ral = "7047"
                R = 198
                G = 198
                B = 197
                colore = "Grigio telefono 4"
                If Form6.ing = 1 Then colore = "telegrey 4"
            ' The 8000 group spans positions 159 to 177, 19 entries.
            Case 159
                ral = "8000"
                R = 134
                G = 105
                B = 60
                colore = "Marrone verde"
                If Form6.ing = 1 Then colore = "Green brown"
            Case 160
                ral = "8001"
                R = 156
                G = 100
                B = 41
                colore = "Marrone ocra"
                If Form6.ing = 1 Then colore = "Ocher brown"
            Case 161
                ral = "8002"
                R = 117
                G = 72
                B = 54
                colore = "Marrone segnale"
                If Form6.ing = 1 Then colore = "Signal brown"
            Case 162
                ral = "8003"
                R = 126
                G = 78
                B = 40
                colore = "Marrone terracotta"
                If Form6.ing = 1 Then colore = "Clay brown"
            Case 163
                ral = "8004"
                R = 140
                G = 72
                B = 50
                colore = "Marrone rame"
                If Form6.ing = 1 Then colore = "Copper brown"
            Case 164
                ral = "8007"
                R = 104
                G = 65
                B = 37
                colore = "Marrone capriolo"
                If Form6.ing = 1 Then colore = "Fawn brown"
            Case 165
                ral = "8008"
                R = 115
                G = 78
                B = 41
                colore = "Marrone oliva"
                If Form6.ing = 1 Then colore = "Olive brown"
            Case 166
                ral = "8011"
                R = 89
                G = 56
                B = 39
                colore = "Marrone noce"
                If Form6.ing = 1 Then colore = "Nut brown"
            Case 167
                ral = "8012"
                R = 99
                G = 51
                B = 45
                colore = "Marrone rosso"
                If Form6.ing = 1 Then colore = "Red brown"
            Case 168
                ral = "8014"
                R = 72
                G = 54
                B = 38
                colore = "Marrone seppia"
                If Form6.ing = 1 Then colore = "Sepia brown"
            Case 169
                ral = "8015"
                R = 91
                G = 48
                B = 43
                colore = "Marrone castagna"
                If Form6.ing = 1 Then colore = "Chestnut brown"
            Case 170
                ral = "8016"
                R = 77
                G = 48
                B = 38
                colore = "Marrone mogano"
                If Form6.ing = 1 Then colore = "Mahogany brown"
            Case 171
                ral = "8017"
                R = 64
                G = 43
                B = 37
                colore = "Marrone cioccolato"
                If Form6.ing = 1 Then colore = "Chocolate brown"
            Case 172
                ral = "8019"
                R = 59
                G = 51
                B = 50
                colore = "Marrone grigio"
                If Form6.ing = 1 Then colore = "Grey brown"
            ' R 32, G 26 and B 24 give 20, 1A and 18, so the code is "#201A18".
            Case 173
                ral = "8022"
                R = 32
                G = 26
                B = 24
                colore = "Marrone scuro"
                If Form6.ing = 1 Then colore = "Dark brown"
            Case 174
                ral = "8023"
                R = 164
                G = 89
                B = 45
                colore = "Marrone arancio"
                If Form6.ing = 1 Then colore = "Orange brown"
            Case 175
                ral = "8024"
                R = 122
                G = 84
                B = 59
                colore = "Marrone beige"
                If Form6.ing = 1 Then colore = "Beige brown"
            Case 176
                ral = "8025"
                R = 115
                G = 86
                B = 68
                colore = "Marrone pallido"
                If Form6.ing = 1 Then colore = "Pale brown"
            Case 177
                ral = "8028"
                R = 79
                G = 59
                B = 45
                colore = "Marrone terra"
                If Form6.ing = 1 Then colore = "Earth brown"
            ' The 9000 group spans positions 178 to 189 and starts at 9001, since the table has no
            ' 9000 entry.
            Case 178
                ral = "9001"
                R = 237
                G = 227
                B = 211
                colore = "Bianco crema"
                If Form6.ing = 1 Then colore = "Cream"
            Case 179
                ral = "9002"
                R = 215
                G = 214
                B = 202
                colore = "Bianco grigio"
                If Form6.ing = 1 Then colore = "Grey white"
            Case 180
                ral = "9003"
                R = 237
                G = 237
                B = 231
                colore = "Bianco segnale"
                If Form6.ing = 1 Then colore = "Signal white"
            ' Although the colour is dark, each channel is above 15, so Hex already gives two
            ' digits. 38, 38 and 39 produce "#262627".
            Case 181
                ral = "9004"
                R = 38
                G = 38
                B = 39
                colore = "Nero segnale"
                If Form6.ing = 1 Then colore = "Signal black"
            ' R 18, G 19 and B 20 produce "#121314". This is the darkest entry in the group, but
            ' no channel falls below 16.
            Case 182
                ral = "9005"
                R = 18
                G = 19
                B = 20
                colore = "Nero intenso"
                If Form6.ing = 1 Then colore = "Jet black"
            Case 183
                ral = "9006"
                R = 166
                G = 171
                B = 181
                colore = "Bianco alluminio"
                If Form6.ing = 1 Then colore = "White aluminium"
            Case 184
                ral = "9007"
                R = 125
                G = 122
                B = 120
                colore = "Grigio alluminio"
                If Form6.ing = 1 Then colore = "Grey aluminium"
            ' 241, 238 and 226 give F1, EE and E2, so the HTML box shows "#F1EEE2".
            Case 185
                ral = "9010"
                R = 241
                G = 238
                B = 226
                colore = "Bianco puro"
                If Form6.ing = 1 Then colore = "Pure white"
            Case 186
                ral = "9011"
                R = 33
                G = 35
                B = 38
                colore = "Nero grafite"
                If Form6.ing = 1 Then colore = "Graphite black"
            Case 187
                ral = "9016"
                R = 237
                G = 238
                B = 232
                colore = "Bianco traffico"
                If Form6.ing = 1 Then colore = "Traffic white"
            Case 188
                ral = "9017"
                R = 29
                G = 28
                B = 29
                colore = "Nero traffico"
                If Form6.ing = 1 Then colore = "Traffic black"
            ' This is the last Case. Its code "9018" must stay the final combo item, because
            ' position 189 is also the highest value a user can reach on the scroll bar. The code
            ' here is "#C6CCC4".
            Case 189
                ral = "9018"
                R = 198
                G = 204
                B = 196
                colore = "Bianco papiro"
                If Form6.ing = 1 Then colore = "Papyrus white"

        End Select
        ' Hex gives uppercase digits with no leading zero. For 0 to 255 that is one or two
        ' characters, so exactly one of each pair of tests applies. For example, R = 4 gives "4",
        ' which is padded to "04". R = 0 gives "00".
        If Len(Hex(R)) = 1 Then
            ' A value below 16 gives a single digit that needs a leading zero. For example, R = 15
            ' gives "F", stored here as "0F".
            XRr = "0" & Hex(R)
        End If
        ' Values from 16 to 255 already give two digits and are stored unchanged. For example, 200
        ' gives "C8".
        If Len(Hex(R)) = 2 Then
            XRr = Hex(R)
        End If
        ' G is padded in the same way. In RAL 1000, G is 186, which is "BA", so this branch is
        ' skipped and the next one applies.
        If Len(Hex(G)) = 1 Then
            XGr = "0" & Hex(G)
        End If
        ' In RAL 5001, G is 70, which Hex gives as "46". It reaches the code through this branch.
        If Len(Hex(G)) = 2 Then
            XGr = Hex(G)
        End If
        ' B is 0 in the five entries from 1003 to 1007, and each of them takes this branch and
        ' becomes "00".
        If Len(Hex(B)) = 1 Then
            XBr = "0" & Hex(B)
        End If
        ' B = 128 gives "80" here, which completes "#C8BA80" for the first entry.
        If Len(Hex(B)) = 2 Then
            XBr = Hex(B)
        End If
        ' For RAL 5001 (R 4, G 70, B 98) this produces "#044662". For RAL 1000 (200, 186, 128) it
        ' produces "#C8BA80".
        TextBox4.Text = "#" & XRr & XGr & XBr
        ' If the selected index changes, this raises ComboBox2_SelectedIndexChanged, which sets
        ' nume from the new index and calls cerca again before this line returns. The nested call
        ' finds the same item already selected, so it raises nothing further. This only holds
        ' while the item at index nume - 1 is the same string as ral. A mismatch would make the
        ' combo and this method keep selecting different colours.
        ComboBox2.SelectedItem = ral
        ' Raises HScrollBar1_ValueChanged only when the value actually changes. When the change
        ' came from the scroll bar it is already equal, so nothing is raised.
        HScrollBar1.Value = nume
        ' Str puts a leading space before non-negative numbers, so the text is " 200" rather than
        ' "200". The boxes are centred, which hides the space.
        TextBox1.Text = Str(R)
        ' These boxes show the same numbers the hex code was built from, so the decimal and
        ' hexadecimal readouts agree for the colour shown.
        TextBox2.Text = Str(G)
        TextBox3.Text = Str(B)
        ' colore already holds the language chosen inside the matched Case. When nume matched
        ' nothing, the previous name is shown again.
        TextBox5.Text = colore
        ' FromArgb with three arguments gives a fully opaque colour. Each channel must be 0 to
        ' 255, which every entry above satisfies.
        PictureBox1.BackColor = Color.FromArgb(R, G, B)
    End Sub
    ''' <summary>
    ''' These are kept as fields, so they hold the last computed digits between calls. Every call to
    ''' cerca overwrites all three.
    ''' </summary>
    Public XRr As String
    ''' <summary>
    ''' XGr holds the green pair, the middle two characters after "#" in TextBox4.
    ''' </summary>
    Public XGr As String
    ''' <summary>
    ''' XBr holds the blue pair, the last two characters of the HTML code.
    ''' </summary>
    Public XBr As String


    ''' <summary>
    ''' Shows RAL 1000 at start-up. The values written here must match Case 1 of cerca.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' These three match Case 1. The selection change just below runs cerca, which writes the
        ' same numbers into them again.
        R = 200
        G = 186
        B = 128
        ' The combo starts with no selection, so this raises ComboBox2_SelectedIndexChanged. That
        ' sets nume to 1 and runs cerca in full. The lines that follow write the same values
        ' again.
        ComboBox2.SelectedItem = "1000"
        ' The scroll bar is already 1 from the designer, so this raises no ValueChanged.
        HScrollBar1.Value = 1
        ' These are written without Str, so at start-up they overwrite cerca's " 200" with "200".
        ' The leading space appears only after the first scroll or selection.
        TextBox1.Text = "200"
        TextBox2.Text = "186"
        TextBox3.Text = "128"
        ' C8, BA and 80 are 200, 186 and 128 in hexadecimal.
        TextBox4.Text = "#C8BA80"
        ' Like the lines above, this repeats what cerca already wrote for position 1. Changing
        ' Case 1 without changing these makes the start-up display differ from the table until the
        ' user moves.
        TextBox5.Text = "Beige verde"
        ' The English name replaces the Italian one only when ing is 1, the same rule cerca uses.
        If Form6.ing = 1 Then TextBox5.Text = "Green beige"
        ' This uses the fields set above, giving an opaque swatch of 200, 186, 128, the same
        ' colour cerca painted a moment earlier.
        PictureBox1.BackColor = Color.FromArgb(R, G, B)
        ' The test on it comes second, so if both flags are 1 the label ends up Italian. If
        ' neither is 1, the designer text "Colore" stays.
        If Form6.ing = 1 Then Label5.Text = "Color"
        If Form6.it = 1 Then Label5.Text = "Colore"
    End Sub

    ''' <summary>
    ''' Moves the controls to positions scaled from a fixed base layout. Portrait uses the
    ''' designer's 240 x 268. Landscape uses a separate layout on a 320 x 188 base. Only locations
    ''' change, never control sizes. The base is compared against Me.Width and Me.Height, which are
    ''' the outer size of the form, not ClientSize.
    ''' </summary>
    Private Sub Form1_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Resize
        ' The scale factors are whole numbers, so the layout jumps between whole multiples of the
        ' base positions instead of stretching smoothly with the form.
        Dim portraitY As Integer
        Dim landscapeX As Integer
        Dim landscapeY As Integer
        Dim portraitX As Integer
        Dim w As Integer
        Dim h As Integer
        ' Both sizes are read once, so every control placed in one pass uses the same pair of
        ' factors.
        w = Me.Width
        h = Me.Height
        ' "/" divides as floating point, and assigning to an Integer rounds half to even. A width
        ' of 240 gives 1. A width of 359 gives 1.4958, which rounds to 1. A width of 360 gives
        ' 1.5, which rounds to 2. A width of 600 gives 2.5, which also rounds to 2. Below half the
        ' base (for example, a width of 100 gives 0.4167, which rounds to 0) the factor is 0, and
        ' every control in that direction is placed at coordinate 0.
        portraitX = w / 240
        ' For a height of 536, twice the base, portraitY is 2 and TextBox5 moves to y = 366.
        portraitY = h / 268
        ' Both factor pairs are computed on every resize, but only the pair for the current screen
        ' orientation is used below.
        landscapeX = w / 320
        ' For a height of 188, landscapeY is 1 and the bottom images sit at y = 143. For 376 they
        ' move to 286.
        landscapeY = h / 188
        ' The orientation comes from the primary screen's bounds, not from the form's own shape. A
        ' form resized on a landscape screen always gets the landscape layout.
        If Screen.PrimaryScreen.Bounds.Height > Screen.PrimaryScreen.Bounds.Width Then
            ' Each point is the base position times the factor. With factor 1 these are the
            ' designer positions, and with factor 2 PictureBox3 lands at 420, 460.
            TextBox6.Location = New Point(1 * portraitX, 1 * portraitY)
            PictureBox1.Location = New Point(4 * portraitX, 4 * portraitY)
            ' Label2, ComboBox2 and HScrollBar1 share x = 137 and form a right-hand column stacked
            ' at y 85, 104 and 127.
            Label2.Location = New Point(137 * portraitX, 85 * portraitY)
            ComboBox2.Location = New Point(137 * portraitX, 104 * portraitY)
            HScrollBar1.Location = New Point(137 * portraitX, 127 * portraitY)
            ' Label3 heads the three RGB boxes, which sit 35 apart in x, at 4, 39 and 74.
            Label3.Location = New Point(4 * portraitX, 85 * portraitY)
            TextBox1.Location = New Point(4 * portraitX, 102 * portraitY)
            TextBox2.Location = New Point(39 * portraitX, 102 * portraitY)
            TextBox3.Location = New Point(74 * portraitX, 102 * portraitY)
            ' Label4 at y 127 heads TextBox4 at 144, and Label5 at 166 heads TextBox5 at 183,
            ' forming two label-over-box pairs.
            Label4.Location = New Point(4 * portraitX, 127 * portraitY)
            Label5.Location = New Point(3 * portraitX, 166 * portraitY)
            TextBox4.Location = New Point(3 * portraitX, 144 * portraitY)
            TextBox5.Location = New Point(4 * portraitX, 183 * portraitY)
            ' The close image and the help image share the bottom row at y 230, at the left and
            ' right edges of the 240 base.
            PictureBox2.Location = New Point(4 * portraitX, 230 * portraitY)
            PictureBox3.Location = New Point(210 * portraitX, 230 * portraitY)
        Else
            ' Landscape layout. The RGB boxes move to the right, and the HTML code sits on the
            ' left under its label. The right edge is TextBox3 at 287 plus its 29 width, which is
            ' 316 and fits the 320 base.
            TextBox6.Location = New Point(41 * landscapeX, 1 * landscapeY)
            PictureBox1.Location = New Point(44 * landscapeX, 4 * landscapeY)
            ' The combo column moves left to x = 109 and keeps the portrait y values of 85, 104
            ' and 127.
            Label2.Location = New Point(109 * landscapeX, 85 * landscapeY)
            ComboBox2.Location = New Point(109 * landscapeX, 104 * landscapeY)
            HScrollBar1.Location = New Point(109 * landscapeX, 127 * landscapeY)
            ' Label3 at 217 heads the RGB boxes, which step by 33 or 34 here, at 220, 253 and 287.
            Label3.Location = New Point(217 * landscapeX, 85 * landscapeY)
            TextBox1.Location = New Point(220 * landscapeX, 106 * landscapeY)
            TextBox2.Location = New Point(253 * landscapeX, 106 * landscapeY)
            TextBox3.Location = New Point(287 * landscapeX, 106 * landscapeY)
            ' Label5 and TextBox5 line up with PictureBox1 at x = 44, below the swatch.
            Label5.Location = New Point(44 * landscapeX, 146 * landscapeY)
            TextBox5.Location = New Point(44 * landscapeX, 163 * landscapeY)
            ' Label4 and TextBox4 take the left edge at y 89 and 106, level with the RGB boxes.
            Label4.Location = New Point(4 * landscapeX, 89 * landscapeY)
            TextBox4.Location = New Point(3 * landscapeX, 106 * landscapeY)
            ' The close and help images sit at y 143 on opposite sides of the 320 base, at x 4 and
            ' 290.
            PictureBox2.Location = New Point(4 * landscapeX, 143 * landscapeY)
            PictureBox3.Location = New Point(290 * landscapeX, 143 * landscapeY)
        End If
    End Sub


    ''' <summary>
    ''' Dragging or clicking the scroll bar selects the colour at that position. With Maximum 198
    ''' and the default LargeChange of 10, the user can reach at most 198 - 10 + 1 = 189, which is
    ''' the last Case.
    ''' </summary>
    Private Sub HScrollBar1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HScrollBar1.ValueChanged
        ' nume must be set before the call, because cerca reads only this field and never the
        ' control.
        nume = HScrollBar1.Value
        ' When cerca moves the combo to the new item, the combo's handler runs cerca once more
        ' with the same position. That nested pass finds both controls already set, so it stops
        ' there.
        cerca()
    End Sub

    ''' <summary>
    ''' SelectedIndex is zero-based and nume is one-based, so index 0 ("1000") becomes nume 1. An
    ''' index of -1 would give nume 0, which has no Case and is below the scroll bar's Minimum of 1.
    ''' </summary>
    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged
        ' When the change comes from cerca setting SelectedItem, this index matches the same code,
        ' so nume is recomputed to the value it already had.
        nume = ComboBox2.SelectedIndex + 1
        ' For a user pick, cerca runs here and then once more from HScrollBar1_ValueChanged when
        ' it moves the scroll bar. The second pass finds both controls in step and ends.
        cerca()
    End Sub

    ''' <summary>
    ''' The form has no control box, so this image is the way to close it.
    ''' </summary>
    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        ' Close raises the form's FormClosing and FormClosed events before the form goes away.
        Me.Close()
    End Sub

    ''' <summary>
    ''' Shows help in the chosen language. Each flag is tested separately, so two boxes appear if
    ''' both are 1 and none appears if neither is.
    ''' </summary>
    Private Sub PictureBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox3.Click
        ' Italian help depends on it = 1 and English help below depends on ing = 1. The two are
        ' separate tests, not an If/Else.
        If Form6.it = 1 Then
            ' The caption "RAL" is the same in both languages, and only the body text differs.
            MessageBox.Show("In questa sessione è possibile visualizzare i colori RAL. Utilizzare il menù a tendina per scegliere il colore oppure visualizzarlo facendo scorrere il cursore. Oltre al colore  vengono visualizzati i valori RGB e #HTML.", "RAL")
        End If
        ' MessageBox.Show is modal, so with both flags set the English box appears only after the
        ' Italian one is dismissed.
        If Form6.ing = 1 Then
            MessageBox.Show("In this session, you can view the colour RAL. Please use the drop-down menu in order to select the colour or display it by scrolling down the list with the cursor. Together with the colours, also the RGB and #HTML values will be displayed.", "RAL")
        End If

    End Sub

End Class
