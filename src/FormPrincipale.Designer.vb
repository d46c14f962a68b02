<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormPrincipale
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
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

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormPrincipale))
        Me.BigLittle = New System.Windows.Forms.Button
        Me.Trasf = New System.Windows.Forms.Button
        Me.TraInv = New System.Windows.Forms.Button
        Me.Sol = New System.Windows.Forms.Button
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.GroupBoxDescrizione = New System.Windows.Forms.GroupBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.MenuStrip = New System.Windows.Forms.MenuStrip
        Me.AiutoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxDescrizione.SuspendLayout()
        Me.MenuStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'BigLittle
        '
        Me.BigLittle.BackColor = System.Drawing.SystemColors.Control
        Me.BigLittle.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.BigLittle.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.BigLittle.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.BigLittle.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BigLittle.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BigLittle.ForeColor = System.Drawing.Color.Black
        Me.BigLittle.Location = New System.Drawing.Point(186, 55)
        Me.BigLittle.Name = "BigLittle"
        Me.BigLittle.Size = New System.Drawing.Size(98, 45)
        Me.BigLittle.TabIndex = 0
        Me.BigLittle.Text = "Big endian - " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Little endian" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.BigLittle.UseVisualStyleBackColor = False
        '
        'Trasf
        '
        Me.Trasf.BackColor = System.Drawing.SystemColors.Control
        Me.Trasf.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Trasf.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Trasf.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Trasf.Location = New System.Drawing.Point(290, 51)
        Me.Trasf.Name = "Trasf"
        Me.Trasf.Size = New System.Drawing.Size(98, 53)
        Me.Trasf.TabIndex = 1
        Me.Trasf.Text = "Trasferimento da Big endian a Little endian"
        Me.Trasf.UseVisualStyleBackColor = False
        '
        'TraInv
        '
        Me.TraInv.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.TraInv.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TraInv.Location = New System.Drawing.Point(394, 51)
        Me.TraInv.Name = "TraInv"
        Me.TraInv.Size = New System.Drawing.Size(98, 53)
        Me.TraInv.TabIndex = 2
        Me.TraInv.Text = "Trasferimento e inversione"
        Me.TraInv.UseVisualStyleBackColor = True
        '
        'Sol
        '
        Me.Sol.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Sol.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sol.Location = New System.Drawing.Point(186, 185)
        Me.Sol.Name = "Sol"
        Me.Sol.Size = New System.Drawing.Size(98, 44)
        Me.Sol.TabIndex = 3
        Me.Sol.Text = "Soluzione personale"
        Me.Sol.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(26, 19)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(126, 120)
        Me.PictureBox1.TabIndex = 4
        Me.PictureBox1.TabStop = False
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.CausesValidation = False
        Me.GroupBox1.Controls.Add(Me.PictureBox4)
        Me.GroupBox1.Controls.Add(Me.PictureBox1)
        Me.GroupBox1.Controls.Add(Me.Sol)
        Me.GroupBox1.Controls.Add(Me.TraInv)
        Me.GroupBox1.Controls.Add(Me.Trasf)
        Me.GroupBox1.Controls.Add(Me.BigLittle)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(12, 27)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(518, 290)
        Me.GroupBox1.TabIndex = 5
        Me.GroupBox1.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.InitialImage = Nothing
        Me.PictureBox4.Location = New System.Drawing.Point(9, 157)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(161, 105)
        Me.PictureBox4.TabIndex = 7
        Me.PictureBox4.TabStop = False
        '
        'GroupBoxDescrizione
        '
        Me.GroupBoxDescrizione.BackColor = System.Drawing.Color.Transparent
        Me.GroupBoxDescrizione.Controls.Add(Me.Label1)
        Me.GroupBoxDescrizione.Font = New System.Drawing.Font("Times New Roman", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxDescrizione.ForeColor = System.Drawing.Color.Red
        Me.GroupBoxDescrizione.Location = New System.Drawing.Point(12, 323)
        Me.GroupBoxDescrizione.Name = "GroupBoxDescrizione"
        Me.GroupBoxDescrizione.Size = New System.Drawing.Size(518, 98)
        Me.GroupBoxDescrizione.TabIndex = 6
        Me.GroupBoxDescrizione.TabStop = False
        Me.GroupBoxDescrizione.Text = "Descrizione"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(6, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(498, 68)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = resources.GetString("Label1.Text")
        '
        'MenuStrip
        '
        Me.MenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AiutoToolStripMenuItem})
        Me.MenuStrip.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip.Name = "MenuStrip"
        Me.MenuStrip.Size = New System.Drawing.Size(541, 24)
        Me.MenuStrip.TabIndex = 7
        Me.MenuStrip.Text = "MenuStrip1"
        '
        'AiutoToolStripMenuItem
        '
        Me.AiutoToolStripMenuItem.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.AiutoToolStripMenuItem.Name = "AiutoToolStripMenuItem"
        Me.AiutoToolStripMenuItem.Size = New System.Drawing.Size(48, 20)
        Me.AiutoToolStripMenuItem.Text = "Aiuto"
        '
        'FormPrincipale
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(541, 432)
        Me.Controls.Add(Me.GroupBoxDescrizione)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.MenuStrip)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormPrincipale"
        Me.Text = "Scegli:"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxDescrizione.ResumeLayout(False)
        Me.GroupBoxDescrizione.PerformLayout()
        Me.MenuStrip.ResumeLayout(False)
        Me.MenuStrip.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BigLittle As System.Windows.Forms.Button
    Friend WithEvents Trasf As System.Windows.Forms.Button
    Friend WithEvents TraInv As System.Windows.Forms.Button
    Friend WithEvents Sol As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBoxDescrizione As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents MenuStrip As System.Windows.Forms.MenuStrip
    Friend WithEvents AiutoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
