<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_SoucetPoImportu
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_SoucetPoImportu))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.TextBox_zakladni = New System.Windows.Forms.TextBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.TextBox_celkovyPocetCisel = New System.Windows.Forms.TextBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.TextBox_nula = New System.Windows.Forms.TextBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.TextBox_sestice = New System.Windows.Forms.TextBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.TextBox_sloupce = New System.Windows.Forms.TextBox
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.TextBox_tretina = New System.Windows.Forms.TextBox
        Me.Button_ok = New System.Windows.Forms.Button
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.TextBox_zakladni)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(174, 161)
        Me.GroupBox1.TabIndex = 7
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Základní"
        '
        'TextBox_zakladni
        '
        Me.TextBox_zakladni.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox_zakladni.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox_zakladni.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox_zakladni.Location = New System.Drawing.Point(12, 19)
        Me.TextBox_zakladni.Multiline = True
        Me.TextBox_zakladni.Name = "TextBox_zakladni"
        Me.TextBox_zakladni.Size = New System.Drawing.Size(156, 136)
        Me.TextBox_zakladni.TabIndex = 12
        Me.TextBox_zakladni.TabStop = False
        Me.TextBox_zakladni.Text = "Černá:" & Global.Microsoft.VisualBasic.ChrW(9) & "4" & Global.Microsoft.VisualBasic.ChrW(160) & "446" & Global.Microsoft.VisualBasic.ChrW(9) & "49,7%" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Červená:" & Global.Microsoft.VisualBasic.ChrW(9) & "4" & Global.Microsoft.VisualBasic.ChrW(160) & "254" & Global.Microsoft.VisualBasic.ChrW(9) & "47,6%" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Lichá:" & Global.Microsoft.VisualBasic.ChrW(9) & "4" & Global.Microsoft.VisualBasic.ChrW(160) & "116" & Global.Microsoft.VisualBasic.ChrW(9) & "46%" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Sudá:" & Global.Microsoft.VisualBasic.ChrW(9) & "4" & Global.Microsoft.VisualBasic.ChrW(160) & "584" & Global.Microsoft.VisualBasic.ChrW(9) & "51,3%" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Nízká:" & Global.Microsoft.VisualBasic.ChrW(9) & "4" & Global.Microsoft.VisualBasic.ChrW(160) & "349" & Global.Microsoft.VisualBasic.ChrW(9) & "48,7%" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & _
            "Vysoká:" & Global.Microsoft.VisualBasic.ChrW(9) & "4" & Global.Microsoft.VisualBasic.ChrW(160) & "351" & Global.Microsoft.VisualBasic.ChrW(9) & "48,6%"
        Me.TextBox_zakladni.WordWrap = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.TextBox_celkovyPocetCisel)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 527)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(174, 45)
        Me.GroupBox2.TabIndex = 8
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Celkový počet čísel"
        '
        'TextBox_celkovyPocetCisel
        '
        Me.TextBox_celkovyPocetCisel.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox_celkovyPocetCisel.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox_celkovyPocetCisel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox_celkovyPocetCisel.Location = New System.Drawing.Point(12, 19)
        Me.TextBox_celkovyPocetCisel.Multiline = True
        Me.TextBox_celkovyPocetCisel.Name = "TextBox_celkovyPocetCisel"
        Me.TextBox_celkovyPocetCisel.Size = New System.Drawing.Size(156, 23)
        Me.TextBox_celkovyPocetCisel.TabIndex = 12
        Me.TextBox_celkovyPocetCisel.TabStop = False
        Me.TextBox_celkovyPocetCisel.Text = "Celkem:" & Global.Microsoft.VisualBasic.ChrW(9) & "7" & Global.Microsoft.VisualBasic.ChrW(160) & "164"
        Me.TextBox_celkovyPocetCisel.WordWrap = False
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.TextBox_nula)
        Me.GroupBox3.Location = New System.Drawing.Point(12, 476)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(174, 45)
        Me.GroupBox3.TabIndex = 9
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Nula"
        '
        'TextBox_nula
        '
        Me.TextBox_nula.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox_nula.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox_nula.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox_nula.Location = New System.Drawing.Point(12, 19)
        Me.TextBox_nula.Multiline = True
        Me.TextBox_nula.Name = "TextBox_nula"
        Me.TextBox_nula.Size = New System.Drawing.Size(156, 23)
        Me.TextBox_nula.TabIndex = 12
        Me.TextBox_nula.TabStop = False
        Me.TextBox_nula.Text = "0:" & Global.Microsoft.VisualBasic.ChrW(9) & "181" & Global.Microsoft.VisualBasic.ChrW(9) & "2,5%"
        Me.TextBox_nula.WordWrap = False
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.TextBox_sestice)
        Me.GroupBox4.Location = New System.Drawing.Point(12, 343)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(174, 127)
        Me.GroupBox4.TabIndex = 10
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Šestice"
        '
        'TextBox_sestice
        '
        Me.TextBox_sestice.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox_sestice.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox_sestice.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox_sestice.Location = New System.Drawing.Point(6, 19)
        Me.TextBox_sestice.Multiline = True
        Me.TextBox_sestice.Name = "TextBox_sestice"
        Me.TextBox_sestice.Size = New System.Drawing.Size(162, 107)
        Me.TextBox_sestice.TabIndex = 12
        Me.TextBox_sestice.TabStop = False
        Me.TextBox_sestice.Text = "1-6:" & Global.Microsoft.VisualBasic.ChrW(9) & "4" & Global.Microsoft.VisualBasic.ChrW(160) & "726" & Global.Microsoft.VisualBasic.ChrW(9) & "16,3%" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "7-12:" & Global.Microsoft.VisualBasic.ChrW(9) & "4" & Global.Microsoft.VisualBasic.ChrW(160) & "762" & Global.Microsoft.VisualBasic.ChrW(9) & "16,4" & _
            "%" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "13-18:" & Global.Microsoft.VisualBasic.ChrW(9) & "4" & Global.Microsoft.VisualBasic.ChrW(160) & "746" & Global.Microsoft.VisualBasic.ChrW(9) & "16,4%" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "19-24:" & Global.Microsoft.VisualBasic.ChrW(9) & "4" & Global.Microsoft.VisualBasic.ChrW(160) & "668" & Global.Microsoft.VisualBasic.ChrW(9) & "16,1" & _
            "%" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "25-30:" & Global.Microsoft.VisualBasic.ChrW(9) & "4" & Global.Microsoft.VisualBasic.ChrW(160) & "658" & Global.Microsoft.VisualBasic.ChrW(9) & "16,1%" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "31-36:" & Global.Microsoft.VisualBasic.ChrW(9) & "4" & Global.Microsoft.VisualBasic.ChrW(160) & "654" & Global.Microsoft.VisualBasic.ChrW(9) & "16,1%"
        Me.TextBox_sestice.WordWrap = False
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(6, 19)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(162, 583)
        Me.TextBox1.TabIndex = 12
        Me.TextBox1.TabStop = False
        Me.TextBox1.Text = resources.GetString("TextBox1.Text")
        Me.TextBox1.WordWrap = False
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.TextBox1)
        Me.GroupBox5.Location = New System.Drawing.Point(199, 12)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(174, 606)
        Me.GroupBox5.TabIndex = 13
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Čísla"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.TextBox_sloupce)
        Me.GroupBox6.Location = New System.Drawing.Point(12, 179)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(174, 76)
        Me.GroupBox6.TabIndex = 10
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Sloupec"
        '
        'TextBox_sloupce
        '
        Me.TextBox_sloupce.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox_sloupce.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox_sloupce.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox_sloupce.Location = New System.Drawing.Point(6, 19)
        Me.TextBox_sloupce.Multiline = True
        Me.TextBox_sloupce.Name = "TextBox_sloupce"
        Me.TextBox_sloupce.Size = New System.Drawing.Size(162, 54)
        Me.TextBox_sloupce.TabIndex = 12
        Me.TextBox_sloupce.TabStop = False
        Me.TextBox_sloupce.Text = "1.:" & Global.Microsoft.VisualBasic.ChrW(9) & "8" & Global.Microsoft.VisualBasic.ChrW(160) & "711" & Global.Microsoft.VisualBasic.ChrW(9) & "32,1%" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2.:" & Global.Microsoft.VisualBasic.ChrW(9) & "8" & Global.Microsoft.VisualBasic.ChrW(160) & "932" & Global.Microsoft.VisualBasic.ChrW(9) & "32,9%" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "3.:" & Global.Microsoft.VisualBasic.ChrW(9) & "9" & Global.Microsoft.VisualBasic.ChrW(160) & "506" & Global.Microsoft.VisualBasic.ChrW(9) & "35%"
        Me.TextBox_sloupce.WordWrap = False
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.TextBox_tretina)
        Me.GroupBox7.Location = New System.Drawing.Point(12, 261)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(174, 76)
        Me.GroupBox7.TabIndex = 10
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Třetina"
        '
        'TextBox_tretina
        '
        Me.TextBox_tretina.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox_tretina.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox_tretina.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TextBox_tretina.Location = New System.Drawing.Point(6, 19)
        Me.TextBox_tretina.Multiline = True
        Me.TextBox_tretina.Name = "TextBox_tretina"
        Me.TextBox_tretina.Size = New System.Drawing.Size(162, 54)
        Me.TextBox_tretina.TabIndex = 12
        Me.TextBox_tretina.TabStop = False
        Me.TextBox_tretina.Text = "1-12:" & Global.Microsoft.VisualBasic.ChrW(9) & "9" & Global.Microsoft.VisualBasic.ChrW(160) & "488" & Global.Microsoft.VisualBasic.ChrW(9) & "32,7%" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "13-24:" & Global.Microsoft.VisualBasic.ChrW(9) & "9" & Global.Microsoft.VisualBasic.ChrW(160) & "414" & Global.Microsoft.VisualBasic.ChrW(9) & "32,5" & _
            "%" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "25-36:" & Global.Microsoft.VisualBasic.ChrW(9) & "9" & Global.Microsoft.VisualBasic.ChrW(160) & "312" & Global.Microsoft.VisualBasic.ChrW(9) & "32,1%"
        Me.TextBox_tretina.WordWrap = False
        '
        'Button_ok
        '
        Me.Button_ok.Location = New System.Drawing.Point(12, 578)
        Me.Button_ok.Name = "Button_ok"
        Me.Button_ok.Size = New System.Drawing.Size(174, 40)
        Me.Button_ok.TabIndex = 14
        Me.Button_ok.Text = "OK"
        Me.Button_ok.UseVisualStyleBackColor = True
        '
        'Form_SoucetPoImportu
        '
        Me.AcceptButton = Me.Button_ok
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(387, 630)
        Me.ControlBox = False
        Me.Controls.Add(Me.Button_ok)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form_SoucetPoImportu"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Součet po importu"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox_zakladni As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_nula As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_celkovyPocetCisel As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_sestice As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox_sloupce As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox_tretina As System.Windows.Forms.TextBox
    Friend WithEvents Button_ok As System.Windows.Forms.Button
End Class
