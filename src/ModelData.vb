Imports System.Math

''' <summary>
''' Every field here is shared across the program and lasts its whole run. Doubles and UIntegers
''' start at zero and strings at Nothing until assigned.
''' </summary>
Module ModelData

    Public _sfMinEn81 As Double = 12
    Public _isMetric As Boolean
    Public _isLoaded As Boolean
    Public _value1 As Double
    Public _value2 As Double
    Public _value3 As Double
    Public _value4 As Double
    Public _value5 As Double
    Public dp As Double
    Public dq As Double
    ''' <summary>
    ''' UInteger holds no negative value, so a subtraction that would drop a count below zero never
    ''' yields a negative result.
    ''' </summary>
    Public _stationCount As UInteger
    Public Nt_kor As UInteger
    Public Ntp As UInteger
    Public Nt As UInteger
    Public du As Double
    Public dv As Double
    Public dw As Double
    Public dx As Double
    Public dz As Double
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
    Public es As UInteger
    Public et As Double
    Public eu As Double
    Public ev As Double
    Public Count04 As UInteger
    Public ex As Double
    Public ey As Double
    Public ez As Double
    Public fa As UInteger
    Public fb As Double
    Public fc As Double
    Public fd As Double
    Public fe As UInteger
    Public ff As Double
    Public fg As Double
    Public fh As Double
    Public fi As UInteger
    Public fj As Double
    Public fk As Double
    Public fl As Double
    Public EgValue As UInteger
    Public EiValue As UInteger
    Public _value31 As Double
    Public _value32 As Double
    Public _value33 As Double
    Public _value34 As Double
    Public _value35 As Double
    Public _fp As Double
    Public _value37 As Double
    Public _lCr As Double
    ''' <summary>
    ''' The starting value 0.01 is the smallest positive preset here. 20000 on the next line is four
    ''' orders of magnitude larger.
    ''' </summary>
    Public _lCrMin As Double = 0.01
    Public _lCrMax As Double = 20000
    Public _nCr As UInteger
    Public _lCrt As UInteger
    ''' <summary>
    ''' RailProfile is a Structure, so reading this field into a local gives a copy. Change the
    ''' shared record by writing through RailCr itself.
    ''' </summary>
    Public RailCr As RailProfile
    Public _value40 As Double
    Public ga As UInteger
    Public _lCwr As Double
    Public _lCwrMin As Double = 0.01
    Public _lCwrMax As Double = 20000
    Public _nCwr As UInteger
    Public _lCwrt As UInteger
    Public GgValue As Double
    ''' <summary>
    ''' Copy semantics as for RailCr apply here too.
    ''' </summary>
    Public RailCwr As RailProfile
    Public _value45 As Double
    Public gj As UInteger
    Public nr As UInteger
    Public dr As Double
    Public Frbl As Double
    Public qs As Double
    Public _value50 As Double
    Public _value51 As Double
    Public _value52 As Double
    Public _value53 As Double
    Public _value54 As Double
    Public _value55 As Double
    Public Z1Mm As Double
    Public Z2Mm As Double
    Public Z3Mm As Double
    Public Z4Mm As Double
    Public Z5Mm As Double
    Public Z6Mm As Double
    ''' <summary>
    ''' Z1 to Z6 in metres (Z1Mm to Z6Mm divided by 1000), and l1, l2 and l3 at
    ''' indexes 0 to 2 of GroupValuesA.
    ''' </summary>
    Public Z1 As Double
    Public Z2 As Double
    Public Z3 As Double
    Public Z4 As Double
    Public Z5 As Double
    Public Z6 As Double
    Public GroupValuesA(2) As Double
    Public HaValue As Double
    Public HbValue As Double
    Public _value64 As Double
    Public hd As Double
    Public HeValue As Double
    Public C_cL As Double
    ''' <summary>
    ''' (3) is the upper bound, so each of these arrays holds four values, indexes 0 to 3.
    ''' </summary>
    Public HgValues(3) As Double
    Public HhValues(3) As Double
    Public _table3(3) As Double
    Public _value68 As Double
    Public _value69 As Double
    Public _value70 As Double
    Public _value71 As Double
    Public _value72 As Double
    Public _value73 As Double
    Public _value74 As Double
    ''' <summary>
    ''' hm to hp belong among _value68 to _value74, but which field holds which cannot be told, so
    ''' they are declared here.
    ''' </summary>
    Public hm As Double
    Public hn As Double
    Public ho As Double
    Public hp As Double
    Public HrValue As Double
    Public HsValue As Double
    Public HtValues(3) As Double
    Public P As Double
    Public hv As UInteger
    Public hw As Double
    Public hx As Double
    Public hy As Double
    Public hz As Double
    Public IaValue As Double
    Public IbValue As Double
    Public IcValue As Double
    Public IdValue As Double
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
    ''' <summary>
    ''' The values from ig to kj lie among _value86 to _value128, but not at places that can be told
    ''' apart, so they are declared here. Beta and Gamma are the rope angles in radians.
    ''' </summary>
    Public ig As Double
    Public ih As Double
    Public ii As Double
    Public ij As Double
    Public ik As Double
    Public im As Double
    Public io As Double
    Public ip As Double
    Public iq As Double
    Public ir As Double
    Public iy As Double
    Public iz As Double
    Public ja As Double
    Public jb As Double
    Public jf As Double
    Public jg As Double
    Public ji As Double
    Public jk As Double
    Public jl As Double
    Public jm As Double
    Public jn As Double
    Public jo As Double
    Public jp As Double
    Public jq As Double
    Public jr As Double
    Public jy As Double
    Public jz As Double
    Public ka As Double
    Public kb As Double
    Public kh As Double
    Public ki As Double
    Public kj As Double
    Public Beta As Double
    Public Gamma As Double
    Public kp As Double
    Public kq As Double
    Public kr As Double
    ''' <summary>
    ''' ks to kw hold the three ram stages, indexes 0 to 2; _table10 and _table11 hold four values.
    ''' </summary>
    Public ks(2) As Double
    Public kt(2) As Double
    Public ku(2) As Double
    Public kv(2) As Double
    Public kw(2) As Double
    Public _table10(3) As Double
    Public _table11(3) As Double
    Public kz As Double
    Public la As Double
    Public lb As Double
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
    ''' The values from lr to mv lie among _value135 to _value169, but not at places that can be told
    ''' apart, so they are declared here. IminCr and IminCwr are the smallest radii of gyration (imin) of the
    ''' car and counterweight rail; lambda and omega are the rails' slenderness and buckling factor.
    ''' </summary>
    Public LrValue As Double
    Public ls As Double
    Public lt As Double
    Public LuValue As Double
    Public G As Double
    Public LzValue As Double
    Public MaValue As Double
    Public IminCr As Double
    Public _lambdaCr As Double
    Public _omegaRCr As Double
    Public SigmaPerm1Cr As Double
    Public SigmaPerm1eCr As Double
    Public IminCwr As Double
    Public _lambdaCwr As Double
    Public _omegaRCwr As Double
    Public SigmaPerm1Cwr As Double
    Public MvValue As Double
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
    ''' The energy classes' limits of the specific travel demand (mWh/(kg·m)), each about 1.5 times
    ''' the previous one. For example 1.26 × 1.5 = 1.89, and 1.89 × 1.5 ≈ 2.8.
    ''' </summary>
    Public _travelEnergyLimits() As Double = {0.56, 0.84, 1.26, 1.89, 2.8, 4.2}
    ''' <summary>
    ''' The energy classes' limits of the standby power (W). Each entry doubles the one before: 50,
    ''' 100, 200 and so on up to 1600. Six entries, indexes 0 to 5.
    ''' </summary>
    Public _standbyPowerLimits() As Double = {50, 100, 200, 400, 800, 1600}
    ''' <summary>
    ''' The running hours a day of each usage category, and the limits of tw between the categories.
    ''' These two are shorter, with five and four entries. An index valid for _standbyPowerLimits, up
    ''' to 5, runs past their ends.
    ''' </summary>
    Public _categoryHours() As Double = {0.2, 0.5, 1.5, 3, 6}
    Public _categoryHourLimits() As Double = {0.3, 1, 2, 4.5}
    ''' <summary>
    ''' Energy efficiency (energetskaUcinkovitost_Form): trips a year, working days a year, standby
    ''' power, specific travel demand (mWh/(kg·m)) and running hours a day, as entered.
    ''' </summary>
    Public n_proc As Double
    Public nwd As Double
    Public Pstb As Double
    Public Eref As Double
    Public tw As Double
    ''' <summary>
    ''' Reference year for the usage categories: g_dani days, and one trip every g_h / 2000 seconds of
    ''' running (14.4 s, 250 trips per running hour), so that 7200 * g_dani / (g_h / 1000) trips a year
    ''' belong to each running hour a day. d_sati is that number, so n_proc may reach d_sati * 24, a
    ''' lift running all day.
    ''' </summary>
    Public g_dani As Double = 365
    Public g_h As Double = 28800
    Public d_sati As Double = 91250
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
    Public uk As Double
    Public ul As Double
    ''' <summary>
    ''' The Annex N table of Neq(t): the V-groove angles γ (°) and their Neq(t), then the undercut
    ''' angles β (°) and theirs. Seven entries each, indexes 0 to 6, as are the six tables after it.
    ''' </summary>
    Public _gammaTable() As Double = {35, 35, 36, 38, 40, 42, 45}
    ''' <summary>
    ''' Falls across the table from 18.5 to 4, with the first two entries equal.
    ''' </summary>
    Public _gammaNeqtTable() As Double = {18.5, 18.5, 15.2, 10.5, 7.1, 5.6, 4}
    ''' <summary>
    ''' Rises in steps of 5, from 75 to 105.
    ''' </summary>
    Public _betaTable() As Double = {75, 80, 85, 90, 95, 100, 105}
    ''' <summary>
    ''' Rises faster toward the end: 2.5 to 3 is a step of 0.5, while 10 to 15.2 is a step of 5.2.
    ''' </summary>
    Public _betaNeqtTable() As Double = {2.5, 3, 3.8, 5, 6.7, 10, 15.2}
    ''' <summary>
    ''' The tables in use, copied from the four above for EN 81-1. These four start as all zeros and
    ''' have the same length of seven as the tables above.
    ''' </summary>
    Public _gammaTableInUse() As Double = {0, 0, 0, 0, 0, 0, 0}
    Public _gammaNeqtTableInUse() As Double = {0, 0, 0, 0, 0, 0, 0}
    Public _betaTableInUse() As Double = {0, 0, 0, 0, 0, 0, 0}
    Public _betaNeqtTableInUse() As Double = {0, 0, 0, 0, 0, 0, 0}
    Public _value323 As Double
    Public _value324 As Double
    Public _value325 As Double
    Public _value326 As Double
    Public _value327 As Double
    Public _value328 As Double
    Public _value329 As Double
    Public vb As Double
    Public _value331 As Double
    Public _value332 As Double
    Public _value333 As Double
    Public _value334 As Double
    Public _value335 As Double
    Public _value336 As Double
    Public vi As Double
    Public _value338 As Double
    Public _value339 As Double
    Public _value340 As Double
    Public _value341 As Double
    Public vn As UInteger
    Public vo As UInteger
    ''' <summary>
    ''' Values that procitajPolja and the other readers store under no other known name.
    ''' </summary>
    Public CategoryValue As UInteger
    Public Count01 As UInteger
    Public Count06 As UInteger
    Public Count10 As UInteger
    Public Count18 As UInteger
    Public Q As UInteger
    Public _dr As UInteger
    Public Measure01 As Double
    Public Measure04 As Double
    Public Measure08 As Double
    Public Measure20 As Double
    Public Measure21 As Double
    Public Measure22 As Double
    Public Measure23 As Double
    Public Measure24 As Double
    Public Measure27 As Double
    Public Measure28 As Double
    Public Measure29 As Double
    Public Measure37 As Double
    Public Measure39 As Double
    Public Measure43 As Double
    Public Measure44 As Double
    Public Measure55 As Double
    Public Measure60 As Double
    Public Measure61 As Double
    Public Measure66 As Double
    Public Measure71 As Double
    Public Measure88 As Double
    Public Measure89 As Double
    Public Measure102 As Double
    Public Measure108 As Double
    Public Measure109 As Double
    Public Measurement1 As Double
    Public Measurement2 As Double
    Public Measurement3 As Double
    Public Measurement4 As Double
    Public Measurement5 As Double
    Public Measurement6 As Double
    Public Measurement7 As Double
    Public Measurement8 As Double
    Public Measurement9 As Double
    Public Measurement10 As Double
    Public Measurement11 As Double
    Public Measurement12 As Double
    Public RopingRatio As Double
    Public IndirectFlag As Double
    Public AuMaximum As Double
    ''' <summary>
    ''' The largest suspension factor the demo version accepts (2:1).
    ''' </summary>
    Public DemoMaxFactor As Double = 2

    ''' <summary>
    ''' Takes no arguments and returns nothing, so a callback of this type can only pass results
    ''' through shared fields.
    ''' </summary>
    Public Delegate Sub CalculationCallback()

    ''' <summary>
    ''' A rope type of tipoviUzadi.txt: name, diameter (mm), mass (kg/m) and minimum breaking load
    ''' (N). Value type: assigning one record to another copies all four fields, and the name starts
    ''' as Nothing.
    ''' </summary>
    Public Structure RopeType
        Public _name As String
        Public _diameter As Double
        Public _massPerMetre As Double
        Public _breakingLoad As Double
    End Structure

    ''' <summary>
    ''' Value type with two strings and 32 Doubles, copied whole on every assignment or ByVal pass.
    ''' Its Value01 to Value32 are the guide-rail profile's dimensions, section values and material
    ''' figures, in the order of the rail catalogue.
    ''' </summary>
    Public Structure RailProfile
        Public _recordName As String
        Public _recordUnit As String
        Public Value01 As Double
        Public Value02 As Double
        Public Value03 As Double
        Public Value04 As Double
        Public Value05 As Double
        Public Value06 As Double
        Public Value07 As Double
        Public Value08 As Double
        Public Value09 As Double
        Public Value10 As Double
        Public Value11 As Double
        Public Value12 As Double
        Public Value13 As Double
        Public Value14 As Double
        Public Value15 As Double
        Public Value16 As Double
        Public Value17 As Double
        Public Value18 As Double
        Public Value19 As Double
        Public Value20 As Double
        Public Value21 As Double
        Public Value22 As Double
        Public Value23 As Double
        Public Value24 As Double
        Public Value25 As Double
        Public Value26 As Double
        Public Value27 As Double
        Public Value28 As Double
        Public Value29 As Double
        Public Value30 As Double
        Public Value31 As Double
        Public Value32 As Double

        ''' <summary>
        ''' A rail catalogue entry: the profile's name and its 32 values in field order.
        ''' </summary>
        Public Sub New(ByVal naziv As String, ByVal ParamArray vrijednosti() As Double)
            _recordName = naziv
            Value01 = vrijednosti(0)
            Value02 = vrijednosti(1)
            Value03 = vrijednosti(2)
            Value04 = vrijednosti(3)
            Value05 = vrijednosti(4)
            Value06 = vrijednosti(5)
            Value07 = vrijednosti(6)
            Value08 = vrijednosti(7)
            Value09 = vrijednosti(8)
            Value10 = vrijednosti(9)
            Value11 = vrijednosti(10)
            Value12 = vrijednosti(11)
            Value13 = vrijednosti(12)
            Value14 = vrijednosti(13)
            Value15 = vrijednosti(14)
            Value16 = vrijednosti(15)
            Value17 = vrijednosti(16)
            Value18 = vrijednosti(17)
            Value19 = vrijednosti(18)
            Value20 = vrijednosti(19)
            Value21 = vrijednosti(20)
            Value22 = vrijednosti(21)
            Value23 = vrijednosti(22)
            Value24 = vrijednosti(23)
            Value25 = vrijednosti(24)
            Value26 = vrijednosti(25)
            Value27 = vrijednosti(26)
            Value28 = vrijednosti(27)
            Value29 = vrijednosti(28)
            Value30 = vrijednosti(29)
            Value31 = vrijednosti(30)
            Value32 = vrijednosti(31)
        End Sub
    End Structure

    ''' <summary>
    ''' Callbacks waiting to run, in the order they were queued; each one at most once.
    ''' </summary>
    Private ReadOnly _pendingCalculations As New List(Of CalculationCallback)
    Private _runsWhenIdle As Boolean

    ''' <summary>
    ''' Queues a dependent calculation. It runs once the user's action has been handled, when the
    ''' program next goes idle, in the order of queueing; a callback already waiting is not queued
    ''' again.
    ''' </summary>
    Public Sub Recalculate(ByVal callback As CalculationCallback)
        If Not _pendingCalculations.Contains(callback) Then
            _pendingCalculations.Add(callback)
        End If
        If Not _runsWhenIdle Then
            _runsWhenIdle = True
            AddHandler Application.Idle, AddressOf RunWhenIdle
        End If
    End Sub

    ''' <summary>
    ''' Runs every queued calculation now, in order, including any that they queue in turn, so that
    ''' nothing queued earlier runs later on changed values.
    ''' </summary>
    Public Sub Recalculate()
        Do While _pendingCalculations.Count > 0
            Dim callback As CalculationCallback = _pendingCalculations(0)
            _pendingCalculations.RemoveAt(0)
            callback()
        Loop
    End Sub

    ''' <summary>
    ''' Marks a calculation to run at the end of the current change: the same queue as Recalculate.
    ''' </summary>
    Public Sub oznaciDoKraja(ByVal callback As CalculationCallback)
        Recalculate(callback)
    End Sub

    ''' <summary>
    ''' Runs a calculation at once.
    ''' </summary>
    Public Sub RunCalculation(ByVal callback As CalculationCallback)
        callback()
    End Sub

    ''' <summary>
    ''' Runs a form's callback at once.
    ''' </summary>
    Public Sub RunCallback(ByVal callback As CalculationCallback)
        callback()
    End Sub

    Private Sub RunWhenIdle(ByVal sender As Object, ByVal e As EventArgs)
        RemoveHandler Application.Idle, AddressOf RunWhenIdle
        _runsWhenIdle = False
        Recalculate()
    End Sub

    ''' <summary>
    ''' An angle in degrees in radians: the wrap angle alfa (ir) as the traction formulas use it (iq).
    ''' </summary>
    Public Function vp(ByVal kutStupnjevi As Double) As Double
        Return kutStupnjevi * PI / 180
    End Function

    ''' <summary>
    ''' After a rail profile has been loaded: IminCr and IminCwr, the smallest radius of gyration of the car and
    ''' the counterweight rail (the smaller of ixx and iyy), which bound the bracket distances l_cr and
    ''' l_cwr to slenderness 20 to 250.
    ''' </summary>
    Public Sub UpdateImin()
        IminCr = Min(RailCr.Value26, RailCr.Value29)
        IminCwr = Min(RailCwr.Value26, RailCwr.Value29)
    End Sub

    Private _datotekaTipovaUzadi As Integer

    ''' <summary>
    ''' Opens the rope-type catalogue, tipoviUzadi.txt beside the program, and reads its entries into
    ''' My.Application.tipoviUzadi in file order. A line holds name;rope diameter mm;mass kg/m;minimum
    ''' breaking load N; lines starting with # are notes. ZatvoriTipoveUzadi closes it again.
    ''' </summary>
    Public Sub UcitajTipoveUzadi()
        _datotekaTipovaUzadi = FreeFile()
        FileOpen(_datotekaTipovaUzadi, System.IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "tipoviUzadi.txt"), OpenMode.Input, OpenAccess.Read, OpenShare.Shared)
        Dim i As Integer = 0
        Do While Not EOF(_datotekaTipovaUzadi) AndAlso i <= UBound(My.Application.tipoviUzadi)
            Dim red As String = LineInput(_datotekaTipovaUzadi).Trim()
            If red.Length > 0 AndAlso Not red.StartsWith("#") Then
                Dim polja() As String = red.Split(";"c)
                My.Application.tipoviUzadi(i)._name = polja(0).Trim()
                My.Application.tipoviUzadi(i)._diameter = Val(polja(1))
                My.Application.tipoviUzadi(i)._massPerMetre = Val(polja(2))
                My.Application.tipoviUzadi(i)._breakingLoad = Val(polja(3))
                i += 1
            End If
        Loop
    End Sub

    ''' <summary>
    ''' Closes the rope-type catalogue that UcitajTipoveUzadi opened.
    ''' </summary>
    Public Sub ZatvoriTipoveUzadi()
        FileClose(_datotekaTipovaUzadi)
    End Sub



    ' ---- Guide rails (car and counterweight) ----

    ''' <summary>
    ''' The impact factor k2 of normal running (EN 81-1 / EN 81-2 Annex G, Table G.2; EN 81-50 5.10).
    ''' </summary>
    Private Const k2Vodilice As Double = 1.2

    ''' <summary>
    ''' Permissible deflection of a guide rail in mm, in both directions: 5 mm for the rails of a
    ''' car or counterweight with safety gear, 10 mm for counterweight rails without one
    ''' (EN 81-1 10.1.2.2).
    ''' </summary>
    Private Const deltaPermSaZahvatnim As Double = 5
    Private Const deltaPermBezZahvatnog As Double = 10

    ''' <summary>
    ''' The eccentricity of the counterweight's mass that its rail check assumes, as parts of its
    ''' depth d_cw (across the rail plane, x) and of its width w_cw (along it, y).
    ''' </summary>
    Private Const ekscentricitetDubineUtega As Double = 0.1
    Private Const ekscentricitetSirineUtega As Double = 0.05

    ''' <summary>
    ''' The direction in which the centre of the rated load moves from the car centre in load
    ''' position 0 to 3 (front, right, rear, left, the order of the window's position boxes): x
    ''' across the rail plane, y along it.
    ''' </summary>
    Private ReadOnly _pomakTeretaX() As Double = {1, 0, -1, 0}
    Private ReadOnly _pomakTeretaY() As Double = {0, 1, 0, -1}

    ''' <summary>
    ''' One load position of one load case of a guide rail: the point where the load acts (mm), the
    ''' guide-shoe forces and the vertical force (N), the bending moments (N·mm), the stresses
    ''' (N/mm²) and the deflections (mm). sigmak holds σk, or σv = (Fv + k3·M) / A where the case
    ''' is not checked for buckling.
    ''' </summary>
    Private Structure RezultatVodilice
        Public xQ As Double
        Public yQ As Double
        Public Fx As Double
        Public Fy As Double
        Public Fv As Double
        Public Mx As Double
        Public My As Double
        Public sigmax As Double
        Public sigmay As Double
        Public sigmak As Double
        Public sigmam As Double
        Public sigma As Double
        Public sigmac As Double
        Public sigmaF As Double
        Public deltax As Double
        Public deltay As Double

        ''' <summary>
        ''' The values in the order of the window's result boxes: Fx, Fy, Fv, Mx, My, σx, σy, σk,
        ''' σm, σ, σc, σF, δx, δy.
        ''' </summary>
        Public Function Vrijednosti() As Double()
            Return New Double() {Fx, Fy, Fv, Mx, My, sigmax, sigmay, sigmak, sigmam, sigma, sigmac, sigmaF, deltax, deltay}
        End Function
    End Structure

    ''' <summary>
    ''' The car rail profile: its smallest radius of gyration imin, the smaller of ixx and iyy,
    ''' shown on the main window, and the range it gives the bracket distance l_cr (slenderness
    ''' 20 to 250).
    ''' </summary>
    Public Sub CalculateCarRail1()
        UpdateImin()
        _lCrMin = 20 * IminCr
        _lCrMax = 250 * IminCr
        ShowResult(My.Forms.podaciDizalo_Form.imin_cr_TextBox, IminCr)
    End Sub

    ''' <summary>
    ''' The slenderness of the car rail, λ = l_cr / imin, with the bracket distance as buckling
    ''' length.
    ''' </summary>
    Public Sub CalculateCarRail2()
        _lambdaCr = _lCr / IminCr
        ShowResult(My.Forms.podaciDizalo_Form.lambda_cr_TextBox, _lambdaCr)
        ShowResult(My.Forms.izracunVodilice_Form.SafetyTextBox, _lambdaCr)
    End Sub

    ''' <summary>
    ''' The buckling factor ω of the car rail from its slenderness and Rm.
    ''' </summary>
    Public Sub CalculateCarRail3()
        _omegaRCr = FaktorIzvijanja(_lambdaCr, RailCr.Value30)
        ShowResult(My.Forms.podaciDizalo_Form.omegaR_cr_TextBox, _omegaRCr)
        ShowResult(My.Forms.izracunVodilice_Form.LoadTextBox, _omegaRCr)
    End Sub

    ''' <summary>
    ''' The permissible stress of the car rail in normal use, σperm1 = Rm / St.
    ''' </summary>
    Public Sub CalculateCarRail4()
        SigmaPerm1Cr = DopustenoNaprezanje(RailCr, False)
        ShowResult(My.Forms.podaciDizalo_Form.TextBox7, SigmaPerm1Cr)
    End Sub

    ''' <summary>
    ''' The permissible stress of the car rail in safety-gear operation, σperm1e = Rm / St.
    ''' </summary>
    Public Sub CalculateCarRail5()
        SigmaPerm1eCr = DopustenoNaprezanje(RailCr, True)
        ShowResult(My.Forms.podaciDizalo_Form.txt_sigmaPerm1e_Cr, SigmaPerm1eCr)
    End Sub

    ''' <summary>
    ''' The counterweight rail profile: imin, shown on the main window, and the range of l_cwr.
    ''' </summary>
    Public Sub CalculateCwtRail1()
        UpdateImin()
        _lCwrMin = 20 * IminCwr
        _lCwrMax = 250 * IminCwr
        ShowResult(My.Forms.podaciDizalo_Form.imin_cwr_TextBox, IminCwr)
    End Sub

    ''' <summary>
    ''' The slenderness of the counterweight rail, λ = l_cwr / imin.
    ''' </summary>
    Public Sub CalculateCwtRail2()
        _lambdaCwr = _lCwr / IminCwr
        ShowResult(My.Forms.podaciDizalo_Form.lambda_cwr_TextBox, _lambdaCwr)
        ShowResult(My.Forms.izracunVodilice_Form.NormalWorkTextBox, _lambdaCwr)
    End Sub

    ''' <summary>
    ''' The buckling factor ω of the counterweight rail.
    ''' </summary>
    Public Sub CalculateCwtRail3()
        _omegaRCwr = FaktorIzvijanja(_lambdaCwr, RailCwr.Value30)
        ShowResult(My.Forms.podaciDizalo_Form.omegaR_cwr_TextBox, _omegaRCwr)
        ShowResult(My.Forms.izracunVodilice_Form.NormalLoadTextBox, _omegaRCwr)
    End Sub

    ''' <summary>
    ''' The permissible stress of the counterweight rail in normal use.
    ''' </summary>
    Public Sub CalculateCwtRail4()
        SigmaPerm1Cwr = DopustenoNaprezanje(RailCwr, False)
        ShowResult(My.Forms.podaciDizalo_Form.DataBox6, SigmaPerm1Cwr)
    End Sub

    ''' <summary>
    ''' The permissible stress of the counterweight rail in safety-gear operation.
    ''' </summary>
    Public Sub CalculateCwtRail5()
        MvValue = DopustenoNaprezanje(RailCwr, True)
        ShowResult(My.Forms.podaciDizalo_Form.DataBox5, MvValue)
    End Sub

    ''' <summary>
    ''' The car rails in all three load cases.
    ''' </summary>
    Public Sub CalculateCar()
        PrikaziVodiliceKabine()
    End Sub

    ''' <summary>
    ''' The counterweight rails in all three load cases.
    ''' </summary>
    Public Sub CalculateCounterweight()
        PrikaziVodiliceUtega()
    End Sub

    ''' <summary>
    ''' After ixx or iyy of the car rail changed: imin and the slenderness again.
    ''' </summary>
    Public Sub izracunK_DinamickaProraduAzurirajDo37()
        CalculateCarRail1()
        CalculateCarRail2()
    End Sub

    ''' <summary>
    ''' After ixx or iyy of the counterweight rail changed: imin and the slenderness again.
    ''' </summary>
    Public Sub izracunK_DinamickaProraduAzurirajDo38()
        CalculateCwtRail1()
        CalculateCwtRail2()
    End Sub

    ''' <summary>
    ''' After the car rail's slenderness changed: its buckling factor.
    ''' </summary>
    Public Sub izracunK_DinamickaProraduAzurirajDo43()
        CalculateCarRail3()
    End Sub

    ''' <summary>
    ''' After A5 of the car rail changed: both permissible stresses, whose safety factor depends on
    ''' the elongation.
    ''' </summary>
    Public Sub izracunK_DinamickaProraduAzurirajDo44()
        CalculateCarRail4()
        CalculateCarRail5()
    End Sub

    ''' <summary>
    ''' The counterweight rails in all three load cases, after any of their inputs changed.
    ''' </summary>
    Public Sub izracunK_DinamickaProraduAzurirajDo45()
        PrikaziVodiliceUtega()
    End Sub

    ''' <summary>
    ''' After the counterweight rail's slenderness changed: its buckling factor.
    ''' </summary>
    Public Sub izracunK_DinamickaProraduAzurirajDo46()
        CalculateCwtRail3()
    End Sub

    ''' <summary>
    ''' After A5 of the counterweight rail changed: both permissible stresses.
    ''' </summary>
    Public Sub izracunK_DinamickaProraduAzurirajDo47()
        CalculateCwtRail4()
        CalculateCwtRail5()
    End Sub

    ''' <summary>
    ''' The car rails in all three load cases, after a car rail load input changed.
    ''' </summary>
    Public Sub dep_vireneSmice_MM_1()
        PrikaziVodiliceKabine()
    End Sub

    ''' <summary>
    ''' The car rails in all three load cases, after A5 or the eccentric or cantilevered
    ''' suspension changed.
    ''' </summary>
    Public Sub dep_vireneSmice_MM_2()
        PrikaziVodiliceKabine()
    End Sub

    ''' <summary>
    ''' The counterweight rails in all three load cases, after A5 of their rail changed.
    ''' </summary>
    Public Sub dep_vireneSmice_MM_4()
        PrikaziVodiliceUtega()
    End Sub

    ''' <summary>
    ''' The car rails in safety-gear operation and normal running, whose load positions follow the
    ''' car size Dx, Dy and the suspension.
    ''' </summary>
    Public Sub sigmaPgp_ldg_sacr_podaci_fzg()
        PrikaziSlucajKabine(1)
        PrikaziSlucajKabine(2)
    End Sub

    ''' <summary>
    ''' The car rails while the car is loaded, from the sill forces at the entrances.
    ''' </summary>
    Public Sub ddsigmaPgp_ldg_sacr_podaci_fzg()
        PrikaziSlucajKabine(3)
    End Sub

    Public Sub postavi_FDn()
        ' Nothing in the code shows how the car safety-gear type sets FD1 to FD4; they stay as entered.
    End Sub

    Public Sub postavi_FFr()
        ' Nothing in the code shows how the counterweight safety-gear type sets FFr; it stays as entered.
    End Sub

    ''' <summary>
    ''' The buckling factor ω for the slenderness λ and the tensile strength Rm: the formula fit of
    ''' the ω tables of EN 81-1 / EN 81-2 Annex G (Tables G.3 and G.4) for steel with Rm 370 and
    ''' 520 N/mm², as EN 81-1:1998+A3 Annex G and EN 81-50 5.10 give it; for another Rm the straight
    ''' line ωR = (ω520 − ω370) · (Rm − 370) / (520 − 370) + ω370. The first and the last range of
    ''' each fit also serve below λ = 20 and above λ = 250.
    ''' </summary>
    Private Function FaktorIzvijanja(ByVal lambda As Double, ByVal Rm As Double) As Double
        Dim omega370, omega520 As Double
        If lambda <= 60 Then
            omega370 = 0.0001292 * lambda ^ 1.89 + 1
        ElseIf lambda <= 85 Then
            omega370 = 0.00004627 * lambda ^ 2.14 + 1
        ElseIf lambda <= 115 Then
            omega370 = 0.00001711 * lambda ^ 2.35 + 1.04
        Else
            omega370 = 0.00016887 * lambda ^ 2
        End If
        If lambda <= 50 Then
            omega520 = 0.0000824 * lambda ^ 2.06 + 1.021
        ElseIf lambda <= 70 Then
            omega520 = 0.00001895 * lambda ^ 2.41 + 1.05
        ElseIf lambda <= 89 Then
            omega520 = 0.00002447 * lambda ^ 2.36 + 1.03
        Else
            omega520 = 0.0002533 * lambda ^ 2
        End If
        Return (omega520 - omega370) * (Rm - 370) / (520 - 370) + omega370
    End Function

    ''' <summary>
    ''' The permissible stress of a rail, σperm = Rm / St (EN 81-1 / EN 81-2 10.1.2.1): St is 2.25
    ''' in normal use and 1.8 in safety-gear operation for steel with A5 ≥ 12 %, 3.75 and 3.0 for
    ''' 8 % ≤ A5 &lt; 12 %. Steel with less elongation may not be used for guide rails, so its
    ''' permissible stress is 0.
    ''' </summary>
    Private Function DopustenoNaprezanje(ByVal vod As RailProfile, ByVal zahvatni As Boolean) As Double
        If vod.Value31 >= 12 Then
            Return vod.Value30 / If(zahvatni, 1.8, 2.25)
        ElseIf vod.Value31 >= 8 Then
            Return vod.Value30 / If(zahvatni, 3.0, 3.75)
        End If
        Return 0
    End Function

    ''' <summary>
    ''' The impact factor k1 of a safety gear (Annex G, Table G.2) chosen in one of the main
    ''' window's lists: 5 for instantaneous safety gear, 3 for instantaneous safety gear with roller
    ''' or with buffered effect, 2 for progressive safety gear and for the rupture valve.
    ''' </summary>
    Private Function FaktorUdaraZahvatnog(ByVal tip As Object) As Double
        Dim glavni As podaciDizalo_Form = My.Forms.podaciDizalo_Form
        If tip Is glavni.sTrenutnimDjelovanjem_msg Then
            Return 5
        ElseIf tip Is glavni.sTrenutnimDjelovanjemIValjkom_msg OrElse tip Is glavni.sTrenutnimDjelovanjemIPrigusenjem_msg Then
            Return 3
        End If
        Return 2
    End Function

    ''' <summary>
    ''' One rail by EN 81-1 / EN 81-2 Annex G (EN 81-50 5.10). The loads' moments about the
    ''' suspension point, momentX = Σ F·(x − xS) and momentY = Σ F·(y − yS) in N·mm, are taken by
    ''' the guide shoes of n rails h apart: Fx = momentX / (n·h), Fy = momentY / (n/2·h). With the
    ''' bracket distance l: My = 3·Fx·l/16, Mx = 3·Fy·l/16, σy = My/Wy, σx = Mx/Wx, σm = σx + σy.
    ''' With the vertical force Fv and k3·M: σk = (Fv + k3·M)·ω/A, σ = σm + (Fv + k3·M)/A,
    ''' σc = σk + 0.9·σm. Flange bending σF = 1.85·Fx/c²; deflections δx = 0.7·Fx·l³/(48·E·Iy),
    ''' δy = 0.7·Fy·l³/(48·E·Ix).
    ''' </summary>
    Private Function ProracunajVodilicu(ByVal vod As RailProfile, ByVal n As Double, ByVal h As Double, ByVal l As Double, ByVal momentX As Double, ByVal momentY As Double, ByVal Fv As Double, ByVal k3M As Double, ByVal omega As Double) As RezultatVodilice
        Dim r As RezultatVodilice
        r.Fx = Abs(momentX) / (n * h)
        r.Fy = Abs(momentY) / (n / 2 * h)
        r.Fv = Fv
        r.My = 3 * r.Fx * l / 16
        r.Mx = 3 * r.Fy * l / 16
        r.sigmay = r.My / vod.Value28
        r.sigmax = r.Mx / vod.Value25
        r.sigmam = r.sigmax + r.sigmay
        r.sigmak = (Fv + k3M) * omega / vod.Value21
        r.sigma = r.sigmam + (Fv + k3M) / vod.Value21
        r.sigmac = r.sigmak + 0.9 * r.sigmam
        r.sigmaF = 1.85 * r.Fx / (vod.Value06 * vod.Value06)
        r.deltax = 0.7 * r.Fx * l ^ 3 / (48 * vod.Value32 * vod.Value27)
        r.deltay = 0.7 * r.Fy * l ^ 3 / (48 * vod.Value32 * vod.Value24)
        Return r
    End Function

    ''' <summary>
    ''' One load position of a car load case: 1 safety-gear operation, 2 normal running, 3 loading.
    ''' Coordinates in mm from the centre between the car rails, x across the rail plane and y
    ''' along it. The car's mass P acts at its centre C (xC, yC; moved by c_c away from the rails
    ''' when the car is cantilevered), the suspension point is S (xS, yS). In cases 1 and 2 the
    ''' rated load Q lies on three quarters of the floor, its centre moved from C by Dx/8 or Dy/8
    ''' towards the front, right, rear or left (position 0 to 3), and P and Q act with k1 of the car
    ''' safety gear or with k2; in case 3 P acts alone and the sill force FDn at entrance n
    ''' (xn, yn). The vertical force Fv of one rail is its own weight gn·q1·l_crt and the clips'
    ''' push-through force Fp, and in case 1 also Fk = k1·gn·(P + Q)/n; normal running is not
    ''' checked for buckling (σv instead of σk).
    ''' </summary>
    Private Function OpterecenjeKabine(ByVal slucaj As Integer, ByVal polozaj As Integer) As RezultatVodilice
        Dim xC As Double = hm + C_cL
        Dim yC As Double = hn
        Dim k As Double = 1
        Dim xQ, yQ, sila As Double
        If slucaj = 3 Then
            xQ = HgValues(polozaj)
            yQ = HhValues(polozaj)
            sila = HtValues(polozaj)
        Else
            k = If(slucaj = 1, FaktorUdaraZahvatnog(My.Forms.podaciDizalo_Form.SecondComboBox.SelectedItem), k2Vodilice)
            xQ = xC + _pomakTeretaX(polozaj) * HaValue / 8
            yQ = yC + _pomakTeretaY(polozaj) * HbValue / 8
            sila = k * StandardGravity * Q
        End If
        Dim tezina As Double = k * StandardGravity * P
        Dim Fv As Double = StandardGravity * RailCr.Value22 * _lCrt / 1000 + _fp
        If slucaj = 1 Then
            Fv += k * StandardGravity * (P + Q) / _nCr
        End If
        Dim r As RezultatVodilice = ProracunajVodilicu(RailCr, _nCr, HeValue, _lCr, tezina * (xC - ho) + sila * (xQ - ho), tezina * (yC - hp) + sila * (yQ - hp), Fv, ig * IdValue, If(slucaj = 2, 1, _omegaRCr))
        r.xQ = xQ
        r.yQ = yQ
        Return r
    End Function

    ''' <summary>
    ''' A counterweight load case: 1 safety-gear operation of the counterweight, 2 normal running,
    ''' 3 the jump of the counterweight when the car's safety gear stops the car. The counterweight's
    ''' mass G acts 10 % of its depth d_cw across and 5 % of its width w_cw along the rail plane
    ''' from the suspension point, with k1 of the counterweight's safety gear, with k2, or with k1
    ''' of the car's safety gear. Fv as for the car, with Fk = k1·gn·G/n in case 1; k3·M with the
    ''' counterweight's k3 and the auxiliary equipment force M.
    ''' </summary>
    Private Function OpterecenjeUtega(ByVal slucaj As Integer) As RezultatVodilice
        Dim glavni As podaciDizalo_Form = My.Forms.podaciDizalo_Form
        Dim k As Double
        Select Case slucaj
            Case 1
                k = FaktorUdaraZahvatnog(glavni.GetComboBox41.SelectedItem)
            Case 2
                k = k2Vodilice
            Case Else
                k = FaktorUdaraZahvatnog(glavni.SecondComboBox.SelectedItem)
        End Select
        Dim tezina As Double = k * StandardGravity * G
        Dim Fv As Double = StandardGravity * RailCwr.Value22 * _lCwrt / 1000 + _fp
        If slucaj = 1 Then
            Fv += tezina / _nCwr
        End If
        Return ProracunajVodilicu(RailCwr, _nCwr, LuValue, _lCwr, tezina * ekscentricitetDubineUtega * ls, tezina * ekscentricitetSirineUtega * lt, Fv, GgValue * IdValue, If(slucaj = 2, 1, _omegaRCwr))
    End Function

    ''' <summary>
    ''' Writes a load case into its boxes of the guide-rail window: the values (polja in the order
    ''' of RezultatVodilice.Vrijednosti, Nothing where the case shows no such value), the permissible
    ''' stress and deflection, and their comparison: σk (or σv), σm, σ, σc and σF against σperm, δx
    ''' and δy against δperm. A value within its limit gets ValidBackColor, one beyond it
    ''' InvalidBackColor, and the comparison label shows ≤ or &gt;.
    ''' </summary>
    Private Sub PrikaziSlucajVodilice(ByVal vrijednosti() As Double, ByVal polja() As TextBox, ByVal sigmaPermPolje As TextBox, ByVal deltaPermPolje As TextBox, ByVal sigmaUsporedba As Label, ByVal deltaUsporedba As Label, ByVal sigmaPerm As Double, ByVal deltaPerm As Double)
        Dim sigmaUredu As Boolean = True
        Dim deltaUredu As Boolean = True
        For i As Integer = 0 To polja.Length - 1
            If polja(i) IsNot Nothing Then
                ShowResult(polja(i), vrijednosti(i))
                If i >= 7 And i <= 11 Then
                    OznaciUsporedbu(polja(i), vrijednosti(i) <= sigmaPerm, sigmaUredu)
                ElseIf i >= 12 Then
                    OznaciUsporedbu(polja(i), vrijednosti(i) <= deltaPerm, deltaUredu)
                End If
            End If
        Next
        ShowResult(sigmaPermPolje, sigmaPerm)
        ShowResult(deltaPermPolje, deltaPerm)
        sigmaUsporedba.Text = If(sigmaUredu, ChrW(8804), ">")
        deltaUsporedba.Text = If(deltaUredu, ChrW(8804), ">")
    End Sub

    Private Sub OznaciUsporedbu(ByVal polje As TextBox, ByVal uGranici As Boolean, ByRef sveUGranici As Boolean)
        If uGranici Then
            polje.BackColor = InputValidator.ValidBackColor
        Else
            polje.BackColor = InputValidator.InvalidBackColor
            sveUGranici = False
        End If
    End Sub

    ''' <summary>
    ''' The largest value of each quantity over the given load positions.
    ''' </summary>
    Private Function NajveceVrijednosti(ByVal rezultati As List(Of RezultatVodilice)) As Double()
        Dim najvece() As Double = rezultati(0).Vrijednosti()
        For Each r As RezultatVodilice In rezultati
            Dim vrijednosti() As Double = r.Vrijednosti()
            For i As Integer = 0 To najvece.Length - 1
                najvece(i) = Max(najvece(i), vrijednosti(i))
            Next
        Next
        Return najvece
    End Function

    ''' <summary>
    ''' Empties result boxes of a case that does not apply.
    ''' </summary>
    Private Sub ObrisiPolja(ByVal polja() As TextBox)
        For Each polje As TextBox In polja
            If polje IsNot Nothing Then
                polje.Text = String.Empty
            End If
        Next
    End Sub

    ''' <summary>
    ''' A car load case in the guide-rail window: each load position (in case 3 each entrance) into
    ''' its own boxes, and the largest values of the positions that apply into the case's boxes,
    ''' compared with σperm1e (case 1) or σperm1 and with δperm. In case 3 only the entrances the
    ''' car has (the main window's entrance check boxes) apply.
    ''' Returns those largest values, or Nothing when no position applies.
    ''' </summary>
    Private Function PrikaziSlucajKabine(ByVal slucaj As Integer) As Double()
        Dim prozor As izracunVodilice_Form = My.Forms.izracunVodilice_Form
        Dim glavni As podaciDizalo_Form = My.Forms.podaciDizalo_Form
        Dim ulazi() As CheckBox = {glavni.InputOption1, glavni.InputOption2, glavni.InputOption3, glavni.InputOption4}
        Dim rezultati As New List(Of RezultatVodilice)
        For i As Integer = 0 To 3
            Dim r As RezultatVodilice = OpterecenjeKabine(slucaj, i)
            Dim polozaj() As TextBox
            Select Case slucaj
                Case 1
                    polozaj = {prozor.xQ_s1_TextBox(i), prozor.yQ_s1_TextBox(i), prozor.Fx_cr_s1_TextBox(i), prozor.Fy_cr_s1_TextBox(i), prozor.eMy_cr_s1_TextBox(i), prozor.eMx_cr_s1_TextBox(i), prozor.sigmax_cr_s1_TextBox(i), prozor.sigmay_cr_s1_TextBox(i), prozor.sigmam_cr_s1_TextBox(i), prozor.sigma_cr_s1_TextBox(i), prozor.sigmac_cr_s1_TextBox(i), prozor.sigmaF_cr_s1_TextBox(i), prozor.deltax_cr_s1_TextBox(i), prozor.deltay_cr_s1_TextBox(i)}
                Case 2
                    polozaj = {prozor.xQ_s2_TextBox(i), prozor.yQ_s2_TextBox(i), prozor.Fx_cr_s2_TextBox(i), prozor.Fy_cr_s2_TextBox(i), prozor.eMy_cr_s2_TextBox(i), prozor.eMx_cr_s2_TextBox(i), prozor.sigmax_cr_s2_TextBox(i), prozor.sigmay_cr_s2_TextBox(i), prozor.sigmam_cr_s2_TextBox(i), prozor.sigma_cr_s2_TextBox(i), Nothing, prozor.sigmaF_cr_s2_TextBox(i), prozor.deltax_cr_s2_TextBox(i), prozor.deltay_cr_s2_TextBox(i)}
                Case Else
                    polozaj = {prozor.xQ_s3_TextBox(i), prozor.yQ_s3_TextBox(i), prozor.Fx_cr_s3_TextBox(i), prozor.Fy_cr_s3_TextBox(i), prozor.eMy_cr_s3_TextBox(i), prozor.eMx_cr_s3_TextBox(i), prozor.sigmax_cr_s3_TextBox(i), prozor.sigmay_cr_s3_TextBox(i), prozor.sigmam_cr_s3_TextBox(i), prozor.sigma_cr_s3_TextBox(i), Nothing, prozor.sigmaF_cr_s3_TextBox(i), prozor.deltax_cr_s3_TextBox(i), prozor.deltay_cr_s3_TextBox(i)}
            End Select
            Dim vrijednosti() As Double = {r.xQ, r.yQ, r.Fx, r.Fy, r.My, r.Mx, r.sigmax, r.sigmay, r.sigmam, r.sigma, r.sigmac, r.sigmaF, r.deltax, r.deltay}
            For j As Integer = 0 To polozaj.Length - 1
                If polozaj(j) IsNot Nothing Then
                    ShowResult(polozaj(j), vrijednosti(j))
                End If
            Next
            If slucaj <> 3 OrElse ulazi(i).Checked Then
                rezultati.Add(r)
            End If
        Next

        Dim polja() As TextBox
        Select Case slucaj
            Case 1
                polja = {prozor.TextBoxSlot08, prozor.TextBoxSlot05, prozor.TextBoxSlot02, prozor.TextBoxSlot04, prozor.TextBoxSlot07, prozor.TextBoxSlot03, prozor.TextBoxSlot06, prozor.TextBoxSlot01, prozor.TextBox8, prozor.InputBox23, prozor.TextBox6, prozor.InputBox22, prozor.InputBox21, prozor.InputBox20}
            Case 2
                polja = {prozor.InputBox19, prozor.InputBox16, prozor.InputBox13, prozor.InputBox15, prozor.InputBox18, prozor.InputBox14, prozor.InputBox17, prozor.InputBox12, prozor.InputBox07, prozor.InputBox11, Nothing, prozor.InputBox10, prozor.InputBox09, prozor.InputBox08}
            Case Else
                polja = {prozor.InputBox06, prozor.InputBox03, prozor.FactorBox, prozor.InputBox02, prozor.InputBox05, prozor.InputBox01, prozor.InputBox04, prozor.ToleranceBox, prozor.TextBox212, prozor.ResultBox, Nothing, prozor.LimitBox, prozor.DeflectionBox, prozor.StressBox}
        End Select
        If rezultati.Count = 0 Then
            ObrisiPolja(polja)
            Return Nothing
        End If
        Dim najvece() As Double = NajveceVrijednosti(rezultati)
        Select Case slucaj
            Case 1
                PrikaziSlucajVodilice(najvece, polja, prozor.TextBox48, prozor.TextBox45, prozor.Label392, prozor.Label332, SigmaPerm1eCr, deltaPermSaZahvatnim)
            Case 2
                PrikaziSlucajVodilice(najvece, polja, prozor.TextBox54, prozor.TextBox51, prozor.Label382, prozor.Label322, SigmaPerm1Cr, deltaPermSaZahvatnim)
            Case Else
                PrikaziSlucajVodilice(najvece, polja, prozor.TextBox60, prozor.TextBox57, prozor.Label372, prozor.Label312, SigmaPerm1Cr, deltaPermSaZahvatnim)
        End Select
        Return najvece
    End Function

    ''' <summary>
    ''' The car rails in all three load cases, their slenderness and buckling factor in the
    ''' guide-rail window, and the largest forces of one car rail among the building loads: the
    ''' guide-shoe forces Fx and Fy of all cases and the vertical force in safety-gear operation.
    ''' </summary>
    Private Sub PrikaziVodiliceKabine()
        Dim prozor As izracunVodilice_Form = My.Forms.izracunVodilice_Form
        ShowResult(prozor.SafetyTextBox, _lambdaCr)
        ShowResult(prozor.LoadTextBox, _omegaRCr)
        Dim zahvatni() As Double = PrikaziSlucajKabine(1)
        Dim voznja() As Double = PrikaziSlucajKabine(2)
        Dim ukrcavanje() As Double = PrikaziSlucajKabine(3)
        Dim Fx As Double = Max(zahvatni(0), voznja(0))
        Dim Fy As Double = Max(zahvatni(1), voznja(1))
        If ukrcavanje IsNot Nothing Then
            Fx = Max(Fx, ukrcavanje(0))
            Fy = Max(Fy, ukrcavanje(1))
        End If
        Dim gradevina As opterecenjaGradevina_Form = My.Forms.opterecenjaGradevina_Form
        ShowResult(gradevina.FxCrTextBox, Fx)
        ShowResult(gradevina.FyCrTextBox, Fy)
        ShowResult(gradevina.FcrTextBox, zahvatni(2))
    End Sub

    ''' <summary>
    ''' The counterweight rails in all three load cases (safety-gear operation only when the
    ''' counterweight has safety gear, which the main window shows by enabling that case), their
    ''' slenderness and buckling factor, and their largest forces among the building loads.
    ''' </summary>
    Private Sub PrikaziVodiliceUtega()
        Dim prozor As izracunVodilice_Form = My.Forms.izracunVodilice_Form
        ShowResult(prozor.NormalWorkTextBox, _lambdaCwr)
        ShowResult(prozor.NormalLoadTextBox, _omegaRCwr)
        Dim zahvatniUtega As Boolean = prozor.GetSectionGroup().Enabled
        Dim deltaPerm As Double = If(zahvatniUtega, deltaPermSaZahvatnim, deltaPermBezZahvatnog)
        Dim zahvatniPolja() As TextBox = {prozor.TextBox1, prozor.TextBox21, prozor.TextBox18, prozor.TextBox20, prozor.TextBox23, prozor.TextBox19, prozor.TextBox22, prozor.TextBox17, prozor.TextBox142, prozor.TextBox16, prozor.TextBox122, prozor.TextBox15, prozor.TextBox14, prozor.TextBox13}
        Dim voznja() As Double = OpterecenjeUtega(2).Vrijednosti()
        Dim poskakivanje() As Double = OpterecenjeUtega(3).Vrijednosti()
        PrikaziSlucajVodilice(voznja, {prozor.TextBox12, prozor.TextBox09, prozor.TextBox06, prozor.TextBox08, prozor.TextBox11, prozor.TextBox07, prozor.TextBox10, prozor.TextBox05, prozor.TextBoxSlot21, prozor.TextBox04, Nothing, prozor.TextBox03, prozor.TextBox02, prozor.TextBox01}, prozor.FrontTextBox, prozor.RearTextBox, prozor.Label412, prozor.Label352, SigmaPerm1Cwr, deltaPerm)
        PrikaziSlucajVodilice(poskakivanje, {prozor.TextBoxSlot20, prozor.TextBoxSlot17, prozor.TextBoxSlot14, prozor.TextBoxSlot16, prozor.TextBoxSlot19, prozor.TextBoxSlot15, prozor.TextBoxSlot18, prozor.TextBoxSlot13, prozor.TextBox182, prozor.TextBoxSlot12, Nothing, prozor.TextBoxSlot11, prozor.TextBoxSlot10, prozor.TextBoxSlot09}, prozor.TextBox65, prozor.TextBox66, prozor.Label402, prozor.Label342, SigmaPerm1Cwr, deltaPerm)
        Dim Fx As Double = Max(voznja(0), poskakivanje(0))
        Dim Fy As Double = Max(voznja(1), poskakivanje(1))
        Dim Fv As Double = Max(voznja(2), poskakivanje(2))
        If zahvatniUtega Then
            Dim zahvatni() As Double = OpterecenjeUtega(1).Vrijednosti()
            PrikaziSlucajVodilice(zahvatni, zahvatniPolja, prozor.LeftTextBox, prozor.RightTextBox, prozor.Label422, prozor.Label362, MvValue, deltaPerm)
            Fx = Max(Fx, zahvatni(0))
            Fy = Max(Fy, zahvatni(1))
            Fv = zahvatni(2)
        Else
            ObrisiPolja(zahvatniPolja)
        End If
        Dim gradevina As opterecenjaGradevina_Form = My.Forms.opterecenjaGradevina_Form
        ShowResult(gradevina.FxCwrTextBox, Fx)
        ShowResult(gradevina.FyCwrTextBox, Fy)
        ShowResult(gradevina.FcwrTextBox, Fv)
    End Sub



    ' ---- Traction, ropes and sheaves ----

    ''' <summary>
    ''' Standard acceleration of free fall gn of EN 81, m/s².
    ''' </summary>
    Private Const StandardGravity As Double = 9.81

    ''' <summary>
    ''' Smallest ratio of sheave or pulley diameter to rope diameter (EN 81-1 9.2.1, EN 81-20
    ''' 5.5.2.3.1).
    ''' </summary>
    Private Const MinimumDiameterRatio As Double = 40

    ''' <summary>
    ''' Smallest safety factor of the ropes of a hydraulic lift (EN 81-2 9.2.2, EN 81-20 5.5.2.2).
    ''' </summary>
    Private Const HydraulicSafetyFactor As Double = 12

    ''' <summary>
    ''' Masses (kg) of the suspension ropes hanging from the traction sheave, set by
    ''' CalculateSuspension: on the car and on the counterweight side, with the car at the lowest
    ''' and at the highest landing.
    ''' </summary>
    Private _ropeCarSideCarLow As Double
    Private _ropeCarSideCarHigh As Double
    Private _ropeCwtSideCarLow As Double
    Private _ropeCwtSideCarHigh As Double

    ''' <summary>
    ''' The pulley groups as CalculatePtd reduces them: the masses (kg) of the pulleys that travel
    ''' with the car and the counterweight and of those in the compensation tension device, and the
    ''' masses equivalent to their rotating inertia (J / R², kg), for the car, counterweight and
    ''' tension-device pulleys referred to the car's motion, for the deflection pulleys to the
    ''' motion of the ropes.
    ''' </summary>
    Private _carPulleyMass As Double
    Private _carPulleyInertia As Double
    Private _cwtPulleyMass As Double
    Private _cwtPulleyInertia As Double
    Private _carDeflectionInertia As Double
    Private _cwtDeflectionInertia As Double
    Private _tensionPulleyMass As Double
    Private _tensionPulleyInertia As Double

    ''' <summary>
    ''' The groove of the traction sheave, as the five groove buttons of the main window choose it.
    ''' </summary>
    Private Enum GrooveKind
        SemiCircular
        SemiCircularUndercut
        VHardened
        VUndercutHardened
        VUndercut
    End Enum

    ''' <summary>
    ''' Traction of the ropes in the grooves (EN 81-1 Annex M, EN 81-50 5.11): T1/T2 against e^(fα)
    ''' in five cases. 1 loading: 125 % of the rated load at the lowest landing, μ = 0.1. 2 and 3
    ''' emergency braking with ae: the loaded car going down at the lowest landing, the empty car
    ''' going up at the highest, μ = 0.1 / (1 + v/10), v the rope speed. 4 starting and stopping
    ''' with a, the worse of the loaded car at the lowest and the empty car at the highest landing,
    ''' μ as in braking. 5 car stalled: the counterweight on its buffers, the empty car at the
    ''' highest landing, μ = 0.2, where T1/T2 must not stay below e^(fα). In 1 to 4 T1 is the
    ''' larger rope force and T1/T2 must not exceed e^(fα); f follows the groove.
    ''' </summary>
    Public Sub CalculateTraction()
        Dim ratedLoad As Double = Q
        Dim brakingMu As Double = 0.1 / (1 + vb * RopingRatio / 10)
        With My.Forms.izracunPogonUzadTrakcija_Form
            ShowTractionCase(.t1Section1TextBox, .t2Section1TextBox, .t1T2Section1TextBox, .extraT1T2Section1TextBox, .vsFSection1TextBox, .vsMiSection1TextBox,
                             CarSideForce(1.25 * ratedLoad, False, 0, 0), CwtSideForce(False, 0, 0, False), 0.1, False)
            ShowTractionCase(.t1Section2TextBox, .t2Section2TextBox, .t1T2Section2TextBox, .extraT1T2Section2TextBox, .vsFSection2TextBox, .vsMiSection2TextBox,
                             CarSideForce(ratedLoad, False, dq, -1), CwtSideForce(False, -dq, 1, False), brakingMu, False)
            ShowTractionCase(.t1Section3TextBox, .t2Section3TextBox, .t1T2Section3TextBox, .extraT1T2Section3TextBox2, .vsFSection3TextBox, .vsMiSection3TextBox,
                             CarSideForce(0, True, -dq, 1), CwtSideForce(True, dq, -1, False), brakingMu, False)
            Dim loadedCar As Double = CarSideForce(ratedLoad, False, dp, 1)
            Dim loadedCwt As Double = CwtSideForce(False, -dp, -1, False)
            Dim emptyCar As Double = CarSideForce(0, True, -dp, -1)
            Dim emptyCwt As Double = CwtSideForce(True, dp, 1, False)
            If Max(loadedCar, loadedCwt) / Min(loadedCar, loadedCwt) >= Max(emptyCar, emptyCwt) / Min(emptyCar, emptyCwt) Then
                ShowTractionCase(.t1Section4TextBox, .t2Section4TextBox, .t1T2Section4TextBox, .extraT1T2Section4TextBox, .vsFSection4TextBox, .vsMiSection4TextBox,
                                 loadedCar, loadedCwt, brakingMu, False)
            Else
                ShowTractionCase(.t1Section4TextBox, .t2Section4TextBox, .t1T2Section4TextBox, .extraT1T2Section4TextBox, .vsFSection4TextBox, .vsMiSection4TextBox,
                                 emptyCar, emptyCwt, brakingMu, False)
            End If
            ShowTractionCase(.t1Section5TextBox, .t2Section5TextBox, .t1T2Section5TextBox, .extraT1T2Section5TextBox, .vsFSection5TextBox2, .vsMiSection5TextBox,
                             CarSideForce(0, True, 0, 0), CwtSideForce(True, 0, 0, True), 0.2, True)
        End With
    End Sub

    ''' <summary>
    ''' Safety factor of the suspension ropes (EN 81-1 Annex N, EN 81-50 5.12): Sf = nr · Frbl / T,
    ''' T the larger static rope force at the sheave with the rated load at the lowest landing,
    ''' against the smallest factor from Neq and Dt/dr and against 12 or 16 (_sfMinEn81).
    ''' Neq = Neq(t) + Neq(p), Neq(t) from the groove table, Neq(p) = Kp · (Nps + 4 · Npr),
    ''' Kp = (Dt / Dp)⁴ with Dp the mean diameter of the pulleys the ropes pass (car side, counterweight
    ''' side and all), Npr the reverse bends entered for both sides and Nps the other pulleys. D/d
    ''' of the traction sheave goes against 40.
    ''' </summary>
    Public Sub CalculateRopeLoad()
        Dim diameterRatio As Double = ip / dr
        Dim carPulleys As Double = es + fa
        Dim cwtPulleys As Double = Count04 + fe
        Dim reverseBends As Double = EgValue + EiValue
        Dim simpleBends As Double = carPulleys + cwtPulleys - reverseBends
        Dim kpAll As Double = PulleyFactor(es * et + fa * fb + Count04 * ex + fe * ff, carPulleys + cwtPulleys)
        Dim neqGroove As Double = GrooveNeq()
        Dim neqPulleys As Double = kpAll * (simpleBends + 4 * reverseBends)
        Dim neq As Double = neqGroove + neqPulleys
        Dim minimumFactor As Double = 10 ^ (2.6834 - Log10(695850000.0 * neq / diameterRatio ^ 8.567) / Log10(77.09 * diameterRatio ^ -2.894))
        Dim safetyFactor As Double = nr * Frbl / StaticRopeForce()
        With My.Forms.izracunPogonUzadTrakcija_Form
            ShowChecked(.sfTextBox, safetyFactor, safetyFactor >= Max(minimumFactor, _sfMinEn81))
            ShowResult(.sfMinTextBox, minimumFactor)
            .sfMinEn81TextBox.Text = _sfMinEn81.ToString
            ShowResult(.neqTextBox, neq)
            ShowResult(.neqTTextBox, neqGroove)
            ShowResult(.neqPTextBox, neqPulleys)
            ShowResult(.kpCTextBox, PulleyFactor(es * et + fa * fb, carPulleys))
            ShowResult(.kpCwTextBox2, PulleyFactor(Count04 * ex + fe * ff, cwtPulleys))
            ShowResult(.kpFsTextBox2, kpAll)
            .nprFsTextBox.Text = reverseBends.ToString
            .npsFsTextBox.Text = simpleBends.ToString
            ShowResult(.ddMinTextBox, MinimumDiameterRatio)
            ShowChecked(.dtsDrTextBox, diameterRatio, diameterRatio >= MinimumDiameterRatio)
        End With
    End Sub

    ''' <summary>
    ''' Specific pressure of the ropes in the grooves of the traction sheave (EN 81-1:1985 9.3):
    ''' p = T / (nr · dr · Dt) · 8 cos(β/2) / (π − β − sin β) for semicircular grooves, β = 0 without
    ''' undercut, and · 4.5 / sin(γ/2) for V-grooves, T the larger static rope force at the sheave
    ''' with the rated load at the lowest landing, against (12.5 + 4 vc) / (1 + vc), vc the rope speed.
    ''' </summary>
    Public Sub CalculateRopeSafety()
        Dim grooveShape As Double
        Select Case SelectedGroove()
            Case GrooveKind.SemiCircular
                grooveShape = 8 / PI
            Case GrooveKind.SemiCircularUndercut
                grooveShape = 8 * Cos(Beta / 2) / (PI - Beta - Sin(Beta))
            Case Else
                grooveShape = 4.5 / Sin(Gamma / 2)
        End Select
        Dim pressure As Double = StaticRopeForce() / (nr * dr * ip) * grooveShape
        Dim ropeSpeed As Double = vb * RopingRatio
        Dim permitted As Double = (12.5 + 4 * ropeSpeed) / (1 + ropeSpeed)
        With My.Forms.izracunPogonUzadTrakcija_Form
            ShowChecked(.pgTextBox2, pressure, pressure <= permitted)
            ShowResult(.pgdTextBox, permitted)
        End With
    End Sub

    ''' <summary>
    ''' Drive figures: the car speed v0 = π · Dt · n / (60 · iR · r) from the motor speed n and the
    ''' gear ratio iR = vn / vo (1 without a gearbox), the motor torque Mel = F · Dt/2 / (iR · η)
    ''' and power Pel = F · π · Dt · n / (60 · iR · η), F the larger static out-of-balance force at
    ''' the sheave (loaded car at the lowest or empty car at the highest landing), and the load SL
    ''' on the sheave shaft, both rope forces with the loaded car at the lowest landing, twice that
    ''' with double wrap.
    ''' </summary>
    Public Sub CalculateEfficiency()
        Dim ratedLoad As Double = Q
        Dim gearRatio As Double = If(My.Forms.podaciDizalo_Form.GetGroupBox24.Enabled, vn / vo, 1)
        Dim sheaveTurns As Double = ik / gearRatio / 60
        Dim loadedCar As Double = CarSideForce(ratedLoad, False, 0, 0)
        Dim loadedCwt As Double = CwtSideForce(False, 0, 0, False)
        Dim outOfBalance As Double = Max(loadedCar - loadedCwt, CwtSideForce(True, 0, 0, False) - CarSideForce(0, True, 0, 0))
        Dim shaftLoad As Double = loadedCar + loadedCwt
        If My.Forms.podaciDizalo_Form.GetCheckBox02.Checked Then
            shaftLoad = 2 * shaftLoad
        End If
        With My.Forms.izracunPogonUzadTrakcija_Form
            ShowResult(.slTextBox2, shaftLoad)
            ShowResult(.v0TextBox2, PI * ip / 1000 * sheaveTurns / RopingRatio)
            ShowResult(.melTextBox, outOfBalance * ip / 2000 / (gearRatio * hz))
            ShowResult(.pelTextBox, outOfBalance * PI * ip / 1000 * sheaveTurns / hz / 1000)
        End With
    End Sub

    ''' <summary>
    ''' Ropes of an indirect hydraulic lift, on the hydraulic window while its safety-factor group is
    ''' in use: D/d of the pulley on the ram head (dPh / dr) against 40, and the safety factor
    ''' Sf = nr · Frbl / ((P + Q + GL + nr · qs · z6) · gn) against 12.
    ''' </summary>
    Public Sub CalculatePressure()
        With My.Forms.izracunHidraulicniPogon_Form
            If .FaktorSigurnostiGroupBox.Enabled Then
                Dim ratedLoad As Double = Q
                Dim diameterRatio As Double = ji / dr
                Dim safetyFactor As Double = nr * Frbl / ((P + ratedLoad + hy + nr * qs * Z6) * StandardGravity)
                ShowResult(.DDminTextBox, MinimumDiameterRatio)
                ShowChecked(.DPhDrTextBox, diameterRatio, diameterRatio >= MinimumDiameterRatio)
                ShowChecked(.SfHTextBox, safetyFactor, safetyFactor >= HydraulicSafetyFactor)
                ShowResult(.SfMinEn81TextBox, HydraulicSafetyFactor)
            End If
        End With
    End Sub

    ''' <summary>
    ''' Masses of the suspension ropes (nr · qs · length) hanging from the traction sheave: on the car
    ''' side z1 with the car at the lowest landing and z3 with it at the highest, on the
    ''' counterweight side z4 with the car at the lowest landing and z2 with it at the highest
    ''' (z3 and z4 are in use with the machine below or beside the well).
    ''' </summary>
    Public Sub CalculateSuspension()
        Dim ropesPerMetre As Double = nr * qs
        _ropeCarSideCarLow = ropesPerMetre * Z1
        _ropeCarSideCarHigh = ropesPerMetre * Z3
        _ropeCwtSideCarLow = ropesPerMetre * Z4
        _ropeCwtSideCarHigh = ropesPerMetre * Z2
        RecalculateRopeForces()
    End Sub

    ''' <summary>
    ''' Reduces the pulley groups, each a count with the diameter (mm), mass (kg) and moment of
    ''' inertia J (kg·m²) of one pulley: the car pulleys (Pc), counterweight pulleys (Pcw), the
    ''' deflection pulleys of both sides (DPc, DPcw) and the pulleys of the compensation tension
    ''' device (PTD).
    ''' </summary>
    Public Sub CalculatePtd()
        _carPulleyMass = fa * fc
        _carPulleyInertia = PulleyInertia(fa, fb, fd)
        _cwtPulleyMass = fe * fg
        _cwtPulleyInertia = PulleyInertia(fe, ff, fh)
        _carDeflectionInertia = PulleyInertia(es, et, ev)
        _cwtDeflectionInertia = PulleyInertia(Count04, ex, ez)
        _tensionPulleyMass = fi * fk
        _tensionPulleyInertia = PulleyInertia(fi, fj, fl)
        RecalculateRopeForces()
    End Sub

    Public Sub CalculateSheaveDiameter()
        ' Queued with P and BF alone; neither the code nor a window shows what it computes.
    End Sub

    Public Sub CalculatePc()
        ' Queued with the rope diameter alone; neither the code nor a window shows what it computes.
    End Sub

    Public Sub CalculatePcw()
        ' Queued with the rope diameter alone; neither the code nor a window shows what it computes.
    End Sub

    ''' <summary>
    ''' How far the car sinks at the lowest landing when the rated load comes in (STR, mm): the
    ''' stretch Q · gn · z1 / (r · nr · Eyg · A) of the ropes, A = π · dr² / 4.
    ''' </summary>
    Public Sub CalculateDeflection()
        Dim ratedLoad As Double = Q
        Dim ropeSection As Double = PI * dr ^ 2 / 4
        ShowResult(My.Forms.izracunPogonUzadTrakcija_Form.strTextBox2, ratedLoad * StandardGravity * Z1 * 1000 / (RopingRatio * nr * vi * ropeSection))
    End Sub

    Public Sub CalculateRopeForceCwt()
        ' Queued with BF alone; neither the code nor a window shows what it computes.
    End Sub

    Public Sub CalculateRopeSpacing()
        ' Queued only by dep_razmak_uznice_RadioButton, which nothing calls; no box shows a result.
    End Sub

    ''' <summary>
    ''' Queues the routines that read the rope masses and pulley groups, so that they run after
    ''' CalculateSuspension and CalculatePtd in the same pass even where they had run before them.
    ''' </summary>
    Private Sub RecalculateRopeForces()
        Recalculate(AddressOf CalculateTraction)
        Recalculate(AddressOf CalculateRopeLoad)
        Recalculate(AddressOf CalculateRopeSafety)
        Recalculate(AddressOf CalculateEfficiency)
    End Sub

    ''' <summary>
    ''' Shows one load case of the traction check. Outside the stalled case T1 is the larger of the
    ''' two rope forces; in the stalled case it is the car side's.
    ''' </summary>
    Private Sub ShowTractionCase(ByVal t1Box As TextBox, ByVal t2Box As TextBox, ByVal ratioBox As TextBox, ByVal limitBox As TextBox, ByVal frictionBox As TextBox, ByVal muBox As TextBox,
                                 ByVal carForce As Double, ByVal cwtForce As Double, ByVal mu As Double, ByVal stalled As Boolean)
        Dim t1 As Double = Max(carForce, cwtForce)
        Dim t2 As Double = Min(carForce, cwtForce)
        If stalled Then
            t1 = carForce
            t2 = cwtForce
        End If
        Dim f As Double = GrooveFrictionFactor(mu, stalled)
        Dim limit As Double = Exp(f * iq)
        ShowResult(t1Box, t1)
        ShowResult(t2Box, t2)
        If stalled Then
            ShowChecked(ratioBox, t1 / t2, t1 / t2 >= limit)
        Else
            ShowChecked(ratioBox, t1 / t2, t1 / t2 <= limit)
        End If
        ShowResult(limitBox, limit)
        ShowResult(frictionBox, f)
        ShowResult(muBox, mu)
    End Sub

    ''' <summary>
    ''' Force (N) in all the ropes at the traction sheave on the car side: the car with the given
    ''' load and its pulleys, at the highest landing also the compensation (GK) and the travelling
    ''' cable (GL) hanging from it, half the compensation tension device (GKR and its pulleys), and
    ''' the ropes. acceleration (m/s²) is the car's, positive upwards; direction is 1 while the car
    ''' goes up, -1 down and 0 at rest, so that the guide friction FRc (uk % of the weight of the
    ''' car and load) opposes the motion.
    ''' </summary>
    Private Function CarSideForce(ByVal load As Double, ByVal carAtTop As Boolean, ByVal acceleration As Double, ByVal direction As Integer) As Double
        Dim moving As Double = P + load + _carPulleyMass
        Dim ropes As Double = _ropeCarSideCarLow
        If carAtTop Then
            moving = moving + MaValue + hy
            ropes = _ropeCarSideCarHigh
        End If
        Dim friction As Double = direction * uk / 100 * (P + load) * StandardGravity
        Return SideForce(moving, _carPulleyInertia + _tensionPulleyInertia / 2, (LzValue + _tensionPulleyMass) / 2, ropes, _carDeflectionInertia, acceleration, friction)
    End Function

    ''' <summary>
    ''' Force (N) in all the ropes at the traction sheave on the counterweight side, as for the car:
    ''' the counterweight G with its pulleys, with the car at the lowest landing also the
    ''' compensation, and half the tension device; FRcw is ul % of G. acceleration and direction are
    ''' the counterweight's. With the counterweight on its buffers only the ropes hang there.
    ''' </summary>
    Private Function CwtSideForce(ByVal carAtTop As Boolean, ByVal acceleration As Double, ByVal direction As Integer, ByVal onBuffers As Boolean) As Double
        Dim ropes As Double = _ropeCwtSideCarLow
        If carAtTop Then
            ropes = _ropeCwtSideCarHigh
        End If
        If onBuffers Then
            Return SideForce(0, 0, 0, ropes, _cwtDeflectionInertia, acceleration, 0)
        End If
        Dim moving As Double = G + _cwtPulleyMass
        If Not carAtTop Then
            moving = moving + MaValue
        End If
        Dim friction As Double = direction * ul / 100 * G * StandardGravity
        Return SideForce(moving, _cwtPulleyInertia + _tensionPulleyInertia / 2, (LzValue + _tensionPulleyMass) / 2, ropes, _cwtDeflectionInertia, acceleration, friction)
    End Function

    ''' <summary>
    ''' Rope force at the sheave from one side (N): the masses hanging on the roping factor r with
    ''' their weight and inertia, rotating pulleys that move with them, the resting tension device,
    ''' the friction, and the ropes and deflection pulleys, which move r times as fast.
    ''' </summary>
    Private Function SideForce(ByVal moving As Double, ByVal rotating As Double, ByVal resting As Double, ByVal ropes As Double, ByVal deflection As Double, ByVal acceleration As Double, ByVal friction As Double) As Double
        Return (moving * (StandardGravity + acceleration) + rotating * acceleration + resting * StandardGravity + friction) / RopingRatio _
            + ropes * StandardGravity + (ropes + deflection) * RopingRatio * acceleration
    End Function

    ''' <summary>
    ''' The larger of the static rope forces at the sheave with the rated load at the lowest landing.
    ''' </summary>
    Private Function StaticRopeForce() As Double
        Dim ratedLoad As Double = Q
        Return Max(CarSideForce(ratedLoad, False, 0, 0), CwtSideForce(False, 0, 0, False))
    End Function

    ''' <summary>
    ''' Friction factor f of the groove for the friction coefficient μ (EN 81-1 M.2.2.1): 4μ/π for
    ''' semicircular grooves, μ · 4 (1 − sin(β/2)) / (π − β − sin β) with an undercut, μ / sin(γ/2)
    ''' for hardened V-grooves and, in the stalled case, for V-grooves that are not hardened.
    ''' </summary>
    Private Function GrooveFrictionFactor(ByVal mu As Double, ByVal stalled As Boolean) As Double
        Select Case SelectedGroove()
            Case GrooveKind.SemiCircular
                Return mu * 4 / PI
            Case GrooveKind.SemiCircularUndercut
                Return mu * 4 * (1 - Sin(Beta / 2)) / (PI - Beta - Sin(Beta))
            Case GrooveKind.VUndercut
                If Not stalled Then
                    Return mu * 4 * (1 - Sin(Beta / 2)) / (PI - Beta - Sin(Beta))
                End If
        End Select
        Return mu / Sin(Gamma / 2)
    End Function

    ''' <summary>
    ''' Neq(t) of the groove (EN 81-1 Table N.1, EN 81-50): 1 for semicircular grooves, from the
    ''' V-groove column by γ for V-grooves without undercut and from the undercut column by β for
    ''' every groove with an undercut, interpolated linearly in the working tables.
    ''' </summary>
    Private Function GrooveNeq() As Double
        Select Case SelectedGroove()
            Case GrooveKind.SemiCircular
                Return 1
            Case GrooveKind.VHardened
                Return Interpolate(_gammaTableInUse, _gammaNeqtTableInUse, Gamma * 180 / PI)
        End Select
        Return Interpolate(_betaTableInUse, _betaNeqtTableInUse, Beta * 180 / PI)
    End Function

    ''' <summary>
    ''' Linear interpolation in a table of rising angles; outside it the end value holds.
    ''' </summary>
    Private Function Interpolate(ByVal angles() As Double, ByVal values() As Double, ByVal angle As Double) As Double
        If angle <= angles(0) Then
            Return values(0)
        End If
        For i As Integer = 1 To angles.Length - 1
            If angle <= angles(i) Then
                Return values(i - 1) + (values(i) - values(i - 1)) * (angle - angles(i - 1)) / (angles(i) - angles(i - 1))
            End If
        Next
        Return values(angles.Length - 1)
    End Function

    ''' <summary>
    ''' The groove chosen on the main window; with no button checked, semicircular.
    ''' </summary>
    Private Function SelectedGroove() As GrooveKind
        With My.Forms.podaciDizalo_Form
            If .GetRadioButton19.Checked Then
                Return GrooveKind.SemiCircularUndercut
            ElseIf .GetRadioButton18.Checked Then
                Return GrooveKind.VHardened
            ElseIf .GetOptionButton02.Checked Then
                Return GrooveKind.VUndercutHardened
            ElseIf .GetOptionButton03.Checked Then
                Return GrooveKind.VUndercut
            End If
        End With
        Return GrooveKind.SemiCircular
    End Function

    ''' <summary>
    ''' Kp = (Dt / Dp)⁴, Dp the mean of the pulley diameters (their sum over count); 0 with no pulley.
    ''' </summary>
    Private Function PulleyFactor(ByVal diameterSum As Double, ByVal count As Double) As Double
        If count = 0 Then
            Return 0
        End If
        Return (ip / (diameterSum / count)) ^ 4
    End Function

    ''' <summary>
    ''' Mass equivalent to the inertia of count pulleys, count · J / R² (kg), R half the diameter
    ''' in mm; 0 with no pulley.
    ''' </summary>
    Private Function PulleyInertia(ByVal count As Double, ByVal diameter As Double, ByVal inertia As Double) As Double
        If count = 0 Then
            Return 0
        End If
        Return count * inertia / (diameter / 2000) ^ 2
    End Function

    ''' <summary>
    ''' Shows a result in a window's box in the display format of the main window.
    ''' </summary>
    Private Sub ShowResult(ByVal box As TextBox, ByVal value As Double)
        box.Text = value.ToString(StringLookup.GetString(-457088206))
    End Sub

    ''' <summary>
    ''' Shows a result that is checked against its limit, in the colour the report reads: valid
    ''' when the check is met, invalid when it is not.
    ''' </summary>
    Private Sub ShowChecked(ByVal box As TextBox, ByVal value As Double, ByVal passes As Boolean)
        ShowResult(box, value)
        If passes Then
            box.BackColor = InputValidator.ValidBackColor
        Else
            box.BackColor = InputValidator.InvalidBackColor
        End If
    End Sub



    ' ---- Hydraulic drive ----

    ''' <summary>
    ''' EN 81-2 Annex K (EN 81-50 5.12): the wall thickness is designed for 2.3 times the full-load
    ''' pressure, 2.3 being the factor of friction losses (1.15) times that of pressure peaks (2),
    ''' with the safety factor 1.7 referred to the proof stress, plus e0 = 1.0 mm for walls and
    ''' cylinder bases.
    ''' </summary>
    Private Const faktorTrenjaHidraulike As Double = 1.15
    Private Const faktorTlacnihUdaraHidraulike As Double = 2
    Private Const faktorSigurnostiHidraulike As Double = 1.7
    Private Const dodatakStijenkeHidraulike As Double = 1
    ''' <summary>
    ''' The pressure relief valve limits the pressure to 140 % of the full-load pressure, and the
    ''' buckling force Fs carries the same factor 1.4.
    ''' </summary>
    Private Const faktorPrekotlakaHidraulike As Double = 1.4
    ''' <summary>
    ''' Share of the ram's own mass in the buckling force, and the stress of the short-ram buckling
    ''' formula at the limit slenderness (N/mm²).
    ''' </summary>
    Private Const udioMaseKlipaHidraulike As Double = 0.64
    Private Const naprezanjeTetmajerHidraulike As Double = 210

    ''' <summary>
    ''' The hydraulic window: pressures p0, p100 and pmax, the coefficients of the wall-thickness
    ''' formula, the cylinder wall check, the ram stages and their buckling check, and the
    ''' equivalent ram of a telescopic jack without guiding.
    ''' </summary>
    Public Sub CalculateHydraulics()
        Dim p100 As Double = TlakHidraulike(Q)
        With My.Forms.izracunHidraulicniPogon_Form
            ShowResult(.P0TextBox, TlakHidraulike(0))
            ShowResult(.P100TextBox, p100)
            ShowResult(.PmaxTextBox, (faktorPrekotlakaHidraulike * p100))
            ShowResult(.FaktorTrenjaHidraulikaTextBox, faktorTrenjaHidraulike)
            ShowResult(.FaktorSigurnostiHidraulikaTextBox, faktorSigurnostiHidraulike)
            ShowResult(.LRtTextBox, lb)

            Dim ie As Double
            Dim lambdaE As Double = EkvivalentnaVitkostKlipa(ie)
            If Double.IsNaN(lambdaE) Then
                .IeTextBox.Text = String.Empty
                .LambdaeTextBox.Text = String.Empty
            Else
                ShowResult(.IeTextBox, ie)
                ShowResult(.LambdaeTextBox, lambdaE)
            End If
        End With
        CalculateCylinder()
        CalculatePiston1()
        CalculatePiston2()
        CalculatePiston3()
    End Sub

    ''' <summary>
    ''' Cylinder wall: e ≥ 2.3 · 1.7 · p · D / (2 · Rp0.2) + e0, with the full-load pressure p, the
    ''' cylinder diameter d_cyl and its proof stress; the wall edn_cyl is coloured by the check.
    ''' </summary>
    Public Sub CalculateCylinder()
        Dim ednMin As Double = MinimalnaStijenkaHidraulike(iz, jl)
        With My.Forms.izracunHidraulicniPogon_Form
            ShowResult(.EdnCylMinTextBox, ednMin)
            ShowChecked(.EdnCylTextBox, jb, jb >= ednMin)
        End With
    End Sub

    Public Sub CalculatePiston1()
        IzracunajStupanjKlipa(1)
    End Sub

    Public Sub CalculatePiston2()
        IzracunajStupanjKlipa(2)
    End Sub

    Public Sub CalculatePiston3()
        IzracunajStupanjKlipa(3)
    End Sub

    Public Sub CalculateOilTemperature()
        ' The code shows nothing of what this computes: no window has a box for the oil temperatures.
    End Sub

    Public Sub CylinderHeadCalculation1()
        ' The code shows nothing of what this computes: CylinderHeadForm has no controls.
    End Sub

    Public Sub CylinderHeadCalculation2()
        ' The code shows nothing of what this computes: CylinderHeadForm has no controls.
    End Sub

    Public Sub CylinderHeadCalculation3()
        ' The code shows nothing of what this computes: CylinderHeadForm has no controls.
    End Sub

    Public Sub CylinderHeadCalculation4()
        ' The code shows nothing of what this computes: CylinderHeadForm has no controls.
    End Sub

    Public Sub CylinderHeadCalculation5()
        ' The code shows nothing of what this computes: CylinderHeadForm has no controls.
    End Sub

    ''' <summary>
    ''' Ram stage n (1 is the innermost; ks to kw at index n - 1): cross-section Ap and second
    ''' moment of area J of the tube d, d - 2·edn, radius of gyration i, slenderness λ = l / i,
    ''' the wall the full-load pressure needs, the buckling force
    ''' Fs = 1.4 · gn · (cm · (P + Q) / n_cyl + 0.64 · m_n + m of the inner stages + Prh) and its
    ''' limit. A stage the chosen number of stages leaves out shows nothing.
    ''' </summary>
    Private Sub IzracunajStupanjKlipa(ByVal n As Integer)
        Dim polja() As TextBox
        With My.Forms.izracunHidraulicniPogon_Form
            Select Case n
                Case 1
                    polja = New TextBox() {.Ap1TextBox, .J1TextBox, .I1TextBox, .Lambda1TextBox, .EdnMin1TextBox, .F51TextBox, .F5Gran1TextBox}
                Case 2
                    polja = New TextBox() {.Ap2TextBox, .J2TextBox, .I2TextBox, .Lambda2TextBox, .EdnMin2TextBox, .F52TextBox, .F5Gran2TextBox}
                Case Else
                    polja = New TextBox() {.Ap3TextBox, .J3TextBox, .I3TextBox, .Lambda3TextBox, .EdnMin3TextBox, .F53TextBox, .F5Gran3TextBox}
            End Select
        End With

        If n > BrojStupnjevaKlipa() Then
            For Each polje As TextBox In polja
                polje.Text = String.Empty
                polje.BackColor = SystemColors.Control
            Next
            Exit Sub
        End If

        Dim k As Integer = n - 1
        Dim povrsina As Double = PovrsinaStupnjaKlipa(k)
        Dim momentTromosti As Double = MomentTromostiStupnjaKlipa(k)
        Dim polumjerTromosti As Double = Sqrt(momentTromosti / povrsina)
        Dim vitkost As Double = kv(k) / polumjerTromosti
        Dim ednMin As Double = MinimalnaStijenkaHidraulike(ks(k), kq)

        Dim masaUnutarnjih As Double = 0
        For i As Integer = 0 To k - 1
            masaUnutarnjih += kw(i)
        Next
        Dim silaIzvijanja As Double = faktorPrekotlakaHidraulike * StandardGravity * (RopingRatio * (P + Q) / Ntp + udioMaseKlipaHidraulike * kw(k) + masaUnutarnjih + MasaGlaveKlipaHidraulike())

        ' A telescopic jack without guiding buckles as one equivalent ram.
        Dim ie As Double
        Dim vitkostProvjere As Double = EkvivalentnaVitkostKlipa(ie)
        If Double.IsNaN(vitkostProvjere) Then vitkostProvjere = vitkost
        Dim granicnaSila As Double = GranicnaSilaIzvijanjaKlipa(povrsina, vitkostProvjere)

        ShowResult(polja(0), povrsina)
        ShowResult(polja(1), momentTromosti)
        ShowResult(polja(2), polumjerTromosti)
        ShowResult(polja(3), vitkost)
        ShowChecked(polja(4), ednMin, kt(k) >= ednMin)
        ShowChecked(polja(5), silaIzvijanja, silaIzvijanja <= granicnaSila)
        ShowResult(polja(6), granicnaSila)
    End Sub

    ''' <summary>
    ''' Static pressure in the cylinder (N/mm²) with the car at rest carrying the load q (kg): the
    ''' car and load through the roping (cm = RopingRatio), the ram stages in use and the ram head
    ''' (Prh) shared by the n_cyl cylinders (Ntp), on the area of the innermost ram d1.
    ''' </summary>
    Private Function TlakHidraulike(ByVal q As Double) As Double
        Dim masaKlipa As Double = 0
        For i As Integer = 0 To BrojStupnjevaKlipa() - 1
            masaKlipa += kw(i)
        Next
        Return StandardGravity * (RopingRatio * (P + q) / Ntp + masaKlipa + MasaGlaveKlipaHidraulike()) / (PI * ks(0) ^ 2 / 4)
    End Function

    ''' <summary>
    ''' Least wall of a tube of diameter d (mm) under the full-load pressure, for proof stress rp02.
    ''' </summary>
    Private Function MinimalnaStijenkaHidraulike(ByVal d As Double, ByVal rp02 As Double) As Double
        Return faktorTrenjaHidraulike * faktorTlacnihUdaraHidraulike * faktorSigurnostiHidraulike * TlakHidraulike(Q) * d / (2 * rp02) + dodatakStijenkeHidraulike
    End Function

    ''' <summary>
    ''' Largest buckling force a ram of cross-section a (mm²) takes at slenderness lambda, with Rm,
    ''' Rp0.2 and E of the ram: π² · E · A / (2 · λ²) from the limit slenderness
    ''' λn = π · √(E / (0.8 · Rp0.2)) on, below it A / 2 · (Rm - (Rm - 210) · (λ / λn)²).
    ''' </summary>
    Private Function GranicnaSilaIzvijanjaKlipa(ByVal a As Double, ByVal lambda As Double) As Double
        Dim lambdaN As Double = PI * Sqrt(kr / (0.8 * kq))
        If lambda >= lambdaN Then
            Return PI ^ 2 * kr * a / (2 * lambda ^ 2)
        End If
        Return a / 2 * (kp - (kp - naprezanjeTetmajerHidraulike) * (lambda / lambdaN) ^ 2)
    End Function

    ''' <summary>
    ''' Slenderness λe = l_rt / ie of the equivalent ram of a telescopic jack without guiding, and its
    ''' radius of gyration ie = √(Je / A) on the outermost stage: Je = φ · J2, φ = 1.25 · ν - 0.2,
    ''' ν = √(J1 / J2) for two stages; Je = φ · J3, φ = 1.5 · ν - 0.5, ν = √(J1 / J3) for three.
    ''' NaN for a single ram and for a guided one, which are checked stage by stage.
    ''' </summary>
    Private Function EkvivalentnaVitkostKlipa(ByRef ie As Double) As Double
        Dim brojStupnjeva As Integer = BrojStupnjevaKlipa()
        If brojStupnjeva = 1 OrElse My.Forms.podaciDizalo_Form.OptionCheck01.Checked Then
            Return Double.NaN
        End If
        Dim vanjski As Integer = brojStupnjeva - 1
        Dim nu As Double = Sqrt(MomentTromostiStupnjaKlipa(0) / MomentTromostiStupnjaKlipa(vanjski))
        Dim phi As Double
        If brojStupnjeva = 2 Then
            phi = 1.25 * nu - 0.2
        Else
            phi = 1.5 * nu - 0.5
        End If
        ie = Sqrt(phi * MomentTromostiStupnjaKlipa(vanjski) / PovrsinaStupnjaKlipa(vanjski))
        Return lb / ie
    End Function

    Private Function PovrsinaStupnjaKlipa(ByVal k As Integer) As Double
        Return PI / 4 * (ks(k) ^ 2 - UnutarnjiPromjerStupnjaKlipa(k) ^ 2)
    End Function

    Private Function MomentTromostiStupnjaKlipa(ByVal k As Integer) As Double
        Return PI / 64 * (ks(k) ^ 4 - UnutarnjiPromjerStupnjaKlipa(k) ^ 4)
    End Function

    ''' <summary>
    ''' Bore d - 2 · edn of ram stage k; a wall of half the diameter or more makes a solid ram.
    ''' </summary>
    Private Function UnutarnjiPromjerStupnjaKlipa(ByVal k As Integer) As Double
        Return Max(0, ks(k) - 2 * kt(k))
    End Function

    ''' <summary>
    ''' Number of ram stages chosen on the main window (stup1 to stup3).
    ''' </summary>
    Private Function BrojStupnjevaKlipa() As Integer
        With My.Forms.podaciDizalo_Form
            If .DataRadioButton1.Checked Then Return 3
            If .DataRadioButton2.Checked Then Return 2
        End With
        Return 1
    End Function

    ''' <summary>
    ''' Mass of the ram head equipment Prh, which the main window takes only for a guided ram.
    ''' </summary>
    Private Function MasaGlaveKlipaHidraulike() As Double
        If My.Forms.podaciDizalo_Form.OptionCheck01.Checked Then Return jg
        Return 0
    End Function



    ' ---- Building loads, masses, travelling cable ----

    ''' <summary>
    ''' Density of mineral hydraulic oil, kg per litre, for the weight of the oil volume Voil.
    ''' </summary>
    Private Const OilDensity As Double = 0.9

    ''' <summary>
    ''' Pit loads (opterecenjaGradevina_Form), EN 81-1/EN 81-2 5.7.3.3: under each of the NbC car
    ''' buffers 4·g_n·(P + Q) / NbC and under each of the NbCw counterweight buffers 4·g_n·G / NbCw,
    ''' four times the static load. Fcyr is the static load of the jack of a hydraulic lift on the pit
    ''' floor: c_m·g_n·(P + Q) through the ram (c_m the roping ratio, 1 direct, 2 indirect) and the
    ''' weight of the ram head Prh, of the cylinder with its ram m_cyrt and of the oil Voil (litres).
    ''' The rail loads of the window come with the guide-rail calculations.
    ''' </summary>
    Public Sub CalculateBuffers()
        Dim carAndLoad As Double = CarMassWithCable() + Q
        With My.Forms.opterecenjaGradevina_Form
            ShowResult(.FbCTextBox, 4 * StandardGravity * carAndLoad / ga)
            ShowResult(.FbCwTextBox, 4 * StandardGravity * G / gj)
            ShowResult(.FcyrTextBox, StandardGravity * (RopingRatio * carAndLoad + jg + iy + OilDensity * jf))
        End With
    End Sub

    ''' <summary>
    ''' Machine and suspension loads at the top of the shaft. The ropes of an electric lift carry the
    ''' car with the rated load and the counterweight G; the machine takes 1/r of that on its sheave
    ''' (r the roping ratio) besides its own mass m_mch, the bedplate m_mbp and m_ae: Fmch. The other
    ''' (r - 1)/r goes to the rope hitches and pulleys fixed to the building: Fs. The machine of a
    ''' hydraulic lift carries no ropes, and the fixed rope end of an indirect drive takes the car
    ''' with the rated load: Fs = g_n·(P + Q), none for direct drive (the jack, Fcyr, carries it).
    ''' </summary>
    Public Sub CalculateMasses()
        Dim suspended As Double = CarMassWithCable() + Q
        Dim sheaveMass As Double
        Dim suspensionForce As Double
        If My.Forms.podaciDizalo_Form.GetOptionCombo28.SelectedIndex = 1 Then
            suspensionForce = IndirectFlag * StandardGravity * suspended
        Else
            suspended += G
            sheaveMass = suspended / RopingRatio
            suspensionForce = StandardGravity * (suspended - sheaveMass)
        End If
        With My.Forms.opterecenjaGradevina_Form
            ShowResult(.FmchTextBox, StandardGravity * (IaValue + IbValue + IcValue + sheaveMass))
            ShowResult(.FsTextBox, suspensionForce)
        End With
    End Sub

    ''' <summary>
    ''' The car carries half of its travelling cables, which is part of P in the buffer, jack,
    ''' machine and suspension loads.
    ''' </summary>
    Public Sub CalculateTravellingCable()
        CalculateBuffers()
        CalculateMasses()
    End Sub

    ''' <summary>
    ''' P as EN 81 counts it for these loads: the car with half of its ntc travelling cables of ltc
    ''' metres at mtc kg/m, which hang from the car and from the shaft wall at mid-travel.
    ''' </summary>
    Private Function CarMassWithCable() As Double
        Return P + hv * hw * hx / 2
    End Function



    ' ---- Energy efficiency ----

    ''' <summary>
    ''' The energy figures of energetskaUcinkovitost_Form by VDI 4707-1 for tw running hours a day:
    ''' standby time tstb = 24 - tw (h), standby energy Es = Pstb · tstb and travel energy Esw =
    ''' Eref · Q · v · tw · 3.6 (Wh a day, Eref the specific travel demand in mWh/(kg·m), the rated
    ''' load Q travelling at the rated speed v for tw hours), Ed = Es + Esw (Wh a day) and Ey = Ed ·
    ''' nwd / 1000 (kWh a year of nwd working days), and the class picture.
    ''' </summary>
    Public Sub osvjeziVarijable()
        Dim vrijemeMirovanja As Double = 24 - tw
        Dim energijaMirovanja As Double = Pstb * vrijemeMirovanja
        Dim energijaVoznje As Double = Eref * voznjaNaDan()
        Dim dnevnaEnergija As Double = energijaMirovanja + energijaVoznje
        With My.Forms.energetskaUcinkovitost_Form
            ShowResult(.tstb_TextBox, vrijemeMirovanja)
            ShowResult(.Es_TextBox, energijaMirovanja)
            ShowResult(.Esw_TextBox, energijaVoznje)
            ShowResult(.Ed_TextBox, dnevnaEnergija)
            ShowResult(.Ey_TextBox, dnevnaEnergija * nwd / 1000)
            .postaviSlikuEnergetskeUcinkovitosti(razredUcinkovitosti())
        End With
    End Sub

    ''' <summary>
    ''' The energy efficiency class, 0 to 6 for A to G (VDI 4707-1): the first class whose lift, of
    ''' the same rated load, speed and use, would need at least the energy a day this one needs, its
    ''' standby power on the class limit of _standbyPowerLimits (W) and its specific travel demand on that of
    ''' _travelEnergyLimits (mWh/(kg·m)); above the last limits, G.
    ''' </summary>
    Public Function razredUcinkovitosti() As Integer
        Dim vrijemeMirovanja As Double = 24 - tw
        Dim voznja As Double = voznjaNaDan()
        Dim dnevnaEnergija As Double = Pstb * vrijemeMirovanja + Eref * voznja
        Dim razred As Integer = 0
        Do While razred < _standbyPowerLimits.Length AndAlso dnevnaEnergija > _standbyPowerLimits(razred) * vrijemeMirovanja + _travelEnergyLimits(razred) * voznja
            razred += 1
        Loop
        Return razred
    End Function

    ''' <summary>
    ''' The rated load times the distance it travels a day at the rated speed in tw hours, kg·m, over
    ''' 1000 (3.6 = 3600 s/h / 1000): times a specific travel demand in mWh/(kg·m) it gives Wh.
    ''' </summary>
    Private Function voznjaNaDan() As Double
        Return Q * vb * tw * 3.6
    End Function

    ''' <summary>
    ''' tw, the running hours a day, from n_proc trips a year: the inverse of the form's n_ref, two
    ''' trips in g_h / 1000 s on each of g_dani days. Shown in tw_TextBox.
    ''' </summary>
    Public Sub provjeriVarijable()
        tw = n_proc * (g_h / 1000) / (7200 * g_dani)
        My.Forms.energetskaUcinkovitost_Form.tw_TextBox.Text = tw.ToString()
    End Sub



    ' ---- Plan, car mounting, machine frame ----

    Public Sub PlanCalculation01()
        ' The code shows nothing of what this plan step computes or of what PlanForm shows.
    End Sub

    Public Sub PlanCalculation02()
        ' The code shows nothing of what this plan step computes or of what PlanForm shows.
    End Sub

    Public Sub PlanCalculation03()
        ' The code shows nothing of what this plan step computes or of what PlanForm shows.
    End Sub

    Public Sub PlanCalculation04()
        ' The code shows nothing of what this plan step computes or of what PlanForm shows.
    End Sub

    Public Sub PlanCalculation05()
        ' The code shows nothing of what this plan step computes or of what PlanForm shows.
    End Sub

    Public Sub PlanCalculation06()
        ' The code shows nothing of what this plan step computes or of what PlanForm shows.
    End Sub

    Public Sub PlanCalculation07()
        ' The code shows nothing of what this plan step computes or of what PlanForm shows.
    End Sub

    Public Sub PlanCalculation08()
        ' The code shows nothing of what this plan step computes or of what PlanForm shows.
    End Sub

    Public Sub PlanCalculation09()
        ' The code shows nothing of what this plan step computes or of what PlanForm shows.
    End Sub

    Public Sub PlanCalculation10()
        ' The code shows nothing of what this plan step computes or of what PlanForm shows.
    End Sub

    Public Sub PlanCalculation11()
        ' The code shows nothing of what this plan step computes or of what PlanForm shows.
    End Sub

    Public Sub PlanCalculation12()
        ' The code shows nothing of what this plan step computes or of what PlanForm shows.
    End Sub

    Public Sub PlanCalculation13()
        ' The code shows nothing of what this plan step computes or of what PlanForm shows.
    End Sub

    Public Sub PlanCalculation14()
        ' The code shows nothing of what this plan step computes or of what PlanForm shows.
    End Sub

    Public Sub PlanCalculation15()
        ' The code shows nothing of what this plan step computes or of what PlanForm shows.
    End Sub

    Public Sub PlanCalculation16()
        ' The code shows nothing of what this plan step computes or of what PlanForm shows.
    End Sub

    Public Sub PlanCalculation17()
        ' The code shows nothing of what this plan step computes or of what PlanForm shows.
    End Sub

    Public Sub PlanCalculation18()
        ' The code shows nothing of what this plan step computes or of what PlanForm shows.
    End Sub

    Public Sub PlanCalculation19()
        ' The code shows nothing of what this plan step computes or of what PlanForm shows.
    End Sub

    Public Sub PlanCalculation20()
        ' The code shows nothing of what this plan step computes or of what PlanForm shows.
    End Sub

    Public Sub CarMountingCalculation()
        ' The code shows nothing of what this computes or of what CarMountingForm shows.
    End Sub

    Public Sub MachineFrameCalculation1()
        ' The code shows nothing of what this computes or of what MachineFrameForm shows.
    End Sub

    Public Sub MachineFrameCalculation2()
        ' The code shows nothing of what this computes or of what MachineFrameForm shows.
    End Sub
End Module
