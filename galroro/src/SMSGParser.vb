''' <summary>
''' Inherits GDBSTPParser and adds nothing, so it behaves exactly as its base class.
''' </summary>
Public Class SMSGParser
    Inherits GDBSTPParser

End Class
