Imports System
''' <summary>
''' Neither field is created here, so the Hashtable and the thread both start as Nothing until other
''' code assigns them.
''' </summary>
Module ModMDS
    Dim hptShadowTables As Hashtable
    Friend thRecvMDS As System.Threading.Thread
End Module
