Partial Class frmVocabTrainer
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmVocabTrainer))
        Me.Label1 = New System.Windows.Forms.Label
        Me.cmbLang = New System.Windows.Forms.ComboBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.LinkLabel4 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel
        Me.txtStackLimit = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.dgvStacks = New System.Windows.Forms.DataGridView
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel
        Me.Label2 = New System.Windows.Forms.Label
        Me.LinkLabel3 = New System.Windows.Forms.LinkLabel
        Me.menus1 = New System.Windows.Forms.MenuStrip
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SettingsAndPreferencesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CheckForUpdatesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator
        Me.QuitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem
        Me.StudySelectedStackToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.StudyRandomStackToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem8 = New System.Windows.Forms.ToolStripSeparator
        Me.SelectRandomStackToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ShowMiniTrainerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ShowTickerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PlayWordFallToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PlayWordMatchToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripSeparator
        Me.ResetStackStatisticsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripSeparator
        Me.AddNewStackToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EditSelectedStackToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DeleteSelectToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GrammarDrillsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FrenchToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ERVerbsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SimpleTensesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CompoundTensesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.IRVerbsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SimpleTensesToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem
        Me.CompoundTensesToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem
        Me.REVerbsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SimpleTensesToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.CompoundTensesToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.IrregularVerbsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SimpleTensesToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.CompoundTensesToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.ItalianToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ComingSoon41ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.SimpleTensesToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem
        Me.CompoundTensesToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem
        Me.EreVerbsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SimpleTensesToolStripMenuItem9 = New System.Windows.Forms.ToolStripMenuItem
        Me.CompoundTensesToolStripMenuItem9 = New System.Windows.Forms.ToolStripMenuItem
        Me.IreVerbsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SimpleTensesToolStripMenuItem10 = New System.Windows.Forms.ToolStripMenuItem
        Me.CompoundTensesToolStripMenuItem10 = New System.Windows.Forms.ToolStripMenuItem
        Me.IrregularVerbsToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.SimpleTensesToolStripMenuItem11 = New System.Windows.Forms.ToolStripMenuItem
        Me.CompoundTensesToolStripMenuItem11 = New System.Windows.Forms.ToolStripMenuItem
        Me.LatinToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ComingSoon41ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.IndicativeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SubjunctiveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OtherFormsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SecondConjugationVerbsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.IndicativeToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.SubjunctiveToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.OtherFormsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ThirdConjugationVerbsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.IndicativeToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.SubjunctiveToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.OtherFormsToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.FourthConjugationVerbsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.IndicativeToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem
        Me.SubjunctiveToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem
        Me.OtherFormsToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem
        Me.IrregularVerbsToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem
        Me.IndicativeToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem
        Me.SubjunctiveToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem
        Me.OtherFormsToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem
        Me.FirstDeclensionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SecondDeclensionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ThirdDeclensionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FourthDeclensionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FifthDeclensionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.IrregularDeclensionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RussianToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AdjectivesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NounsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PossessivesModifiersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PronounsQuestionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.VerbsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SpanishToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ARVerbsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SimpleTensesToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem
        Me.CompoundTensesToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem
        Me.ERVerbsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.SimpleTensesToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem
        Me.CompoundTensesToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem
        Me.IRVerbsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.SimpleTensesToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem
        Me.CompoundTensesToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem
        Me.IrregularVerbsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.SimpleTensesToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem
        Me.CompoundTensesToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem
        Me.AdvancedToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AdvancedEditingInterfaceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AddANewTargetLanguageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CreateProblemWordListToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripSeparator
        Me.ResetAllStatisticsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripSeparator
        Me.ImportDataToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ExportDataToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ExportSelecedStacksToMemorizerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ExportVerbsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HowToUseVocabularyTrainerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripSeparator
        Me.AboutVocabularyTrainer20ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EnterARegisterationCodeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AboutVocabularyTrainer20ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.refreshTimer = New System.Windows.Forms.Timer(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.GroupBox1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.dgvStacks, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.menus1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'cmbLang
        '
        Me.cmbLang.FormattingEnabled = True
        resources.ApplyResources(Me.cmbLang, "cmbLang")
        Me.cmbLang.Name = "cmbLang"
        '
        'GroupBox1
        '
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.Controls.Add(Me.LinkLabel4)
        Me.GroupBox1.Controls.Add(Me.LinkLabel2)
        Me.GroupBox1.Controls.Add(Me.txtStackLimit)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Panel1)
        Me.GroupBox1.Controls.Add(Me.dgvStacks)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        '
        'LinkLabel4
        '
        resources.ApplyResources(Me.LinkLabel4, "LinkLabel4")
        Me.LinkLabel4.Name = "LinkLabel4"
        Me.LinkLabel4.TabStop = True
        '
        'LinkLabel2
        '
        resources.ApplyResources(Me.LinkLabel2, "LinkLabel2")
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.TabStop = True
        '
        'txtStackLimit
        '
        resources.ApplyResources(Me.txtStackLimit, "txtStackLimit")
        Me.txtStackLimit.Name = "txtStackLimit"
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        '
        'Panel1
        '
        resources.ApplyResources(Me.Panel1, "Panel1")
        Me.Panel1.Controls.Add(Me.Button2)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.Button3)
        Me.Panel1.Name = "Panel1"
        '
        'Button2
        '
        resources.ApplyResources(Me.Button2, "Button2")
        Me.Button2.Name = "Button2"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        resources.ApplyResources(Me.Button1, "Button1")
        Me.Button1.Name = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button3
        '
        resources.ApplyResources(Me.Button3, "Button3")
        Me.Button3.Name = "Button3"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'dgvStacks
        '
        Me.dgvStacks.AllowUserToAddRows = False
        Me.dgvStacks.AllowUserToDeleteRows = False
        Me.dgvStacks.AllowUserToOrderColumns = True
        resources.ApplyResources(Me.dgvStacks, "dgvStacks")
        Me.dgvStacks.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.dgvStacks.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvStacks.Name = "dgvStacks"
        '
        'LinkLabel1
        '
        resources.ApplyResources(Me.LinkLabel1, "LinkLabel1")
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.TabStop = True
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        '
        'LinkLabel3
        '
        resources.ApplyResources(Me.LinkLabel3, "LinkLabel3")
        Me.LinkLabel3.Name = "LinkLabel3"
        Me.LinkLabel3.TabStop = True
        '
        'menus1
        '
        Me.menus1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.ToolStripMenuItem3, Me.GrammarDrillsToolStripMenuItem, Me.AdvancedToolStripMenuItem, Me.HelpToolStripMenuItem})
        resources.ApplyResources(Me.menus1, "menus1")
        Me.menus1.Name = "menus1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SettingsAndPreferencesToolStripMenuItem, Me.CheckForUpdatesToolStripMenuItem, Me.ToolStripMenuItem1, Me.QuitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        resources.ApplyResources(Me.FileToolStripMenuItem, "FileToolStripMenuItem")
        '
        'SettingsAndPreferencesToolStripMenuItem
        '
        Me.SettingsAndPreferencesToolStripMenuItem.Name = "SettingsAndPreferencesToolStripMenuItem"
        resources.ApplyResources(Me.SettingsAndPreferencesToolStripMenuItem, "SettingsAndPreferencesToolStripMenuItem")
        '
        'CheckForUpdatesToolStripMenuItem
        '
        Me.CheckForUpdatesToolStripMenuItem.Name = "CheckForUpdatesToolStripMenuItem"
        resources.ApplyResources(Me.CheckForUpdatesToolStripMenuItem, "CheckForUpdatesToolStripMenuItem")
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        resources.ApplyResources(Me.ToolStripMenuItem1, "ToolStripMenuItem1")
        '
        'QuitToolStripMenuItem
        '
        Me.QuitToolStripMenuItem.Name = "QuitToolStripMenuItem"
        resources.ApplyResources(Me.QuitToolStripMenuItem, "QuitToolStripMenuItem")
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.StudySelectedStackToolStripMenuItem, Me.StudyRandomStackToolStripMenuItem, Me.ToolStripMenuItem8, Me.SelectRandomStackToolStripMenuItem, Me.ShowMiniTrainerToolStripMenuItem, Me.ShowTickerToolStripMenuItem, Me.PlayWordFallToolStripMenuItem, Me.PlayWordMatchToolStripMenuItem, Me.ToolStripMenuItem6, Me.ResetStackStatisticsToolStripMenuItem, Me.ToolStripMenuItem5, Me.AddNewStackToolStripMenuItem, Me.EditSelectedStackToolStripMenuItem, Me.DeleteSelectToolStripMenuItem})
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        resources.ApplyResources(Me.ToolStripMenuItem3, "ToolStripMenuItem3")
        '
        'StudySelectedStackToolStripMenuItem
        '
        Me.StudySelectedStackToolStripMenuItem.Name = "StudySelectedStackToolStripMenuItem"
        resources.ApplyResources(Me.StudySelectedStackToolStripMenuItem, "StudySelectedStackToolStripMenuItem")
        '
        'StudyRandomStackToolStripMenuItem
        '
        Me.StudyRandomStackToolStripMenuItem.Name = "StudyRandomStackToolStripMenuItem"
        resources.ApplyResources(Me.StudyRandomStackToolStripMenuItem, "StudyRandomStackToolStripMenuItem")
        '
        'ToolStripMenuItem8
        '
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        resources.ApplyResources(Me.ToolStripMenuItem8, "ToolStripMenuItem8")
        '
        'SelectRandomStackToolStripMenuItem
        '
        Me.SelectRandomStackToolStripMenuItem.Name = "SelectRandomStackToolStripMenuItem"
        resources.ApplyResources(Me.SelectRandomStackToolStripMenuItem, "SelectRandomStackToolStripMenuItem")
        '
        'ShowMiniTrainerToolStripMenuItem
        '
        Me.ShowMiniTrainerToolStripMenuItem.Name = "ShowMiniTrainerToolStripMenuItem"
        resources.ApplyResources(Me.ShowMiniTrainerToolStripMenuItem, "ShowMiniTrainerToolStripMenuItem")
        '
        'ShowTickerToolStripMenuItem
        '
        Me.ShowTickerToolStripMenuItem.Name = "ShowTickerToolStripMenuItem"
        resources.ApplyResources(Me.ShowTickerToolStripMenuItem, "ShowTickerToolStripMenuItem")
        '
        'PlayWordFallToolStripMenuItem
        '
        Me.PlayWordFallToolStripMenuItem.Name = "PlayWordFallToolStripMenuItem"
        resources.ApplyResources(Me.PlayWordFallToolStripMenuItem, "PlayWordFallToolStripMenuItem")
        '
        'PlayWordMatchToolStripMenuItem
        '
        Me.PlayWordMatchToolStripMenuItem.Name = "PlayWordMatchToolStripMenuItem"
        resources.ApplyResources(Me.PlayWordMatchToolStripMenuItem, "PlayWordMatchToolStripMenuItem")
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        resources.ApplyResources(Me.ToolStripMenuItem6, "ToolStripMenuItem6")
        '
        'ResetStackStatisticsToolStripMenuItem
        '
        Me.ResetStackStatisticsToolStripMenuItem.Name = "ResetStackStatisticsToolStripMenuItem"
        resources.ApplyResources(Me.ResetStackStatisticsToolStripMenuItem, "ResetStackStatisticsToolStripMenuItem")
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        resources.ApplyResources(Me.ToolStripMenuItem5, "ToolStripMenuItem5")
        '
        'AddNewStackToolStripMenuItem
        '
        Me.AddNewStackToolStripMenuItem.Name = "AddNewStackToolStripMenuItem"
        resources.ApplyResources(Me.AddNewStackToolStripMenuItem, "AddNewStackToolStripMenuItem")
        '
        'EditSelectedStackToolStripMenuItem
        '
        Me.EditSelectedStackToolStripMenuItem.Name = "EditSelectedStackToolStripMenuItem"
        resources.ApplyResources(Me.EditSelectedStackToolStripMenuItem, "EditSelectedStackToolStripMenuItem")
        '
        'DeleteSelectToolStripMenuItem
        '
        Me.DeleteSelectToolStripMenuItem.Name = "DeleteSelectToolStripMenuItem"
        resources.ApplyResources(Me.DeleteSelectToolStripMenuItem, "DeleteSelectToolStripMenuItem")
        '
        'GrammarDrillsToolStripMenuItem
        '
        Me.GrammarDrillsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FrenchToolStripMenuItem, Me.ItalianToolStripMenuItem, Me.LatinToolStripMenuItem, Me.RussianToolStripMenuItem, Me.SpanishToolStripMenuItem})
        Me.GrammarDrillsToolStripMenuItem.Name = "GrammarDrillsToolStripMenuItem"
        resources.ApplyResources(Me.GrammarDrillsToolStripMenuItem, "GrammarDrillsToolStripMenuItem")
        '
        'FrenchToolStripMenuItem
        '
        Me.FrenchToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ERVerbsToolStripMenuItem, Me.IRVerbsToolStripMenuItem, Me.REVerbsToolStripMenuItem, Me.IrregularVerbsToolStripMenuItem})
        Me.FrenchToolStripMenuItem.Name = "FrenchToolStripMenuItem"
        resources.ApplyResources(Me.FrenchToolStripMenuItem, "FrenchToolStripMenuItem")
        '
        'ERVerbsToolStripMenuItem
        '
        Me.ERVerbsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SimpleTensesToolStripMenuItem, Me.CompoundTensesToolStripMenuItem})
        Me.ERVerbsToolStripMenuItem.Name = "ERVerbsToolStripMenuItem"
        resources.ApplyResources(Me.ERVerbsToolStripMenuItem, "ERVerbsToolStripMenuItem")
        '
        'SimpleTensesToolStripMenuItem
        '
        Me.SimpleTensesToolStripMenuItem.Name = "SimpleTensesToolStripMenuItem"
        resources.ApplyResources(Me.SimpleTensesToolStripMenuItem, "SimpleTensesToolStripMenuItem")
        '
        'CompoundTensesToolStripMenuItem
        '
        Me.CompoundTensesToolStripMenuItem.Name = "CompoundTensesToolStripMenuItem"
        resources.ApplyResources(Me.CompoundTensesToolStripMenuItem, "CompoundTensesToolStripMenuItem")
        '
        'IRVerbsToolStripMenuItem
        '
        Me.IRVerbsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SimpleTensesToolStripMenuItem3, Me.CompoundTensesToolStripMenuItem3})
        Me.IRVerbsToolStripMenuItem.Name = "IRVerbsToolStripMenuItem"
        resources.ApplyResources(Me.IRVerbsToolStripMenuItem, "IRVerbsToolStripMenuItem")
        '
        'SimpleTensesToolStripMenuItem3
        '
        Me.SimpleTensesToolStripMenuItem3.Name = "SimpleTensesToolStripMenuItem3"
        resources.ApplyResources(Me.SimpleTensesToolStripMenuItem3, "SimpleTensesToolStripMenuItem3")
        '
        'CompoundTensesToolStripMenuItem3
        '
        Me.CompoundTensesToolStripMenuItem3.Name = "CompoundTensesToolStripMenuItem3"
        resources.ApplyResources(Me.CompoundTensesToolStripMenuItem3, "CompoundTensesToolStripMenuItem3")
        '
        'REVerbsToolStripMenuItem
        '
        Me.REVerbsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SimpleTensesToolStripMenuItem1, Me.CompoundTensesToolStripMenuItem1})
        Me.REVerbsToolStripMenuItem.Name = "REVerbsToolStripMenuItem"
        resources.ApplyResources(Me.REVerbsToolStripMenuItem, "REVerbsToolStripMenuItem")
        '
        'SimpleTensesToolStripMenuItem1
        '
        Me.SimpleTensesToolStripMenuItem1.Name = "SimpleTensesToolStripMenuItem1"
        resources.ApplyResources(Me.SimpleTensesToolStripMenuItem1, "SimpleTensesToolStripMenuItem1")
        '
        'CompoundTensesToolStripMenuItem1
        '
        Me.CompoundTensesToolStripMenuItem1.Name = "CompoundTensesToolStripMenuItem1"
        resources.ApplyResources(Me.CompoundTensesToolStripMenuItem1, "CompoundTensesToolStripMenuItem1")
        '
        'IrregularVerbsToolStripMenuItem
        '
        Me.IrregularVerbsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SimpleTensesToolStripMenuItem2, Me.CompoundTensesToolStripMenuItem2})
        Me.IrregularVerbsToolStripMenuItem.Name = "IrregularVerbsToolStripMenuItem"
        resources.ApplyResources(Me.IrregularVerbsToolStripMenuItem, "IrregularVerbsToolStripMenuItem")
        '
        'SimpleTensesToolStripMenuItem2
        '
        Me.SimpleTensesToolStripMenuItem2.Name = "SimpleTensesToolStripMenuItem2"
        resources.ApplyResources(Me.SimpleTensesToolStripMenuItem2, "SimpleTensesToolStripMenuItem2")
        '
        'CompoundTensesToolStripMenuItem2
        '
        Me.CompoundTensesToolStripMenuItem2.Name = "CompoundTensesToolStripMenuItem2"
        resources.ApplyResources(Me.CompoundTensesToolStripMenuItem2, "CompoundTensesToolStripMenuItem2")
        '
        'ItalianToolStripMenuItem
        '
        Me.ItalianToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ComingSoon41ToolStripMenuItem1, Me.EreVerbsToolStripMenuItem, Me.IreVerbsToolStripMenuItem, Me.IrregularVerbsToolStripMenuItem2})
        Me.ItalianToolStripMenuItem.Name = "ItalianToolStripMenuItem"
        resources.ApplyResources(Me.ItalianToolStripMenuItem, "ItalianToolStripMenuItem")
        '
        'ComingSoon41ToolStripMenuItem1
        '
        Me.ComingSoon41ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SimpleTensesToolStripMenuItem8, Me.CompoundTensesToolStripMenuItem8})
        Me.ComingSoon41ToolStripMenuItem1.Name = "ComingSoon41ToolStripMenuItem1"
        resources.ApplyResources(Me.ComingSoon41ToolStripMenuItem1, "ComingSoon41ToolStripMenuItem1")
        '
        'SimpleTensesToolStripMenuItem8
        '
        Me.SimpleTensesToolStripMenuItem8.Name = "SimpleTensesToolStripMenuItem8"
        resources.ApplyResources(Me.SimpleTensesToolStripMenuItem8, "SimpleTensesToolStripMenuItem8")
        '
        'CompoundTensesToolStripMenuItem8
        '
        Me.CompoundTensesToolStripMenuItem8.Name = "CompoundTensesToolStripMenuItem8"
        resources.ApplyResources(Me.CompoundTensesToolStripMenuItem8, "CompoundTensesToolStripMenuItem8")
        '
        'EreVerbsToolStripMenuItem
        '
        Me.EreVerbsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SimpleTensesToolStripMenuItem9, Me.CompoundTensesToolStripMenuItem9})
        Me.EreVerbsToolStripMenuItem.Name = "EreVerbsToolStripMenuItem"
        resources.ApplyResources(Me.EreVerbsToolStripMenuItem, "EreVerbsToolStripMenuItem")
        '
        'SimpleTensesToolStripMenuItem9
        '
        Me.SimpleTensesToolStripMenuItem9.Name = "SimpleTensesToolStripMenuItem9"
        resources.ApplyResources(Me.SimpleTensesToolStripMenuItem9, "SimpleTensesToolStripMenuItem9")
        '
        'CompoundTensesToolStripMenuItem9
        '
        Me.CompoundTensesToolStripMenuItem9.Name = "CompoundTensesToolStripMenuItem9"
        resources.ApplyResources(Me.CompoundTensesToolStripMenuItem9, "CompoundTensesToolStripMenuItem9")
        '
        'IreVerbsToolStripMenuItem
        '
        Me.IreVerbsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SimpleTensesToolStripMenuItem10, Me.CompoundTensesToolStripMenuItem10})
        Me.IreVerbsToolStripMenuItem.Name = "IreVerbsToolStripMenuItem"
        resources.ApplyResources(Me.IreVerbsToolStripMenuItem, "IreVerbsToolStripMenuItem")
        '
        'SimpleTensesToolStripMenuItem10
        '
        Me.SimpleTensesToolStripMenuItem10.Name = "SimpleTensesToolStripMenuItem10"
        resources.ApplyResources(Me.SimpleTensesToolStripMenuItem10, "SimpleTensesToolStripMenuItem10")
        '
        'CompoundTensesToolStripMenuItem10
        '
        Me.CompoundTensesToolStripMenuItem10.Name = "CompoundTensesToolStripMenuItem10"
        resources.ApplyResources(Me.CompoundTensesToolStripMenuItem10, "CompoundTensesToolStripMenuItem10")
        '
        'IrregularVerbsToolStripMenuItem2
        '
        Me.IrregularVerbsToolStripMenuItem2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SimpleTensesToolStripMenuItem11, Me.CompoundTensesToolStripMenuItem11})
        Me.IrregularVerbsToolStripMenuItem2.Name = "IrregularVerbsToolStripMenuItem2"
        resources.ApplyResources(Me.IrregularVerbsToolStripMenuItem2, "IrregularVerbsToolStripMenuItem2")
        '
        'SimpleTensesToolStripMenuItem11
        '
        Me.SimpleTensesToolStripMenuItem11.Name = "SimpleTensesToolStripMenuItem11"
        resources.ApplyResources(Me.SimpleTensesToolStripMenuItem11, "SimpleTensesToolStripMenuItem11")
        '
        'CompoundTensesToolStripMenuItem11
        '
        Me.CompoundTensesToolStripMenuItem11.Name = "CompoundTensesToolStripMenuItem11"
        resources.ApplyResources(Me.CompoundTensesToolStripMenuItem11, "CompoundTensesToolStripMenuItem11")
        '
        'LatinToolStripMenuItem
        '
        Me.LatinToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ComingSoon41ToolStripMenuItem, Me.SecondConjugationVerbsToolStripMenuItem, Me.ThirdConjugationVerbsToolStripMenuItem, Me.FourthConjugationVerbsToolStripMenuItem, Me.IrregularVerbsToolStripMenuItem3, Me.FirstDeclensionToolStripMenuItem, Me.SecondDeclensionToolStripMenuItem, Me.ThirdDeclensionToolStripMenuItem, Me.FourthDeclensionToolStripMenuItem, Me.FifthDeclensionToolStripMenuItem, Me.IrregularDeclensionsToolStripMenuItem})
        Me.LatinToolStripMenuItem.Name = "LatinToolStripMenuItem"
        resources.ApplyResources(Me.LatinToolStripMenuItem, "LatinToolStripMenuItem")
        '
        'ComingSoon41ToolStripMenuItem
        '
        Me.ComingSoon41ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.IndicativeToolStripMenuItem, Me.SubjunctiveToolStripMenuItem, Me.OtherFormsToolStripMenuItem})
        Me.ComingSoon41ToolStripMenuItem.Name = "ComingSoon41ToolStripMenuItem"
        resources.ApplyResources(Me.ComingSoon41ToolStripMenuItem, "ComingSoon41ToolStripMenuItem")
        '
        'IndicativeToolStripMenuItem
        '
        Me.IndicativeToolStripMenuItem.Name = "IndicativeToolStripMenuItem"
        resources.ApplyResources(Me.IndicativeToolStripMenuItem, "IndicativeToolStripMenuItem")
        '
        'SubjunctiveToolStripMenuItem
        '
        Me.SubjunctiveToolStripMenuItem.Name = "SubjunctiveToolStripMenuItem"
        resources.ApplyResources(Me.SubjunctiveToolStripMenuItem, "SubjunctiveToolStripMenuItem")
        '
        'OtherFormsToolStripMenuItem
        '
        Me.OtherFormsToolStripMenuItem.Name = "OtherFormsToolStripMenuItem"
        resources.ApplyResources(Me.OtherFormsToolStripMenuItem, "OtherFormsToolStripMenuItem")
        '
        'SecondConjugationVerbsToolStripMenuItem
        '
        Me.SecondConjugationVerbsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.IndicativeToolStripMenuItem1, Me.SubjunctiveToolStripMenuItem1, Me.OtherFormsToolStripMenuItem1})
        Me.SecondConjugationVerbsToolStripMenuItem.Name = "SecondConjugationVerbsToolStripMenuItem"
        resources.ApplyResources(Me.SecondConjugationVerbsToolStripMenuItem, "SecondConjugationVerbsToolStripMenuItem")
        '
        'IndicativeToolStripMenuItem1
        '
        Me.IndicativeToolStripMenuItem1.Name = "IndicativeToolStripMenuItem1"
        resources.ApplyResources(Me.IndicativeToolStripMenuItem1, "IndicativeToolStripMenuItem1")
        '
        'SubjunctiveToolStripMenuItem1
        '
        Me.SubjunctiveToolStripMenuItem1.Name = "SubjunctiveToolStripMenuItem1"
        resources.ApplyResources(Me.SubjunctiveToolStripMenuItem1, "SubjunctiveToolStripMenuItem1")
        '
        'OtherFormsToolStripMenuItem1
        '
        Me.OtherFormsToolStripMenuItem1.Name = "OtherFormsToolStripMenuItem1"
        resources.ApplyResources(Me.OtherFormsToolStripMenuItem1, "OtherFormsToolStripMenuItem1")
        '
        'ThirdConjugationVerbsToolStripMenuItem
        '
        Me.ThirdConjugationVerbsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.IndicativeToolStripMenuItem2, Me.SubjunctiveToolStripMenuItem2, Me.OtherFormsToolStripMenuItem2})
        Me.ThirdConjugationVerbsToolStripMenuItem.Name = "ThirdConjugationVerbsToolStripMenuItem"
        resources.ApplyResources(Me.ThirdConjugationVerbsToolStripMenuItem, "ThirdConjugationVerbsToolStripMenuItem")
        '
        'IndicativeToolStripMenuItem2
        '
        Me.IndicativeToolStripMenuItem2.Name = "IndicativeToolStripMenuItem2"
        resources.ApplyResources(Me.IndicativeToolStripMenuItem2, "IndicativeToolStripMenuItem2")
        '
        'SubjunctiveToolStripMenuItem2
        '
        Me.SubjunctiveToolStripMenuItem2.Name = "SubjunctiveToolStripMenuItem2"
        resources.ApplyResources(Me.SubjunctiveToolStripMenuItem2, "SubjunctiveToolStripMenuItem2")
        '
        'OtherFormsToolStripMenuItem2
        '
        Me.OtherFormsToolStripMenuItem2.Name = "OtherFormsToolStripMenuItem2"
        resources.ApplyResources(Me.OtherFormsToolStripMenuItem2, "OtherFormsToolStripMenuItem2")
        '
        'FourthConjugationVerbsToolStripMenuItem
        '
        Me.FourthConjugationVerbsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.IndicativeToolStripMenuItem3, Me.SubjunctiveToolStripMenuItem3, Me.OtherFormsToolStripMenuItem3})
        Me.FourthConjugationVerbsToolStripMenuItem.Name = "FourthConjugationVerbsToolStripMenuItem"
        resources.ApplyResources(Me.FourthConjugationVerbsToolStripMenuItem, "FourthConjugationVerbsToolStripMenuItem")
        '
        'IndicativeToolStripMenuItem3
        '
        Me.IndicativeToolStripMenuItem3.Name = "IndicativeToolStripMenuItem3"
        resources.ApplyResources(Me.IndicativeToolStripMenuItem3, "IndicativeToolStripMenuItem3")
        '
        'SubjunctiveToolStripMenuItem3
        '
        Me.SubjunctiveToolStripMenuItem3.Name = "SubjunctiveToolStripMenuItem3"
        resources.ApplyResources(Me.SubjunctiveToolStripMenuItem3, "SubjunctiveToolStripMenuItem3")
        '
        'OtherFormsToolStripMenuItem3
        '
        Me.OtherFormsToolStripMenuItem3.Name = "OtherFormsToolStripMenuItem3"
        resources.ApplyResources(Me.OtherFormsToolStripMenuItem3, "OtherFormsToolStripMenuItem3")
        '
        'IrregularVerbsToolStripMenuItem3
        '
        Me.IrregularVerbsToolStripMenuItem3.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.IndicativeToolStripMenuItem4, Me.SubjunctiveToolStripMenuItem4, Me.OtherFormsToolStripMenuItem4})
        Me.IrregularVerbsToolStripMenuItem3.Name = "IrregularVerbsToolStripMenuItem3"
        resources.ApplyResources(Me.IrregularVerbsToolStripMenuItem3, "IrregularVerbsToolStripMenuItem3")
        '
        'IndicativeToolStripMenuItem4
        '
        Me.IndicativeToolStripMenuItem4.Name = "IndicativeToolStripMenuItem4"
        resources.ApplyResources(Me.IndicativeToolStripMenuItem4, "IndicativeToolStripMenuItem4")
        '
        'SubjunctiveToolStripMenuItem4
        '
        Me.SubjunctiveToolStripMenuItem4.Name = "SubjunctiveToolStripMenuItem4"
        resources.ApplyResources(Me.SubjunctiveToolStripMenuItem4, "SubjunctiveToolStripMenuItem4")
        '
        'OtherFormsToolStripMenuItem4
        '
        Me.OtherFormsToolStripMenuItem4.Name = "OtherFormsToolStripMenuItem4"
        resources.ApplyResources(Me.OtherFormsToolStripMenuItem4, "OtherFormsToolStripMenuItem4")
        '
        'FirstDeclensionToolStripMenuItem
        '
        Me.FirstDeclensionToolStripMenuItem.Name = "FirstDeclensionToolStripMenuItem"
        resources.ApplyResources(Me.FirstDeclensionToolStripMenuItem, "FirstDeclensionToolStripMenuItem")
        '
        'SecondDeclensionToolStripMenuItem
        '
        Me.SecondDeclensionToolStripMenuItem.Name = "SecondDeclensionToolStripMenuItem"
        resources.ApplyResources(Me.SecondDeclensionToolStripMenuItem, "SecondDeclensionToolStripMenuItem")
        '
        'ThirdDeclensionToolStripMenuItem
        '
        Me.ThirdDeclensionToolStripMenuItem.Name = "ThirdDeclensionToolStripMenuItem"
        resources.ApplyResources(Me.ThirdDeclensionToolStripMenuItem, "ThirdDeclensionToolStripMenuItem")
        '
        'FourthDeclensionToolStripMenuItem
        '
        Me.FourthDeclensionToolStripMenuItem.Name = "FourthDeclensionToolStripMenuItem"
        resources.ApplyResources(Me.FourthDeclensionToolStripMenuItem, "FourthDeclensionToolStripMenuItem")
        '
        'FifthDeclensionToolStripMenuItem
        '
        Me.FifthDeclensionToolStripMenuItem.Name = "FifthDeclensionToolStripMenuItem"
        resources.ApplyResources(Me.FifthDeclensionToolStripMenuItem, "FifthDeclensionToolStripMenuItem")
        '
        'IrregularDeclensionsToolStripMenuItem
        '
        Me.IrregularDeclensionsToolStripMenuItem.Name = "IrregularDeclensionsToolStripMenuItem"
        resources.ApplyResources(Me.IrregularDeclensionsToolStripMenuItem, "IrregularDeclensionsToolStripMenuItem")
        '
        'RussianToolStripMenuItem
        '
        Me.RussianToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AdjectivesToolStripMenuItem, Me.NounsToolStripMenuItem, Me.PossessivesModifiersToolStripMenuItem, Me.PronounsQuestionsToolStripMenuItem, Me.VerbsToolStripMenuItem})
        Me.RussianToolStripMenuItem.Name = "RussianToolStripMenuItem"
        resources.ApplyResources(Me.RussianToolStripMenuItem, "RussianToolStripMenuItem")
        '
        'AdjectivesToolStripMenuItem
        '
        Me.AdjectivesToolStripMenuItem.Name = "AdjectivesToolStripMenuItem"
        resources.ApplyResources(Me.AdjectivesToolStripMenuItem, "AdjectivesToolStripMenuItem")
        '
        'NounsToolStripMenuItem
        '
        Me.NounsToolStripMenuItem.Name = "NounsToolStripMenuItem"
        resources.ApplyResources(Me.NounsToolStripMenuItem, "NounsToolStripMenuItem")
        '
        'PossessivesModifiersToolStripMenuItem
        '
        Me.PossessivesModifiersToolStripMenuItem.Name = "PossessivesModifiersToolStripMenuItem"
        resources.ApplyResources(Me.PossessivesModifiersToolStripMenuItem, "PossessivesModifiersToolStripMenuItem")
        '
        'PronounsQuestionsToolStripMenuItem
        '
        Me.PronounsQuestionsToolStripMenuItem.Name = "PronounsQuestionsToolStripMenuItem"
        resources.ApplyResources(Me.PronounsQuestionsToolStripMenuItem, "PronounsQuestionsToolStripMenuItem")
        '
        'VerbsToolStripMenuItem
        '
        Me.VerbsToolStripMenuItem.Name = "VerbsToolStripMenuItem"
        resources.ApplyResources(Me.VerbsToolStripMenuItem, "VerbsToolStripMenuItem")
        '
        'SpanishToolStripMenuItem
        '
        Me.SpanishToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ARVerbsToolStripMenuItem, Me.ERVerbsToolStripMenuItem1, Me.IRVerbsToolStripMenuItem1, Me.IrregularVerbsToolStripMenuItem1})
        Me.SpanishToolStripMenuItem.Name = "SpanishToolStripMenuItem"
        resources.ApplyResources(Me.SpanishToolStripMenuItem, "SpanishToolStripMenuItem")
        '
        'ARVerbsToolStripMenuItem
        '
        Me.ARVerbsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SimpleTensesToolStripMenuItem4, Me.CompoundTensesToolStripMenuItem4})
        Me.ARVerbsToolStripMenuItem.Name = "ARVerbsToolStripMenuItem"
        resources.ApplyResources(Me.ARVerbsToolStripMenuItem, "ARVerbsToolStripMenuItem")
        '
        'SimpleTensesToolStripMenuItem4
        '
        Me.SimpleTensesToolStripMenuItem4.Name = "SimpleTensesToolStripMenuItem4"
        resources.ApplyResources(Me.SimpleTensesToolStripMenuItem4, "SimpleTensesToolStripMenuItem4")
        '
        'CompoundTensesToolStripMenuItem4
        '
        Me.CompoundTensesToolStripMenuItem4.Name = "CompoundTensesToolStripMenuItem4"
        resources.ApplyResources(Me.CompoundTensesToolStripMenuItem4, "CompoundTensesToolStripMenuItem4")
        '
        'ERVerbsToolStripMenuItem1
        '
        Me.ERVerbsToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SimpleTensesToolStripMenuItem5, Me.CompoundTensesToolStripMenuItem5})
        Me.ERVerbsToolStripMenuItem1.Name = "ERVerbsToolStripMenuItem1"
        resources.ApplyResources(Me.ERVerbsToolStripMenuItem1, "ERVerbsToolStripMenuItem1")
        '
        'SimpleTensesToolStripMenuItem5
        '
        Me.SimpleTensesToolStripMenuItem5.Name = "SimpleTensesToolStripMenuItem5"
        resources.ApplyResources(Me.SimpleTensesToolStripMenuItem5, "SimpleTensesToolStripMenuItem5")
        '
        'CompoundTensesToolStripMenuItem5
        '
        Me.CompoundTensesToolStripMenuItem5.Name = "CompoundTensesToolStripMenuItem5"
        resources.ApplyResources(Me.CompoundTensesToolStripMenuItem5, "CompoundTensesToolStripMenuItem5")
        '
        'IRVerbsToolStripMenuItem1
        '
        Me.IRVerbsToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SimpleTensesToolStripMenuItem6, Me.CompoundTensesToolStripMenuItem6})
        Me.IRVerbsToolStripMenuItem1.Name = "IRVerbsToolStripMenuItem1"
        resources.ApplyResources(Me.IRVerbsToolStripMenuItem1, "IRVerbsToolStripMenuItem1")
        '
        'SimpleTensesToolStripMenuItem6
        '
        Me.SimpleTensesToolStripMenuItem6.Name = "SimpleTensesToolStripMenuItem6"
        resources.ApplyResources(Me.SimpleTensesToolStripMenuItem6, "SimpleTensesToolStripMenuItem6")
        '
        'CompoundTensesToolStripMenuItem6
        '
        Me.CompoundTensesToolStripMenuItem6.Name = "CompoundTensesToolStripMenuItem6"
        resources.ApplyResources(Me.CompoundTensesToolStripMenuItem6, "CompoundTensesToolStripMenuItem6")
        '
        'IrregularVerbsToolStripMenuItem1
        '
        Me.IrregularVerbsToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SimpleTensesToolStripMenuItem7, Me.CompoundTensesToolStripMenuItem7})
        Me.IrregularVerbsToolStripMenuItem1.Name = "IrregularVerbsToolStripMenuItem1"
        resources.ApplyResources(Me.IrregularVerbsToolStripMenuItem1, "IrregularVerbsToolStripMenuItem1")
        '
        'SimpleTensesToolStripMenuItem7
        '
        Me.SimpleTensesToolStripMenuItem7.Name = "SimpleTensesToolStripMenuItem7"
        resources.ApplyResources(Me.SimpleTensesToolStripMenuItem7, "SimpleTensesToolStripMenuItem7")
        '
        'CompoundTensesToolStripMenuItem7
        '
        Me.CompoundTensesToolStripMenuItem7.Name = "CompoundTensesToolStripMenuItem7"
        resources.ApplyResources(Me.CompoundTensesToolStripMenuItem7, "CompoundTensesToolStripMenuItem7")
        '
        'AdvancedToolStripMenuItem
        '
        Me.AdvancedToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AdvancedEditingInterfaceToolStripMenuItem, Me.AddANewTargetLanguageToolStripMenuItem, Me.CreateProblemWordListToolStripMenuItem, Me.ToolStripMenuItem7, Me.ResetAllStatisticsToolStripMenuItem, Me.ToolStripMenuItem4, Me.ImportDataToolStripMenuItem, Me.ExportDataToolStripMenuItem, Me.ExportSelecedStacksToMemorizerToolStripMenuItem, Me.ExportVerbsToolStripMenuItem})
        Me.AdvancedToolStripMenuItem.Name = "AdvancedToolStripMenuItem"
        resources.ApplyResources(Me.AdvancedToolStripMenuItem, "AdvancedToolStripMenuItem")
        '
        'AdvancedEditingInterfaceToolStripMenuItem
        '
        Me.AdvancedEditingInterfaceToolStripMenuItem.Name = "AdvancedEditingInterfaceToolStripMenuItem"
        resources.ApplyResources(Me.AdvancedEditingInterfaceToolStripMenuItem, "AdvancedEditingInterfaceToolStripMenuItem")
        '
        'AddANewTargetLanguageToolStripMenuItem
        '
        Me.AddANewTargetLanguageToolStripMenuItem.Name = "AddANewTargetLanguageToolStripMenuItem"
        resources.ApplyResources(Me.AddANewTargetLanguageToolStripMenuItem, "AddANewTargetLanguageToolStripMenuItem")
        '
        'CreateProblemWordListToolStripMenuItem
        '
        Me.CreateProblemWordListToolStripMenuItem.Name = "CreateProblemWordListToolStripMenuItem"
        resources.ApplyResources(Me.CreateProblemWordListToolStripMenuItem, "CreateProblemWordListToolStripMenuItem")
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        resources.ApplyResources(Me.ToolStripMenuItem7, "ToolStripMenuItem7")
        '
        'ResetAllStatisticsToolStripMenuItem
        '
        Me.ResetAllStatisticsToolStripMenuItem.Name = "ResetAllStatisticsToolStripMenuItem"
        resources.ApplyResources(Me.ResetAllStatisticsToolStripMenuItem, "ResetAllStatisticsToolStripMenuItem")
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        resources.ApplyResources(Me.ToolStripMenuItem4, "ToolStripMenuItem4")
        '
        'ImportDataToolStripMenuItem
        '
        Me.ImportDataToolStripMenuItem.Name = "ImportDataToolStripMenuItem"
        resources.ApplyResources(Me.ImportDataToolStripMenuItem, "ImportDataToolStripMenuItem")
        '
        'ExportDataToolStripMenuItem
        '
        Me.ExportDataToolStripMenuItem.Name = "ExportDataToolStripMenuItem"
        resources.ApplyResources(Me.ExportDataToolStripMenuItem, "ExportDataToolStripMenuItem")
        '
        'ExportSelecedStacksToMemorizerToolStripMenuItem
        '
        Me.ExportSelecedStacksToMemorizerToolStripMenuItem.Name = "ExportSelecedStacksToMemorizerToolStripMenuItem"
        resources.ApplyResources(Me.ExportSelecedStacksToMemorizerToolStripMenuItem, "ExportSelecedStacksToMemorizerToolStripMenuItem")
        '
        'ExportVerbsToolStripMenuItem
        '
        Me.ExportVerbsToolStripMenuItem.Name = "ExportVerbsToolStripMenuItem"
        resources.ApplyResources(Me.ExportVerbsToolStripMenuItem, "ExportVerbsToolStripMenuItem")
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HowToUseVocabularyTrainerToolStripMenuItem, Me.HelpToolStripMenuItem1, Me.ToolStripMenuItem2, Me.AboutVocabularyTrainer20ToolStripMenuItem, Me.EnterARegisterationCodeToolStripMenuItem, Me.AboutVocabularyTrainer20ToolStripMenuItem1})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        resources.ApplyResources(Me.HelpToolStripMenuItem, "HelpToolStripMenuItem")
        '
        'HowToUseVocabularyTrainerToolStripMenuItem
        '
        Me.HowToUseVocabularyTrainerToolStripMenuItem.Name = "HowToUseVocabularyTrainerToolStripMenuItem"
        resources.ApplyResources(Me.HowToUseVocabularyTrainerToolStripMenuItem, "HowToUseVocabularyTrainerToolStripMenuItem")
        '
        'HelpToolStripMenuItem1
        '
        Me.HelpToolStripMenuItem1.Name = "HelpToolStripMenuItem1"
        resources.ApplyResources(Me.HelpToolStripMenuItem1, "HelpToolStripMenuItem1")
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        resources.ApplyResources(Me.ToolStripMenuItem2, "ToolStripMenuItem2")
        '
        'AboutVocabularyTrainer20ToolStripMenuItem
        '
        Me.AboutVocabularyTrainer20ToolStripMenuItem.Name = "AboutVocabularyTrainer20ToolStripMenuItem"
        resources.ApplyResources(Me.AboutVocabularyTrainer20ToolStripMenuItem, "AboutVocabularyTrainer20ToolStripMenuItem")
        '
        'EnterARegisterationCodeToolStripMenuItem
        '
        Me.EnterARegisterationCodeToolStripMenuItem.Name = "EnterARegisterationCodeToolStripMenuItem"
        resources.ApplyResources(Me.EnterARegisterationCodeToolStripMenuItem, "EnterARegisterationCodeToolStripMenuItem")
        '
        'AboutVocabularyTrainer20ToolStripMenuItem1
        '
        Me.AboutVocabularyTrainer20ToolStripMenuItem1.Name = "AboutVocabularyTrainer20ToolStripMenuItem1"
        resources.ApplyResources(Me.AboutVocabularyTrainer20ToolStripMenuItem1, "AboutVocabularyTrainer20ToolStripMenuItem1")
        '
        'refreshTimer
        '
        Me.refreshTimer.Interval = 400
        '
        'frmVocabTrainer
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.LinkLabel3)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.cmbLang)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.menus1)
        Me.MainMenuStrip = Me.menus1
        Me.Name = "frmVocabTrainer"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.dgvStacks, System.ComponentModel.ISupportInitialize).EndInit()
        Me.menus1.ResumeLayout(False)
        Me.menus1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
