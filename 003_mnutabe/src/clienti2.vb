' Declares part of a partial Windows Forms form class marked as designer-generated: the form's
' child controls plus a few private and public state fields. The controls are text boxes, labels,
' panels, a CRM tab page and a toolstrip button, each held in a Friend WithEvents field so
' handlers in any part of the class can bind to them with Handles clauses. Each control field
' stays Nothing until an instance is assigned to it.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class clienti2
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend scope lets code in the same assembly reach these controls directly, and WithEvents
    ''' re-attaches Handles-bound handlers whenever a new control is assigned to the field.
    ''' </summary>
    Friend WithEvents editPERSONA2 As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents editEMAIL1 As System.Windows.Forms.TextBox
    Friend WithEvents CRM As System.Windows.Forms.TabPage
    Friend WithEvents editLIBERO2 As System.Windows.Forms.TextBox
    Friend WithEvents lbl_crm07 As System.Windows.Forms.Label
    Friend WithEvents lbl_crm06 As System.Windows.Forms.Label
    Friend WithEvents editLIBERO1 As System.Windows.Forms.TextBox
    Friend WithEvents editCODFAS As System.Windows.Forms.TextBox
    Friend WithEvents lbl_crm03 As System.Windows.Forms.Label
    Friend WithEvents AG_nome As System.Windows.Forms.TextBox
    Friend WithEvents lbl_crm04 As System.Windows.Forms.Label
    Friend WithEvents editAGENTE As System.Windows.Forms.TextBox
    Friend WithEvents editSODDISF As System.Windows.Forms.TextBox
    Friend WithEvents lbl_crm02 As System.Windows.Forms.Label
    Friend WithEvents lbl_crm05 As System.Windows.Forms.Label
    Friend WithEvents editNUMDIPE As System.Windows.Forms.TextBox
    Friend WithEvents lbl_crm01 As System.Windows.Forms.Label
    Friend WithEvents editSETTORE As System.Windows.Forms.TextBox
    Friend WithEvents lblNOTE As System.Windows.Forms.Label
    Friend WithEvents editNOTE As System.Windows.Forms.TextBox
    Friend WithEvents editFASCIA As System.Windows.Forms.TextBox
    Friend WithEvents btn_help As System.Windows.Forms.ToolStripButton
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel

    ''' <summary>
    ''' Both flags are declared in one statement and start as False until set.
    ''' </summary>
    Private G_clinuo, G_clivis As Boolean
    ''' <summary>
    ''' These two strings are Public, so code outside the form can set them, and they are Nothing
    ''' until then.
    ''' </summary>
    Public AZI_user As String
    Public AZI_codice As String
    ''' <summary>
    ''' G_fascia starts as Nothing and G_dip as 0 until assigned.
    ''' </summary>
    Private G_fascia As String
    Private G_dip As Int32

End Class
