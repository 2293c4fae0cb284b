' Builds a TablePage from a page file, writes it to a PNG and prints it on the default printer.
' The page file's root element gives the font names (fonts) and the print options (its other
' attributes); its td children are the cells.
Module Example
    Sub Main(ByVal args() As String)
        Dim doc As New Xml.XmlDocument
        doc.Load(args(0))
        Dim options As New Hashtable
        For Each attr As Xml.XmlAttribute In doc.DocumentElement.Attributes
            If attr.Name <> "fonts" Then options(attr.Name) = attr.Value
        Next
        Dim cells As New Queue
        For Each td As Xml.XmlElement In doc.DocumentElement.SelectNodes("td")
            cells.Enqueue(td)
        Next
        Dim page As New TablePage.TablePage
        page.SetPrintOptions(options)
        page.Build(cells, doc.DocumentElement.GetAttribute("fonts"))
        Console.WriteLine("Output " & args(1) & ": " & page.Output(args(1)))
        page.Print()
        Console.WriteLine("Printed on " & page.PrinterSettings.PrinterName)
    End Sub
End Module
