' Holds one visual style for Windows Forms data grids: colors for rows, alternating rows, headers,
' grid lines, caption and selection, plus font size, line style, flat mode and a preset color
' style number. The public fields Grid1 and Grid2 can reference two grids. All the color
' properties are private. Outside code reads the preset through ColorStyle and sets only FontSize,
' FlatMode and AlternateBackColor, while _FontSize, _Save, _PresetStyle and XMLCfgDoc are public
' fields written directly.
Option Strict On
Imports System.Web.HttpUtility
Imports System.Web
Imports System.Xml
Imports System.Windows.Forms
Imports System.Drawing

Public Class DataGridStyle
    Public Grid1, Grid2 As DataGrid
    ''' <summary>
    ''' The values are not in declaration order, but together they cover 1 through 11 with no gaps.
    ''' Zero is not a member, so an unset _PresetStyle holds a value outside the enum.
    ''' </summary>
    Public Enum ColorStyleType
        SilverGray = 1
        KhakiGray = 9
        YellowWhite = 10
        Gainsboro = 2
        Windows = 6
        Pink = 3
        Simple = 5
        Blue = 8
        LightYellow = 11
        DarkgreenGray = 7
        DarkblueGray = 4
    End Enum
    ''' <summary>
    ''' Returns 11, the highest ColorStyleType value. Because the values run 1 to 11, a loop from 1
    ''' to this number visits each style once.
    ''' </summary>
    Public Shared Function MaxColorStyleNo() As Integer
        Return 11
    End Function

    Private _AlternateBackColor As Boolean
    Private _AlternatingBackColor As Color
    Private _BackColor As Color
    Private _ForeColor As Color
    Private _HeaderBackColor As Color
    Private _HeaderForeColor As Color

    Private _GridLineColor As Color
    Private _CaptionBackColor As Color
    Private _SelectionBackColor As Color
    Private _SelectionForeColor As Color
    ''' <summary>
    ''' This Single is kept apart from _FontSizeAdj, and the FontSize property reads and writes only
    ''' the SizeAdjustment field, never this one.
    ''' </summary>
    Public _FontSize As Single
    Private _FontSizeAdj As SizeAdjustment
    Private _GridLineStyle As DataGridLineStyle
    Private _FlatMode As Boolean
    ''' <summary>
    ''' Being public, this can be written directly as well as through the private Save property.
    ''' </summary>
    Public _Save As Boolean
    Public _PresetStyle As ColorStyleType
    Public XMLCfgDoc As XmlDocument

    ''' <summary>
    ''' Read-only, so the preset changes only through the public _PresetStyle field.
    ''' </summary>
    Public ReadOnly Property ColorStyle() As ColorStyleType
        Get
            Return _PresetStyle
        End Get
    End Property
    Private Property Save() As Boolean
        Get
            Return _Save
        End Get
        Set(ByVal NewValue As Boolean)
            _Save = NewValue
        End Set
    End Property
    Public Property FontSize() As SizeAdjustment
        Get
            Return _FontSizeAdj
        End Get
        Set(ByVal NewValue As SizeAdjustment)
            _FontSizeAdj = NewValue
        End Set
    End Property
    Public Property FlatMode() As Boolean
        Get
            Return _FlatMode
        End Get
        Set(ByVal NewValue As Boolean)
            _FlatMode = NewValue
        End Set
    End Property
    Public Property AlternateBackColor() As Boolean
        Get
            Return _AlternateBackColor
        End Get
        Set(ByVal NewValue As Boolean)
            _AlternateBackColor = NewValue
        End Set
    End Property
    Private Property AlternatingBackColor() As Color
        Get
            Return _AlternatingBackColor
        End Get
        Set(ByVal NewValue As Color)
            _AlternatingBackColor = NewValue
        End Set
    End Property
    Private Property BackColor() As Color
        Get
            Return _BackColor
        End Get
        Set(ByVal NewValue As Color)
            _BackColor = NewValue
        End Set
    End Property
    Private Property ForeColor() As Color
        Get
            Return _ForeColor
        End Get
        Set(ByVal NewValue As Color)
            _ForeColor = NewValue
        End Set
    End Property
    Private Property HeaderBackColor() As Color
        Get
            Return _HeaderBackColor
        End Get
        Set(ByVal NewValue As Color)
            _HeaderBackColor = NewValue
        End Set
    End Property
    ''' <summary>
    ''' With no setter, _HeaderForeColor can change only by writing the field from inside the class.
    ''' </summary>
    Private ReadOnly Property HeaderForeColor() As Color
        Get
            Return _HeaderForeColor
        End Get
    End Property
    Private Property GridLineStyle() As DataGridLineStyle
        Get
            Return _GridLineStyle
        End Get
        Set(ByVal NewValue As DataGridLineStyle)
            _GridLineStyle = NewValue
        End Set
    End Property
    Private Property GridLineColor() As Color
        Get
            Return _GridLineColor
        End Get
        Set(ByVal NewValue As Color)
            _GridLineColor = NewValue
        End Set
    End Property
    Private Property CaptionBackColor() As Color
        Get
            Return _CaptionBackColor
        End Get
        Set(ByVal NewValue As Color)
            _CaptionBackColor = NewValue
        End Set
    End Property
    Private Property SelectionBackColor() As Color
        Get
            Return _SelectionBackColor
        End Get
        Set(ByVal NewValue As Color)
            _SelectionBackColor = NewValue
        End Set
    End Property
    Private Property SelectionForeColor() As Color
        Get
            Return _SelectionForeColor
        End Get
        Set(ByVal NewValue As Color)
            _SelectionForeColor = NewValue
        End Set
    End Property
End Class
