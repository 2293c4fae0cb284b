''' <summary>
''' Holds a data form tree's state: its key, name, filter, single and multi forms, field list, and
''' its loading and busy flags.
''' </summary>
Public Class DataformXtree

    Friend InUpdating As Int32
    Private auxHelper As AuxDSHelper
    Friend DataKey As String
    Friend DataName As String
    Private filterText As String
    Friend formS As DataFormS
    Friend formM As DataFormM
    Friend currentDataForm As Int32
    Private isLoaded As Boolean
    Private lastPath As String
    Friend Fields() As String
    Private xmlTree As XmlDataformTree
    Private isBusy As Boolean

End Class
