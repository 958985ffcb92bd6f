' Declares the controls and private state of an ActiveReports 3 report: runs of numbered text
' boxes grouped by prefix, two runs of line controls, a page break, one Boolean flag and eleven
' DataTable fields. Because the class inherits ActiveReport3, the report engine drives it, and
' these controls render inside its sections. Every control field is Friend WithEvents, so any code
' in the same assembly can reach them and event handlers can bind to them with Handles clauses.
' The Partial keyword lets the compiler merge these members with any other declaration of the same
' class.
Imports DataDynamics.ActiveReports 
Imports DataDynamics.ActiveReports.Document 

<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ArptKS_Sub3
    Inherits DataDynamics.ActiveReports.ActiveReport3

    ''' <summary>
    ''' The txtF boxes run 29 to 42 here and resume at 43 through 63 further down, 35 in all. Any
    ''' code that builds control names from the prefix and a number has to cover both runs.
    ''' </summary>
    Friend WithEvents txtF29 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtF30 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtF31 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtF32 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtF33 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtF34 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtF35 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtF36 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtF37 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtF38 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtF39 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtF40 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtF41 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtF42 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' This box has no prefix-and-number pattern, so name-building lookups over the surrounding
    ''' txtF run will not reach it.
    ''' </summary>
    Friend WithEvents TextBox231 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' The txtL boxes run 21 to 40 here, twenty boxes, and continue 41 to 60 below. Together that
    ''' makes forty consecutive numbers with no gap between the two runs.
    ''' </summary>
    Friend WithEvents txtL21 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtL22 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtL23 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtL24 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtL25 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtL26 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtL27 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtL28 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtL29 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtL30 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtL31 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtL32 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtL33 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtL34 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtL35 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtL36 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtL37 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtL38 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtL39 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtL40 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox252 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Ten line controls numbered 14 through 23. Unlike the text boxes, they have no text or data,
    ''' so only their position and style set in the designer matter.
    ''' </summary>
    Friend WithEvents Line14 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line15 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line16 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line17 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line18 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line19 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line20 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line21 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line22 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line23 As DataDynamics.ActiveReports.Line
    ''' <summary>
    ''' The txtTNo boxes run 43 to 60, then continue 61 to 63 after TextBox22. Their position in
    ''' this field list has no effect on where they are drawn, so that interruption changes nothing
    ''' at runtime.
    ''' </summary>
    Friend WithEvents txtTNo43 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo44 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo45 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo46 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo47 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo48 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo49 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo50 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo51 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo52 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo53 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo54 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo55 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo56 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo57 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo58 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo59 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo60 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' This box has a plain designer name and is outside the txtTNo numbering, although it is
    ''' declared in the middle of that run.
    ''' </summary>
    Friend WithEvents TextBox22 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo61 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo62 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTNo63 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' The txtT boxes stop at 49, and the txtA boxes below start at 50 and run to 63. Numbers 41
    ''' through 63 are therefore split across two prefixes: 9 T boxes plus 14 A boxes give 23
    ''' numbers with no overlap.
    ''' </summary>
    Friend WithEvents txtT41 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT42 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT43 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT44 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT45 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT46 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT47 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT48 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtT49 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' The first txtA number directly follows the last txtT number, so a loop from 41 to 63 must
    ''' switch prefix after 49.
    ''' </summary>
    Friend WithEvents txtA50 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtA51 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtA52 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtA53 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtA54 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtA55 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtA56 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtA57 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtA58 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtA59 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtA60 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtA61 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtA62 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtA63 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Another box outside the numbered runs; like TextBox231 and TextBox241, it must be addressed
    ''' by its own field name.
    ''' </summary>
    Friend WithEvents TextBox218 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' This second txtF run covers 43 to 63, 21 boxes, and picks up exactly where the first run
    ''' ended at 42.
    ''' </summary>
    Friend WithEvents txtF43 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtF44 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtF45 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtF46 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtF47 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtF48 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtF49 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtF50 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtF51 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtF52 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtF53 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtF54 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtF55 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtF56 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtF57 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtF58 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtF59 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtF60 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtF61 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtF62 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtF63 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' A stand-alone box with no numbered partner; code that needs it must name it directly.
    ''' </summary>
    Friend WithEvents TextBox241 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' This second txtL run covers 41 to 60, twenty boxes, and matches the size of the first run.
    ''' </summary>
    Friend WithEvents txtL41 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtL42 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtL43 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtL44 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtL45 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtL46 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtL47 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtL48 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtL49 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtL50 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtL51 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtL52 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtL53 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtL54 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtL55 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtL56 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtL57 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtL58 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtL59 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtL60 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' Declared at the end of the txtL group but outside its numbering, so a loop over txtL41 to
    ''' txtL60 will skip it.
    ''' </summary>
    Friend WithEvents TextBox263 As DataDynamics.ActiveReports.TextBox
    ''' <summary>
    ''' A second run of line controls, numbered 25 through 33, nine in all.
    ''' </summary>
    Friend WithEvents Line25 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line26 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line27 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line28 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line29 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line30 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line31 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line32 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line33 As DataDynamics.ActiveReports.Line
    ''' <summary>
    ''' In ActiveReports, a PageBreak control ends the current page at its position when its section
    ''' is laid out, so any content after it starts on a new page.
    ''' </summary>
    Friend WithEvents PageBreak1 As DataDynamics.ActiveReports.PageBreak

    ''' <summary>
    ''' Visual Basic sets a Boolean field to False until something assigns it, and this declaration
    ''' gives it no other starting value.
    ''' </summary>
    Private _printTani As Boolean

    ''' <summary>
    ''' Each DataTable field here starts as Nothing. Reading rows or columns from one before it is
    ''' assigned raises a NullReferenceException.
    ''' </summary>
    Private _dtSylerex As DataTable           '線延記録簿

    ''' <summary>
    ''' The following tables are independent references. Assigning one does not fill any other, so
    ''' each needs its own assignment before the report reads it.
    ''' </summary>
    Private _dtV As DataTable               '線延記録簿 V 相用

    Private _dtG As DataTable               '線延記録簿 G 相用

    Private _dtE As DataTable               '線延記録簿 E 相用

    Private _dtAd As DataTable              '線延記録簿 Ad相用

    Private _dtAe As DataTable              '線延記録簿 Ae相用

    Private _dtA As DataTable               '線延記録簿  A相用

    Private _dtFi As DataTable               '線延記録簿 Fi相用

    Private _dtT As DataTable               '線延記録簿  T相用

    ''' <summary>
    ''' This table has the same DataTable type as its neighbours and starts as Nothing like them, so
    ''' it too needs its own assignment.
    ''' </summary>
    Private _dtDip As DataTable             '線延記録簿 Dip用

    ''' <summary>
    ''' This is the last state field in the class. Like the other tables, it holds no rows and no
    ''' schema until a DataTable is assigned to it.
    ''' </summary>
    Private _dtL As DataTable               '線延記録簿  L相 用 

End Class
