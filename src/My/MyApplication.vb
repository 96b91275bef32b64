Imports System.Management
Imports System.Security.Cryptography

Imports System.Math
Namespace My
    Partial Friend Class MyApplication

        ''' <summary>
        ''' These three counters are Integer fields, so each reads 0 until some code assigns it;
        ''' being Public, any code that holds this application object can change them.
        ''' </summary>
        Public _startupCount As Integer
        Public _loadedCount As Integer
        Public _errorCount As Integer
        ''' <summary>
        ''' The two guide-rail catalogues, eleven profiles each (0 to 10), chosen by rail kind 1 and 2
        ''' and read into the rail profile by updateDimensions_cr/_cwr. Values in field order:
        ''' b1, h1, h, k, n, c, p, g, f, rs, m1, m2, t1, t2, l, d, d1, b3, l2, l3 (mm), A (mm2),
        ''' q1 (kg/m), e (mm), Ixx (mm4), Wxx (mm3), ixx (mm), Iyy (mm4), Wyy (mm3), iyy (mm),
        ''' Rm (N/mm2), A5 (%), E (N/mm2). ISO 7465 figures; 0 where the table here gives none.
        ''' </summary>
        Public vodiliceVrsta0() As ModelData.RailProfile = {
            New ModelData.RailProfile("T70-1/B", 70, 65, 0, 9, 34, 6, 0, 0, 0, 0, 0, 0, 0, 0, 5000, 0, 0, 0, 0, 0, 950, 7.46, 0, 371100, 8000, 19.8, 185900, 5310, 14, 370, 26, 210000),
            New ModelData.RailProfile("T75/B", 75, 62, 0, 10, 30, 7, 0, 0, 0, 0, 0, 0, 0, 0, 5000, 0, 0, 0, 0, 0, 1099, 8.63, 0, 403500, 8850, 19.2, 264900, 7060, 15.5, 370, 26, 210000),
            New ModelData.RailProfile("T82/B", 82.5, 68.25, 0, 9, 25.4, 7.5, 0, 0, 0, 0, 0, 0, 0, 0, 5000, 0, 0, 0, 0, 0, 1086, 8.53, 0, 494000, 10200, 21.3, 305000, 7390, 16.8, 370, 26, 210000),
            New ModelData.RailProfile("T89/B", 89, 62, 0, 15.88, 33.4, 10, 0, 0, 0, 0, 0, 0, 0, 0, 5000, 0, 0, 0, 0, 0, 1570, 12.32, 0, 596000, 14500, 19.5, 525000, 11800, 18.3, 370, 26, 210000),
            New ModelData.RailProfile("T90/B", 90, 75, 0, 16, 42, 10, 0, 0, 0, 0, 0, 0, 0, 0, 5000, 0, 0, 0, 0, 0, 1725, 13.54, 0, 1020000, 20870, 24.3, 524000, 11640, 17.4, 370, 26, 210000),
            New ModelData.RailProfile("T114/B", 114, 89, 0, 16, 38, 9.5, 0, 0, 0, 0, 0, 0, 0, 0, 5000, 0, 0, 0, 0, 0, 2170, 17.03, 0, 1790000, 29000, 28.7, 1080000, 18950, 22.3, 370, 26, 210000),
            New ModelData.RailProfile("T125/B", 125, 82, 0, 16, 42, 10, 0, 0, 0, 0, 0, 0, 0, 0, 5000, 0, 0, 0, 0, 0, 2270, 17.82, 0, 1510000, 24700, 25.8, 1590000, 25440, 26.5, 370, 26, 210000),
            New ModelData.RailProfile("T127-1/B", 127, 88.9, 0, 15.88, 44.5, 10.3, 0, 0, 0, 0, 0, 0, 0, 0, 5000, 0, 0, 0, 0, 0, 2280, 17.9, 0, 1870000, 31100, 28.6, 1500000, 23620, 25.6, 370, 26, 210000),
            New ModelData.RailProfile("T127-2/B", 127, 88.9, 0, 15.88, 50.8, 15.9, 0, 0, 0, 0, 0, 0, 0, 0, 5000, 0, 0, 0, 0, 0, 2890, 22.69, 0, 2000000, 33400, 26.3, 2350000, 37010, 28.5, 370, 26, 210000),
            New ModelData.RailProfile("T140-1/B", 140, 108, 0, 19, 51, 12.7, 0, 0, 0, 0, 0, 0, 0, 0, 5000, 0, 0, 0, 0, 0, 3560, 27.95, 0, 4040000, 58700, 33.7, 3100000, 44290, 29.5, 370, 26, 210000),
            New ModelData.RailProfile("T140-2/B", 140, 102, 0, 28.6, 51, 17.5, 0, 0, 0, 0, 0, 0, 0, 0, 5000, 0, 0, 0, 0, 0, 4780, 37.52, 0, 4640000, 68800, 31.2, 5180000, 74000, 32.9, 370, 26, 210000)
        }
        ''' <summary>
        ''' Holds eleven entries (T45/A to T127-2/A) in the same field order as the catalogue above.
        ''' The nine sizes shared with the /B list carry identical numbers but sit two places later.
        ''' A given index therefore names different profiles in the two arrays: index 5 is T114/B
        ''' above but T89/A here, and T70-1 is index 0 above but index 2 here. T45/A and T50/A, the
        ''' two profiles found only here, have n = 0.
        ''' </summary>
        Public vodiliceVrsta1() As ModelData.RailProfile = {
            New ModelData.RailProfile("T45/A", 45, 45, 0, 5, 0, 5, 0, 0, 0, 0, 0, 0, 0, 0, 5000, 0, 0, 0, 0, 0, 425, 3.34, 0, 80800, 2530, 13.8, 37900, 1680, 9.4, 370, 26, 210000),
            New ModelData.RailProfile("T50/A", 50, 50, 0, 5, 0, 5, 0, 0, 0, 0, 0, 0, 0, 0, 5000, 0, 0, 0, 0, 0, 475, 3.73, 0, 112400, 3150, 15.4, 52500, 2100, 10.5, 370, 26, 210000),
            New ModelData.RailProfile("T70-1/A", 70, 65, 0, 9, 34, 6, 0, 0, 0, 0, 0, 0, 0, 0, 5000, 0, 0, 0, 0, 0, 950, 7.46, 0, 371100, 8000, 19.8, 185900, 5310, 14, 370, 26, 210000),
            New ModelData.RailProfile("T75/A", 75, 62, 0, 10, 30, 7, 0, 0, 0, 0, 0, 0, 0, 0, 5000, 0, 0, 0, 0, 0, 1099, 8.63, 0, 403500, 8850, 19.2, 264900, 7060, 15.5, 370, 26, 210000),
            New ModelData.RailProfile("T82/A", 82.5, 68.25, 0, 9, 25.4, 7.5, 0, 0, 0, 0, 0, 0, 0, 0, 5000, 0, 0, 0, 0, 0, 1086, 8.53, 0, 494000, 10200, 21.3, 305000, 7390, 16.8, 370, 26, 210000),
            New ModelData.RailProfile("T89/A", 89, 62, 0, 15.88, 33.4, 10, 0, 0, 0, 0, 0, 0, 0, 0, 5000, 0, 0, 0, 0, 0, 1570, 12.32, 0, 596000, 14500, 19.5, 525000, 11800, 18.3, 370, 26, 210000),
            New ModelData.RailProfile("T90/A", 90, 75, 0, 16, 42, 10, 0, 0, 0, 0, 0, 0, 0, 0, 5000, 0, 0, 0, 0, 0, 1725, 13.54, 0, 1020000, 20870, 24.3, 524000, 11640, 17.4, 370, 26, 210000),
            New ModelData.RailProfile("T114/A", 114, 89, 0, 16, 38, 9.5, 0, 0, 0, 0, 0, 0, 0, 0, 5000, 0, 0, 0, 0, 0, 2170, 17.03, 0, 1790000, 29000, 28.7, 1080000, 18950, 22.3, 370, 26, 210000),
            New ModelData.RailProfile("T125/A", 125, 82, 0, 16, 42, 10, 0, 0, 0, 0, 0, 0, 0, 0, 5000, 0, 0, 0, 0, 0, 2270, 17.82, 0, 1510000, 24700, 25.8, 1590000, 25440, 26.5, 370, 26, 210000),
            New ModelData.RailProfile("T127-1/A", 127, 88.9, 0, 15.88, 44.5, 10.3, 0, 0, 0, 0, 0, 0, 0, 0, 5000, 0, 0, 0, 0, 0, 2280, 17.9, 0, 1870000, 31100, 28.6, 1500000, 23620, 25.6, 370, 26, 210000),
            New ModelData.RailProfile("T127-2/A", 127, 88.9, 0, 15.88, 50.8, 15.9, 0, 0, 0, 0, 0, 0, 0, 0, 5000, 0, 0, 0, 0, 0, 2890, 22.69, 0, 2000000, 33400, 26.3, 2350000, 37010, 28.5, 370, 26, 210000)
        }
        ''' <summary>
        ''' Holds 151 records, indexes 0 to 150: the rope types that ModelData.UcitajTipoveUzadi reads.
        ''' </summary>
        Public tipoviUzadi(150) As ModelData.RopeType
        ''' <summary>
        ''' These three String fields hold Nothing, not an empty string, until assigned, so code
        ''' that reads them first must allow for Nothing.
        ''' </summary>
        Public _userName As String
        Public _userCompany As String
        Public _userKey As String

    End Class
End Namespace
