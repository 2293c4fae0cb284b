''' <summary>
''' The base of the reply parsers (SMSGParser).
''' </summary>
Public Class GDBSTPParser
End Class
