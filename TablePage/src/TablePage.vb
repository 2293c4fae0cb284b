' Renders a table of positioned cells, supplied as XML elements, either onto a printer page or
' into a PNG image. Callers set page options with SetPrintOptions, load the cells and font list
' with Build, and then either print through the PrintDocument machinery, whose PrintPage handler
' calls DrawPage, or call Output, which draws through DrawPic. Both drawing paths create four
' shared pens in fields, pass each cell to DrawTd in queue order, and dispose the pens afterwards,
' so DrawTd and GetPenByChar work only while one of them is running. A cell's class attribute
' encodes its border, font size and style, font choice, or a barcode type, which CreateBarcode
' renders with ZXing.
Imports System.Drawing.Printing
Imports System.Collections.Queue
Imports System.Xml
Imports System.Drawing.Drawing2D
Imports ZXing
Imports System.Text.RegularExpressions

Public Class TablePage
    Inherits PrintDocument


#Region "printDocument"
    ''' <summary>
    ''' Cells copied from the queue given to Build; each element is read as an XmlElement when
    ''' drawn, and Nothing means there is nothing to draw, so DrawPage and DrawPic return 0.
    ''' </summary>
    Dim tdArray()
    ''' <summary>
    ''' Font family names split from Build's argument; the third part of a cell's class picks one by
    ''' index, and index 0 is the fallback.
    ''' </summary>
    Private fontNames As String()
    ''' <summary>
    ''' The four pens are 1, 2, 4 and 8 units wide; they exist only while DrawPage or DrawPic runs
    ''' and are chosen by the letters a, b, c and d in a border code.
    ''' </summary>
    Dim penA As Pen
    Dim penB As Pen
    Dim penC As Pen
    Dim penD As Pen
    Private components As System.ComponentModel.IContainer

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub


    Protected Overloads Overrides Sub Dispose(disposing As Boolean)
        If disposing Then
            If (Not (components) Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        components = New System.ComponentModel.Container()
    End Sub

    ''' <summary>
    ''' Converts millimetres to hundredths of an inch (25.4 mm per inch), with the Double result
    ''' rounded into an Integer: 10 mm gives 39.37, which becomes 39.
    ''' </summary>
    Public Shared Function MM2PX(ByVal mm As Integer) As Integer
        Return mm / 25.4 * 100
    End Function
    ''' <summary>
    ''' The inverse of MM2PX: 100 gives 25.4, which is rounded to 25, so a round trip can drift by a
    ''' unit.
    ''' </summary>
    Public Shared Function PX2MM(ByVal px As Integer) As Integer
        Return px / 100 * 25.4
    End Function
#End Region

    'The SetPrintOptions method sets options internal to the PrintDocument and 
    '  passed to it as an argument.
    '  -The PrinterSettings object is used to query the printer being used.
    '  -The PageSettings object controls the page settings for the 
    '   PrintDocument.
    '  -The PaperSize object specifies the paper size.
    Public Sub SetPrintOptions(ByRef hsOptions As Hashtable)

        ' Every option left out of the table stays at its default of zero, False or empty, and the
        ' steps below treat zero or empty as "not given".
        Dim left As Integer, top As Integer, right As Integer, bottom As Integer
        Dim landscape As Boolean
        Dim paperName As String
        Dim copies As Integer
        Dim paperwidth As Integer
        Dim paperheight As Integer

        '传递枚举
        'key 属性键
        'option 属性key对应的值
        Dim key, [option] As Object
        ' Keys are compared in lower case, so "Margin-Top" and "margin-top" both set the top
        ' margin.
        For Each key In hsOptions.Keys
            '获取option
            [option] = hsOptions(CStr(key))
            '判断属性key的值
            Select Case LCase(CStr(key))
                Case "landscape"
                    landscape = [option]
                Case "copies"
                    ' Val reads only the leading number, so "3 copies" gives 3 and text with no
                    ' number gives 0. A count is applied only when it is above zero and below the
                    ' printer's MaximumCopies.
                    copies = CInt(Val([option]))
                Case "paper-name"
                    paperName = CStr([option])
                Case "paper-width"
                    paperwidth = CInt(Val([option]))
                Case "paper-height"
                    paperheight = CInt(Val([option]))
                Case "margin-top"
                    top = CInt(Val([option]))
                Case "margin-left"
                    left = CInt(Val([option]))
                Case "margin-right"
                    right = CInt(Val([option]))
                Case "margin-bottom"
                    bottom = CInt(Val([option]))
            End Select
        Next

        With DefaultPageSettings
            ' Margins are replaced only if at least one is non-zero; the sides not supplied are
            ' then set to 0.
            If top <> 0 Or left <> 0 Or right <> 0 Or bottom <> 0 Then
                Dim margin As New Margins(left, right, top, bottom)
                .Margins = margin
            End If

            '页面为横向还是纵向
            .Landscape = landscape


            ' A paper name takes priority over a custom width and height. If the name is not in
            ' the printer's list, the current paper size is kept.
            If paperName <> "" Then
                If paperwidth = 0 Or paperheight = 0 Then
                    paperwidth = 0
                    paperheight = 0
                End If
                '设置纸张
                Dim selectedSize As PaperSize = GetPaperSize(paperName)

                '判断是否指定了纸张名称
                If selectedSize IsNot Nothing Then
                    DefaultPageSettings.PaperSize = selectedSize
                End If
            ElseIf paperwidth > 0 And paperheight > 0 Then
                ' A custom size is used only when no name is given and both dimensions are
                ' positive.
                Dim customSize As New PaperSize(name:="Custom", width:=paperwidth, height:=paperheight)
                DefaultPageSettings.PaperSize = customSize
            End If
        End With

        '打印的份数
        '判断copies的范围，小于最大打印份数
        If copies > 0 And copies < Me.PrinterSettings.MaximumCopies Then
            '打印机设置 -- 打印份数
            Me.PrinterSettings.Copies = copies
            '页面设置 -- 打印份数
            DefaultPageSettings.PrinterSettings.Copies = copies
        End If

    End Sub

    ''' <summary>
    ''' After Reset, both drawing methods return 0 and Output returns False until Build is called
    ''' again.
    ''' </summary>
    Public Sub Reset()
        '清空内存
        tdArray = Nothing
        '清空字体名称
        fontNames = Nothing
    End Sub

    ''' <summary>
    ''' The queue is copied into an array, so changing the queue afterwards does not affect what is
    ''' drawn. The font names are split on ";" or "," without trimming, so "Arial, SimSun" yields "
    ''' SimSun" with a leading space.
    ''' </summary>
    Public Sub Build(ByRef quePI As Queue, ByVal strFontNames As String)
        '将小票元素列表，复制到一个新的一维数组中
        tdArray = quePI.ToArray

        '检查字体名称 
        If strFontNames = Nothing Then strFontNames = "sans-serif"
        '将字体名称字符串按照分隔符(;或者,)分割，然后放到fontNames数组中
        fontNames = Regex.Split(strFontNames, "[;,]")
    End Sub
    ''' <summary>
    ''' The paper size is used directly as pixel dimensions, one pixel per hundredth of an inch.
    ''' </summary>
    Public Function Output(ByVal filename As String) As Boolean
        ' The page is drawn at scale 1 on a white bitmap of the page size and saved as a PNG.
        Dim ps As PaperSize = DefaultPageSettings.PaperSize
        Dim bmp As Bitmap
        ' In landscape the width and height are swapped, so a 850 x 1100 paper size gives a 1100 x
        ' 850 bitmap.
        If DefaultPageSettings.Landscape Then
            bmp = New Bitmap(ps.Height, ps.Width)
        Else
            bmp = New Bitmap(ps.Width, ps.Height)
        End If
        Dim g As Graphics = Graphics.FromImage(bmp)
        g.Clear(Color.White)
        Dim result As Integer = DrawPic(g, 1)
        g.Dispose()
        Try
            ' Returning False here still runs the Finally block, so the bitmap is disposed when
            ' nothing was built.
            If result = 0 Then Return False
            bmp.Save(filename, Imaging.ImageFormat.Png)
            Return True
        Catch ex As Exception
            Return False
        Finally
            bmp.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Used by the PrintPage handler; it matches DrawPic except that it always draws at scale 1.
    ''' </summary>
    Private Function DrawPage(ByRef g As Graphics) As Integer
        '初始化返回值
        Dim result As Integer

        '任务数组中存在任务
        If tdArray IsNot Nothing Then
            '初始化画笔
            penA = New Pen(Color.Black)
            penB = New Pen(Color.Black, 2)
            penC = New Pen(Color.Black, 4)
            penD = New Pen(Color.Black, 8)

            ' Cell coordinates are relative to the page's top-left margin, and the margin offset
            ' is added to each cell's _x and _y.
            Dim mmargin As Margins = DefaultPageSettings.Margins
            Dim x As Integer = mmargin.Left
            Dim y As Integer = mmargin.Top

            Dim td As XmlElement
            Dim i As Integer
            ' The return values of DrawTd are ignored, so a cell with zero size or an unknown
            ' barcode type does not stop the later cells.
            For i = 0 To UBound(tdArray)
                td = tdArray(i)
                DrawTd(td, g, x, y)
            Next

            '清除画笔
            penA.Dispose()
            penB.Dispose()
            penC.Dispose()
            penD.Dispose()
            penA = Nothing
            penB = Nothing
            penC = Nothing
            penD = Nothing

            '修改返回值(表示绘制成功)
            result = 1
        End If
        DrawPage = result
    End Function

    ''' <summary>
    ''' Draws every cell multiplied by scale and returns 1, or returns 0 when Build has not supplied
    ''' cells.
    ''' </summary>
    Public Function DrawPic(ByRef g As Graphics, ByVal scale As Integer) As Integer
        '初始化返回值
        Dim result As Integer

        '任务数组中存在任务
        If tdArray IsNot Nothing Then
            '初始化画笔
            penA = New Pen(Color.Black)
            penB = New Pen(Color.Black, 2)
            penC = New Pen(Color.Black, 4)
            penD = New Pen(Color.Black, 8)

            Dim mmargin As Margins = DefaultPageSettings.Margins
            Dim x As Integer = mmargin.Left
            Dim y As Integer = mmargin.Top

            Dim td As XmlElement
            Dim i As Integer
            For i = 0 To UBound(tdArray)
                td = tdArray(i)
                DrawTd(td, g, x, y, scale)
            Next

            '清除画笔
            penA.Dispose()
            penB.Dispose()
            penC.Dispose()
            penD.Dispose()
            penA = Nothing
            penB = Nothing
            penC = Nothing
            penD = Nothing


            '修改返回值(表示绘制成功)
            result = 1
        End If
        DrawPic = result
    End Function

    ''' <summary>
    ''' Draws one cell. The class "border_style_font" picks the border, or a barcode when it starts
    ''' with "barcode-"; the style gives a leading size followed by b, i, u or s letters; the font
    ''' part is an index into fontNames. Example: "bbxc_12bu_1" draws 2-unit left and top lines, no
    ''' right line, a 4-unit bottom line, and text at size 12, bold and underlined, in fontNames(1).
    ''' </summary>
    Private Function DrawTd(ByRef tdNode As XmlElement, ByRef g As Graphics, ByVal offset_x As Integer, ByVal offset_y As Integer, Optional ByVal scale As Integer = 1) As Integer
        Dim str As String = Nothing

        Dim cls, align, valign, padding As String
        cls = LCase(tdNode.GetAttribute("class"))
        ' A missing class attribute reads as an empty string, which equals Nothing here, so the
        ' cell gets no border.
        If cls = Nothing Then
            cls = "xxxx"
        End If

        Dim border As String     'class形式为 1234_b_2 or 1234_bbccc
        Dim style As String      'class形式为 1234_b_2 or 1234_bbccc
        Dim fontIndex As Integer      'class形式为 1234_b_2 
        Dim x, y As Integer
        Dim w, h, r As Integer
        Dim s As String
        fontIndex = 0

        Dim sp As String() = cls.Split("_")
        If UBound(sp) >= 2 Then
            border = sp(0)      'class形式为 1234_b_2
            style = sp(1)       'class形式为 1234_b_2
            If IsNumeric(sp(2)) Then
                fontIndex = CInt(sp(2))
                ' A font index past the end of fontNames falls back to 0. With only two class
                ' parts the index stays 0.
                If fontIndex > UBound(fontNames) Then
                    fontIndex = 0
                End If
            Else
                fontIndex = 0
            End If
        ElseIf UBound(sp) = 1 Then
            border = sp(0)      'class形式为 1234_bbccc
            style = sp(1)       'class形式为 1234_bbccc
        Else
            border = sp(0)      'class形式为 1234
        End If

        align = tdNode.GetAttribute("align")
        valign = tdNode.GetAttribute("valign")
        padding = tdNode.GetAttribute("cellpadding")
        ' Only a leading text child is drawn. A cell that has no children and no border is skipped
        ' before its size is read.
        If tdNode.HasChildNodes Then
            If tdNode.FirstChild.NodeType = XmlNodeType.Text Then
                str = tdNode.FirstChild.Value
            End If
        ElseIf border = "xxxx" Then
            Return 1
        End If

        ' Position and size are scaled after the margin is added, so at scale 2 a cell at _x 10
        ' with a left margin of 100 is drawn at 220.
        x = (CInt(tdNode.GetAttribute("_x")) + offset_x) * scale      '横坐标
        y = (CInt(tdNode.GetAttribute("_y")) + offset_y) * scale      '纵坐标
        w = CInt(tdNode.GetAttribute("_w")) * scale      '宽度
        h = CInt(tdNode.GetAttribute("_h")) * scale      '高度
        ' A cell with zero or negative width or height is neither bordered nor filled.
        If w <= 0 Or h <= 0 Then
            Return 0
        End If

        ' Padding is dropped when it is more than half the scaled width or height: with w 100 and
        ' h 40, padding 25 exceeds 20 and becomes 0.
        If padding <> Nothing Then
            If IsNumeric(padding) Then
                r = CInt(padding)
                ' The padding is scaled like w and h before it is compared with half the cell.
                If r * scale > (w / 2) Or r * scale > (h / 2) Then
                    r = 0
                End If
            Else
                r = 0
            End If
        Else
            r = 0
        End If
        r = r * scale

        Dim rctBorder As New Rectangle(x, y, w, h)

        ' The text and barcode area is the cell shrunk by the padding on every side.
        Dim rctText As New RectangleF(x + r, y + r, w - r - r, h - r - r)


        Dim strfmt As New StringFormat
        If align = "left" Then
            strfmt.Alignment = StringAlignment.Near
        ElseIf align = "right" Then
            strfmt.Alignment = StringAlignment.Far
        Else
            strfmt.Alignment = StringAlignment.Center
        End If

        If valign = "top" Then
            strfmt.LineAlignment = StringAlignment.Near
        ElseIf valign = "bottom" Then
            strfmt.LineAlignment = StringAlignment.Far
        Else
            strfmt.LineAlignment = StringAlignment.Center
        End If

        ' Trailing spaces are kept in measurement, so text padded with spaces still aligns as
        ' given.
        strfmt.FormatFlags = strfmt.FormatFlags Or StringFormatFlags.MeasureTrailingSpaces

        Dim fstyle As FontStyle = 0
        If style <> Nothing Then '字体参数
            Dim size As Single = 0
            Dim ch As String
            ' Only the digits before the first letter form the size: "12bu" gives size 12, but
            ' "b12" gives no size, and the default of 12 applies.
            For i As Integer = 1 To Len(style)
                ch = Mid(style, i, 1)
                If IsNumeric(ch) Then
                    If size = 0 Then
                        s = s & ch
                    End If
                Else '非数字
                    size = 1
                    If ch = "b" Then
                        fstyle = fstyle Or FontStyle.Bold
                    ElseIf ch = "i" Then
                        fstyle = fstyle Or FontStyle.Italic
                    ElseIf ch = "u" Then
                        fstyle = fstyle Or FontStyle.Underline
                    ElseIf ch = "s" Then
                        fstyle = fstyle Or FontStyle.Strikeout
                    End If
                End If
            Next
        End If

        ' A barcode cell returns here, so it draws neither border lines nor text; the class's size
        ' and style, if given, only set the font passed to CreateBarcode.
        If border.StartsWith("barcode-") Then
            If str IsNot Nothing AndAlso str.Length > 0 Then
                Dim zxwriterbmp As Bitmap
                Dim w1 As Integer = w - r - r
                Dim h1 As Integer = h - r - r
                If s = Nothing Then
                    zxwriterbmp = CreateBarcode(border, str, w1, h1)
                Else
                    ' The font size is the digit prefix scaled with the page, like the cell.
                    Dim font1 As New Font(fontNames(fontIndex), CType(s, Single) * scale, fstyle)
                    zxwriterbmp = CreateBarcode(border, str, w1, h1, font1)
                    font1.Dispose()
                End If
                If zxwriterbmp IsNot Nothing Then
                    ' The image is drawn at its own size from the padded corner, not stretched to
                    ' the cell.
                    g.DrawImage(zxwriterbmp, x + r, y + r, zxwriterbmp.Width, zxwriterbmp.Height)
                    zxwriterbmp.Dispose()
                End If
                str = Nothing
            End If
            strfmt.Dispose()
            Return 1
        End If

        Dim size1 As Single
        '新建字体
        If s = Nothing Then
            ' Without a size prefix the font is 12 points, multiplied by scale like everything
            ' else.
            size1 = 12 * scale
        Else
            size1 = CType(s, Single) * scale
        End If
        Dim textFont As New Font(fontNames(fontIndex), size1, fstyle)

        ' The codes "aaaa" to "dddd" draw a full rectangle with one pen.
        If border <> "xxxx" Then '绘制边框线条
            If border = "aaaa" Then
                g.DrawRectangle(penA, rctBorder)
            ElseIf border = "bbbb" Then
                g.DrawRectangle(penB, rctBorder)
            ElseIf border = "cccc" Then
                g.DrawRectangle(penC, rctBorder)
            ElseIf border = "dddd" Then
                g.DrawRectangle(penD, rctBorder)
            Else
                ' Any other code needs at least four characters, read as left, top, right and
                ' bottom; "x" leaves that side undrawn and letters other than b, c and d use the
                ' 1-unit pen.
                Dim ch As String
                '左边
                ch = border.Substring(0, 1)
                If ch <> "x" Then
                    g.DrawLine(GetPenByChar(ch), x, y, x, y + h)
                End If
                '上面
                ch = border.Substring(1, 1)
                If ch <> "x" Then
                    g.DrawLine(GetPenByChar(ch), x, y, x + w, y)
                End If
                '右边
                ch = border.Substring(2, 1)
                If ch <> "x" Then
                    g.DrawLine(GetPenByChar(ch), x + w, y, x + w, y + h)
                End If
                '下面
                ch = border.Substring(3, 1)
                If ch <> "x" Then
                    g.DrawLine(GetPenByChar(ch), x, y + h, x + w, y + h)
                End If
            End If
        End If

        '绘制文字
        If str <> Nothing Then
            Dim f As Font = textFont
            Dim size As SizeF
            ' The text is measured against the padded rectangle that it is drawn in.
            size = g.MeasureString(str, f, CInt(rctText.Width))

            ' The font shrinks in steps of 2 until the wrapped text fits the padded height or the
            ' size falls below 7: 12 becomes 10, then 8, then 6 and stops, so the text may still
            ' overflow at the last size.
            While size.Height > rctText.Height And size1 >= 7
                size1 = size1 - 2
                Dim f0 As Font = f
                f = New Font(f.Name, size1, f.Style)
                ' Each intermediate font is disposed, but textFont is kept because it is disposed
                ' after drawing.
                If f0 IsNot textFont Then f0.Dispose()
                size = g.MeasureString(str, f, CInt(rctText.Width))
            End While

            g.DrawString(str, f, Brushes.Black, rctText, strfmt)
            If f IsNot textFont Then f.Dispose()
        End If
        textFont.Dispose()
        strfmt.Dispose()

        Return 1
    End Function

    ''' <summary>
    ''' Maps a border letter to one of the shared pens; the pens are Nothing outside DrawPage and
    ''' DrawPic.
    ''' </summary>
    Private Function GetPenByChar(ByVal c As String) As Pen
        Select Case c
            Case "b"
                Return penB
            Case "c"
                Return penC
            Case "d"
                Return penD
            Case Else
                Return penA
        End Select
    End Function

    ''' <summary>
    ''' Returns Nothing for an unknown type or when ZXing throws, and the caller then draws nothing.
    ''' Content is passed ByRef, so zero padding is written back to the caller's variable.
    ''' </summary>
    Private Function CreateBarcode(tdtype As String, ByRef content As String, w As Integer, h As Integer, Optional ByRef fn As Font = Nothing) As Image
        Dim bcfmt As BarcodeFormat

        Select Case UCase(Trim(Replace(tdtype, "barcode-", "", 1)))
            Case "UPC-A"
                bcfmt = BarcodeFormat.UPC_A
                Dim i As Integer
                ' Short UPC-A content is left-padded with zeros to 11 digits: "12345" is placed
                ' from position 7, giving "00000012345".
                i = 11 - content.Length
                If i > 0 Then
                    Dim s As String = "00000000000"
                    Mid(s, i + 1) = content
                    content = s
                End If
            Case "EAN-8"
                bcfmt = BarcodeFormat.EAN_8
            Case "EAN-13"
                bcfmt = BarcodeFormat.EAN_13
                Dim i As Integer
                ' EAN-13 content is padded the same way to 12 digits.
                i = 12 - content.Length
                If i > 0 Then
                    Dim s As String = "000000000000"
                    Mid(s, i + 1) = content
                    content = s
                End If
            Case "CODE-39"
                bcfmt = BarcodeFormat.CODE_39
            Case "CODE-128"
                bcfmt = BarcodeFormat.CODE_128
            Case "ITF"
                bcfmt = BarcodeFormat.ITF
            Case "CODABAR"
                bcfmt = BarcodeFormat.CODABAR
            Case "QR-CODE"
                bcfmt = BarcodeFormat.QR_CODE
            Case Else
                Return Nothing
        End Select

        Try
            Dim zxingWriter As New BarcodeWriter
            Dim writerOptions = New ZXing.Common.EncodingOptions()
            writerOptions.PureBarcode = False
            writerOptions.Width = w
            writerOptions.Height = h
            ' With a font the text under the bars is kept, and the font goes in as a hint; without
            ' one PureBarcode draws bars only.
            If fn IsNot Nothing Then
                writerOptions.Hints.Add(CType(9, EncodeHintType), fn)
            Else
                writerOptions.PureBarcode = True
            End If
            writerOptions.Hints.Add(EncodeHintType.CHARACTER_SET, "UTF-8") '字符集，UTF-8表示中文
            zxingWriter.Format = bcfmt
            zxingWriter.Options = writerOptions
            Dim bmp = zxingWriter.Write(content)
            If bmp Is Nothing Then
                Return Nothing
            Else
                Return bmp
            End If
        Catch ex As Exception
            Return Nothing
        End Try

    End Function


    '当开始打印作业时出发此事件
    Private Sub TablePage_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles Me.PrintPage
        '获取图形对象用于绘制
        Dim g As Graphics = e.Graphics

        ' Everything is drawn on one page, and HasMorePages stays False, so the job prints a
        ' single page.
        DrawPage(g)

    End Sub
    '在打印页面前，PrintDocument.QueryPageSettings会被重复执行，
    '设置PageSettings对象的属性(如纵向)，并将更新后的PageSettings对象传出，
    '系统随后会使用传出的PageSettings来修改将要被打印的页面的设置。
    Private Sub TablePage_QueryPageSettings(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.QueryPageSettingsEventArgs) Handles Me.QueryPageSettings
    End Sub

    Public Function PrinterIsValid() As Boolean

        Return Me.PrinterSettings.IsValid
    End Function

    '获取纸张的大小的方法PrinterSettings.
    Public Function GetPaperSize(ByVal paperName As String) As PaperSize
        '从打印机的纸张集合中查找所需要的纸张，如果没找到,则返回null
        '获取打印机支持的纸张大小
        For i As Integer = 0 To Me.PrinterSettings.PaperSizes.Count - 1
            Dim size = Me.PrinterSettings.PaperSizes(i)
            ' The match is exact and case-sensitive against the current printer's paper names, and
            ' the first match is returned.
            If size.PaperName = paperName Then
                '找到对应名称的纸张
                Return size
            End If
        Next
        '未找到对应名称的纸张,返回Nothing
        Return Nothing
    End Function

End Class
