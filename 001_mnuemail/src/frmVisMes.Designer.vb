<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmVisMes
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmVisMes))
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.btn_Invia = New System.Windows.Forms.ToolStripButton()
        Me.pbarStatoI = New System.Windows.Forms.ToolStripProgressBar()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.edit_CCN = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lsvAll = New System.Windows.Forms.ListView()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.Label7 = New System.Windows.Forms.Label()
        Me.edit_Oggetto = New System.Windows.Forms.TextBox()
        Me.edit_A = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.dlgApri = New System.Windows.Forms.OpenFileDialog()
        Me.edit_Da = New System.Windows.Forms.Label()
        Me.stb00 = New System.Windows.Forms.StatusBar()
        Me.spazio01 = New System.Windows.Forms.StatusBarPanel()
        Me.stb01 = New System.Windows.Forms.StatusBarPanel()
        Me.spazio02 = New System.Windows.Forms.StatusBarPanel()
        Me.stb02 = New System.Windows.Forms.StatusBarPanel()
        Me.spazio03 = New System.Windows.Forms.StatusBarPanel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.editBody = New System.Windows.Forms.WebBrowser()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.spazio01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.stb01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spazio02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.stb02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spazio03, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.Transparent
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(30, 30)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btn_Invia, Me.pbarStatoI, Me.ToolStripLabel1})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(886, 28)
        Me.ToolStrip1.TabIndex = 1
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'btn_Invia
        '
        Me.btn_Invia.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btn_Invia.Image = CType(resources.GetObject("btn_Invia.Image"), System.Drawing.Image)
        Me.btn_Invia.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btn_Invia.Name = "btn_Invia"
        Me.btn_Invia.Size = New System.Drawing.Size(34, 34)
        Me.btn_Invia.Text = "Invia"
        Me.btn_Invia.Visible = False
        '
        'pbarStatoI
        '
        Me.pbarStatoI.AutoSize = False
        Me.pbarStatoI.Name = "pbarStatoI"
        Me.pbarStatoI.Size = New System.Drawing.Size(300, 25)
        Me.pbarStatoI.Visible = False
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripLabel1.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripLabel1.ForeColor = System.Drawing.Color.Navy
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(198, 25)
        Me.ToolStripLabel1.Text = "Visualizza Messaggio"
        '
        'edit_CCN
        '
        Me.edit_CCN.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.edit_CCN.Location = New System.Drawing.Point(110, 68)
        Me.edit_CCN.Multiline = True
        Me.edit_CCN.Name = "edit_CCN"
        Me.edit_CCN.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.edit_CCN.Size = New System.Drawing.Size(542, 22)
        Me.edit_CCN.TabIndex = 38
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Navy
        Me.Label2.Location = New System.Drawing.Point(20, 70)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(35, 16)
        Me.Label2.TabIndex = 37
        Me.Label2.Text = "CCN"
        '
        'lsvAll
        '
        Me.lsvAll.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lsvAll.Location = New System.Drawing.Point(110, 128)
        Me.lsvAll.Name = "lsvAll"
        Me.lsvAll.Size = New System.Drawing.Size(598, 78)
        Me.lsvAll.SmallImageList = Me.ImageList1
        Me.lsvAll.TabIndex = 35
        Me.lsvAll.UseCompatibleStateImageBehavior = False
        Me.lsvAll.View = System.Windows.Forms.View.List
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "Nuovo.gif")
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Navy
        Me.Label7.Location = New System.Drawing.Point(20, 130)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(51, 16)
        Me.Label7.TabIndex = 34
        Me.Label7.Text = "Allegati"
        '
        'edit_Oggetto
        '
        Me.edit_Oggetto.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.edit_Oggetto.Location = New System.Drawing.Point(110, 98)
        Me.edit_Oggetto.Name = "edit_Oggetto"
        Me.edit_Oggetto.Size = New System.Drawing.Size(542, 22)
        Me.edit_Oggetto.TabIndex = 29
        '
        'edit_A
        '
        Me.edit_A.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.edit_A.Location = New System.Drawing.Point(110, 38)
        Me.edit_A.Multiline = True
        Me.edit_A.Name = "edit_A"
        Me.edit_A.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.edit_A.Size = New System.Drawing.Size(542, 22)
        Me.edit_A.TabIndex = 28
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Navy
        Me.Label5.Location = New System.Drawing.Point(20, 40)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(17, 16)
        Me.Label5.TabIndex = 27
        Me.Label5.Text = "A"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Navy
        Me.Label4.Location = New System.Drawing.Point(20, 100)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(54, 16)
        Me.Label4.TabIndex = 26
        Me.Label4.Text = "Oggetto"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Navy
        Me.Label3.Location = New System.Drawing.Point(20, 14)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(24, 16)
        Me.Label3.TabIndex = 25
        Me.Label3.Text = "Da"
        '
        'dlgApri
        '
        Me.dlgApri.InitialDirectory = "C:\"
        Me.dlgApri.Multiselect = True
        '
        'edit_Da
        '
        Me.edit_Da.BackColor = System.Drawing.Color.WhiteSmoke
        Me.edit_Da.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.edit_Da.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.edit_Da.Location = New System.Drawing.Point(110, 8)
        Me.edit_Da.Name = "edit_Da"
        Me.edit_Da.Size = New System.Drawing.Size(200, 22)
        Me.edit_Da.TabIndex = 42
        Me.edit_Da.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'stb00
        '
        Me.stb00.Dock = System.Windows.Forms.DockStyle.Fill
        Me.stb00.Location = New System.Drawing.Point(0, 0)
        Me.stb00.Name = "stb00"
        Me.stb00.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.spazio01, Me.stb01, Me.spazio02, Me.stb02, Me.spazio03})
        Me.stb00.ShowPanels = True
        Me.stb00.Size = New System.Drawing.Size(886, 25)
        Me.stb00.SizingGrip = False
        Me.stb00.TabIndex = 137
        '
        'spazio01
        '
        Me.spazio01.BorderStyle = System.Windows.Forms.StatusBarPanelBorderStyle.Raised
        Me.spazio01.MinWidth = 5
        Me.spazio01.Name = "spazio01"
        Me.spazio01.Width = 5
        '
        'stb01
        '
        Me.stb01.BorderStyle = System.Windows.Forms.StatusBarPanelBorderStyle.None
        Me.stb01.Name = "stb01"
        Me.stb01.Width = 200
        '
        'spazio02
        '
        Me.spazio02.BorderStyle = System.Windows.Forms.StatusBarPanelBorderStyle.Raised
        Me.spazio02.MinWidth = 1
        Me.spazio02.Name = "spazio02"
        Me.spazio02.Width = 5
        '
        'stb02
        '
        Me.stb02.BorderStyle = System.Windows.Forms.StatusBarPanelBorderStyle.None
        Me.stb02.MinWidth = 100
        Me.stb02.Name = "stb02"
        '
        'spazio03
        '
        Me.spazio03.BorderStyle = System.Windows.Forms.StatusBarPanelBorderStyle.Raised
        Me.spazio03.MinWidth = 5
        Me.spazio03.Name = "spazio03"
        Me.spazio03.Width = 5
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.stb00)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel3.Location = New System.Drawing.Point(0, 497)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(886, 25)
        Me.Panel3.TabIndex = 138
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Transparent
        Me.Panel4.Controls.Add(Me.Label3)
        Me.Panel4.Controls.Add(Me.edit_Da)
        Me.Panel4.Controls.Add(Me.lsvAll)
        Me.Panel4.Controls.Add(Me.edit_CCN)
        Me.Panel4.Controls.Add(Me.Label7)
        Me.Panel4.Controls.Add(Me.Label2)
        Me.Panel4.Controls.Add(Me.edit_A)
        Me.Panel4.Controls.Add(Me.Label5)
        Me.Panel4.Controls.Add(Me.edit_Oggetto)
        Me.Panel4.Controls.Add(Me.Label4)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel4.Location = New System.Drawing.Point(0, 28)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(886, 218)
        Me.Panel4.TabIndex = 139
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.Transparent
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel5.Location = New System.Drawing.Point(876, 246)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(10, 251)
        Me.Panel5.TabIndex = 140
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.Transparent
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel6.Location = New System.Drawing.Point(0, 246)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(10, 251)
        Me.Panel6.TabIndex = 141
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.Transparent
        Me.Panel8.Controls.Add(Me.editBody)
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel8.Location = New System.Drawing.Point(10, 246)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(866, 251)
        Me.Panel8.TabIndex = 143
        '
        'editBody
        '
        Me.editBody.Dock = System.Windows.Forms.DockStyle.Fill
        Me.editBody.Location = New System.Drawing.Point(0, 0)
        Me.editBody.MinimumSize = New System.Drawing.Size(20, 20)
        Me.editBody.Name = "editBody"
        Me.editBody.Size = New System.Drawing.Size(866, 251)
        Me.editBody.TabIndex = 0
        '
        'frmVisMes
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.ClientSize = New System.Drawing.Size(886, 522)
        Me.Controls.Add(Me.Panel8)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Name = "frmVisMes"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Visualizza messaggio"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.spazio01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.stb01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spazio02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.stb02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spazio03, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents btn_Invia As System.Windows.Forms.ToolStripButton
    Friend WithEvents edit_CCN As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lsvAll As System.Windows.Forms.ListView
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents edit_Oggetto As System.Windows.Forms.TextBox
    Friend WithEvents edit_A As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents dlgApri As System.Windows.Forms.OpenFileDialog
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents pbarStatoI As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents edit_Da As System.Windows.Forms.Label
    Friend WithEvents stb00 As System.Windows.Forms.StatusBar
    Friend WithEvents spazio01 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents stb01 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents spazio02 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents stb02 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents spazio03 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents editBody As System.Windows.Forms.WebBrowser
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
End Class
