Imports System.Math

''' <summary>
''' Every field here is shared across the program and lasts its whole run. Doubles and UIntegers
''' start at zero and strings at Nothing until assigned.
''' </summary>
Module ModelData

    Public _baseFactor As Double = 12
    Public _isMetric As Boolean
    Public _isLoaded As Boolean
    Public _value1 As Double
    Public _value2 As Double
    Public _value3 As Double
    Public _value4 As Double
    Public _value5 As Double
    ''' <summary>
    ''' UInteger holds no negative value, so a subtraction that would drop a count below zero never
    ''' yields a negative result.
    ''' </summary>
    Public _count1 As UInteger
    Public _count2 As UInteger
    Public _value6 As Double
    Public _value7 As Double
    Public _value8 As Double
    Public _value9 As Double
    Public _value10 As Double
    ''' <summary>
    ''' Public field, not Const, so any code may change this starting value at run time. The same
    ''' holds for the other preset limits below.
    ''' </summary>
    Public _minimumCount As UInteger = 2
    Public _maximumCount As UInteger = 2000
    Public _count3 As UInteger
    Public _count4 As UInteger
    Public _count5 As UInteger
    Public _count6 As UInteger
    Public _count7 As UInteger
    Public _count8 As UInteger
    Public _count9 As UInteger
    Public _count10 As UInteger
    Public _count11 As UInteger
    Public _value11 As Double
    Public _value12 As Double
    Public _value13 As Double
    Public _count12 As UInteger
    Public _count13 As UInteger
    Public _value14 As Double
    Public _value15 As Double
    Public _count14 As UInteger
    Public _value16 As Double
    Public _value17 As Double
    Public _value18 As Double
    Public _count15 As UInteger
    Public _value19 As Double
    Public _value20 As Double
    Public _value21 As Double
    Public _count16 As UInteger
    Public _value22 As Double
    Public _value23 As Double
    Public _value24 As Double
    Public _count17 As UInteger
    Public _value25 As Double
    Public _value26 As Double
    Public _value27 As Double
    Public _count18 As UInteger
    Public _value28 As Double
    Public _value29 As Double
    Public _value30 As Double
    Public _value31 As Double
    Public _value32 As Double
    Public _value33 As Double
    Public _value34 As Double
    Public _value35 As Double
    Public _value36 As Double
    Public _value37 As Double
    Public _value38 As Double
    ''' <summary>
    ''' The starting value 0.01 is the smallest positive preset here. 20000 on the next line is four
    ''' orders of magnitude larger.
    ''' </summary>
    Public _minimumRatio As Double = 0.01
    Public _maximumLoad As Double = 20000
    Public _count19 As UInteger
    Public _value39 As Double
    ''' <summary>
    ''' LoadRecord is a Structure, so reading this field into a local gives a copy. Change the
    ''' shared record by writing through _record1 itself.
    ''' </summary>
    Public _record1 As LoadRecord
    Public _value40 As Double
    Public _value41 As Double
    Public _value42 As Double
    Public _minimumSpeed As Double = 0.01
    Public _maximumSpeed As Double = 20000
    Public _count20 As UInteger
    Public _value43 As Double
    Public _value44 As Double
    ''' <summary>
    ''' Copy semantics as for _record1 apply here too.
    ''' </summary>
    Public _record2 As LoadRecord
    Public _value45 As Double
    Public _value46 As Double
    Public _count21 As UInteger
    Public _value47 As Double
    Public _value48 As Double
    Public _value49 As Double
    Public _value50 As Double
    Public _value51 As Double
    Public _value52 As Double
    Public _value53 As Double
    Public _value54 As Double
    Public _value55 As Double
    Public _value56 As Double
    Public _value57 As Double
    Public _value58 As Double
    Public _value59 As Double
    Public _value60 As Double
    Public _value61 As Double
    Public _value62 As Double
    Public _value63 As Double
    Public _value64 As Double
    Public _value65 As Double
    Public _value66 As Double
    Public _value67 As Double
    ''' <summary>
    ''' (3) is the upper bound, so each of these arrays holds four values, indexes 0 to 3.
    ''' </summary>
    Public _table1(3) As Double
    Public _table2(3) As Double
    Public _table3(3) As Double
    Public _value68 As Double
    Public _value69 As Double
    Public _value70 As Double
    Public _value71 As Double
    Public _value72 As Double
    Public _value73 As Double
    Public _value74 As Double
    Public _value75 As Double
    Public _value76 As Double
    Public _table4(3) As Double
    Public _value77 As Double
    Public _count22 As UInteger
    Public _value78 As Double
    Public _value79 As Double
    Public _value80 As Double
    Public _value81 As Double
    Public _value82 As Double
    Public _value83 As Double
    Public _value84 As Double
    Public _value85 As Double
    Public _value86 As Double
    Public _value87 As Double
    Public _value88 As Double
    Public _value89 As Double
    Public _value90 As Double
    Public _value91 As Double
    Public _value92 As Double
    Public _value93 As Double
    Public _value94 As Double
    Public _value95 As Double
    Public _value96 As Double
    Public _value97 As Double
    Public _value98 As Double
    Public _value99 As Double
    Public _value100 As Double
    Public _value101 As Double
    Public _count23 As UInteger
    Public _value102 As Double
    Public _value103 As Double
    Public _value104 As Double
    Public _value105 As Double
    Public _value106 As Double
    Public _value107 As Double
    Public _value108 As Double
    Public _value109 As Double
    Public _value110 As Double
    Public _value111 As Double
    Public _value112 As Double
    Public _value113 As Double
    Public _value114 As Double
    Public _value115 As Double
    Public _value116 As Double
    Public _value117 As Double
    Public _value118 As Double
    Public _value119 As Double
    Public _value120 As Double
    Public _value121 As Double
    Public _value122 As Double
    Public _value123 As Double
    Public _value124 As Double
    Public _value125 As Double
    Public _value126 As Double
    Public _value127 As Double
    Public _value128 As Double
    Public _value129 As Double
    Public _value130 As Double
    Public _value131 As Double
    ''' <summary>
    ''' Four values each, indexes 0 to 3, like the tables above.
    ''' </summary>
    Public _table5(3) As Double
    Public _table6(3) As Double
    Public _table7(3) As Double
    Public _table8(3) As Double
    Public _table9(3) As Double
    Public _table10(3) As Double
    Public _table11(3) As Double
    Public _value132 As Double
    Public _value133 As Double
    Public _value134 As Double
    Public _value135 As Double
    Public _value136 As Double
    Public _value137 As Double
    Public _value138 As Double
    Public _value139 As Double
    Public _value140 As Double
    Public _value141 As Double
    Public _value142 As Double
    Public _value143 As Double
    Public _value144 As Double
    Public _value145 As Double
    Public _value146 As Double
    Public _value147 As Double
    Public _value148 As Double
    Public _value149 As Double
    Public _value150 As Double
    Public _value151 As Double
    Public _value152 As Double
    Public _value153 As Double
    Public _value154 As Double
    Public _value155 As Double
    Public _value156 As Double
    Public _value157 As Double
    Public _value158 As Double
    Public _value159 As Double
    Public _value160 As Double
    Public _value161 As Double
    Public _value162 As Double
    Public _value163 As Double
    Public _value164 As Double
    Public _value165 As Double
    Public _value166 As Double
    Public _value167 As Double
    Public _value168 As Double
    Public _value169 As Double
    ''' <summary>
    ''' Each table in this run is paired in order with a single Double declared after it. Every
    ''' table holds four values.
    ''' </summary>
    Public _table12(3) As Double
    Public _value170 As Double
    Public _table13(3) As Double
    Public _value171 As Double
    Public _table14(3) As Double
    Public _value172 As Double
    Public _table15(3) As Double
    Public _value173 As Double
    Public _table16(3) As Double
    Public _value174 As Double
    Public _table17(3) As Double
    Public _value175 As Double
    Public _table18(3) As Double
    Public _value176 As Double
    Public _table19(3) As Double
    Public _value177 As Double
    Public _table20(3) As Double
    Public _value178 As Double
    Public _table21(3) As Double
    Public _value179 As Double
    Public _table22(3) As Double
    Public _value180 As Double
    Public _table23(3) As Double
    Public _value181 As Double
    Public _value182 As Double
    Public _value183 As Double
    Public _table24(3) As Double
    Public _value184 As Double
    Public _table25(3) As Double
    Public _value185 As Double
    Public _table26(3) As Double
    Public _value186 As Double
    Public _table27(3) As Double
    Public _value187 As Double
    Public _table28(3) As Double
    Public _value188 As Double
    Public _table29(3) As Double
    Public _value189 As Double
    Public _table30(3) As Double
    Public _value190 As Double
    Public _table31(3) As Double
    Public _value191 As Double
    Public _table32(3) As Double
    Public _value192 As Double
    Public _table33(3) As Double
    Public _value193 As Double
    Public _table34(3) As Double
    Public _value194 As Double
    Public _table35(3) As Double
    Public _value195 As Double
    Public _value196 As Double
    Public _value197 As Double
    Public _table36(3) As Double
    Public _value198 As Double
    Public _table37(3) As Double
    Public _value199 As Double
    Public _table38(3) As Double
    Public _value200 As Double
    Public _table39(3) As Double
    Public _value201 As Double
    Public _table40(3) As Double
    Public _value202 As Double
    Public _table41(3) As Double
    Public _value203 As Double
    Public _table42(3) As Double
    Public _value204 As Double
    Public _table43(3) As Double
    Public _value205 As Double
    Public _table44(3) As Double
    Public _value206 As Double
    Public _table45(3) As Double
    Public _value207 As Double
    Public _table46(3) As Double
    Public _value208 As Double
    Public _table47(3) As Double
    Public _value209 As Double
    Public _value210 As Double
    Public _value211 As Double
    Public _value212 As Double
    Public _value213 As Double
    Public _value214 As Double
    Public _value215 As Double
    Public _value216 As Double
    Public _value217 As Double
    Public _value218 As Double
    Public _value219 As Double
    Public _value220 As Double
    Public _value221 As Double
    Public _value222 As Double
    Public _value223 As Double
    Public _value224 As Double
    Public _value225 As Double
    Public _value226 As Double
    Public _value227 As Double
    Public _value228 As Double
    Public _value229 As Double
    Public _value230 As Double
    Public _value231 As Double
    Public _value232 As Double
    Public _value233 As Double
    Public _value234 As Double
    Public _value235 As Double
    Public _value236 As Double
    Public _value237 As Double
    Public _value238 As Double
    Public _value239 As Double
    Public _value240 As Double
    Public _value241 As Double
    Public _value242 As Double
    Public _value243 As Double
    Public _value244 As Double
    Public _value245 As Double
    Public _value246 As Double
    Public _value247 As Double
    Public _value248 As Double
    Public _value249 As Double
    Public _value250 As Double
    Public _value251 As Double
    Public _value252 As Double
    Public _value253 As Double
    Public _value254 As Double
    Public _value255 As Double
    Public _value256 As Double
    Public _value257 As Double
    Public _value258 As Double
    Public _value259 As Double
    Public _value260 As Double
    Public _value261 As Double
    Public _value262 As Double
    Public _value263 As Double
    Public _value264 As Double
    Public _value265 As Double
    Public _value266 As Double
    Public _value267 As Double
    Public _value268 As Double
    Public _value269 As Double
    Public _value270 As Double
    Public _value271 As Double
    Public _value272 As Double
    ''' <summary>
    ''' Rising values, each about 1.5 times the previous one. For example 1.26 × 1.5 = 1.89, and
    ''' 1.89 × 1.5 ≈ 2.8.
    ''' </summary>
    Public _dataPoints() As Double = {0.56, 0.84, 1.26, 1.89, 2.8, 4.2}
    ''' <summary>
    ''' Each entry doubles the one before: 50, 100, 200 and so on up to 1600. Six entries, indexes 0
    ''' to 5.
    ''' </summary>
    Public _loadSteps() As Double = {50, 100, 200, 400, 800, 1600}
    ''' <summary>
    ''' These two are shorter, with five and four entries. An index valid for _loadSteps, up to 5,
    ''' runs past their ends.
    ''' </summary>
    Public _speedSteps() As Double = {0.2, 0.5, 1.5, 3, 6}
    Public _pressureSteps() As Double = {0.3, 1, 2, 4.5}
    Public _value273 As Double
    Public _value274 As Double
    Public _value275 As Double
    Public _value276 As Double
    Public _value277 As Double
    Public _value278 As Double
    Public _value279 As Double
    Public _value280 As Double
    Public _value281 As Double
    Public _value282 As Double
    Public _value283 As Double
    Public _value284 As Double
    Public _value285 As Double
    Public _value286 As Double
    Public _value287 As Double
    Public _value288 As Double
    Public _value289 As Double
    Public _value290 As Double
    Public _value291 As Double
    Public _value292 As Double
    Public _value293 As Double
    Public _value294 As Double
    Public _value295 As Double
    Public _value296 As Double
    Public _value297 As Double
    Public _value298 As Double
    Public _value299 As Double
    Public _value300 As Double
    Public _value301 As Double
    Public _value302 As Double
    Public _value303 As Double
    Public _value304 As Double
    Public _value305 As Double
    Public _value306 As Double
    Public _value307 As Double
    Public _value308 As Double
    Public _value309 As Double
    Public _value310 As Double
    Public _value311 As Double
    Public _value312 As Double
    Public _value313 As Double
    Public _value314 As Double
    Public _value315 As Double
    Public _value316 As Double
    Public _value317 As Double
    Public _value318 As Double
    Public _value319 As Double
    Public _value320 As Double
    Public _value321 As Double
    Public _value322 As Double
    ''' <summary>
    ''' Seven entries each, indexes 0 to 6, as are the six tables after it.
    ''' </summary>
    Public _lowerBoundTable() As Double = {35, 35, 36, 38, 40, 42, 45}
    ''' <summary>
    ''' Falls across the table from 18.5 to 4, with the first two entries equal.
    ''' </summary>
    Public _upperBoundTable() As Double = {18.5, 18.5, 15.2, 10.5, 7.1, 5.6, 4}
    ''' <summary>
    ''' Rises in steps of 5, from 75 to 105.
    ''' </summary>
    Public _limitTable() As Double = {75, 80, 85, 90, 95, 100, 105}
    ''' <summary>
    ''' Rises faster toward the end: 2.5 to 3 is a step of 0.5, while 10 to 15.2 is a step of 5.2.
    ''' </summary>
    Public _ratioTable() As Double = {2.5, 3, 3.8, 5, 6.7, 10, 15.2}
    ''' <summary>
    ''' These four start as all zeros and have the same length of seven as the tables above.
    ''' </summary>
    Public _table48() As Double = {0, 0, 0, 0, 0, 0, 0}
    Public _table49() As Double = {0, 0, 0, 0, 0, 0, 0}
    Public _table50() As Double = {0, 0, 0, 0, 0, 0, 0}
    Public _table51() As Double = {0, 0, 0, 0, 0, 0, 0}
    Public _value323 As Double
    Public _value324 As Double
    Public _value325 As Double
    Public _value326 As Double
    Public _value327 As Double
    Public _value328 As Double
    Public _value329 As Double
    Public _value330 As Double
    Public _value331 As Double
    Public _value332 As Double
    Public _value333 As Double
    Public _value334 As Double
    Public _value335 As Double
    Public _value336 As Double
    Public _value337 As Double
    Public _value338 As Double
    Public _value339 As Double
    Public _value340 As Double
    Public _value341 As Double
    Public _count24 As UInteger
    Public _count25 As UInteger

    ''' <summary>
    ''' Takes no arguments and returns nothing, so a callback of this type can only pass results
    ''' through shared fields.
    ''' </summary>
    Public Delegate Sub CalculationCallback()

    ''' <summary>
    ''' Value type. Assigning one record to another copies all four fields, and the name starts as
    ''' Nothing.
    ''' </summary>
    Public Structure ProfileRecord
        Public _profileName As String
        Public _profileWidth As Double
        Public _profileHeight As Double
        Public _profileWeight As Double
    End Structure

    ''' <summary>
    ''' Value type with two strings and 32 Doubles, copied whole on every assignment or ByVal pass.
    ''' Its _value1 to _value32 are its own fields and do not refer to the module fields of the same
    ''' name.
    ''' </summary>
    Public Structure LoadRecord
        Public _recordName As String
        Public _recordUnit As String
        Public _value1 As Double
        Public _value2 As Double
        Public _value3 As Double
        Public _value4 As Double
        Public _value5 As Double
        Public _value6 As Double
        Public _value7 As Double
        Public _value8 As Double
        Public _value9 As Double
        Public _value10 As Double
        Public _value11 As Double
        Public _value12 As Double
        Public _value13 As Double
        Public _value14 As Double
        Public _value15 As Double
        Public _value16 As Double
        Public _value17 As Double
        Public _value18 As Double
        Public _value19 As Double
        Public _value20 As Double
        Public _value21 As Double
        Public _value22 As Double
        Public _value23 As Double
        Public _value24 As Double
        Public _value25 As Double
        Public _value26 As Double
        Public _value27 As Double
        Public _value28 As Double
        Public _value29 As Double
        Public _value30 As Double
        Public _value31 As Double
        Public _value32 As Double
    End Structure
End Module
