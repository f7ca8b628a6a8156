<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SnippetEditorForm
    Inherits DevComponents.DotNetBar.Office2007RibbonForm

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ribbon_main = New DevComponents.DotNetBar.RibbonControl With {.Dock = DockStyle.Top, .Height = 80}
        Me.ribbon_pnl_home = New DevComponents.DotNetBar.RibbonPanel With {.Text = "Home"}
        Me.RibbonBar3 = New DevComponents.DotNetBar.RibbonBar With {.Text = "Search", .Dock = DockStyle.Fill}
        Me.ribbon_search_btn_search = New DevComponents.DotNetBar.ButtonItem With {.Text = "Search", .AutoSize = True}
        Me.ribbon_pnl_import = New DevComponents.DotNetBar.RibbonPanel With {.Text = "Import"}
        Me.ribbon_pnl_web = New DevComponents.DotNetBar.RibbonPanel With {.Text = "Web"}
        Me.ribbon_pnl_settings = New DevComponents.DotNetBar.RibbonPanel With {.Text = "Settings"}
        Me.RibbonBar10 = New DevComponents.DotNetBar.RibbonBar With {.Text = "Library location", .Dock = DockStyle.Fill}
        Me.ribbon_settings_location_txtb_libraryLocation = New DevComponents.DotNetBar.TextBoxItem With {.Width = 400, .ReadOnly = True}
        Me.ribbon_pnl_help = New DevComponents.DotNetBar.RibbonPanel With {.Text = "Help"}
        Me.RibbonBar18 = New DevComponents.DotNetBar.RibbonBar With {.Text = "Help", .Dock = DockStyle.Fill}
        Me.ribbon_help_help_btn_updates = New DevComponents.DotNetBar.ButtonItem With {.Text = "Updates", .AutoSize = True}
        Me.ribbon_help_help_btn_license = New DevComponents.DotNetBar.ButtonItem With {.Text = "License", .AutoSize = True}
        Me.ribbon_help_help_btn_about = New DevComponents.DotNetBar.ButtonItem With {.Text = "About", .AutoSize = True}
        Me.pnl_status = New System.Windows.Forms.Panel With {.Dock = DockStyle.Bottom, .Height = 22}
        Me.status_general = New System.Windows.Forms.Label With {.Dock = DockStyle.Fill, .TextAlign = ContentAlignment.MiddleLeft}
        Me.pnl_body = New System.Windows.Forms.Panel With {.Dock = DockStyle.Fill}
        Me.pnl_exp_tree = New DevComponents.DotNetBar.ExpandablePanel With {.Dock = DockStyle.Left, .Width = 220}
        Me.trv_snippets = New SnippetTree With {.Dock = DockStyle.Fill}
        Me.splitter_tree = New DevComponents.DotNetBar.ExpandableSplitter With {.Dock = DockStyle.Left}
        Me.codeBox = New ICSharpCode.TextEditor.TextEditorControl With {.Dock = DockStyle.Fill}
        Me.RibbonBar3.Controls.Add(Me.ribbon_search_btn_search)
        Me.ribbon_pnl_home.Controls.Add(Me.RibbonBar3)
        Me.RibbonBar10.Controls.Add(Me.ribbon_settings_location_txtb_libraryLocation)
        Me.ribbon_pnl_settings.Controls.Add(Me.RibbonBar10)
        Me.RibbonBar18.Controls.AddRange(New Control() {Me.ribbon_help_help_btn_updates, Me.ribbon_help_help_btn_license, Me.ribbon_help_help_btn_about})
        Me.ribbon_pnl_help.Controls.Add(Me.RibbonBar18)
        Me.ribbon_main.Controls.AddRange(New Control() {Me.ribbon_pnl_home, Me.ribbon_pnl_import, Me.ribbon_pnl_web, Me.ribbon_pnl_settings, Me.ribbon_pnl_help})
        Me.pnl_status.Controls.Add(Me.status_general)
        Me.pnl_exp_tree.Controls.Add(Me.trv_snippets)
        Me.pnl_body.Controls.AddRange(New Control() {Me.codeBox, Me.splitter_tree, Me.pnl_exp_tree})
        Me.ClientSize = New Size(800, 560)
        Me.Controls.AddRange(New Control() {Me.pnl_body, Me.pnl_status, Me.ribbon_main})
        Me.Text = "Snippet Editor"
    End Sub

    Friend WithEvents StyleManager1 As DevComponents.DotNetBar.StyleManager
    Friend WithEvents loadTimer As System.Windows.Forms.Timer
    Friend WithEvents smallList16 As System.Windows.Forms.ImageList
    Friend WithEvents ribbon_main As DevComponents.DotNetBar.RibbonControl
    Friend WithEvents ribbon_pnl_home As DevComponents.DotNetBar.RibbonPanel
    Friend WithEvents RibbonBar3 As DevComponents.DotNetBar.RibbonBar
    Friend WithEvents ItemContainer7 As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents ribbon_search_txtb_search As DevComponents.DotNetBar.TextBoxItem
    Friend WithEvents ribbon_search_btn_clear As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ribbon_search_btn_search As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents RibbonBar2 As DevComponents.DotNetBar.RibbonBar
    Friend WithEvents ribbon_home_edit_btn_cut As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ribbon_home_edit_btn_copy As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ribbon_home_edit_btn_paste As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents RibbonBar1 As DevComponents.DotNetBar.RibbonBar
    Friend WithEvents ribbon_home_file_btn_create As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ribbon_home_file_btn_open As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ribbon_home_file_btn_save As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ribbon_home_file_btn_delete As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ribbon_pnl_ftp As DevComponents.DotNetBar.RibbonPanel
    Friend WithEvents ComboItem5 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem6 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem7 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem8 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem9 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem10 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem11 As DevComponents.Editors.ComboItem
    Friend WithEvents ribbon_pnl_export As DevComponents.DotNetBar.RibbonPanel
    Friend WithEvents ribbon_pnl_settings As DevComponents.DotNetBar.RibbonPanel
    Friend WithEvents RibbonBar12 As DevComponents.DotNetBar.RibbonBar
    Friend WithEvents ribbon_settings_edge_cmb_edge As DevComponents.DotNetBar.ComboBoxItem
    Friend WithEvents ComboItem1 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem2 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem3 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem4 As DevComponents.Editors.ComboItem
    Friend WithEvents RibbonBar10 As DevComponents.DotNetBar.RibbonBar
    Friend WithEvents ribbon_settings_location_txtb_libraryLocation As DevComponents.DotNetBar.TextBoxItem
    Friend WithEvents RibbonBar9 As DevComponents.DotNetBar.RibbonBar
    Friend WithEvents ribbon_settings_runAtStartup_chb_runAtStartup As DevComponents.DotNetBar.CheckBoxItem
    Friend WithEvents ribbon_pnl_help As DevComponents.DotNetBar.RibbonPanel
    Friend WithEvents RibbonBar18 As DevComponents.DotNetBar.RibbonBar
    Friend WithEvents ribbon_help_help_btn_updates As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ribbon_help_help_btn_license As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ribbon_help_help_btn_about As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ribbon_help_help_btn_help As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents Office2007StartButton1 As DevComponents.DotNetBar.Office2007StartButton
    Friend WithEvents ItemContainer1 As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents ItemContainer2 As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents ItemContainer3 As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents ribbon_btn_close As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ribbon_btn_exit As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ribbon_tab_home As DevComponents.DotNetBar.RibbonTabItem
    Friend WithEvents ribbon_tab_ftp As DevComponents.DotNetBar.RibbonTabItem
    Friend WithEvents ribbon_tab_import As DevComponents.DotNetBar.RibbonTabItem
    Friend WithEvents ribbon_tab_export As DevComponents.DotNetBar.RibbonTabItem
    Friend WithEvents ribbon_tab_settings As DevComponents.DotNetBar.RibbonTabItem
    Friend WithEvents ribbon_tab_help As DevComponents.DotNetBar.RibbonTabItem
    Friend WithEvents pnl_status As System.Windows.Forms.Panel
    Friend WithEvents status_general As System.Windows.Forms.Label
    Friend WithEvents pnl_body As System.Windows.Forms.Panel
    Friend WithEvents DockSite7 As DevComponents.DotNetBar.DockSite
    Friend WithEvents DockSite8 As DevComponents.DotNetBar.DockSite
    Friend WithEvents pnl_exp_tree As DevComponents.DotNetBar.ExpandablePanel
    Friend WithEvents splitter_tree As DevComponents.DotNetBar.ExpandableSplitter
    Friend WithEvents pnl_exp_properties As DevComponents.DotNetBar.ExpandablePanel
    Friend WithEvents splitter_properties As DevComponents.DotNetBar.ExpandableSplitter
    Friend WithEvents pnl_code_outer As System.Windows.Forms.Panel
    Friend WithEvents pnl_code As System.Windows.Forms.Panel
    Friend WithEvents trv_snippets As SnippetTree
    Friend WithEvents codeBox As ICSharpCode.TextEditor.TextEditorControl
    Friend WithEvents Highlighter1 As DevComponents.DotNetBar.Validator.Highlighter
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents cmb_language As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents txtb_name As SourceTextBox
    Friend WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX4 As DevComponents.DotNetBar.LabelX
    Friend WithEvents txtb_description As MultilineTextBox
    Friend WithEvents txtb_tags As SourceTextBox
    Friend WithEvents LabelX5 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX6 As DevComponents.DotNetBar.LabelX
    Friend WithEvents txtb_author As SourceTextBox
    Friend WithEvents LabelX7 As DevComponents.DotNetBar.LabelX
    Friend WithEvents txtb_license As SourceTextBox
    Friend WithEvents dtp_date As DevComponents.Editors.DateTimeAdv.DateTimeInput
    Friend WithEvents LabelX9 As DevComponents.DotNetBar.LabelX
    Friend WithEvents txtb_notes As MultilineTextBox
    Friend WithEvents LabelX8 As DevComponents.DotNetBar.LabelX
    Friend WithEvents txtb_helpLink As LinkTextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents LabelX10 As DevComponents.DotNetBar.LabelX
    Friend WithEvents cmb_snipplr As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents cmb_item_true As DevComponents.Editors.ComboItem
    Friend WithEvents cmb_item_false As DevComponents.Editors.ComboItem
    Friend WithEvents txtb_snipplrSnippetID As System.Windows.Forms.TextBox
    Friend WithEvents pnl_wait As System.Windows.Forms.Panel
    Friend WithEvents prg_wait As DevComponents.DotNetBar.Controls.CircularProgress
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ribbon_pnl_import As DevComponents.DotNetBar.RibbonPanel
    Friend WithEvents searchWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents RibbonBar4 As DevComponents.DotNetBar.RibbonBar
    Friend WithEvents ItemContainer4 As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents ItemContainer8 As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents LabelItem2 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents ribbon_ftp_ftpsettings_txtb_host As DevComponents.DotNetBar.TextBoxItem
    Friend WithEvents ItemContainer9 As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents LabelItem3 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents ribbon_ftp_ftpsettings_txtb_port As DevComponents.DotNetBar.TextBoxItem
    Friend WithEvents ItemContainer5 As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents ItemContainer10 As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents LabelItem4 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents ribbon_ftp_ftpsettings_txtb_username As DevComponents.DotNetBar.TextBoxItem
    Friend WithEvents ItemContainer11 As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents LabelItem5 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents ribbon_ftp_ftpsettings_txtb_password As DevComponents.DotNetBar.TextBoxItem
    Friend WithEvents ItemContainer6 As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents ItemContainer12 As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents LabelItem6 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents ribbon_ftp_ftpsettings_txtb_certificate As DevComponents.DotNetBar.TextBoxItem
    Friend WithEvents ItemContainer15 As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents ribbon_ftp_ftpsettings_chb_tls As DevComponents.DotNetBar.CheckBoxItem
    Friend WithEvents ribbon_ftp_ftpsettings_chb_ssl As DevComponents.DotNetBar.CheckBoxItem
    Friend WithEvents ribbon_ftp_ftpsettings_chb_ccc As DevComponents.DotNetBar.CheckBoxItem
    Friend WithEvents ItemContainer16 As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents ribbon_ftp_ftpsettings_chb_passive As DevComponents.DotNetBar.CheckBoxItem
    Friend WithEvents ribbon_ftp_ftpsettings_chb_binary As DevComponents.DotNetBar.CheckBoxItem
    Friend WithEvents RibbonBar5 As DevComponents.DotNetBar.RibbonBar
    Friend WithEvents ItemContainer17 As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents ItemContainer18 As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents ItemContainer19 As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents LabelItem7 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents ribbon_ftp_proxysettings_txtb_server As DevComponents.DotNetBar.TextBoxItem
    Friend WithEvents ItemContainer20 As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents LabelItem8 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents ribbon_ftp_proxysettings_txtb_port As DevComponents.DotNetBar.TextBoxItem
    Friend WithEvents ItemContainer21 As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents LabelItem9 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents ribbon_ftp_proxysettings_cmb_type As DevComponents.DotNetBar.ComboBoxItem
    Friend WithEvents ItemContainer22 As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents ItemContainer23 As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents LabelItem10 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents ribbon_ftp_proxysettings_txtb_username As DevComponents.DotNetBar.TextBoxItem
    Friend WithEvents ItemContainer24 As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents LabelItem11 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents ribbon_ftp_proxysettings_txtb_password As DevComponents.DotNetBar.TextBoxItem
    Friend WithEvents RibbonBar6 As DevComponents.DotNetBar.RibbonBar
    Friend WithEvents ribbon_ftp_connection_btn_connect As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ComboItem23 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem24 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem25 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem26 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem27 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem28 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem29 As DevComponents.Editors.ComboItem
    Friend WithEvents webServicesImageList As System.Windows.Forms.ImageList
    Friend WithEvents cmb_pastebin As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents ComboItem30 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem31 As DevComponents.Editors.ComboItem
    Friend WithEvents LabelX11 As DevComponents.DotNetBar.LabelX
    Friend WithEvents txtb_pastebinSnippetId As System.Windows.Forms.TextBox
    Friend WithEvents SuperTabControl1 As DevComponents.DotNetBar.SuperTabControl
    Friend WithEvents tabPanel_properties_essential As DevComponents.DotNetBar.SuperTabControlPanel
    Friend WithEvents tab_properties_essential As DevComponents.DotNetBar.SuperTabItem
    Friend WithEvents tabPanel_properties_web As DevComponents.DotNetBar.SuperTabControlPanel
    Friend WithEvents tab_properties_web As DevComponents.DotNetBar.SuperTabItem
    Friend WithEvents LabelX16 As DevComponents.DotNetBar.LabelX
    Friend WithEvents cmb_tinypaste As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents ComboItem40 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem41 As DevComponents.Editors.ComboItem
    Friend WithEvents txtb_tinypasteSnippetId As System.Windows.Forms.TextBox
    Friend WithEvents ribbon_pnl_web As DevComponents.DotNetBar.RibbonPanel
    Friend WithEvents ribbon_tab_web As DevComponents.DotNetBar.RibbonTabItem
    Friend WithEvents smallList16_silver As System.Windows.Forms.ImageList


End Class
