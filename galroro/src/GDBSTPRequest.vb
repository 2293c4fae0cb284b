' Base state for a request. The shared domain, catalog and language apply to every instance at
' once, while each instance keeps its own reply headers, content bytes, error number, version and
' completion flag, exposed read-only within the assembly. The constructor is Friend, so only code
' in this assembly can create instances or derive from the class.
Imports System.Windows.Forms
Public Class GDBSTPRequest

   Protected Shared sDomain As String
   Protected Shared sCatalog As String
   Protected Shared sLanguage As String
   Protected RequestDone As Boolean
   Protected Version As String
   Protected eno As Integer
   Protected header As Collections.Hashtable
   Protected bdata() As Byte
   Friend ReadOnly Property Content() As Byte()
      Get
         Return bdata
      End Get
   End Property

   Friend ReadOnly Property Headers() As Collections.Hashtable
      Get
         Return header
      End Get
   End Property
   Friend Shared Property Language() As String
      Get
         Return sLanguage
      End Get
      Set(ByVal Value As String)
         sLanguage = Value
      End Set
   End Property
   ''' <summary>
   ''' Reads ClientNetId rather than a field of this class, and has no setter here.
   ''' </summary>
   Friend Shared ReadOnly Property NetId() As String
      Get
         Return ClientNetId
      End Get
   End Property
   Friend Shared Property Catalog() As String
      Get
         Return sCatalog
      End Get
      Set(ByVal Value As String)
         sCatalog = Value
      End Set
   End Property
   Friend Shared Property Domain() As String
      Get
         Return sDomain
      End Get
      Set(ByVal Value As String)
         sDomain = Value
      End Set
   End Property
   Friend ReadOnly Property ErrNo() As Integer
      Get
         Return eno
      End Get
   End Property
   Friend Sub New()
   End Sub
End Class
