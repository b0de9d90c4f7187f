<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Dia_agenti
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
        Me.grd_agenti = New System.Windows.Forms.DataGridView()
        Me.AGCOGNOME = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AGNOME = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AGCODICE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AGINDIRIZZODataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AGCITTADataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AGCAPDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AGPROVDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AGTELEFONODataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AGFAXDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AGEMAILDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AGPIVADataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AGCODFISDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AGENTIBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AgentiDS = New Utility.AgentiDS()
        Me.btn_ok = New System.Windows.Forms.Button()
        Me.btn_annulla = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.AGENTITableAdapter = New Utility.AgentiDSTableAdapters.AGENTITableAdapter()
        CType(Me.grd_agenti, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AGENTIBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AgentiDS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'grd_agenti
        '
        Me.grd_agenti.AllowUserToAddRows = False
        Me.grd_agenti.AllowUserToDeleteRows = False
        Me.grd_agenti.AutoGenerateColumns = False
        Me.grd_agenti.BackgroundColor = System.Drawing.Color.Gainsboro
        Me.grd_agenti.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grd_agenti.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.AGCOGNOME, Me.AGNOME, Me.AGCODICE, Me.AGINDIRIZZODataGridViewTextBoxColumn, Me.AGCITTADataGridViewTextBoxColumn, Me.AGCAPDataGridViewTextBoxColumn, Me.AGPROVDataGridViewTextBoxColumn, Me.AGTELEFONODataGridViewTextBoxColumn, Me.AGFAXDataGridViewTextBoxColumn, Me.AGEMAILDataGridViewTextBoxColumn, Me.AGPIVADataGridViewTextBoxColumn, Me.AGCODFISDataGridViewTextBoxColumn})
        Me.grd_agenti.DataSource = Me.AGENTIBindingSource
        Me.grd_agenti.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grd_agenti.Location = New System.Drawing.Point(0, 0)
        Me.grd_agenti.Name = "grd_agenti"
        Me.grd_agenti.ReadOnly = True
        Me.grd_agenti.Size = New System.Drawing.Size(359, 223)
        Me.grd_agenti.TabIndex = 0
        '
        'AGCOGNOME
        '
        Me.AGCOGNOME.DataPropertyName = "AG_COGNOME"
        Me.AGCOGNOME.HeaderText = "Cognome"
        Me.AGCOGNOME.Name = "AGCOGNOME"
        Me.AGCOGNOME.ReadOnly = True
        Me.AGCOGNOME.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.AGCOGNOME.Width = 150
        '
        'AGNOME
        '
        Me.AGNOME.DataPropertyName = "AG_NOME"
        Me.AGNOME.HeaderText = "Nome"
        Me.AGNOME.Name = "AGNOME"
        Me.AGNOME.ReadOnly = True
        Me.AGNOME.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.AGNOME.Width = 150
        '
        'AGCODICE
        '
        Me.AGCODICE.DataPropertyName = "AG_CODICE"
        Me.AGCODICE.HeaderText = "AG_CODICE"
        Me.AGCODICE.Name = "AGCODICE"
        Me.AGCODICE.ReadOnly = True
        Me.AGCODICE.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.AGCODICE.Visible = False
        '
        'AGINDIRIZZODataGridViewTextBoxColumn
        '
        Me.AGINDIRIZZODataGridViewTextBoxColumn.DataPropertyName = "AG_INDIRIZZO"
        Me.AGINDIRIZZODataGridViewTextBoxColumn.HeaderText = "AG_INDIRIZZO"
        Me.AGINDIRIZZODataGridViewTextBoxColumn.Name = "AGINDIRIZZODataGridViewTextBoxColumn"
        Me.AGINDIRIZZODataGridViewTextBoxColumn.ReadOnly = True
        Me.AGINDIRIZZODataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.AGINDIRIZZODataGridViewTextBoxColumn.Visible = False
        '
        'AGCITTADataGridViewTextBoxColumn
        '
        Me.AGCITTADataGridViewTextBoxColumn.DataPropertyName = "AG_CITTA"
        Me.AGCITTADataGridViewTextBoxColumn.HeaderText = "AG_CITTA"
        Me.AGCITTADataGridViewTextBoxColumn.Name = "AGCITTADataGridViewTextBoxColumn"
        Me.AGCITTADataGridViewTextBoxColumn.ReadOnly = True
        Me.AGCITTADataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.AGCITTADataGridViewTextBoxColumn.Visible = False
        '
        'AGCAPDataGridViewTextBoxColumn
        '
        Me.AGCAPDataGridViewTextBoxColumn.DataPropertyName = "AG_CAP"
        Me.AGCAPDataGridViewTextBoxColumn.HeaderText = "AG_CAP"
        Me.AGCAPDataGridViewTextBoxColumn.Name = "AGCAPDataGridViewTextBoxColumn"
        Me.AGCAPDataGridViewTextBoxColumn.ReadOnly = True
        Me.AGCAPDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.AGCAPDataGridViewTextBoxColumn.Visible = False
        '
        'AGPROVDataGridViewTextBoxColumn
        '
        Me.AGPROVDataGridViewTextBoxColumn.DataPropertyName = "AG_PROV"
        Me.AGPROVDataGridViewTextBoxColumn.HeaderText = "AG_PROV"
        Me.AGPROVDataGridViewTextBoxColumn.Name = "AGPROVDataGridViewTextBoxColumn"
        Me.AGPROVDataGridViewTextBoxColumn.ReadOnly = True
        Me.AGPROVDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.AGPROVDataGridViewTextBoxColumn.Visible = False
        '
        'AGTELEFONODataGridViewTextBoxColumn
        '
        Me.AGTELEFONODataGridViewTextBoxColumn.DataPropertyName = "AG_TELEFONO"
        Me.AGTELEFONODataGridViewTextBoxColumn.HeaderText = "AG_TELEFONO"
        Me.AGTELEFONODataGridViewTextBoxColumn.Name = "AGTELEFONODataGridViewTextBoxColumn"
        Me.AGTELEFONODataGridViewTextBoxColumn.ReadOnly = True
        Me.AGTELEFONODataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.AGTELEFONODataGridViewTextBoxColumn.Visible = False
        '
        'AGFAXDataGridViewTextBoxColumn
        '
        Me.AGFAXDataGridViewTextBoxColumn.DataPropertyName = "AG_FAX"
        Me.AGFAXDataGridViewTextBoxColumn.HeaderText = "AG_FAX"
        Me.AGFAXDataGridViewTextBoxColumn.Name = "AGFAXDataGridViewTextBoxColumn"
        Me.AGFAXDataGridViewTextBoxColumn.ReadOnly = True
        Me.AGFAXDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.AGFAXDataGridViewTextBoxColumn.Visible = False
        '
        'AGEMAILDataGridViewTextBoxColumn
        '
        Me.AGEMAILDataGridViewTextBoxColumn.DataPropertyName = "AG_EMAIL"
        Me.AGEMAILDataGridViewTextBoxColumn.HeaderText = "AG_EMAIL"
        Me.AGEMAILDataGridViewTextBoxColumn.Name = "AGEMAILDataGridViewTextBoxColumn"
        Me.AGEMAILDataGridViewTextBoxColumn.ReadOnly = True
        Me.AGEMAILDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.AGEMAILDataGridViewTextBoxColumn.Visible = False
        '
        'AGPIVADataGridViewTextBoxColumn
        '
        Me.AGPIVADataGridViewTextBoxColumn.DataPropertyName = "AG_PIVA"
        Me.AGPIVADataGridViewTextBoxColumn.HeaderText = "AG_PIVA"
        Me.AGPIVADataGridViewTextBoxColumn.Name = "AGPIVADataGridViewTextBoxColumn"
        Me.AGPIVADataGridViewTextBoxColumn.ReadOnly = True
        Me.AGPIVADataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.AGPIVADataGridViewTextBoxColumn.Visible = False
        '
        'AGCODFISDataGridViewTextBoxColumn
        '
        Me.AGCODFISDataGridViewTextBoxColumn.DataPropertyName = "AG_CODFIS"
        Me.AGCODFISDataGridViewTextBoxColumn.HeaderText = "AG_CODFIS"
        Me.AGCODFISDataGridViewTextBoxColumn.Name = "AGCODFISDataGridViewTextBoxColumn"
        Me.AGCODFISDataGridViewTextBoxColumn.ReadOnly = True
        Me.AGCODFISDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.AGCODFISDataGridViewTextBoxColumn.Visible = False
        '
        'AGENTIBindingSource
        '
        Me.AGENTIBindingSource.DataMember = "AGENTI"
        Me.AGENTIBindingSource.DataSource = Me.AgentiDS
        '
        'AgentiDS
        '
        Me.AgentiDS.DataSetName = "AgentiDS"
        Me.AgentiDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'btn_ok
        '
        Me.btn_ok.Location = New System.Drawing.Point(190, 8)
        Me.btn_ok.Name = "btn_ok"
        Me.btn_ok.Size = New System.Drawing.Size(75, 23)
        Me.btn_ok.TabIndex = 0
        Me.btn_ok.Text = "Ok"
        Me.btn_ok.UseVisualStyleBackColor = True
        '
        'btn_annulla
        '
        Me.btn_annulla.Location = New System.Drawing.Point(271, 8)
        Me.btn_annulla.Name = "btn_annulla"
        Me.btn_annulla.Size = New System.Drawing.Size(75, 23)
        Me.btn_annulla.TabIndex = 1
        Me.btn_annulla.Text = "Annulla"
        Me.btn_annulla.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Controls.Add(Me.btn_annulla)
        Me.Panel1.Controls.Add(Me.btn_ok)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 223)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(359, 39)
        Me.Panel1.TabIndex = 2
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.LawnGreen
        Me.Panel2.Controls.Add(Me.grd_agenti)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(359, 223)
        Me.Panel2.TabIndex = 3
        '
        'AGENTITableAdapter
        '
        Me.AGENTITableAdapter.ClearBeforeFill = True
        '
        'Dia_agenti
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DarkGreen
        Me.ClientSize = New System.Drawing.Size(359, 262)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "Dia_agenti"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Elenco agenti"
        CType(Me.grd_agenti, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AGENTIBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AgentiDS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grd_agenti As System.Windows.Forms.DataGridView
    Friend WithEvents btn_ok As System.Windows.Forms.Button
    Friend WithEvents btn_annulla As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents AgentiDS As Utility.AgentiDS
    Friend WithEvents AGENTIBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AGENTITableAdapter As Utility.AgentiDSTableAdapters.AGENTITableAdapter
    Friend WithEvents AGCOGNOME As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AGNOME As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AGCODICE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AGINDIRIZZODataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AGCITTADataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AGCAPDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AGPROVDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AGTELEFONODataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AGFAXDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AGEMAILDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AGPIVADataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AGCODFISDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
