''' <summary>
''' Holds one private AuxDSHelper and declares nothing else.
''' </summary>
Public Class JSExtDataForm
    Private DSHelper As AuxDSHelper
End Class
