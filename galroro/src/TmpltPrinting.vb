' Holds the state of a form that prints from an XML template: its document and element, page size
' and margins, current page and count, and flags for preview, modified, printed, saved and
' closing.
Imports System.Xml

Partial Public Class TmpltPrinting
    Inherits System.Windows.Forms.Form

    Dim templatePath As String
    Dim pageLeft As Integer
    Dim pageTop As Integer
    Dim pageWidth As Integer
    Dim pageHeight As Integer
    Dim marginLeft As Integer
    Dim marginTop As Integer
    Dim marginRight As Integer
    Dim marginBottom As Integer
    Dim currentPage As Integer

    Private isLoaded As Boolean
    Dim pageCount As Integer
    Dim pageMaker As PIMaker
    Dim isPreview As Boolean
    Dim isModified As Boolean
    Dim isPrinted As Boolean
    Dim isSaved As Boolean
    Friend TemplateElement As XmlElement
    Friend TemplateDocument As XmlDocument
    Dim outputFileName As String
    Dim isClosing As Boolean
    Friend DataPath As String

    Private Sub TmpltPrinting_Closing(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    ''' <summary>
    ''' Runs InterfaceMTC.Startup once, before the first instance or shared member of this class is
    ''' used.
    ''' </summary>
    Shared Sub New()
        InterfaceMTC.Startup()
    End Sub
End Class
