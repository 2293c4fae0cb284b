' Turns on strict typing and keeps one regular expression for the module.
Option Strict On
Imports System.Text.RegularExpressions
Module ModSock
    Dim sockRegex As Regex

End Module
