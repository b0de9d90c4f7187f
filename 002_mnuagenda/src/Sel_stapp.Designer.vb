<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Sel_stapp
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
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Sel_stapp))
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel
        Me.btn_stampa = New System.Windows.Forms.ToolStripButton
        Me.GroupBox13 = New System.Windows.Forms.GroupBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.fl_citta = New System.Windows.Forms.RadioButton
        Me.fl_data = New System.Windows.Forms.RadioButton
        Me.fl_codice = New System.Windows.Forms.RadioButton
        Me.fl_ragsoc = New System.Windows.Forms.RadioButton
        Me.editCO_RIC1 = New System.Windows.Forms.DateTimePicker
        Me.editCO_RIC2 = New System.Windows.Forms.DateTimePicker
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.editCO_ANNULLATO = New System.Windows.Forms.CheckBox
        Me.editCO_SVOLTO = New System.Windows.Forms.CheckBox
        Me.editCO_CONFAPP = New System.Windows.Forms.CheckBox
        Me.editCO_TIPOAPP = New System.Windows.Forms.ComboBox
        Me.codserpro = New System.Windows.Forms.TextBox
        Me.codserinuso = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.serpro = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.serinuso = New System.Windows.Forms.TextBox
        Me.editCODF = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.pr = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.soddisfazione = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.fascia = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.settore = New System.Windows.Forms.TextBox
        Me.destipo = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Tage = New System.Windows.Forms.TextBox
        Me.Tcodage = New System.Windows.Forms.TextBox
        Me.Label55 = New System.Windows.Forms.Label
        Me.cit1 = New System.Windows.Forms.TextBox
        Me.Label53 = New System.Windows.Forms.Label
        Me.Cod2 = New System.Windows.Forms.TextBox
        Me.Cod1 = New System.Windows.Forms.TextBox
        Me.lbl_codrag2 = New System.Windows.Forms.Label
        Me.lbl_codrag1 = New System.Windows.Forms.Label
        Me.stb00 = New System.Windows.Forms.StatusBar
        Me.StatusBarPanel1 = New System.Windows.Forms.StatusBarPanel
        Me.stb01 = New System.Windows.Forms.StatusBarPanel
        Me.StatusBarPanel2 = New System.Windows.Forms.StatusBarPanel
        Me.stb02 = New System.Windows.Forms.StatusBarPanel
        Me.ToolStrip1.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.stb01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusBarPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.Transparent
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(30, 30)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel1, Me.btn_stampa})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(724, 37)
        Me.ToolStrip1.TabIndex = 1
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripLabel1.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripLabel1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(141, 34)
        Me.ToolStripLabel1.Text = "Appuntamenti"
        '
        'btn_stampa
        '
        Me.btn_stampa.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btn_stampa.Image = CType(resources.GetObject("btn_stampa.Image"), System.Drawing.Image)
        Me.btn_stampa.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btn_stampa.Name = "btn_stampa"
        Me.btn_stampa.Size = New System.Drawing.Size(34, 34)
        Me.btn_stampa.Text = "Stampa"
        '
        'GroupBox13
        '
        Me.GroupBox13.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox13.Controls.Add(Me.GroupBox1)
        Me.GroupBox13.Controls.Add(Me.editCO_RIC1)
        Me.GroupBox13.Controls.Add(Me.editCO_RIC2)
        Me.GroupBox13.Controls.Add(Me.Label7)
        Me.GroupBox13.Controls.Add(Me.Label1)
        Me.GroupBox13.Controls.Add(Me.Label2)
        Me.GroupBox13.Controls.Add(Me.editCO_ANNULLATO)
        Me.GroupBox13.Controls.Add(Me.editCO_SVOLTO)
        Me.GroupBox13.Controls.Add(Me.editCO_CONFAPP)
        Me.GroupBox13.Controls.Add(Me.editCO_TIPOAPP)
        Me.GroupBox13.Controls.Add(Me.codserpro)
        Me.GroupBox13.Controls.Add(Me.codserinuso)
        Me.GroupBox13.Controls.Add(Me.Label18)
        Me.GroupBox13.Controls.Add(Me.serpro)
        Me.GroupBox13.Controls.Add(Me.Label17)
        Me.GroupBox13.Controls.Add(Me.serinuso)
        Me.GroupBox13.Controls.Add(Me.editCODF)
        Me.GroupBox13.Controls.Add(Me.Label16)
        Me.GroupBox13.Controls.Add(Me.pr)
        Me.GroupBox13.Controls.Add(Me.Label4)
        Me.GroupBox13.Controls.Add(Me.soddisfazione)
        Me.GroupBox13.Controls.Add(Me.Label5)
        Me.GroupBox13.Controls.Add(Me.fascia)
        Me.GroupBox13.Controls.Add(Me.Label6)
        Me.GroupBox13.Controls.Add(Me.TextBox3)
        Me.GroupBox13.Controls.Add(Me.Label15)
        Me.GroupBox13.Controls.Add(Me.settore)
        Me.GroupBox13.Controls.Add(Me.destipo)
        Me.GroupBox13.Controls.Add(Me.Label3)
        Me.GroupBox13.Controls.Add(Me.Tage)
        Me.GroupBox13.Controls.Add(Me.Tcodage)
        Me.GroupBox13.Controls.Add(Me.Label55)
        Me.GroupBox13.Controls.Add(Me.cit1)
        Me.GroupBox13.Controls.Add(Me.Label53)
        Me.GroupBox13.Controls.Add(Me.Cod2)
        Me.GroupBox13.Controls.Add(Me.Cod1)
        Me.GroupBox13.Controls.Add(Me.lbl_codrag2)
        Me.GroupBox13.Controls.Add(Me.lbl_codrag1)
        Me.GroupBox13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox13.ForeColor = System.Drawing.Color.Navy
        Me.GroupBox13.Location = New System.Drawing.Point(5, 40)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(702, 419)
        Me.GroupBox13.TabIndex = 0
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "Seleziona"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.fl_citta)
        Me.GroupBox1.Controls.Add(Me.fl_data)
        Me.GroupBox1.Controls.Add(Me.fl_codice)
        Me.GroupBox1.Controls.Add(Me.fl_ragsoc)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.GroupBox1.Location = New System.Drawing.Point(377, 210)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(302, 168)
        Me.GroupBox1.TabIndex = 19
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Tipo ordinamento"
        '
        'fl_citta
        '
        Me.fl_citta.AutoSize = True
        Me.fl_citta.BackColor = System.Drawing.Color.Transparent
        Me.fl_citta.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fl_citta.ForeColor = System.Drawing.Color.Black
        Me.fl_citta.Location = New System.Drawing.Point(15, 120)
        Me.fl_citta.Name = "fl_citta"
        Me.fl_citta.Size = New System.Drawing.Size(76, 20)
        Me.fl_citta.TabIndex = 23
        Me.fl_citta.Text = "Per Città"
        Me.fl_citta.UseVisualStyleBackColor = False
        '
        'fl_data
        '
        Me.fl_data.AutoSize = True
        Me.fl_data.BackColor = System.Drawing.Color.Transparent
        Me.fl_data.Checked = True
        Me.fl_data.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fl_data.ForeColor = System.Drawing.Color.Black
        Me.fl_data.Location = New System.Drawing.Point(15, 90)
        Me.fl_data.Name = "fl_data"
        Me.fl_data.Size = New System.Drawing.Size(109, 20)
        Me.fl_data.TabIndex = 22
        Me.fl_data.TabStop = True
        Me.fl_data.Text = "Per Data app."
        Me.fl_data.UseVisualStyleBackColor = False
        '
        'fl_codice
        '
        Me.fl_codice.AutoSize = True
        Me.fl_codice.BackColor = System.Drawing.Color.Transparent
        Me.fl_codice.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fl_codice.ForeColor = System.Drawing.Color.Black
        Me.fl_codice.Location = New System.Drawing.Point(15, 30)
        Me.fl_codice.Name = "fl_codice"
        Me.fl_codice.Size = New System.Drawing.Size(93, 20)
        Me.fl_codice.TabIndex = 20
        Me.fl_codice.Text = "Per Codice"
        Me.fl_codice.UseVisualStyleBackColor = False
        '
        'fl_ragsoc
        '
        Me.fl_ragsoc.AutoSize = True
        Me.fl_ragsoc.BackColor = System.Drawing.Color.Transparent
        Me.fl_ragsoc.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fl_ragsoc.ForeColor = System.Drawing.Color.Black
        Me.fl_ragsoc.Location = New System.Drawing.Point(15, 60)
        Me.fl_ragsoc.Name = "fl_ragsoc"
        Me.fl_ragsoc.Size = New System.Drawing.Size(128, 20)
        Me.fl_ragsoc.TabIndex = 21
        Me.fl_ragsoc.Text = "Per Rag. Sociale"
        Me.fl_ragsoc.UseVisualStyleBackColor = False
        '
        'editCO_RIC1
        '
        Me.editCO_RIC1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editCO_RIC1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.editCO_RIC1.Location = New System.Drawing.Point(490, 26)
        Me.editCO_RIC1.Name = "editCO_RIC1"
        Me.editCO_RIC1.Size = New System.Drawing.Size(105, 22)
        Me.editCO_RIC1.TabIndex = 13
        '
        'editCO_RIC2
        '
        Me.editCO_RIC2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editCO_RIC2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.editCO_RIC2.Location = New System.Drawing.Point(490, 56)
        Me.editCO_RIC2.Name = "editCO_RIC2"
        Me.editCO_RIC2.Size = New System.Drawing.Size(105, 22)
        Me.editCO_RIC2.TabIndex = 14
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(380, 180)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(126, 16)
        Me.Label7.TabIndex = 80
        Me.Label7.Text = "Tipo Appuntamento"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(380, 60)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(61, 16)
        Me.Label1.TabIndex = 79
        Me.Label1.Text = "Alla data"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(380, 30)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(70, 16)
        Me.Label2.TabIndex = 77
        Me.Label2.Text = "Dalla data"
        '
        'editCO_ANNULLATO
        '
        Me.editCO_ANNULLATO.AutoSize = True
        Me.editCO_ANNULLATO.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editCO_ANNULLATO.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.editCO_ANNULLATO.Location = New System.Drawing.Point(380, 150)
        Me.editCO_ANNULLATO.Name = "editCO_ANNULLATO"
        Me.editCO_ANNULLATO.Size = New System.Drawing.Size(82, 20)
        Me.editCO_ANNULLATO.TabIndex = 17
        Me.editCO_ANNULLATO.Text = "Annullato"
        Me.editCO_ANNULLATO.UseVisualStyleBackColor = True
        '
        'editCO_SVOLTO
        '
        Me.editCO_SVOLTO.AutoSize = True
        Me.editCO_SVOLTO.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editCO_SVOLTO.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.editCO_SVOLTO.Location = New System.Drawing.Point(380, 120)
        Me.editCO_SVOLTO.Name = "editCO_SVOLTO"
        Me.editCO_SVOLTO.Size = New System.Drawing.Size(65, 20)
        Me.editCO_SVOLTO.TabIndex = 16
        Me.editCO_SVOLTO.Text = "Svolto"
        Me.editCO_SVOLTO.UseVisualStyleBackColor = True
        '
        'editCO_CONFAPP
        '
        Me.editCO_CONFAPP.AutoSize = True
        Me.editCO_CONFAPP.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editCO_CONFAPP.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.editCO_CONFAPP.Location = New System.Drawing.Point(380, 90)
        Me.editCO_CONFAPP.Name = "editCO_CONFAPP"
        Me.editCO_CONFAPP.Size = New System.Drawing.Size(96, 20)
        Me.editCO_CONFAPP.TabIndex = 15
        Me.editCO_CONFAPP.Text = "Confermato"
        Me.editCO_CONFAPP.UseVisualStyleBackColor = True
        '
        'editCO_TIPOAPP
        '
        Me.editCO_TIPOAPP.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editCO_TIPOAPP.FormattingEnabled = True
        Me.editCO_TIPOAPP.Items.AddRange(New Object() {"App. Vendita", "Telefonico", "Dimostrazione", "Installazione", "Corso"})
        Me.editCO_TIPOAPP.Location = New System.Drawing.Point(540, 176)
        Me.editCO_TIPOAPP.Name = "editCO_TIPOAPP"
        Me.editCO_TIPOAPP.Size = New System.Drawing.Size(142, 24)
        Me.editCO_TIPOAPP.TabIndex = 18
        '
        'codserpro
        '
        Me.codserpro.BackColor = System.Drawing.Color.Gainsboro
        Me.codserpro.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.codserpro.Enabled = False
        Me.codserpro.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.codserpro.Location = New System.Drawing.Point(256, 356)
        Me.codserpro.Name = "codserpro"
        Me.codserpro.Size = New System.Drawing.Size(30, 22)
        Me.codserpro.TabIndex = 71
        '
        'codserinuso
        '
        Me.codserinuso.BackColor = System.Drawing.Color.Gainsboro
        Me.codserinuso.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.codserinuso.Enabled = False
        Me.codserinuso.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.codserinuso.Location = New System.Drawing.Point(256, 326)
        Me.codserinuso.Name = "codserinuso"
        Me.codserinuso.Size = New System.Drawing.Size(30, 22)
        Me.codserinuso.TabIndex = 70
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Navy
        Me.Label18.Location = New System.Drawing.Point(20, 360)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(96, 16)
        Me.Label18.TabIndex = 69
        Me.Label18.Text = "Servizi richiesti"
        '
        'serpro
        '
        Me.serpro.BackColor = System.Drawing.Color.Gainsboro
        Me.serpro.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.serpro.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.serpro.Location = New System.Drawing.Point(126, 356)
        Me.serpro.Name = "serpro"
        Me.serpro.Size = New System.Drawing.Size(124, 22)
        Me.serpro.TabIndex = 12
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Navy
        Me.Label17.Location = New System.Drawing.Point(20, 330)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(86, 16)
        Me.Label17.TabIndex = 67
        Me.Label17.Text = "Servizi in uso"
        '
        'serinuso
        '
        Me.serinuso.BackColor = System.Drawing.Color.Gainsboro
        Me.serinuso.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.serinuso.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.serinuso.Location = New System.Drawing.Point(126, 324)
        Me.serinuso.Name = "serinuso"
        Me.serinuso.Size = New System.Drawing.Size(124, 22)
        Me.serinuso.TabIndex = 11
        '
        'editCODF
        '
        Me.editCODF.BackColor = System.Drawing.Color.Gainsboro
        Me.editCODF.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.editCODF.Enabled = False
        Me.editCODF.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editCODF.Location = New System.Drawing.Point(256, 266)
        Me.editCODF.Name = "editCODF"
        Me.editCODF.Size = New System.Drawing.Size(30, 22)
        Me.editCODF.TabIndex = 65
        Me.editCODF.TabStop = False
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Navy
        Me.Label16.Location = New System.Drawing.Point(20, 120)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(24, 16)
        Me.Label16.TabIndex = 64
        Me.Label16.Text = "Pr."
        '
        'pr
        '
        Me.pr.BackColor = System.Drawing.Color.Gainsboro
        Me.pr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pr.Location = New System.Drawing.Point(127, 115)
        Me.pr.MaxLength = 3
        Me.pr.Name = "pr"
        Me.pr.Size = New System.Drawing.Size(40, 22)
        Me.pr.TabIndex = 4
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Navy
        Me.Label4.Location = New System.Drawing.Point(20, 300)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(94, 16)
        Me.Label4.TabIndex = 62
        Me.Label4.Text = "Soddisfazione"
        '
        'soddisfazione
        '
        Me.soddisfazione.BackColor = System.Drawing.Color.Gainsboro
        Me.soddisfazione.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.soddisfazione.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.soddisfazione.Location = New System.Drawing.Point(126, 296)
        Me.soddisfazione.Name = "soddisfazione"
        Me.soddisfazione.Size = New System.Drawing.Size(124, 22)
        Me.soddisfazione.TabIndex = 10
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Navy
        Me.Label5.Location = New System.Drawing.Point(20, 270)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(49, 16)
        Me.Label5.TabIndex = 60
        Me.Label5.Text = "Fascia"
        '
        'fascia
        '
        Me.fascia.BackColor = System.Drawing.Color.Gainsboro
        Me.fascia.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.fascia.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.fascia.Location = New System.Drawing.Point(126, 266)
        Me.fascia.Name = "fascia"
        Me.fascia.Size = New System.Drawing.Size(124, 22)
        Me.fascia.TabIndex = 9
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Navy
        Me.Label6.Location = New System.Drawing.Point(20, 240)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(63, 16)
        Me.Label6.TabIndex = 58
        Me.Label6.Text = "N.ro dipe"
        '
        'TextBox3
        '
        Me.TextBox3.BackColor = System.Drawing.Color.Gainsboro
        Me.TextBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox3.Enabled = False
        Me.TextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3.Location = New System.Drawing.Point(126, 235)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(43, 22)
        Me.TextBox3.TabIndex = 8
        Me.TextBox3.TabStop = False
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Navy
        Me.Label15.Location = New System.Drawing.Point(20, 210)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(51, 16)
        Me.Label15.TabIndex = 56
        Me.Label15.Text = "Settore"
        '
        'settore
        '
        Me.settore.BackColor = System.Drawing.Color.Gainsboro
        Me.settore.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.settore.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.settore.Location = New System.Drawing.Point(126, 206)
        Me.settore.Name = "settore"
        Me.settore.Size = New System.Drawing.Size(100, 22)
        Me.settore.TabIndex = 7
        '
        'destipo
        '
        Me.destipo.BackColor = System.Drawing.Color.Gainsboro
        Me.destipo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.destipo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.destipo.Location = New System.Drawing.Point(126, 176)
        Me.destipo.Name = "destipo"
        Me.destipo.Size = New System.Drawing.Size(160, 22)
        Me.destipo.TabIndex = 6
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Navy
        Me.Label3.Location = New System.Drawing.Point(20, 180)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(36, 16)
        Me.Label3.TabIndex = 22
        Me.Label3.Text = "Tipo"
        '
        'Tage
        '
        Me.Tage.BackColor = System.Drawing.Color.Gainsboro
        Me.Tage.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tage.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tage.Location = New System.Drawing.Point(167, 146)
        Me.Tage.Name = "Tage"
        Me.Tage.Size = New System.Drawing.Size(160, 22)
        Me.Tage.TabIndex = 21
        Me.Tage.TabStop = False
        '
        'Tcodage
        '
        Me.Tcodage.BackColor = System.Drawing.Color.Gainsboro
        Me.Tcodage.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Tcodage.Enabled = False
        Me.Tcodage.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tcodage.Location = New System.Drawing.Point(127, 145)
        Me.Tcodage.Name = "Tcodage"
        Me.Tcodage.Size = New System.Drawing.Size(30, 22)
        Me.Tcodage.TabIndex = 5
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.BackColor = System.Drawing.Color.Transparent
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.ForeColor = System.Drawing.Color.Navy
        Me.Label55.Location = New System.Drawing.Point(20, 150)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(51, 16)
        Me.Label55.TabIndex = 11
        Me.Label55.Text = "Agente"
        '
        'cit1
        '
        Me.cit1.BackColor = System.Drawing.Color.Gainsboro
        Me.cit1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cit1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cit1.Location = New System.Drawing.Point(127, 86)
        Me.cit1.Name = "cit1"
        Me.cit1.Size = New System.Drawing.Size(200, 22)
        Me.cit1.TabIndex = 3
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.BackColor = System.Drawing.Color.Transparent
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.ForeColor = System.Drawing.Color.Navy
        Me.Label53.Location = New System.Drawing.Point(20, 90)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(34, 16)
        Me.Label53.TabIndex = 6
        Me.Label53.Text = "Città"
        '
        'Cod2
        '
        Me.Cod2.BackColor = System.Drawing.Color.Gainsboro
        Me.Cod2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Cod2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cod2.Location = New System.Drawing.Point(127, 56)
        Me.Cod2.MaxLength = 5
        Me.Cod2.Name = "Cod2"
        Me.Cod2.Size = New System.Drawing.Size(200, 22)
        Me.Cod2.TabIndex = 2
        '
        'Cod1
        '
        Me.Cod1.BackColor = System.Drawing.Color.Gainsboro
        Me.Cod1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Cod1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cod1.Location = New System.Drawing.Point(127, 26)
        Me.Cod1.MaxLength = 5
        Me.Cod1.Name = "Cod1"
        Me.Cod1.Size = New System.Drawing.Size(200, 22)
        Me.Cod1.TabIndex = 1
        '
        'lbl_codrag2
        '
        Me.lbl_codrag2.AutoSize = True
        Me.lbl_codrag2.BackColor = System.Drawing.Color.Transparent
        Me.lbl_codrag2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_codrag2.ForeColor = System.Drawing.Color.Navy
        Me.lbl_codrag2.Location = New System.Drawing.Point(20, 60)
        Me.lbl_codrag2.Name = "lbl_codrag2"
        Me.lbl_codrag2.Size = New System.Drawing.Size(63, 16)
        Me.lbl_codrag2.TabIndex = 1
        Me.lbl_codrag2.Text = "A Codice"
        '
        'lbl_codrag1
        '
        Me.lbl_codrag1.AutoSize = True
        Me.lbl_codrag1.BackColor = System.Drawing.Color.Transparent
        Me.lbl_codrag1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_codrag1.ForeColor = System.Drawing.Color.Navy
        Me.lbl_codrag1.Location = New System.Drawing.Point(20, 30)
        Me.lbl_codrag1.Name = "lbl_codrag1"
        Me.lbl_codrag1.Size = New System.Drawing.Size(72, 16)
        Me.lbl_codrag1.TabIndex = 0
        Me.lbl_codrag1.Text = "Da Codice"
        '
        'stb00
        '
        Me.stb00.Location = New System.Drawing.Point(0, 465)
        Me.stb00.Name = "stb00"
        Me.stb00.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.StatusBarPanel1, Me.stb01, Me.StatusBarPanel2, Me.stb02})
        Me.stb00.ShowPanels = True
        Me.stb00.Size = New System.Drawing.Size(724, 25)
        Me.stb00.SizingGrip = False
        Me.stb00.TabIndex = 63
        '
        'StatusBarPanel1
        '
        Me.StatusBarPanel1.BorderStyle = System.Windows.Forms.StatusBarPanelBorderStyle.None
        Me.StatusBarPanel1.MinWidth = 5
        Me.StatusBarPanel1.Name = "StatusBarPanel1"
        Me.StatusBarPanel1.Width = 5
        '
        'stb01
        '
        Me.stb01.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.stb01.BorderStyle = System.Windows.Forms.StatusBarPanelBorderStyle.None
        Me.stb01.Name = "stb01"
        Me.stb01.Text = "F3 - Ricerca"
        Me.stb01.Width = 200
        '
        'StatusBarPanel2
        '
        Me.StatusBarPanel2.BorderStyle = System.Windows.Forms.StatusBarPanelBorderStyle.Raised
        Me.StatusBarPanel2.MinWidth = 1
        Me.StatusBarPanel2.Name = "StatusBarPanel2"
        Me.StatusBarPanel2.Text = "StatusBarPanel2"
        Me.StatusBarPanel2.Width = 5
        Me.stb02.Name = "stb02"
        '
        'Sel_stapp
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.ClientSize = New System.Drawing.Size(724, 490)
        Me.Controls.Add(Me.stb00)
        Me.Controls.Add(Me.GroupBox13)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Name = "Sel_stapp"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Seleziona stampa appuntamenti"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.stb01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusBarPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents btn_stampa As System.Windows.Forms.ToolStripButton
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents codserpro As System.Windows.Forms.TextBox
    Friend WithEvents codserinuso As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents serpro As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents serinuso As System.Windows.Forms.TextBox
    Friend WithEvents editCODF As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents pr As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents soddisfazione As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents fascia As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents settore As System.Windows.Forms.TextBox
    Friend WithEvents destipo As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Tage As System.Windows.Forms.TextBox
    Friend WithEvents Tcodage As System.Windows.Forms.TextBox
    Friend WithEvents fl_ragsoc As System.Windows.Forms.RadioButton
    Friend WithEvents fl_codice As System.Windows.Forms.RadioButton
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents cit1 As System.Windows.Forms.TextBox
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Cod2 As System.Windows.Forms.TextBox
    Friend WithEvents Cod1 As System.Windows.Forms.TextBox
    Friend WithEvents lbl_codrag2 As System.Windows.Forms.Label
    Friend WithEvents lbl_codrag1 As System.Windows.Forms.Label
    Friend WithEvents editCO_ANNULLATO As System.Windows.Forms.CheckBox
    Friend WithEvents editCO_SVOLTO As System.Windows.Forms.CheckBox
    Friend WithEvents editCO_CONFAPP As System.Windows.Forms.CheckBox
    Friend WithEvents editCO_TIPOAPP As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents fl_citta As System.Windows.Forms.RadioButton
    Friend WithEvents fl_data As System.Windows.Forms.RadioButton
    Friend WithEvents editCO_RIC1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents editCO_RIC2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents stb00 As System.Windows.Forms.StatusBar
    Friend WithEvents StatusBarPanel1 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents stb01 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents StatusBarPanel2 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents stb02 As System.Windows.Forms.StatusBarPanel
End Class
