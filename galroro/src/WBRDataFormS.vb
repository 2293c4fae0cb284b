''' <summary>
''' Partial class; the base form and the designer setup are in WBRDataFormS.Designer.vb.
''' </summary>
Public Class WBRDataFormS

End Class
