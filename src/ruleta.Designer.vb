<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ruleta
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
        Me.components = New System.ComponentModel.Container()
        Me.LabelSystem = New System.Windows.Forms.Label()
        Me.ListBoxCisla = New System.Windows.Forms.ListBox()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.VymažToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UložČíslaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NačtiČíslaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NápovědaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'LabelSystem
        '
        Me.LabelSystem.AutoSize = True
        Me.LabelSystem.BackColor = System.Drawing.Color.Transparent
        Me.LabelSystem.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelSystem.Location = New System.Drawing.Point(3, 3)
        Me.LabelSystem.Name = "LabelSystem"
        Me.LabelSystem.Size = New System.Drawing.Size(48, 16)
        Me.LabelSystem.TabIndex = 0
        Me.LabelSystem.Text = "Ruleta"
        '
        'ListBoxCisla
        '
        Me.ListBoxCisla.ContextMenuStrip = Me.ContextMenuStrip1
        Me.ListBoxCisla.IntegralHeight = False
        Me.ListBoxCisla.Location = New System.Drawing.Point(110, 22)
        Me.ListBoxCisla.Name = "ListBoxCisla"
        Me.ListBoxCisla.Size = New System.Drawing.Size(60, 286)
        Me.ListBoxCisla.TabIndex = 1
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.VymažToolStripMenuItem, Me.UložČíslaToolStripMenuItem, Me.NačtiČíslaToolStripMenuItem, Me.NápovědaToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(137, 92)
        '
        'VymažToolStripMenuItem
        '
        Me.VymažToolStripMenuItem.Name = "VymažToolStripMenuItem"
        Me.VymažToolStripMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.VymažToolStripMenuItem.Text = "Vymaž"
        '
        'UložČíslaToolStripMenuItem
        '
        Me.UložČíslaToolStripMenuItem.Name = "UložČíslaToolStripMenuItem"
        Me.UložČíslaToolStripMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.UložČíslaToolStripMenuItem.Text = "Ulož čísla"
        '
        'NačtiČíslaToolStripMenuItem
        '
        Me.NačtiČíslaToolStripMenuItem.Name = "NačtiČíslaToolStripMenuItem"
        Me.NačtiČíslaToolStripMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.NačtiČíslaToolStripMenuItem.Text = "Načti čísla"
        '
        'NápovědaToolStripMenuItem
        '
        Me.NápovědaToolStripMenuItem.Name = "NápovědaToolStripMenuItem"
        Me.NápovědaToolStripMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.NápovědaToolStripMenuItem.Text = "Nápověda"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = "*.txt|*.txt|*.*|*.*"
        Me.OpenFileDialog1.Title = "Import čísel"
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.DefaultExt = "txt"
        Me.SaveFileDialog1.Filter = "*.txt|*.txt|*.*|*.*"
        '
        'ruleta
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = Global.WindowsApplication1.My.Resources.Resources.barvazelenaruleta
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ContextMenuStrip = Me.ContextMenuStrip1
        Me.Controls.Add(Me.ListBoxCisla)
        Me.Controls.Add(Me.LabelSystem)
        Me.Name = "ruleta"
        Me.Size = New System.Drawing.Size(174, 312)
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LabelSystem As System.Windows.Forms.Label
    Friend WithEvents ListBoxCisla As System.Windows.Forms.ListBox
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents VymažToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UložČíslaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NačtiČíslaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NápovědaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog

End Class
