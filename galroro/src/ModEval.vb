Imports System.Windows.Forms
Imports System.Math
''' <summary>
''' The module declares no members; Imports System.Math lets math functions be called unqualified
''' here.
''' </summary>
Module ModEval
    End Module
