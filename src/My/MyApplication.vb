Imports System.Management
Imports System.Security.Cryptography

Imports System.Math
Namespace My
    Partial Friend Class MyApplication

        Public _startupCount As Integer
        Public _loadedCount As Integer
        Public _errorCount As Integer
        ''' <summary>
        ''' (10) is the upper bound, so each holds eleven records, 0 to 10.
        ''' </summary>
        Public _primaryRecords(10) As ModelData.LoadRecord
        Public _secondaryRecords(10) As ModelData.LoadRecord
        ''' <summary>
        ''' Holds 151 records, indexes 0 to 150.
        ''' </summary>
        Public _lookupRecords(150) As ModelData.ProfileRecord
        Public _userName As String
        Public _userCompany As String
        Public _userKey As String

    End Class
End Namespace
