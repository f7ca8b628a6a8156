' Stand-in for DevComponents DotNetBar, which is not served here: each type is the nearest plain
' Windows Forms type, with no member of its own; the ribbon's items are plain controls that a RibbonBar
' (a FlowLayoutPanel) holds.
Imports System.ComponentModel

Namespace DevComponents.DotNetBar
    Public Class Office2007Form : Inherits Form : End Class
    Public Class Office2007RibbonForm : Inherits Form : End Class
    ''' <summary>
    ''' In DotNetBar a StyleManager sets the color style of the program's forms and controls; this
    ''' bare Component changes no look.
    ''' </summary>
    Public Class StyleManager : Inherits Component : End Class
    Public Class BalloonTip : Inherits ToolTip : End Class
    Public Class LabelX : Inherits Label : End Class
    Public Class ButtonX : Inherits Button : End Class
    Public Class PanelEx : Inherits Panel : End Class
    Public Class ExpandablePanel : Inherits Panel : End Class
    Public Class ExpandableSplitter : Inherits Splitter : End Class
    Public Class DockSite : Inherits Panel : End Class
    Public Class SuperTabControl : Inherits TabControl : End Class
    Public Class SuperTabControlPanel : Inherits TabPage : End Class
    Public Class SuperTabItem : Inherits Component : End Class
    Public Class RibbonControl : Inherits TabControl : End Class
    Public Class RibbonPanel : Inherits TabPage : End Class
    Public Class RibbonTabItem : Inherits Component : End Class
    Public Class RibbonBar : Inherits FlowLayoutPanel : End Class
    Public Class ItemContainer : Inherits Component : End Class
    Public Class ButtonItem : Inherits Button : End Class
    Public Class Office2007StartButton : Inherits Button : End Class
    Public Class LabelItem : Inherits Label : End Class
    Public Class TextBoxItem : Inherits TextBox : End Class
    Public Class ComboBoxItem : Inherits ComboBox : End Class
    Public Class CheckBoxItem : Inherits CheckBox : End Class
End Namespace

Namespace DevComponents.DotNetBar.Controls
    Public Class TextBoxX : Inherits TextBox : End Class
    Public Class CheckBoxX : Inherits CheckBox : End Class
    Public Class ComboBoxEx : Inherits ComboBox : End Class
    Public Class DataGridViewX : Inherits DataGridView : End Class
    Public Class CircularProgress : Inherits ProgressBar : End Class
End Namespace

Namespace DevComponents.DotNetBar.Validator
    ''' <summary>
    ''' DotNetBar's Highlighter draws colored borders round controls; this one draws nothing.
    ''' </summary>
    Public Class Highlighter : Inherits Component : End Class
End Namespace

Namespace DevComponents.Editors
    Public Class ComboItem : Inherits Component : End Class
End Namespace

Namespace DevComponents.Editors.DateTimeAdv
    Public Class DateTimeInput : Inherits DateTimePicker : End Class
End Namespace
