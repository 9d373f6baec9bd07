<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class panelSystemu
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
        Dim ListViewItem1 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Červená", "", "", "", ""}, -1)
        Dim ListViewItem2 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Černá", "", "", "", ""}, -1)
        Dim ListViewItem3 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Lichá", "", "", "", ""}, -1)
        Dim ListViewItem4 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Sudá", "", "", "", ""}, -1)
        Dim ListViewItem5 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"1-18", "", "", "", ""}, -1)
        Dim ListViewItem6 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"19-36", "", "", "", ""}, -1)
        Me.LabelSystem = New System.Windows.Forms.Label()
        Me.LabelPrvniSazka = New System.Windows.Forms.Label()
        Me.NumericUpDownSazka = New System.Windows.Forms.NumericUpDown()
        Me.LabelKolikSerii = New System.Windows.Forms.Label()
        Me.NumericUpDownSerie = New System.Windows.Forms.NumericUpDown()
        Me.ListViewHra = New System.Windows.Forms.ListView()
        Me.ColumnHeaderHra = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeaderSazka = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeaderSerie = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeaderProfit = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeaderCelkem = New System.Windows.Forms.ColumnHeader()
        CType(Me.NumericUpDownSazka, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownSerie, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LabelSystem
        '
        Me.LabelSystem.AutoSize = True
        Me.LabelSystem.BackColor = System.Drawing.Color.Transparent
        Me.LabelSystem.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelSystem.Location = New System.Drawing.Point(3, 3)
        Me.LabelSystem.Name = "LabelSystem"
        Me.LabelSystem.Size = New System.Drawing.Size(52, 16)
        Me.LabelSystem.TabIndex = 0
        Me.LabelSystem.Text = "Systém"
        '
        'LabelPrvniSazka
        '
        Me.LabelPrvniSazka.AutoSize = True
        Me.LabelPrvniSazka.BackColor = System.Drawing.Color.Transparent
        Me.LabelPrvniSazka.Location = New System.Drawing.Point(3, 27)
        Me.LabelPrvniSazka.Name = "LabelPrvniSazka"
        Me.LabelPrvniSazka.Size = New System.Drawing.Size(68, 13)
        Me.LabelPrvniSazka.TabIndex = 1
        Me.LabelPrvniSazka.Text = "1. sázka je:"
        '
        'NumericUpDownSazka
        '
        Me.NumericUpDownSazka.Location = New System.Drawing.Point(110, 25)
        Me.NumericUpDownSazka.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.NumericUpDownSazka.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownSazka.Name = "NumericUpDownSazka"
        Me.NumericUpDownSazka.Size = New System.Drawing.Size(70, 20)
        Me.NumericUpDownSazka.TabIndex = 2
        Me.NumericUpDownSazka.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'LabelKolikSerii
        '
        Me.LabelKolikSerii.AutoSize = True
        Me.LabelKolikSerii.BackColor = System.Drawing.Color.Transparent
        Me.LabelKolikSerii.Location = New System.Drawing.Point(190, 27)
        Me.LabelKolikSerii.Name = "LabelKolikSerii"
        Me.LabelKolikSerii.Size = New System.Drawing.Size(88, 13)
        Me.LabelKolikSerii.TabIndex = 3
        Me.LabelKolikSerii.Text = "Kolik sérií číst"
        '
        'NumericUpDownSerie
        '
        Me.NumericUpDownSerie.Location = New System.Drawing.Point(350, 25)
        Me.NumericUpDownSerie.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownSerie.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDownSerie.Name = "NumericUpDownSerie"
        Me.NumericUpDownSerie.Size = New System.Drawing.Size(70, 20)
        Me.NumericUpDownSerie.TabIndex = 4
        Me.NumericUpDownSerie.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'ListViewHra
        '
        Me.ListViewHra.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeaderHra, Me.ColumnHeaderSazka, Me.ColumnHeaderSerie, Me.ColumnHeaderProfit, Me.ColumnHeaderCelkem})
        Me.ListViewHra.FullRowSelect = True
        Me.ListViewHra.GridLines = True
        Me.ListViewHra.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.ListViewHra.Items.AddRange(New System.Windows.Forms.ListViewItem() {ListViewItem1, ListViewItem2, ListViewItem3, ListViewItem4, ListViewItem5, ListViewItem6})
        Me.ListViewHra.Location = New System.Drawing.Point(3, 51)
        Me.ListViewHra.MultiSelect = False
        Me.ListViewHra.Name = "ListViewHra"
        Me.ListViewHra.Scrollable = False
        Me.ListViewHra.Size = New System.Drawing.Size(496, 114)
        Me.ListViewHra.TabIndex = 5
        Me.ListViewHra.UseCompatibleStateImageBehavior = False
        Me.ListViewHra.View = System.Windows.Forms.View.Details
        '
        'ColumnHeaderHra
        '
        Me.ColumnHeaderHra.Text = ""
        Me.ColumnHeaderHra.Width = 52
        '
        'ColumnHeaderSazka
        '
        Me.ColumnHeaderSazka.Text = ""
        Me.ColumnHeaderSazka.Width = 40
        '
        'ColumnHeaderSerie
        '
        Me.ColumnHeaderSerie.Text = "Hraná série"
        Me.ColumnHeaderSerie.Width = 80
        '
        'ColumnHeaderProfit
        '
        Me.ColumnHeaderProfit.Text = "I série sázek nám přináší"
        Me.ColumnHeaderProfit.Width = 150
        '
        'ColumnHeaderCelkem
        '
        Me.ColumnHeaderCelkem.Text = "Celkové zisky k dnešnímu dni"
        Me.ColumnHeaderCelkem.Width = 170
        '
        'panelSystemu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Controls.Add(Me.ListViewHra)
        Me.Controls.Add(Me.NumericUpDownSerie)
        Me.Controls.Add(Me.LabelKolikSerii)
        Me.Controls.Add(Me.NumericUpDownSazka)
        Me.Controls.Add(Me.LabelPrvniSazka)
        Me.Controls.Add(Me.LabelSystem)
        Me.Name = "panelSystemu"
        Me.Size = New System.Drawing.Size(502, 168)
        CType(Me.NumericUpDownSazka, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownSerie, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LabelSystem As System.Windows.Forms.Label
    Friend WithEvents LabelPrvniSazka As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownSazka As System.Windows.Forms.NumericUpDown
    Friend WithEvents LabelKolikSerii As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownSerie As System.Windows.Forms.NumericUpDown
    Friend WithEvents ListViewHra As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeaderHra As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeaderSazka As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeaderSerie As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeaderProfit As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeaderCelkem As System.Windows.Forms.ColumnHeader

End Class
