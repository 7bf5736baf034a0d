Partial Class FormMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormMain))
        Me.ImgMenu = New System.Windows.Forms.ToolStrip()
        Me.ImgMenu_Project_Clear = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ImgMenu_Combinator_Run1 = New System.Windows.Forms.ToolStripButton()
        Me.ImgMenu_Combinator_Run2 = New System.Windows.Forms.ToolStripButton()
        Me.ImgMenu_Combinator_Run3 = New System.Windows.Forms.ToolStripButton()
        Me.ImgMenu_Combinator_Run4 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ImgMenu_Cities = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.ImgMenu_Options = New System.Windows.Forms.ToolStripButton()
        Me.ImgMenu_Help = New System.Windows.Forms.ToolStripButton()
        Me.StatusBar = New System.Windows.Forms.StatusStrip()
        Me.ToolStripProgressBar = New System.Windows.Forms.ToolStripProgressBar()
        Me.ToolStripStatusLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.MainMenu = New System.Windows.Forms.MenuStrip()
        Me.Menu_Project = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Project_New = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem18 = New System.Windows.Forms.ToolStripSeparator()
        Me.Menu_Project_Clear = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripSeparator()
        Me.Menu_Project_Open = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripSeparator()
        Me.Menu_Project_Save = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripSeparator()
        Me.Menu_Project_Exit = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Source = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Source_Clear = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator()
        Me.Menu_Source_Copy = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Source_Paste = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripSeparator()
        Me.Menu_Source_Undo = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripSeparator()
        Me.Menu_Source_ClearEmpty = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Source_ClearDouble = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Source_ClearTags = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Source_Lowercase = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Source_Sort = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem27 = New System.Windows.Forms.ToolStripSeparator()
        Me.Menu_Source_AddToFilter = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Source_AddToTemplate = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.Menu_Source_Open = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Source_Save = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem11 = New System.Windows.Forms.ToolStripSeparator()
        Me.Menu_Source_DecodeHTML = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Source_CodeHTML = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Template = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem8 = New System.Windows.Forms.ToolStripSeparator()
        Me.Menu_Template_Clear = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem16 = New System.Windows.Forms.ToolStripSeparator()
        Me.Menu_Template_Copy = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Template_Paste = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem22 = New System.Windows.Forms.ToolStripSeparator()
        Me.Menu_Template_Undo = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem13 = New System.Windows.Forms.ToolStripSeparator()
        Me.Menu_Template_AddToSource = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Template_AddToFilter = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem10 = New System.Windows.Forms.ToolStripSeparator()
        Me.Menu_Template_ClearEmpty = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Template_ClearDouble = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Template_ClearTags = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Template_Lowercase = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Template_Sort = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem12 = New System.Windows.Forms.ToolStripSeparator()
        Me.Menu_Template_AddBegin = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Template_AddEnd = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem9 = New System.Windows.Forms.ToolStripSeparator()
        Me.Menu_Template_Save = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Template_Open = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Filter = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Filter_Clear = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator24 = New System.Windows.Forms.ToolStripSeparator()
        Me.Menu_Filter_Copy = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Filter_Paste = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator28 = New System.Windows.Forms.ToolStripSeparator()
        Me.Menu_Filter_Undo = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator29 = New System.Windows.Forms.ToolStripSeparator()
        Me.Menu_Filter_ClearEmpty = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Filter_ClearDouble = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Filter_ClearTags = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Filter_Lowercase = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Filter_Sort = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator32 = New System.Windows.Forms.ToolStripSeparator()
        Me.Menu_Filter_Save = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Filter_Open = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Result = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Result_Clear = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator34 = New System.Windows.Forms.ToolStripSeparator()
        Me.Menu_Result_Copy = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Result_Paste = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator35 = New System.Windows.Forms.ToolStripSeparator()
        Me.Menu_Result_Undo = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator36 = New System.Windows.Forms.ToolStripSeparator()
        Me.Menu_Result_AddToSource = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Result_AddToTemplate = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator37 = New System.Windows.Forms.ToolStripSeparator()
        Me.Menu_Result_ClearEmpty = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Result_ClearDouble = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Result_ClearTags = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Result_Lowercase = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Result_Sort = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator39 = New System.Windows.Forms.ToolStripSeparator()
        Me.Menu_Result_Save = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Result_Open = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Combinator = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Combinator_Run1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Combinator_Run2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Combinator_Run3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Combinator_Run4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Cities = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Cities_Cities = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Options = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Options_Options = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Views = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Views_Source = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Views_Template = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Views_Filter = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Views_Result = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem14 = New System.Windows.Forms.ToolStripSeparator()
        Me.Menu_Views_ImgMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Help = New System.Windows.Forms.ToolStripMenuItem()
        Me.Menu_Help_Index = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripSeparator()
        Me.Menu_Help_About = New System.Windows.Forms.ToolStripMenuItem()
        Me.PanelSource = New System.Windows.Forms.Panel()
        Me.TextStatus0 = New System.Windows.Forms.StatusStrip()
        Me.TextStatus0_label = New System.Windows.Forms.ToolStripStatusLabel()
        Me.PanelMenu_Source = New System.Windows.Forms.ToolStrip()
        Me.ToolStripLabel2 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.ImgMenu_Source_AddToTemplate = New System.Windows.Forms.ToolStripButton()
        Me.ImgMenu_Source_AddToFilter = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator25 = New System.Windows.Forms.ToolStripSeparator()
        Me.ImgMenu_Source_Clear = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator()
        Me.ImgMenu_Source_Copy = New System.Windows.Forms.ToolStripButton()
        Me.ImgMenu_Source_Paste = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator27 = New System.Windows.Forms.ToolStripSeparator()
        Me.ImgMenu_Source_Save = New System.Windows.Forms.ToolStripButton()
        Me.ImgMenu_Source_Open = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator()
        Me.ImgMenu_Source_Undo = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator13 = New System.Windows.Forms.ToolStripSeparator()
        Me.ImgMenu_Source_Lowercase = New System.Windows.Forms.ToolStripButton()
        Me.ImgMenu_Source_Sort = New System.Windows.Forms.ToolStripButton()
        Me.ImgMenu_Source_ClearEmpty = New System.Windows.Forms.ToolStripButton()
        Me.ImgMenu_Source_ClearDouble = New System.Windows.Forms.ToolStripButton()
        Me.ImgMenu_Source_ClearTags = New System.Windows.Forms.ToolStripButton()
        Me.SourceList = New System.Windows.Forms.TextBox()
        Me.PanelTemplate = New System.Windows.Forms.Panel()
        Me.TextStatus1 = New System.Windows.Forms.StatusStrip()
        Me.TextStatus1_label = New System.Windows.Forms.ToolStripStatusLabel()
        Me.PanelMenu_Template = New System.Windows.Forms.ToolStrip()
        Me.ToolStripLabel3 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripSeparator20 = New System.Windows.Forms.ToolStripSeparator()
        Me.ImgMenu_Template_AddToSource = New System.Windows.Forms.ToolStripButton()
        Me.ImgMenu_Template_AddToFilter = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator14 = New System.Windows.Forms.ToolStripSeparator()
        Me.ImgMenu_Template_Clear = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator15 = New System.Windows.Forms.ToolStripSeparator()
        Me.ImgMenu_Template_Copy = New System.Windows.Forms.ToolStripButton()
        Me.ImgMenu_Template_Paste = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator16 = New System.Windows.Forms.ToolStripSeparator()
        Me.ImgMenu_Template_Save = New System.Windows.Forms.ToolStripButton()
        Me.ImgMenu_Template_Open = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator17 = New System.Windows.Forms.ToolStripSeparator()
        Me.ImgMenu_Template_Lowercase = New System.Windows.Forms.ToolStripButton()
        Me.ImgMenu_Template_Sort = New System.Windows.Forms.ToolStripButton()
        Me.ImgMenu_Template_ClearEmpty = New System.Windows.Forms.ToolStripButton()
        Me.ImgMenu_Template_ClearDouble = New System.Windows.Forms.ToolStripButton()
        Me.ImgMenu_Template_ClearTags = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator18 = New System.Windows.Forms.ToolStripSeparator()
        Me.ImgMenu_Template_Undo = New System.Windows.Forms.ToolStripButton()
        Me.TemplateList = New System.Windows.Forms.TextBox()
        Me.PanelResult = New System.Windows.Forms.Panel()
        Me.TextStatus3 = New System.Windows.Forms.StatusStrip()
        Me.TextStatus3_Label = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ResultList = New System.Windows.Forms.TextBox()
        Me.PanelMenu_Result = New System.Windows.Forms.ToolStrip()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripSeparator31 = New System.Windows.Forms.ToolStripSeparator()
        Me.ImgMenu_Result_Clear = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.ImgMenu_Result_AddToSource = New System.Windows.Forms.ToolStripButton()
        Me.ImgMenu_Result_AddToTemplate = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.ImgMenu_Result_Copy = New System.Windows.Forms.ToolStripButton()
        Me.ImgMenu_Result_Paste = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.ImgMenu_Result_Save = New System.Windows.Forms.ToolStripButton()
        Me.ImgMenu_Result_Open = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.ImgMenu_Result_Lowercase = New System.Windows.Forms.ToolStripButton()
        Me.ImgMenu_Result_ClearEmpty = New System.Windows.Forms.ToolStripButton()
        Me.ImgMenu_Result_ClearTags = New System.Windows.Forms.ToolStripButton()
        Me.ImgMenu_Result_Sort = New System.Windows.Forms.ToolStripButton()
        Me.ImgMenu_Result_ClearDouble = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator()
        Me.ImgMenu_Result_Undo = New System.Windows.Forms.ToolStripButton()
        Me.PanelFilter = New System.Windows.Forms.Panel()
        Me.TextStatus2 = New System.Windows.Forms.StatusStrip()
        Me.TextStatus2_Label = New System.Windows.Forms.ToolStripStatusLabel()
        Me.PanelMenu_Filter = New System.Windows.Forms.ToolStrip()
        Me.ToolStripLabel4 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripSeparator30 = New System.Windows.Forms.ToolStripSeparator()
        Me.ImgMenu_Filter_Clear = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator19 = New System.Windows.Forms.ToolStripSeparator()
        Me.ImgMenu_Filter_Copy = New System.Windows.Forms.ToolStripButton()
        Me.ImgMenu_Filter_Paste = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator23 = New System.Windows.Forms.ToolStripSeparator()
        Me.ImgMenu_Filter_Save = New System.Windows.Forms.ToolStripButton()
        Me.ImgMenu_Filter_Open = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator21 = New System.Windows.Forms.ToolStripSeparator()
        Me.ImgMenu_Filter_Lowercase = New System.Windows.Forms.ToolStripButton()
        Me.ImgMenu_Filter_Sort = New System.Windows.Forms.ToolStripButton()
        Me.ImgMenu_Filter_ClearEmpty = New System.Windows.Forms.ToolStripButton()
        Me.ImgMenu_Filter_ClearDouble = New System.Windows.Forms.ToolStripButton()
        Me.ImgMenu_Filter_ClearTags = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator22 = New System.Windows.Forms.ToolStripSeparator()
        Me.ImgMenu_Filter_Undo = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator26 = New System.Windows.Forms.ToolStripSeparator()
        Me.FilterList = New System.Windows.Forms.TextBox()
        Me.Resizer1 = New System.Windows.Forms.Button()
        Me.Resizer2 = New System.Windows.Forms.Button()
        Me.Resizer3 = New System.Windows.Forms.Button()
        Me.ImgMenu.SuspendLayout()
        Me.StatusBar.SuspendLayout()
        Me.MainMenu.SuspendLayout()
        Me.PanelSource.SuspendLayout()
        Me.TextStatus0.SuspendLayout()
        Me.PanelMenu_Source.SuspendLayout()
        Me.PanelTemplate.SuspendLayout()
        Me.TextStatus1.SuspendLayout()
        Me.PanelMenu_Template.SuspendLayout()
        Me.PanelResult.SuspendLayout()
        Me.TextStatus3.SuspendLayout()
        Me.PanelMenu_Result.SuspendLayout()
        Me.PanelFilter.SuspendLayout()
        Me.TextStatus2.SuspendLayout()
        Me.PanelMenu_Filter.SuspendLayout()
        Me.SuspendLayout()
        '
        'ImgMenu
        '
        Me.ImgMenu.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.ImgMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ImgMenu_Project_Clear, Me.ToolStripSeparator1, Me.ImgMenu_Combinator_Run1, Me.ImgMenu_Combinator_Run2, Me.ImgMenu_Combinator_Run3, Me.ImgMenu_Combinator_Run4, Me.ToolStripSeparator2, Me.ImgMenu_Cities, Me.ToolStripSeparator5, Me.ImgMenu_Options, Me.ImgMenu_Help})
        Me.ImgMenu.Location = New System.Drawing.Point(0, 24)
        Me.ImgMenu.Name = "ImgMenu"
        Me.ImgMenu.Size = New System.Drawing.Size(1491, 39)
        Me.ImgMenu.TabIndex = 0
        Me.ImgMenu.Text = "ToolStrip1"
        '
        'ImgMenu_Project_Clear
        '
        Me.ImgMenu_Project_Clear.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ImgMenu_Project_Clear.Image = CType(resources.GetObject("ImgMenu_Project_Clear.Image"), System.Drawing.Image)
        Me.ImgMenu_Project_Clear.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ImgMenu_Project_Clear.Name = "ImgMenu_Project_Clear"
        Me.ImgMenu_Project_Clear.Size = New System.Drawing.Size(36, 36)
        Me.ImgMenu_Project_Clear.Text = "Очистить все"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 39)
        '
        'ImgMenu_Combinator_Run1
        '
        Me.ImgMenu_Combinator_Run1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ImgMenu_Combinator_Run1.Image = CType(resources.GetObject("ImgMenu_Combinator_Run1.Image"), System.Drawing.Image)
        Me.ImgMenu_Combinator_Run1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ImgMenu_Combinator_Run1.Name = "ImgMenu_Combinator_Run1"
        Me.ImgMenu_Combinator_Run1.Size = New System.Drawing.Size(36, 36)
        Me.ImgMenu_Combinator_Run1.Text = "Комбинировать: Только добавить"
        Me.ImgMenu_Combinator_Run1.ToolTipText = "Комбинировать: Только добавить"
        '
        'ImgMenu_Combinator_Run2
        '
        Me.ImgMenu_Combinator_Run2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ImgMenu_Combinator_Run2.Image = CType(resources.GetObject("ImgMenu_Combinator_Run2.Image"), System.Drawing.Image)
        Me.ImgMenu_Combinator_Run2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ImgMenu_Combinator_Run2.Name = "ImgMenu_Combinator_Run2"
        Me.ImgMenu_Combinator_Run2.Size = New System.Drawing.Size(36, 36)
        Me.ImgMenu_Combinator_Run2.Text = "Комбинировать: Текущий список и добавить"
        '
        'ImgMenu_Combinator_Run3
        '
        Me.ImgMenu_Combinator_Run3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ImgMenu_Combinator_Run3.Image = CType(resources.GetObject("ImgMenu_Combinator_Run3.Image"), System.Drawing.Image)
        Me.ImgMenu_Combinator_Run3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ImgMenu_Combinator_Run3.Name = "ImgMenu_Combinator_Run3"
        Me.ImgMenu_Combinator_Run3.Size = New System.Drawing.Size(36, 36)
        Me.ImgMenu_Combinator_Run3.Text = "Комбинировать: Мультибодавление"
        '
        'ImgMenu_Combinator_Run4
        '
        Me.ImgMenu_Combinator_Run4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ImgMenu_Combinator_Run4.Image = CType(resources.GetObject("ImgMenu_Combinator_Run4.Image"), System.Drawing.Image)
        Me.ImgMenu_Combinator_Run4.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ImgMenu_Combinator_Run4.Name = "ImgMenu_Combinator_Run4"
        Me.ImgMenu_Combinator_Run4.Size = New System.Drawing.Size(36, 36)
        Me.ImgMenu_Combinator_Run4.Text = "Комбинировать: Текущий список + мультидобавление"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 39)
        '
        'ImgMenu_Cities
        '
        Me.ImgMenu_Cities.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ImgMenu_Cities.Image = CType(resources.GetObject("ImgMenu_Cities.Image"), System.Drawing.Image)
        Me.ImgMenu_Cities.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ImgMenu_Cities.Name = "ImgMenu_Cities"
        Me.ImgMenu_Cities.Size = New System.Drawing.Size(36, 36)
        Me.ImgMenu_Cities.Text = "Города"
        Me.ImgMenu_Cities.Visible = False
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 39)
        Me.ToolStripSeparator5.Visible = False
        '
        'ImgMenu_Options
        '
        Me.ImgMenu_Options.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ImgMenu_Options.Image = CType(resources.GetObject("ImgMenu_Options.Image"), System.Drawing.Image)
        Me.ImgMenu_Options.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ImgMenu_Options.Name = "ImgMenu_Options"
        Me.ImgMenu_Options.Size = New System.Drawing.Size(36, 36)
        Me.ImgMenu_Options.Text = "Настройки"
        '
        'ImgMenu_Help
        '
        Me.ImgMenu_Help.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ImgMenu_Help.Image = CType(resources.GetObject("ImgMenu_Help.Image"), System.Drawing.Image)
        Me.ImgMenu_Help.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ImgMenu_Help.Name = "ImgMenu_Help"
        Me.ImgMenu_Help.Size = New System.Drawing.Size(36, 36)
        Me.ImgMenu_Help.Text = "Справка"
        '
        'StatusBar
        '
        Me.StatusBar.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripProgressBar, Me.ToolStripStatusLabel})
        Me.StatusBar.Location = New System.Drawing.Point(0, 562)
        Me.StatusBar.Name = "StatusBar"
        Me.StatusBar.Size = New System.Drawing.Size(1491, 22)
        Me.StatusBar.TabIndex = 1
        Me.StatusBar.Text = "StatusStrip1"
        '
        'ToolStripProgressBar
        '
        Me.ToolStripProgressBar.Name = "ToolStripProgressBar"
        Me.ToolStripProgressBar.Size = New System.Drawing.Size(100, 16)
        '
        'ToolStripStatusLabel
        '
        Me.ToolStripStatusLabel.Name = "ToolStripStatusLabel"
        Me.ToolStripStatusLabel.Size = New System.Drawing.Size(43, 17)
        Me.ToolStripStatusLabel.Text = "Статус"
        '
        'MainMenu
        '
        Me.MainMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Menu_Project, Me.Menu_Source, Me.Menu_Template, Me.Menu_Filter, Me.Menu_Result, Me.Menu_Combinator, Me.Menu_Cities, Me.Menu_Options, Me.Menu_Views, Me.Menu_Help})
        Me.MainMenu.Location = New System.Drawing.Point(0, 0)
        Me.MainMenu.Name = "MainMenu"
        Me.MainMenu.Size = New System.Drawing.Size(1491, 24)
        Me.MainMenu.TabIndex = 2
        Me.MainMenu.Text = "MenuStrip1"
        '
        'Menu_Project
        '
        Me.Menu_Project.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Menu_Project_New, Me.ToolStripMenuItem18, Me.Menu_Project_Clear, Me.ToolStripMenuItem6, Me.Menu_Project_Open, Me.ToolStripMenuItem7, Me.Menu_Project_Save, Me.ToolStripMenuItem3, Me.Menu_Project_Exit})
        Me.Menu_Project.Name = "Menu_Project"
        Me.Menu_Project.Size = New System.Drawing.Size(59, 20)
        Me.Menu_Project.Text = "Проект"
        '
        'Menu_Project_New
        '
        Me.Menu_Project_New.Image = My.Resources.Resources.pluscircle_120226
        Me.Menu_Project_New.Name = "Menu_Project_New"
        Me.Menu_Project_New.Size = New System.Drawing.Size(147, 22)
        Me.Menu_Project_New.Text = "Создать"
        '
        'ToolStripMenuItem18
        '
        Me.ToolStripMenuItem18.Name = "ToolStripMenuItem18"
        Me.ToolStripMenuItem18.Size = New System.Drawing.Size(144, 6)
        '
        'Menu_Project_Clear
        '
        Me.Menu_Project_Clear.Image = My.Resources.Resources._erase
        Me.Menu_Project_Clear.Name = "Menu_Project_Clear"
        Me.Menu_Project_Clear.Size = New System.Drawing.Size(147, 22)
        Me.Menu_Project_Clear.Text = "Очистить все"
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(144, 6)
        '
        'Menu_Project_Open
        '
        Me.Menu_Project_Open.Image = My.Resources.Resources.open
        Me.Menu_Project_Open.Name = "Menu_Project_Open"
        Me.Menu_Project_Open.Size = New System.Drawing.Size(147, 22)
        Me.Menu_Project_Open.Text = "Открыть"
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.Size = New System.Drawing.Size(144, 6)
        '
        'Menu_Project_Save
        '
        Me.Menu_Project_Save.Image = My.Resources.Resources.save
        Me.Menu_Project_Save.Name = "Menu_Project_Save"
        Me.Menu_Project_Save.Size = New System.Drawing.Size(147, 22)
        Me.Menu_Project_Save.Text = "Сохранить"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(144, 6)
        '
        'Menu_Project_Exit
        '
        Me.Menu_Project_Exit.Name = "Menu_Project_Exit"
        Me.Menu_Project_Exit.Size = New System.Drawing.Size(147, 22)
        Me.Menu_Project_Exit.Text = "Выход"
        '
        'Menu_Source
        '
        Me.Menu_Source.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Menu_Source_Clear, Me.ToolStripMenuItem1, Me.Menu_Source_Copy, Me.Menu_Source_Paste, Me.ToolStripMenuItem2, Me.Menu_Source_Undo, Me.ToolStripMenuItem4, Me.Menu_Source_ClearEmpty, Me.Menu_Source_ClearDouble, Me.Menu_Source_ClearTags, Me.Menu_Source_Lowercase, Me.Menu_Source_Sort, Me.ToolStripMenuItem27, Me.Menu_Source_AddToFilter, Me.Menu_Source_AddToTemplate, Me.ToolStripSeparator3, Me.Menu_Source_Open, Me.Menu_Source_Save, Me.ToolStripMenuItem11, Me.Menu_Source_DecodeHTML, Me.Menu_Source_CodeHTML})
        Me.Menu_Source.Name = "Menu_Source"
        Me.Menu_Source.Size = New System.Drawing.Size(73, 20)
        Me.Menu_Source.Tag = "1"
        Me.Menu_Source.Text = "Исходник"
        '
        'Menu_Source_Clear
        '
        Me.Menu_Source_Clear.Image = My.Resources.Resources._erase
        Me.Menu_Source_Clear.Name = "Menu_Source_Clear"
        Me.Menu_Source_Clear.Size = New System.Drawing.Size(244, 22)
        Me.Menu_Source_Clear.Tag = "0"
        Me.Menu_Source_Clear.Text = "Очистить"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(241, 6)
        '
        'Menu_Source_Copy
        '
        Me.Menu_Source_Copy.Image = My.Resources.Resources.copy
        Me.Menu_Source_Copy.Name = "Menu_Source_Copy"
        Me.Menu_Source_Copy.Size = New System.Drawing.Size(244, 22)
        Me.Menu_Source_Copy.Tag = "0"
        Me.Menu_Source_Copy.Text = "Копировать"
        '
        'Menu_Source_Paste
        '
        Me.Menu_Source_Paste.Image = My.Resources.Resources.paste
        Me.Menu_Source_Paste.Name = "Menu_Source_Paste"
        Me.Menu_Source_Paste.Size = New System.Drawing.Size(244, 22)
        Me.Menu_Source_Paste.Tag = "0"
        Me.Menu_Source_Paste.Text = "Вставить"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(241, 6)
        '
        'Menu_Source_Undo
        '
        Me.Menu_Source_Undo.Image = My.Resources.Resources.undo
        Me.Menu_Source_Undo.Name = "Menu_Source_Undo"
        Me.Menu_Source_Undo.Size = New System.Drawing.Size(244, 22)
        Me.Menu_Source_Undo.Tag = "0"
        Me.Menu_Source_Undo.Text = "Отменить"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(241, 6)
        '
        'Menu_Source_ClearEmpty
        '
        Me.Menu_Source_ClearEmpty.Image = CType(resources.GetObject("Menu_Source_ClearEmpty.Image"), System.Drawing.Image)
        Me.Menu_Source_ClearEmpty.Name = "Menu_Source_ClearEmpty"
        Me.Menu_Source_ClearEmpty.Size = New System.Drawing.Size(244, 22)
        Me.Menu_Source_ClearEmpty.Tag = "0"
        Me.Menu_Source_ClearEmpty.Text = "Удалить пустые строки"
        '
        'Menu_Source_ClearDouble
        '
        Me.Menu_Source_ClearDouble.Image = My.Resources.Resources.delete_double
        Me.Menu_Source_ClearDouble.Name = "Menu_Source_ClearDouble"
        Me.Menu_Source_ClearDouble.Size = New System.Drawing.Size(244, 22)
        Me.Menu_Source_ClearDouble.Tag = "0"
        Me.Menu_Source_ClearDouble.Text = "Удалить дубликаты"
        '
        'Menu_Source_ClearTags
        '
        Me.Menu_Source_ClearTags.Image = My.Resources.Resources.tags
        Me.Menu_Source_ClearTags.Name = "Menu_Source_ClearTags"
        Me.Menu_Source_ClearTags.Size = New System.Drawing.Size(244, 22)
        Me.Menu_Source_ClearTags.Tag = "0"
        Me.Menu_Source_ClearTags.Text = "Удалить теги"
        '
        'Menu_Source_Lowercase
        '
        Me.Menu_Source_Lowercase.Image = My.Resources.Resources.font
        Me.Menu_Source_Lowercase.Name = "Menu_Source_Lowercase"
        Me.Menu_Source_Lowercase.Size = New System.Drawing.Size(244, 22)
        Me.Menu_Source_Lowercase.Tag = "0"
        Me.Menu_Source_Lowercase.Text = "В нижний регистр"
        '
        'Menu_Source_Sort
        '
        Me.Menu_Source_Sort.Image = My.Resources.Resources.sortalphabeticdown_119940
        Me.Menu_Source_Sort.Name = "Menu_Source_Sort"
        Me.Menu_Source_Sort.Size = New System.Drawing.Size(244, 22)
        Me.Menu_Source_Sort.Tag = "0"
        Me.Menu_Source_Sort.Text = "Сортировать"
        '
        'ToolStripMenuItem27
        '
        Me.ToolStripMenuItem27.Name = "ToolStripMenuItem27"
        Me.ToolStripMenuItem27.Size = New System.Drawing.Size(241, 6)
        '
        'Menu_Source_AddToFilter
        '
        Me.Menu_Source_AddToFilter.Image = My.Resources.Resources.arrow_arrows_back_direction_left_navigation_right_icon_123236
        Me.Menu_Source_AddToFilter.Name = "Menu_Source_AddToFilter"
        Me.Menu_Source_AddToFilter.Size = New System.Drawing.Size(244, 22)
        Me.Menu_Source_AddToFilter.Tag = "0"
        Me.Menu_Source_AddToFilter.Text = "Добавить в фильтр"
        '
        'Menu_Source_AddToTemplate
        '
        Me.Menu_Source_AddToTemplate.Image = My.Resources.Resources.arrow_arrows_back_direction_left_navigation_right_icon_123236
        Me.Menu_Source_AddToTemplate.Name = "Menu_Source_AddToTemplate"
        Me.Menu_Source_AddToTemplate.Size = New System.Drawing.Size(244, 22)
        Me.Menu_Source_AddToTemplate.Tag = "0"
        Me.Menu_Source_AddToTemplate.Text = "Добавить в шаблон"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(241, 6)
        '
        'Menu_Source_Open
        '
        Me.Menu_Source_Open.Image = My.Resources.Resources.open
        Me.Menu_Source_Open.Name = "Menu_Source_Open"
        Me.Menu_Source_Open.Size = New System.Drawing.Size(244, 22)
        Me.Menu_Source_Open.Tag = "0"
        Me.Menu_Source_Open.Text = "Открыть"
        '
        'Menu_Source_Save
        '
        Me.Menu_Source_Save.Image = My.Resources.Resources.save
        Me.Menu_Source_Save.Name = "Menu_Source_Save"
        Me.Menu_Source_Save.Size = New System.Drawing.Size(244, 22)
        Me.Menu_Source_Save.Tag = "0"
        Me.Menu_Source_Save.Text = "Сохранить"
        '
        'ToolStripMenuItem11
        '
        Me.ToolStripMenuItem11.Name = "ToolStripMenuItem11"
        Me.ToolStripMenuItem11.Size = New System.Drawing.Size(241, 6)
        '
        'Menu_Source_DecodeHTML
        '
        Me.Menu_Source_DecodeHTML.Name = "Menu_Source_DecodeHTML"
        Me.Menu_Source_DecodeHTML.Size = New System.Drawing.Size(244, 22)
        Me.Menu_Source_DecodeHTML.Text = "Декодировать HTML сущности"
        '
        'Menu_Source_CodeHTML
        '
        Me.Menu_Source_CodeHTML.Name = "Menu_Source_CodeHTML"
        Me.Menu_Source_CodeHTML.Size = New System.Drawing.Size(244, 22)
        Me.Menu_Source_CodeHTML.Text = "Кодировать в HTML сущности"
        '
        'Menu_Template
        '
        Me.Menu_Template.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem8, Me.Menu_Template_Clear, Me.ToolStripMenuItem16, Me.Menu_Template_Copy, Me.Menu_Template_Paste, Me.ToolStripMenuItem22, Me.Menu_Template_Undo, Me.ToolStripMenuItem13, Me.Menu_Template_AddToSource, Me.Menu_Template_AddToFilter, Me.ToolStripMenuItem10, Me.Menu_Template_ClearEmpty, Me.Menu_Template_ClearDouble, Me.Menu_Template_ClearTags, Me.Menu_Template_Lowercase, Me.Menu_Template_Sort, Me.ToolStripMenuItem12, Me.Menu_Template_AddBegin, Me.Menu_Template_AddEnd, Me.ToolStripMenuItem9, Me.Menu_Template_Save, Me.Menu_Template_Open})
        Me.Menu_Template.Name = "Menu_Template"
        Me.Menu_Template.Size = New System.Drawing.Size(73, 20)
        Me.Menu_Template.Tag = "1"
        Me.Menu_Template.Text = "Шаблоны"
        '
        'ToolStripMenuItem8
        '
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        Me.ToolStripMenuItem8.Size = New System.Drawing.Size(198, 6)
        '
        'Menu_Template_Clear
        '
        Me.Menu_Template_Clear.Image = My.Resources.Resources._erase
        Me.Menu_Template_Clear.Name = "Menu_Template_Clear"
        Me.Menu_Template_Clear.Size = New System.Drawing.Size(201, 22)
        Me.Menu_Template_Clear.Tag = "1"
        Me.Menu_Template_Clear.Text = "Очистить"
        '
        'ToolStripMenuItem16
        '
        Me.ToolStripMenuItem16.Name = "ToolStripMenuItem16"
        Me.ToolStripMenuItem16.Size = New System.Drawing.Size(198, 6)
        '
        'Menu_Template_Copy
        '
        Me.Menu_Template_Copy.Image = My.Resources.Resources.copy
        Me.Menu_Template_Copy.Name = "Menu_Template_Copy"
        Me.Menu_Template_Copy.Size = New System.Drawing.Size(201, 22)
        Me.Menu_Template_Copy.Tag = "1"
        Me.Menu_Template_Copy.Text = "Копировать"
        '
        'Menu_Template_Paste
        '
        Me.Menu_Template_Paste.Image = My.Resources.Resources.paste
        Me.Menu_Template_Paste.Name = "Menu_Template_Paste"
        Me.Menu_Template_Paste.Size = New System.Drawing.Size(201, 22)
        Me.Menu_Template_Paste.Tag = "1"
        Me.Menu_Template_Paste.Text = "Вставить"
        '
        'ToolStripMenuItem22
        '
        Me.ToolStripMenuItem22.Name = "ToolStripMenuItem22"
        Me.ToolStripMenuItem22.Size = New System.Drawing.Size(198, 6)
        '
        'Menu_Template_Undo
        '
        Me.Menu_Template_Undo.Image = My.Resources.Resources.undo
        Me.Menu_Template_Undo.Name = "Menu_Template_Undo"
        Me.Menu_Template_Undo.Size = New System.Drawing.Size(201, 22)
        Me.Menu_Template_Undo.Tag = "1"
        Me.Menu_Template_Undo.Text = "Отменить"
        '
        'ToolStripMenuItem13
        '
        Me.ToolStripMenuItem13.Name = "ToolStripMenuItem13"
        Me.ToolStripMenuItem13.Size = New System.Drawing.Size(198, 6)
        '
        'Menu_Template_AddToSource
        '
        Me.Menu_Template_AddToSource.Image = My.Resources.Resources.arrow_arrows_back_direction_left_navigation_right_icon_123237
        Me.Menu_Template_AddToSource.Name = "Menu_Template_AddToSource"
        Me.Menu_Template_AddToSource.Size = New System.Drawing.Size(201, 22)
        Me.Menu_Template_AddToSource.Tag = "1"
        Me.Menu_Template_AddToSource.Text = "Добавить в источник"
        '
        'Menu_Template_AddToFilter
        '
        Me.Menu_Template_AddToFilter.Image = My.Resources.Resources.arrow_arrows_back_direction_left_navigation_right_icon_123236
        Me.Menu_Template_AddToFilter.Name = "Menu_Template_AddToFilter"
        Me.Menu_Template_AddToFilter.Size = New System.Drawing.Size(201, 22)
        Me.Menu_Template_AddToFilter.Tag = "1"
        Me.Menu_Template_AddToFilter.Text = "Добавить в фильтр"
        '
        'ToolStripMenuItem10
        '
        Me.ToolStripMenuItem10.Name = "ToolStripMenuItem10"
        Me.ToolStripMenuItem10.Size = New System.Drawing.Size(198, 6)
        '
        'Menu_Template_ClearEmpty
        '
        Me.Menu_Template_ClearEmpty.Name = "Menu_Template_ClearEmpty"
        Me.Menu_Template_ClearEmpty.Size = New System.Drawing.Size(201, 22)
        Me.Menu_Template_ClearEmpty.Tag = "1"
        Me.Menu_Template_ClearEmpty.Text = "Удалить пустые строки"
        '
        'Menu_Template_ClearDouble
        '
        Me.Menu_Template_ClearDouble.Image = My.Resources.Resources.delete_double
        Me.Menu_Template_ClearDouble.Name = "Menu_Template_ClearDouble"
        Me.Menu_Template_ClearDouble.Size = New System.Drawing.Size(201, 22)
        Me.Menu_Template_ClearDouble.Tag = "1"
        Me.Menu_Template_ClearDouble.Text = "Удалить дубликаты"
        '
        'Menu_Template_ClearTags
        '
        Me.Menu_Template_ClearTags.Image = My.Resources.Resources.tags
        Me.Menu_Template_ClearTags.Name = "Menu_Template_ClearTags"
        Me.Menu_Template_ClearTags.Size = New System.Drawing.Size(201, 22)
        Me.Menu_Template_ClearTags.Tag = "1"
        Me.Menu_Template_ClearTags.Text = "Удалить теги"
        '
        'Menu_Template_Lowercase
        '
        Me.Menu_Template_Lowercase.Image = My.Resources.Resources.font
        Me.Menu_Template_Lowercase.Name = "Menu_Template_Lowercase"
        Me.Menu_Template_Lowercase.Size = New System.Drawing.Size(201, 22)
        Me.Menu_Template_Lowercase.Tag = "1"
        Me.Menu_Template_Lowercase.Text = "В нижний регистр"
        '
        'Menu_Template_Sort
        '
        Me.Menu_Template_Sort.Image = My.Resources.Resources.sortalphabeticdown_119940
        Me.Menu_Template_Sort.Name = "Menu_Template_Sort"
        Me.Menu_Template_Sort.Size = New System.Drawing.Size(201, 22)
        Me.Menu_Template_Sort.Tag = "1"
        Me.Menu_Template_Sort.Text = "Сортировать"
        '
        'ToolStripMenuItem12
        '
        Me.ToolStripMenuItem12.Name = "ToolStripMenuItem12"
        Me.ToolStripMenuItem12.Size = New System.Drawing.Size(198, 6)
        '
        'Menu_Template_AddBegin
        '
        Me.Menu_Template_AddBegin.Name = "Menu_Template_AddBegin"
        Me.Menu_Template_AddBegin.Size = New System.Drawing.Size(201, 22)
        Me.Menu_Template_AddBegin.Tag = "1"
        Me.Menu_Template_AddBegin.Text = "Добавить * вконце"
        '
        'Menu_Template_AddEnd
        '
        Me.Menu_Template_AddEnd.Name = "Menu_Template_AddEnd"
        Me.Menu_Template_AddEnd.Size = New System.Drawing.Size(201, 22)
        Me.Menu_Template_AddEnd.Tag = "1"
        Me.Menu_Template_AddEnd.Text = "Добавить * вначале"
        '
        'ToolStripMenuItem9
        '
        Me.ToolStripMenuItem9.Name = "ToolStripMenuItem9"
        Me.ToolStripMenuItem9.Size = New System.Drawing.Size(198, 6)
        '
        'Menu_Template_Save
        '
        Me.Menu_Template_Save.Image = My.Resources.Resources.save
        Me.Menu_Template_Save.Name = "Menu_Template_Save"
        Me.Menu_Template_Save.Size = New System.Drawing.Size(201, 22)
        Me.Menu_Template_Save.Tag = "1"
        Me.Menu_Template_Save.Text = "Сохранить"
        '
        'Menu_Template_Open
        '
        Me.Menu_Template_Open.Image = My.Resources.Resources.open
        Me.Menu_Template_Open.Name = "Menu_Template_Open"
        Me.Menu_Template_Open.Size = New System.Drawing.Size(201, 22)
        Me.Menu_Template_Open.Tag = "1"
        Me.Menu_Template_Open.Text = "Открыть"
        '
        'Menu_Filter
        '
        Me.Menu_Filter.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Menu_Filter_Clear, Me.ToolStripSeparator24, Me.Menu_Filter_Copy, Me.Menu_Filter_Paste, Me.ToolStripSeparator28, Me.Menu_Filter_Undo, Me.ToolStripSeparator29, Me.Menu_Filter_ClearEmpty, Me.Menu_Filter_ClearDouble, Me.Menu_Filter_ClearTags, Me.Menu_Filter_Lowercase, Me.Menu_Filter_Sort, Me.ToolStripSeparator32, Me.Menu_Filter_Save, Me.Menu_Filter_Open})
        Me.Menu_Filter.Name = "Menu_Filter"
        Me.Menu_Filter.Size = New System.Drawing.Size(69, 20)
        Me.Menu_Filter.Tag = "2"
        Me.Menu_Filter.Text = "Фильтры"
        '
        'Menu_Filter_Clear
        '
        Me.Menu_Filter_Clear.Image = My.Resources.Resources._erase
        Me.Menu_Filter_Clear.Name = "Menu_Filter_Clear"
        Me.Menu_Filter_Clear.Size = New System.Drawing.Size(201, 22)
        Me.Menu_Filter_Clear.Tag = "2"
        Me.Menu_Filter_Clear.Text = "Очистить"
        '
        'ToolStripSeparator24
        '
        Me.ToolStripSeparator24.Name = "ToolStripSeparator24"
        Me.ToolStripSeparator24.Size = New System.Drawing.Size(198, 6)
        '
        'Menu_Filter_Copy
        '
        Me.Menu_Filter_Copy.Image = My.Resources.Resources.copy
        Me.Menu_Filter_Copy.Name = "Menu_Filter_Copy"
        Me.Menu_Filter_Copy.Size = New System.Drawing.Size(201, 22)
        Me.Menu_Filter_Copy.Tag = "2"
        Me.Menu_Filter_Copy.Text = "Копировать"
        '
        'Menu_Filter_Paste
        '
        Me.Menu_Filter_Paste.Image = My.Resources.Resources.paste
        Me.Menu_Filter_Paste.Name = "Menu_Filter_Paste"
        Me.Menu_Filter_Paste.Size = New System.Drawing.Size(201, 22)
        Me.Menu_Filter_Paste.Tag = "2"
        Me.Menu_Filter_Paste.Text = "Вставить"
        '
        'ToolStripSeparator28
        '
        Me.ToolStripSeparator28.Name = "ToolStripSeparator28"
        Me.ToolStripSeparator28.Size = New System.Drawing.Size(198, 6)
        '
        'Menu_Filter_Undo
        '
        Me.Menu_Filter_Undo.Image = My.Resources.Resources.undo
        Me.Menu_Filter_Undo.Name = "Menu_Filter_Undo"
        Me.Menu_Filter_Undo.Size = New System.Drawing.Size(201, 22)
        Me.Menu_Filter_Undo.Tag = "2"
        Me.Menu_Filter_Undo.Text = "Отменить"
        '
        'ToolStripSeparator29
        '
        Me.ToolStripSeparator29.Name = "ToolStripSeparator29"
        Me.ToolStripSeparator29.Size = New System.Drawing.Size(198, 6)
        '
        'Menu_Filter_ClearEmpty
        '
        Me.Menu_Filter_ClearEmpty.Image = CType(resources.GetObject("Menu_Filter_ClearEmpty.Image"), System.Drawing.Image)
        Me.Menu_Filter_ClearEmpty.Name = "Menu_Filter_ClearEmpty"
        Me.Menu_Filter_ClearEmpty.Size = New System.Drawing.Size(201, 22)
        Me.Menu_Filter_ClearEmpty.Tag = "2"
        Me.Menu_Filter_ClearEmpty.Text = "Удалить пустые строки"
        '
        'Menu_Filter_ClearDouble
        '
        Me.Menu_Filter_ClearDouble.Image = My.Resources.Resources.delete_double
        Me.Menu_Filter_ClearDouble.Name = "Menu_Filter_ClearDouble"
        Me.Menu_Filter_ClearDouble.Size = New System.Drawing.Size(201, 22)
        Me.Menu_Filter_ClearDouble.Tag = "2"
        Me.Menu_Filter_ClearDouble.Text = "Удалить дубликаты"
        '
        'Menu_Filter_ClearTags
        '
        Me.Menu_Filter_ClearTags.Image = My.Resources.Resources.tags
        Me.Menu_Filter_ClearTags.Name = "Menu_Filter_ClearTags"
        Me.Menu_Filter_ClearTags.Size = New System.Drawing.Size(201, 22)
        Me.Menu_Filter_ClearTags.Tag = "2"
        Me.Menu_Filter_ClearTags.Text = "Удалить теги"
        '
        'Menu_Filter_Lowercase
        '
        Me.Menu_Filter_Lowercase.Image = My.Resources.Resources.font
        Me.Menu_Filter_Lowercase.Name = "Menu_Filter_Lowercase"
        Me.Menu_Filter_Lowercase.Size = New System.Drawing.Size(201, 22)
        Me.Menu_Filter_Lowercase.Tag = "2"
        Me.Menu_Filter_Lowercase.Text = "В нижний регистр"
        '
        'Menu_Filter_Sort
        '
        Me.Menu_Filter_Sort.Image = My.Resources.Resources.sortalphabeticdown_119940
        Me.Menu_Filter_Sort.Name = "Menu_Filter_Sort"
        Me.Menu_Filter_Sort.Size = New System.Drawing.Size(201, 22)
        Me.Menu_Filter_Sort.Tag = "2"
        Me.Menu_Filter_Sort.Text = "Сортировать"
        '
        'ToolStripSeparator32
        '
        Me.ToolStripSeparator32.Name = "ToolStripSeparator32"
        Me.ToolStripSeparator32.Size = New System.Drawing.Size(198, 6)
        '
        'Menu_Filter_Save
        '
        Me.Menu_Filter_Save.Image = My.Resources.Resources.save
        Me.Menu_Filter_Save.Name = "Menu_Filter_Save"
        Me.Menu_Filter_Save.Size = New System.Drawing.Size(201, 22)
        Me.Menu_Filter_Save.Tag = "2"
        Me.Menu_Filter_Save.Text = "Сохранить"
        '
        'Menu_Filter_Open
        '
        Me.Menu_Filter_Open.Image = My.Resources.Resources.open
        Me.Menu_Filter_Open.Name = "Menu_Filter_Open"
        Me.Menu_Filter_Open.Size = New System.Drawing.Size(201, 22)
        Me.Menu_Filter_Open.Tag = "2"
        Me.Menu_Filter_Open.Text = "Открыть"
        '
        'Menu_Result
        '
        Me.Menu_Result.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Menu_Result_Clear, Me.ToolStripSeparator34, Me.Menu_Result_Copy, Me.Menu_Result_Paste, Me.ToolStripSeparator35, Me.Menu_Result_Undo, Me.ToolStripSeparator36, Me.Menu_Result_AddToSource, Me.Menu_Result_AddToTemplate, Me.ToolStripSeparator37, Me.Menu_Result_ClearEmpty, Me.Menu_Result_ClearDouble, Me.Menu_Result_ClearTags, Me.Menu_Result_Lowercase, Me.Menu_Result_Sort, Me.ToolStripSeparator39, Me.Menu_Result_Save, Me.Menu_Result_Open})
        Me.Menu_Result.Name = "Menu_Result"
        Me.Menu_Result.Size = New System.Drawing.Size(72, 20)
        Me.Menu_Result.Tag = "3"
        Me.Menu_Result.Text = "Результат"
        '
        'Menu_Result_Clear
        '
        Me.Menu_Result_Clear.Image = My.Resources.Resources._erase
        Me.Menu_Result_Clear.Name = "Menu_Result_Clear"
        Me.Menu_Result_Clear.Size = New System.Drawing.Size(201, 22)
        Me.Menu_Result_Clear.Tag = "3"
        Me.Menu_Result_Clear.Text = "Очистить"
        '
        'ToolStripSeparator34
        '
        Me.ToolStripSeparator34.Name = "ToolStripSeparator34"
        Me.ToolStripSeparator34.Size = New System.Drawing.Size(198, 6)
        '
        'Menu_Result_Copy
        '
        Me.Menu_Result_Copy.Image = My.Resources.Resources.copy
        Me.Menu_Result_Copy.Name = "Menu_Result_Copy"
        Me.Menu_Result_Copy.Size = New System.Drawing.Size(201, 22)
        Me.Menu_Result_Copy.Tag = "3"
        Me.Menu_Result_Copy.Text = "Копировать"
        '
        'Menu_Result_Paste
        '
        Me.Menu_Result_Paste.Image = My.Resources.Resources.paste
        Me.Menu_Result_Paste.Name = "Menu_Result_Paste"
        Me.Menu_Result_Paste.Size = New System.Drawing.Size(201, 22)
        Me.Menu_Result_Paste.Tag = "3"
        Me.Menu_Result_Paste.Text = "Вставить"
        '
        'ToolStripSeparator35
        '
        Me.ToolStripSeparator35.Name = "ToolStripSeparator35"
        Me.ToolStripSeparator35.Size = New System.Drawing.Size(198, 6)
        '
        'Menu_Result_Undo
        '
        Me.Menu_Result_Undo.Image = My.Resources.Resources.undo
        Me.Menu_Result_Undo.Name = "Menu_Result_Undo"
        Me.Menu_Result_Undo.Size = New System.Drawing.Size(201, 22)
        Me.Menu_Result_Undo.Tag = "3"
        Me.Menu_Result_Undo.Text = "Отменить"
        '
        'ToolStripSeparator36
        '
        Me.ToolStripSeparator36.Name = "ToolStripSeparator36"
        Me.ToolStripSeparator36.Size = New System.Drawing.Size(198, 6)
        '
        'Menu_Result_AddToSource
        '
        Me.Menu_Result_AddToSource.Image = My.Resources.Resources.arrow_arrows_back_direction_left_navigation_right_icon_123237
        Me.Menu_Result_AddToSource.Name = "Menu_Result_AddToSource"
        Me.Menu_Result_AddToSource.Size = New System.Drawing.Size(201, 22)
        Me.Menu_Result_AddToSource.Tag = "3"
        Me.Menu_Result_AddToSource.Text = "Добавить в источник"
        '
        'Menu_Result_AddToTemplate
        '
        Me.Menu_Result_AddToTemplate.Image = My.Resources.Resources.arrow_arrows_back_direction_left_navigation_right_icon_123237
        Me.Menu_Result_AddToTemplate.Name = "Menu_Result_AddToTemplate"
        Me.Menu_Result_AddToTemplate.Size = New System.Drawing.Size(201, 22)
        Me.Menu_Result_AddToTemplate.Tag = "3"
        Me.Menu_Result_AddToTemplate.Text = "Добавить в шаблон"
        '
        'ToolStripSeparator37
        '
        Me.ToolStripSeparator37.Name = "ToolStripSeparator37"
        Me.ToolStripSeparator37.Size = New System.Drawing.Size(198, 6)
        '
        'Menu_Result_ClearEmpty
        '
        Me.Menu_Result_ClearEmpty.Image = CType(resources.GetObject("Menu_Result_ClearEmpty.Image"), System.Drawing.Image)
        Me.Menu_Result_ClearEmpty.Name = "Menu_Result_ClearEmpty"
        Me.Menu_Result_ClearEmpty.Size = New System.Drawing.Size(201, 22)
        Me.Menu_Result_ClearEmpty.Tag = "3"
        Me.Menu_Result_ClearEmpty.Text = "Удалить пустые строки"
        '
        'Menu_Result_ClearDouble
        '
        Me.Menu_Result_ClearDouble.Image = My.Resources.Resources.delete_double
        Me.Menu_Result_ClearDouble.Name = "Menu_Result_ClearDouble"
        Me.Menu_Result_ClearDouble.Size = New System.Drawing.Size(201, 22)
        Me.Menu_Result_ClearDouble.Tag = "3"
        Me.Menu_Result_ClearDouble.Text = "Удалить дубликаты"
        '
        'Menu_Result_ClearTags
        '
        Me.Menu_Result_ClearTags.Image = My.Resources.Resources.tags
        Me.Menu_Result_ClearTags.Name = "Menu_Result_ClearTags"
        Me.Menu_Result_ClearTags.Size = New System.Drawing.Size(201, 22)
        Me.Menu_Result_ClearTags.Tag = "3"
        Me.Menu_Result_ClearTags.Text = "Удалить теги"
        '
        'Menu_Result_Lowercase
        '
        Me.Menu_Result_Lowercase.Image = My.Resources.Resources.font
        Me.Menu_Result_Lowercase.Name = "Menu_Result_Lowercase"
        Me.Menu_Result_Lowercase.Size = New System.Drawing.Size(201, 22)
        Me.Menu_Result_Lowercase.Tag = "3"
        Me.Menu_Result_Lowercase.Text = "В нижний регистр"
        '
        'Menu_Result_Sort
        '
        Me.Menu_Result_Sort.Image = My.Resources.Resources.sortalphabeticdown_119940
        Me.Menu_Result_Sort.Name = "Menu_Result_Sort"
        Me.Menu_Result_Sort.Size = New System.Drawing.Size(201, 22)
        Me.Menu_Result_Sort.Tag = "3"
        Me.Menu_Result_Sort.Text = "Сортировать"
        '
        'ToolStripSeparator39
        '
        Me.ToolStripSeparator39.Name = "ToolStripSeparator39"
        Me.ToolStripSeparator39.Size = New System.Drawing.Size(198, 6)
        '
        'Menu_Result_Save
        '
        Me.Menu_Result_Save.Image = My.Resources.Resources.save
        Me.Menu_Result_Save.Name = "Menu_Result_Save"
        Me.Menu_Result_Save.Size = New System.Drawing.Size(201, 22)
        Me.Menu_Result_Save.Tag = "3"
        Me.Menu_Result_Save.Text = "Сохранить"
        '
        'Menu_Result_Open
        '
        Me.Menu_Result_Open.Image = My.Resources.Resources.open
        Me.Menu_Result_Open.Name = "Menu_Result_Open"
        Me.Menu_Result_Open.Size = New System.Drawing.Size(201, 22)
        Me.Menu_Result_Open.Tag = "3"
        Me.Menu_Result_Open.Text = "Открыть"
        '
        'Menu_Combinator
        '
        Me.Menu_Combinator.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Menu_Combinator_Run1, Me.Menu_Combinator_Run2, Me.Menu_Combinator_Run3, Me.Menu_Combinator_Run4})
        Me.Menu_Combinator.Name = "Menu_Combinator"
        Me.Menu_Combinator.Size = New System.Drawing.Size(88, 20)
        Me.Menu_Combinator.Text = "Комбинатор"
        '
        'Menu_Combinator_Run1
        '
        Me.Menu_Combinator_Run1.Name = "Menu_Combinator_Run1"
        Me.Menu_Combinator_Run1.Size = New System.Drawing.Size(378, 22)
        Me.Menu_Combinator_Run1.Tag = "1"
        Me.Menu_Combinator_Run1.Text = "Комбинировать: Только добавить"
        '
        'Menu_Combinator_Run2
        '
        Me.Menu_Combinator_Run2.Name = "Menu_Combinator_Run2"
        Me.Menu_Combinator_Run2.Size = New System.Drawing.Size(378, 22)
        Me.Menu_Combinator_Run2.Tag = "1"
        Me.Menu_Combinator_Run2.Text = "Комбинировать: Текущий список и добавить"
        '
        'Menu_Combinator_Run3
        '
        Me.Menu_Combinator_Run3.Name = "Menu_Combinator_Run3"
        Me.Menu_Combinator_Run3.Size = New System.Drawing.Size(378, 22)
        Me.Menu_Combinator_Run3.Tag = "1"
        Me.Menu_Combinator_Run3.Text = "Комбинировать: Мультибодавление"
        '
        'Menu_Combinator_Run4
        '
        Me.Menu_Combinator_Run4.Name = "Menu_Combinator_Run4"
        Me.Menu_Combinator_Run4.Size = New System.Drawing.Size(378, 22)
        Me.Menu_Combinator_Run4.Tag = "1"
        Me.Menu_Combinator_Run4.Text = "Комбинировать: Текущий список + мультидобавление"
        '
        'Menu_Cities
        '
        Me.Menu_Cities.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Menu_Cities_Cities})
        Me.Menu_Cities.Name = "Menu_Cities"
        Me.Menu_Cities.Size = New System.Drawing.Size(58, 20)
        Me.Menu_Cities.Text = "Города"
        Me.Menu_Cities.Visible = False
        '
        'Menu_Cities_Cities
        '
        Me.Menu_Cities_Cities.Name = "Menu_Cities_Cities"
        Me.Menu_Cities_Cities.Size = New System.Drawing.Size(113, 22)
        Me.Menu_Cities_Cities.Text = "Города"
        '
        'Menu_Options
        '
        Me.Menu_Options.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Menu_Options_Options})
        Me.Menu_Options.Name = "Menu_Options"
        Me.Menu_Options.Size = New System.Drawing.Size(78, 20)
        Me.Menu_Options.Text = "Настройка"
        '
        'Menu_Options_Options
        '
        Me.Menu_Options_Options.Name = "Menu_Options_Options"
        Me.Menu_Options_Options.Size = New System.Drawing.Size(133, 22)
        Me.Menu_Options_Options.Text = "Настройка"
        '
        'Menu_Views
        '
        Me.Menu_Views.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Menu_Views_Source, Me.Menu_Views_Template, Me.Menu_Views_Filter, Me.Menu_Views_Result, Me.ToolStripMenuItem14, Me.Menu_Views_ImgMenu})
        Me.Menu_Views.Name = "Menu_Views"
        Me.Menu_Views.Size = New System.Drawing.Size(39, 20)
        Me.Menu_Views.Text = "Вид"
        '
        'Menu_Views_Source
        '
        Me.Menu_Views_Source.Checked = True
        Me.Menu_Views_Source.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Menu_Views_Source.Name = "Menu_Views_Source"
        Me.Menu_Views_Source.Size = New System.Drawing.Size(150, 22)
        Me.Menu_Views_Source.Tag = "0"
        Me.Menu_Views_Source.Text = "Исходник"
        '
        'Menu_Views_Template
        '
        Me.Menu_Views_Template.Checked = True
        Me.Menu_Views_Template.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Menu_Views_Template.Name = "Menu_Views_Template"
        Me.Menu_Views_Template.Size = New System.Drawing.Size(150, 22)
        Me.Menu_Views_Template.Tag = "1"
        Me.Menu_Views_Template.Text = "Шаблоны"
        '
        'Menu_Views_Filter
        '
        Me.Menu_Views_Filter.Name = "Menu_Views_Filter"
        Me.Menu_Views_Filter.Size = New System.Drawing.Size(150, 22)
        Me.Menu_Views_Filter.Tag = "2"
        Me.Menu_Views_Filter.Text = "Фильтры"
        '
        'Menu_Views_Result
        '
        Me.Menu_Views_Result.Checked = True
        Me.Menu_Views_Result.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Menu_Views_Result.Name = "Menu_Views_Result"
        Me.Menu_Views_Result.Size = New System.Drawing.Size(150, 22)
        Me.Menu_Views_Result.Tag = "3"
        Me.Menu_Views_Result.Text = "Результат"
        '
        'ToolStripMenuItem14
        '
        Me.ToolStripMenuItem14.Name = "ToolStripMenuItem14"
        Me.ToolStripMenuItem14.Size = New System.Drawing.Size(147, 6)
        '
        'Menu_Views_ImgMenu
        '
        Me.Menu_Views_ImgMenu.Checked = True
        Me.Menu_Views_ImgMenu.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Menu_Views_ImgMenu.Name = "Menu_Views_ImgMenu"
        Me.Menu_Views_ImgMenu.Size = New System.Drawing.Size(150, 22)
        Me.Menu_Views_ImgMenu.Text = "Панель меню"
        '
        'Menu_Help
        '
        Me.Menu_Help.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Menu_Help_Index, Me.ToolStripMenuItem5, Me.Menu_Help_About})
        Me.Menu_Help.Name = "Menu_Help"
        Me.Menu_Help.Size = New System.Drawing.Size(65, 20)
        Me.Menu_Help.Text = "Справка"
        '
        'Menu_Help_Index
        '
        Me.Menu_Help_Index.Image = My.Resources.Resources.help
        Me.Menu_Help_Index.Name = "Menu_Help_Index"
        Me.Menu_Help_Index.ShortcutKeys = System.Windows.Forms.Keys.F1
        Me.Menu_Help_Index.Size = New System.Drawing.Size(158, 22)
        Me.Menu_Help_Index.Text = "Справка..."
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(155, 6)
        '
        'Menu_Help_About
        '
        Me.Menu_Help_About.Name = "Menu_Help_About"
        Me.Menu_Help_About.Size = New System.Drawing.Size(158, 22)
        Me.Menu_Help_About.Text = "О программе..."
        '
        'PanelSource
        '
        Me.PanelSource.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PanelSource.Controls.Add(Me.TextStatus0)
        Me.PanelSource.Controls.Add(Me.PanelMenu_Source)
        Me.PanelSource.Controls.Add(Me.SourceList)
        Me.PanelSource.Location = New System.Drawing.Point(0, 66)
        Me.PanelSource.Name = "PanelSource"
        Me.PanelSource.Size = New System.Drawing.Size(467, 493)
        Me.PanelSource.TabIndex = 6
        Me.PanelSource.Tag = "0"
        '
        'TextStatus0
        '
        Me.TextStatus0.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TextStatus0_label})
        Me.TextStatus0.Location = New System.Drawing.Point(0, 471)
        Me.TextStatus0.Name = "TextStatus0"
        Me.TextStatus0.Size = New System.Drawing.Size(467, 22)
        Me.TextStatus0.SizingGrip = False
        Me.TextStatus0.TabIndex = 9
        Me.TextStatus0.Tag = "0"
        Me.TextStatus0.Text = "StatusStrip1"
        '
        'TextStatus0_label
        '
        Me.TextStatus0_label.Name = "TextStatus0_label"
        Me.TextStatus0_label.Size = New System.Drawing.Size(119, 17)
        Me.TextStatus0_label.Tag = "0"
        Me.TextStatus0_label.Text = "ToolStripStatusLabel1"
        '
        'PanelMenu_Source
        '
        Me.PanelMenu_Source.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.PanelMenu_Source.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel2, Me.ToolStripSeparator4, Me.ImgMenu_Source_AddToTemplate, Me.ImgMenu_Source_AddToFilter, Me.ToolStripSeparator25, Me.ImgMenu_Source_Clear, Me.ToolStripSeparator11, Me.ImgMenu_Source_Copy, Me.ImgMenu_Source_Paste, Me.ToolStripSeparator27, Me.ImgMenu_Source_Save, Me.ImgMenu_Source_Open, Me.ToolStripSeparator12, Me.ImgMenu_Source_Undo, Me.ToolStripSeparator13, Me.ImgMenu_Source_Lowercase, Me.ImgMenu_Source_Sort, Me.ImgMenu_Source_ClearEmpty, Me.ImgMenu_Source_ClearDouble, Me.ImgMenu_Source_ClearTags})
        Me.PanelMenu_Source.Location = New System.Drawing.Point(0, 0)
        Me.PanelMenu_Source.Name = "PanelMenu_Source"
        Me.PanelMenu_Source.Size = New System.Drawing.Size(467, 31)
        Me.PanelMenu_Source.TabIndex = 8
        Me.PanelMenu_Source.Text = "ToolStrip3"
        '
        'ToolStripLabel2
        '
        Me.ToolStripLabel2.Name = "ToolStripLabel2"
        Me.ToolStripLabel2.Size = New System.Drawing.Size(61, 28)
        Me.ToolStripLabel2.Text = "Исходник"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 31)
        '
        'ImgMenu_Source_AddToTemplate
        '
        Me.ImgMenu_Source_AddToTemplate.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ImgMenu_Source_AddToTemplate.Image = CType(resources.GetObject("ImgMenu_Source_AddToTemplate.Image"), System.Drawing.Image)
        Me.ImgMenu_Source_AddToTemplate.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ImgMenu_Source_AddToTemplate.Name = "ImgMenu_Source_AddToTemplate"
        Me.ImgMenu_Source_AddToTemplate.Size = New System.Drawing.Size(28, 28)
        Me.ImgMenu_Source_AddToTemplate.Tag = "0"
        Me.ImgMenu_Source_AddToTemplate.Text = "Добавить в шаблон"
        '
        'ImgMenu_Source_AddToFilter
        '
        Me.ImgMenu_Source_AddToFilter.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ImgMenu_Source_AddToFilter.Image = CType(resources.GetObject("ImgMenu_Source_AddToFilter.Image"), System.Drawing.Image)
        Me.ImgMenu_Source_AddToFilter.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ImgMenu_Source_AddToFilter.Name = "ImgMenu_Source_AddToFilter"
        Me.ImgMenu_Source_AddToFilter.Size = New System.Drawing.Size(28, 28)
        Me.ImgMenu_Source_AddToFilter.Tag = "0"
        Me.ImgMenu_Source_AddToFilter.Text = "Добавить в фильтр"
        '
        'ToolStripSeparator25
        '
        Me.ToolStripSeparator25.Name = "ToolStripSeparator25"
        Me.ToolStripSeparator25.Size = New System.Drawing.Size(6, 31)
        '
        'ImgMenu_Source_Clear
        '
        Me.ImgMenu_Source_Clear.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ImgMenu_Source_Clear.Image = My.Resources.Resources._erase
        Me.ImgMenu_Source_Clear.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ImgMenu_Source_Clear.Name = "ImgMenu_Source_Clear"
        Me.ImgMenu_Source_Clear.Size = New System.Drawing.Size(28, 28)
        Me.ImgMenu_Source_Clear.Tag = "0"
        Me.ImgMenu_Source_Clear.Text = "Очистить"
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(6, 31)
        '
        'ImgMenu_Source_Copy
        '
        Me.ImgMenu_Source_Copy.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ImgMenu_Source_Copy.Image = CType(resources.GetObject("ImgMenu_Source_Copy.Image"), System.Drawing.Image)
        Me.ImgMenu_Source_Copy.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ImgMenu_Source_Copy.Name = "ImgMenu_Source_Copy"
        Me.ImgMenu_Source_Copy.Size = New System.Drawing.Size(28, 28)
        Me.ImgMenu_Source_Copy.Tag = "0"
        Me.ImgMenu_Source_Copy.Text = "Копировать"
        '
        'ImgMenu_Source_Paste
        '
        Me.ImgMenu_Source_Paste.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ImgMenu_Source_Paste.Image = My.Resources.Resources.paste
        Me.ImgMenu_Source_Paste.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ImgMenu_Source_Paste.Name = "ImgMenu_Source_Paste"
        Me.ImgMenu_Source_Paste.Size = New System.Drawing.Size(28, 28)
        Me.ImgMenu_Source_Paste.Tag = "0"
        Me.ImgMenu_Source_Paste.Text = "Вставить"
        '
        'ToolStripSeparator27
        '
        Me.ToolStripSeparator27.Name = "ToolStripSeparator27"
        Me.ToolStripSeparator27.Size = New System.Drawing.Size(6, 31)
        '
        'ImgMenu_Source_Save
        '
        Me.ImgMenu_Source_Save.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ImgMenu_Source_Save.Image = CType(resources.GetObject("ImgMenu_Source_Save.Image"), System.Drawing.Image)
        Me.ImgMenu_Source_Save.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ImgMenu_Source_Save.Name = "ImgMenu_Source_Save"
        Me.ImgMenu_Source_Save.Size = New System.Drawing.Size(28, 28)
        Me.ImgMenu_Source_Save.Tag = "0"
        Me.ImgMenu_Source_Save.Text = "Сохранить"
        '
        'ImgMenu_Source_Open
        '
        Me.ImgMenu_Source_Open.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ImgMenu_Source_Open.Image = CType(resources.GetObject("ImgMenu_Source_Open.Image"), System.Drawing.Image)
        Me.ImgMenu_Source_Open.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ImgMenu_Source_Open.Name = "ImgMenu_Source_Open"
        Me.ImgMenu_Source_Open.Size = New System.Drawing.Size(28, 28)
        Me.ImgMenu_Source_Open.Tag = "0"
        Me.ImgMenu_Source_Open.Text = "Открыть"
        '
        'ToolStripSeparator12
        '
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.ToolStripSeparator12.Size = New System.Drawing.Size(6, 31)
        '
        'ImgMenu_Source_Undo
        '
        Me.ImgMenu_Source_Undo.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ImgMenu_Source_Undo.Image = CType(resources.GetObject("ImgMenu_Source_Undo.Image"), System.Drawing.Image)
        Me.ImgMenu_Source_Undo.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ImgMenu_Source_Undo.Name = "ImgMenu_Source_Undo"
        Me.ImgMenu_Source_Undo.Size = New System.Drawing.Size(28, 28)
        Me.ImgMenu_Source_Undo.Tag = "0"
        Me.ImgMenu_Source_Undo.Text = "Отмена"
        '
        'ToolStripSeparator13
        '
        Me.ToolStripSeparator13.Name = "ToolStripSeparator13"
        Me.ToolStripSeparator13.Size = New System.Drawing.Size(6, 31)
        '
        'ImgMenu_Source_Lowercase
        '
        Me.ImgMenu_Source_Lowercase.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ImgMenu_Source_Lowercase.Image = CType(resources.GetObject("ImgMenu_Source_Lowercase.Image"), System.Drawing.Image)
        Me.ImgMenu_Source_Lowercase.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ImgMenu_Source_Lowercase.Name = "ImgMenu_Source_Lowercase"
        Me.ImgMenu_Source_Lowercase.Size = New System.Drawing.Size(28, 28)
        Me.ImgMenu_Source_Lowercase.Tag = "0"
        Me.ImgMenu_Source_Lowercase.Text = "В нижний регистр"
        '
        'ImgMenu_Source_Sort
        '
        Me.ImgMenu_Source_Sort.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ImgMenu_Source_Sort.Image = CType(resources.GetObject("ImgMenu_Source_Sort.Image"), System.Drawing.Image)
        Me.ImgMenu_Source_Sort.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ImgMenu_Source_Sort.Name = "ImgMenu_Source_Sort"
        Me.ImgMenu_Source_Sort.Size = New System.Drawing.Size(28, 28)
        Me.ImgMenu_Source_Sort.Tag = "0"
        Me.ImgMenu_Source_Sort.Text = "Сортировать"
        '
        'ImgMenu_Source_ClearEmpty
        '
        Me.ImgMenu_Source_ClearEmpty.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ImgMenu_Source_ClearEmpty.Image = CType(resources.GetObject("ImgMenu_Source_ClearEmpty.Image"), System.Drawing.Image)
        Me.ImgMenu_Source_ClearEmpty.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ImgMenu_Source_ClearEmpty.Name = "ImgMenu_Source_ClearEmpty"
        Me.ImgMenu_Source_ClearEmpty.Size = New System.Drawing.Size(28, 28)
        Me.ImgMenu_Source_ClearEmpty.Tag = "0"
        Me.ImgMenu_Source_ClearEmpty.Text = "Удалить пустые строки"
        '
        'ImgMenu_Source_ClearDouble
        '
        Me.ImgMenu_Source_ClearDouble.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ImgMenu_Source_ClearDouble.Image = CType(resources.GetObject("ImgMenu_Source_ClearDouble.Image"), System.Drawing.Image)
        Me.ImgMenu_Source_ClearDouble.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ImgMenu_Source_ClearDouble.Name = "ImgMenu_Source_ClearDouble"
        Me.ImgMenu_Source_ClearDouble.Size = New System.Drawing.Size(28, 28)
        Me.ImgMenu_Source_ClearDouble.Tag = "0"
        Me.ImgMenu_Source_ClearDouble.Text = "Удалить дубликаты"
        '
        'ImgMenu_Source_ClearTags
        '
        Me.ImgMenu_Source_ClearTags.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ImgMenu_Source_ClearTags.Image = My.Resources.Resources.tags
        Me.ImgMenu_Source_ClearTags.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ImgMenu_Source_ClearTags.Name = "ImgMenu_Source_ClearTags"
        Me.ImgMenu_Source_ClearTags.Size = New System.Drawing.Size(28, 28)
        Me.ImgMenu_Source_ClearTags.Tag = "0"
        Me.ImgMenu_Source_ClearTags.Text = "Удалить теги HTML"
        '
        'SourceList
        '
        Me.SourceList.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.SourceList.Location = New System.Drawing.Point(3, 34)
        Me.SourceList.Multiline = True
        Me.SourceList.Name = "SourceList"
        Me.SourceList.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.SourceList.Size = New System.Drawing.Size(323, 420)
        Me.SourceList.TabIndex = 4
        Me.SourceList.Tag = "0"
        '
        'PanelTemplate
        '
        Me.PanelTemplate.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.PanelTemplate.Controls.Add(Me.TextStatus1)
        Me.PanelTemplate.Controls.Add(Me.PanelMenu_Template)
        Me.PanelTemplate.Controls.Add(Me.TemplateList)
        Me.PanelTemplate.Location = New System.Drawing.Point(482, 66)
        Me.PanelTemplate.Name = "PanelTemplate"
        Me.PanelTemplate.Size = New System.Drawing.Size(364, 490)
        Me.PanelTemplate.TabIndex = 7
        Me.PanelTemplate.Tag = "1"
        '
        'TextStatus1
        '
        Me.TextStatus1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TextStatus1_label})
        Me.TextStatus1.Location = New System.Drawing.Point(0, 468)
        Me.TextStatus1.Name = "TextStatus1"
        Me.TextStatus1.Size = New System.Drawing.Size(364, 22)
        Me.TextStatus1.SizingGrip = False
        Me.TextStatus1.TabIndex = 10
        Me.TextStatus1.Tag = "1"
        Me.TextStatus1.Text = "StatusStrip2"
        '
        'TextStatus1_label
        '
        Me.TextStatus1_label.Name = "TextStatus1_label"
        Me.TextStatus1_label.Size = New System.Drawing.Size(119, 17)
        Me.TextStatus1_label.Tag = "1"
        Me.TextStatus1_label.Text = "ToolStripStatusLabel1"
        '
        'PanelMenu_Template
        '
        Me.PanelMenu_Template.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.PanelMenu_Template.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel3, Me.ToolStripSeparator20, Me.ImgMenu_Template_AddToSource, Me.ImgMenu_Template_AddToFilter, Me.ToolStripSeparator14, Me.ImgMenu_Template_Clear, Me.ToolStripSeparator15, Me.ImgMenu_Template_Copy, Me.ImgMenu_Template_Paste, Me.ToolStripSeparator16, Me.ImgMenu_Template_Save, Me.ImgMenu_Template_Open, Me.ToolStripSeparator17, Me.ImgMenu_Template_Lowercase, Me.ImgMenu_Template_Sort, Me.ImgMenu_Template_ClearEmpty, Me.ImgMenu_Template_ClearDouble, Me.ImgMenu_Template_ClearTags, Me.ToolStripSeparator18, Me.ImgMenu_Template_Undo})
        Me.PanelMenu_Template.Location = New System.Drawing.Point(0, 0)
        Me.PanelMenu_Template.Name = "PanelMenu_Template"
        Me.PanelMenu_Template.Size = New System.Drawing.Size(364, 31)
        Me.PanelMenu_Template.TabIndex = 8
        Me.PanelMenu_Template.Text = "ToolStrip4"
        '
        'ToolStripLabel3
        '
        Me.ToolStripLabel3.Name = "ToolStripLabel3"
        Me.ToolStripLabel3.Size = New System.Drawing.Size(52, 28)
        Me.ToolStripLabel3.Text = "Шаблон"
        '
        'ToolStripSeparator20
        '
        Me.ToolStripSeparator20.Name = "ToolStripSeparator20"
        Me.ToolStripSeparator20.Size = New System.Drawing.Size(6, 31)
        '
        'ImgMenu_Template_AddToSource
        '
        Me.ImgMenu_Template_AddToSource.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ImgMenu_Template_AddToSource.Image = My.Resources.Resources.arrow_arrows_back_direction_left_navigation_right_icon_123237
        Me.ImgMenu_Template_AddToSource.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ImgMenu_Template_AddToSource.Name = "ImgMenu_Template_AddToSource"
        Me.ImgMenu_Template_AddToSource.Size = New System.Drawing.Size(28, 28)
        Me.ImgMenu_Template_AddToSource.Tag = "1"
        Me.ImgMenu_Template_AddToSource.Text = "Добавить в исходник"
        '
        'ImgMenu_Template_AddToFilter
        '
        Me.ImgMenu_Template_AddToFilter.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ImgMenu_Template_AddToFilter.Image = CType(resources.GetObject("ImgMenu_Template_AddToFilter.Image"), System.Drawing.Image)
        Me.ImgMenu_Template_AddToFilter.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ImgMenu_Template_AddToFilter.Name = "ImgMenu_Template_AddToFilter"
        Me.ImgMenu_Template_AddToFilter.Size = New System.Drawing.Size(28, 28)
        Me.ImgMenu_Template_AddToFilter.Tag = "1"
        Me.ImgMenu_Template_AddToFilter.Text = "Добавить в фильтр"
        '
        'ToolStripSeparator14
        '
        Me.ToolStripSeparator14.Name = "ToolStripSeparator14"
        Me.ToolStripSeparator14.Size = New System.Drawing.Size(6, 31)
        '
        'ImgMenu_Template_Clear
        '
        Me.ImgMenu_Template_Clear.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ImgMenu_Template_Clear.Image = My.Resources.Resources._erase
        Me.ImgMenu_Template_Clear.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ImgMenu_Template_Clear.Name = "ImgMenu_Template_Clear"
        Me.ImgMenu_Template_Clear.Size = New System.Drawing.Size(28, 28)
        Me.ImgMenu_Template_Clear.Tag = "1"
        Me.ImgMenu_Template_Clear.Text = "Очистить"
        '
        'ToolStripSeparator15
        '
        Me.ToolStripSeparator15.Name = "ToolStripSeparator15"
        Me.ToolStripSeparator15.Size = New System.Drawing.Size(6, 31)
        '
        'ImgMenu_Template_Copy
        '
        Me.ImgMenu_Template_Copy.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ImgMenu_Template_Copy.Image = CType(resources.GetObject("ImgMenu_Template_Copy.Image"), System.Drawing.Image)
        Me.ImgMenu_Template_Copy.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ImgMenu_Template_Copy.Name = "ImgMenu_Template_Copy"
        Me.ImgMenu_Template_Copy.Size = New System.Drawing.Size(28, 28)
        Me.ImgMenu_Template_Copy.Tag = "1"
        Me.ImgMenu_Template_Copy.Text = "Копировать"
        '
        'ImgMenu_Template_Paste
        '
        Me.ImgMenu_Template_Paste.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ImgMenu_Template_Paste.Image = My.Resources.Resources.paste
        Me.ImgMenu_Template_Paste.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ImgMenu_Template_Paste.Name = "ImgMenu_Template_Paste"
        Me.ImgMenu_Template_Paste.Size = New System.Drawing.Size(28, 28)
        Me.ImgMenu_Template_Paste.Tag = "1"
        Me.ImgMenu_Template_Paste.Text = "Вставить"
        '
        'ToolStripSeparator16
        '
        Me.ToolStripSeparator16.Name = "ToolStripSeparator16"
        Me.ToolStripSeparator16.Size = New System.Drawing.Size(6, 31)
        '
        'ImgMenu_Template_Save
        '
        Me.ImgMenu_Template_Save.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ImgMenu_Template_Save.Image = CType(resources.GetObject("ImgMenu_Template_Save.Image"), System.Drawing.Image)
        Me.ImgMenu_Template_Save.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ImgMenu_Template_Save.Name = "ImgMenu_Template_Save"
        Me.ImgMenu_Template_Save.Size = New System.Drawing.Size(28, 28)
        Me.ImgMenu_Template_Save.Tag = "1"
        Me.ImgMenu_Template_Save.Text = "Сохранить"
        '
        'ImgMenu_Template_Open
        '
        Me.ImgMenu_Template_Open.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ImgMenu_Template_Open.Image = CType(resources.GetObject("ImgMenu_Template_Open.Image"), System.Drawing.Image)
        Me.ImgMenu_Template_Open.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ImgMenu_Template_Open.Name = "ImgMenu_Template_Open"
        Me.ImgMenu_Template_Open.Size = New System.Drawing.Size(28, 28)
        Me.ImgMenu_Template_Open.Tag = "1"
        Me.ImgMenu_Template_Open.Text = "Открыть"
        '
        'ToolStripSeparator17
        '
        Me.ToolStripSeparator17.Name = "ToolStripSeparator17"
        Me.ToolStripSeparator17.Size = New System.Drawing.Size(6, 31)
        '
        'ImgMenu_Template_Lowercase
        '
        Me.ImgMenu_Template_Lowercase.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ImgMenu_Template_Lowercase.Image = CType(resources.GetObject("ImgMenu_Template_Lowercase.Image"), System.Drawing.Image)
        Me.ImgMenu_Template_Lowercase.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ImgMenu_Template_Lowercase.Name = "ImgMenu_Template_Lowercase"
        Me.ImgMenu_Template_Lowercase.Size = New System.Drawing.Size(28, 28)
        Me.ImgMenu_Template_Lowercase.Tag = "1"
        Me.ImgMenu_Template_Lowercase.Text = "В нижний регистр"
        '
        'ImgMenu_Template_Sort
        '
        Me.ImgMenu_Template_Sort.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ImgMenu_Template_Sort.Image = CType(resources.GetObject("ImgMenu_Template_Sort.Image"), System.Drawing.Image)
        Me.ImgMenu_Template_Sort.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ImgMenu_Template_Sort.Name = "ImgMenu_Template_Sort"
        Me.ImgMenu_Template_Sort.Size = New System.Drawing.Size(28, 28)
        Me.ImgMenu_Template_Sort.Tag = "1"
        Me.ImgMenu_Template_Sort.Text = "Сортировать"
        '
        'ImgMenu_Template_ClearEmpty
        '
        Me.ImgMenu_Template_ClearEmpty.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ImgMenu_Template_ClearEmpty.Image = CType(resources.GetObject("ImgMenu_Template_ClearEmpty.Image"), System.Drawing.Image)
        Me.ImgMenu_Template_ClearEmpty.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ImgMenu_Template_ClearEmpty.Name = "ImgMenu_Template_ClearEmpty"
        Me.ImgMenu_Template_ClearEmpty.Size = New System.Drawing.Size(28, 28)
        Me.ImgMenu_Template_ClearEmpty.Tag = "1"
        Me.ImgMenu_Template_ClearEmpty.Text = "Удалить пустые строки"
        '
        'ImgMenu_Template_ClearDouble
        '
        Me.ImgMenu_Template_ClearDouble.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ImgMenu_Template_ClearDouble.Image = CType(resources.GetObject("ImgMenu_Template_ClearDouble.Image"), System.Drawing.Image)
        Me.ImgMenu_Template_ClearDouble.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ImgMenu_Template_ClearDouble.Name = "ImgMenu_Template_ClearDouble"
        Me.ImgMenu_Template_ClearDouble.Size = New System.Drawing.Size(28, 28)
        Me.ImgMenu_Template_ClearDouble.Tag = "1"
        Me.ImgMenu_Template_ClearDouble.Text = "Удалить дубликаты"
        '
        'ImgMenu_Template_ClearTags
        '
        Me.ImgMenu_Template_ClearTags.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ImgMenu_Template_ClearTags.Image = My.Resources.Resources.tags
        Me.ImgMenu_Template_ClearTags.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ImgMenu_Template_ClearTags.Name = "ImgMenu_Template_ClearTags"
        Me.ImgMenu_Template_ClearTags.Size = New System.Drawing.Size(28, 28)
        Me.ImgMenu_Template_ClearTags.Tag = "1"
        Me.ImgMenu_Template_ClearTags.Text = "Удалить теги HTML"
        '
        'ToolStripSeparator18
        '
        Me.ToolStripSeparator18.Name = "ToolStripSeparator18"
        Me.ToolStripSeparator18.Size = New System.Drawing.Size(6, 31)
        '
        'ImgMenu_Template_Undo
        '
        Me.ImgMenu_Template_Undo.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ImgMenu_Template_Undo.Image = CType(resources.GetObject("ImgMenu_Template_Undo.Image"), System.Drawing.Image)
        Me.ImgMenu_Template_Undo.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ImgMenu_Template_Undo.Name = "ImgMenu_Template_Undo"
        Me.ImgMenu_Template_Undo.Size = New System.Drawing.Size(28, 28)
        Me.ImgMenu_Template_Undo.Tag = "1"
        Me.ImgMenu_Template_Undo.Text = "Отмена"
        '
        'TemplateList
        '
        Me.TemplateList.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TemplateList.Location = New System.Drawing.Point(0, 34)
        Me.TemplateList.Multiline = True
        Me.TemplateList.Name = "TemplateList"
        Me.TemplateList.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TemplateList.Size = New System.Drawing.Size(244, 420)
        Me.TemplateList.TabIndex = 5
        Me.TemplateList.Tag = "1"
        '
        'PanelResult
        '
        Me.PanelResult.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PanelResult.Controls.Add(Me.TextStatus3)
        Me.PanelResult.Controls.Add(Me.ResultList)
        Me.PanelResult.Controls.Add(Me.PanelMenu_Result)
        Me.PanelResult.Location = New System.Drawing.Point(1036, 66)
        Me.PanelResult.Name = "PanelResult"
        Me.PanelResult.Size = New System.Drawing.Size(394, 490)
        Me.PanelResult.TabIndex = 8
        Me.PanelResult.Tag = "3"
        '
        'TextStatus3
        '
        Me.TextStatus3.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TextStatus3_Label})
        Me.TextStatus3.Location = New System.Drawing.Point(0, 468)
        Me.TextStatus3.Name = "TextStatus3"
        Me.TextStatus3.Size = New System.Drawing.Size(394, 22)
        Me.TextStatus3.SizingGrip = False
        Me.TextStatus3.TabIndex = 12
        Me.TextStatus3.Tag = "1"
        Me.TextStatus3.Text = "StatusStrip2"
        '
        'TextStatus3_Label
        '
        Me.TextStatus3_Label.Name = "TextStatus3_Label"
        Me.TextStatus3_Label.Size = New System.Drawing.Size(119, 17)
        Me.TextStatus3_Label.Tag = "1"
        Me.TextStatus3_Label.Text = "ToolStripStatusLabel1"
        '
        'ResultList
        '
        Me.ResultList.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ResultList.Location = New System.Drawing.Point(3, 34)
        Me.ResultList.Multiline = True
        Me.ResultList.Name = "ResultList"
        Me.ResultList.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.ResultList.Size = New System.Drawing.Size(213, 420)
        Me.ResultList.TabIndex = 8
        Me.ResultList.Tag = "3"
        '
        'PanelMenu_Result
        '
        Me.PanelMenu_Result.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.PanelMenu_Result.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel1, Me.ToolStripSeparator31, Me.ImgMenu_Result_Clear, Me.ToolStripSeparator7, Me.ImgMenu_Result_AddToSource, Me.ImgMenu_Result_AddToTemplate, Me.ToolStripSeparator6, Me.ImgMenu_Result_Copy, Me.ImgMenu_Result_Paste, Me.ToolStripSeparator8, Me.ImgMenu_Result_Save, Me.ImgMenu_Result_Open, Me.ToolStripSeparator9, Me.ImgMenu_Result_Lowercase, Me.ImgMenu_Result_ClearEmpty, Me.ImgMenu_Result_ClearTags, Me.ImgMenu_Result_Sort, Me.ImgMenu_Result_ClearDouble, Me.ToolStripSeparator10, Me.ImgMenu_Result_Undo})
        Me.PanelMenu_Result.Location = New System.Drawing.Point(0, 0)
        Me.PanelMenu_Result.Name = "PanelMenu_Result"
        Me.PanelMenu_Result.Size = New System.Drawing.Size(394, 31)
        Me.PanelMenu_Result.TabIndex = 7
        Me.PanelMenu_Result.Text = "ToolMenu_Result"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(60, 28)
        Me.ToolStripLabel1.Text = "Результат"
        '
        'ToolStripSeparator31
        '
        Me.ToolStripSeparator31.Name = "ToolStripSeparator31"
        Me.ToolStripSeparator31.Size = New System.Drawing.Size(6, 31)
        '
        'ImgMenu_Result_Clear
        '
        Me.ImgMenu_Result_Clear.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ImgMenu_Result_Clear.Image = My.Resources.Resources._erase
        Me.ImgMenu_Result_Clear.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ImgMenu_Result_Clear.Name = "ImgMenu_Result_Clear"
        Me.ImgMenu_Result_Clear.Size = New System.Drawing.Size(28, 28)
        Me.ImgMenu_Result_Clear.Tag = "3"
        Me.ImgMenu_Result_Clear.Text = "Очистить"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(6, 31)
        '
        'ImgMenu_Result_AddToSource
        '
        Me.ImgMenu_Result_AddToSource.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ImgMenu_Result_AddToSource.Image = My.Resources.Resources.arrow_arrows_back_direction_left_navigation_right_icon_123237
        Me.ImgMenu_Result_AddToSource.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ImgMenu_Result_AddToSource.Name = "ImgMenu_Result_AddToSource"
        Me.ImgMenu_Result_AddToSource.Size = New System.Drawing.Size(28, 28)
        Me.ImgMenu_Result_AddToSource.Tag = "3"
        Me.ImgMenu_Result_AddToSource.Text = "Добавить в исходник"
        '
        'ImgMenu_Result_AddToTemplate
        '
        Me.ImgMenu_Result_AddToTemplate.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ImgMenu_Result_AddToTemplate.Image = My.Resources.Resources.arrow_arrows_back_direction_left_navigation_right_icon_123237
        Me.ImgMenu_Result_AddToTemplate.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ImgMenu_Result_AddToTemplate.Name = "ImgMenu_Result_AddToTemplate"
        Me.ImgMenu_Result_AddToTemplate.Size = New System.Drawing.Size(28, 28)
        Me.ImgMenu_Result_AddToTemplate.Tag = "3"
        Me.ImgMenu_Result_AddToTemplate.Text = "Добавить в шаблон"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(6, 31)
        '
        'ImgMenu_Result_Copy
        '
        Me.ImgMenu_Result_Copy.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ImgMenu_Result_Copy.Image = CType(resources.GetObject("ImgMenu_Result_Copy.Image"), System.Drawing.Image)
        Me.ImgMenu_Result_Copy.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ImgMenu_Result_Copy.Name = "ImgMenu_Result_Copy"
        Me.ImgMenu_Result_Copy.Size = New System.Drawing.Size(28, 28)
        Me.ImgMenu_Result_Copy.Tag = "3"
        Me.ImgMenu_Result_Copy.Text = "Копировать"
        '
        'ImgMenu_Result_Paste
        '
        Me.ImgMenu_Result_Paste.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ImgMenu_Result_Paste.Image = My.Resources.Resources.paste
        Me.ImgMenu_Result_Paste.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ImgMenu_Result_Paste.Name = "ImgMenu_Result_Paste"
        Me.ImgMenu_Result_Paste.Size = New System.Drawing.Size(28, 28)
        Me.ImgMenu_Result_Paste.Tag = "3"
        Me.ImgMenu_Result_Paste.Text = "Вставить"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(6, 31)
        '
        'ImgMenu_Result_Save
        '
        Me.ImgMenu_Result_Save.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ImgMenu_Result_Save.Image = CType(resources.GetObject("ImgMenu_Result_Save.Image"), System.Drawing.Image)
        Me.ImgMenu_Result_Save.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ImgMenu_Result_Save.Name = "ImgMenu_Result_Save"
        Me.ImgMenu_Result_Save.Size = New System.Drawing.Size(28, 28)
        Me.ImgMenu_Result_Save.Tag = "3"
        Me.ImgMenu_Result_Save.Text = "Сохранить"
        '
        'ImgMenu_Result_Open
        '
        Me.ImgMenu_Result_Open.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ImgMenu_Result_Open.Image = CType(resources.GetObject("ImgMenu_Result_Open.Image"), System.Drawing.Image)
        Me.ImgMenu_Result_Open.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ImgMenu_Result_Open.Name = "ImgMenu_Result_Open"
        Me.ImgMenu_Result_Open.Size = New System.Drawing.Size(28, 28)
        Me.ImgMenu_Result_Open.Tag = "3"
        Me.ImgMenu_Result_Open.Text = "Открыть"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(6, 31)
        '
        'ImgMenu_Result_Lowercase
        '
        Me.ImgMenu_Result_Lowercase.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ImgMenu_Result_Lowercase.Image = CType(resources.GetObject("ImgMenu_Result_Lowercase.Image"), System.Drawing.Image)
        Me.ImgMenu_Result_Lowercase.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ImgMenu_Result_Lowercase.Name = "ImgMenu_Result_Lowercase"
        Me.ImgMenu_Result_Lowercase.Size = New System.Drawing.Size(28, 28)
        Me.ImgMenu_Result_Lowercase.Tag = "3"
        Me.ImgMenu_Result_Lowercase.Text = "В нижний регистр"
        '
        'ImgMenu_Result_ClearEmpty
        '
        Me.ImgMenu_Result_ClearEmpty.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ImgMenu_Result_ClearEmpty.Image = CType(resources.GetObject("ImgMenu_Result_ClearEmpty.Image"), System.Drawing.Image)
        Me.ImgMenu_Result_ClearEmpty.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ImgMenu_Result_ClearEmpty.Name = "ImgMenu_Result_ClearEmpty"
        Me.ImgMenu_Result_ClearEmpty.Size = New System.Drawing.Size(28, 28)
        Me.ImgMenu_Result_ClearEmpty.Tag = "3"
        Me.ImgMenu_Result_ClearEmpty.Text = "Удалить пустые строки"
        '
        'ImgMenu_Result_ClearTags
        '
        Me.ImgMenu_Result_ClearTags.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ImgMenu_Result_ClearTags.Image = My.Resources.Resources.tags
        Me.ImgMenu_Result_ClearTags.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ImgMenu_Result_ClearTags.Name = "ImgMenu_Result_ClearTags"
        Me.ImgMenu_Result_ClearTags.Size = New System.Drawing.Size(28, 28)
        Me.ImgMenu_Result_ClearTags.Tag = "3"
        Me.ImgMenu_Result_ClearTags.Text = "Удалить теги HTML"
        '
        'ImgMenu_Result_Sort
        '
        Me.ImgMenu_Result_Sort.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ImgMenu_Result_Sort.Image = CType(resources.GetObject("ImgMenu_Result_Sort.Image"), System.Drawing.Image)
        Me.ImgMenu_Result_Sort.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ImgMenu_Result_Sort.Name = "ImgMenu_Result_Sort"
        Me.ImgMenu_Result_Sort.Size = New System.Drawing.Size(28, 28)
        Me.ImgMenu_Result_Sort.Tag = "3"
        Me.ImgMenu_Result_Sort.Text = "Сортировать"
        '
        'ImgMenu_Result_ClearDouble
        '
        Me.ImgMenu_Result_ClearDouble.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ImgMenu_Result_ClearDouble.Image = CType(resources.GetObject("ImgMenu_Result_ClearDouble.Image"), System.Drawing.Image)
        Me.ImgMenu_Result_ClearDouble.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ImgMenu_Result_ClearDouble.Name = "ImgMenu_Result_ClearDouble"
        Me.ImgMenu_Result_ClearDouble.Size = New System.Drawing.Size(28, 28)
        Me.ImgMenu_Result_ClearDouble.Tag = "3"
        Me.ImgMenu_Result_ClearDouble.Text = "Удалить дубликаты"
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(6, 31)
        '
        'ImgMenu_Result_Undo
        '
        Me.ImgMenu_Result_Undo.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ImgMenu_Result_Undo.Image = CType(resources.GetObject("ImgMenu_Result_Undo.Image"), System.Drawing.Image)
        Me.ImgMenu_Result_Undo.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ImgMenu_Result_Undo.Name = "ImgMenu_Result_Undo"
        Me.ImgMenu_Result_Undo.Size = New System.Drawing.Size(28, 28)
        Me.ImgMenu_Result_Undo.Tag = "3"
        Me.ImgMenu_Result_Undo.Text = "Отмена"
        '
        'PanelFilter
        '
        Me.PanelFilter.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.PanelFilter.Controls.Add(Me.TextStatus2)
        Me.PanelFilter.Controls.Add(Me.PanelMenu_Filter)
        Me.PanelFilter.Controls.Add(Me.FilterList)
        Me.PanelFilter.Location = New System.Drawing.Point(765, 66)
        Me.PanelFilter.Name = "PanelFilter"
        Me.PanelFilter.Size = New System.Drawing.Size(255, 493)
        Me.PanelFilter.TabIndex = 10
        Me.PanelFilter.Tag = "2"
        Me.PanelFilter.Visible = False
        '
        'TextStatus2
        '
        Me.TextStatus2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TextStatus2_Label})
        Me.TextStatus2.Location = New System.Drawing.Point(0, 471)
        Me.TextStatus2.Name = "TextStatus2"
        Me.TextStatus2.Size = New System.Drawing.Size(255, 22)
        Me.TextStatus2.SizingGrip = False
        Me.TextStatus2.TabIndex = 11
        Me.TextStatus2.Tag = "1"
        Me.TextStatus2.Text = "StatusStrip2"
        '
        'TextStatus2_Label
        '
        Me.TextStatus2_Label.Name = "TextStatus2_Label"
        Me.TextStatus2_Label.Size = New System.Drawing.Size(119, 17)
        Me.TextStatus2_Label.Tag = "1"
        Me.TextStatus2_Label.Text = "ToolStripStatusLabel1"
        '
        'PanelMenu_Filter
        '
        Me.PanelMenu_Filter.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.PanelMenu_Filter.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel4, Me.ToolStripSeparator30, Me.ImgMenu_Filter_Clear, Me.ToolStripSeparator19, Me.ImgMenu_Filter_Copy, Me.ImgMenu_Filter_Paste, Me.ToolStripSeparator23, Me.ImgMenu_Filter_Save, Me.ImgMenu_Filter_Open, Me.ToolStripSeparator21, Me.ImgMenu_Filter_Lowercase, Me.ImgMenu_Filter_Sort, Me.ImgMenu_Filter_ClearEmpty, Me.ImgMenu_Filter_ClearDouble, Me.ImgMenu_Filter_ClearTags, Me.ToolStripSeparator22, Me.ImgMenu_Filter_Undo, Me.ToolStripSeparator26})
        Me.PanelMenu_Filter.Location = New System.Drawing.Point(0, 0)
        Me.PanelMenu_Filter.Name = "PanelMenu_Filter"
        Me.PanelMenu_Filter.Size = New System.Drawing.Size(255, 31)
        Me.PanelMenu_Filter.TabIndex = 7
        Me.PanelMenu_Filter.Text = "ToolStrip5"
        '
        'ToolStripLabel4
        '
        Me.ToolStripLabel4.Name = "ToolStripLabel4"
        Me.ToolStripLabel4.Size = New System.Drawing.Size(48, 28)
        Me.ToolStripLabel4.Text = "Фильтр"
        '
        'ToolStripSeparator30
        '
        Me.ToolStripSeparator30.Name = "ToolStripSeparator30"
        Me.ToolStripSeparator30.Size = New System.Drawing.Size(6, 31)
        '
        'ImgMenu_Filter_Clear
        '
        Me.ImgMenu_Filter_Clear.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ImgMenu_Filter_Clear.Image = My.Resources.Resources._erase
        Me.ImgMenu_Filter_Clear.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ImgMenu_Filter_Clear.Name = "ImgMenu_Filter_Clear"
        Me.ImgMenu_Filter_Clear.Size = New System.Drawing.Size(28, 28)
        Me.ImgMenu_Filter_Clear.Tag = "2"
        Me.ImgMenu_Filter_Clear.Text = "Очистить"
        '
        'ToolStripSeparator19
        '
        Me.ToolStripSeparator19.Name = "ToolStripSeparator19"
        Me.ToolStripSeparator19.Size = New System.Drawing.Size(6, 31)
        '
        'ImgMenu_Filter_Copy
        '
        Me.ImgMenu_Filter_Copy.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ImgMenu_Filter_Copy.Image = CType(resources.GetObject("ImgMenu_Filter_Copy.Image"), System.Drawing.Image)
        Me.ImgMenu_Filter_Copy.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ImgMenu_Filter_Copy.Name = "ImgMenu_Filter_Copy"
        Me.ImgMenu_Filter_Copy.Size = New System.Drawing.Size(28, 28)
        Me.ImgMenu_Filter_Copy.Tag = "2"
        Me.ImgMenu_Filter_Copy.Text = "Копировать"
        '
        'ImgMenu_Filter_Paste
        '
        Me.ImgMenu_Filter_Paste.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ImgMenu_Filter_Paste.Image = My.Resources.Resources.paste
        Me.ImgMenu_Filter_Paste.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ImgMenu_Filter_Paste.Name = "ImgMenu_Filter_Paste"
        Me.ImgMenu_Filter_Paste.Size = New System.Drawing.Size(28, 28)
        Me.ImgMenu_Filter_Paste.Tag = "2"
        Me.ImgMenu_Filter_Paste.Text = "Вставить"
        '
        'ToolStripSeparator23
        '
        Me.ToolStripSeparator23.Name = "ToolStripSeparator23"
        Me.ToolStripSeparator23.Size = New System.Drawing.Size(6, 31)
        '
        'ImgMenu_Filter_Save
        '
        Me.ImgMenu_Filter_Save.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ImgMenu_Filter_Save.Image = CType(resources.GetObject("ImgMenu_Filter_Save.Image"), System.Drawing.Image)
        Me.ImgMenu_Filter_Save.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ImgMenu_Filter_Save.Name = "ImgMenu_Filter_Save"
        Me.ImgMenu_Filter_Save.Size = New System.Drawing.Size(28, 28)
        Me.ImgMenu_Filter_Save.Tag = "2"
        Me.ImgMenu_Filter_Save.Text = "Сохранить"
        '
        'ImgMenu_Filter_Open
        '
        Me.ImgMenu_Filter_Open.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ImgMenu_Filter_Open.Image = CType(resources.GetObject("ImgMenu_Filter_Open.Image"), System.Drawing.Image)
        Me.ImgMenu_Filter_Open.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ImgMenu_Filter_Open.Name = "ImgMenu_Filter_Open"
        Me.ImgMenu_Filter_Open.Size = New System.Drawing.Size(28, 28)
        Me.ImgMenu_Filter_Open.Tag = "2"
        Me.ImgMenu_Filter_Open.Text = "Открыть"
        '
        'ToolStripSeparator21
        '
        Me.ToolStripSeparator21.Name = "ToolStripSeparator21"
        Me.ToolStripSeparator21.Size = New System.Drawing.Size(6, 31)
        '
        'ImgMenu_Filter_Lowercase
        '
        Me.ImgMenu_Filter_Lowercase.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ImgMenu_Filter_Lowercase.Image = CType(resources.GetObject("ImgMenu_Filter_Lowercase.Image"), System.Drawing.Image)
        Me.ImgMenu_Filter_Lowercase.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ImgMenu_Filter_Lowercase.Name = "ImgMenu_Filter_Lowercase"
        Me.ImgMenu_Filter_Lowercase.Size = New System.Drawing.Size(28, 28)
        Me.ImgMenu_Filter_Lowercase.Tag = "2"
        Me.ImgMenu_Filter_Lowercase.Text = "В нижний регистр"
        '
        'ImgMenu_Filter_Sort
        '
        Me.ImgMenu_Filter_Sort.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ImgMenu_Filter_Sort.Image = CType(resources.GetObject("ImgMenu_Filter_Sort.Image"), System.Drawing.Image)
        Me.ImgMenu_Filter_Sort.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ImgMenu_Filter_Sort.Name = "ImgMenu_Filter_Sort"
        Me.ImgMenu_Filter_Sort.Size = New System.Drawing.Size(28, 28)
        Me.ImgMenu_Filter_Sort.Tag = "2"
        Me.ImgMenu_Filter_Sort.Text = "Сортировать"
        '
        'ImgMenu_Filter_ClearEmpty
        '
        Me.ImgMenu_Filter_ClearEmpty.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ImgMenu_Filter_ClearEmpty.Image = CType(resources.GetObject("ImgMenu_Filter_ClearEmpty.Image"), System.Drawing.Image)
        Me.ImgMenu_Filter_ClearEmpty.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ImgMenu_Filter_ClearEmpty.Name = "ImgMenu_Filter_ClearEmpty"
        Me.ImgMenu_Filter_ClearEmpty.Size = New System.Drawing.Size(28, 28)
        Me.ImgMenu_Filter_ClearEmpty.Tag = "2"
        Me.ImgMenu_Filter_ClearEmpty.Text = "Удалить пустые строки"
        '
        'ImgMenu_Filter_ClearDouble
        '
        Me.ImgMenu_Filter_ClearDouble.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ImgMenu_Filter_ClearDouble.Image = CType(resources.GetObject("ImgMenu_Filter_ClearDouble.Image"), System.Drawing.Image)
        Me.ImgMenu_Filter_ClearDouble.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ImgMenu_Filter_ClearDouble.Name = "ImgMenu_Filter_ClearDouble"
        Me.ImgMenu_Filter_ClearDouble.Size = New System.Drawing.Size(28, 28)
        Me.ImgMenu_Filter_ClearDouble.Tag = "2"
        Me.ImgMenu_Filter_ClearDouble.Text = "Удалить дубликаты"
        '
        'ImgMenu_Filter_ClearTags
        '
        Me.ImgMenu_Filter_ClearTags.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ImgMenu_Filter_ClearTags.Image = My.Resources.Resources.tags
        Me.ImgMenu_Filter_ClearTags.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ImgMenu_Filter_ClearTags.Name = "ImgMenu_Filter_ClearTags"
        Me.ImgMenu_Filter_ClearTags.Size = New System.Drawing.Size(28, 28)
        Me.ImgMenu_Filter_ClearTags.Tag = "2"
        Me.ImgMenu_Filter_ClearTags.Text = "Удалить теги HTML"
        '
        'ToolStripSeparator22
        '
        Me.ToolStripSeparator22.Name = "ToolStripSeparator22"
        Me.ToolStripSeparator22.Size = New System.Drawing.Size(6, 31)
        '
        'ImgMenu_Filter_Undo
        '
        Me.ImgMenu_Filter_Undo.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ImgMenu_Filter_Undo.Image = CType(resources.GetObject("ImgMenu_Filter_Undo.Image"), System.Drawing.Image)
        Me.ImgMenu_Filter_Undo.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ImgMenu_Filter_Undo.Name = "ImgMenu_Filter_Undo"
        Me.ImgMenu_Filter_Undo.Size = New System.Drawing.Size(28, 28)
        Me.ImgMenu_Filter_Undo.Tag = "2"
        Me.ImgMenu_Filter_Undo.Text = "Отмена"
        '
        'ToolStripSeparator26
        '
        Me.ToolStripSeparator26.Name = "ToolStripSeparator26"
        Me.ToolStripSeparator26.Size = New System.Drawing.Size(6, 31)
        '
        'FilterList
        '
        Me.FilterList.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.FilterList.Location = New System.Drawing.Point(0, 33)
        Me.FilterList.Multiline = True
        Me.FilterList.Name = "FilterList"
        Me.FilterList.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.FilterList.Size = New System.Drawing.Size(213, 421)
        Me.FilterList.TabIndex = 6
        Me.FilterList.Tag = "2"
        '
        'Resizer1
        '
        Me.Resizer1.Location = New System.Drawing.Point(1436, 66)
        Me.Resizer1.Name = "Resizer1"
        Me.Resizer1.Size = New System.Drawing.Size(5, 471)
        Me.Resizer1.TabIndex = 11
        Me.Resizer1.UseVisualStyleBackColor = True
        '
        'Resizer2
        '
        Me.Resizer2.Location = New System.Drawing.Point(1451, 66)
        Me.Resizer2.Name = "Resizer2"
        Me.Resizer2.Size = New System.Drawing.Size(5, 471)
        Me.Resizer2.TabIndex = 12
        Me.Resizer2.UseVisualStyleBackColor = True
        '
        'Resizer3
        '
        Me.Resizer3.Location = New System.Drawing.Point(1467, 66)
        Me.Resizer3.Name = "Resizer3"
        Me.Resizer3.Size = New System.Drawing.Size(5, 471)
        Me.Resizer3.TabIndex = 13
        Me.Resizer3.UseVisualStyleBackColor = True
        '
        'FormMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1491, 584)
        Me.Controls.Add(Me.Resizer3)
        Me.Controls.Add(Me.Resizer2)
        Me.Controls.Add(Me.Resizer1)
        Me.Controls.Add(Me.PanelTemplate)
        Me.Controls.Add(Me.PanelFilter)
        Me.Controls.Add(Me.PanelResult)
        Me.Controls.Add(Me.PanelSource)
        Me.Controls.Add(Me.StatusBar)
        Me.Controls.Add(Me.ImgMenu)
        Me.Controls.Add(Me.MainMenu)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MainMenu
        Me.Name = "FormMain"
        Me.Text = "Работа с ключевыми словами"
        Me.ImgMenu.ResumeLayout(False)
        Me.ImgMenu.PerformLayout()
        Me.StatusBar.ResumeLayout(False)
        Me.StatusBar.PerformLayout()
        Me.MainMenu.ResumeLayout(False)
        Me.MainMenu.PerformLayout()
        Me.PanelSource.ResumeLayout(False)
        Me.PanelSource.PerformLayout()
        Me.TextStatus0.ResumeLayout(False)
        Me.TextStatus0.PerformLayout()
        Me.PanelMenu_Source.ResumeLayout(False)
        Me.PanelMenu_Source.PerformLayout()
        Me.PanelTemplate.ResumeLayout(False)
        Me.PanelTemplate.PerformLayout()
        Me.TextStatus1.ResumeLayout(False)
        Me.TextStatus1.PerformLayout()
        Me.PanelMenu_Template.ResumeLayout(False)
        Me.PanelMenu_Template.PerformLayout()
        Me.PanelResult.ResumeLayout(False)
        Me.PanelResult.PerformLayout()
        Me.TextStatus3.ResumeLayout(False)
        Me.TextStatus3.PerformLayout()
        Me.PanelMenu_Result.ResumeLayout(False)
        Me.PanelMenu_Result.PerformLayout()
        Me.PanelFilter.ResumeLayout(False)
        Me.PanelFilter.PerformLayout()
        Me.TextStatus2.ResumeLayout(False)
        Me.TextStatus2.PerformLayout()
        Me.PanelMenu_Filter.ResumeLayout(False)
        Me.PanelMenu_Filter.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
