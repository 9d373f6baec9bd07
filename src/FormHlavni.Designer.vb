<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormHlavni
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormHlavni))
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripSpekulace = New System.Windows.Forms.ToolStripDropDownButton()
        Me.ToolStripNaVzestup = New System.Windows.Forms.ToolStripMenuItem()
        Me.VelkýMartingaleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AntiMartingaleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DAlembertToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AntiDToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FibonacciToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AntiFibonacciToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OscarsGrindToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Nahoru2DolůToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButtonExport = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripVzkazy = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripDropDownButton1 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton_jazyk = New System.Windows.Forms.ToolStripDropDownButton()
        Me.ČeskyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AnglickyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripKonec = New System.Windows.Forms.ToolStripButton()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.AutoSize = False
        Me.ToolStrip1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ToolStrip1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSpekulace, Me.ToolStripSeparator1, Me.ToolStripButton1, Me.ToolStripButtonExport, Me.ToolStripSeparator4, Me.ToolStripVzkazy, Me.ToolStripDropDownButton1, Me.ToolStripSeparator3, Me.ToolStripButton_jazyk, Me.ToolStripSeparator2, Me.ToolStripKonec})
        Me.ToolStrip1.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ToolStrip1.Size = New System.Drawing.Size(559, 52)
        Me.ToolStrip1.TabIndex = 4
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripSpekulace
        '
        Me.ToolStripSpekulace.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripNaVzestup, Me.VelkýMartingaleToolStripMenuItem, Me.AntiMartingaleToolStripMenuItem, Me.DAlembertToolStripMenuItem, Me.AntiDToolStripMenuItem, Me.FibonacciToolStripMenuItem, Me.AntiFibonacciToolStripMenuItem, Me.OscarsGrindToolStripMenuItem, Me.Nahoru2DolůToolStripMenuItem})
        Me.ToolStripSpekulace.Image = My.Resources.Resources.red
        Me.ToolStripSpekulace.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripSpekulace.Name = "ToolStripSpekulace"
        Me.ToolStripSpekulace.ShowDropDownArrow = False
        Me.ToolStripSpekulace.Size = New System.Drawing.Size(61, 49)
        Me.ToolStripSpekulace.Text = "Systémy"
        Me.ToolStripSpekulace.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripNaVzestup
        '
        Me.ToolStripNaVzestup.BackColor = System.Drawing.SystemColors.Control
        Me.ToolStripNaVzestup.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ToolStripNaVzestup.CheckOnClick = True
        Me.ToolStripNaVzestup.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ToolStripNaVzestup.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripNaVzestup.Name = "ToolStripNaVzestup"
        Me.ToolStripNaVzestup.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.M), System.Windows.Forms.Keys)
        Me.ToolStripNaVzestup.Size = New System.Drawing.Size(188, 22)
        Me.ToolStripNaVzestup.Text = "&Martingale"
        '
        'VelkýMartingaleToolStripMenuItem
        '
        Me.VelkýMartingaleToolStripMenuItem.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.VelkýMartingaleToolStripMenuItem.CheckOnClick = True
        Me.VelkýMartingaleToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.VelkýMartingaleToolStripMenuItem.Name = "VelkýMartingaleToolStripMenuItem"
        Me.VelkýMartingaleToolStripMenuItem.Size = New System.Drawing.Size(188, 22)
        Me.VelkýMartingaleToolStripMenuItem.Text = "Velký Martingale"
        '
        'AntiMartingaleToolStripMenuItem
        '
        Me.AntiMartingaleToolStripMenuItem.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.AntiMartingaleToolStripMenuItem.CheckOnClick = True
        Me.AntiMartingaleToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.AntiMartingaleToolStripMenuItem.Name = "AntiMartingaleToolStripMenuItem"
        Me.AntiMartingaleToolStripMenuItem.Size = New System.Drawing.Size(188, 22)
        Me.AntiMartingaleToolStripMenuItem.Text = "Anti Martingale"
        '
        'DAlembertToolStripMenuItem
        '
        Me.DAlembertToolStripMenuItem.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.DAlembertToolStripMenuItem.CheckOnClick = True
        Me.DAlembertToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.DAlembertToolStripMenuItem.Name = "DAlembertToolStripMenuItem"
        Me.DAlembertToolStripMenuItem.Size = New System.Drawing.Size(188, 22)
        Me.DAlembertToolStripMenuItem.Text = "D'Alembert"
        '
        'AntiDToolStripMenuItem
        '
        Me.AntiDToolStripMenuItem.CheckOnClick = True
        Me.AntiDToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.AntiDToolStripMenuItem.Name = "AntiDToolStripMenuItem"
        Me.AntiDToolStripMenuItem.Size = New System.Drawing.Size(188, 22)
        Me.AntiDToolStripMenuItem.Text = "Anti D'Alembert"
        '
        'FibonacciToolStripMenuItem
        '
        Me.FibonacciToolStripMenuItem.CheckOnClick = True
        Me.FibonacciToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.FibonacciToolStripMenuItem.Name = "FibonacciToolStripMenuItem"
        Me.FibonacciToolStripMenuItem.Size = New System.Drawing.Size(188, 22)
        Me.FibonacciToolStripMenuItem.Text = "Fibonacci"
        '
        'AntiFibonacciToolStripMenuItem
        '
        Me.AntiFibonacciToolStripMenuItem.CheckOnClick = True
        Me.AntiFibonacciToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.AntiFibonacciToolStripMenuItem.Name = "AntiFibonacciToolStripMenuItem"
        Me.AntiFibonacciToolStripMenuItem.Size = New System.Drawing.Size(188, 22)
        Me.AntiFibonacciToolStripMenuItem.Text = "Anti Fibonacci"
        '
        'OscarsGrindToolStripMenuItem
        '
        Me.OscarsGrindToolStripMenuItem.CheckOnClick = True
        Me.OscarsGrindToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.OscarsGrindToolStripMenuItem.Name = "OscarsGrindToolStripMenuItem"
        Me.OscarsGrindToolStripMenuItem.Size = New System.Drawing.Size(188, 22)
        Me.OscarsGrindToolStripMenuItem.Text = "Oscar‘s grind "
        '
        'Nahoru2DolůToolStripMenuItem
        '
        Me.Nahoru2DolůToolStripMenuItem.CheckOnClick = True
        Me.Nahoru2DolůToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Nahoru2DolůToolStripMenuItem.Name = "Nahoru2DolůToolStripMenuItem"
        Me.Nahoru2DolůToolStripMenuItem.Size = New System.Drawing.Size(188, 22)
        Me.Nahoru2DolůToolStripMenuItem.Text = "2 nahoru, 2 dolů"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 52)
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.Image = My.Resources.Resources.documents_yellow_edit
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(51, 49)
        Me.ToolStripButton1.Text = "Import"
        Me.ToolStripButton1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButtonExport
        '
        Me.ToolStripButtonExport.Image = My.Resources.Resources.documents_yellow_edit
        Me.ToolStripButtonExport.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonExport.Name = "ToolStripButtonExport"
        Me.ToolStripButtonExport.Size = New System.Drawing.Size(48, 49)
        Me.ToolStripButtonExport.Text = "Export"
        Me.ToolStripButtonExport.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 52)
        '
        'ToolStripVzkazy
        '
        Me.ToolStripVzkazy.CheckOnClick = True
        Me.ToolStripVzkazy.Image = My.Resources.Resources.files_text
        Me.ToolStripVzkazy.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripVzkazy.Name = "ToolStripVzkazy"
        Me.ToolStripVzkazy.Size = New System.Drawing.Size(51, 49)
        Me.ToolStripVzkazy.Text = "Vzkazy"
        Me.ToolStripVzkazy.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripDropDownButton1
        '
        Me.ToolStripDropDownButton1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1, Me.ToolStripMenuItem2})
        Me.ToolStripDropDownButton1.Image = My.Resources.Resources.red
        Me.ToolStripDropDownButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripDropDownButton1.Name = "ToolStripDropDownButton1"
        Me.ToolStripDropDownButton1.ShowDropDownArrow = False
        Me.ToolStripDropDownButton1.Size = New System.Drawing.Size(47, 49)
        Me.ToolStripDropDownButton1.Text = "Forum"
        Me.ToolStripDropDownButton1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.BackColor = System.Drawing.SystemColors.Control
        Me.ToolStripMenuItem1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ToolStripMenuItem1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ToolStripMenuItem1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.ShowShortcutKeys = False
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(192, 22)
        Me.ToolStripMenuItem1.Text = "O systémech v ruletě"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(192, 22)
        Me.ToolStripMenuItem2.Text = "Sázkové kanceláře"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 52)
        '
        'ToolStripButton_jazyk
        '
        Me.ToolStripButton_jazyk.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ČeskyToolStripMenuItem, Me.AnglickyToolStripMenuItem})
        Me.ToolStripButton_jazyk.Image = My.Resources.Resources.Online
        Me.ToolStripButton_jazyk.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton_jazyk.Name = "ToolStripButton_jazyk"
        Me.ToolStripButton_jazyk.ShowDropDownArrow = False
        Me.ToolStripButton_jazyk.Size = New System.Drawing.Size(44, 49)
        Me.ToolStripButton_jazyk.Text = "Jazyk"
        Me.ToolStripButton_jazyk.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ČeskyToolStripMenuItem
        '
        Me.ČeskyToolStripMenuItem.Image = My.Resources.Resources.ICO_cesky
        Me.ČeskyToolStripMenuItem.Name = "ČeskyToolStripMenuItem"
        Me.ČeskyToolStripMenuItem.Size = New System.Drawing.Size(140, 38)
        Me.ČeskyToolStripMenuItem.Text = "Česky"
        '
        'AnglickyToolStripMenuItem
        '
        Me.AnglickyToolStripMenuItem.Image = My.Resources.Resources.ico710
        Me.AnglickyToolStripMenuItem.Name = "AnglickyToolStripMenuItem"
        Me.AnglickyToolStripMenuItem.Size = New System.Drawing.Size(140, 38)
        Me.AnglickyToolStripMenuItem.Text = "English"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 52)
        '
        'ToolStripKonec
        '
        Me.ToolStripKonec.CheckOnClick = True
        Me.ToolStripKonec.Image = CType(resources.GetObject("ToolStripKonec.Image"), System.Drawing.Image)
        Me.ToolStripKonec.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ToolStripKonec.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripKonec.Name = "ToolStripKonec"
        Me.ToolStripKonec.Size = New System.Drawing.Size(45, 49)
        Me.ToolStripKonec.Text = "Konec"
        Me.ToolStripKonec.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FlowLayoutPanel1.BackColor = System.Drawing.Color.Gainsboro
        Me.FlowLayoutPanel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.FlowLayoutPanel1.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(0, 54)
        Me.FlowLayoutPanel1.Margin = New System.Windows.Forms.Padding(2)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(559, 327)
        Me.FlowLayoutPanel1.TabIndex = 3
        '
        'FormHlavni
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(559, 381)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.FlowLayoutPanel1)
        Me.MinimumSize = New System.Drawing.Size(385, 415)
        Me.Name = "FormHlavni"
        Me.ShowIcon = False
        Me.Text = "Ruleta 1.00"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripSpekulace As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents ToolStripNaVzestup As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripVzkazy As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripKonec As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents DAlembertToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripDropDownButton1 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton_jazyk As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents ČeskyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AnglickyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VelkýMartingaleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AntiMartingaleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FibonacciToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents AntiFibonacciToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AntiDToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButtonExport As System.Windows.Forms.ToolStripButton
    Friend WithEvents OscarsGrindToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Nahoru2DolůToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
