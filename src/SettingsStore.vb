Imports System.Math


Imports System.Management

''' <summary>
''' Module fields are shared across the program and kept for its whole run, so a value set by one
''' form is seen by every other.
''' </summary>
Module SettingsStore

    ''' <summary>
    ''' (3) is the upper bound, so each of these arrays holds four entries, indexes 0 to 3.
    ''' </summary>
    Public _defaultSettingsNames(3) As String
    Public _defaultSettingsValues(3) As String
    Public _applicationTitle As String
    Public FRN_std_EMAIL_hidraulicniProracun As String
    Public ITL_std_EMAIL_hidraulicniProracun As String
    Public _defaultLanguage As String = ""

    Public _recentNames(3) As String
    Public _recentValues(3) As String

    Public kor_var_TODAY As String
    Public kor_var_DATE As String
    Public kor_var_MAX As String
    ''' <summary>
    ''' UInteger, unlike the String fields around it, so it never holds a negative value.
    ''' </summary>
    Public kor_var_MIN As UInteger
    Public kor_var_READ As String
    Public kor_var_WRITE As String
    Public NA_BEZ_TVRTKE As String
    Public NA_KOLIKO_STO_KORISTITI_LICENCU As String


    Public Dijalog As String
End Module
