<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHelpHowto
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHelpHowto))
        Me.Button1 = New System.Windows.Forms.Button
        Me.pnlMain = New System.Windows.Forms.Panel
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.LinkLabel4 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel5 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel6 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel7 = New System.Windows.Forms.LinkLabel
        Me.Label6 = New System.Windows.Forms.Label
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel
        Me.Label5 = New System.Windows.Forms.Label
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel
        Me.Label1 = New System.Windows.Forms.Label
        Me.pnlLearning = New System.Windows.Forms.Panel
        Me.LinkLabel13 = New System.Windows.Forms.LinkLabel
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.LinkLabel11 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel8 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel9 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel10 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel12 = New System.Windows.Forms.LinkLabel
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.pnlMastery = New System.Windows.Forms.Panel
        Me.Label16 = New System.Windows.Forms.Label
        Me.LinkLabel3 = New System.Windows.Forms.LinkLabel
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.LinkLabel14 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel15 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel16 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel17 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel18 = New System.Windows.Forms.LinkLabel
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.pnlExpired = New System.Windows.Forms.Panel
        Me.Label19 = New System.Windows.Forms.Label
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.LinkLabel20 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel21 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel22 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel23 = New System.Windows.Forms.LinkLabel
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.pnlRandom = New System.Windows.Forms.Panel
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.LinkLabel19 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel26 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel27 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel28 = New System.Windows.Forms.LinkLabel
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.pnlEdit = New System.Windows.Forms.Panel
        Me.LinkLabel33 = New System.Windows.Forms.LinkLabel
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.LinkLabel24 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel31 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel32 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel34 = New System.Windows.Forms.LinkLabel
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.pnlEdit_MoreHelp = New System.Windows.Forms.Panel
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.LinkLabel29 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel30 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel35 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel36 = New System.Windows.Forms.LinkLabel
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.pnlMain.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.pnlLearning.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.pnlMastery.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.pnlExpired.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.pnlRandom.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.pnlEdit.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.pnlEdit_MoreHelp.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button1.Location = New System.Drawing.Point(801, 397)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(55, 23)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "&Close"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'pnlMain
        '
        Me.pnlMain.BackColor = System.Drawing.SystemColors.Window
        Me.pnlMain.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlMain.Controls.Add(Me.GroupBox1)
        Me.pnlMain.Controls.Add(Me.Label6)
        Me.pnlMain.Controls.Add(Me.LinkLabel2)
        Me.pnlMain.Controls.Add(Me.Label5)
        Me.pnlMain.Controls.Add(Me.LinkLabel1)
        Me.pnlMain.Controls.Add(Me.Label1)
        Me.pnlMain.Location = New System.Drawing.Point(5, 6)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(480, 388)
        Me.pnlMain.TabIndex = 10
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.LinkLabel4)
        Me.GroupBox1.Controls.Add(Me.LinkLabel5)
        Me.GroupBox1.Controls.Add(Me.LinkLabel6)
        Me.GroupBox1.Controls.Add(Me.LinkLabel7)
        Me.GroupBox1.Location = New System.Drawing.Point(42, 295)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(393, 71)
        Me.GroupBox1.TabIndex = 19
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "More Information..."
        '
        'LinkLabel4
        '
        Me.LinkLabel4.AutoSize = True
        Me.LinkLabel4.Location = New System.Drawing.Point(190, 21)
        Me.LinkLabel4.Name = "LinkLabel4"
        Me.LinkLabel4.Size = New System.Drawing.Size(194, 13)
        Me.LinkLabel4.TabIndex = 10
        Me.LinkLabel4.TabStop = True
        Me.LinkLabel4.Text = """Random Stack"" doesn't seem random."
        '
        'LinkLabel5
        '
        Me.LinkLabel5.AutoSize = True
        Me.LinkLabel5.Location = New System.Drawing.Point(191, 42)
        Me.LinkLabel5.Name = "LinkLabel5"
        Me.LinkLabel5.Size = New System.Drawing.Size(182, 13)
        Me.LinkLabel5.TabIndex = 9
        Me.LinkLabel5.TabStop = True
        Me.LinkLabel5.Text = "I need a different question answered."
        '
        'LinkLabel6
        '
        Me.LinkLabel6.AutoSize = True
        Me.LinkLabel6.Location = New System.Drawing.Point(19, 42)
        Me.LinkLabel6.Name = "LinkLabel6"
        Me.LinkLabel6.Size = New System.Drawing.Size(143, 13)
        Me.LinkLabel6.TabIndex = 8
        Me.LinkLabel6.TabStop = True
        Me.LinkLabel6.Text = "How do I edit or add stacks?"
        '
        'LinkLabel7
        '
        Me.LinkLabel7.AutoSize = True
        Me.LinkLabel7.Location = New System.Drawing.Point(20, 21)
        Me.LinkLabel7.Name = "LinkLabel7"
        Me.LinkLabel7.Size = New System.Drawing.Size(142, 13)
        Me.LinkLabel7.TabIndex = 6
        Me.LinkLabel7.TabStop = True
        Me.LinkLabel7.Text = "What does ""Expired"" mean?"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(3, 245)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(448, 48)
        Me.Label6.TabIndex = 17
        Me.Label6.Text = resources.GetString("Label6.Text")
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.Location = New System.Drawing.Point(39, 226)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(181, 13)
        Me.LinkLabel2.TabIndex = 16
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "Tell me about the ""Mastery Phase""..."
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(3, 193)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(448, 33)
        Me.Label5.TabIndex = 15
        Me.Label5.Text = "After you have successfully learned the stack, the status will change to ""Learned" & _
            """. If you then choose to study the stack, you will proceed to the ""Mastery Phas" & _
            "e""."
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(39, 176)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(185, 13)
        Me.LinkLabel1.TabIndex = 14
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Tell me about the ""Learning Phase""..."
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(4, 3)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(450, 189)
        Me.Label1.TabIndex = 10
        Me.Label1.Text = resources.GetString("Label1.Text")
        '
        'pnlLearning
        '
        Me.pnlLearning.BackColor = System.Drawing.SystemColors.Window
        Me.pnlLearning.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlLearning.Controls.Add(Me.LinkLabel13)
        Me.pnlLearning.Controls.Add(Me.GroupBox2)
        Me.pnlLearning.Controls.Add(Me.Label7)
        Me.pnlLearning.Controls.Add(Me.Label8)
        Me.pnlLearning.Controls.Add(Me.Label9)
        Me.pnlLearning.Controls.Add(Me.Label10)
        Me.pnlLearning.Controls.Add(Me.Label11)
        Me.pnlLearning.Controls.Add(Me.Label12)
        Me.pnlLearning.Location = New System.Drawing.Point(535, 121)
        Me.pnlLearning.Name = "pnlLearning"
        Me.pnlLearning.Size = New System.Drawing.Size(480, 388)
        Me.pnlLearning.TabIndex = 11
        '
        'LinkLabel13
        '
        Me.LinkLabel13.AutoSize = True
        Me.LinkLabel13.Location = New System.Drawing.Point(39, 258)
        Me.LinkLabel13.Name = "LinkLabel13"
        Me.LinkLabel13.Size = New System.Drawing.Size(181, 13)
        Me.LinkLabel13.TabIndex = 19
        Me.LinkLabel13.TabStop = True
        Me.LinkLabel13.Text = "Tell me about the ""Mastery Phase""..."
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.LinkLabel11)
        Me.GroupBox2.Controls.Add(Me.LinkLabel8)
        Me.GroupBox2.Controls.Add(Me.LinkLabel9)
        Me.GroupBox2.Controls.Add(Me.LinkLabel10)
        Me.GroupBox2.Controls.Add(Me.LinkLabel12)
        Me.GroupBox2.Location = New System.Drawing.Point(42, 288)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(393, 82)
        Me.GroupBox2.TabIndex = 18
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "More Information..."
        '
        'LinkLabel11
        '
        Me.LinkLabel11.AutoSize = True
        Me.LinkLabel11.Location = New System.Drawing.Point(19, 66)
        Me.LinkLabel11.Name = "LinkLabel11"
        Me.LinkLabel11.Size = New System.Drawing.Size(32, 13)
        Me.LinkLabel11.TabIndex = 11
        Me.LinkLabel11.TabStop = True
        Me.LinkLabel11.Text = "Back"
        '
        'LinkLabel8
        '
        Me.LinkLabel8.AutoSize = True
        Me.LinkLabel8.Location = New System.Drawing.Point(190, 21)
        Me.LinkLabel8.Name = "LinkLabel8"
        Me.LinkLabel8.Size = New System.Drawing.Size(194, 13)
        Me.LinkLabel8.TabIndex = 10
        Me.LinkLabel8.TabStop = True
        Me.LinkLabel8.Text = """Random Stack"" doesn't seem random."
        '
        'LinkLabel9
        '
        Me.LinkLabel9.AutoSize = True
        Me.LinkLabel9.Location = New System.Drawing.Point(191, 42)
        Me.LinkLabel9.Name = "LinkLabel9"
        Me.LinkLabel9.Size = New System.Drawing.Size(182, 13)
        Me.LinkLabel9.TabIndex = 9
        Me.LinkLabel9.TabStop = True
        Me.LinkLabel9.Text = "I need a different question answered."
        '
        'LinkLabel10
        '
        Me.LinkLabel10.AutoSize = True
        Me.LinkLabel10.Location = New System.Drawing.Point(19, 42)
        Me.LinkLabel10.Name = "LinkLabel10"
        Me.LinkLabel10.Size = New System.Drawing.Size(143, 13)
        Me.LinkLabel10.TabIndex = 8
        Me.LinkLabel10.TabStop = True
        Me.LinkLabel10.Text = "How do I edit or add stacks?"
        '
        'LinkLabel12
        '
        Me.LinkLabel12.AutoSize = True
        Me.LinkLabel12.Location = New System.Drawing.Point(20, 21)
        Me.LinkLabel12.Name = "LinkLabel12"
        Me.LinkLabel12.Size = New System.Drawing.Size(142, 13)
        Me.LinkLabel12.TabIndex = 6
        Me.LinkLabel12.TabStop = True
        Me.LinkLabel12.Text = "What does ""Expired"" mean?"
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(6, 223)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(448, 48)
        Me.Label7.TabIndex = 17
        Me.Label7.Text = "Once you have learned the stack, the status will change to ""Learned"", meaning you" & _
            "'re ready to go on to the Mastery phase."
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(6, 159)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(448, 59)
        Me.Label8.TabIndex = 15
        Me.Label8.Text = resources.GetString("Label8.Text")
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(6, 111)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(448, 48)
        Me.Label9.TabIndex = 13
        Me.Label9.Text = "Once you have answered each word in the stack correctly five times in a row, the " & _
            "word is marked as learned. Once all of the words in the stack have been learned, " & _
            "you are done with this phase. "
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(6, 63)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(448, 48)
        Me.Label10.TabIndex = 12
        Me.Label10.Text = resources.GetString("Label10.Text")
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(6, 28)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(450, 57)
        Me.Label11.TabIndex = 11
        Me.Label11.Text = "The learning phase is intended to give you a gentle introduction to the words. Thi" & _
            "s is done via a multiple choice quiz."
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(4, 3)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(450, 30)
        Me.Label12.TabIndex = 10
        Me.Label12.Text = "Learning Phase"
        '
        'pnlMastery
        '
        Me.pnlMastery.BackColor = System.Drawing.SystemColors.Window
        Me.pnlMastery.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlMastery.Controls.Add(Me.Label16)
        Me.pnlMastery.Controls.Add(Me.LinkLabel3)
        Me.pnlMastery.Controls.Add(Me.GroupBox3)
        Me.pnlMastery.Controls.Add(Me.Label13)
        Me.pnlMastery.Controls.Add(Me.Label15)
        Me.pnlMastery.Controls.Add(Me.Label17)
        Me.pnlMastery.Controls.Add(Me.Label18)
        Me.pnlMastery.Location = New System.Drawing.Point(506, 8)
        Me.pnlMastery.Name = "pnlMastery"
        Me.pnlMastery.Size = New System.Drawing.Size(480, 388)
        Me.pnlMastery.TabIndex = 12
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(9, 150)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(462, 59)
        Me.Label16.TabIndex = 20
        Me.Label16.Text = resources.GetString("Label16.Text")
        '
        'LinkLabel3
        '
        Me.LinkLabel3.AutoSize = True
        Me.LinkLabel3.Location = New System.Drawing.Point(39, 267)
        Me.LinkLabel3.Name = "LinkLabel3"
        Me.LinkLabel3.Size = New System.Drawing.Size(244, 13)
        Me.LinkLabel3.TabIndex = 19
        Me.LinkLabel3.TabStop = True
        Me.LinkLabel3.Text = "Tell me more about Expiration and Expired Stacks."
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.LinkLabel14)
        Me.GroupBox3.Controls.Add(Me.LinkLabel15)
        Me.GroupBox3.Controls.Add(Me.LinkLabel16)
        Me.GroupBox3.Controls.Add(Me.LinkLabel17)
        Me.GroupBox3.Controls.Add(Me.LinkLabel18)
        Me.GroupBox3.Location = New System.Drawing.Point(42, 288)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(393, 82)
        Me.GroupBox3.TabIndex = 18
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "More Information..."
        '
        'LinkLabel14
        '
        Me.LinkLabel14.AutoSize = True
        Me.LinkLabel14.Location = New System.Drawing.Point(19, 66)
        Me.LinkLabel14.Name = "LinkLabel14"
        Me.LinkLabel14.Size = New System.Drawing.Size(32, 13)
        Me.LinkLabel14.TabIndex = 11
        Me.LinkLabel14.TabStop = True
        Me.LinkLabel14.Text = "Back"
        '
        'LinkLabel15
        '
        Me.LinkLabel15.AutoSize = True
        Me.LinkLabel15.Location = New System.Drawing.Point(190, 21)
        Me.LinkLabel15.Name = "LinkLabel15"
        Me.LinkLabel15.Size = New System.Drawing.Size(194, 13)
        Me.LinkLabel15.TabIndex = 10
        Me.LinkLabel15.TabStop = True
        Me.LinkLabel15.Text = """Random Stack"" doesn't seem random."
        '
        'LinkLabel16
        '
        Me.LinkLabel16.AutoSize = True
        Me.LinkLabel16.Location = New System.Drawing.Point(191, 42)
        Me.LinkLabel16.Name = "LinkLabel16"
        Me.LinkLabel16.Size = New System.Drawing.Size(182, 13)
        Me.LinkLabel16.TabIndex = 9
        Me.LinkLabel16.TabStop = True
        Me.LinkLabel16.Text = "I need a different question answered."
        '
        'LinkLabel17
        '
        Me.LinkLabel17.AutoSize = True
        Me.LinkLabel17.Location = New System.Drawing.Point(19, 42)
        Me.LinkLabel17.Name = "LinkLabel17"
        Me.LinkLabel17.Size = New System.Drawing.Size(143, 13)
        Me.LinkLabel17.TabIndex = 8
        Me.LinkLabel17.TabStop = True
        Me.LinkLabel17.Text = "How do I edit or add stacks?"
        '
        'LinkLabel18
        '
        Me.LinkLabel18.AutoSize = True
        Me.LinkLabel18.Location = New System.Drawing.Point(20, 21)
        Me.LinkLabel18.Name = "LinkLabel18"
        Me.LinkLabel18.Size = New System.Drawing.Size(142, 13)
        Me.LinkLabel18.TabIndex = 6
        Me.LinkLabel18.TabStop = True
        Me.LinkLabel18.Text = "What does ""Expired"" mean?"
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(9, 215)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(448, 48)
        Me.Label13.TabIndex = 17
        Me.Label13.Text = resources.GetString("Label13.Text")
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(9, 85)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(448, 65)
        Me.Label15.TabIndex = 13
        Me.Label15.Text = resources.GetString("Label15.Text")
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(9, 28)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(450, 57)
        Me.Label17.TabIndex = 11
        Me.Label17.Text = resources.GetString("Label17.Text")
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(4, 3)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(450, 30)
        Me.Label18.TabIndex = 10
        Me.Label18.Text = "Mastery Phase"
        '
        'pnlExpired
        '
        Me.pnlExpired.BackColor = System.Drawing.SystemColors.Window
        Me.pnlExpired.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlExpired.Controls.Add(Me.Label19)
        Me.pnlExpired.Controls.Add(Me.GroupBox4)
        Me.pnlExpired.Controls.Add(Me.Label21)
        Me.pnlExpired.Controls.Add(Me.Label22)
        Me.pnlExpired.Controls.Add(Me.Label23)
        Me.pnlExpired.Controls.Add(Me.Label24)
        Me.pnlExpired.Location = New System.Drawing.Point(578, 116)
        Me.pnlExpired.Name = "pnlExpired"
        Me.pnlExpired.Size = New System.Drawing.Size(480, 388)
        Me.pnlExpired.TabIndex = 13
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(8, 155)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(462, 59)
        Me.Label19.TabIndex = 20
        Me.Label19.Text = resources.GetString("Label19.Text")
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.LinkLabel20)
        Me.GroupBox4.Controls.Add(Me.LinkLabel21)
        Me.GroupBox4.Controls.Add(Me.LinkLabel22)
        Me.GroupBox4.Controls.Add(Me.LinkLabel23)
        Me.GroupBox4.Location = New System.Drawing.Point(42, 288)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(393, 82)
        Me.GroupBox4.TabIndex = 18
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "More Information..."
        '
        'LinkLabel20
        '
        Me.LinkLabel20.AutoSize = True
        Me.LinkLabel20.Location = New System.Drawing.Point(19, 66)
        Me.LinkLabel20.Name = "LinkLabel20"
        Me.LinkLabel20.Size = New System.Drawing.Size(32, 13)
        Me.LinkLabel20.TabIndex = 11
        Me.LinkLabel20.TabStop = True
        Me.LinkLabel20.Text = "Back"
        '
        'LinkLabel21
        '
        Me.LinkLabel21.AutoSize = True
        Me.LinkLabel21.Location = New System.Drawing.Point(20, 19)
        Me.LinkLabel21.Name = "LinkLabel21"
        Me.LinkLabel21.Size = New System.Drawing.Size(194, 13)
        Me.LinkLabel21.TabIndex = 10
        Me.LinkLabel21.TabStop = True
        Me.LinkLabel21.Text = """Random Stack"" doesn't seem random."
        '
        'LinkLabel22
        '
        Me.LinkLabel22.AutoSize = True
        Me.LinkLabel22.Location = New System.Drawing.Point(191, 42)
        Me.LinkLabel22.Name = "LinkLabel22"
        Me.LinkLabel22.Size = New System.Drawing.Size(182, 13)
        Me.LinkLabel22.TabIndex = 9
        Me.LinkLabel22.TabStop = True
        Me.LinkLabel22.Text = "I need a different question answered."
        '
        'LinkLabel23
        '
        Me.LinkLabel23.AutoSize = True
        Me.LinkLabel23.Location = New System.Drawing.Point(19, 42)
        Me.LinkLabel23.Name = "LinkLabel23"
        Me.LinkLabel23.Size = New System.Drawing.Size(143, 13)
        Me.LinkLabel23.TabIndex = 8
        Me.LinkLabel23.TabStop = True
        Me.LinkLabel23.Text = "How do I edit or add stacks?"
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(8, 101)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(448, 43)
        Me.Label21.TabIndex = 15
        Me.Label21.Text = resources.GetString("Label21.Text")
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(8, 55)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(448, 48)
        Me.Label22.TabIndex = 13
        Me.Label22.Text = "With the Settings and Preferences menu item (File - Settings and Preferences), y" & _
            "ou can set how many days will pass after mastery before a stack expires (45 by d" & _
            "efault)."
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(8, 28)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(450, 27)
        Me.Label23.TabIndex = 11
        Me.Label23.Text = "Once a stack has been Mastered, it is no longer necessary to study it."
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(4, 3)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(450, 30)
        Me.Label24.TabIndex = 10
        Me.Label24.Text = "Expired Stacks / Stack Expiration"
        '
        'pnlRandom
        '
        Me.pnlRandom.BackColor = System.Drawing.SystemColors.Window
        Me.pnlRandom.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlRandom.Controls.Add(Me.GroupBox5)
        Me.pnlRandom.Controls.Add(Me.Label25)
        Me.pnlRandom.Controls.Add(Me.Label26)
        Me.pnlRandom.Controls.Add(Me.Label27)
        Me.pnlRandom.Controls.Add(Me.Label28)
        Me.pnlRandom.Location = New System.Drawing.Point(621, 281)
        Me.pnlRandom.Name = "pnlRandom"
        Me.pnlRandom.Size = New System.Drawing.Size(480, 388)
        Me.pnlRandom.TabIndex = 14
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.LinkLabel19)
        Me.GroupBox5.Controls.Add(Me.LinkLabel26)
        Me.GroupBox5.Controls.Add(Me.LinkLabel27)
        Me.GroupBox5.Controls.Add(Me.LinkLabel28)
        Me.GroupBox5.Location = New System.Drawing.Point(42, 288)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(393, 82)
        Me.GroupBox5.TabIndex = 18
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "More Information..."
        '
        'LinkLabel19
        '
        Me.LinkLabel19.AutoSize = True
        Me.LinkLabel19.Location = New System.Drawing.Point(19, 66)
        Me.LinkLabel19.Name = "LinkLabel19"
        Me.LinkLabel19.Size = New System.Drawing.Size(32, 13)
        Me.LinkLabel19.TabIndex = 11
        Me.LinkLabel19.TabStop = True
        Me.LinkLabel19.Text = "Back"
        '
        'LinkLabel26
        '
        Me.LinkLabel26.AutoSize = True
        Me.LinkLabel26.Location = New System.Drawing.Point(191, 42)
        Me.LinkLabel26.Name = "LinkLabel26"
        Me.LinkLabel26.Size = New System.Drawing.Size(182, 13)
        Me.LinkLabel26.TabIndex = 9
        Me.LinkLabel26.TabStop = True
        Me.LinkLabel26.Text = "I need a different question answered."
        '
        'LinkLabel27
        '
        Me.LinkLabel27.AutoSize = True
        Me.LinkLabel27.Location = New System.Drawing.Point(19, 42)
        Me.LinkLabel27.Name = "LinkLabel27"
        Me.LinkLabel27.Size = New System.Drawing.Size(143, 13)
        Me.LinkLabel27.TabIndex = 8
        Me.LinkLabel27.TabStop = True
        Me.LinkLabel27.Text = "How do I edit or add stacks?"
        '
        'LinkLabel28
        '
        Me.LinkLabel28.AutoSize = True
        Me.LinkLabel28.Location = New System.Drawing.Point(20, 21)
        Me.LinkLabel28.Name = "LinkLabel28"
        Me.LinkLabel28.Size = New System.Drawing.Size(142, 13)
        Me.LinkLabel28.TabIndex = 6
        Me.LinkLabel28.TabStop = True
        Me.LinkLabel28.Text = "What does ""Expired"" mean?"
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(8, 98)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(400, 162)
        Me.Label25.TabIndex = 15
        Me.Label25.Text = resources.GetString("Label25.Text")
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(8, 61)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(400, 48)
        Me.Label26.TabIndex = 13
        Me.Label26.Text = "Firstly, if there are any expired stacks, then a random expired stack will be cho" & _
            "sen for study. (If there was only one expired stack, that stack would be chosen." & _
            ")"
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(8, 28)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(415, 27)
        Me.Label27.TabIndex = 11
        Me.Label27.Text = "When you press the ""Study Random Stack"" button, a set of priorities are considere" & _
            "d."
        '
        'Label28
        '
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(4, 3)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(450, 30)
        Me.Label28.TabIndex = 10
        Me.Label28.Text = """Study Random Stack"" doesn't seem very random."
        '
        'pnlEdit
        '
        Me.pnlEdit.BackColor = System.Drawing.SystemColors.Window
        Me.pnlEdit.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlEdit.Controls.Add(Me.LinkLabel33)
        Me.pnlEdit.Controls.Add(Me.Label20)
        Me.pnlEdit.Controls.Add(Me.Label29)
        Me.pnlEdit.Controls.Add(Me.GroupBox7)
        Me.pnlEdit.Controls.Add(Me.Label35)
        Me.pnlEdit.Controls.Add(Me.Label36)
        Me.pnlEdit.Location = New System.Drawing.Point(511, 3)
        Me.pnlEdit.Name = "pnlEdit"
        Me.pnlEdit.Size = New System.Drawing.Size(480, 388)
        Me.pnlEdit.TabIndex = 15
        '
        'LinkLabel33
        '
        Me.LinkLabel33.AutoSize = True
        Me.LinkLabel33.Location = New System.Drawing.Point(10, 239)
        Me.LinkLabel33.Name = "LinkLabel33"
        Me.LinkLabel33.Size = New System.Drawing.Size(130, 13)
        Me.LinkLabel33.TabIndex = 21
        Me.LinkLabel33.TabStop = True
        Me.LinkLabel33.Text = "How do I use this screen?"
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(10, 190)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(415, 46)
        Me.Label20.TabIndex = 20
        Me.Label20.Text = "If you didn't get to the Edit Mode by adding a stack, just select the stack you'd" & _
            " like to edit from the main screen. Next, choose the ""Stacks"" menu, then ""Edit " & _
            "Selected Stack""."
        '
        'Label29
        '
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(6, 165)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(450, 30)
        Me.Label29.TabIndex = 19
        Me.Label29.Text = "How to Edit Stacks"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.LinkLabel24)
        Me.GroupBox7.Controls.Add(Me.LinkLabel31)
        Me.GroupBox7.Controls.Add(Me.LinkLabel32)
        Me.GroupBox7.Controls.Add(Me.LinkLabel34)
        Me.GroupBox7.Location = New System.Drawing.Point(42, 288)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(393, 82)
        Me.GroupBox7.TabIndex = 18
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "More Information..."
        '
        'LinkLabel24
        '
        Me.LinkLabel24.AutoSize = True
        Me.LinkLabel24.Location = New System.Drawing.Point(191, 21)
        Me.LinkLabel24.Name = "LinkLabel24"
        Me.LinkLabel24.Size = New System.Drawing.Size(194, 13)
        Me.LinkLabel24.TabIndex = 12
        Me.LinkLabel24.TabStop = True
        Me.LinkLabel24.Text = """Random Stack"" doesn't seem random."
        '
        'LinkLabel31
        '
        Me.LinkLabel31.AutoSize = True
        Me.LinkLabel31.Location = New System.Drawing.Point(19, 66)
        Me.LinkLabel31.Name = "LinkLabel31"
        Me.LinkLabel31.Size = New System.Drawing.Size(32, 13)
        Me.LinkLabel31.TabIndex = 11
        Me.LinkLabel31.TabStop = True
        Me.LinkLabel31.Text = "Back"
        '
        'LinkLabel32
        '
        Me.LinkLabel32.AutoSize = True
        Me.LinkLabel32.Location = New System.Drawing.Point(20, 43)
        Me.LinkLabel32.Name = "LinkLabel32"
        Me.LinkLabel32.Size = New System.Drawing.Size(182, 13)
        Me.LinkLabel32.TabIndex = 9
        Me.LinkLabel32.TabStop = True
        Me.LinkLabel32.Text = "I need a different question answered."
        '
        'LinkLabel34
        '
        Me.LinkLabel34.AutoSize = True
        Me.LinkLabel34.Location = New System.Drawing.Point(20, 21)
        Me.LinkLabel34.Name = "LinkLabel34"
        Me.LinkLabel34.Size = New System.Drawing.Size(142, 13)
        Me.LinkLabel34.TabIndex = 6
        Me.LinkLabel34.TabStop = True
        Me.LinkLabel34.Text = "What does ""Expired"" mean?"
        '
        'Label35
        '
        Me.Label35.Location = New System.Drawing.Point(8, 28)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(415, 140)
        Me.Label35.TabIndex = 11
        Me.Label35.Text = resources.GetString("Label35.Text")
        '
        'Label36
        '
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(4, 3)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(450, 30)
        Me.Label36.TabIndex = 10
        Me.Label36.Text = "How to Add Stacks"
        '
        'pnlEdit_MoreHelp
        '
        Me.pnlEdit_MoreHelp.BackColor = System.Drawing.SystemColors.Window
        Me.pnlEdit_MoreHelp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlEdit_MoreHelp.Controls.Add(Me.GroupBox6)
        Me.pnlEdit_MoreHelp.Controls.Add(Me.Label32)
        Me.pnlEdit_MoreHelp.Controls.Add(Me.Label33)
        Me.pnlEdit_MoreHelp.Location = New System.Drawing.Point(194, 16)
        Me.pnlEdit_MoreHelp.Name = "pnlEdit_MoreHelp"
        Me.pnlEdit_MoreHelp.Size = New System.Drawing.Size(480, 388)
        Me.pnlEdit_MoreHelp.TabIndex = 16
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.LinkLabel29)
        Me.GroupBox6.Controls.Add(Me.LinkLabel30)
        Me.GroupBox6.Controls.Add(Me.LinkLabel35)
        Me.GroupBox6.Controls.Add(Me.LinkLabel36)
        Me.GroupBox6.Location = New System.Drawing.Point(42, 288)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(393, 82)
        Me.GroupBox6.TabIndex = 18
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "More Information..."
        '
        'LinkLabel29
        '
        Me.LinkLabel29.AutoSize = True
        Me.LinkLabel29.Location = New System.Drawing.Point(191, 21)
        Me.LinkLabel29.Name = "LinkLabel29"
        Me.LinkLabel29.Size = New System.Drawing.Size(194, 13)
        Me.LinkLabel29.TabIndex = 12
        Me.LinkLabel29.TabStop = True
        Me.LinkLabel29.Text = """Random Stack"" doesn't seem random."
        '
        'LinkLabel30
        '
        Me.LinkLabel30.AutoSize = True
        Me.LinkLabel30.Location = New System.Drawing.Point(19, 66)
        Me.LinkLabel30.Name = "LinkLabel30"
        Me.LinkLabel30.Size = New System.Drawing.Size(32, 13)
        Me.LinkLabel30.TabIndex = 11
        Me.LinkLabel30.TabStop = True
        Me.LinkLabel30.Text = "Back"
        '
        'LinkLabel35
        '
        Me.LinkLabel35.AutoSize = True
        Me.LinkLabel35.Location = New System.Drawing.Point(20, 43)
        Me.LinkLabel35.Name = "LinkLabel35"
        Me.LinkLabel35.Size = New System.Drawing.Size(182, 13)
        Me.LinkLabel35.TabIndex = 9
        Me.LinkLabel35.TabStop = True
        Me.LinkLabel35.Text = "I need a different question answered."
        '
        'LinkLabel36
        '
        Me.LinkLabel36.AutoSize = True
        Me.LinkLabel36.Location = New System.Drawing.Point(20, 21)
        Me.LinkLabel36.Name = "LinkLabel36"
        Me.LinkLabel36.Size = New System.Drawing.Size(142, 13)
        Me.LinkLabel36.TabIndex = 6
        Me.LinkLabel36.TabStop = True
        Me.LinkLabel36.Text = "What does ""Expired"" mean?"
        '
        'Label32
        '
        Me.Label32.Location = New System.Drawing.Point(8, 28)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(415, 254)
        Me.Label32.TabIndex = 11
        Me.Label32.Text = resources.GetString("Label32.Text")
        '
        'Label33
        '
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(4, 3)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(450, 30)
        Me.Label33.TabIndex = 10
        Me.Label33.Text = "How to Use the Editor"
        '
        'frmHelpHowto
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(869, 421)
        Me.Controls.Add(Me.pnlMastery)
        Me.Controls.Add(Me.pnlExpired)
        Me.Controls.Add(Me.pnlEdit_MoreHelp)
        Me.Controls.Add(Me.pnlEdit)
        Me.Controls.Add(Me.pnlLearning)
        Me.Controls.Add(Me.pnlRandom)
        Me.Controls.Add(Me.pnlMain)
        Me.Controls.Add(Me.Button1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmHelpHowto"
        Me.Text = "How to Use the Vocabulary Trainer"
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.pnlLearning.ResumeLayout(False)
        Me.pnlLearning.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.pnlMastery.ResumeLayout(False)
        Me.pnlMastery.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.pnlExpired.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.pnlRandom.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.pnlEdit.ResumeLayout(False)
        Me.pnlEdit.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.pnlEdit_MoreHelp.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents pnlMain As System.Windows.Forms.Panel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents pnlLearning As System.Windows.Forms.Panel
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents LinkLabel8 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel9 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel10 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel12 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel11 As System.Windows.Forms.LinkLabel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents LinkLabel4 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel5 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel6 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel7 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel13 As System.Windows.Forms.LinkLabel
    Friend WithEvents pnlMastery As System.Windows.Forms.Panel
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel3 As System.Windows.Forms.LinkLabel
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents LinkLabel14 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel15 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel16 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel17 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel18 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents pnlExpired As System.Windows.Forms.Panel
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents LinkLabel20 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel21 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel22 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel23 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents pnlRandom As System.Windows.Forms.Panel
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents LinkLabel19 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel26 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel27 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel28 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents pnlEdit As System.Windows.Forms.Panel
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents LinkLabel31 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel32 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel34 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel24 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel33 As System.Windows.Forms.LinkLabel
    Friend WithEvents pnlEdit_MoreHelp As System.Windows.Forms.Panel
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents LinkLabel29 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel30 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel35 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel36 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
End Class
