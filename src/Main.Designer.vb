Partial Class Main
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Main))
        Me.ToolStripContainer1 = New System.Windows.Forms.ToolStripContainer()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.prpbtnexplain = New System.Windows.Forms.Button()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.prpbtnvartopleft = New System.Windows.Forms.ToolStripButton()
        Me.prpbtnvartopright = New System.Windows.Forms.ToolStripButton()
        Me.prpbtnvarbotright = New System.Windows.Forms.ToolStripButton()
        Me.prpbtnvarbotleft = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.prptxtanswer = New System.Windows.Forms.TextBox()
        Me.prpbtnsolve = New System.Windows.Forms.Button()
        Me.prptxtbotright = New System.Windows.Forms.TextBox()
        Me.prptxtbotleft = New System.Windows.Forms.TextBox()
        Me.prptxttopright = New System.Windows.Forms.TextBox()
        Me.prptxttopleft = New System.Windows.Forms.TextBox()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape2 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.frctxtanswer = New System.Windows.Forms.TextBox()
        Me.frcbtnsolve = New System.Windows.Forms.Button()
        Me.frccmbobxop = New System.Windows.Forms.ComboBox()
        Me.frctxtbotright = New System.Windows.Forms.TextBox()
        Me.frctxttopright = New System.Windows.Forms.TextBox()
        Me.frctxtbotleft = New System.Windows.Forms.TextBox()
        Me.frctxttopleft = New System.Windows.Forms.TextBox()
        Me.ToolStrip2 = New System.Windows.Forms.ToolStrip()
        Me.frcbtnadd = New System.Windows.Forms.ToolStripButton()
        Me.frcbtndivide = New System.Windows.Forms.ToolStripButton()
        Me.frcbtnsubtract = New System.Windows.Forms.ToolStripButton()
        Me.frcbtnmultiply = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.prcbtnclear = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.prcbtnsolvetwo = New System.Windows.Forms.Button()
        Me.prctxtmethtwonumbone = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.prctxtmethtwonumbtwo = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.prctxtmethonenumbone = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.prctxtmethonebumbtwo = New System.Windows.Forms.TextBox()
        Me.prcbtnsolveone = New System.Windows.Forms.Button()
        Me.prctxtanswer = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.pytbtnclear = New System.Windows.Forms.Button()
        Me.pyttxtanswer = New System.Windows.Forms.TextBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.ptybtnsolve = New System.Windows.Forms.Button()
        Me.pyttxtc2 = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.pyttxtb2 = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.pyttxta2 = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.pyttxtc = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.pyttxtb = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.pyttxta = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.TabControl2 = New System.Windows.Forms.TabControl()
        Me.TabPage8 = New System.Windows.Forms.TabPage()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.txtgeocneradius = New System.Windows.Forms.TextBox()
        Me.txtgeocneheight = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.txtgeocneanswer = New System.Windows.Forms.TextBox()
        Me.btngeocnesolve = New System.Windows.Forms.Button()
        Me.TabPage12 = New System.Windows.Forms.TabPage()
        Me.chbgeocylvol = New System.Windows.Forms.CheckBox()
        Me.chbgeocylare = New System.Windows.Forms.CheckBox()
        Me.btngeocylsolve = New System.Windows.Forms.Button()
        Me.txtgeocylanswer = New System.Windows.Forms.TextBox()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.txtgeocylradius2 = New System.Windows.Forms.TextBox()
        Me.txtgeocylheight2 = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.txtgeocylradius = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.txtgeocylheight = New System.Windows.Forms.TextBox()
        Me.TabPage13 = New System.Windows.Forms.TabPage()
        Me.chbgeorecper = New System.Windows.Forms.CheckBox()
        Me.chbgeorecare = New System.Windows.Forms.CheckBox()
        Me.btngeorecsolve = New System.Windows.Forms.Button()
        Me.txtgeorecanswer = New System.Windows.Forms.TextBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.txtgeorecperwidth = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.txtgeorecperlength = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.txtgeorecarewidth = New System.Windows.Forms.TextBox()
        Me.txtgeorecarelength = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EditToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClearAllToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MemoryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MemoryRecallToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.WebsiteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProjectPageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripSeparator()
        Me.AboutToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.LicenseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.frcsolvetooltip = New System.Windows.Forms.ToolTip(Me.components)
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripSeparator()
        Me.LearnMathToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExtrasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProbabilityToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CointFlipToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CodeplexToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ZallevikToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripContainer1.ContentPanel.SuspendLayout()
        Me.ToolStripContainer1.TopToolStripPanel.SuspendLayout()
        Me.ToolStripContainer1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.ToolStrip2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.TabControl2.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.TabPage12.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.TabPage13.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStripContainer1
        '
        '
        'ToolStripContainer1.ContentPanel
        '
        Me.ToolStripContainer1.ContentPanel.Controls.Add(Me.TabControl1)
        Me.ToolStripContainer1.ContentPanel.Size = New System.Drawing.Size(471, 275)
        Me.ToolStripContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ToolStripContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStripContainer1.Name = "ToolStripContainer1"
        Me.ToolStripContainer1.Size = New System.Drawing.Size(471, 299)
        Me.ToolStripContainer1.TabIndex = 0
        Me.ToolStripContainer1.Text = "ToolStripContainer1"
        '
        'ToolStripContainer1.TopToolStripPanel
        '
        Me.ToolStripContainer1.TopToolStripPanel.Controls.Add(Me.MenuStrip1)
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(471, 275)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.prpbtnexplain)
        Me.TabPage2.Controls.Add(Me.ToolStrip1)
        Me.TabPage2.Controls.Add(Me.Label2)
        Me.TabPage2.Controls.Add(Me.Label1)
        Me.TabPage2.Controls.Add(Me.prptxtanswer)
        Me.TabPage2.Controls.Add(Me.prpbtnsolve)
        Me.TabPage2.Controls.Add(Me.prptxtbotright)
        Me.TabPage2.Controls.Add(Me.prptxtbotleft)
        Me.TabPage2.Controls.Add(Me.prptxttopright)
        Me.TabPage2.Controls.Add(Me.prptxttopleft)
        Me.TabPage2.Controls.Add(Me.ShapeContainer1)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(463, 249)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Proportion"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'prpbtnexplain
        '
        Me.prpbtnexplain.Location = New System.Drawing.Point(199, 196)
        Me.prpbtnexplain.Name = "prpbtnexplain"
        Me.prpbtnexplain.Size = New System.Drawing.Size(109, 23)
        Me.prpbtnexplain.TabIndex = 9
        Me.prpbtnexplain.Text = "Explain!"
        Me.prpbtnexplain.UseVisualStyleBackColor = True
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.Right
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.prpbtnvartopleft, Me.prpbtnvartopright, Me.prpbtnvarbotright, Me.prpbtnvarbotleft, Me.ToolStripButton1})
        Me.ToolStrip1.Location = New System.Drawing.Point(436, 3)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ToolStrip1.Size = New System.Drawing.Size(24, 243)
        Me.ToolStrip1.TabIndex = 8
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'prpbtnvartopleft
        '
        Me.prpbtnvartopleft.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.prpbtnvartopleft.Image = CType(resources.GetObject("prpbtnvartopleft.Image"), System.Drawing.Image)
        Me.prpbtnvartopleft.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.prpbtnvartopleft.Name = "prpbtnvartopleft"
        Me.prpbtnvartopleft.Size = New System.Drawing.Size(21, 20)
        Me.prpbtnvartopleft.Text = "Top Left"
        '
        'prpbtnvartopright
        '
        Me.prpbtnvartopright.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.prpbtnvartopright.Image = CType(resources.GetObject("prpbtnvartopright.Image"), System.Drawing.Image)
        Me.prpbtnvartopright.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.prpbtnvartopright.Name = "prpbtnvartopright"
        Me.prpbtnvartopright.Size = New System.Drawing.Size(21, 20)
        Me.prpbtnvartopright.Text = "Top Right"
        '
        'prpbtnvarbotright
        '
        Me.prpbtnvarbotright.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.prpbtnvarbotright.Image = CType(resources.GetObject("prpbtnvarbotright.Image"), System.Drawing.Image)
        Me.prpbtnvarbotright.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.prpbtnvarbotright.Name = "prpbtnvarbotright"
        Me.prpbtnvarbotright.Size = New System.Drawing.Size(21, 20)
        Me.prpbtnvarbotright.Text = "Bottom Right"
        '
        'prpbtnvarbotleft
        '
        Me.prpbtnvarbotleft.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.prpbtnvarbotleft.Image = CType(resources.GetObject("prpbtnvarbotleft.Image"), System.Drawing.Image)
        Me.prpbtnvarbotleft.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.prpbtnvarbotleft.Name = "prpbtnvarbotleft"
        Me.prpbtnvarbotleft.Size = New System.Drawing.Size(21, 20)
        Me.prpbtnvarbotleft.Text = "Bottom Left"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(21, 20)
        Me.ToolStripButton1.Text = "ToolStripButton1"
        Me.ToolStripButton1.ToolTipText = "Clear"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(161, 74)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(21, 21)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "="
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(9, 7)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(173, 30)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Proportion Solver"
        '
        'prptxtanswer
        '
        Me.prptxtanswer.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.prptxtanswer.Location = New System.Drawing.Point(35, 165)
        Me.prptxtanswer.Name = "prptxtanswer"
        Me.prptxtanswer.Size = New System.Drawing.Size(100, 22)
        Me.prptxtanswer.TabIndex = 5
        Me.prptxtanswer.Text = "Answer"
        '
        'prpbtnsolve
        '
        Me.prpbtnsolve.Location = New System.Drawing.Point(199, 165)
        Me.prpbtnsolve.Name = "prpbtnsolve"
        Me.prpbtnsolve.Size = New System.Drawing.Size(109, 24)
        Me.prpbtnsolve.TabIndex = 4
        Me.prpbtnsolve.Text = "Solve"
        Me.frcsolvetooltip.SetToolTip(Me.prpbtnsolve, "Press this button to solve the proportion once all of the fields are filled in." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.prpbtnsolve.UseVisualStyleBackColor = True
        '
        'prptxtbotright
        '
        Me.prptxtbotright.Location = New System.Drawing.Point(199, 97)
        Me.prptxtbotright.Name = "prptxtbotright"
        Me.prptxtbotright.Size = New System.Drawing.Size(100, 22)
        Me.prptxtbotright.TabIndex = 3
        '
        'prptxtbotleft
        '
        Me.prptxtbotleft.Location = New System.Drawing.Point(35, 97)
        Me.prptxtbotleft.Name = "prptxtbotleft"
        Me.prptxtbotleft.Size = New System.Drawing.Size(100, 22)
        Me.prptxtbotleft.TabIndex = 2
        '
        'prptxttopright
        '
        Me.prptxttopright.Location = New System.Drawing.Point(199, 50)
        Me.prptxttopright.Name = "prptxttopright"
        Me.prptxttopright.Size = New System.Drawing.Size(100, 22)
        Me.prptxttopright.TabIndex = 1
        '
        'prptxttopleft
        '
        Me.prptxttopleft.Location = New System.Drawing.Point(35, 50)
        Me.prptxttopleft.Name = "prptxttopleft"
        Me.prptxttopleft.Size = New System.Drawing.Size(100, 22)
        Me.prptxttopleft.TabIndex = 0
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(3, 3)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape2, Me.LineShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(457, 243)
        Me.ShapeContainer1.TabIndex = 10
        Me.ShapeContainer1.TabStop = False
        '
        'LineShape2
        '
        Me.LineShape2.Name = "LineShape2"
        Me.LineShape2.X1 = 200
        Me.LineShape2.X2 = 289
        Me.LineShape2.Y1 = 81
        Me.LineShape2.Y2 = 81
        '
        'LineShape1
        '
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = 38
        Me.LineShape1.X2 = 127
        Me.LineShape1.Y1 = 81
        Me.LineShape1.Y2 = 81
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.frctxtanswer)
        Me.TabPage1.Controls.Add(Me.frcbtnsolve)
        Me.TabPage1.Controls.Add(Me.frccmbobxop)
        Me.TabPage1.Controls.Add(Me.frctxtbotright)
        Me.TabPage1.Controls.Add(Me.frctxttopright)
        Me.TabPage1.Controls.Add(Me.frctxtbotleft)
        Me.TabPage1.Controls.Add(Me.frctxttopleft)
        Me.TabPage1.Controls.Add(Me.ToolStrip2)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(463, 249)
        Me.TabPage1.TabIndex = 2
        Me.TabPage1.Text = "Fractions"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'frctxtanswer
        '
        Me.frctxtanswer.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.frctxtanswer.Location = New System.Drawing.Point(35, 165)
        Me.frctxtanswer.Name = "frctxtanswer"
        Me.frctxtanswer.Size = New System.Drawing.Size(100, 22)
        Me.frctxtanswer.TabIndex = 9
        Me.frctxtanswer.Text = "Answer"
        '
        'frcbtnsolve
        '
        Me.frcbtnsolve.Location = New System.Drawing.Point(199, 165)
        Me.frcbtnsolve.Name = "frcbtnsolve"
        Me.frcbtnsolve.Size = New System.Drawing.Size(109, 24)
        Me.frcbtnsolve.TabIndex = 8
        Me.frcbtnsolve.Text = "Solve"
        Me.frcsolvetooltip.SetToolTip(Me.frcbtnsolve, resources.GetString("frcbtnsolve.ToolTip"))
        Me.frcbtnsolve.UseVisualStyleBackColor = True
        '
        'frccmbobxop
        '
        Me.frccmbobxop.FormattingEnabled = True
        Me.frccmbobxop.Items.AddRange(New Object() {"x", "/", "+", "-"})
        Me.frccmbobxop.Location = New System.Drawing.Point(152, 72)
        Me.frccmbobxop.Name = "frccmbobxop"
        Me.frccmbobxop.Size = New System.Drawing.Size(32, 21)
        Me.frccmbobxop.TabIndex = 7
        Me.frccmbobxop.Text = "x"
        Me.frcsolvetooltip.SetToolTip(Me.frccmbobxop, "Select an operation from this box" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & """*"" = Multiplication" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & """/"" = Division" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & """-"" = Subtraction" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & """+"" = Addition")
        '
        'frctxtbotright
        '
        Me.frctxtbotright.Location = New System.Drawing.Point(199, 97)
        Me.frctxtbotright.Name = "frctxtbotright"
        Me.frctxtbotright.Size = New System.Drawing.Size(100, 22)
        Me.frctxtbotright.TabIndex = 5
        Me.frcsolvetooltip.SetToolTip(Me.frctxtbotright, "Enter the denominator here." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'frctxttopright
        '
        Me.frctxttopright.Location = New System.Drawing.Point(199, 50)
        Me.frctxttopright.Name = "frctxttopright"
        Me.frctxttopright.Size = New System.Drawing.Size(100, 22)
        Me.frctxttopright.TabIndex = 4
        Me.frcsolvetooltip.SetToolTip(Me.frctxttopright, "Enter the numerator here.")
        '
        'frctxtbotleft
        '
        Me.frctxtbotleft.Location = New System.Drawing.Point(35, 97)
        Me.frctxtbotleft.Name = "frctxtbotleft"
        Me.frctxtbotleft.Size = New System.Drawing.Size(100, 22)
        Me.frctxtbotleft.TabIndex = 3
        Me.frcsolvetooltip.SetToolTip(Me.frctxtbotleft, "Enter the denominator here.")
        '
        'frctxttopleft
        '
        Me.frctxttopleft.Location = New System.Drawing.Point(35, 50)
        Me.frctxttopleft.Name = "frctxttopleft"
        Me.frctxttopleft.Size = New System.Drawing.Size(100, 22)
        Me.frctxttopleft.TabIndex = 2
        Me.frcsolvetooltip.SetToolTip(Me.frctxttopleft, "Enter the numerator here.")
        '
        'ToolStrip2
        '
        Me.ToolStrip2.Dock = System.Windows.Forms.DockStyle.Right
        Me.ToolStrip2.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.frcbtnadd, Me.frcbtndivide, Me.frcbtnsubtract, Me.frcbtnmultiply, Me.ToolStripButton2})
        Me.ToolStrip2.Location = New System.Drawing.Point(436, 3)
        Me.ToolStrip2.Name = "ToolStrip2"
        Me.ToolStrip2.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ToolStrip2.Size = New System.Drawing.Size(24, 243)
        Me.ToolStrip2.TabIndex = 1
        Me.ToolStrip2.Text = "ToolStrip2"
        '
        'frcbtnadd
        '
        Me.frcbtnadd.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.frcbtnadd.Image = CType(resources.GetObject("frcbtnadd.Image"), System.Drawing.Image)
        Me.frcbtnadd.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.frcbtnadd.Name = "frcbtnadd"
        Me.frcbtnadd.Size = New System.Drawing.Size(21, 20)
        Me.frcbtnadd.Text = "Addition"
        '
        'frcbtndivide
        '
        Me.frcbtndivide.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.frcbtndivide.Image = CType(resources.GetObject("frcbtndivide.Image"), System.Drawing.Image)
        Me.frcbtndivide.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.frcbtndivide.Name = "frcbtndivide"
        Me.frcbtndivide.Size = New System.Drawing.Size(21, 20)
        Me.frcbtndivide.Text = "Division"
        '
        'frcbtnsubtract
        '
        Me.frcbtnsubtract.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.frcbtnsubtract.Image = CType(resources.GetObject("frcbtnsubtract.Image"), System.Drawing.Image)
        Me.frcbtnsubtract.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.frcbtnsubtract.Name = "frcbtnsubtract"
        Me.frcbtnsubtract.Size = New System.Drawing.Size(21, 20)
        Me.frcbtnsubtract.Text = "Subtraction"
        '
        'frcbtnmultiply
        '
        Me.frcbtnmultiply.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.frcbtnmultiply.Image = CType(resources.GetObject("frcbtnmultiply.Image"), System.Drawing.Image)
        Me.frcbtnmultiply.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.frcbtnmultiply.Name = "frcbtnmultiply"
        Me.frcbtnmultiply.Size = New System.Drawing.Size(21, 20)
        Me.frcbtnmultiply.Text = "Multiplication"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton2.Image = CType(resources.GetObject("ToolStripButton2.Image"), System.Drawing.Image)
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(21, 20)
        Me.ToolStripButton2.Text = "Clear"
        Me.ToolStripButton2.ToolTipText = "Clear"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(9, 7)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(149, 30)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Fraction Solver"
        Me.Label3.UseMnemonic = False
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.prcbtnclear)
        Me.TabPage3.Controls.Add(Me.GroupBox2)
        Me.TabPage3.Controls.Add(Me.GroupBox1)
        Me.TabPage3.Controls.Add(Me.prctxtanswer)
        Me.TabPage3.Controls.Add(Me.Label4)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(463, 249)
        Me.TabPage3.TabIndex = 3
        Me.TabPage3.Text = "Percents"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'prcbtnclear
        '
        Me.prcbtnclear.Location = New System.Drawing.Point(324, 185)
        Me.prcbtnclear.Name = "prcbtnclear"
        Me.prcbtnclear.Size = New System.Drawing.Size(125, 23)
        Me.prcbtnclear.TabIndex = 15
        Me.prcbtnclear.Text = "Clear"
        Me.prcbtnclear.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.prcbtnsolvetwo)
        Me.GroupBox2.Controls.Add(Me.prctxtmethtwonumbone)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.prctxtmethtwonumbtwo)
        Me.GroupBox2.Location = New System.Drawing.Point(14, 101)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(441, 50)
        Me.GroupBox2.TabIndex = 14
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Solve with Percent"
        '
        'prcbtnsolvetwo
        '
        Me.prcbtnsolvetwo.Location = New System.Drawing.Point(310, 13)
        Me.prcbtnsolvetwo.Name = "prcbtnsolvetwo"
        Me.prcbtnsolvetwo.Size = New System.Drawing.Size(125, 23)
        Me.prcbtnsolvetwo.TabIndex = 15
        Me.prcbtnsolvetwo.Text = "Solve"
        Me.prcbtnsolvetwo.UseVisualStyleBackColor = True
        '
        'prctxtmethtwonumbone
        '
        Me.prctxtmethtwonumbone.Location = New System.Drawing.Point(55, 15)
        Me.prctxtmethtwonumbone.Name = "prctxtmethtwonumbone"
        Me.prctxtmethtwonumbone.Size = New System.Drawing.Size(89, 22)
        Me.prctxtmethtwonumbone.TabIndex = 3
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(3, 18)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(46, 13)
        Me.Label5.TabIndex = 2
        Me.Label5.Text = "What is"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(150, 18)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(16, 13)
        Me.Label6.TabIndex = 4
        Me.Label6.Text = "%"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(175, 18)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(18, 13)
        Me.Label7.TabIndex = 5
        Me.Label7.Text = "of"
        '
        'prctxtmethtwonumbtwo
        '
        Me.prctxtmethtwonumbtwo.Location = New System.Drawing.Point(196, 15)
        Me.prctxtmethtwonumbtwo.Name = "prctxtmethtwonumbtwo"
        Me.prctxtmethtwonumbtwo.Size = New System.Drawing.Size(106, 22)
        Me.prctxtmethtwonumbtwo.TabIndex = 6
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.prctxtmethonenumbone)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.prctxtmethonebumbtwo)
        Me.GroupBox1.Controls.Add(Me.prcbtnsolveone)
        Me.GroupBox1.Location = New System.Drawing.Point(14, 40)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(441, 55)
        Me.GroupBox1.TabIndex = 13
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Solve for Percent"
        '
        'prctxtmethonenumbone
        '
        Me.prctxtmethonenumbone.Location = New System.Drawing.Point(6, 21)
        Me.prctxtmethonenumbone.Name = "prctxtmethonenumbone"
        Me.prctxtmethonenumbone.Size = New System.Drawing.Size(89, 22)
        Me.prctxtmethonenumbone.TabIndex = 8
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(101, 24)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(70, 13)
        Me.Label9.TabIndex = 9
        Me.Label9.Text = "is what % of"
        '
        'prctxtmethonebumbtwo
        '
        Me.prctxtmethonebumbtwo.Location = New System.Drawing.Point(177, 21)
        Me.prctxtmethonebumbtwo.Name = "prctxtmethonebumbtwo"
        Me.prctxtmethonebumbtwo.Size = New System.Drawing.Size(125, 22)
        Me.prctxtmethonebumbtwo.TabIndex = 10
        '
        'prcbtnsolveone
        '
        Me.prcbtnsolveone.Location = New System.Drawing.Point(310, 19)
        Me.prcbtnsolveone.Name = "prcbtnsolveone"
        Me.prcbtnsolveone.Size = New System.Drawing.Size(125, 23)
        Me.prcbtnsolveone.TabIndex = 11
        Me.prcbtnsolveone.Text = "Solve"
        Me.prcbtnsolveone.UseVisualStyleBackColor = True
        '
        'prctxtanswer
        '
        Me.prctxtanswer.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.prctxtanswer.Location = New System.Drawing.Point(20, 188)
        Me.prctxtanswer.Name = "prctxtanswer"
        Me.prctxtanswer.Size = New System.Drawing.Size(138, 22)
        Me.prctxtanswer.TabIndex = 12
        Me.prctxtanswer.Text = "Answer"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(9, 7)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(145, 30)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "Percent Solver"
        Me.Label4.UseMnemonic = False
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.pytbtnclear)
        Me.TabPage4.Controls.Add(Me.pyttxtanswer)
        Me.TabPage4.Controls.Add(Me.GroupBox3)
        Me.TabPage4.Controls.Add(Me.Label8)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(463, 249)
        Me.TabPage4.TabIndex = 4
        Me.TabPage4.Text = "Pythagorean Theorem"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'pytbtnclear
        '
        Me.pytbtnclear.Location = New System.Drawing.Point(334, 178)
        Me.pytbtnclear.Name = "pytbtnclear"
        Me.pytbtnclear.Size = New System.Drawing.Size(115, 23)
        Me.pytbtnclear.TabIndex = 4
        Me.pytbtnclear.Text = "Clear"
        Me.pytbtnclear.UseVisualStyleBackColor = True
        '
        'pyttxtanswer
        '
        Me.pyttxtanswer.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pyttxtanswer.Location = New System.Drawing.Point(14, 181)
        Me.pyttxtanswer.Name = "pyttxtanswer"
        Me.pyttxtanswer.Size = New System.Drawing.Size(139, 22)
        Me.pyttxtanswer.TabIndex = 3
        Me.pyttxtanswer.Text = "Answer"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.ptybtnsolve)
        Me.GroupBox3.Controls.Add(Me.pyttxtc2)
        Me.GroupBox3.Controls.Add(Me.Label16)
        Me.GroupBox3.Controls.Add(Me.pyttxtb2)
        Me.GroupBox3.Controls.Add(Me.Label15)
        Me.GroupBox3.Controls.Add(Me.pyttxta2)
        Me.GroupBox3.Controls.Add(Me.Label14)
        Me.GroupBox3.Controls.Add(Me.Label13)
        Me.GroupBox3.Controls.Add(Me.pyttxtc)
        Me.GroupBox3.Controls.Add(Me.Label12)
        Me.GroupBox3.Controls.Add(Me.pyttxtb)
        Me.GroupBox3.Controls.Add(Me.Label11)
        Me.GroupBox3.Controls.Add(Me.Label10)
        Me.GroupBox3.Controls.Add(Me.pyttxta)
        Me.GroupBox3.Location = New System.Drawing.Point(7, 41)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(448, 113)
        Me.GroupBox3.TabIndex = 2
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Enter the known sides of the Triangle, ""x"" representing the variable"
        '
        'ptybtnsolve
        '
        Me.ptybtnsolve.Location = New System.Drawing.Point(327, 71)
        Me.ptybtnsolve.Name = "ptybtnsolve"
        Me.ptybtnsolve.Size = New System.Drawing.Size(115, 23)
        Me.ptybtnsolve.TabIndex = 13
        Me.ptybtnsolve.Text = "Solve"
        Me.frcsolvetooltip.SetToolTip(Me.ptybtnsolve, resources.GetString("ptybtnsolve.ToolTip"))
        Me.ptybtnsolve.UseVisualStyleBackColor = True
        '
        'pyttxtc2
        '
        Me.pyttxtc2.Location = New System.Drawing.Point(250, 73)
        Me.pyttxtc2.Name = "pyttxtc2"
        Me.pyttxtc2.Size = New System.Drawing.Size(38, 22)
        Me.pyttxtc2.TabIndex = 12
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(205, 76)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(39, 13)
        Me.Label16.TabIndex = 11
        Me.Label16.Text = "C^2 ="
        '
        'pyttxtb2
        '
        Me.pyttxtb2.Location = New System.Drawing.Point(152, 73)
        Me.pyttxtb2.Name = "pyttxtb2"
        Me.pyttxtb2.Size = New System.Drawing.Size(36, 22)
        Me.pyttxtb2.TabIndex = 10
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(107, 76)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(39, 13)
        Me.Label15.TabIndex = 9
        Me.Label15.Text = "B^2 ="
        '
        'pyttxta2
        '
        Me.pyttxta2.Location = New System.Drawing.Point(46, 73)
        Me.pyttxta2.Name = "pyttxta2"
        Me.pyttxta2.Size = New System.Drawing.Size(41, 22)
        Me.pyttxta2.TabIndex = 8
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(6, 76)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(39, 13)
        Me.Label14.TabIndex = 7
        Me.Label14.Text = "A^2 ="
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(123, 51)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(23, 13)
        Me.Label13.TabIndex = 6
        Me.Label13.Text = "OR"
        '
        'pyttxtc
        '
        Me.pyttxtc.Location = New System.Drawing.Point(205, 22)
        Me.pyttxtc.Name = "pyttxtc"
        Me.pyttxtc.Size = New System.Drawing.Size(39, 22)
        Me.pyttxtc.TabIndex = 5
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(174, 25)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(25, 13)
        Me.Label12.TabIndex = 4
        Me.Label12.Text = "C ="
        '
        'pyttxtb
        '
        Me.pyttxtb.Location = New System.Drawing.Point(123, 22)
        Me.pyttxtb.Name = "pyttxtb"
        Me.pyttxtb.Size = New System.Drawing.Size(45, 22)
        Me.pyttxtb.TabIndex = 3
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(92, 25)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(25, 13)
        Me.Label11.TabIndex = 2
        Me.Label11.Text = "B ="
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(4, 25)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(25, 13)
        Me.Label10.TabIndex = 1
        Me.Label10.Text = "A ="
        '
        'pyttxta
        '
        Me.pyttxta.Location = New System.Drawing.Point(31, 22)
        Me.pyttxta.Name = "pyttxta"
        Me.pyttxta.Size = New System.Drawing.Size(38, 22)
        Me.pyttxta.TabIndex = 0
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(9, 7)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(218, 30)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "Pythagorean Theorem"
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.TabControl2)
        Me.TabPage5.Controls.Add(Me.Label18)
        Me.TabPage5.Controls.Add(Me.Label17)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(463, 249)
        Me.TabPage5.TabIndex = 5
        Me.TabPage5.Text = "Geo"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'TabControl2
        '
        Me.TabControl2.Controls.Add(Me.TabPage8)
        Me.TabControl2.Controls.Add(Me.TabPage12)
        Me.TabControl2.Controls.Add(Me.TabPage13)
        Me.TabControl2.Location = New System.Drawing.Point(8, 40)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.Size = New System.Drawing.Size(447, 201)
        Me.TabControl2.TabIndex = 5
        '
        'TabPage8
        '
        Me.TabPage8.Controls.Add(Me.GroupBox6)
        Me.TabPage8.Controls.Add(Me.txtgeocneanswer)
        Me.TabPage8.Controls.Add(Me.btngeocnesolve)
        Me.TabPage8.Location = New System.Drawing.Point(4, 22)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Size = New System.Drawing.Size(439, 175)
        Me.TabPage8.TabIndex = 0
        Me.TabPage8.Text = "Cone"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.txtgeocneradius)
        Me.GroupBox6.Controls.Add(Me.txtgeocneheight)
        Me.GroupBox6.Controls.Add(Me.Label24)
        Me.GroupBox6.Controls.Add(Me.Label23)
        Me.GroupBox6.Location = New System.Drawing.Point(8, 3)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(428, 130)
        Me.GroupBox6.TabIndex = 2
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Volume"
        '
        'txtgeocneradius
        '
        Me.txtgeocneradius.Location = New System.Drawing.Point(190, 81)
        Me.txtgeocneradius.Name = "txtgeocneradius"
        Me.txtgeocneradius.Size = New System.Drawing.Size(146, 22)
        Me.txtgeocneradius.TabIndex = 3
        '
        'txtgeocneheight
        '
        Me.txtgeocneheight.Location = New System.Drawing.Point(106, 31)
        Me.txtgeocneheight.Name = "txtgeocneheight"
        Me.txtgeocneheight.Size = New System.Drawing.Size(230, 22)
        Me.txtgeocneheight.TabIndex = 2
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(11, 84)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(170, 13)
        Me.Label24.TabIndex = 1
        Me.Label24.Text = "Radius of the Base of the Cone:"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(11, 34)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(89, 13)
        Me.Label23.TabIndex = 0
        Me.Label23.Text = "Height of Cone:"
        '
        'txtgeocneanswer
        '
        Me.txtgeocneanswer.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtgeocneanswer.Location = New System.Drawing.Point(8, 141)
        Me.txtgeocneanswer.Name = "txtgeocneanswer"
        Me.txtgeocneanswer.Size = New System.Drawing.Size(100, 22)
        Me.txtgeocneanswer.TabIndex = 1
        Me.txtgeocneanswer.Text = "Answer"
        '
        'btngeocnesolve
        '
        Me.btngeocnesolve.Location = New System.Drawing.Point(320, 139)
        Me.btngeocnesolve.Name = "btngeocnesolve"
        Me.btngeocnesolve.Size = New System.Drawing.Size(116, 23)
        Me.btngeocnesolve.TabIndex = 0
        Me.btngeocnesolve.Text = "Solve"
        Me.btngeocnesolve.UseVisualStyleBackColor = True
        '
        'TabPage12
        '
        Me.TabPage12.Controls.Add(Me.chbgeocylvol)
        Me.TabPage12.Controls.Add(Me.chbgeocylare)
        Me.TabPage12.Controls.Add(Me.btngeocylsolve)
        Me.TabPage12.Controls.Add(Me.txtgeocylanswer)
        Me.TabPage12.Controls.Add(Me.GroupBox8)
        Me.TabPage12.Controls.Add(Me.GroupBox7)
        Me.TabPage12.Location = New System.Drawing.Point(4, 22)
        Me.TabPage12.Name = "TabPage12"
        Me.TabPage12.Size = New System.Drawing.Size(439, 175)
        Me.TabPage12.TabIndex = 4
        Me.TabPage12.Text = "Cylinder"
        Me.TabPage12.UseVisualStyleBackColor = True
        '
        'chbgeocylvol
        '
        Me.chbgeocylvol.AutoSize = True
        Me.chbgeocylvol.Location = New System.Drawing.Point(12, 89)
        Me.chbgeocylvol.Name = "chbgeocylvol"
        Me.chbgeocylvol.Size = New System.Drawing.Size(15, 14)
        Me.chbgeocylvol.TabIndex = 5
        Me.chbgeocylvol.UseVisualStyleBackColor = True
        '
        'chbgeocylare
        '
        Me.chbgeocylare.AutoSize = True
        Me.chbgeocylare.Location = New System.Drawing.Point(12, 24)
        Me.chbgeocylare.Name = "chbgeocylare"
        Me.chbgeocylare.Size = New System.Drawing.Size(15, 14)
        Me.chbgeocylare.TabIndex = 4
        Me.chbgeocylare.UseVisualStyleBackColor = True
        '
        'btngeocylsolve
        '
        Me.btngeocylsolve.Enabled = False
        Me.btngeocylsolve.Location = New System.Drawing.Point(319, 138)
        Me.btngeocylsolve.Name = "btngeocylsolve"
        Me.btngeocylsolve.Size = New System.Drawing.Size(117, 23)
        Me.btngeocylsolve.TabIndex = 3
        Me.btngeocylsolve.Text = "Solve"
        Me.btngeocylsolve.UseVisualStyleBackColor = True
        '
        'txtgeocylanswer
        '
        Me.txtgeocylanswer.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtgeocylanswer.Location = New System.Drawing.Point(8, 141)
        Me.txtgeocylanswer.Name = "txtgeocylanswer"
        Me.txtgeocylanswer.Size = New System.Drawing.Size(100, 22)
        Me.txtgeocylanswer.TabIndex = 2
        Me.txtgeocylanswer.Text = "Answer"
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.Label27)
        Me.GroupBox8.Controls.Add(Me.txtgeocylradius2)
        Me.GroupBox8.Controls.Add(Me.txtgeocylheight2)
        Me.GroupBox8.Controls.Add(Me.Label28)
        Me.GroupBox8.Location = New System.Drawing.Point(33, 68)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(406, 67)
        Me.GroupBox8.TabIndex = 1
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Volume"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(7, 21)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(106, 13)
        Me.Label27.TabIndex = 7
        Me.Label27.Text = "Radius of the Base:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'txtgeocylradius2
        '
        Me.txtgeocylradius2.Location = New System.Drawing.Point(119, 18)
        Me.txtgeocylradius2.Name = "txtgeocylradius2"
        Me.txtgeocylradius2.Size = New System.Drawing.Size(100, 22)
        Me.txtgeocylradius2.TabIndex = 6
        '
        'txtgeocylheight2
        '
        Me.txtgeocylheight2.Location = New System.Drawing.Point(303, 18)
        Me.txtgeocylheight2.Name = "txtgeocylheight2"
        Me.txtgeocylheight2.Size = New System.Drawing.Size(100, 22)
        Me.txtgeocylheight2.TabIndex = 4
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(252, 21)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(45, 13)
        Me.Label28.TabIndex = 5
        Me.Label28.Text = "Height:"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Label26)
        Me.GroupBox7.Controls.Add(Me.txtgeocylradius)
        Me.GroupBox7.Controls.Add(Me.Label25)
        Me.GroupBox7.Controls.Add(Me.txtgeocylheight)
        Me.GroupBox7.Location = New System.Drawing.Point(33, 3)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(403, 59)
        Me.GroupBox7.TabIndex = 0
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Surface Area"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(7, 21)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(106, 13)
        Me.Label26.TabIndex = 3
        Me.Label26.Text = "Radius of the Base:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'txtgeocylradius
        '
        Me.txtgeocylradius.Location = New System.Drawing.Point(119, 18)
        Me.txtgeocylradius.Name = "txtgeocylradius"
        Me.txtgeocylradius.Size = New System.Drawing.Size(100, 22)
        Me.txtgeocylradius.TabIndex = 2
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(252, 21)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(45, 13)
        Me.Label25.TabIndex = 1
        Me.Label25.Text = "Height:"
        '
        'txtgeocylheight
        '
        Me.txtgeocylheight.Location = New System.Drawing.Point(303, 18)
        Me.txtgeocylheight.Name = "txtgeocylheight"
        Me.txtgeocylheight.Size = New System.Drawing.Size(100, 22)
        Me.txtgeocylheight.TabIndex = 0
        '
        'TabPage13
        '
        Me.TabPage13.Controls.Add(Me.chbgeorecper)
        Me.TabPage13.Controls.Add(Me.chbgeorecare)
        Me.TabPage13.Controls.Add(Me.btngeorecsolve)
        Me.TabPage13.Controls.Add(Me.txtgeorecanswer)
        Me.TabPage13.Controls.Add(Me.GroupBox5)
        Me.TabPage13.Controls.Add(Me.GroupBox4)
        Me.TabPage13.Location = New System.Drawing.Point(4, 22)
        Me.TabPage13.Name = "TabPage13"
        Me.TabPage13.Size = New System.Drawing.Size(439, 175)
        Me.TabPage13.TabIndex = 5
        Me.TabPage13.Text = "Rectangle"
        Me.TabPage13.UseVisualStyleBackColor = True
        '
        'chbgeorecper
        '
        Me.chbgeorecper.AutoSize = True
        Me.chbgeorecper.Location = New System.Drawing.Point(11, 106)
        Me.chbgeorecper.Name = "chbgeorecper"
        Me.chbgeorecper.Size = New System.Drawing.Size(15, 14)
        Me.chbgeorecper.TabIndex = 5
        Me.chbgeorecper.UseVisualStyleBackColor = True
        '
        'chbgeorecare
        '
        Me.chbgeorecare.AutoSize = True
        Me.chbgeorecare.Location = New System.Drawing.Point(11, 25)
        Me.chbgeorecare.Name = "chbgeorecare"
        Me.chbgeorecare.Size = New System.Drawing.Size(15, 14)
        Me.chbgeorecare.TabIndex = 4
        Me.chbgeorecare.UseVisualStyleBackColor = True
        '
        'btngeorecsolve
        '
        Me.btngeorecsolve.Enabled = False
        Me.btngeorecsolve.Location = New System.Drawing.Point(320, 139)
        Me.btngeorecsolve.Name = "btngeorecsolve"
        Me.btngeorecsolve.Size = New System.Drawing.Size(116, 23)
        Me.btngeorecsolve.TabIndex = 3
        Me.btngeorecsolve.Text = "Solve"
        Me.btngeorecsolve.UseVisualStyleBackColor = True
        '
        'txtgeorecanswer
        '
        Me.txtgeorecanswer.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtgeorecanswer.Location = New System.Drawing.Point(11, 141)
        Me.txtgeorecanswer.Name = "txtgeorecanswer"
        Me.txtgeorecanswer.Size = New System.Drawing.Size(100, 22)
        Me.txtgeorecanswer.TabIndex = 2
        Me.txtgeorecanswer.Text = "Answer"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.txtgeorecperwidth)
        Me.GroupBox5.Controls.Add(Me.Label22)
        Me.GroupBox5.Controls.Add(Me.txtgeorecperlength)
        Me.GroupBox5.Controls.Add(Me.Label21)
        Me.GroupBox5.Location = New System.Drawing.Point(47, 76)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(389, 58)
        Me.GroupBox5.TabIndex = 1
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Perimeter"
        '
        'txtgeorecperwidth
        '
        Me.txtgeorecperwidth.Location = New System.Drawing.Point(243, 27)
        Me.txtgeorecperwidth.Name = "txtgeorecperwidth"
        Me.txtgeorecperwidth.Size = New System.Drawing.Size(109, 22)
        Me.txtgeorecperwidth.TabIndex = 3
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(195, 30)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(42, 13)
        Me.Label22.TabIndex = 2
        Me.Label22.Text = "Width:"
        '
        'txtgeorecperlength
        '
        Me.txtgeorecperlength.Location = New System.Drawing.Point(59, 27)
        Me.txtgeorecperlength.Name = "txtgeorecperlength"
        Me.txtgeorecperlength.Size = New System.Drawing.Size(107, 22)
        Me.txtgeorecperlength.TabIndex = 1
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(9, 30)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(46, 13)
        Me.Label21.TabIndex = 0
        Me.Label21.Text = "Length:"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.txtgeorecarewidth)
        Me.GroupBox4.Controls.Add(Me.txtgeorecarelength)
        Me.GroupBox4.Controls.Add(Me.Label20)
        Me.GroupBox4.Controls.Add(Me.Label19)
        Me.GroupBox4.Location = New System.Drawing.Point(47, 3)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(389, 66)
        Me.GroupBox4.TabIndex = 0
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Area"
        '
        'txtgeorecarewidth
        '
        Me.txtgeorecarewidth.Location = New System.Drawing.Point(243, 19)
        Me.txtgeorecarewidth.Name = "txtgeorecarewidth"
        Me.txtgeorecarewidth.Size = New System.Drawing.Size(109, 22)
        Me.txtgeorecarewidth.TabIndex = 3
        '
        'txtgeorecarelength
        '
        Me.txtgeorecarelength.Location = New System.Drawing.Point(59, 19)
        Me.txtgeorecarelength.Name = "txtgeorecarelength"
        Me.txtgeorecarelength.Size = New System.Drawing.Size(107, 22)
        Me.txtgeorecarelength.TabIndex = 2
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(195, 22)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(42, 13)
        Me.Label20.TabIndex = 1
        Me.Label20.Text = "Width:"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(7, 22)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(46, 13)
        Me.Label19.TabIndex = 0
        Me.Label19.Text = "Length:"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(17, 99)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(0, 13)
        Me.Label18.TabIndex = 4
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(9, 7)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(149, 30)
        Me.Label17.TabIndex = 0
        Me.Label17.Text = "Geo Calculator"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Dock = System.Windows.Forms.DockStyle.None
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.EditToolStripMenuItem, Me.MemoryToolStripMenuItem, Me.ExtrasToolStripMenuItem, Me.HelpToolStripMenuItem2})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.MenuStrip1.Size = New System.Drawing.Size(471, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(92, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'EditToolStripMenuItem
        '
        Me.EditToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ClearAllToolStripMenuItem})
        Me.EditToolStripMenuItem.Name = "EditToolStripMenuItem"
        Me.EditToolStripMenuItem.Size = New System.Drawing.Size(39, 20)
        Me.EditToolStripMenuItem.Text = "Edit"
        '
        'ClearAllToolStripMenuItem
        '
        Me.ClearAllToolStripMenuItem.Name = "ClearAllToolStripMenuItem"
        Me.ClearAllToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.ClearAllToolStripMenuItem.Text = "Clear All"
        '
        'MemoryToolStripMenuItem
        '
        Me.MemoryToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MToolStripMenuItem, Me.MToolStripMenuItem1, Me.MemoryRecallToolStripMenuItem})
        Me.MemoryToolStripMenuItem.Name = "MemoryToolStripMenuItem"
        Me.MemoryToolStripMenuItem.Size = New System.Drawing.Size(64, 20)
        Me.MemoryToolStripMenuItem.Text = "Memory"
        '
        'MToolStripMenuItem
        '
        Me.MToolStripMenuItem.Name = "MToolStripMenuItem"
        Me.MToolStripMenuItem.Size = New System.Drawing.Size(153, 22)
        Me.MToolStripMenuItem.Text = "Memory Add"
        '
        'MToolStripMenuItem1
        '
        Me.MToolStripMenuItem1.Name = "MToolStripMenuItem1"
        Me.MToolStripMenuItem1.Size = New System.Drawing.Size(153, 22)
        Me.MToolStripMenuItem1.Text = "Memory Clear"
        '
        'MemoryRecallToolStripMenuItem
        '
        Me.MemoryRecallToolStripMenuItem.Name = "MemoryRecallToolStripMenuItem"
        Me.MemoryRecallToolStripMenuItem.Size = New System.Drawing.Size(153, 22)
        Me.MemoryRecallToolStripMenuItem.Text = "Memory Recall"
        '
        'HelpToolStripMenuItem2
        '
        Me.HelpToolStripMenuItem2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.WebsiteToolStripMenuItem, Me.ToolStripMenuItem3, Me.AboutToolStripMenuItem1, Me.LicenseToolStripMenuItem})
        Me.HelpToolStripMenuItem2.Name = "HelpToolStripMenuItem2"
        Me.HelpToolStripMenuItem2.Size = New System.Drawing.Size(44, 20)
        Me.HelpToolStripMenuItem2.Text = "Help"
        '
        'WebsiteToolStripMenuItem
        '
        Me.WebsiteToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ProjectPageToolStripMenuItem, Me.CodeplexToolStripMenuItem, Me.ZallevikToolStripMenuItem})
        Me.WebsiteToolStripMenuItem.Name = "WebsiteToolStripMenuItem"
        Me.WebsiteToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.WebsiteToolStripMenuItem.Text = "Website"
        '
        'ProjectPageToolStripMenuItem
        '
        Me.ProjectPageToolStripMenuItem.Name = "ProjectPageToolStripMenuItem"
        Me.ProjectPageToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.ProjectPageToolStripMenuItem.Text = "Project Page"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(149, 6)
        '
        'AboutToolStripMenuItem1
        '
        Me.AboutToolStripMenuItem1.Name = "AboutToolStripMenuItem1"
        Me.AboutToolStripMenuItem1.Size = New System.Drawing.Size(152, 22)
        Me.AboutToolStripMenuItem1.Text = "About"
        '
        'LicenseToolStripMenuItem
        '
        Me.LicenseToolStripMenuItem.Name = "LicenseToolStripMenuItem"
        Me.LicenseToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.LicenseToolStripMenuItem.Text = "License"
        '
        'frcsolvetooltip
        '
        Me.frcsolvetooltip.AutoPopDelay = 5000
        Me.frcsolvetooltip.InitialDelay = 1000
        Me.frcsolvetooltip.ReshowDelay = 100
        Me.frcsolvetooltip.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.frcsolvetooltip.ToolTipTitle = "Solve this fraction"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(134, 22)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(131, 6)
        '
        'LearnMathToolStripMenuItem
        '
        Me.LearnMathToolStripMenuItem.Name = "LearnMathToolStripMenuItem"
        Me.LearnMathToolStripMenuItem.Size = New System.Drawing.Size(134, 22)
        Me.LearnMathToolStripMenuItem.Text = "Learn Math"
        '
        'HelpToolStripMenuItem1
        '
        Me.HelpToolStripMenuItem1.Name = "HelpToolStripMenuItem1"
        Me.HelpToolStripMenuItem1.Size = New System.Drawing.Size(134, 22)
        Me.HelpToolStripMenuItem1.Text = "Help"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutToolStripMenuItem, Me.ToolStripMenuItem2, Me.LearnMathToolStripMenuItem, Me.HelpToolStripMenuItem1})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'ExtrasToolStripMenuItem
        '
        Me.ExtrasToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ProbabilityToolStripMenuItem})
        Me.ExtrasToolStripMenuItem.Name = "ExtrasToolStripMenuItem"
        Me.ExtrasToolStripMenuItem.Size = New System.Drawing.Size(49, 20)
        Me.ExtrasToolStripMenuItem.Text = "Extras"
        '
        'ProbabilityToolStripMenuItem
        '
        Me.ProbabilityToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CointFlipToolStripMenuItem})
        Me.ProbabilityToolStripMenuItem.Name = "ProbabilityToolStripMenuItem"
        Me.ProbabilityToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.ProbabilityToolStripMenuItem.Text = "probability"
        '
        'CointFlipToolStripMenuItem
        '
        Me.CointFlipToolStripMenuItem.Name = "CointFlipToolStripMenuItem"
        Me.CointFlipToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.CointFlipToolStripMenuItem.Text = "Coint Flip"
        '
        'CodeplexToolStripMenuItem
        '
        Me.CodeplexToolStripMenuItem.Name = "CodeplexToolStripMenuItem"
        Me.CodeplexToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.CodeplexToolStripMenuItem.Text = "Codeplex"
        '
        'ZallevikToolStripMenuItem
        '
        Me.ZallevikToolStripMenuItem.Name = "ZallevikToolStripMenuItem"
        Me.ZallevikToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.ZallevikToolStripMenuItem.Text = "Author's Site"
        '
        'Main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(471, 299)
        Me.Controls.Add(Me.ToolStripContainer1)
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(487, 337)
        Me.MinimumSize = New System.Drawing.Size(487, 337)
        Me.Name = "Main"
        Me.Text = "Math"
        Me.ToolStripContainer1.ContentPanel.ResumeLayout(False)
        Me.ToolStripContainer1.TopToolStripPanel.ResumeLayout(False)
        Me.ToolStripContainer1.TopToolStripPanel.PerformLayout()
        Me.ToolStripContainer1.ResumeLayout(False)
        Me.ToolStripContainer1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.ToolStrip2.ResumeLayout(False)
        Me.ToolStrip2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.TabControl2.ResumeLayout(False)
        Me.TabPage8.ResumeLayout(False)
        Me.TabPage8.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.TabPage12.ResumeLayout(False)
        Me.TabPage12.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.TabPage13.ResumeLayout(False)
        Me.TabPage13.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
