Partial Class frmSpanishRegularVerbsCompound
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSpanishRegularVerbsCompound))
		Me.PastPerfectSubjunctiveTU = New System.Windows.Forms.TextBox
		Me.PastPerfectSubjunctiveUD = New System.Windows.Forms.TextBox
		Me.PastPerfectSubjunctiveNOSOTROS = New System.Windows.Forms.TextBox
		Me.txtFields = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
		Me.PresentPerfectIndicativeTU = New System.Windows.Forms.TextBox
		Me.PresentPerfectIndicativeUD = New System.Windows.Forms.TextBox
		Me.PresentPerfectIndicativeNOSOTROS = New System.Windows.Forms.TextBox
		Me.PresentPerfectIndicativeVOSOTROS = New System.Windows.Forms.TextBox
		Me.PresentPerfectIndicativeUDS = New System.Windows.Forms.TextBox
		Me.PastPerfectSubjunctiveVOSOTROS = New System.Windows.Forms.TextBox
		Me.PastPerfectSubjunctiveUDS = New System.Windows.Forms.TextBox
		Me.lblLabels = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
		Me._lblLabels_73 = New System.Windows.Forms.Label
		Me._lblLabels_66 = New System.Windows.Forms.Label
		Me._lblLabels_59 = New System.Windows.Forms.Label
		Me._lblLabels_55 = New System.Windows.Forms.Label
		Me._lblLabels_80 = New System.Windows.Forms.Label
		Me._lblLabels_28 = New System.Windows.Forms.Label
		Me._lblLabels_27 = New System.Windows.Forms.Label
		Me._lblLabels_26 = New System.Windows.Forms.Label
		Me._lblLabels_25 = New System.Windows.Forms.Label
		Me._lblLabels_24 = New System.Windows.Forms.Label
		Me._lblLabels_23 = New System.Windows.Forms.Label
		Me._lblLabels_21 = New System.Windows.Forms.Label
		Me._lblLabels_20 = New System.Windows.Forms.Label
		Me._lblLabels_19 = New System.Windows.Forms.Label
		Me._lblLabels_18 = New System.Windows.Forms.Label
		Me._lblLabels_17 = New System.Windows.Forms.Label
		Me._lblLabels_16 = New System.Windows.Forms.Label
		Me._lblLabels_14 = New System.Windows.Forms.Label
		Me._lblLabels_13 = New System.Windows.Forms.Label
		Me._lblLabels_12 = New System.Windows.Forms.Label
		Me._lblLabels_11 = New System.Windows.Forms.Label
		Me._lblLabels_10 = New System.Windows.Forms.Label
		Me._lblLabels_9 = New System.Windows.Forms.Label
		Me._lblLabels_50 = New System.Windows.Forms.Label
		Me._lblLabels_49 = New System.Windows.Forms.Label
		Me._lblLabels_41 = New System.Windows.Forms.Label
		Me._lblLabels_40 = New System.Windows.Forms.Label
		Me._lblLabels_39 = New System.Windows.Forms.Label
		Me._lblLabels_36 = New System.Windows.Forms.Label
		Me._lblLabels_34 = New System.Windows.Forms.Label
		Me._lblLabels_33 = New System.Windows.Forms.Label
		Me._lblLabels_32 = New System.Windows.Forms.Label
		Me._lblLabels_31 = New System.Windows.Forms.Label
		Me._lblLabels_30 = New System.Windows.Forms.Label
		Me._lblLabels_29 = New System.Windows.Forms.Label
		Me._lblLabels_7 = New System.Windows.Forms.Label
		Me._lblLabels_6 = New System.Windows.Forms.Label
		Me._lblLabels_5 = New System.Windows.Forms.Label
		Me._lblLabels_4 = New System.Windows.Forms.Label
		Me._lblLabels_3 = New System.Windows.Forms.Label
		Me._lblLabels_2 = New System.Windows.Forms.Label
		Me._lblLabels_42 = New System.Windows.Forms.Label
		Me._lblLabels_43 = New System.Windows.Forms.Label
		Me._lblLabels_44 = New System.Windows.Forms.Label
		Me._lblLabels_45 = New System.Windows.Forms.Label
		Me._lblLabels_46 = New System.Windows.Forms.Label
		Me._lblLabels_47 = New System.Windows.Forms.Label
		Me._lblLabels_94 = New System.Windows.Forms.Label
		Me._lblLabels_87 = New System.Windows.Forms.Label
		Me.PastPerfectSubjunctiveYO = New System.Windows.Forms.TextBox
		Me.PastSubjunctiveTU = New System.Windows.Forms.TextBox
		Me.PastSubjunctiveUD = New System.Windows.Forms.TextBox
		Me.PastSubjunctiveNOSOTROS = New System.Windows.Forms.TextBox
		Me.PastSubjunctiveVOSOTROS = New System.Windows.Forms.TextBox
		Me.PastSubjunctiveUDS = New System.Windows.Forms.TextBox
		Me.PastSubjunctiveYO = New System.Windows.Forms.TextBox
		Me.ConditionalPerfectTU = New System.Windows.Forms.TextBox
		Me.ConditionalPerfectUD = New System.Windows.Forms.TextBox
		Me.ConditionalPerfectNOSOTROS = New System.Windows.Forms.TextBox
		Me.ConditionalPerfectVOSOTROS = New System.Windows.Forms.TextBox
		Me.ConditionalPerfectUDS = New System.Windows.Forms.TextBox
		Me.ConditionalPerfectYO = New System.Windows.Forms.TextBox
		Me.FuturePerfectTU = New System.Windows.Forms.TextBox
		Me.FuturePerfectUD = New System.Windows.Forms.TextBox
		Me.FuturePerfectNOSOTROS = New System.Windows.Forms.TextBox
		Me.FuturePerfectVOSOTROS = New System.Windows.Forms.TextBox
		Me.FuturePerfectUDS = New System.Windows.Forms.TextBox
		Me.FuturePerfectYO = New System.Windows.Forms.TextBox
		Me.PreteritPerfectTU = New System.Windows.Forms.TextBox
		Me.PreteritPerfectUD = New System.Windows.Forms.TextBox
		Me.PreteritPerfectNOSOTROS = New System.Windows.Forms.TextBox
		Me.PreteritPerfectVOSOTROS = New System.Windows.Forms.TextBox
		Me.PreteritPerfectUDS = New System.Windows.Forms.TextBox
		Me.PreteritPerfectYO = New System.Windows.Forms.TextBox
		Me.PastPerfectTU = New System.Windows.Forms.TextBox
		Me.PastPerfectUD = New System.Windows.Forms.TextBox
		Me.PastPerfectNOSOTROS = New System.Windows.Forms.TextBox
		Me.PastPerfectVOSOTROS = New System.Windows.Forms.TextBox
		Me.PastPerfectUDS = New System.Windows.Forms.TextBox
		Me.PastPerfectYO = New System.Windows.Forms.TextBox
		Me.btnCancel = New System.Windows.Forms.Button
		Me.btnSave = New System.Windows.Forms.Button
		Me.btnEdit = New System.Windows.Forms.Button
		Me.btnAddNew = New System.Windows.Forms.Button
		Me.Label1 = New System.Windows.Forms.Label
		Me.btnClose = New System.Windows.Forms.Button
		Me.btnShowAnswers = New System.Windows.Forms.Button
		Me.lstVerbs = New System.Windows.Forms.ListBox
		Me.PresentPerfectIndicativeYO = New System.Windows.Forms.TextBox
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
		Me.Line1 = New System.Windows.Forms.Label
		Me.Label11 = New System.Windows.Forms.Label
		Me.txtEng = New System.Windows.Forms.TextBox
		Me.Label12 = New System.Windows.Forms.Label
		Me.txtInf = New System.Windows.Forms.TextBox
		CType(Me.txtFields, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lblLabels, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'PastPerfectSubjunctiveTU
		'
		Me.PastPerfectSubjunctiveTU.AcceptsReturn = True
		Me.PastPerfectSubjunctiveTU.AccessibleDescription = Nothing
		Me.PastPerfectSubjunctiveTU.AccessibleName = Nothing
		resources.ApplyResources(Me.PastPerfectSubjunctiveTU, "PastPerfectSubjunctiveTU")
		Me.PastPerfectSubjunctiveTU.BackColor = System.Drawing.SystemColors.Window
		Me.PastPerfectSubjunctiveTU.BackgroundImage = Nothing
		Me.PastPerfectSubjunctiveTU.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.PastPerfectSubjunctiveTU.ForeColor = System.Drawing.SystemColors.WindowText
		Me.PastPerfectSubjunctiveTU.Name = "PastPerfectSubjunctiveTU"
		Me.ToolTip1.SetToolTip(Me.PastPerfectSubjunctiveTU, resources.GetString("PastPerfectSubjunctiveTU.ToolTip"))
		'
		'PastPerfectSubjunctiveUD
		'
		Me.PastPerfectSubjunctiveUD.AcceptsReturn = True
		Me.PastPerfectSubjunctiveUD.AccessibleDescription = Nothing
		Me.PastPerfectSubjunctiveUD.AccessibleName = Nothing
		resources.ApplyResources(Me.PastPerfectSubjunctiveUD, "PastPerfectSubjunctiveUD")
		Me.PastPerfectSubjunctiveUD.BackColor = System.Drawing.SystemColors.Window
		Me.PastPerfectSubjunctiveUD.BackgroundImage = Nothing
		Me.PastPerfectSubjunctiveUD.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.PastPerfectSubjunctiveUD.ForeColor = System.Drawing.SystemColors.WindowText
		Me.PastPerfectSubjunctiveUD.Name = "PastPerfectSubjunctiveUD"
		Me.ToolTip1.SetToolTip(Me.PastPerfectSubjunctiveUD, resources.GetString("PastPerfectSubjunctiveUD.ToolTip"))
		'
		'PastPerfectSubjunctiveNOSOTROS
		'
		Me.PastPerfectSubjunctiveNOSOTROS.AcceptsReturn = True
		Me.PastPerfectSubjunctiveNOSOTROS.AccessibleDescription = Nothing
		Me.PastPerfectSubjunctiveNOSOTROS.AccessibleName = Nothing
		resources.ApplyResources(Me.PastPerfectSubjunctiveNOSOTROS, "PastPerfectSubjunctiveNOSOTROS")
		Me.PastPerfectSubjunctiveNOSOTROS.BackColor = System.Drawing.SystemColors.Window
		Me.PastPerfectSubjunctiveNOSOTROS.BackgroundImage = Nothing
		Me.PastPerfectSubjunctiveNOSOTROS.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.PastPerfectSubjunctiveNOSOTROS.ForeColor = System.Drawing.SystemColors.WindowText
		Me.PastPerfectSubjunctiveNOSOTROS.Name = "PastPerfectSubjunctiveNOSOTROS"
		Me.ToolTip1.SetToolTip(Me.PastPerfectSubjunctiveNOSOTROS, resources.GetString("PastPerfectSubjunctiveNOSOTROS.ToolTip"))
		'
		'PresentPerfectIndicativeTU
		'
		Me.PresentPerfectIndicativeTU.AcceptsReturn = True
		Me.PresentPerfectIndicativeTU.AccessibleDescription = Nothing
		Me.PresentPerfectIndicativeTU.AccessibleName = Nothing
		resources.ApplyResources(Me.PresentPerfectIndicativeTU, "PresentPerfectIndicativeTU")
		Me.PresentPerfectIndicativeTU.BackColor = System.Drawing.SystemColors.Window
		Me.PresentPerfectIndicativeTU.BackgroundImage = Nothing
		Me.PresentPerfectIndicativeTU.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.PresentPerfectIndicativeTU.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtFields.SetIndex(Me.PresentPerfectIndicativeTU, CType(82, Short))
		Me.PresentPerfectIndicativeTU.Name = "PresentPerfectIndicativeTU"
		Me.ToolTip1.SetToolTip(Me.PresentPerfectIndicativeTU, resources.GetString("PresentPerfectIndicativeTU.ToolTip"))
		'
		'PresentPerfectIndicativeUD
		'
		Me.PresentPerfectIndicativeUD.AcceptsReturn = True
		Me.PresentPerfectIndicativeUD.AccessibleDescription = Nothing
		Me.PresentPerfectIndicativeUD.AccessibleName = Nothing
		resources.ApplyResources(Me.PresentPerfectIndicativeUD, "PresentPerfectIndicativeUD")
		Me.PresentPerfectIndicativeUD.BackColor = System.Drawing.SystemColors.Window
		Me.PresentPerfectIndicativeUD.BackgroundImage = Nothing
		Me.PresentPerfectIndicativeUD.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.PresentPerfectIndicativeUD.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtFields.SetIndex(Me.PresentPerfectIndicativeUD, CType(81, Short))
		Me.PresentPerfectIndicativeUD.Name = "PresentPerfectIndicativeUD"
		Me.ToolTip1.SetToolTip(Me.PresentPerfectIndicativeUD, resources.GetString("PresentPerfectIndicativeUD.ToolTip"))
		'
		'PresentPerfectIndicativeNOSOTROS
		'
		Me.PresentPerfectIndicativeNOSOTROS.AcceptsReturn = True
		Me.PresentPerfectIndicativeNOSOTROS.AccessibleDescription = Nothing
		Me.PresentPerfectIndicativeNOSOTROS.AccessibleName = Nothing
		resources.ApplyResources(Me.PresentPerfectIndicativeNOSOTROS, "PresentPerfectIndicativeNOSOTROS")
		Me.PresentPerfectIndicativeNOSOTROS.BackColor = System.Drawing.SystemColors.Window
		Me.PresentPerfectIndicativeNOSOTROS.BackgroundImage = Nothing
		Me.PresentPerfectIndicativeNOSOTROS.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.PresentPerfectIndicativeNOSOTROS.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtFields.SetIndex(Me.PresentPerfectIndicativeNOSOTROS, CType(80, Short))
		Me.PresentPerfectIndicativeNOSOTROS.Name = "PresentPerfectIndicativeNOSOTROS"
		Me.ToolTip1.SetToolTip(Me.PresentPerfectIndicativeNOSOTROS, resources.GetString("PresentPerfectIndicativeNOSOTROS.ToolTip"))
		'
		'PresentPerfectIndicativeVOSOTROS
		'
		Me.PresentPerfectIndicativeVOSOTROS.AcceptsReturn = True
		Me.PresentPerfectIndicativeVOSOTROS.AccessibleDescription = Nothing
		Me.PresentPerfectIndicativeVOSOTROS.AccessibleName = Nothing
		resources.ApplyResources(Me.PresentPerfectIndicativeVOSOTROS, "PresentPerfectIndicativeVOSOTROS")
		Me.PresentPerfectIndicativeVOSOTROS.BackColor = System.Drawing.SystemColors.Window
		Me.PresentPerfectIndicativeVOSOTROS.BackgroundImage = Nothing
		Me.PresentPerfectIndicativeVOSOTROS.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.PresentPerfectIndicativeVOSOTROS.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtFields.SetIndex(Me.PresentPerfectIndicativeVOSOTROS, CType(79, Short))
		Me.PresentPerfectIndicativeVOSOTROS.Name = "PresentPerfectIndicativeVOSOTROS"
		Me.ToolTip1.SetToolTip(Me.PresentPerfectIndicativeVOSOTROS, resources.GetString("PresentPerfectIndicativeVOSOTROS.ToolTip"))
		'
		'PresentPerfectIndicativeUDS
		'
		Me.PresentPerfectIndicativeUDS.AcceptsReturn = True
		Me.PresentPerfectIndicativeUDS.AccessibleDescription = Nothing
		Me.PresentPerfectIndicativeUDS.AccessibleName = Nothing
		resources.ApplyResources(Me.PresentPerfectIndicativeUDS, "PresentPerfectIndicativeUDS")
		Me.PresentPerfectIndicativeUDS.BackColor = System.Drawing.SystemColors.Window
		Me.PresentPerfectIndicativeUDS.BackgroundImage = Nothing
		Me.PresentPerfectIndicativeUDS.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.PresentPerfectIndicativeUDS.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtFields.SetIndex(Me.PresentPerfectIndicativeUDS, CType(78, Short))
		Me.PresentPerfectIndicativeUDS.Name = "PresentPerfectIndicativeUDS"
		Me.ToolTip1.SetToolTip(Me.PresentPerfectIndicativeUDS, resources.GetString("PresentPerfectIndicativeUDS.ToolTip"))
		'
		'PastPerfectSubjunctiveVOSOTROS
		'
		Me.PastPerfectSubjunctiveVOSOTROS.AcceptsReturn = True
		Me.PastPerfectSubjunctiveVOSOTROS.AccessibleDescription = Nothing
		Me.PastPerfectSubjunctiveVOSOTROS.AccessibleName = Nothing
		resources.ApplyResources(Me.PastPerfectSubjunctiveVOSOTROS, "PastPerfectSubjunctiveVOSOTROS")
		Me.PastPerfectSubjunctiveVOSOTROS.BackColor = System.Drawing.SystemColors.Window
		Me.PastPerfectSubjunctiveVOSOTROS.BackgroundImage = Nothing
		Me.PastPerfectSubjunctiveVOSOTROS.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.PastPerfectSubjunctiveVOSOTROS.ForeColor = System.Drawing.SystemColors.WindowText
		Me.PastPerfectSubjunctiveVOSOTROS.Name = "PastPerfectSubjunctiveVOSOTROS"
		Me.ToolTip1.SetToolTip(Me.PastPerfectSubjunctiveVOSOTROS, resources.GetString("PastPerfectSubjunctiveVOSOTROS.ToolTip"))
		'
		'PastPerfectSubjunctiveUDS
		'
		Me.PastPerfectSubjunctiveUDS.AcceptsReturn = True
		Me.PastPerfectSubjunctiveUDS.AccessibleDescription = Nothing
		Me.PastPerfectSubjunctiveUDS.AccessibleName = Nothing
		resources.ApplyResources(Me.PastPerfectSubjunctiveUDS, "PastPerfectSubjunctiveUDS")
		Me.PastPerfectSubjunctiveUDS.BackColor = System.Drawing.SystemColors.Window
		Me.PastPerfectSubjunctiveUDS.BackgroundImage = Nothing
		Me.PastPerfectSubjunctiveUDS.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.PastPerfectSubjunctiveUDS.ForeColor = System.Drawing.SystemColors.WindowText
		Me.PastPerfectSubjunctiveUDS.Name = "PastPerfectSubjunctiveUDS"
		Me.ToolTip1.SetToolTip(Me.PastPerfectSubjunctiveUDS, resources.GetString("PastPerfectSubjunctiveUDS.ToolTip"))
		'
		'_lblLabels_73
		'
		Me._lblLabels_73.AccessibleDescription = Nothing
		Me._lblLabels_73.AccessibleName = Nothing
		resources.ApplyResources(Me._lblLabels_73, "_lblLabels_73")
		Me._lblLabels_73.BackColor = System.Drawing.SystemColors.Control
		Me._lblLabels_73.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblLabels_73.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblLabels.SetIndex(Me._lblLabels_73, CType(73, Short))
		Me._lblLabels_73.Name = "_lblLabels_73"
		Me.ToolTip1.SetToolTip(Me._lblLabels_73, resources.GetString("_lblLabels_73.ToolTip"))
		'
		'_lblLabels_66
		'
		Me._lblLabels_66.AccessibleDescription = Nothing
		Me._lblLabels_66.AccessibleName = Nothing
		resources.ApplyResources(Me._lblLabels_66, "_lblLabels_66")
		Me._lblLabels_66.BackColor = System.Drawing.SystemColors.Control
		Me._lblLabels_66.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblLabels_66.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblLabels.SetIndex(Me._lblLabels_66, CType(66, Short))
		Me._lblLabels_66.Name = "_lblLabels_66"
		Me.ToolTip1.SetToolTip(Me._lblLabels_66, resources.GetString("_lblLabels_66.ToolTip"))
		'
		'_lblLabels_59
		'
		Me._lblLabels_59.AccessibleDescription = Nothing
		Me._lblLabels_59.AccessibleName = Nothing
		resources.ApplyResources(Me._lblLabels_59, "_lblLabels_59")
		Me._lblLabels_59.BackColor = System.Drawing.SystemColors.Control
		Me._lblLabels_59.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblLabels_59.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblLabels.SetIndex(Me._lblLabels_59, CType(59, Short))
		Me._lblLabels_59.Name = "_lblLabels_59"
		Me.ToolTip1.SetToolTip(Me._lblLabels_59, resources.GetString("_lblLabels_59.ToolTip"))
		'
		'_lblLabels_55
		'
		Me._lblLabels_55.AccessibleDescription = Nothing
		Me._lblLabels_55.AccessibleName = Nothing
		resources.ApplyResources(Me._lblLabels_55, "_lblLabels_55")
		Me._lblLabels_55.BackColor = System.Drawing.SystemColors.Control
		Me._lblLabels_55.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblLabels_55.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblLabels.SetIndex(Me._lblLabels_55, CType(55, Short))
		Me._lblLabels_55.Name = "_lblLabels_55"
		Me.ToolTip1.SetToolTip(Me._lblLabels_55, resources.GetString("_lblLabels_55.ToolTip"))
		'
		'_lblLabels_80
		'
		Me._lblLabels_80.AccessibleDescription = Nothing
		Me._lblLabels_80.AccessibleName = Nothing
		resources.ApplyResources(Me._lblLabels_80, "_lblLabels_80")
		Me._lblLabels_80.BackColor = System.Drawing.SystemColors.Control
		Me._lblLabels_80.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblLabels_80.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblLabels.SetIndex(Me._lblLabels_80, CType(80, Short))
		Me._lblLabels_80.Name = "_lblLabels_80"
		Me.ToolTip1.SetToolTip(Me._lblLabels_80, resources.GetString("_lblLabels_80.ToolTip"))
		'
		'_lblLabels_28
		'
		Me._lblLabels_28.AccessibleDescription = Nothing
		Me._lblLabels_28.AccessibleName = Nothing
		resources.ApplyResources(Me._lblLabels_28, "_lblLabels_28")
		Me._lblLabels_28.BackColor = System.Drawing.SystemColors.Control
		Me._lblLabels_28.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblLabels_28.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblLabels.SetIndex(Me._lblLabels_28, CType(28, Short))
		Me._lblLabels_28.Name = "_lblLabels_28"
		Me.ToolTip1.SetToolTip(Me._lblLabels_28, resources.GetString("_lblLabels_28.ToolTip"))
		'
		'_lblLabels_27
		'
		Me._lblLabels_27.AccessibleDescription = Nothing
		Me._lblLabels_27.AccessibleName = Nothing
		resources.ApplyResources(Me._lblLabels_27, "_lblLabels_27")
		Me._lblLabels_27.BackColor = System.Drawing.SystemColors.Control
		Me._lblLabels_27.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblLabels_27.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblLabels.SetIndex(Me._lblLabels_27, CType(27, Short))
		Me._lblLabels_27.Name = "_lblLabels_27"
		Me.ToolTip1.SetToolTip(Me._lblLabels_27, resources.GetString("_lblLabels_27.ToolTip"))
		'
		'_lblLabels_26
		'
		Me._lblLabels_26.AccessibleDescription = Nothing
		Me._lblLabels_26.AccessibleName = Nothing
		resources.ApplyResources(Me._lblLabels_26, "_lblLabels_26")
		Me._lblLabels_26.BackColor = System.Drawing.SystemColors.Control
		Me._lblLabels_26.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblLabels_26.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblLabels.SetIndex(Me._lblLabels_26, CType(26, Short))
		Me._lblLabels_26.Name = "_lblLabels_26"
		Me.ToolTip1.SetToolTip(Me._lblLabels_26, resources.GetString("_lblLabels_26.ToolTip"))
		'
		'_lblLabels_25
		'
		Me._lblLabels_25.AccessibleDescription = Nothing
		Me._lblLabels_25.AccessibleName = Nothing
		resources.ApplyResources(Me._lblLabels_25, "_lblLabels_25")
		Me._lblLabels_25.BackColor = System.Drawing.SystemColors.Control
		Me._lblLabels_25.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblLabels_25.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblLabels.SetIndex(Me._lblLabels_25, CType(25, Short))
		Me._lblLabels_25.Name = "_lblLabels_25"
		Me.ToolTip1.SetToolTip(Me._lblLabels_25, resources.GetString("_lblLabels_25.ToolTip"))
		'
		'_lblLabels_24
		'
		Me._lblLabels_24.AccessibleDescription = Nothing
		Me._lblLabels_24.AccessibleName = Nothing
		resources.ApplyResources(Me._lblLabels_24, "_lblLabels_24")
		Me._lblLabels_24.BackColor = System.Drawing.SystemColors.Control
		Me._lblLabels_24.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblLabels_24.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblLabels.SetIndex(Me._lblLabels_24, CType(24, Short))
		Me._lblLabels_24.Name = "_lblLabels_24"
		Me.ToolTip1.SetToolTip(Me._lblLabels_24, resources.GetString("_lblLabels_24.ToolTip"))
		'
		'_lblLabels_23
		'
		Me._lblLabels_23.AccessibleDescription = Nothing
		Me._lblLabels_23.AccessibleName = Nothing
		resources.ApplyResources(Me._lblLabels_23, "_lblLabels_23")
		Me._lblLabels_23.BackColor = System.Drawing.SystemColors.Control
		Me._lblLabels_23.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblLabels_23.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblLabels.SetIndex(Me._lblLabels_23, CType(23, Short))
		Me._lblLabels_23.Name = "_lblLabels_23"
		Me.ToolTip1.SetToolTip(Me._lblLabels_23, resources.GetString("_lblLabels_23.ToolTip"))
		'
		'_lblLabels_21
		'
		Me._lblLabels_21.AccessibleDescription = Nothing
		Me._lblLabels_21.AccessibleName = Nothing
		resources.ApplyResources(Me._lblLabels_21, "_lblLabels_21")
		Me._lblLabels_21.BackColor = System.Drawing.SystemColors.Control
		Me._lblLabels_21.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblLabels_21.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblLabels.SetIndex(Me._lblLabels_21, CType(21, Short))
		Me._lblLabels_21.Name = "_lblLabels_21"
		Me.ToolTip1.SetToolTip(Me._lblLabels_21, resources.GetString("_lblLabels_21.ToolTip"))
		'
		'_lblLabels_20
		'
		Me._lblLabels_20.AccessibleDescription = Nothing
		Me._lblLabels_20.AccessibleName = Nothing
		resources.ApplyResources(Me._lblLabels_20, "_lblLabels_20")
		Me._lblLabels_20.BackColor = System.Drawing.SystemColors.Control
		Me._lblLabels_20.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblLabels_20.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblLabels.SetIndex(Me._lblLabels_20, CType(20, Short))
		Me._lblLabels_20.Name = "_lblLabels_20"
		Me.ToolTip1.SetToolTip(Me._lblLabels_20, resources.GetString("_lblLabels_20.ToolTip"))
		'
		'_lblLabels_19
		'
		Me._lblLabels_19.AccessibleDescription = Nothing
		Me._lblLabels_19.AccessibleName = Nothing
		resources.ApplyResources(Me._lblLabels_19, "_lblLabels_19")
		Me._lblLabels_19.BackColor = System.Drawing.SystemColors.Control
		Me._lblLabels_19.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblLabels_19.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblLabels.SetIndex(Me._lblLabels_19, CType(19, Short))
		Me._lblLabels_19.Name = "_lblLabels_19"
		Me.ToolTip1.SetToolTip(Me._lblLabels_19, resources.GetString("_lblLabels_19.ToolTip"))
		'
		'_lblLabels_18
		'
		Me._lblLabels_18.AccessibleDescription = Nothing
		Me._lblLabels_18.AccessibleName = Nothing
		resources.ApplyResources(Me._lblLabels_18, "_lblLabels_18")
		Me._lblLabels_18.BackColor = System.Drawing.SystemColors.Control
		Me._lblLabels_18.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblLabels_18.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblLabels.SetIndex(Me._lblLabels_18, CType(18, Short))
		Me._lblLabels_18.Name = "_lblLabels_18"
		Me.ToolTip1.SetToolTip(Me._lblLabels_18, resources.GetString("_lblLabels_18.ToolTip"))
		'
		'_lblLabels_17
		'
		Me._lblLabels_17.AccessibleDescription = Nothing
		Me._lblLabels_17.AccessibleName = Nothing
		resources.ApplyResources(Me._lblLabels_17, "_lblLabels_17")
		Me._lblLabels_17.BackColor = System.Drawing.SystemColors.Control
		Me._lblLabels_17.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblLabels_17.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblLabels.SetIndex(Me._lblLabels_17, CType(17, Short))
		Me._lblLabels_17.Name = "_lblLabels_17"
		Me.ToolTip1.SetToolTip(Me._lblLabels_17, resources.GetString("_lblLabels_17.ToolTip"))
		'
		'_lblLabels_16
		'
		Me._lblLabels_16.AccessibleDescription = Nothing
		Me._lblLabels_16.AccessibleName = Nothing
		resources.ApplyResources(Me._lblLabels_16, "_lblLabels_16")
		Me._lblLabels_16.BackColor = System.Drawing.SystemColors.Control
		Me._lblLabels_16.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblLabels_16.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblLabels.SetIndex(Me._lblLabels_16, CType(16, Short))
		Me._lblLabels_16.Name = "_lblLabels_16"
		Me.ToolTip1.SetToolTip(Me._lblLabels_16, resources.GetString("_lblLabels_16.ToolTip"))
		'
		'_lblLabels_14
		'
		Me._lblLabels_14.AccessibleDescription = Nothing
		Me._lblLabels_14.AccessibleName = Nothing
		resources.ApplyResources(Me._lblLabels_14, "_lblLabels_14")
		Me._lblLabels_14.BackColor = System.Drawing.SystemColors.Control
		Me._lblLabels_14.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblLabels_14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblLabels.SetIndex(Me._lblLabels_14, CType(14, Short))
		Me._lblLabels_14.Name = "_lblLabels_14"
		Me.ToolTip1.SetToolTip(Me._lblLabels_14, resources.GetString("_lblLabels_14.ToolTip"))
		'
		'_lblLabels_13
		'
		Me._lblLabels_13.AccessibleDescription = Nothing
		Me._lblLabels_13.AccessibleName = Nothing
		resources.ApplyResources(Me._lblLabels_13, "_lblLabels_13")
		Me._lblLabels_13.BackColor = System.Drawing.SystemColors.Control
		Me._lblLabels_13.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblLabels_13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblLabels.SetIndex(Me._lblLabels_13, CType(13, Short))
		Me._lblLabels_13.Name = "_lblLabels_13"
		Me.ToolTip1.SetToolTip(Me._lblLabels_13, resources.GetString("_lblLabels_13.ToolTip"))
		'
		'_lblLabels_12
		'
		Me._lblLabels_12.AccessibleDescription = Nothing
		Me._lblLabels_12.AccessibleName = Nothing
		resources.ApplyResources(Me._lblLabels_12, "_lblLabels_12")
		Me._lblLabels_12.BackColor = System.Drawing.SystemColors.Control
		Me._lblLabels_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblLabels_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblLabels.SetIndex(Me._lblLabels_12, CType(12, Short))
		Me._lblLabels_12.Name = "_lblLabels_12"
		Me.ToolTip1.SetToolTip(Me._lblLabels_12, resources.GetString("_lblLabels_12.ToolTip"))
		'
		'_lblLabels_11
		'
		Me._lblLabels_11.AccessibleDescription = Nothing
		Me._lblLabels_11.AccessibleName = Nothing
		resources.ApplyResources(Me._lblLabels_11, "_lblLabels_11")
		Me._lblLabels_11.BackColor = System.Drawing.SystemColors.Control
		Me._lblLabels_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblLabels_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblLabels.SetIndex(Me._lblLabels_11, CType(11, Short))
		Me._lblLabels_11.Name = "_lblLabels_11"
		Me.ToolTip1.SetToolTip(Me._lblLabels_11, resources.GetString("_lblLabels_11.ToolTip"))
		'
		'_lblLabels_10
		'
		Me._lblLabels_10.AccessibleDescription = Nothing
		Me._lblLabels_10.AccessibleName = Nothing
		resources.ApplyResources(Me._lblLabels_10, "_lblLabels_10")
		Me._lblLabels_10.BackColor = System.Drawing.SystemColors.Control
		Me._lblLabels_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblLabels_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblLabels.SetIndex(Me._lblLabels_10, CType(10, Short))
		Me._lblLabels_10.Name = "_lblLabels_10"
		Me.ToolTip1.SetToolTip(Me._lblLabels_10, resources.GetString("_lblLabels_10.ToolTip"))
		'
		'_lblLabels_9
		'
		Me._lblLabels_9.AccessibleDescription = Nothing
		Me._lblLabels_9.AccessibleName = Nothing
		resources.ApplyResources(Me._lblLabels_9, "_lblLabels_9")
		Me._lblLabels_9.BackColor = System.Drawing.SystemColors.Control
		Me._lblLabels_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblLabels_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblLabels.SetIndex(Me._lblLabels_9, CType(9, Short))
		Me._lblLabels_9.Name = "_lblLabels_9"
		Me.ToolTip1.SetToolTip(Me._lblLabels_9, resources.GetString("_lblLabels_9.ToolTip"))
		'
		'_lblLabels_50
		'
		Me._lblLabels_50.AccessibleDescription = Nothing
		Me._lblLabels_50.AccessibleName = Nothing
		resources.ApplyResources(Me._lblLabels_50, "_lblLabels_50")
		Me._lblLabels_50.BackColor = System.Drawing.SystemColors.Control
		Me._lblLabels_50.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblLabels_50.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblLabels.SetIndex(Me._lblLabels_50, CType(50, Short))
		Me._lblLabels_50.Name = "_lblLabels_50"
		Me.ToolTip1.SetToolTip(Me._lblLabels_50, resources.GetString("_lblLabels_50.ToolTip"))
		'
		'_lblLabels_49
		'
		Me._lblLabels_49.AccessibleDescription = Nothing
		Me._lblLabels_49.AccessibleName = Nothing
		resources.ApplyResources(Me._lblLabels_49, "_lblLabels_49")
		Me._lblLabels_49.BackColor = System.Drawing.SystemColors.Control
		Me._lblLabels_49.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblLabels_49.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblLabels.SetIndex(Me._lblLabels_49, CType(49, Short))
		Me._lblLabels_49.Name = "_lblLabels_49"
		Me.ToolTip1.SetToolTip(Me._lblLabels_49, resources.GetString("_lblLabels_49.ToolTip"))
		'
		'_lblLabels_41
		'
		Me._lblLabels_41.AccessibleDescription = Nothing
		Me._lblLabels_41.AccessibleName = Nothing
		resources.ApplyResources(Me._lblLabels_41, "_lblLabels_41")
		Me._lblLabels_41.BackColor = System.Drawing.SystemColors.Control
		Me._lblLabels_41.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblLabels_41.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblLabels.SetIndex(Me._lblLabels_41, CType(41, Short))
		Me._lblLabels_41.Name = "_lblLabels_41"
		Me.ToolTip1.SetToolTip(Me._lblLabels_41, resources.GetString("_lblLabels_41.ToolTip"))
		'
		'_lblLabels_40
		'
		Me._lblLabels_40.AccessibleDescription = Nothing
		Me._lblLabels_40.AccessibleName = Nothing
		resources.ApplyResources(Me._lblLabels_40, "_lblLabels_40")
		Me._lblLabels_40.BackColor = System.Drawing.SystemColors.Control
		Me._lblLabels_40.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblLabels_40.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblLabels.SetIndex(Me._lblLabels_40, CType(40, Short))
		Me._lblLabels_40.Name = "_lblLabels_40"
		Me.ToolTip1.SetToolTip(Me._lblLabels_40, resources.GetString("_lblLabels_40.ToolTip"))
		'
		'_lblLabels_39
		'
		Me._lblLabels_39.AccessibleDescription = Nothing
		Me._lblLabels_39.AccessibleName = Nothing
		resources.ApplyResources(Me._lblLabels_39, "_lblLabels_39")
		Me._lblLabels_39.BackColor = System.Drawing.SystemColors.Control
		Me._lblLabels_39.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblLabels_39.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblLabels.SetIndex(Me._lblLabels_39, CType(39, Short))
		Me._lblLabels_39.Name = "_lblLabels_39"
		Me.ToolTip1.SetToolTip(Me._lblLabels_39, resources.GetString("_lblLabels_39.ToolTip"))
		'
		'_lblLabels_36
		'
		Me._lblLabels_36.AccessibleDescription = Nothing
		Me._lblLabels_36.AccessibleName = Nothing
		resources.ApplyResources(Me._lblLabels_36, "_lblLabels_36")
		Me._lblLabels_36.BackColor = System.Drawing.SystemColors.Control
		Me._lblLabels_36.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblLabels_36.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblLabels.SetIndex(Me._lblLabels_36, CType(36, Short))
		Me._lblLabels_36.Name = "_lblLabels_36"
		Me.ToolTip1.SetToolTip(Me._lblLabels_36, resources.GetString("_lblLabels_36.ToolTip"))
		'
		'_lblLabels_34
		'
		Me._lblLabels_34.AccessibleDescription = Nothing
		Me._lblLabels_34.AccessibleName = Nothing
		resources.ApplyResources(Me._lblLabels_34, "_lblLabels_34")
		Me._lblLabels_34.BackColor = System.Drawing.SystemColors.Control
		Me._lblLabels_34.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblLabels_34.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblLabels.SetIndex(Me._lblLabels_34, CType(34, Short))
		Me._lblLabels_34.Name = "_lblLabels_34"
		Me.ToolTip1.SetToolTip(Me._lblLabels_34, resources.GetString("_lblLabels_34.ToolTip"))
		'
		'_lblLabels_33
		'
		Me._lblLabels_33.AccessibleDescription = Nothing
		Me._lblLabels_33.AccessibleName = Nothing
		resources.ApplyResources(Me._lblLabels_33, "_lblLabels_33")
		Me._lblLabels_33.BackColor = System.Drawing.SystemColors.Control
		Me._lblLabels_33.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblLabels_33.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblLabels.SetIndex(Me._lblLabels_33, CType(33, Short))
		Me._lblLabels_33.Name = "_lblLabels_33"
		Me.ToolTip1.SetToolTip(Me._lblLabels_33, resources.GetString("_lblLabels_33.ToolTip"))
		'
		'_lblLabels_32
		'
		Me._lblLabels_32.AccessibleDescription = Nothing
		Me._lblLabels_32.AccessibleName = Nothing
		resources.ApplyResources(Me._lblLabels_32, "_lblLabels_32")
		Me._lblLabels_32.BackColor = System.Drawing.SystemColors.Control
		Me._lblLabels_32.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblLabels_32.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblLabels.SetIndex(Me._lblLabels_32, CType(32, Short))
		Me._lblLabels_32.Name = "_lblLabels_32"
		Me.ToolTip1.SetToolTip(Me._lblLabels_32, resources.GetString("_lblLabels_32.ToolTip"))
		'
		'_lblLabels_31
		'
		Me._lblLabels_31.AccessibleDescription = Nothing
		Me._lblLabels_31.AccessibleName = Nothing
		resources.ApplyResources(Me._lblLabels_31, "_lblLabels_31")
		Me._lblLabels_31.BackColor = System.Drawing.SystemColors.Control
		Me._lblLabels_31.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblLabels_31.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblLabels.SetIndex(Me._lblLabels_31, CType(31, Short))
		Me._lblLabels_31.Name = "_lblLabels_31"
		Me.ToolTip1.SetToolTip(Me._lblLabels_31, resources.GetString("_lblLabels_31.ToolTip"))
		'
		'_lblLabels_30
		'
		Me._lblLabels_30.AccessibleDescription = Nothing
		Me._lblLabels_30.AccessibleName = Nothing
		resources.ApplyResources(Me._lblLabels_30, "_lblLabels_30")
		Me._lblLabels_30.BackColor = System.Drawing.SystemColors.Control
		Me._lblLabels_30.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblLabels_30.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblLabels.SetIndex(Me._lblLabels_30, CType(30, Short))
		Me._lblLabels_30.Name = "_lblLabels_30"
		Me.ToolTip1.SetToolTip(Me._lblLabels_30, resources.GetString("_lblLabels_30.ToolTip"))
		'
		'_lblLabels_29
		'
		Me._lblLabels_29.AccessibleDescription = Nothing
		Me._lblLabels_29.AccessibleName = Nothing
		resources.ApplyResources(Me._lblLabels_29, "_lblLabels_29")
		Me._lblLabels_29.BackColor = System.Drawing.SystemColors.Control
		Me._lblLabels_29.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblLabels_29.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblLabels.SetIndex(Me._lblLabels_29, CType(29, Short))
		Me._lblLabels_29.Name = "_lblLabels_29"
		Me.ToolTip1.SetToolTip(Me._lblLabels_29, resources.GetString("_lblLabels_29.ToolTip"))
		'
		'_lblLabels_7
		'
		Me._lblLabels_7.AccessibleDescription = Nothing
		Me._lblLabels_7.AccessibleName = Nothing
		resources.ApplyResources(Me._lblLabels_7, "_lblLabels_7")
		Me._lblLabels_7.BackColor = System.Drawing.SystemColors.Control
		Me._lblLabels_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblLabels_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblLabels.SetIndex(Me._lblLabels_7, CType(7, Short))
		Me._lblLabels_7.Name = "_lblLabels_7"
		Me.ToolTip1.SetToolTip(Me._lblLabels_7, resources.GetString("_lblLabels_7.ToolTip"))
		'
		'_lblLabels_6
		'
		Me._lblLabels_6.AccessibleDescription = Nothing
		Me._lblLabels_6.AccessibleName = Nothing
		resources.ApplyResources(Me._lblLabels_6, "_lblLabels_6")
		Me._lblLabels_6.BackColor = System.Drawing.SystemColors.Control
		Me._lblLabels_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblLabels_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblLabels.SetIndex(Me._lblLabels_6, CType(6, Short))
		Me._lblLabels_6.Name = "_lblLabels_6"
		Me.ToolTip1.SetToolTip(Me._lblLabels_6, resources.GetString("_lblLabels_6.ToolTip"))
		'
		'_lblLabels_5
		'
		Me._lblLabels_5.AccessibleDescription = Nothing
		Me._lblLabels_5.AccessibleName = Nothing
		resources.ApplyResources(Me._lblLabels_5, "_lblLabels_5")
		Me._lblLabels_5.BackColor = System.Drawing.SystemColors.Control
		Me._lblLabels_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblLabels_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblLabels.SetIndex(Me._lblLabels_5, CType(5, Short))
		Me._lblLabels_5.Name = "_lblLabels_5"
		Me.ToolTip1.SetToolTip(Me._lblLabels_5, resources.GetString("_lblLabels_5.ToolTip"))
		'
		'_lblLabels_4
		'
		Me._lblLabels_4.AccessibleDescription = Nothing
		Me._lblLabels_4.AccessibleName = Nothing
		resources.ApplyResources(Me._lblLabels_4, "_lblLabels_4")
		Me._lblLabels_4.BackColor = System.Drawing.SystemColors.Control
		Me._lblLabels_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblLabels_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblLabels.SetIndex(Me._lblLabels_4, CType(4, Short))
		Me._lblLabels_4.Name = "_lblLabels_4"
		Me.ToolTip1.SetToolTip(Me._lblLabels_4, resources.GetString("_lblLabels_4.ToolTip"))
		'
		'_lblLabels_3
		'
		Me._lblLabels_3.AccessibleDescription = Nothing
		Me._lblLabels_3.AccessibleName = Nothing
		resources.ApplyResources(Me._lblLabels_3, "_lblLabels_3")
		Me._lblLabels_3.BackColor = System.Drawing.SystemColors.Control
		Me._lblLabels_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblLabels_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblLabels.SetIndex(Me._lblLabels_3, CType(3, Short))
		Me._lblLabels_3.Name = "_lblLabels_3"
		Me.ToolTip1.SetToolTip(Me._lblLabels_3, resources.GetString("_lblLabels_3.ToolTip"))
		'
		'_lblLabels_2
		'
		Me._lblLabels_2.AccessibleDescription = Nothing
		Me._lblLabels_2.AccessibleName = Nothing
		resources.ApplyResources(Me._lblLabels_2, "_lblLabels_2")
		Me._lblLabels_2.BackColor = System.Drawing.SystemColors.Control
		Me._lblLabels_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblLabels_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblLabels.SetIndex(Me._lblLabels_2, CType(2, Short))
		Me._lblLabels_2.Name = "_lblLabels_2"
		Me.ToolTip1.SetToolTip(Me._lblLabels_2, resources.GetString("_lblLabels_2.ToolTip"))
		'
		'_lblLabels_42
		'
		Me._lblLabels_42.AccessibleDescription = Nothing
		Me._lblLabels_42.AccessibleName = Nothing
		resources.ApplyResources(Me._lblLabels_42, "_lblLabels_42")
		Me._lblLabels_42.BackColor = System.Drawing.SystemColors.Control
		Me._lblLabels_42.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblLabels_42.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblLabels.SetIndex(Me._lblLabels_42, CType(42, Short))
		Me._lblLabels_42.Name = "_lblLabels_42"
		Me.ToolTip1.SetToolTip(Me._lblLabels_42, resources.GetString("_lblLabels_42.ToolTip"))
		'
		'_lblLabels_43
		'
		Me._lblLabels_43.AccessibleDescription = Nothing
		Me._lblLabels_43.AccessibleName = Nothing
		resources.ApplyResources(Me._lblLabels_43, "_lblLabels_43")
		Me._lblLabels_43.BackColor = System.Drawing.SystemColors.Control
		Me._lblLabels_43.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblLabels_43.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblLabels.SetIndex(Me._lblLabels_43, CType(43, Short))
		Me._lblLabels_43.Name = "_lblLabels_43"
		Me.ToolTip1.SetToolTip(Me._lblLabels_43, resources.GetString("_lblLabels_43.ToolTip"))
		'
		'_lblLabels_44
		'
		Me._lblLabels_44.AccessibleDescription = Nothing
		Me._lblLabels_44.AccessibleName = Nothing
		resources.ApplyResources(Me._lblLabels_44, "_lblLabels_44")
		Me._lblLabels_44.BackColor = System.Drawing.SystemColors.Control
		Me._lblLabels_44.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblLabels_44.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblLabels.SetIndex(Me._lblLabels_44, CType(44, Short))
		Me._lblLabels_44.Name = "_lblLabels_44"
		Me.ToolTip1.SetToolTip(Me._lblLabels_44, resources.GetString("_lblLabels_44.ToolTip"))
		'
		'_lblLabels_45
		'
		Me._lblLabels_45.AccessibleDescription = Nothing
		Me._lblLabels_45.AccessibleName = Nothing
		resources.ApplyResources(Me._lblLabels_45, "_lblLabels_45")
		Me._lblLabels_45.BackColor = System.Drawing.SystemColors.Control
		Me._lblLabels_45.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblLabels_45.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblLabels.SetIndex(Me._lblLabels_45, CType(45, Short))
		Me._lblLabels_45.Name = "_lblLabels_45"
		Me.ToolTip1.SetToolTip(Me._lblLabels_45, resources.GetString("_lblLabels_45.ToolTip"))
		'
		'_lblLabels_46
		'
		Me._lblLabels_46.AccessibleDescription = Nothing
		Me._lblLabels_46.AccessibleName = Nothing
		resources.ApplyResources(Me._lblLabels_46, "_lblLabels_46")
		Me._lblLabels_46.BackColor = System.Drawing.SystemColors.Control
		Me._lblLabels_46.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblLabels_46.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblLabels.SetIndex(Me._lblLabels_46, CType(46, Short))
		Me._lblLabels_46.Name = "_lblLabels_46"
		Me.ToolTip1.SetToolTip(Me._lblLabels_46, resources.GetString("_lblLabels_46.ToolTip"))
		'
		'_lblLabels_47
		'
		Me._lblLabels_47.AccessibleDescription = Nothing
		Me._lblLabels_47.AccessibleName = Nothing
		resources.ApplyResources(Me._lblLabels_47, "_lblLabels_47")
		Me._lblLabels_47.BackColor = System.Drawing.SystemColors.Control
		Me._lblLabels_47.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblLabels_47.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblLabels.SetIndex(Me._lblLabels_47, CType(47, Short))
		Me._lblLabels_47.Name = "_lblLabels_47"
		Me.ToolTip1.SetToolTip(Me._lblLabels_47, resources.GetString("_lblLabels_47.ToolTip"))
		'
		'_lblLabels_94
		'
		Me._lblLabels_94.AccessibleDescription = Nothing
		Me._lblLabels_94.AccessibleName = Nothing
		resources.ApplyResources(Me._lblLabels_94, "_lblLabels_94")
		Me._lblLabels_94.BackColor = System.Drawing.SystemColors.Control
		Me._lblLabels_94.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblLabels_94.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblLabels.SetIndex(Me._lblLabels_94, CType(94, Short))
		Me._lblLabels_94.Name = "_lblLabels_94"
		Me.ToolTip1.SetToolTip(Me._lblLabels_94, resources.GetString("_lblLabels_94.ToolTip"))
		'
		'_lblLabels_87
		'
		Me._lblLabels_87.AccessibleDescription = Nothing
		Me._lblLabels_87.AccessibleName = Nothing
		resources.ApplyResources(Me._lblLabels_87, "_lblLabels_87")
		Me._lblLabels_87.BackColor = System.Drawing.SystemColors.Control
		Me._lblLabels_87.Cursor = System.Windows.Forms.Cursors.Default
		Me._lblLabels_87.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lblLabels.SetIndex(Me._lblLabels_87, CType(87, Short))
		Me._lblLabels_87.Name = "_lblLabels_87"
		Me.ToolTip1.SetToolTip(Me._lblLabels_87, resources.GetString("_lblLabels_87.ToolTip"))
		'
		'PastPerfectSubjunctiveYO
		'
		Me.PastPerfectSubjunctiveYO.AcceptsReturn = True
		Me.PastPerfectSubjunctiveYO.AccessibleDescription = Nothing
		Me.PastPerfectSubjunctiveYO.AccessibleName = Nothing
		resources.ApplyResources(Me.PastPerfectSubjunctiveYO, "PastPerfectSubjunctiveYO")
		Me.PastPerfectSubjunctiveYO.BackColor = System.Drawing.SystemColors.Window
		Me.PastPerfectSubjunctiveYO.BackgroundImage = Nothing
		Me.PastPerfectSubjunctiveYO.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.PastPerfectSubjunctiveYO.ForeColor = System.Drawing.SystemColors.WindowText
		Me.PastPerfectSubjunctiveYO.Name = "PastPerfectSubjunctiveYO"
		Me.ToolTip1.SetToolTip(Me.PastPerfectSubjunctiveYO, resources.GetString("PastPerfectSubjunctiveYO.ToolTip"))
		'
		'PastSubjunctiveTU
		'
		Me.PastSubjunctiveTU.AcceptsReturn = True
		Me.PastSubjunctiveTU.AccessibleDescription = Nothing
		Me.PastSubjunctiveTU.AccessibleName = Nothing
		resources.ApplyResources(Me.PastSubjunctiveTU, "PastSubjunctiveTU")
		Me.PastSubjunctiveTU.BackColor = System.Drawing.SystemColors.Window
		Me.PastSubjunctiveTU.BackgroundImage = Nothing
		Me.PastSubjunctiveTU.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.PastSubjunctiveTU.ForeColor = System.Drawing.SystemColors.WindowText
		Me.PastSubjunctiveTU.Name = "PastSubjunctiveTU"
		Me.ToolTip1.SetToolTip(Me.PastSubjunctiveTU, resources.GetString("PastSubjunctiveTU.ToolTip"))
		'
		'PastSubjunctiveUD
		'
		Me.PastSubjunctiveUD.AcceptsReturn = True
		Me.PastSubjunctiveUD.AccessibleDescription = Nothing
		Me.PastSubjunctiveUD.AccessibleName = Nothing
		resources.ApplyResources(Me.PastSubjunctiveUD, "PastSubjunctiveUD")
		Me.PastSubjunctiveUD.BackColor = System.Drawing.SystemColors.Window
		Me.PastSubjunctiveUD.BackgroundImage = Nothing
		Me.PastSubjunctiveUD.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.PastSubjunctiveUD.ForeColor = System.Drawing.SystemColors.WindowText
		Me.PastSubjunctiveUD.Name = "PastSubjunctiveUD"
		Me.ToolTip1.SetToolTip(Me.PastSubjunctiveUD, resources.GetString("PastSubjunctiveUD.ToolTip"))
		'
		'PastSubjunctiveNOSOTROS
		'
		Me.PastSubjunctiveNOSOTROS.AcceptsReturn = True
		Me.PastSubjunctiveNOSOTROS.AccessibleDescription = Nothing
		Me.PastSubjunctiveNOSOTROS.AccessibleName = Nothing
		resources.ApplyResources(Me.PastSubjunctiveNOSOTROS, "PastSubjunctiveNOSOTROS")
		Me.PastSubjunctiveNOSOTROS.BackColor = System.Drawing.SystemColors.Window
		Me.PastSubjunctiveNOSOTROS.BackgroundImage = Nothing
		Me.PastSubjunctiveNOSOTROS.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.PastSubjunctiveNOSOTROS.ForeColor = System.Drawing.SystemColors.WindowText
		Me.PastSubjunctiveNOSOTROS.Name = "PastSubjunctiveNOSOTROS"
		Me.ToolTip1.SetToolTip(Me.PastSubjunctiveNOSOTROS, resources.GetString("PastSubjunctiveNOSOTROS.ToolTip"))
		'
		'PastSubjunctiveVOSOTROS
		'
		Me.PastSubjunctiveVOSOTROS.AcceptsReturn = True
		Me.PastSubjunctiveVOSOTROS.AccessibleDescription = Nothing
		Me.PastSubjunctiveVOSOTROS.AccessibleName = Nothing
		resources.ApplyResources(Me.PastSubjunctiveVOSOTROS, "PastSubjunctiveVOSOTROS")
		Me.PastSubjunctiveVOSOTROS.BackColor = System.Drawing.SystemColors.Window
		Me.PastSubjunctiveVOSOTROS.BackgroundImage = Nothing
		Me.PastSubjunctiveVOSOTROS.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.PastSubjunctiveVOSOTROS.ForeColor = System.Drawing.SystemColors.WindowText
		Me.PastSubjunctiveVOSOTROS.Name = "PastSubjunctiveVOSOTROS"
		Me.ToolTip1.SetToolTip(Me.PastSubjunctiveVOSOTROS, resources.GetString("PastSubjunctiveVOSOTROS.ToolTip"))
		'
		'PastSubjunctiveUDS
		'
		Me.PastSubjunctiveUDS.AcceptsReturn = True
		Me.PastSubjunctiveUDS.AccessibleDescription = Nothing
		Me.PastSubjunctiveUDS.AccessibleName = Nothing
		resources.ApplyResources(Me.PastSubjunctiveUDS, "PastSubjunctiveUDS")
		Me.PastSubjunctiveUDS.BackColor = System.Drawing.SystemColors.Window
		Me.PastSubjunctiveUDS.BackgroundImage = Nothing
		Me.PastSubjunctiveUDS.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.PastSubjunctiveUDS.ForeColor = System.Drawing.SystemColors.WindowText
		Me.PastSubjunctiveUDS.Name = "PastSubjunctiveUDS"
		Me.ToolTip1.SetToolTip(Me.PastSubjunctiveUDS, resources.GetString("PastSubjunctiveUDS.ToolTip"))
		'
		'PastSubjunctiveYO
		'
		Me.PastSubjunctiveYO.AcceptsReturn = True
		Me.PastSubjunctiveYO.AccessibleDescription = Nothing
		Me.PastSubjunctiveYO.AccessibleName = Nothing
		resources.ApplyResources(Me.PastSubjunctiveYO, "PastSubjunctiveYO")
		Me.PastSubjunctiveYO.BackColor = System.Drawing.SystemColors.Window
		Me.PastSubjunctiveYO.BackgroundImage = Nothing
		Me.PastSubjunctiveYO.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.PastSubjunctiveYO.ForeColor = System.Drawing.SystemColors.WindowText
		Me.PastSubjunctiveYO.Name = "PastSubjunctiveYO"
		Me.ToolTip1.SetToolTip(Me.PastSubjunctiveYO, resources.GetString("PastSubjunctiveYO.ToolTip"))
		'
		'ConditionalPerfectTU
		'
		Me.ConditionalPerfectTU.AcceptsReturn = True
		Me.ConditionalPerfectTU.AccessibleDescription = Nothing
		Me.ConditionalPerfectTU.AccessibleName = Nothing
		resources.ApplyResources(Me.ConditionalPerfectTU, "ConditionalPerfectTU")
		Me.ConditionalPerfectTU.BackColor = System.Drawing.SystemColors.Window
		Me.ConditionalPerfectTU.BackgroundImage = Nothing
		Me.ConditionalPerfectTU.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.ConditionalPerfectTU.ForeColor = System.Drawing.SystemColors.WindowText
		Me.ConditionalPerfectTU.Name = "ConditionalPerfectTU"
		Me.ToolTip1.SetToolTip(Me.ConditionalPerfectTU, resources.GetString("ConditionalPerfectTU.ToolTip"))
		'
		'ConditionalPerfectUD
		'
		Me.ConditionalPerfectUD.AcceptsReturn = True
		Me.ConditionalPerfectUD.AccessibleDescription = Nothing
		Me.ConditionalPerfectUD.AccessibleName = Nothing
		resources.ApplyResources(Me.ConditionalPerfectUD, "ConditionalPerfectUD")
		Me.ConditionalPerfectUD.BackColor = System.Drawing.SystemColors.Window
		Me.ConditionalPerfectUD.BackgroundImage = Nothing
		Me.ConditionalPerfectUD.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.ConditionalPerfectUD.ForeColor = System.Drawing.SystemColors.WindowText
		Me.ConditionalPerfectUD.Name = "ConditionalPerfectUD"
		Me.ToolTip1.SetToolTip(Me.ConditionalPerfectUD, resources.GetString("ConditionalPerfectUD.ToolTip"))
		'
		'ConditionalPerfectNOSOTROS
		'
		Me.ConditionalPerfectNOSOTROS.AcceptsReturn = True
		Me.ConditionalPerfectNOSOTROS.AccessibleDescription = Nothing
		Me.ConditionalPerfectNOSOTROS.AccessibleName = Nothing
		resources.ApplyResources(Me.ConditionalPerfectNOSOTROS, "ConditionalPerfectNOSOTROS")
		Me.ConditionalPerfectNOSOTROS.BackColor = System.Drawing.SystemColors.Window
		Me.ConditionalPerfectNOSOTROS.BackgroundImage = Nothing
		Me.ConditionalPerfectNOSOTROS.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.ConditionalPerfectNOSOTROS.ForeColor = System.Drawing.SystemColors.WindowText
		Me.ConditionalPerfectNOSOTROS.Name = "ConditionalPerfectNOSOTROS"
		Me.ToolTip1.SetToolTip(Me.ConditionalPerfectNOSOTROS, resources.GetString("ConditionalPerfectNOSOTROS.ToolTip"))
		'
		'ConditionalPerfectVOSOTROS
		'
		Me.ConditionalPerfectVOSOTROS.AcceptsReturn = True
		Me.ConditionalPerfectVOSOTROS.AccessibleDescription = Nothing
		Me.ConditionalPerfectVOSOTROS.AccessibleName = Nothing
		resources.ApplyResources(Me.ConditionalPerfectVOSOTROS, "ConditionalPerfectVOSOTROS")
		Me.ConditionalPerfectVOSOTROS.BackColor = System.Drawing.SystemColors.Window
		Me.ConditionalPerfectVOSOTROS.BackgroundImage = Nothing
		Me.ConditionalPerfectVOSOTROS.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.ConditionalPerfectVOSOTROS.ForeColor = System.Drawing.SystemColors.WindowText
		Me.ConditionalPerfectVOSOTROS.Name = "ConditionalPerfectVOSOTROS"
		Me.ToolTip1.SetToolTip(Me.ConditionalPerfectVOSOTROS, resources.GetString("ConditionalPerfectVOSOTROS.ToolTip"))
		'
		'ConditionalPerfectUDS
		'
		Me.ConditionalPerfectUDS.AcceptsReturn = True
		Me.ConditionalPerfectUDS.AccessibleDescription = Nothing
		Me.ConditionalPerfectUDS.AccessibleName = Nothing
		resources.ApplyResources(Me.ConditionalPerfectUDS, "ConditionalPerfectUDS")
		Me.ConditionalPerfectUDS.BackColor = System.Drawing.SystemColors.Window
		Me.ConditionalPerfectUDS.BackgroundImage = Nothing
		Me.ConditionalPerfectUDS.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.ConditionalPerfectUDS.ForeColor = System.Drawing.SystemColors.WindowText
		Me.ConditionalPerfectUDS.Name = "ConditionalPerfectUDS"
		Me.ToolTip1.SetToolTip(Me.ConditionalPerfectUDS, resources.GetString("ConditionalPerfectUDS.ToolTip"))
		'
		'ConditionalPerfectYO
		'
		Me.ConditionalPerfectYO.AcceptsReturn = True
		Me.ConditionalPerfectYO.AccessibleDescription = Nothing
		Me.ConditionalPerfectYO.AccessibleName = Nothing
		resources.ApplyResources(Me.ConditionalPerfectYO, "ConditionalPerfectYO")
		Me.ConditionalPerfectYO.BackColor = System.Drawing.SystemColors.Window
		Me.ConditionalPerfectYO.BackgroundImage = Nothing
		Me.ConditionalPerfectYO.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.ConditionalPerfectYO.ForeColor = System.Drawing.SystemColors.WindowText
		Me.ConditionalPerfectYO.Name = "ConditionalPerfectYO"
		Me.ToolTip1.SetToolTip(Me.ConditionalPerfectYO, resources.GetString("ConditionalPerfectYO.ToolTip"))
		'
		'FuturePerfectTU
		'
		Me.FuturePerfectTU.AcceptsReturn = True
		Me.FuturePerfectTU.AccessibleDescription = Nothing
		Me.FuturePerfectTU.AccessibleName = Nothing
		resources.ApplyResources(Me.FuturePerfectTU, "FuturePerfectTU")
		Me.FuturePerfectTU.BackColor = System.Drawing.SystemColors.Window
		Me.FuturePerfectTU.BackgroundImage = Nothing
		Me.FuturePerfectTU.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.FuturePerfectTU.ForeColor = System.Drawing.SystemColors.WindowText
		Me.FuturePerfectTU.Name = "FuturePerfectTU"
		Me.ToolTip1.SetToolTip(Me.FuturePerfectTU, resources.GetString("FuturePerfectTU.ToolTip"))
		'
		'FuturePerfectUD
		'
		Me.FuturePerfectUD.AcceptsReturn = True
		Me.FuturePerfectUD.AccessibleDescription = Nothing
		Me.FuturePerfectUD.AccessibleName = Nothing
		resources.ApplyResources(Me.FuturePerfectUD, "FuturePerfectUD")
		Me.FuturePerfectUD.BackColor = System.Drawing.SystemColors.Window
		Me.FuturePerfectUD.BackgroundImage = Nothing
		Me.FuturePerfectUD.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.FuturePerfectUD.ForeColor = System.Drawing.SystemColors.WindowText
		Me.FuturePerfectUD.Name = "FuturePerfectUD"
		Me.ToolTip1.SetToolTip(Me.FuturePerfectUD, resources.GetString("FuturePerfectUD.ToolTip"))
		'
		'FuturePerfectNOSOTROS
		'
		Me.FuturePerfectNOSOTROS.AcceptsReturn = True
		Me.FuturePerfectNOSOTROS.AccessibleDescription = Nothing
		Me.FuturePerfectNOSOTROS.AccessibleName = Nothing
		resources.ApplyResources(Me.FuturePerfectNOSOTROS, "FuturePerfectNOSOTROS")
		Me.FuturePerfectNOSOTROS.BackColor = System.Drawing.SystemColors.Window
		Me.FuturePerfectNOSOTROS.BackgroundImage = Nothing
		Me.FuturePerfectNOSOTROS.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.FuturePerfectNOSOTROS.ForeColor = System.Drawing.SystemColors.WindowText
		Me.FuturePerfectNOSOTROS.Name = "FuturePerfectNOSOTROS"
		Me.ToolTip1.SetToolTip(Me.FuturePerfectNOSOTROS, resources.GetString("FuturePerfectNOSOTROS.ToolTip"))
		'
		'FuturePerfectVOSOTROS
		'
		Me.FuturePerfectVOSOTROS.AcceptsReturn = True
		Me.FuturePerfectVOSOTROS.AccessibleDescription = Nothing
		Me.FuturePerfectVOSOTROS.AccessibleName = Nothing
		resources.ApplyResources(Me.FuturePerfectVOSOTROS, "FuturePerfectVOSOTROS")
		Me.FuturePerfectVOSOTROS.BackColor = System.Drawing.SystemColors.Window
		Me.FuturePerfectVOSOTROS.BackgroundImage = Nothing
		Me.FuturePerfectVOSOTROS.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.FuturePerfectVOSOTROS.ForeColor = System.Drawing.SystemColors.WindowText
		Me.FuturePerfectVOSOTROS.Name = "FuturePerfectVOSOTROS"
		Me.ToolTip1.SetToolTip(Me.FuturePerfectVOSOTROS, resources.GetString("FuturePerfectVOSOTROS.ToolTip"))
		'
		'FuturePerfectUDS
		'
		Me.FuturePerfectUDS.AcceptsReturn = True
		Me.FuturePerfectUDS.AccessibleDescription = Nothing
		Me.FuturePerfectUDS.AccessibleName = Nothing
		resources.ApplyResources(Me.FuturePerfectUDS, "FuturePerfectUDS")
		Me.FuturePerfectUDS.BackColor = System.Drawing.SystemColors.Window
		Me.FuturePerfectUDS.BackgroundImage = Nothing
		Me.FuturePerfectUDS.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.FuturePerfectUDS.ForeColor = System.Drawing.SystemColors.WindowText
		Me.FuturePerfectUDS.Name = "FuturePerfectUDS"
		Me.ToolTip1.SetToolTip(Me.FuturePerfectUDS, resources.GetString("FuturePerfectUDS.ToolTip"))
		'
		'FuturePerfectYO
		'
		Me.FuturePerfectYO.AcceptsReturn = True
		Me.FuturePerfectYO.AccessibleDescription = Nothing
		Me.FuturePerfectYO.AccessibleName = Nothing
		resources.ApplyResources(Me.FuturePerfectYO, "FuturePerfectYO")
		Me.FuturePerfectYO.BackColor = System.Drawing.SystemColors.Window
		Me.FuturePerfectYO.BackgroundImage = Nothing
		Me.FuturePerfectYO.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.FuturePerfectYO.ForeColor = System.Drawing.SystemColors.WindowText
		Me.FuturePerfectYO.Name = "FuturePerfectYO"
		Me.ToolTip1.SetToolTip(Me.FuturePerfectYO, resources.GetString("FuturePerfectYO.ToolTip"))
		'
		'PreteritPerfectTU
		'
		Me.PreteritPerfectTU.AcceptsReturn = True
		Me.PreteritPerfectTU.AccessibleDescription = Nothing
		Me.PreteritPerfectTU.AccessibleName = Nothing
		resources.ApplyResources(Me.PreteritPerfectTU, "PreteritPerfectTU")
		Me.PreteritPerfectTU.BackColor = System.Drawing.SystemColors.Window
		Me.PreteritPerfectTU.BackgroundImage = Nothing
		Me.PreteritPerfectTU.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.PreteritPerfectTU.ForeColor = System.Drawing.SystemColors.WindowText
		Me.PreteritPerfectTU.Name = "PreteritPerfectTU"
		Me.ToolTip1.SetToolTip(Me.PreteritPerfectTU, resources.GetString("PreteritPerfectTU.ToolTip"))
		'
		'PreteritPerfectUD
		'
		Me.PreteritPerfectUD.AcceptsReturn = True
		Me.PreteritPerfectUD.AccessibleDescription = Nothing
		Me.PreteritPerfectUD.AccessibleName = Nothing
		resources.ApplyResources(Me.PreteritPerfectUD, "PreteritPerfectUD")
		Me.PreteritPerfectUD.BackColor = System.Drawing.SystemColors.Window
		Me.PreteritPerfectUD.BackgroundImage = Nothing
		Me.PreteritPerfectUD.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.PreteritPerfectUD.ForeColor = System.Drawing.SystemColors.WindowText
		Me.PreteritPerfectUD.Name = "PreteritPerfectUD"
		Me.ToolTip1.SetToolTip(Me.PreteritPerfectUD, resources.GetString("PreteritPerfectUD.ToolTip"))
		'
		'PreteritPerfectNOSOTROS
		'
		Me.PreteritPerfectNOSOTROS.AcceptsReturn = True
		Me.PreteritPerfectNOSOTROS.AccessibleDescription = Nothing
		Me.PreteritPerfectNOSOTROS.AccessibleName = Nothing
		resources.ApplyResources(Me.PreteritPerfectNOSOTROS, "PreteritPerfectNOSOTROS")
		Me.PreteritPerfectNOSOTROS.BackColor = System.Drawing.SystemColors.Window
		Me.PreteritPerfectNOSOTROS.BackgroundImage = Nothing
		Me.PreteritPerfectNOSOTROS.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.PreteritPerfectNOSOTROS.ForeColor = System.Drawing.SystemColors.WindowText
		Me.PreteritPerfectNOSOTROS.Name = "PreteritPerfectNOSOTROS"
		Me.ToolTip1.SetToolTip(Me.PreteritPerfectNOSOTROS, resources.GetString("PreteritPerfectNOSOTROS.ToolTip"))
		'
		'PreteritPerfectVOSOTROS
		'
		Me.PreteritPerfectVOSOTROS.AcceptsReturn = True
		Me.PreteritPerfectVOSOTROS.AccessibleDescription = Nothing
		Me.PreteritPerfectVOSOTROS.AccessibleName = Nothing
		resources.ApplyResources(Me.PreteritPerfectVOSOTROS, "PreteritPerfectVOSOTROS")
		Me.PreteritPerfectVOSOTROS.BackColor = System.Drawing.SystemColors.Window
		Me.PreteritPerfectVOSOTROS.BackgroundImage = Nothing
		Me.PreteritPerfectVOSOTROS.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.PreteritPerfectVOSOTROS.ForeColor = System.Drawing.SystemColors.WindowText
		Me.PreteritPerfectVOSOTROS.Name = "PreteritPerfectVOSOTROS"
		Me.ToolTip1.SetToolTip(Me.PreteritPerfectVOSOTROS, resources.GetString("PreteritPerfectVOSOTROS.ToolTip"))
		'
		'PreteritPerfectUDS
		'
		Me.PreteritPerfectUDS.AcceptsReturn = True
		Me.PreteritPerfectUDS.AccessibleDescription = Nothing
		Me.PreteritPerfectUDS.AccessibleName = Nothing
		resources.ApplyResources(Me.PreteritPerfectUDS, "PreteritPerfectUDS")
		Me.PreteritPerfectUDS.BackColor = System.Drawing.SystemColors.Window
		Me.PreteritPerfectUDS.BackgroundImage = Nothing
		Me.PreteritPerfectUDS.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.PreteritPerfectUDS.ForeColor = System.Drawing.SystemColors.WindowText
		Me.PreteritPerfectUDS.Name = "PreteritPerfectUDS"
		Me.ToolTip1.SetToolTip(Me.PreteritPerfectUDS, resources.GetString("PreteritPerfectUDS.ToolTip"))
		'
		'PreteritPerfectYO
		'
		Me.PreteritPerfectYO.AcceptsReturn = True
		Me.PreteritPerfectYO.AccessibleDescription = Nothing
		Me.PreteritPerfectYO.AccessibleName = Nothing
		resources.ApplyResources(Me.PreteritPerfectYO, "PreteritPerfectYO")
		Me.PreteritPerfectYO.BackColor = System.Drawing.SystemColors.Window
		Me.PreteritPerfectYO.BackgroundImage = Nothing
		Me.PreteritPerfectYO.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.PreteritPerfectYO.ForeColor = System.Drawing.SystemColors.WindowText
		Me.PreteritPerfectYO.Name = "PreteritPerfectYO"
		Me.ToolTip1.SetToolTip(Me.PreteritPerfectYO, resources.GetString("PreteritPerfectYO.ToolTip"))
		'
		'PastPerfectTU
		'
		Me.PastPerfectTU.AcceptsReturn = True
		Me.PastPerfectTU.AccessibleDescription = Nothing
		Me.PastPerfectTU.AccessibleName = Nothing
		resources.ApplyResources(Me.PastPerfectTU, "PastPerfectTU")
		Me.PastPerfectTU.BackColor = System.Drawing.SystemColors.Window
		Me.PastPerfectTU.BackgroundImage = Nothing
		Me.PastPerfectTU.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.PastPerfectTU.ForeColor = System.Drawing.SystemColors.WindowText
		Me.PastPerfectTU.Name = "PastPerfectTU"
		Me.ToolTip1.SetToolTip(Me.PastPerfectTU, resources.GetString("PastPerfectTU.ToolTip"))
		'
		'PastPerfectUD
		'
		Me.PastPerfectUD.AcceptsReturn = True
		Me.PastPerfectUD.AccessibleDescription = Nothing
		Me.PastPerfectUD.AccessibleName = Nothing
		resources.ApplyResources(Me.PastPerfectUD, "PastPerfectUD")
		Me.PastPerfectUD.BackColor = System.Drawing.SystemColors.Window
		Me.PastPerfectUD.BackgroundImage = Nothing
		Me.PastPerfectUD.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.PastPerfectUD.ForeColor = System.Drawing.SystemColors.WindowText
		Me.PastPerfectUD.Name = "PastPerfectUD"
		Me.ToolTip1.SetToolTip(Me.PastPerfectUD, resources.GetString("PastPerfectUD.ToolTip"))
		'
		'PastPerfectNOSOTROS
		'
		Me.PastPerfectNOSOTROS.AcceptsReturn = True
		Me.PastPerfectNOSOTROS.AccessibleDescription = Nothing
		Me.PastPerfectNOSOTROS.AccessibleName = Nothing
		resources.ApplyResources(Me.PastPerfectNOSOTROS, "PastPerfectNOSOTROS")
		Me.PastPerfectNOSOTROS.BackColor = System.Drawing.SystemColors.Window
		Me.PastPerfectNOSOTROS.BackgroundImage = Nothing
		Me.PastPerfectNOSOTROS.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.PastPerfectNOSOTROS.ForeColor = System.Drawing.SystemColors.WindowText
		Me.PastPerfectNOSOTROS.Name = "PastPerfectNOSOTROS"
		Me.ToolTip1.SetToolTip(Me.PastPerfectNOSOTROS, resources.GetString("PastPerfectNOSOTROS.ToolTip"))
		'
		'PastPerfectVOSOTROS
		'
		Me.PastPerfectVOSOTROS.AcceptsReturn = True
		Me.PastPerfectVOSOTROS.AccessibleDescription = Nothing
		Me.PastPerfectVOSOTROS.AccessibleName = Nothing
		resources.ApplyResources(Me.PastPerfectVOSOTROS, "PastPerfectVOSOTROS")
		Me.PastPerfectVOSOTROS.BackColor = System.Drawing.SystemColors.Window
		Me.PastPerfectVOSOTROS.BackgroundImage = Nothing
		Me.PastPerfectVOSOTROS.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.PastPerfectVOSOTROS.ForeColor = System.Drawing.SystemColors.WindowText
		Me.PastPerfectVOSOTROS.Name = "PastPerfectVOSOTROS"
		Me.ToolTip1.SetToolTip(Me.PastPerfectVOSOTROS, resources.GetString("PastPerfectVOSOTROS.ToolTip"))
		'
		'PastPerfectUDS
		'
		Me.PastPerfectUDS.AcceptsReturn = True
		Me.PastPerfectUDS.AccessibleDescription = Nothing
		Me.PastPerfectUDS.AccessibleName = Nothing
		resources.ApplyResources(Me.PastPerfectUDS, "PastPerfectUDS")
		Me.PastPerfectUDS.BackColor = System.Drawing.SystemColors.Window
		Me.PastPerfectUDS.BackgroundImage = Nothing
		Me.PastPerfectUDS.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.PastPerfectUDS.ForeColor = System.Drawing.SystemColors.WindowText
		Me.PastPerfectUDS.Name = "PastPerfectUDS"
		Me.ToolTip1.SetToolTip(Me.PastPerfectUDS, resources.GetString("PastPerfectUDS.ToolTip"))
		'
		'PastPerfectYO
		'
		Me.PastPerfectYO.AcceptsReturn = True
		Me.PastPerfectYO.AccessibleDescription = Nothing
		Me.PastPerfectYO.AccessibleName = Nothing
		resources.ApplyResources(Me.PastPerfectYO, "PastPerfectYO")
		Me.PastPerfectYO.BackColor = System.Drawing.SystemColors.Window
		Me.PastPerfectYO.BackgroundImage = Nothing
		Me.PastPerfectYO.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.PastPerfectYO.ForeColor = System.Drawing.SystemColors.WindowText
		Me.PastPerfectYO.Name = "PastPerfectYO"
		Me.ToolTip1.SetToolTip(Me.PastPerfectYO, resources.GetString("PastPerfectYO.ToolTip"))
		'
		'btnCancel
		'
		Me.btnCancel.AccessibleDescription = Nothing
		Me.btnCancel.AccessibleName = Nothing
		resources.ApplyResources(Me.btnCancel, "btnCancel")
		Me.btnCancel.BackgroundImage = Nothing
		Me.btnCancel.Font = Nothing
		Me.btnCancel.Name = "btnCancel"
		Me.btnCancel.TabStop = False
		Me.ToolTip1.SetToolTip(Me.btnCancel, resources.GetString("btnCancel.ToolTip"))
		Me.btnCancel.UseVisualStyleBackColor = True
		'
		'btnSave
		'
		Me.btnSave.AccessibleDescription = Nothing
		Me.btnSave.AccessibleName = Nothing
		resources.ApplyResources(Me.btnSave, "btnSave")
		Me.btnSave.BackgroundImage = Nothing
		Me.btnSave.Font = Nothing
		Me.btnSave.Name = "btnSave"
		Me.btnSave.TabStop = False
		Me.ToolTip1.SetToolTip(Me.btnSave, resources.GetString("btnSave.ToolTip"))
		Me.btnSave.UseVisualStyleBackColor = True
		'
		'btnEdit
		'
		Me.btnEdit.AccessibleDescription = Nothing
		Me.btnEdit.AccessibleName = Nothing
		resources.ApplyResources(Me.btnEdit, "btnEdit")
		Me.btnEdit.BackgroundImage = Nothing
		Me.btnEdit.Font = Nothing
		Me.btnEdit.Name = "btnEdit"
		Me.btnEdit.TabStop = False
		Me.ToolTip1.SetToolTip(Me.btnEdit, resources.GetString("btnEdit.ToolTip"))
		Me.btnEdit.UseVisualStyleBackColor = True
		'
		'btnAddNew
		'
		Me.btnAddNew.AccessibleDescription = Nothing
		Me.btnAddNew.AccessibleName = Nothing
		resources.ApplyResources(Me.btnAddNew, "btnAddNew")
		Me.btnAddNew.BackgroundImage = Nothing
		Me.btnAddNew.Font = Nothing
		Me.btnAddNew.Name = "btnAddNew"
		Me.btnAddNew.TabStop = False
		Me.ToolTip1.SetToolTip(Me.btnAddNew, resources.GetString("btnAddNew.ToolTip"))
		Me.btnAddNew.UseVisualStyleBackColor = True
		'
		'Label1
		'
		Me.Label1.AccessibleDescription = Nothing
		Me.Label1.AccessibleName = Nothing
		resources.ApplyResources(Me.Label1, "Label1")
		Me.Label1.BackColor = System.Drawing.SystemColors.Control
		Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.Name = "Label1"
		Me.ToolTip1.SetToolTip(Me.Label1, resources.GetString("Label1.ToolTip"))
		'
		'btnClose
		'
		Me.btnClose.AccessibleDescription = Nothing
		Me.btnClose.AccessibleName = Nothing
		resources.ApplyResources(Me.btnClose, "btnClose")
		Me.btnClose.BackgroundImage = Nothing
		Me.btnClose.Font = Nothing
		Me.btnClose.Name = "btnClose"
		Me.btnClose.TabStop = False
		Me.ToolTip1.SetToolTip(Me.btnClose, resources.GetString("btnClose.ToolTip"))
		Me.btnClose.UseVisualStyleBackColor = True
		'
		'btnShowAnswers
		'
		Me.btnShowAnswers.AccessibleDescription = Nothing
		Me.btnShowAnswers.AccessibleName = Nothing
		resources.ApplyResources(Me.btnShowAnswers, "btnShowAnswers")
		Me.btnShowAnswers.BackgroundImage = Nothing
		Me.btnShowAnswers.Font = Nothing
		Me.btnShowAnswers.Name = "btnShowAnswers"
		Me.ToolTip1.SetToolTip(Me.btnShowAnswers, resources.GetString("btnShowAnswers.ToolTip"))
		Me.btnShowAnswers.UseVisualStyleBackColor = True
		'
		'lstVerbs
		'
		Me.lstVerbs.AccessibleDescription = Nothing
		Me.lstVerbs.AccessibleName = Nothing
		resources.ApplyResources(Me.lstVerbs, "lstVerbs")
		Me.lstVerbs.BackgroundImage = Nothing
		Me.lstVerbs.Font = Nothing
		Me.lstVerbs.FormattingEnabled = True
		Me.lstVerbs.Name = "lstVerbs"
		Me.ToolTip1.SetToolTip(Me.lstVerbs, resources.GetString("lstVerbs.ToolTip"))
		'
		'PresentPerfectIndicativeYO
		'
		Me.PresentPerfectIndicativeYO.AcceptsReturn = True
		Me.PresentPerfectIndicativeYO.AccessibleDescription = Nothing
		Me.PresentPerfectIndicativeYO.AccessibleName = Nothing
		resources.ApplyResources(Me.PresentPerfectIndicativeYO, "PresentPerfectIndicativeYO")
		Me.PresentPerfectIndicativeYO.BackColor = System.Drawing.SystemColors.Window
		Me.PresentPerfectIndicativeYO.BackgroundImage = Nothing
		Me.PresentPerfectIndicativeYO.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.PresentPerfectIndicativeYO.ForeColor = System.Drawing.SystemColors.WindowText
		Me.PresentPerfectIndicativeYO.Name = "PresentPerfectIndicativeYO"
		Me.ToolTip1.SetToolTip(Me.PresentPerfectIndicativeYO, resources.GetString("PresentPerfectIndicativeYO.ToolTip"))
		'
		'Line1
		'
		Me.Line1.AccessibleDescription = Nothing
		Me.Line1.AccessibleName = Nothing
		resources.ApplyResources(Me.Line1, "Line1")
		Me.Line1.BackColor = System.Drawing.SystemColors.WindowText
		Me.Line1.Font = Nothing
		Me.Line1.Name = "Line1"
		Me.ToolTip1.SetToolTip(Me.Line1, resources.GetString("Line1.ToolTip"))
		'
		'Label11
		'
		Me.Label11.AccessibleDescription = Nothing
		Me.Label11.AccessibleName = Nothing
		resources.ApplyResources(Me.Label11, "Label11")
		Me.Label11.BackColor = System.Drawing.SystemColors.Control
		Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label11.Name = "Label11"
		Me.ToolTip1.SetToolTip(Me.Label11, resources.GetString("Label11.ToolTip"))
		'
		'txtEng
		'
		Me.txtEng.AcceptsReturn = True
		Me.txtEng.AccessibleDescription = Nothing
		Me.txtEng.AccessibleName = Nothing
		resources.ApplyResources(Me.txtEng, "txtEng")
		Me.txtEng.BackColor = System.Drawing.Color.PaleGreen
		Me.txtEng.BackgroundImage = Nothing
		Me.txtEng.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtEng.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtEng.Name = "txtEng"
		Me.txtEng.TabStop = False
		Me.ToolTip1.SetToolTip(Me.txtEng, resources.GetString("txtEng.ToolTip"))
		'
		'Label12
		'
		Me.Label12.AccessibleDescription = Nothing
		Me.Label12.AccessibleName = Nothing
		resources.ApplyResources(Me.Label12, "Label12")
		Me.Label12.BackColor = System.Drawing.SystemColors.Control
		Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label12.Name = "Label12"
		Me.ToolTip1.SetToolTip(Me.Label12, resources.GetString("Label12.ToolTip"))
		'
		'txtInf
		'
		Me.txtInf.AcceptsReturn = True
		Me.txtInf.AccessibleDescription = Nothing
		Me.txtInf.AccessibleName = Nothing
		resources.ApplyResources(Me.txtInf, "txtInf")
		Me.txtInf.BackColor = System.Drawing.Color.PaleGreen
		Me.txtInf.BackgroundImage = Nothing
		Me.txtInf.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.txtInf.ForeColor = System.Drawing.SystemColors.WindowText
		Me.txtInf.Name = "txtInf"
		Me.txtInf.TabStop = False
		Me.ToolTip1.SetToolTip(Me.txtInf, resources.GetString("txtInf.ToolTip"))
		'
		'frmSpanishRegularVerbsCompound
		'
		Me.AccessibleDescription = Nothing
		Me.AccessibleName = Nothing
		resources.ApplyResources(Me, "$this")
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackgroundImage = Nothing
		Me.Controls.Add(Me.Label11)
		Me.Controls.Add(Me.txtEng)
		Me.Controls.Add(Me.Label12)
		Me.Controls.Add(Me.txtInf)
		Me.Controls.Add(Me.PastPerfectSubjunctiveTU)
		Me.Controls.Add(Me.PastPerfectSubjunctiveUD)
		Me.Controls.Add(Me.PastPerfectSubjunctiveNOSOTROS)
		Me.Controls.Add(Me.PastPerfectSubjunctiveVOSOTROS)
		Me.Controls.Add(Me.PastPerfectSubjunctiveUDS)
		Me.Controls.Add(Me.PastPerfectSubjunctiveYO)
		Me.Controls.Add(Me.PastSubjunctiveTU)
		Me.Controls.Add(Me.PastSubjunctiveUD)
		Me.Controls.Add(Me.PastSubjunctiveNOSOTROS)
		Me.Controls.Add(Me.PastSubjunctiveVOSOTROS)
		Me.Controls.Add(Me.PastSubjunctiveUDS)
		Me.Controls.Add(Me.PastSubjunctiveYO)
		Me.Controls.Add(Me.ConditionalPerfectTU)
		Me.Controls.Add(Me.ConditionalPerfectUD)
		Me.Controls.Add(Me.ConditionalPerfectNOSOTROS)
		Me.Controls.Add(Me.ConditionalPerfectVOSOTROS)
		Me.Controls.Add(Me.ConditionalPerfectUDS)
		Me.Controls.Add(Me.ConditionalPerfectYO)
		Me.Controls.Add(Me.FuturePerfectTU)
		Me.Controls.Add(Me.FuturePerfectUD)
		Me.Controls.Add(Me.FuturePerfectNOSOTROS)
		Me.Controls.Add(Me.FuturePerfectVOSOTROS)
		Me.Controls.Add(Me.FuturePerfectUDS)
		Me.Controls.Add(Me.FuturePerfectYO)
		Me.Controls.Add(Me.PreteritPerfectTU)
		Me.Controls.Add(Me.PreteritPerfectUD)
		Me.Controls.Add(Me.PreteritPerfectNOSOTROS)
		Me.Controls.Add(Me.PreteritPerfectVOSOTROS)
		Me.Controls.Add(Me.PreteritPerfectUDS)
		Me.Controls.Add(Me.PreteritPerfectYO)
		Me.Controls.Add(Me.PastPerfectTU)
		Me.Controls.Add(Me.PastPerfectUD)
		Me.Controls.Add(Me.PastPerfectNOSOTROS)
		Me.Controls.Add(Me.PastPerfectVOSOTROS)
		Me.Controls.Add(Me.PastPerfectUDS)
		Me.Controls.Add(Me.PastPerfectYO)
		Me.Controls.Add(Me.btnCancel)
		Me.Controls.Add(Me.btnSave)
		Me.Controls.Add(Me.btnEdit)
		Me.Controls.Add(Me.btnAddNew)
		Me.Controls.Add(Me.Label1)
		Me.Controls.Add(Me.btnClose)
		Me.Controls.Add(Me.btnShowAnswers)
		Me.Controls.Add(Me.lstVerbs)
		Me.Controls.Add(Me.PresentPerfectIndicativeYO)
		Me.Controls.Add(Me._lblLabels_73)
		Me.Controls.Add(Me._lblLabels_66)
		Me.Controls.Add(Me._lblLabels_59)
		Me.Controls.Add(Me._lblLabels_55)
		Me.Controls.Add(Me._lblLabels_80)
		Me.Controls.Add(Me.PresentPerfectIndicativeTU)
		Me.Controls.Add(Me.PresentPerfectIndicativeUD)
		Me.Controls.Add(Me.PresentPerfectIndicativeNOSOTROS)
		Me.Controls.Add(Me.PresentPerfectIndicativeVOSOTROS)
		Me.Controls.Add(Me.PresentPerfectIndicativeUDS)
		Me.Controls.Add(Me._lblLabels_28)
		Me.Controls.Add(Me._lblLabels_27)
		Me.Controls.Add(Me._lblLabels_26)
		Me.Controls.Add(Me._lblLabels_25)
		Me.Controls.Add(Me._lblLabels_24)
		Me.Controls.Add(Me._lblLabels_23)
		Me.Controls.Add(Me._lblLabels_21)
		Me.Controls.Add(Me._lblLabels_20)
		Me.Controls.Add(Me._lblLabels_19)
		Me.Controls.Add(Me._lblLabels_18)
		Me.Controls.Add(Me._lblLabels_17)
		Me.Controls.Add(Me._lblLabels_16)
		Me.Controls.Add(Me._lblLabels_14)
		Me.Controls.Add(Me._lblLabels_13)
		Me.Controls.Add(Me._lblLabels_12)
		Me.Controls.Add(Me._lblLabels_11)
		Me.Controls.Add(Me._lblLabels_10)
		Me.Controls.Add(Me._lblLabels_9)
		Me.Controls.Add(Me._lblLabels_50)
		Me.Controls.Add(Me._lblLabels_49)
		Me.Controls.Add(Me._lblLabels_41)
		Me.Controls.Add(Me._lblLabels_40)
		Me.Controls.Add(Me._lblLabels_39)
		Me.Controls.Add(Me._lblLabels_36)
		Me.Controls.Add(Me._lblLabels_34)
		Me.Controls.Add(Me._lblLabels_33)
		Me.Controls.Add(Me._lblLabels_32)
		Me.Controls.Add(Me._lblLabels_31)
		Me.Controls.Add(Me._lblLabels_30)
		Me.Controls.Add(Me._lblLabels_29)
		Me.Controls.Add(Me._lblLabels_7)
		Me.Controls.Add(Me._lblLabels_6)
		Me.Controls.Add(Me._lblLabels_5)
		Me.Controls.Add(Me._lblLabels_4)
		Me.Controls.Add(Me._lblLabels_3)
		Me.Controls.Add(Me._lblLabels_2)
		Me.Controls.Add(Me._lblLabels_42)
		Me.Controls.Add(Me._lblLabels_43)
		Me.Controls.Add(Me._lblLabels_44)
		Me.Controls.Add(Me._lblLabels_45)
		Me.Controls.Add(Me._lblLabels_46)
		Me.Controls.Add(Me._lblLabels_47)
		Me.Controls.Add(Me.Line1)
		Me.Controls.Add(Me._lblLabels_94)
		Me.Controls.Add(Me._lblLabels_87)
		Me.Font = Nothing
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "frmSpanishRegularVerbsCompound"
		Me.ToolTip1.SetToolTip(Me, resources.GetString("$this.ToolTip"))
		CType(Me.txtFields, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.lblLabels, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
#End Region 
End Class
