<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BigEndianForm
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
    'Non modificarla che nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(BigEndianForm))
        Me.LabelNome = New System.Windows.Forms.Label()
        Me.LabelCognome = New System.Windows.Forms.Label()
        Me.LabelEtà = New System.Windows.Forms.Label()
        Me.LabelNumero = New System.Windows.Forms.Label()
        Me.TextBoxNome = New System.Windows.Forms.TextBox()
        Me.TextBoxCognome = New System.Windows.Forms.TextBox()
        Me.TextBoxEtà = New System.Windows.Forms.TextBox()
        Me.TextBoxNumero = New System.Windows.Forms.TextBox()
        Me.Start = New System.Windows.Forms.Button()
        Me.GroupBoxDescrizione = New System.Windows.Forms.GroupBox()
        Me.LabelDescrizione = New System.Windows.Forms.Label()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.LabelL1 = New System.Windows.Forms.Label()
        Me.LabelL19 = New System.Windows.Forms.Label()
        Me.LabelL18 = New System.Windows.Forms.Label()
        Me.LabelL17 = New System.Windows.Forms.Label()
        Me.LabelL16 = New System.Windows.Forms.Label()
        Me.LabelL15 = New System.Windows.Forms.Label()
        Me.LabelL14 = New System.Windows.Forms.Label()
        Me.LabelL13 = New System.Windows.Forms.Label()
        Me.LabelL12 = New System.Windows.Forms.Label()
        Me.LabelL11 = New System.Windows.Forms.Label()
        Me.LabelL10 = New System.Windows.Forms.Label()
        Me.LabelL9 = New System.Windows.Forms.Label()
        Me.LabelL8 = New System.Windows.Forms.Label()
        Me.LabelL7 = New System.Windows.Forms.Label()
        Me.LabelL6 = New System.Windows.Forms.Label()
        Me.LabelL5 = New System.Windows.Forms.Label()
        Me.LabelL4 = New System.Windows.Forms.Label()
        Me.LabelL3 = New System.Windows.Forms.Label()
        Me.LabelL2 = New System.Windows.Forms.Label()
        Me.LabelL0 = New System.Windows.Forms.Label()
        Me.LabelBigEndian = New System.Windows.Forms.Label()
        Me.LabelLittleEndian = New System.Windows.Forms.Label()
        Me.PositionLabel0 = New System.Windows.Forms.Label()
        Me.PositionLabel4 = New System.Windows.Forms.Label()
        Me.PositionLabel8 = New System.Windows.Forms.Label()
        Me.PositionLabel12 = New System.Windows.Forms.Label()
        Me.PositionLabel16 = New System.Windows.Forms.Label()
        Me.LabelIndirizzo = New System.Windows.Forms.Label()
        Me.LabelB11 = New System.Windows.Forms.Label()
        Me.LabelB3 = New System.Windows.Forms.Label()
        Me.LabelB0 = New System.Windows.Forms.Label()
        Me.LabelB1 = New System.Windows.Forms.Label()
        Me.LabelB2 = New System.Windows.Forms.Label()
        Me.LabelB4 = New System.Windows.Forms.Label()
        Me.LabelB5 = New System.Windows.Forms.Label()
        Me.LabelB6 = New System.Windows.Forms.Label()
        Me.LabelB7 = New System.Windows.Forms.Label()
        Me.LabelB8 = New System.Windows.Forms.Label()
        Me.LabelB9 = New System.Windows.Forms.Label()
        Me.LabelB10 = New System.Windows.Forms.Label()
        Me.LabelB12 = New System.Windows.Forms.Label()
        Me.LabelB13 = New System.Windows.Forms.Label()
        Me.LabelB14 = New System.Windows.Forms.Label()
        Me.LabelB15 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.LabelB19 = New System.Windows.Forms.Label()
        Me.LabelB18 = New System.Windows.Forms.Label()
        Me.LabelB17 = New System.Windows.Forms.Label()
        Me.LabelB16 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GroupBoxDescrizione.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LabelNome
        '
        Me.LabelNome.AutoSize = True
        Me.LabelNome.BackColor = System.Drawing.Color.Transparent
        Me.LabelNome.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelNome.Location = New System.Drawing.Point(22, 40)
        Me.LabelNome.Name = "LabelNome"
        Me.LabelNome.Size = New System.Drawing.Size(49, 18)
        Me.LabelNome.TabIndex = 0
        Me.LabelNome.Text = "Nome"
        '
        'LabelCognome
        '
        Me.LabelCognome.AutoSize = True
        Me.LabelCognome.BackColor = System.Drawing.Color.Transparent
        Me.LabelCognome.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCognome.Location = New System.Drawing.Point(22, 70)
        Me.LabelCognome.Name = "LabelCognome"
        Me.LabelCognome.Size = New System.Drawing.Size(74, 18)
        Me.LabelCognome.TabIndex = 1
        Me.LabelCognome.Text = "Cognome"
        '
        'LabelEtà
        '
        Me.LabelEtà.AutoSize = True
        Me.LabelEtà.BackColor = System.Drawing.Color.Transparent
        Me.LabelEtà.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelEtà.Location = New System.Drawing.Point(22, 96)
        Me.LabelEtà.Name = "LabelEtà"
        Me.LabelEtà.Size = New System.Drawing.Size(30, 18)
        Me.LabelEtà.TabIndex = 2
        Me.LabelEtà.Text = "Età"
        '
        'LabelNumero
        '
        Me.LabelNumero.AutoSize = True
        Me.LabelNumero.BackColor = System.Drawing.Color.Transparent
        Me.LabelNumero.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelNumero.Location = New System.Drawing.Point(22, 126)
        Me.LabelNumero.Name = "LabelNumero"
        Me.LabelNumero.Size = New System.Drawing.Size(113, 18)
        Me.LabelNumero.TabIndex = 3
        Me.LabelNumero.Text = "Numero reparto"
        '
        'TextBoxNome
        '
        Me.TextBoxNome.Location = New System.Drawing.Point(141, 41)
        Me.TextBoxNome.Name = "TextBoxNome"
        Me.TextBoxNome.Size = New System.Drawing.Size(116, 20)
        Me.TextBoxNome.TabIndex = 4
        '
        'TextBoxCognome
        '
        Me.TextBoxCognome.Location = New System.Drawing.Point(141, 68)
        Me.TextBoxCognome.Name = "TextBoxCognome"
        Me.TextBoxCognome.Size = New System.Drawing.Size(116, 20)
        Me.TextBoxCognome.TabIndex = 5
        '
        'TextBoxEtà
        '
        Me.TextBoxEtà.Location = New System.Drawing.Point(141, 97)
        Me.TextBoxEtà.MaxLength = 9
        Me.TextBoxEtà.Name = "TextBoxEtà"
        Me.TextBoxEtà.Size = New System.Drawing.Size(116, 20)
        Me.TextBoxEtà.TabIndex = 6
        '
        'TextBoxNumero
        '
        Me.TextBoxNumero.Location = New System.Drawing.Point(141, 126)
        Me.TextBoxNumero.MaxLength = 9
        Me.TextBoxNumero.Name = "TextBoxNumero"
        Me.TextBoxNumero.Size = New System.Drawing.Size(116, 20)
        Me.TextBoxNumero.TabIndex = 7
        '
        'Start
        '
        Me.Start.Font = New System.Drawing.Font("MS Reference Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Start.Location = New System.Drawing.Point(82, 188)
        Me.Start.Name = "Start"
        Me.Start.Size = New System.Drawing.Size(106, 31)
        Me.Start.TabIndex = 8
        Me.Start.Text = "Start!"
        Me.Start.UseVisualStyleBackColor = True
        '
        'GroupBoxDescrizione
        '
        Me.GroupBoxDescrizione.BackColor = System.Drawing.Color.Transparent
        Me.GroupBoxDescrizione.Controls.Add(Me.LabelDescrizione)
        Me.GroupBoxDescrizione.Font = New System.Drawing.Font("Times New Roman", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxDescrizione.ForeColor = System.Drawing.Color.Red
        Me.GroupBoxDescrizione.Location = New System.Drawing.Point(12, 262)
        Me.GroupBoxDescrizione.Name = "GroupBoxDescrizione"
        Me.GroupBoxDescrizione.Size = New System.Drawing.Size(752, 249)
        Me.GroupBoxDescrizione.TabIndex = 9
        Me.GroupBoxDescrizione.TabStop = False
        Me.GroupBoxDescrizione.Text = "Descrizione"
        '
        'LabelDescrizione
        '
        Me.LabelDescrizione.AutoSize = True
        Me.LabelDescrizione.BackColor = System.Drawing.Color.Transparent
        Me.LabelDescrizione.Font = New System.Drawing.Font("Times New Roman", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDescrizione.ForeColor = System.Drawing.Color.Black
        Me.LabelDescrizione.Location = New System.Drawing.Point(10, 21)
        Me.LabelDescrizione.Name = "LabelDescrizione"
        Me.LabelDescrizione.Size = New System.Drawing.Size(720, 221)
        Me.LabelDescrizione.TabIndex = 0
        Me.LabelDescrizione.Text = resources.GetString("LabelDescrizione.Text")
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetDouble
        Me.TableLayoutPanel2.ColumnCount = 4
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.LabelL1, 2, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.LabelL19, 0, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.LabelL18, 1, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.LabelL17, 2, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.LabelL16, 3, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.LabelL15, 0, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.LabelL14, 1, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.LabelL13, 2, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.LabelL12, 3, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.LabelL11, 0, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.LabelL10, 1, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.LabelL9, 2, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.LabelL8, 3, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.LabelL7, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.LabelL6, 1, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.LabelL5, 2, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.LabelL4, 3, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.LabelL3, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.LabelL2, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.LabelL0, 3, 0)
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(546, 40)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 5
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(207, 194)
        Me.TableLayoutPanel2.TabIndex = 11
        '
        'LabelL1
        '
        Me.LabelL1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LabelL1.AutoSize = True
        Me.LabelL1.Location = New System.Drawing.Point(129, 14)
        Me.LabelL1.Name = "LabelL1"
        Me.LabelL1.Size = New System.Drawing.Size(0, 13)
        Me.LabelL1.TabIndex = 25
        '
        'LabelL19
        '
        Me.LabelL19.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LabelL19.AutoSize = True
        Me.LabelL19.Location = New System.Drawing.Point(27, 166)
        Me.LabelL19.Name = "LabelL19"
        Me.LabelL19.Size = New System.Drawing.Size(0, 13)
        Me.LabelL19.TabIndex = 24
        '
        'LabelL18
        '
        Me.LabelL18.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LabelL18.AutoSize = True
        Me.LabelL18.Location = New System.Drawing.Point(78, 166)
        Me.LabelL18.Name = "LabelL18"
        Me.LabelL18.Size = New System.Drawing.Size(0, 13)
        Me.LabelL18.TabIndex = 24
        '
        'LabelL17
        '
        Me.LabelL17.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LabelL17.AutoSize = True
        Me.LabelL17.Location = New System.Drawing.Point(129, 166)
        Me.LabelL17.Name = "LabelL17"
        Me.LabelL17.Size = New System.Drawing.Size(0, 13)
        Me.LabelL17.TabIndex = 24
        '
        'LabelL16
        '
        Me.LabelL16.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LabelL16.AutoSize = True
        Me.LabelL16.Location = New System.Drawing.Point(180, 166)
        Me.LabelL16.Name = "LabelL16"
        Me.LabelL16.Size = New System.Drawing.Size(0, 13)
        Me.LabelL16.TabIndex = 24
        '
        'LabelL15
        '
        Me.LabelL15.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LabelL15.AutoSize = True
        Me.LabelL15.Location = New System.Drawing.Point(27, 128)
        Me.LabelL15.Name = "LabelL15"
        Me.LabelL15.Size = New System.Drawing.Size(0, 13)
        Me.LabelL15.TabIndex = 24
        '
        'LabelL14
        '
        Me.LabelL14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LabelL14.AutoSize = True
        Me.LabelL14.Location = New System.Drawing.Point(78, 128)
        Me.LabelL14.Name = "LabelL14"
        Me.LabelL14.Size = New System.Drawing.Size(0, 13)
        Me.LabelL14.TabIndex = 24
        '
        'LabelL13
        '
        Me.LabelL13.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LabelL13.AutoSize = True
        Me.LabelL13.Location = New System.Drawing.Point(129, 128)
        Me.LabelL13.Name = "LabelL13"
        Me.LabelL13.Size = New System.Drawing.Size(0, 13)
        Me.LabelL13.TabIndex = 24
        '
        'LabelL12
        '
        Me.LabelL12.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LabelL12.AutoSize = True
        Me.LabelL12.Location = New System.Drawing.Point(180, 128)
        Me.LabelL12.Name = "LabelL12"
        Me.LabelL12.Size = New System.Drawing.Size(0, 13)
        Me.LabelL12.TabIndex = 24
        '
        'LabelL11
        '
        Me.LabelL11.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LabelL11.AutoSize = True
        Me.LabelL11.Location = New System.Drawing.Point(27, 90)
        Me.LabelL11.Name = "LabelL11"
        Me.LabelL11.Size = New System.Drawing.Size(0, 13)
        Me.LabelL11.TabIndex = 24
        '
        'LabelL10
        '
        Me.LabelL10.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LabelL10.AutoSize = True
        Me.LabelL10.Location = New System.Drawing.Point(78, 90)
        Me.LabelL10.Name = "LabelL10"
        Me.LabelL10.Size = New System.Drawing.Size(0, 13)
        Me.LabelL10.TabIndex = 24
        '
        'LabelL9
        '
        Me.LabelL9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LabelL9.AutoSize = True
        Me.LabelL9.Location = New System.Drawing.Point(129, 90)
        Me.LabelL9.Name = "LabelL9"
        Me.LabelL9.Size = New System.Drawing.Size(0, 13)
        Me.LabelL9.TabIndex = 24
        '
        'LabelL8
        '
        Me.LabelL8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LabelL8.AutoSize = True
        Me.LabelL8.Location = New System.Drawing.Point(180, 90)
        Me.LabelL8.Name = "LabelL8"
        Me.LabelL8.Size = New System.Drawing.Size(0, 13)
        Me.LabelL8.TabIndex = 24
        '
        'LabelL7
        '
        Me.LabelL7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LabelL7.AutoSize = True
        Me.LabelL7.Location = New System.Drawing.Point(27, 52)
        Me.LabelL7.Name = "LabelL7"
        Me.LabelL7.Size = New System.Drawing.Size(0, 13)
        Me.LabelL7.TabIndex = 24
        '
        'LabelL6
        '
        Me.LabelL6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LabelL6.AutoSize = True
        Me.LabelL6.Location = New System.Drawing.Point(78, 52)
        Me.LabelL6.Name = "LabelL6"
        Me.LabelL6.Size = New System.Drawing.Size(0, 13)
        Me.LabelL6.TabIndex = 24
        '
        'LabelL5
        '
        Me.LabelL5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LabelL5.AutoSize = True
        Me.LabelL5.Location = New System.Drawing.Point(129, 52)
        Me.LabelL5.Name = "LabelL5"
        Me.LabelL5.Size = New System.Drawing.Size(0, 13)
        Me.LabelL5.TabIndex = 24
        '
        'LabelL4
        '
        Me.LabelL4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LabelL4.AutoSize = True
        Me.LabelL4.Location = New System.Drawing.Point(180, 52)
        Me.LabelL4.Name = "LabelL4"
        Me.LabelL4.Size = New System.Drawing.Size(0, 13)
        Me.LabelL4.TabIndex = 24
        '
        'LabelL3
        '
        Me.LabelL3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LabelL3.AutoSize = True
        Me.LabelL3.Location = New System.Drawing.Point(27, 14)
        Me.LabelL3.Name = "LabelL3"
        Me.LabelL3.Size = New System.Drawing.Size(0, 13)
        Me.LabelL3.TabIndex = 24
        '
        'LabelL2
        '
        Me.LabelL2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LabelL2.AutoSize = True
        Me.LabelL2.Location = New System.Drawing.Point(78, 14)
        Me.LabelL2.Name = "LabelL2"
        Me.LabelL2.Size = New System.Drawing.Size(0, 13)
        Me.LabelL2.TabIndex = 24
        '
        'LabelL0
        '
        Me.LabelL0.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LabelL0.AutoSize = True
        Me.LabelL0.Location = New System.Drawing.Point(180, 14)
        Me.LabelL0.Name = "LabelL0"
        Me.LabelL0.Size = New System.Drawing.Size(0, 13)
        Me.LabelL0.TabIndex = 22
        '
        'LabelBigEndian
        '
        Me.LabelBigEndian.AutoSize = True
        Me.LabelBigEndian.BackColor = System.Drawing.Color.Transparent
        Me.LabelBigEndian.Font = New System.Drawing.Font("MS Reference Sans Serif", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelBigEndian.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelBigEndian.Location = New System.Drawing.Point(338, 9)
        Me.LabelBigEndian.Name = "LabelBigEndian"
        Me.LabelBigEndian.Size = New System.Drawing.Size(96, 19)
        Me.LabelBigEndian.TabIndex = 12
        Me.LabelBigEndian.Text = "Big-endian"
        '
        'LabelLittleEndian
        '
        Me.LabelLittleEndian.AutoSize = True
        Me.LabelLittleEndian.BackColor = System.Drawing.Color.Transparent
        Me.LabelLittleEndian.Font = New System.Drawing.Font("MS Reference Sans Serif", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelLittleEndian.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelLittleEndian.Location = New System.Drawing.Point(596, 9)
        Me.LabelLittleEndian.Name = "LabelLittleEndian"
        Me.LabelLittleEndian.Size = New System.Drawing.Size(113, 19)
        Me.LabelLittleEndian.TabIndex = 13
        Me.LabelLittleEndian.Text = "Little-endian"
        '
        'PositionLabel0
        '
        Me.PositionLabel0.AutoSize = True
        Me.PositionLabel0.BackColor = System.Drawing.Color.Transparent
        Me.PositionLabel0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PositionLabel0.ForeColor = System.Drawing.Color.Black
        Me.PositionLabel0.Location = New System.Drawing.Point(510, 54)
        Me.PositionLabel0.Name = "PositionLabel0"
        Me.PositionLabel0.Size = New System.Drawing.Size(14, 13)
        Me.PositionLabel0.TabIndex = 14
        Me.PositionLabel0.Text = "0"
        '
        'PositionLabel4
        '
        Me.PositionLabel4.AutoSize = True
        Me.PositionLabel4.BackColor = System.Drawing.Color.Transparent
        Me.PositionLabel4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PositionLabel4.ForeColor = System.Drawing.Color.Black
        Me.PositionLabel4.Location = New System.Drawing.Point(510, 93)
        Me.PositionLabel4.Name = "PositionLabel4"
        Me.PositionLabel4.Size = New System.Drawing.Size(14, 13)
        Me.PositionLabel4.TabIndex = 15
        Me.PositionLabel4.Text = "4"
        '
        'PositionLabel8
        '
        Me.PositionLabel8.AutoSize = True
        Me.PositionLabel8.BackColor = System.Drawing.Color.Transparent
        Me.PositionLabel8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PositionLabel8.ForeColor = System.Drawing.Color.Black
        Me.PositionLabel8.Location = New System.Drawing.Point(510, 129)
        Me.PositionLabel8.Name = "PositionLabel8"
        Me.PositionLabel8.Size = New System.Drawing.Size(14, 13)
        Me.PositionLabel8.TabIndex = 16
        Me.PositionLabel8.Text = "8"
        '
        'PositionLabel12
        '
        Me.PositionLabel12.AutoSize = True
        Me.PositionLabel12.BackColor = System.Drawing.Color.Transparent
        Me.PositionLabel12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PositionLabel12.ForeColor = System.Drawing.Color.Black
        Me.PositionLabel12.Location = New System.Drawing.Point(510, 168)
        Me.PositionLabel12.Name = "PositionLabel12"
        Me.PositionLabel12.Size = New System.Drawing.Size(21, 13)
        Me.PositionLabel12.TabIndex = 17
        Me.PositionLabel12.Text = "12"
        '
        'PositionLabel16
        '
        Me.PositionLabel16.AutoSize = True
        Me.PositionLabel16.BackColor = System.Drawing.Color.Transparent
        Me.PositionLabel16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PositionLabel16.ForeColor = System.Drawing.Color.Black
        Me.PositionLabel16.Location = New System.Drawing.Point(510, 206)
        Me.PositionLabel16.Name = "PositionLabel16"
        Me.PositionLabel16.Size = New System.Drawing.Size(21, 13)
        Me.PositionLabel16.TabIndex = 18
        Me.PositionLabel16.Text = "16"
        '
        'LabelIndirizzo
        '
        Me.LabelIndirizzo.AutoSize = True
        Me.LabelIndirizzo.BackColor = System.Drawing.Color.Transparent
        Me.LabelIndirizzo.Font = New System.Drawing.Font("MS Reference Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelIndirizzo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LabelIndirizzo.Location = New System.Drawing.Point(478, 9)
        Me.LabelIndirizzo.Name = "LabelIndirizzo"
        Me.LabelIndirizzo.Size = New System.Drawing.Size(72, 19)
        Me.LabelIndirizzo.TabIndex = 20
        Me.LabelIndirizzo.Text = "Indirizzo"
        '
        'LabelB11
        '
        Me.LabelB11.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LabelB11.AutoSize = True
        Me.LabelB11.Location = New System.Drawing.Point(180, 90)
        Me.LabelB11.Name = "LabelB11"
        Me.LabelB11.Size = New System.Drawing.Size(0, 13)
        Me.LabelB11.TabIndex = 23
        '
        'LabelB3
        '
        Me.LabelB3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LabelB3.AutoSize = True
        Me.LabelB3.Location = New System.Drawing.Point(180, 14)
        Me.LabelB3.Name = "LabelB3"
        Me.LabelB3.Size = New System.Drawing.Size(0, 13)
        Me.LabelB3.TabIndex = 22
        '
        'LabelB0
        '
        Me.LabelB0.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LabelB0.AutoSize = True
        Me.LabelB0.Location = New System.Drawing.Point(27, 14)
        Me.LabelB0.Name = "LabelB0"
        Me.LabelB0.Size = New System.Drawing.Size(0, 13)
        Me.LabelB0.TabIndex = 0
        '
        'LabelB1
        '
        Me.LabelB1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LabelB1.AutoSize = True
        Me.LabelB1.Location = New System.Drawing.Point(78, 14)
        Me.LabelB1.Name = "LabelB1"
        Me.LabelB1.Size = New System.Drawing.Size(0, 13)
        Me.LabelB1.TabIndex = 22
        '
        'LabelB2
        '
        Me.LabelB2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LabelB2.AutoSize = True
        Me.LabelB2.Location = New System.Drawing.Point(129, 14)
        Me.LabelB2.Name = "LabelB2"
        Me.LabelB2.Size = New System.Drawing.Size(0, 13)
        Me.LabelB2.TabIndex = 22
        '
        'LabelB4
        '
        Me.LabelB4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LabelB4.AutoSize = True
        Me.LabelB4.Location = New System.Drawing.Point(27, 52)
        Me.LabelB4.Name = "LabelB4"
        Me.LabelB4.Size = New System.Drawing.Size(0, 13)
        Me.LabelB4.TabIndex = 22
        '
        'LabelB5
        '
        Me.LabelB5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LabelB5.AutoSize = True
        Me.LabelB5.Location = New System.Drawing.Point(78, 52)
        Me.LabelB5.Name = "LabelB5"
        Me.LabelB5.Size = New System.Drawing.Size(0, 13)
        Me.LabelB5.TabIndex = 22
        '
        'LabelB6
        '
        Me.LabelB6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LabelB6.AutoSize = True
        Me.LabelB6.Location = New System.Drawing.Point(129, 52)
        Me.LabelB6.Name = "LabelB6"
        Me.LabelB6.Size = New System.Drawing.Size(0, 13)
        Me.LabelB6.TabIndex = 22
        '
        'LabelB7
        '
        Me.LabelB7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LabelB7.AutoSize = True
        Me.LabelB7.Location = New System.Drawing.Point(180, 52)
        Me.LabelB7.Name = "LabelB7"
        Me.LabelB7.Size = New System.Drawing.Size(0, 13)
        Me.LabelB7.TabIndex = 22
        '
        'LabelB8
        '
        Me.LabelB8.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LabelB8.AutoSize = True
        Me.LabelB8.Location = New System.Drawing.Point(27, 90)
        Me.LabelB8.Name = "LabelB8"
        Me.LabelB8.Size = New System.Drawing.Size(0, 13)
        Me.LabelB8.TabIndex = 22
        '
        'LabelB9
        '
        Me.LabelB9.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LabelB9.AutoSize = True
        Me.LabelB9.Location = New System.Drawing.Point(78, 90)
        Me.LabelB9.Name = "LabelB9"
        Me.LabelB9.Size = New System.Drawing.Size(0, 13)
        Me.LabelB9.TabIndex = 22
        '
        'LabelB10
        '
        Me.LabelB10.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LabelB10.AutoSize = True
        Me.LabelB10.Location = New System.Drawing.Point(129, 90)
        Me.LabelB10.Name = "LabelB10"
        Me.LabelB10.Size = New System.Drawing.Size(0, 13)
        Me.LabelB10.TabIndex = 22
        '
        'LabelB12
        '
        Me.LabelB12.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LabelB12.AutoSize = True
        Me.LabelB12.Location = New System.Drawing.Point(27, 128)
        Me.LabelB12.Name = "LabelB12"
        Me.LabelB12.Size = New System.Drawing.Size(0, 13)
        Me.LabelB12.TabIndex = 22
        '
        'LabelB13
        '
        Me.LabelB13.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LabelB13.AutoSize = True
        Me.LabelB13.Location = New System.Drawing.Point(78, 128)
        Me.LabelB13.Name = "LabelB13"
        Me.LabelB13.Size = New System.Drawing.Size(0, 13)
        Me.LabelB13.TabIndex = 22
        '
        'LabelB14
        '
        Me.LabelB14.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LabelB14.AutoSize = True
        Me.LabelB14.Location = New System.Drawing.Point(129, 128)
        Me.LabelB14.Name = "LabelB14"
        Me.LabelB14.Size = New System.Drawing.Size(0, 13)
        Me.LabelB14.TabIndex = 22
        '
        'LabelB15
        '
        Me.LabelB15.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LabelB15.AutoSize = True
        Me.LabelB15.Location = New System.Drawing.Point(180, 128)
        Me.LabelB15.Name = "LabelB15"
        Me.LabelB15.Size = New System.Drawing.Size(0, 13)
        Me.LabelB15.TabIndex = 22
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetDouble
        Me.TableLayoutPanel1.ColumnCount = 4
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.LabelB19, 3, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelB18, 2, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelB17, 1, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelB16, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelB15, 3, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelB14, 2, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelB13, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelB12, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelB10, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelB9, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelB8, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelB7, 3, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelB6, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelB5, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelB4, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelB2, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelB1, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelB0, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelB3, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.LabelB11, 3, 2)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(284, 40)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 5
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(207, 194)
        Me.TableLayoutPanel1.TabIndex = 21
        '
        'LabelB19
        '
        Me.LabelB19.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LabelB19.AutoSize = True
        Me.LabelB19.Location = New System.Drawing.Point(180, 166)
        Me.LabelB19.Name = "LabelB19"
        Me.LabelB19.Size = New System.Drawing.Size(0, 13)
        Me.LabelB19.TabIndex = 22
        '
        'LabelB18
        '
        Me.LabelB18.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LabelB18.AutoSize = True
        Me.LabelB18.Location = New System.Drawing.Point(129, 166)
        Me.LabelB18.Name = "LabelB18"
        Me.LabelB18.Size = New System.Drawing.Size(0, 13)
        Me.LabelB18.TabIndex = 22
        '
        'LabelB17
        '
        Me.LabelB17.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LabelB17.AutoSize = True
        Me.LabelB17.Location = New System.Drawing.Point(78, 166)
        Me.LabelB17.Name = "LabelB17"
        Me.LabelB17.Size = New System.Drawing.Size(0, 13)
        Me.LabelB17.TabIndex = 22
        '
        'LabelB16
        '
        Me.LabelB16.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.LabelB16.AutoSize = True
        Me.LabelB16.Location = New System.Drawing.Point(27, 166)
        Me.LabelB16.Name = "LabelB16"
        Me.LabelB16.Size = New System.Drawing.Size(0, 13)
        Me.LabelB16.TabIndex = 22
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(293, 240)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(186, 16)
        Me.PictureBox1.TabIndex = 22
        Me.PictureBox1.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(556, 240)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(186, 16)
        Me.PictureBox2.TabIndex = 23
        Me.PictureBox2.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Location = New System.Drawing.Point(348, 240)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(75, 13)
        Me.Label1.TabIndex = 24
        Me.Label1.Text = "Parola a 32 bit"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Location = New System.Drawing.Point(611, 240)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(75, 13)
        Me.Label2.TabIndex = 25
        Me.Label2.Text = "Parola a 32 bit"
        '
        'BigEndianForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(768, 517)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.PositionLabel8)
        Me.Controls.Add(Me.PositionLabel4)
        Me.Controls.Add(Me.LabelIndirizzo)
        Me.Controls.Add(Me.PositionLabel0)
        Me.Controls.Add(Me.PositionLabel16)
        Me.Controls.Add(Me.PositionLabel12)
        Me.Controls.Add(Me.LabelLittleEndian)
        Me.Controls.Add(Me.LabelBigEndian)
        Me.Controls.Add(Me.TableLayoutPanel2)
        Me.Controls.Add(Me.GroupBoxDescrizione)
        Me.Controls.Add(Me.Start)
        Me.Controls.Add(Me.TextBoxNumero)
        Me.Controls.Add(Me.TextBoxEtà)
        Me.Controls.Add(Me.TextBoxCognome)
        Me.Controls.Add(Me.TextBoxNome)
        Me.Controls.Add(Me.LabelNumero)
        Me.Controls.Add(Me.LabelEtà)
        Me.Controls.Add(Me.LabelCognome)
        Me.Controls.Add(Me.LabelNome)
        Me.ForeColor = System.Drawing.Color.Black
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "BigEndianForm"
        Me.Text = "Big endian - Little endian"
        Me.GroupBoxDescrizione.ResumeLayout(False)
        Me.GroupBoxDescrizione.PerformLayout()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LabelNome As System.Windows.Forms.Label
    Friend WithEvents LabelCognome As System.Windows.Forms.Label
    Friend WithEvents LabelEtà As System.Windows.Forms.Label
    Friend WithEvents LabelNumero As System.Windows.Forms.Label
    Friend WithEvents TextBoxNome As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxCognome As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxEtà As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxNumero As System.Windows.Forms.TextBox
    Friend WithEvents Start As System.Windows.Forms.Button
    Friend WithEvents GroupBoxDescrizione As System.Windows.Forms.GroupBox
    Friend WithEvents LabelDescrizione As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents LabelBigEndian As System.Windows.Forms.Label
    Friend WithEvents LabelLittleEndian As System.Windows.Forms.Label
    Friend WithEvents PositionLabel0 As System.Windows.Forms.Label
    Friend WithEvents PositionLabel4 As System.Windows.Forms.Label
    Friend WithEvents PositionLabel8 As System.Windows.Forms.Label
    Friend WithEvents PositionLabel12 As System.Windows.Forms.Label
    Friend WithEvents PositionLabel16 As System.Windows.Forms.Label
    Friend WithEvents LabelIndirizzo As System.Windows.Forms.Label
    Friend WithEvents LabelL0 As System.Windows.Forms.Label
    Friend WithEvents LabelL2 As System.Windows.Forms.Label
    Friend WithEvents LabelL15 As System.Windows.Forms.Label
    Friend WithEvents LabelL14 As System.Windows.Forms.Label
    Friend WithEvents LabelL13 As System.Windows.Forms.Label
    Friend WithEvents LabelL12 As System.Windows.Forms.Label
    Friend WithEvents LabelL11 As System.Windows.Forms.Label
    Friend WithEvents LabelL10 As System.Windows.Forms.Label
    Friend WithEvents LabelL9 As System.Windows.Forms.Label
    Friend WithEvents LabelL8 As System.Windows.Forms.Label
    Friend WithEvents LabelL7 As System.Windows.Forms.Label
    Friend WithEvents LabelL6 As System.Windows.Forms.Label
    Friend WithEvents LabelL5 As System.Windows.Forms.Label
    Friend WithEvents LabelL4 As System.Windows.Forms.Label
    Friend WithEvents LabelL3 As System.Windows.Forms.Label
    Friend WithEvents LabelB11 As System.Windows.Forms.Label
    Friend WithEvents LabelB3 As System.Windows.Forms.Label
    Friend WithEvents LabelB0 As System.Windows.Forms.Label
    Friend WithEvents LabelB1 As System.Windows.Forms.Label
    Friend WithEvents LabelB2 As System.Windows.Forms.Label
    Friend WithEvents LabelB4 As System.Windows.Forms.Label
    Friend WithEvents LabelB5 As System.Windows.Forms.Label
    Friend WithEvents LabelB6 As System.Windows.Forms.Label
    Friend WithEvents LabelB7 As System.Windows.Forms.Label
    Friend WithEvents LabelB8 As System.Windows.Forms.Label
    Friend WithEvents LabelB9 As System.Windows.Forms.Label
    Friend WithEvents LabelB10 As System.Windows.Forms.Label
    Friend WithEvents LabelB12 As System.Windows.Forms.Label
    Friend WithEvents LabelB13 As System.Windows.Forms.Label
    Friend WithEvents LabelB14 As System.Windows.Forms.Label
    Friend WithEvents LabelB15 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents LabelL1 As System.Windows.Forms.Label
    Friend WithEvents LabelL19 As System.Windows.Forms.Label
    Friend WithEvents LabelL18 As System.Windows.Forms.Label
    Friend WithEvents LabelL17 As System.Windows.Forms.Label
    Friend WithEvents LabelL16 As System.Windows.Forms.Label
    Friend WithEvents LabelB19 As System.Windows.Forms.Label
    Friend WithEvents LabelB18 As System.Windows.Forms.Label
    Friend WithEvents LabelB17 As System.Windows.Forms.Label
    Friend WithEvents LabelB16 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label

End Class
