Module modKurzyDow
    ''' <summary>
    ''' Two named values, 0 and 1, backed by Integer. Nothing in this module reads or writes them,
    ''' so any meaning they carry comes from the code that passes them.
    ''' </summary>
    Public Enum enCteniZpracODDScin As Integer
        enCteniZpracODDSvypKoef = 0
        enCteniZpracODDSexpOddsCompMdb = 1
    End Enum

    ''' <summary>
    ''' The array is declared with an upper bound of 262, so it holds 263 elements, indices 0 to
    ''' 262. The largest index stored in ar918 is 262, so every table entry lands inside this array.
    ''' Elements hold 0.0 until something assigns them.
    ''' </summary>
    Public arTaKur(262) As Single
    ''' <summary>
    ''' This array has the same bounds as arTaKur, so one index read from ar918 addresses the
    ''' matching element in both arrays. Keep the two sizes equal if either one changes.
    ''' </summary>
    Public arTKmax(262) As Single

    ''' <summary>
    ''' These five flags start False, the Boolean default, and nothing in this module assigns them.
    ''' They stay False until other code sets them.
    ''' </summary>
    Public boKurzyS_CorScor As Boolean
    Public boKurzy1_KonVysl As Boolean
    Public boKurzyD_DouChan As Boolean
    Public boKurzy2_Asihan2 As Boolean
    Public boKurzy3_KonHan3 As Boolean

    ''' <summary>
    ''' This must equal the last value of enIdentZaznTyp (enIdentZaznEgoa = 14). It sets the first
    ''' dimension of ar918 and the end of the loop in SubInitArInd09_18. A new record type therefore
    ''' needs this raised too, or its row would fall outside the array.
    ''' </summary>
    Public Const byIdentZaznMax As Integer = 14
    ''' <summary>
    ''' Members after the first take consecutive values, so the fifteen types run from 0 to 14. That
    ''' lets each value serve directly as the row index of ar918.
    ''' </summary>
    Public Enum enIdentZaznTyp As Integer
        enIdentZazn0sco = 0
        enIdentZazn1sco
        enIdentZazn2kon
        enIdentZazn3han
        enIdentZazn4han
        enIdentZazn5han
        enIdentZazn6han
        enIdentZazn7asi
        enIdentZazn8asi
        enIdentZazn9Asi
        enIdentZaznAgoa
        enIdentZaznBgoa
        enIdentZaznCgoa
        enIdentZaznDgoa
        enIdentZaznEgoa
    End Enum
    ''' <summary>
    ''' Rows run 0 to 14, one per enIdentZaznTyp value, and columns run 0 to 18. Column 0 is never
    ''' written and stays 0, the Short default. Columns 1 to 18 hold indices into arTaKur and
    ''' arTKmax. For example, ar918(enIdentZaznTyp.enIdentZazn6han, 13) is 172, which selects
    ''' arTaKur(172) and arTKmax(172). A 0 entry points at element 0, which no other entry uses.
    ''' Together the entries cover every index from 3 to 262, while 1 and 2 never appear.
    ''' </summary>
    Public ar918(byIdentZaznMax, 18) As Short

    ''' <summary>
    ''' Fills ar918 entirely from constants and reads no other state, so calling it again rewrites
    ''' the same values. It must run before any lookup through ar918; until then, every lookup
    ''' returns 0.
    ''' </summary>
    Public Sub SubInitArInd09_18()
        ' The variable is typed as the enum so each Case can compare against a named member. The
        ' loop still steps it through the integer values 0 to byIdentZaznMax.
        Dim iIdentZaznTyp As enIdentZaznTyp
        ' The loop runs 0 to 14 inclusive, which visits every enum member exactly once.
        For iIdentZaznTyp = 0 To byIdentZaznMax
            ' There is no Case Else, so a loop value with no matching Case leaves its whole row at
            ' zero. Adding a record type therefore also needs its own Case here.
            Select Case iIdentZaznTyp
                ' Row 0 maps columns 1 to 14 to the indices 3 to 16, in order. Columns 15 to 18
                ' hold 17, 18, 17, 18. That makes 17 and 18 the only indices that appear twice
                ' anywhere in the table.
                Case enIdentZaznTyp.enIdentZazn0sco
                    '------------------------------------
                    ar918(iIdentZaznTyp, 1) = 3
                    ar918(iIdentZaznTyp, 2) = 4
                    ar918(iIdentZaznTyp, 3) = 5
                    ar918(iIdentZaznTyp, 4) = 6
                    ar918(iIdentZaznTyp, 5) = 7
                    ar918(iIdentZaznTyp, 6) = 8
                    '------------------------------------
                    ar918(iIdentZaznTyp, 7) = 9
                    ar918(iIdentZaznTyp, 8) = 10
                    ar918(iIdentZaznTyp, 9) = 11
                    ar918(iIdentZaznTyp, 10) = 12
                    ar918(iIdentZaznTyp, 11) = 13
                    ar918(iIdentZaznTyp, 12) = 14
                    '------------------------------------
                    ar918(iIdentZaznTyp, 13) = 15
                    ar918(iIdentZaznTyp, 14) = 16
                    '------------------------------------
                    ar918(iIdentZaznTyp, 15) = 17
                    ar918(iIdentZaznTyp, 16) = 18
                    ar918(iIdentZaznTyp, 17) = 17
                    ar918(iIdentZaznTyp, 18) = 18
                ' Row 1 continues straight on from row 0: columns 1 to 17 hold 19 to 35, and
                ' column 18 holds 0. So this type has 17 mapped slots.
                Case enIdentZaznTyp.enIdentZazn1sco
                    '------------------------------------
                    ar918(iIdentZaznTyp, 1) = 19
                    ar918(iIdentZaznTyp, 2) = 20
                    ar918(iIdentZaznTyp, 3) = 21
                    ar918(iIdentZaznTyp, 4) = 22
                    ar918(iIdentZaznTyp, 5) = 23
                    ar918(iIdentZaznTyp, 6) = 24
                    '------------------------------------
                    ar918(iIdentZaznTyp, 7) = 25
                    ar918(iIdentZaznTyp, 8) = 26
                    ar918(iIdentZaznTyp, 9) = 27
                    ar918(iIdentZaznTyp, 10) = 28
                    ar918(iIdentZaznTyp, 11) = 29
                    ar918(iIdentZaznTyp, 12) = 30
                    '------------------------------------
                    ar918(iIdentZaznTyp, 13) = 31
                    ar918(iIdentZaznTyp, 14) = 32
                    '------------------------------------
                    ar918(iIdentZaznTyp, 15) = 33
                    ar918(iIdentZaznTyp, 16) = 34
                    ar918(iIdentZaznTyp, 17) = 35
                    ar918(iIdentZaznTyp, 18) = 0
                ' Row 2 maps 38 to 43 first, then 36 and 37 in columns 7 and 8, with 0 in column
                ' 9. Columns 10 to 18 take 44, 46, 49, 50, 52, 55, 56, 58 and 61, which are
                ' offsets 0, 2, 5, 6, 8, 11, 12, 14 and 17 from 44. Columns 10 to 18 of row 4 take
                ' the remaining nine indices of the block 44 to 61. The two rows split that block
                ' with no overlap.
                Case enIdentZaznTyp.enIdentZazn2kon
                    '------------------------------------
                    ar918(iIdentZaznTyp, 1) = 38
                    ar918(iIdentZaznTyp, 2) = 39
                    ar918(iIdentZaznTyp, 3) = 40
                    ar918(iIdentZaznTyp, 4) = 41
                    ar918(iIdentZaznTyp, 5) = 42
                    ar918(iIdentZaznTyp, 6) = 43
                    '------------------------------------
                    ar918(iIdentZaznTyp, 7) = 36
                    ar918(iIdentZaznTyp, 8) = 37
                    ar918(iIdentZaznTyp, 9) = 0
                    ar918(iIdentZaznTyp, 10) = 44
                    ar918(iIdentZaznTyp, 11) = 46
                    ar918(iIdentZaznTyp, 12) = 49
                    '------------------------------------
                    ar918(iIdentZaznTyp, 13) = 50
                    ar918(iIdentZaznTyp, 14) = 52
                    '------------------------------------
                    ar918(iIdentZaznTyp, 15) = 55
                    ar918(iIdentZaznTyp, 16) = 56
                    ar918(iIdentZaznTyp, 17) = 58
                    ar918(iIdentZaznTyp, 18) = 61
                ' Row 3 applies the same offset pattern (0, 2, 5, 6, 8, 11, 12, 14, 17) to two
                ' blocks of 18. The first block, 62 to 79, gives 62, 64, 67 and so on; the second,
                ' 80 to 97, gives 80, 82, 85 and so on. Row 5 holds exactly the indices this
                ' pattern skips, so each index from 62 to 97 belongs to one of the two rows.
                Case enIdentZaznTyp.enIdentZazn3han
                    '------------------------------------
                    ar918(iIdentZaznTyp, 1) = 62
                    ar918(iIdentZaznTyp, 2) = 64
                    ar918(iIdentZaznTyp, 3) = 67
                    ar918(iIdentZaznTyp, 4) = 68
                    ar918(iIdentZaznTyp, 5) = 70
                    ar918(iIdentZaznTyp, 6) = 73
                    '------------------------------------
                    ar918(iIdentZaznTyp, 7) = 74
                    ar918(iIdentZaznTyp, 8) = 76
                    ar918(iIdentZaznTyp, 9) = 79
                    ar918(iIdentZaznTyp, 10) = 80
                    ar918(iIdentZaznTyp, 11) = 82
                    ar918(iIdentZaznTyp, 12) = 85
                    '------------------------------------
                    ar918(iIdentZaznTyp, 13) = 86
                    ar918(iIdentZaznTyp, 14) = 88
                    '------------------------------------
                    ar918(iIdentZaznTyp, 15) = 91
                    ar918(iIdentZaznTyp, 16) = 92
                    ar918(iIdentZaznTyp, 17) = 94
                    ar918(iIdentZaznTyp, 18) = 97
                ' Columns 1 to 9 apply the same offset pattern to the block starting at 98, giving
                ' 98, 100, 103 through 115, and row 6 takes the gaps. Columns 10 to 18 fill the
                ' gaps that row 2 left in 44 to 61, namely 45, 47, 48, 51, 53, 54, 57, 59 and 60.
                Case enIdentZaznTyp.enIdentZazn4han
                    '------------------------------------
                    ar918(iIdentZaznTyp, 1) = 98
                    ar918(iIdentZaznTyp, 2) = 100
                    ar918(iIdentZaznTyp, 3) = 103
                    ar918(iIdentZaznTyp, 4) = 104
                    ar918(iIdentZaznTyp, 5) = 106
                    ar918(iIdentZaznTyp, 6) = 109
                    '------------------------------------
                    ar918(iIdentZaznTyp, 7) = 110
                    ar918(iIdentZaznTyp, 8) = 112
                    ar918(iIdentZaznTyp, 9) = 115
                    ar918(iIdentZaznTyp, 10) = 45
                    ar918(iIdentZaznTyp, 11) = 47
                    ar918(iIdentZaznTyp, 12) = 48
                    '------------------------------------
                    ar918(iIdentZaznTyp, 13) = 51
                    ar918(iIdentZaznTyp, 14) = 53
                    '------------------------------------
                    ar918(iIdentZaznTyp, 15) = 54
                    ar918(iIdentZaznTyp, 16) = 57
                    ar918(iIdentZaznTyp, 17) = 59
                    ar918(iIdentZaznTyp, 18) = 60
                ' Row 5 is the complement of row 3 within 62 to 97. For the first block, offsets
                ' 1, 3, 4, 7, 9, 10, 13, 15 and 16 from 62 give 63, 65, 66, 69, 71, 72, 75, 77 and
                ' 78. The second block uses the same offsets from 80, giving 81 through 96.
                Case enIdentZaznTyp.enIdentZazn5han
                    '------------------------------------
                    ar918(iIdentZaznTyp, 1) = 63
                    ar918(iIdentZaznTyp, 2) = 65
                    ar918(iIdentZaznTyp, 3) = 66
                    ar918(iIdentZaznTyp, 4) = 69
                    ar918(iIdentZaznTyp, 5) = 71
                    ar918(iIdentZaznTyp, 6) = 72
                    '------------------------------------
                    ar918(iIdentZaznTyp, 7) = 75
                    ar918(iIdentZaznTyp, 8) = 77
                    ar918(iIdentZaznTyp, 9) = 78
                    ar918(iIdentZaznTyp, 10) = 81
                    ar918(iIdentZaznTyp, 11) = 83
                    ar918(iIdentZaznTyp, 12) = 84
                    '------------------------------------
                    ar918(iIdentZaznTyp, 13) = 87
                    ar918(iIdentZaznTyp, 14) = 89
                    '------------------------------------
                    ar918(iIdentZaznTyp, 15) = 90
                    ar918(iIdentZaznTyp, 16) = 93
                    ar918(iIdentZaznTyp, 17) = 95
                    ar918(iIdentZaznTyp, 18) = 96
                ' Columns 1 to 9 take the indices in 98 to 115 that row 4 skips. The rest jumps
                ' elsewhere: 152 and 153 go in columns 10 and 11, column 12 holds 0, and 172 to
                ' 177 fill columns 13 to 18. Those indices sit in the gaps between the runs of
                ' rows 8, 9 and 10.
                Case enIdentZaznTyp.enIdentZazn6han
                    '------------------------------------
                    ar918(iIdentZaznTyp, 1) = 99
                    ar918(iIdentZaznTyp, 2) = 101
                    ar918(iIdentZaznTyp, 3) = 102
                    ar918(iIdentZaznTyp, 4) = 105
                    ar918(iIdentZaznTyp, 5) = 107
                    ar918(iIdentZaznTyp, 6) = 108
                    '------------------------------------
                    ar918(iIdentZaznTyp, 7) = 111
                    ar918(iIdentZaznTyp, 8) = 113
                    ar918(iIdentZaznTyp, 9) = 114
                    ar918(iIdentZaznTyp, 10) = 152
                    ar918(iIdentZaznTyp, 11) = 153
                    ar918(iIdentZaznTyp, 12) = 0
                    '------------------------------------
                    ar918(iIdentZaznTyp, 13) = 172
                    ar918(iIdentZaznTyp, 14) = 173
                    '------------------------------------
                    ar918(iIdentZaznTyp, 15) = 174
                    ar918(iIdentZaznTyp, 16) = 175
                    ar918(iIdentZaznTyp, 17) = 176
                    ar918(iIdentZaznTyp, 18) = 177
                ' Row 7 is a plain run: column c maps to 115 + c, so column 1 gives 116 and column
                ' 18 gives 133.
                Case enIdentZaznTyp.enIdentZazn7asi
                    '------------------------------------
                    ar918(iIdentZaznTyp, 1) = 116
                    ar918(iIdentZaznTyp, 2) = 117
                    ar918(iIdentZaznTyp, 3) = 118
                    ar918(iIdentZaznTyp, 4) = 119
                    ar918(iIdentZaznTyp, 5) = 120
                    ar918(iIdentZaznTyp, 6) = 121
                    '------------------------------------
                    ar918(iIdentZaznTyp, 7) = 122
                    ar918(iIdentZaznTyp, 8) = 123
                    ar918(iIdentZaznTyp, 9) = 124
                    ar918(iIdentZaznTyp, 10) = 125
                    ar918(iIdentZaznTyp, 11) = 126
                    ar918(iIdentZaznTyp, 12) = 127
                    '------------------------------------
                    ar918(iIdentZaznTyp, 13) = 128
                    ar918(iIdentZaznTyp, 14) = 129
                    '------------------------------------
                    ar918(iIdentZaznTyp, 15) = 130
                    ar918(iIdentZaznTyp, 16) = 131
                    ar918(iIdentZaznTyp, 17) = 132
                    ar918(iIdentZaznTyp, 18) = 133
                ' Row 8 picks up directly after row 7: column c maps to 133 + c, giving 134 to
                ' 151.
                Case enIdentZaznTyp.enIdentZazn8asi
                    '------------------------------------
                    ar918(iIdentZaznTyp, 1) = 134
                    ar918(iIdentZaznTyp, 2) = 135
                    ar918(iIdentZaznTyp, 3) = 136
                    ar918(iIdentZaznTyp, 4) = 137
                    ar918(iIdentZaznTyp, 5) = 138
                    ar918(iIdentZaznTyp, 6) = 139
                    '------------------------------------
                    ar918(iIdentZaznTyp, 7) = 140
                    ar918(iIdentZaznTyp, 8) = 141
                    ar918(iIdentZaznTyp, 9) = 142
                    ar918(iIdentZaznTyp, 10) = 143
                    ar918(iIdentZaznTyp, 11) = 144
                    ar918(iIdentZaznTyp, 12) = 145
                    '------------------------------------
                    ar918(iIdentZaznTyp, 13) = 146
                    ar918(iIdentZaznTyp, 14) = 147
                    '------------------------------------
                    ar918(iIdentZaznTyp, 15) = 148
                    ar918(iIdentZaznTyp, 16) = 149
                    ar918(iIdentZaznTyp, 17) = 150
                    ar918(iIdentZaznTyp, 18) = 151
                ' Row 9 starts at 154 and skips 152 and 153, which row 6 holds. Column c maps to
                ' 153 + c, ending at 171.
                Case enIdentZaznTyp.enIdentZazn9Asi
                    '------------------------------------
                    ar918(iIdentZaznTyp, 1) = 154
                    ar918(iIdentZaznTyp, 2) = 155
                    ar918(iIdentZaznTyp, 3) = 156
                    ar918(iIdentZaznTyp, 4) = 157
                    ar918(iIdentZaznTyp, 5) = 158
                    ar918(iIdentZaznTyp, 6) = 159
                    '------------------------------------
                    ar918(iIdentZaznTyp, 7) = 160
                    ar918(iIdentZaznTyp, 8) = 161
                    ar918(iIdentZaznTyp, 9) = 162
                    ar918(iIdentZaznTyp, 10) = 163
                    ar918(iIdentZaznTyp, 11) = 164
                    ar918(iIdentZaznTyp, 12) = 165
                    '------------------------------------
                    ar918(iIdentZaznTyp, 13) = 166
                    ar918(iIdentZaznTyp, 14) = 167
                    '------------------------------------
                    ar918(iIdentZaznTyp, 15) = 168
                    ar918(iIdentZaznTyp, 16) = 169
                    ar918(iIdentZaznTyp, 17) = 170
                    ar918(iIdentZaznTyp, 18) = 171
                ' Rows 10 to 13 are consecutive runs of 18. Row 10 maps column c to 177 + c, so
                ' column 1 is 178 and column 18 is 195. Each following row starts 18 higher.
                Case enIdentZaznTyp.enIdentZaznAgoa
                    '------------------------------------
                    ar918(iIdentZaznTyp, 1) = 178
                    ar918(iIdentZaznTyp, 2) = 179
                    ar918(iIdentZaznTyp, 3) = 180
                    ar918(iIdentZaznTyp, 4) = 181
                    ar918(iIdentZaznTyp, 5) = 182
                    ar918(iIdentZaznTyp, 6) = 183
                    '------------------------------------
                    ar918(iIdentZaznTyp, 7) = 184
                    ar918(iIdentZaznTyp, 8) = 185
                    ar918(iIdentZaznTyp, 9) = 186
                    ar918(iIdentZaznTyp, 10) = 187
                    ar918(iIdentZaznTyp, 11) = 188
                    ar918(iIdentZaznTyp, 12) = 189
                    '------------------------------------
                    ar918(iIdentZaznTyp, 13) = 190
                    ar918(iIdentZaznTyp, 14) = 191
                    '------------------------------------
                    ar918(iIdentZaznTyp, 15) = 192
                    ar918(iIdentZaznTyp, 16) = 193
                    ar918(iIdentZaznTyp, 17) = 194
                    ar918(iIdentZaznTyp, 18) = 195
                ' Row 11 maps column c to 195 + c, giving 196 to 213.
                Case enIdentZaznTyp.enIdentZaznBgoa
                    '------------------------------------
                    ar918(iIdentZaznTyp, 1) = 196
                    ar918(iIdentZaznTyp, 2) = 197
                    ar918(iIdentZaznTyp, 3) = 198
                    ar918(iIdentZaznTyp, 4) = 199
                    ar918(iIdentZaznTyp, 5) = 200
                    ar918(iIdentZaznTyp, 6) = 201
                    '------------------------------------
                    ar918(iIdentZaznTyp, 7) = 202
                    ar918(iIdentZaznTyp, 8) = 203
                    ar918(iIdentZaznTyp, 9) = 204
                    ar918(iIdentZaznTyp, 10) = 205
                    ar918(iIdentZaznTyp, 11) = 206
                    ar918(iIdentZaznTyp, 12) = 207
                    '------------------------------------
                    ar918(iIdentZaznTyp, 13) = 208
                    ar918(iIdentZaznTyp, 14) = 209
                    '------------------------------------
                    ar918(iIdentZaznTyp, 15) = 210
                    ar918(iIdentZaznTyp, 16) = 211
                    ar918(iIdentZaznTyp, 17) = 212
                    ar918(iIdentZaznTyp, 18) = 213
                ' Row 12 maps column c to 213 + c, giving 214 to 231.
                Case enIdentZaznTyp.enIdentZaznCgoa
                    '------------------------------------
                    ar918(iIdentZaznTyp, 1) = 214
                    ar918(iIdentZaznTyp, 2) = 215
                    ar918(iIdentZaznTyp, 3) = 216
                    ar918(iIdentZaznTyp, 4) = 217
                    ar918(iIdentZaznTyp, 5) = 218
                    ar918(iIdentZaznTyp, 6) = 219
                    '------------------------------------
                    ar918(iIdentZaznTyp, 7) = 220
                    ar918(iIdentZaznTyp, 8) = 221
                    ar918(iIdentZaznTyp, 9) = 222
                    ar918(iIdentZaznTyp, 10) = 223
                    ar918(iIdentZaznTyp, 11) = 224
                    ar918(iIdentZaznTyp, 12) = 225
                    '------------------------------------
                    ar918(iIdentZaznTyp, 13) = 226
                    ar918(iIdentZaznTyp, 14) = 227
                    '------------------------------------
                    ar918(iIdentZaznTyp, 15) = 228
                    ar918(iIdentZaznTyp, 16) = 229
                    ar918(iIdentZaznTyp, 17) = 230
                    ar918(iIdentZaznTyp, 18) = 231
                ' Row 13 maps column c to 231 + c, giving 232 to 249. The next unused index, 250,
                ' begins row 14.
                Case enIdentZaznTyp.enIdentZaznDgoa
                    '------------------------------------
                    ar918(iIdentZaznTyp, 1) = 232
                    ar918(iIdentZaznTyp, 2) = 233
                    ar918(iIdentZaznTyp, 3) = 234
                    ar918(iIdentZaznTyp, 4) = 235
                    ar918(iIdentZaznTyp, 5) = 236
                    ar918(iIdentZaznTyp, 6) = 237
                    '------------------------------------
                    ar918(iIdentZaznTyp, 7) = 238
                    ar918(iIdentZaznTyp, 8) = 239
                    ar918(iIdentZaznTyp, 9) = 240
                    ar918(iIdentZaznTyp, 10) = 241
                    ar918(iIdentZaznTyp, 11) = 242
                    ar918(iIdentZaznTyp, 12) = 243
                    '------------------------------------
                    ar918(iIdentZaznTyp, 13) = 244
                    ar918(iIdentZaznTyp, 14) = 245
                    '------------------------------------
                    ar918(iIdentZaznTyp, 15) = 246
                    ar918(iIdentZaznTyp, 16) = 247
                    ar918(iIdentZaznTyp, 17) = 248
                    ar918(iIdentZaznTyp, 18) = 249
                ' Row 14 takes the last 13 indices, 250 to 262, in columns 1 to 13. Index 262 is
                ' the upper bound of arTaKur and arTKmax, so no index remains for later columns.
                Case enIdentZaznTyp.enIdentZaznEgoa
                    '------------------------------------
                    ar918(iIdentZaznTyp, 1) = 250
                    ar918(iIdentZaznTyp, 2) = 251
                    ar918(iIdentZaznTyp, 3) = 252
                    ar918(iIdentZaznTyp, 4) = 253
                    ar918(iIdentZaznTyp, 5) = 254
                    ar918(iIdentZaznTyp, 6) = 255
                    '------------------------------------
                    ar918(iIdentZaznTyp, 7) = 256
                    ar918(iIdentZaznTyp, 8) = 257
                    ar918(iIdentZaznTyp, 9) = 258
                    ar918(iIdentZaznTyp, 10) = 259
                    ar918(iIdentZaznTyp, 11) = 260
                    ar918(iIdentZaznTyp, 12) = 261
                    '------------------------------------
                    ar918(iIdentZaznTyp, 13) = 262
                    ' Columns 14 to 18 are set to 0, the same value held by the unfilled slots in
                    ' rows 1, 2 and 6.
                    ar918(iIdentZaznTyp, 14) = 0
                    '------------------------------------
                    ar918(iIdentZaznTyp, 15) = 0
                    ar918(iIdentZaznTyp, 16) = 0
                    ar918(iIdentZaznTyp, 17) = 0
                    ar918(iIdentZaznTyp, 18) = 0
            End Select
        Next iIdentZaznTyp
    End Sub
End Module
