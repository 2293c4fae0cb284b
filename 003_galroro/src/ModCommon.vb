Imports System
Imports System.Text.RegularExpressions
Imports System.Windows.Forms
Module ModCommon
    Dim tmStart As Int64
    ''' <summary>
    ''' These Regex fields are shared by every caller of the module.
    ''' </summary>
    Dim regex1 As Regex
    Dim regex2 As Regex
    Dim regex3 As Regex
    Dim regex4 As Regex
    Dim regex5 As Regex


    End Module
