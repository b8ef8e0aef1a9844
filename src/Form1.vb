' Declares the fields of a ribbon-style Windows Forms window built on the DotNetBar library: a
' start button, two style managers, ribbon and group panels, a ribbon tab, button items, many
' LabelX captions and 45 IntegerInput editors, plus a file path, an OpenFileDialog and 97 string
' slots. Every control field is Friend WithEvents, so code anywhere in the assembly can reach it,
' and Handles clauses stay bound to whatever instance the field holds. The declarations carry no
' logic, and every field is Nothing until something assigns it, so controls must be created before
' any code or handler reads them. The Stats strings and the editors are separate variables with no
' array or collection behind them, so code that walks them must name each one.
Imports DevComponents.DotNetBar
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits Office2007RibbonForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents means that assigning a new instance to this field detaches any Handles-clause
    ''' handlers from the old instance and attaches them to the new one; assigning Nothing leaves
    ''' those handlers attached to nothing.
    ''' </summary>
    Friend WithEvents Office2007StartButton1 As DevComponents.DotNetBar.Office2007StartButton
    ''' <summary>
    ''' StyleManager1 and StyleManager2 are distinct references of the same type, so setting a
    ''' property on one does not change the other.
    ''' </summary>
    Friend WithEvents StyleManager1 As DevComponents.DotNetBar.StyleManager
    Friend WithEvents GroupPanel1 As DevComponents.DotNetBar.Controls.GroupPanel
    ''' <summary>
    ''' ButtonItem1 and ButtonItem2 are items rather than controls, so they do not sit in a Controls
    ''' collection; they belong to whatever item container they are added to.
    ''' </summary>
    Friend WithEvents ButtonItem1 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem2 As DevComponents.DotNetBar.ButtonItem
    ''' <summary>
    ''' RibbonPanel3, GroupPanel4 and RibbonTabItem3 are declared side by side, but the order of
    ''' field declarations sets neither parenting nor tab order; both come only from how the
    ''' controls are added to one another.
    ''' </summary>
    Friend WithEvents RibbonPanel3 As DevComponents.DotNetBar.RibbonPanel
    Friend WithEvents GroupPanel4 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents RibbonTabItem3 As DevComponents.DotNetBar.RibbonTabItem
    ''' <summary>
    ''' The caption labels here are numbered 5, 7 to 13 and 34 to 37, with gaps. The name is the
    ''' only link between a field and the code that uses it, so renaming one means updating every
    ''' reference and Handles clause that names it.
    ''' </summary>
    Friend WithEvents LabelX5 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX13 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX12 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX11 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX10 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX9 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX8 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX7 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX34 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX35 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX36 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX37 As DevComponents.DotNetBar.LabelX
    ''' <summary>
    ''' Twelve labels, LabelX78 to LabelX89, follow RibbonPanel4 and GroupPanel6 in declaration
    ''' order; their placement on screen still depends only on how they are parented.
    ''' </summary>
    Friend WithEvents RibbonPanel4 As DevComponents.DotNetBar.RibbonPanel
    Friend WithEvents GroupPanel6 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents LabelX78 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX79 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX80 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX81 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX82 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX83 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX84 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX85 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX86 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX87 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX88 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX89 As DevComponents.DotNetBar.LabelX
    ''' <summary>
    ''' After RibbonPanel2 and GroupPanel5 come labels in blocks of twelve (66 to 77, 54 to 65, 42
    ''' to 53), then 26 to 32, each block listed in ascending order but the blocks in descending
    ''' order.
    ''' </summary>
    Friend WithEvents RibbonPanel2 As DevComponents.DotNetBar.RibbonPanel
    Friend WithEvents GroupPanel5 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents LabelX66 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX67 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX68 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX69 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX70 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX71 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX72 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX73 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX74 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX75 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX76 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX77 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX54 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX55 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX56 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX57 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX58 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX59 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX60 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX61 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX62 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX63 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX64 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX65 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX42 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX43 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX44 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX45 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX46 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX47 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX48 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX49 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX50 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX51 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX52 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX53 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX26 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX27 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX28 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX29 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX30 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX31 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX32 As DevComponents.DotNetBar.LabelX
    ''' <summary>
    ''' Forty-five IntegerInput editors follow, numbered 5 to 12 and 61 to 97. Some runs are out of
    ''' order: ii12 comes before ii11 and ii10, and ii97 comes before ii85. A handler covering
    ''' several editors must list every one in its Handles clause, because no shared collection
    ''' groups them.
    ''' </summary>
    Friend WithEvents ii5 As DevComponents.Editors.IntegerInput
    Friend WithEvents ii6 As DevComponents.Editors.IntegerInput
    Friend WithEvents ii7 As DevComponents.Editors.IntegerInput
    Friend WithEvents ii8 As DevComponents.Editors.IntegerInput
    Friend WithEvents ii9 As DevComponents.Editors.IntegerInput
    Friend WithEvents ii12 As DevComponents.Editors.IntegerInput
    Friend WithEvents ii11 As DevComponents.Editors.IntegerInput
    Friend WithEvents ii10 As DevComponents.Editors.IntegerInput
    Friend WithEvents ii61 As DevComponents.Editors.IntegerInput
    Friend WithEvents ii62 As DevComponents.Editors.IntegerInput
    Friend WithEvents ii63 As DevComponents.Editors.IntegerInput
    Friend WithEvents ii64 As DevComponents.Editors.IntegerInput
    Friend WithEvents ii65 As DevComponents.Editors.IntegerInput
    Friend WithEvents ii66 As DevComponents.Editors.IntegerInput
    Friend WithEvents ii67 As DevComponents.Editors.IntegerInput
    Friend WithEvents ii68 As DevComponents.Editors.IntegerInput
    Friend WithEvents ii69 As DevComponents.Editors.IntegerInput
    Friend WithEvents ii72 As DevComponents.Editors.IntegerInput
    Friend WithEvents ii71 As DevComponents.Editors.IntegerInput
    Friend WithEvents ii70 As DevComponents.Editors.IntegerInput
    ''' <summary>
    ''' ii97 sits between the 61-to-72 run and the 85-to-96 run, so code that copies values in
    ''' declaration order will not meet the editors in numeric order.
    ''' </summary>
    Friend WithEvents ii97 As DevComponents.Editors.IntegerInput
    Friend WithEvents ii85 As DevComponents.Editors.IntegerInput
    Friend WithEvents ii86 As DevComponents.Editors.IntegerInput
    Friend WithEvents ii87 As DevComponents.Editors.IntegerInput
    Friend WithEvents ii88 As DevComponents.Editors.IntegerInput
    Friend WithEvents ii89 As DevComponents.Editors.IntegerInput
    Friend WithEvents ii90 As DevComponents.Editors.IntegerInput
    Friend WithEvents ii91 As DevComponents.Editors.IntegerInput
    Friend WithEvents ii92 As DevComponents.Editors.IntegerInput
    Friend WithEvents ii93 As DevComponents.Editors.IntegerInput
    Friend WithEvents ii96 As DevComponents.Editors.IntegerInput
    Friend WithEvents ii95 As DevComponents.Editors.IntegerInput
    Friend WithEvents ii94 As DevComponents.Editors.IntegerInput
    ''' <summary>
    ''' The 73-to-84 run ends with ii84, ii83 and ii82 in reverse order, the same pattern as the
    ''' 61-to-72 and 85-to-96 runs.
    ''' </summary>
    Friend WithEvents ii73 As DevComponents.Editors.IntegerInput
    Friend WithEvents ii74 As DevComponents.Editors.IntegerInput
    Friend WithEvents ii75 As DevComponents.Editors.IntegerInput
    Friend WithEvents ii76 As DevComponents.Editors.IntegerInput
    Friend WithEvents ii77 As DevComponents.Editors.IntegerInput
    Friend WithEvents ii78 As DevComponents.Editors.IntegerInput
    Friend WithEvents ii79 As DevComponents.Editors.IntegerInput
    Friend WithEvents ii80 As DevComponents.Editors.IntegerInput
    Friend WithEvents ii81 As DevComponents.Editors.IntegerInput
    Friend WithEvents ii84 As DevComponents.Editors.IntegerInput
    Friend WithEvents ii83 As DevComponents.Editors.IntegerInput
    Friend WithEvents ii82 As DevComponents.Editors.IntegerInput
    ''' <summary>
    ''' A second field of the same StyleManager type as StyleManager1, declared after all the
    ''' editors.
    ''' </summary>
    Friend WithEvents StyleManager2 As DevComponents.DotNetBar.StyleManager

    ''' <summary>
    ''' Private, and Nothing until assigned, so code that reads it must check for Nothing before
    ''' using it as a path.
    ''' </summary>
    Private FilePath As String          'Holds filepath
    ''' <summary>
    ''' Only declared, never created here, so calling ShowDialog on it before an instance is
    ''' assigned throws NullReferenceException. OpenFileDialog is disposable, and whoever creates it
    ''' owns its disposal.
    ''' </summary>
    Private OFD As OpenFileDialog       'Opens a filedialog for loading
    ''' <summary>
    ''' Dim at class level gives Private access, the same as FilePath. Stats1 to Stats97 are 97
    ''' independent String fields, each starting as Nothing. Calling a string member such as Length
    ''' or Split on one that has not been set throws NullReferenceException, so reads should test
    ''' for Nothing first.
    ''' </summary>
    Dim Stats1 As String
    Dim Stats2 As String
    Dim Stats3 As String
    Dim Stats4 As String
    Dim Stats5 As String
    Dim Stats6 As String
    Dim Stats7 As String
    Dim Stats8 As String
    Dim Stats9 As String
    Dim Stats10 As String
    Dim Stats11 As String
    Dim Stats12 As String
    Dim Stats13 As String
    Dim Stats14 As String
    Dim Stats15 As String
    Dim Stats16 As String
    Dim Stats17 As String
    Dim Stats18 As String
    Dim Stats19 As String
    Dim Stats20 As String
    Dim Stats21 As String
    Dim Stats22 As String
    Dim Stats23 As String
    Dim Stats24 As String
    Dim Stats25 As String
    Dim Stats26 As String
    Dim Stats27 As String
    Dim Stats28 As String
    Dim Stats29 As String
    Dim Stats30 As String
    Dim Stats31 As String
    Dim Stats32 As String
    Dim Stats33 As String
    Dim Stats34 As String
    Dim Stats35 As String
    Dim Stats36 As String
    Dim Stats37 As String
    Dim Stats38 As String
    Dim Stats39 As String
    Dim Stats40 As String
    Dim Stats41 As String
    Dim Stats42 As String
    Dim Stats43 As String
    Dim Stats44 As String
    Dim Stats45 As String
    Dim Stats46 As String
    Dim Stats47 As String
    Dim Stats48 As String
    Dim Stats49 As String
    ''' <summary>
    ''' Stats50 is the midpoint of the run. Because the fields are not an array, a loop over them
    ''' cannot index them; adding a slot means declaring Stats98 and changing every place that names
    ''' the range.
    ''' </summary>
    Dim Stats50 As String
    Dim Stats51 As String
    Dim Stats52 As String
    Dim Stats53 As String
    Dim Stats54 As String
    Dim Stats55 As String
    Dim Stats56 As String
    Dim Stats57 As String
    Dim Stats58 As String
    Dim Stats59 As String
    Dim Stats60 As String
    Dim Stats61 As String
    Dim Stats62 As String
    Dim Stats63 As String
    Dim Stats64 As String
    Dim Stats65 As String
    Dim Stats66 As String
    Dim Stats67 As String
    Dim Stats68 As String
    Dim Stats69 As String
    Dim Stats70 As String
    Dim Stats71 As String
    Dim Stats72 As String
    Dim Stats73 As String
    Dim Stats74 As String
    Dim Stats75 As String
    Dim Stats76 As String
    Dim Stats77 As String
    Dim Stats78 As String
    Dim Stats79 As String
    Dim Stats80 As String
    Dim Stats81 As String
    Dim Stats82 As String
    Dim Stats83 As String
    Dim Stats84 As String
    Dim Stats85 As String
    Dim Stats86 As String
    Dim Stats87 As String
    Dim Stats88 As String
    Dim Stats89 As String
    Dim Stats90 As String
    Dim Stats91 As String
    Dim Stats92 As String
    Dim Stats93 As String
    Dim Stats94 As String
    Dim Stats95 As String
    Dim Stats96 As String
    ''' <summary>
    ''' Stats97 is the last of the run. Its number matches the highest editor name, ii97, but no
    ''' declaration ties any Stats field to an IntegerInput or a label, so names alone show no
    ''' pairing.
    ''' </summary>
    Dim Stats97 As String
End Class
