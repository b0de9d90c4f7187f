<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Dia_citta3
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
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.grd_citta = New System.Windows.Forms.DataGridView()
        Me.COMUNE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PROV = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CODICEFIS = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GEOCOMUNICFBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ComuniDS = New Utility.ComuniDS()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.editCITTA = New System.Windows.Forms.TextBox()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.GEO_COMUNI_CFTableAdapter = New Utility.ComuniDSTableAdapters.GEO_COMUNI_CFTableAdapter()
        CType(Me.grd_citta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GEOCOMUNICFBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComuniDS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'grd_citta
        '
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.PowderBlue
        Me.grd_citta.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.grd_citta.AllowUserToAddRows = False
        Me.grd_citta.AutoGenerateColumns = False
        Me.grd_citta.BackgroundColor = System.Drawing.Color.Gainsboro
        Me.grd_citta.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grd_citta.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.COMUNE, Me.PROV, Me.CODICEFIS, Me.IDDataGridViewTextBoxColumn})
        Me.grd_citta.DataSource = Me.GEOCOMUNICFBindingSource
        Me.grd_citta.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grd_citta.GridColor = System.Drawing.Color.LemonChiffon
        Me.grd_citta.Location = New System.Drawing.Point(0, 0)
        Me.grd_citta.Name = "grd_citta"
        Me.grd_citta.ReadOnly = True
        Me.grd_citta.Size = New System.Drawing.Size(348, 288)
        Me.grd_citta.StandardTab = True
        Me.grd_citta.TabIndex = 0
        '
        'COMUNE
        '
        Me.COMUNE.DataPropertyName = "COMUNE"
        Me.COMUNE.HeaderText = "Comune"
        Me.COMUNE.Name = "COMUNE"
        Me.COMUNE.ReadOnly = True
        Me.COMUNE.Width = 200
        '
        'PROV
        '
        Me.PROV.DataPropertyName = "PROV"
        Me.PROV.HeaderText = "Prov."
        Me.PROV.Name = "PROV"
        Me.PROV.ReadOnly = True
        '
        'CODICEFIS
        '
        Me.CODICEFIS.DataPropertyName = "CODICEFIS"
        Me.CODICEFIS.HeaderText = "CODICEFIS"
        Me.CODICEFIS.Name = "CODICEFIS"
        Me.CODICEFIS.ReadOnly = True
        Me.CODICEFIS.Visible = False
        '
        'IDDataGridViewTextBoxColumn
        '
        Me.IDDataGridViewTextBoxColumn.DataPropertyName = "ID"
        Me.IDDataGridViewTextBoxColumn.HeaderText = "ID"
        Me.IDDataGridViewTextBoxColumn.Name = "IDDataGridViewTextBoxColumn"
        Me.IDDataGridViewTextBoxColumn.ReadOnly = True
        Me.IDDataGridViewTextBoxColumn.Visible = False
        Me.IDDataGridViewTextBoxColumn.Width = 5
        '
        'GEOCOMUNICFBindingSource
        '
        Me.GEOCOMUNICFBindingSource.DataMember = "GEO_COMUNI_CF"
        Me.GEOCOMUNICFBindingSource.DataSource = Me.ComuniDS
        '
        'ComuniDS
        '
        Me.ComuniDS.DataSetName = "ComuniDS"
        Me.ComuniDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Navy
        Me.Label1.Location = New System.Drawing.Point(12, 23)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(34, 16)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Città"
        '
        'editCITTA
        '
        Me.editCITTA.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.editCITTA.Location = New System.Drawing.Point(62, 20)
        Me.editCITTA.Name = "editCITTA"
        Me.editCITTA.Size = New System.Drawing.Size(212, 22)
        Me.editCITTA.TabIndex = 3
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 1, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(190, 355)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(146, 29)
        Me.TableLayoutPanel1.TabIndex = 122
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.BackColor = System.Drawing.SystemColors.Control
        Me.OK_Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OK_Button.Location = New System.Drawing.Point(3, 3)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(67, 23)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "OK"
        Me.OK_Button.UseVisualStyleBackColor = False
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Cancel_Button.BackColor = System.Drawing.SystemColors.Control
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cancel_Button.Location = New System.Drawing.Point(76, 3)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(67, 23)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "Annulla"
        Me.Cancel_Button.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Controls.Add(Me.editCITTA)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(348, 58)
        Me.Panel1.TabIndex = 123
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.grd_citta)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(0, 58)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(348, 288)
        Me.Panel2.TabIndex = 124
        '
        'GEO_COMUNI_CFTableAdapter
        '
        Me.GEO_COMUNI_CFTableAdapter.ClearBeforeFill = True
        '
        'Dia_citta3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.ClientSize = New System.Drawing.Size(348, 389)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Name = "Dia_citta3"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Dia_strada"
        CType(Me.grd_citta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GEOCOMUNICFBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComuniDS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grd_citta As System.Windows.Forms.DataGridView
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents editCITTA As System.Windows.Forms.TextBox
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents COM2CAPDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FRAZCAPDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FRA2CAPDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TOP2CAPDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ComuniDS As Utility.ComuniDS
    Friend WithEvents GEOCOMUNICFBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GEO_COMUNI_CFTableAdapter As Utility.ComuniDSTableAdapters.GEO_COMUNI_CFTableAdapter
    Friend WithEvents COMUNE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PROV As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CODICEFIS As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
